''' <summary>
''' 修改 of a 左幅填方 line: the Add form's layout for the current tftj, filled from line lstIndex;
''' OK replaces that line.
''' </summary>
Public Class frmTfzEdit
    Inherits frmTfzAdd

    Private Sub frmTfzEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "修改"
        ' The line must hold a field for every box shown, or the indexing below throws.
        Dim ar() As String = Split(getTxt(AppPath & "参数文件\" & openFileName & "\左幅填方参数.txt", lstIndex), ",")
        Dim boxes() As TextBox = bpBoxes(Me, "txtTfzAdd", tftj, 5)
        For i As Integer = 0 To UBound(boxes)
            boxes(i).Text = ar(i)
        Next
    End Sub

    Protected Overrides Sub saveTfz(ByVal strLine As String)
        ReplaceTxt(strLine, AppPath & "参数文件\" & openFileName & "\左幅填方参数.txt", lstIndex)
        Dim frm As New frmTfz
        frm.Show()
        Me.Dispose()
    End Sub
End Class
