' Validates two numbers typed into the form and stores them as one comma-separated line in the
' parameter text file of the currently open file. If lstIndex is negative, the line is appended to
' the end of the file. Otherwise insertTxt receives the path, lstIndex and the line. Leaving the
' form opens a new frmDl and disposes this one, unless the user chooses to keep adding.
Imports System.IO
Imports System.Text
Public Class frmDlAdd

    Private Sub butDlAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDlAddOk.Click
        Dim lcQd As String
        Dim lcZd As String
        lcQd = Me.txtDlQdAdd.Text.Trim()
        lcZd = Me.txtDlZdAdd.Text.Trim()
        If lcQd = "" Then
            MsgBox("来向里程不能为空！", , "提示")
            Exit Sub
        End If
        If lcZd = "" Then
            MsgBox("去向里程不能为空！", , "提示")
            Exit Sub
        End If
        ' Commas are rejected separately because IsNumeric accepts grouped values such as 1,000,
        ' and an extra comma would break the two-field line format.
        If IsNumeric(lcQd) = True And IsNumeric(lcZd) = True And InStr(lcQd & lcZd, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            If lstIndex < 0 Then
                ' Append mode writes the pair after the existing lines, using the system's default
                ' ANSI encoding.
                Dim sw As StreamWriter = New StreamWriter(AppPath & "参数文件\" & openFileName & "\断链参数.txt", True, Encoding.Default) With {.NewLine = vbCrLf} '创建写入
                Try
                    sw.WriteLine(lcQd & "," & lcZd)
                Catch
                    Throw
                Finally
                    sw.Close()
                End Try
                Cursor.Current = Cursors.Default
                Dim r As MsgBoxResult
                r = MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", MsgBoxStyle.YesNo, "提示")
                If r = MsgBoxResult.Yes Then
                    ' Rerunning the load handler only clears both boxes for the next entry.
                    frmDlAdd_Load(sender, e)
                Else
                    Dim fm As New frmDl
                    fm.Show()
                    Me.Dispose()
                End If
            Else
                insertTxt(AppPath & "参数文件\" & openFileName & "\断链参数.txt", lstIndex, lcQd & "," & lcZd)
                Dim fm As New frmDl
                fm.Show()
                Me.Dispose()
            End If
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub

    Private Sub butDlAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDlAddCancel.Click
        Dim fm As New frmDl
        fm.Show()
        Me.Dispose()
    End Sub

    Private Sub frmDlAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtDlQdAdd.Text = ""
        Me.txtDlZdAdd.Text = ""
    End Sub
    
End Class
