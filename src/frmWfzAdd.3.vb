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
End Class
