''' <summary>
''' Edits the stored comma-separated pair at position lstIndex of the open file's parameter text
''' file. On load, getTxt reads that line and it is split into the two boxes. OK applies the same
''' empty, numeric and comma checks as adding, then passes the rebuilt line, path and lstIndex to
''' ReplaceTxt and returns to a new frmDl.
''' </summary>
Public Class frmDlEdit

    Private Sub butDlEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDlEditCancel.Click
        Dim fm As New frmDl
        fm.Show()
        Me.Dispose()
    End Sub

    Private Sub butDlEditOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDlEditOk.Click
        Dim lcQd As String
        Dim lcZd As String
        lcQd = Me.txtDlQdEdit.Text.Trim()
        lcZd = Me.txtDlZdEdit.Text.Trim()
        If lcQd = "" Then
            MsgBox("来向里程不能为空！", , "提示")
            Exit Sub
        End If
        If lcZd = "" Then
            MsgBox("去向里程不能为空！", , "提示")
            Exit Sub
        End If
        If IsNumeric(lcQd) = True And IsNumeric(lcZd) = True And InStr(lcQd & lcZd, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            ReplaceTxt(lcQd & "," & lcZd, AppPath & "参数文件\" & openFileName & "\断链参数.txt", lstIndex)
            Dim fm As New frmDl
            fm.Show()
            Me.Dispose()
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub

    Private Sub frmDlEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lcXx As String = getTxt(AppPath & "参数文件\" & openFileName & "\断链参数.txt", lstIndex)
        ' Field 0 goes to the first box and field 1 to the second, matching the order in which the
        ' pair is written.
        Dim str() As String = Split(lcXx, ",")
        Me.txtDlQdEdit.Text = str(0)
        Me.txtDlZdEdit.Text = str(1)
    End Sub
    
End Class
