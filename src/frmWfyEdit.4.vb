' Each handler reopens frmWfy and disposes this form; confirming first builds a line from the
' txtWfyEdit boxes and hands it to ReplaceTxt with lstIndex and a parameter file under
' openFileName's folder.
Partial Public Class frmWfyEdit
    Inherits System.Windows.Forms.Form

    Private Sub butwfyEditCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butWfyEditCancel.Click

        Dim frmwfy As New frmWfy
        frmwfy.Show()
        Me.Dispose()

    End Sub

    '确定
    Private Sub butWfyEditOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfyEditOk.Click
        Dim strLine As String = txtLine(bpBoxes(Me, "txtWfyEdit", wftj, 10))
        ' An empty line leaves this form open and the file untouched.
        If strLine = "" Then Exit Sub
        ReplaceTxt(strLine, AppPath & "参数文件\" & openFileName & "\右幅挖方参数.txt", lstIndex)
        Dim f As New frmWfy
        f.Show()
        Me.Dispose()
    End Sub
End Class
