''' <summary>
''' Edits the X and Y coordinates of one entry in the curve parameter file. Load reads the entry at
''' Calc.lstIndex and fills both text boxes. OK checks the values and writes them back to the same
''' entry, and Cancel leaves the file unchanged. Both buttons open a new frmJdPqx and dispose this
''' form.
''' </summary>
Public Class frmJdZdEdit

    Private Sub butEditJdZdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEditJdZdOK.Click
        Dim strX As String = Me.txtEditJdZdX.Text.Trim
        Dim strY As String = Me.txtEditJdZdY.Text.Trim
        If strX = "" Then
            MsgBox("X坐标不能为空！", , "提示")
            Exit Sub
        End If
        If strY = "" Then
            MsgBox("Y坐标不能为空！", , "提示")
            Exit Sub
        End If
        ' IsNumeric can accept text with commas, such as "1,000", so commas are rejected here;
        ' this keeps the saved "X,Y" splitting back into exactly two fields.
        If IsNumeric(strX) And IsNumeric(strY) And InStr(strX & strY, ",") = 0 Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Writes to the same file and index that Load read, so the edited entry is replaced in
            ' place.
            Calc.ReplaceTxt(strX & "," & strY, Calc.AppPath & "参数文件\" & Calc.openFileName & "\平曲线参数.txt", Calc.lstIndex)
            Dim frmJdPqx As New frmJdPqx
            frmJdPqx.Show()
            Me.Dispose()
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub

    Private Sub butEditJdZdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEditJdZdCancel.Click
        Dim frmJdPqx As New frmJdPqx
        frmJdPqx.Show()
        Me.Dispose()
    End Sub

    Private Sub frmJdZdEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strs As String = Calc.getTxt(Calc.AppPath & "参数文件\" & Calc.openFileName & "\平曲线参数.txt", Calc.lstIndex)
        ' The stored entry must contain a comma or arrstrs(1) fails; any fields after the second
        ' are ignored.
        Dim arrstrs As String() = Split(strs, ",")
        Me.txtEditJdZdX.Text = arrstrs(0)
        Me.txtEditJdZdY.Text = arrstrs(1)
    End Sub

End Class
