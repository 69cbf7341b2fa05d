Imports System.Data.OleDb
Imports System.Drawing.Imaging
Partial Public Class frmtfyAdd
    Inherits System.Windows.Forms.Form

    Private Sub buttfyAddCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butTfyAddCancel.Click
        ' Cancel saves nothing; a new list form replaces this one.
        Dim f As New frmtfy
        f.Show()
        Me.Dispose()
    End Sub
End Class
