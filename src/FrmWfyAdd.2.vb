Partial Public Class frmwfyAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles binds to the WithEvents field butWfyAddCancel, so renaming that field means updating
    ''' this clause or Cancel stops responding.
    ''' </summary>
    Private Sub butwfyAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfyAddCancel.Click
        ' A new overview instance is created on every Cancel and no earlier one is reused, so the
        ' overview starts from its own initial state.
        Dim frm As New frmWfy
        frm.Show()
        ' The overview is shown before this form is disposed, so one form stays on screen
        ' throughout. Nothing typed here is passed to the overview.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Lays out the boxes for wftj tiers as frmWfzEdit does; then, as frmTfzAdd does, the start
    ''' section is prefilled from the last line's end section.
    ''' </summary>
    Private Sub frmwfyAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim boxes() As TextBox = bpBoxes(Me, "txtWfyAdd", wftj, 10)
        Dim n As Integer = boxes.Length \ 2
        bpLayout(Me, boxes, butWfyAddOk, butWfyAddCancel)
        Dim strd() As String = Split(IO.File.ReadAllText(AppPath & "参数文件\" & openFileName & "\右幅挖方参数.txt", System.Text.Encoding.Default), vbCrLf)
        If UBound(strd) > 0 Then
            ' The last line sits before the empty piece after the final CRLF.
            Dim ar() As String = Split(strd(UBound(strd) - 1), ",")
            For i As Integer = 0 To n - 1
                boxes(i).Text = ar(n + i)
                boxes(n + i).Text = ""
            Next
            txtWfyAddZd.Focus()
        End If
    End Sub

    '确定
    Private Sub butWfyAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfyAddOk.Click
        Dim strLine As String = txtLine(bpBoxes(Me, "txtWfyAdd", wftj, 10))
        If strLine = "" Then Exit Sub
        ' lstIndex < 0 appends and offers another line; otherwise the line goes before row lstIndex.
        If lstIndex < 0 Then
            Dim sw As New IO.StreamWriter(AppPath & "参数文件\" & openFileName & "\右幅挖方参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                sw.WriteLine(strLine)
            Finally
                sw.Close()
            End Try
            If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", 4, "提示") = 6 Then
                frmwfyAdd_Load(sender, e)
                Exit Sub
            End If
        Else
            insertTxt(AppPath & "参数文件\" & openFileName & "\右幅挖方参数.txt", lstIndex, strLine)
        End If
        Dim f As New frmWfy
        f.Show()
        Me.Dispose()
    End Sub
End Class
