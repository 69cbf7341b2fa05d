' Fills a list with project names read from 项目名称.txt, and on OK loads the chosen project into
' frmMain. OK stores the name in openFileName, which frmPqxSelect also uses to build its file
' path, then calls getData. Only after that are frmMain's dropdowns filled and its calculation
' buttons and menu items enabled.
Imports System.Text
Imports System.IO
Public Class frmProject
    Private Sub butProjectOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butProjectOk.Click
        openFileName = lstProject.Text
        ' openFileName has already been overwritten with the empty text when this check rejects
        ' it.
        If openFileName = "" Then
            MsgBox("请选择项目再打开！", 0, "错误")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        getData()
        Cursor.Current = Cursors.Default
        MsgBox("打开项目成功！", 0, "提示")
        Cursor.Current = Cursors.WaitCursor
        frmMain.comCz.Items.Clear()
        frmMain.comHs.Items.Clear()
        ' dxdi is the last index, so dxdi + 1 names go into both comCz and comHs; a dxdi of -1
        ' adds none.
        For i As Integer = 0 To dxdi
            frmMain.comCz.Items.Add(dxdName(i))
            frmMain.comHs.Items.Add(dxdName(i))
        Next
        frmMain.cboxFy.Items.Clear()
        frmMain.cboxFy.Items.Add("中桩")
        frmMain.cboxFy.Items.Add("左边桩")
        frmMain.cboxFy.Items.Add("右边桩")
        frmMain.cboxFy.Text = "中桩"

        frmMain.butFyCalc.Enabled = True
        frmMain.butFsCalc.Enabled = True
        frmMain.MenuItem8.Enabled = True
        frmMain.MenuItem9.Enabled = True
        frmMain.MenuItem10.Enabled = True
        frmMain.MenuItem6.Enabled = True
        Cursor.Current = Cursors.Default
        Me.Dispose()
    End Sub

    Private Sub frmProuect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim s() As String
        Try
            If System.IO.File.Exists(AppPath & "参数文件\项目名称.txt") = True Then
                Dim fs As New FileStream(AppPath & "参数文件\项目名称.txt", FileMode.Open)
                Dim sr As New System.IO.StreamReader(fs, System.Text.Encoding.Default)
                s = Split(sr.ReadToEnd.ToString, vbCrLf)
                sr.Close()
                fs.Close()

                Dim n As Integer
                n = UBound(s)
                ' Trailing empty entries are dropped before listing: "a" CrLf "b" CrLf splits to
                ' {"a","b",""}, so n goes from 2 to 1. The n < 0 exit stops the scan when every
                ' entry is empty.
                Do While s(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit Do
                    End If
                Loop
                For i = 0 To n
                    lstProject.Items.Add(s(i))
                Next
            End If
        Catch ex As Exception
            MsgBox("读取项目名称文件出错！", 0, "错误")
        End Try
    End Sub

    Private Sub butend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butProjectCancel.Click
        Me.Dispose()
    End Sub
End Class
