Partial Public Class frmWfzAdd
    Inherits System.Windows.Forms.Form

    Private Sub butWfzAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfzAddCancel.Click
        ' A new list form is created each time. This handler passes and saves nothing typed into
        ' the fields, so cancelling discards the entry.
        Dim f As New frmWfz
        ' Show is non-modal and returns at once. Showing the list before disposing keeps a form on
        ' screen throughout the switch.
        f.Show()
        ' Dispose closes this form and releases its controls. Nothing may touch this form or its
        ' fields after this line.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Lays out the boxes for wftj tiers as frmWfzEdit does; then, as frmTfzAdd does, the start
    ''' section is prefilled from the last line's end section.
    ''' </summary>
    Private Sub frmWfzAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim boxes() As TextBox = bpBoxes(Me, "txtWfzAdd", wftj, 10)
        Dim n As Integer = boxes.Length \ 2
        bpLayout(Me, boxes, butWfzAddOk, butWfzAddCancel)
        Dim strd() As String = Split(IO.File.ReadAllText(AppPath & "参数文件\" & openFileName & "\左幅挖方参数.txt", System.Text.Encoding.Default), vbCrLf)
        If UBound(strd) > 0 Then
            ' The last line sits before the empty piece after the final CRLF.
            Dim ar() As String = Split(strd(UBound(strd) - 1), ",")
            For i As Integer = 0 To n - 1
                boxes(i).Text = ar(n + i)
                boxes(n + i).Text = ""
            Next
            txtWfzAddZd.Focus()
        End If
    End Sub

    '确定
    Private Sub butWfzAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfzAddOk.Click
        Dim strLine As String = txtLine(bpBoxes(Me, "txtWfzAdd", wftj, 10))
        If strLine = "" Then Exit Sub
        ' lstIndex < 0 appends and offers another line; otherwise the line goes before row lstIndex.
        If lstIndex < 0 Then
            Dim sw As New IO.StreamWriter(AppPath & "参数文件\" & openFileName & "\左幅挖方参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                sw.WriteLine(strLine)
            Finally
                sw.Close()
            End Try
            If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", 4, "提示") = 6 Then
                frmWfzAdd_Load(sender, e)
                Exit Sub
            End If
        Else
            insertTxt(AppPath & "参数文件\" & openFileName & "\左幅挖方参数.txt", lstIndex, strLine)
        End If
        Dim f As New frmWfz
        f.Show()
        Me.Dispose()
    End Sub
End Class
