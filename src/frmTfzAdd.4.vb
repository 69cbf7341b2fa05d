Partial Public Class frmTfzAdd
    Inherits System.Windows.Forms.Form


    Private Sub butTfzAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTfzAddCancel.Click
        Dim frmTfz As New frmTfz
        frmTfz.Show()
        ' Show the list first, then dispose this form, discarding unsaved entries.
        Me.Dispose()

    End Sub

End Class
