''' <summary>
''' 修改 of a 右幅填方 line: the Add form's layout for the current tftj, filled from line lstIndex;
''' OK replaces that line.
''' </summary>
Public Class frmtfyEdit
    Inherits frmtfyAdd

    Private Sub frmtfyEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "修改"
        ' The line must hold a field for every box shown, or the indexing below throws.
        Dim ar() As String = Split(getTxt(AppPath & "参数文件\" & openFileName & "\右幅填方参数.txt", lstIndex), ",")
        Dim boxes() As TextBox = bpBoxes(Me, "txtTfyAdd", tftj, 5)
        For i As Integer = 0 To UBound(boxes)
            boxes(i).Text = ar(i)
        Next
    End Sub

    Protected Overrides Sub saveTfy(ByVal strLine As String)
        ReplaceTxt(strLine, AppPath & "参数文件\" & openFileName & "\右幅填方参数.txt", lstIndex)
        Dim frm As New frmtfy
        frm.Show()
        Me.Dispose()
    End Sub
End Class
