''' <summary>
''' Edits one entry of the vertical curve parameter file, the line chosen by the shared lstIndex,
''' stored as a comma-joined pair of numbers. Load splits that line at its comma into the two text
''' boxes. OK requires both values to be non-empty, numeric and free of commas, because IsNumeric
''' can accept a thousands-separator comma that would break that split. It then passes "a,b" (for
''' example "1200.5,35.2") with lstIndex to ReplaceTxt. Both buttons then open a new frmSqx and
''' dispose this form.
''' </summary>
Public Class frmSqxZdEdit

    Private Sub butOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOk.Click
        Dim zdlc As String = txtZdlc.Text.Trim
        Dim zdgc As String = txtZdgc.Text.Trim
        If zdlc = "" Then
            MsgBox("终点里程不能为空！", , "提示")
            Exit Sub
        End If
        If zdgc = "" Then
            MsgBox("终点高程不能为空！", , "提示")
            Exit Sub
        End If
        If IsNumeric(zdlc) And IsNumeric(zdgc) And InStr(zdlc & zdgc, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            ReplaceTxt(zdlc & "," & zdgc, AppPath + "参数文件\" + openFileName + "\竖曲线参数.txt", lstIndex)
            Dim frm As New frmSqx
            frm.Show()
            Me.Dispose()
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Dim frm As New frmSqx
        frm.Show()
        Me.Dispose()
    End Sub

    Private Sub frmSqxZdEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sqxcs As String
        Dim arr() As String
        sqxcs = getTxt(AppPath + "参数文件\" + openFileName + "\竖曲线参数.txt", lstIndex)
        arr = Split(sqxcs, ",")
        txtZdlc.Text = arr(0)
        txtZdgc.Text = arr(1)
    End Sub
End Class
