Partial Public Class frmWfyEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cancel writes nothing from the text boxes, so any edits made on this form are discarded.
    ''' </summary>
    Private Sub butwfyEditCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butWfyEditCancel.Click

        ' A new list form is created on every cancel, so it starts from its own load logic and
        ' keeps no state from any earlier list screen.
        Dim frmwfy As New frmWfy
        frmwfy.Show()
        ' The list is shown before this form is released. After Dispose, this form and its text
        ' boxes must not be touched.
        Me.Dispose()

    End Sub

End Class
