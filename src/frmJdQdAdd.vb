''' <summary>
''' Reads a start mileage and X and Y coordinates, checks them, and appends them as one
''' comma-separated line to a parameter text file under the openFileName folder. After saving, the
''' user either opens frmNewJD with lstIndex reset to -1 or returns to frmJdPqx, and Cancel also
''' returns to frmJdPqx.
''' </summary>
Public Class frmJdQdAdd

    Private Sub butJdQdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdQdCancel.Click
        Dim f As New frmJdPqx
        f.Show()
        Me.Dispose()
    End Sub

    Private Sub butJdQdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdQdOK.Click
        Dim qdlc As String = Me.txtJdQdLc.Text.Trim
        Dim qdx As String = Me.txtJdQdX.Text.Trim
        Dim qdy As String = Me.txtJdQdY.Text.Trim
        If qdlc = "" Then
            MsgBox("起点里程不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        If qdx = "" Then
            MsgBox("X坐标不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        If qdy = "" Then
            MsgBox("Y坐标不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        ' Commas are refused because IsNumeric can accept thousands separators such as "1,200",
        ' which would add an extra field to the saved line.
        If IsNumeric(qdlc) And IsNumeric(qdx) And IsNumeric(qdy) And InStr(qdlc & qdx & qdy, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            ' True opens the file for appending, so earlier lines stay. If the folder does not
            ' exist, the constructor throws.
            Dim sw As New IO.StreamWriter(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                sw.WriteLine(qdlc & "," & qdx & "," & qdy)
            Catch
                Throw
            Finally
                sw.Close()
            End Try
            Cursor.Current = Cursors.Default
            If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", vbYesNo, "提示") = vbYes Then
                lstIndex = -1
                Dim f As New frmNewJD
                f.Show()
                Me.Dispose()
            Else
                Dim f As New frmJdPqx
                f.Show()
                Me.Dispose()
            End If
        Else : MsgBox("参数应为数字！", vbOKOnly, "提示")
            Exit Sub
        End If
    End Sub

End Class
