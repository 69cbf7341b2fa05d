' Both buttons dispose this form after showing a new frmWfz, and OK first writes a line built from
' the txtWfzEdit boxes into the selected parameter folder's left-side excavation file at lstIndex.
Partial Public Class frmWfzEdit
    Inherits System.Windows.Forms.Form

    Private Sub butWfzEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfzEditCancel.Click
        Dim frmWfz_obj As New frmWfz()
        frmWfz_obj.Show()
        Me.Dispose()
    End Sub

    '确定
    Private Sub butWfzEditOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfzEditOk.Click
        Dim strLine As String = txtLine(bpBoxes(Me, "txtWfzEdit", wftj, 10))
        ' An empty line skips the write, so the file is untouched and this form stays open.
        If strLine = "" Then Exit Sub
        ReplaceTxt(strLine, AppPath & "参数文件\" & openFileName & "\左幅挖方参数.txt", lstIndex)
        Dim f As New frmWfz
        f.Show()
        Me.Dispose()
    End Sub
End Class
