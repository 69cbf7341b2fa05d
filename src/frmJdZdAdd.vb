' Adds an end point to 平曲线参数.txt in the open project folder. OK requires X and Y to be filled,
' numeric and comma-free, appends them as one "X,Y" line at the end of the file, then returns to a
' new frmJdPqx. Cancel returns without writing.
Imports System.IO

Public Class frmJdZdAdd
    Private Sub butJdZdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdZdCancel.Click
        Dim f As New frmJdPqx
        f.Show()
        Me.Dispose()
    End Sub

    Private Sub butJdZdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdZdOK.Click
        '终点X
        Dim ZdX As String
        ZdX = txtJdZdX.Text.Trim
        If ZdX = "" Then
            MsgBox("X坐标不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        '终点Y
        Dim ZdY As String
        ZdY = txtJdZdY.Text.Trim
        If ZdY = "" Then
            MsgBox("Y坐标不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        ' Comma-free values keep the appended line at exactly two comma-separated fields.
        If IsNumeric(ZdX) And IsNumeric(ZdY) And InStr(ZdX & ZdY, ",") = 0 Then
            '创建鼠标漏斗
            Cursor.Current = Cursors.WaitCursor

            ' True opens the file in append mode, so earlier records stay; Encoding.Default writes
            ' in the system's ANSI code page.
            Dim Sw As System.IO.StreamWriter = New System.IO.StreamWriter(AppPath & _
                        "参数文件\" & openFileName & "\平曲线参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                Sw.WriteLine(ZdX & "," & ZdY)
            Catch
                Throw
            Finally
                ' Finally closes the file even when WriteLine throws, and the bare Throw passes
                ' that error on unchanged.
                Sw.Close()
            End Try

            '将鼠标漏斗换回默认的指针形状
            Cursor.Current = Cursors.Default
            Dim f As New frmJdPqx
            f.Show()
            Me.Dispose()
        Else
            MsgBox("参数应为数字！", vbOKOnly, "提示")
            Exit Sub
        End If
    End Sub
End Class
