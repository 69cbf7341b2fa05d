Partial Public Class frmwfyAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles binds to the WithEvents field butWfyAddCancel, so renaming that field means updating
    ''' this clause or Cancel stops responding.
    ''' </summary>
    Private Sub butwfyAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butWfyAddCancel.Click
        ' A new overview instance is created on every Cancel and no earlier one is reused, so the
        ' overview starts from its own initial state.
        Dim frm As New frmWfy
        frm.Show()
        ' The overview is shown before this form is disposed, so one form stays on screen
        ' throughout. Nothing typed here is passed to the overview.
        Me.Dispose()
    End Sub
End Class
