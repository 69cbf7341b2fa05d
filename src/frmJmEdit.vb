''' <summary>
''' Loads one comma-separated line of seven values from 平曲线参数.txt into the seven text boxes, and
''' writes the edited values back to the same line. AppPath, openFileName and lstIndex choose the
''' folder, file and line. On load, getTxt reads the line and it is split by comma position. On OK,
''' the values are validated and saved with ReplaceTxt. Both OK and Cancel open a new frmJmPqx and
''' dispose this form.
''' </summary>
Public Class frmJmEdit
    Private Sub butJmEditOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJmEditOK.Click
        Dim qdlc, zdlc, qdr, zdr As String, x1, y1, fwj As String
        qdlc = txtJmEditQdlc.Text.Trim
        zdlc = txtJmEditZdlc.Text.Trim
        x1 = txtJmEditX.Text.Trim
        y1 = txtJmEditY.Text.Trim
        fwj = txtJmEditFwj.Text.Trim
        qdr = txtJmEditQdr.Text.Trim
        zdr = txtJmEditZdr.Text.Trim
        ' Blank checks run in field order and exit at the first empty one, so only one message
        ' names one missing field.
        If qdlc = "" Then
            MsgBox("起点里程不能为空！", , "提示") : Exit Sub
        End If
        If zdlc = "" Then
            MsgBox("终点里程不能为空！", , "提示") : Exit Sub
        End If
        If x1 = "" Then
            MsgBox("起点X坐标不能为空！", , "提示") : Exit Sub
        End If
        If y1 = "" Then
            MsgBox("起点Y坐标不能为空！", , "提示") : Exit Sub
        End If
        If fwj = "" Then
            MsgBox("起点方位角不能为空！", , "提示") : Exit Sub
        End If
        If qdr = "" Then
            MsgBox("起点半径不能为空！", , "提示") : Exit Sub
        End If
        If zdr = "" Then
            MsgBox("终点半径不能为空！", , "提示") : Exit Sub
        End If

        ' Besides IsNumeric, a comma anywhere is rejected, since IsNumeric can accept "1,5" as a
        ' grouped number; saved as is, it would split into two values and shift every later field.
        If IsNumeric(qdlc) = True And IsNumeric(zdlc) = True And IsNumeric(x1) = True And IsNumeric(y1) = True And IsNumeric(fwj) = True And IsNumeric(qdr) = True And IsNumeric(zdr) = True And InStr(qdlc & zdlc & x1 & y1 & fwj & qdr & zdr, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            ' The join order matches the indexes 0 to 6 that the Load handler reads back.
            ReplaceTxt(qdlc & "," & zdlc & "," & x1 & "," & y1 & "," & fwj & "," & qdr & "," & zdr, AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", lstIndex)
            Dim frmJmPqx As New frmJmPqx
            frmJmPqx.Show()
            Me.Dispose()
            Cursor.Current = Cursors.Default
        Else

            MsgBox("数据应为数字！", , "提示")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Leaves the file unchanged; any edits in the boxes are dropped.
    ''' </summary>
    Private Sub butJmEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJmEditCancel.Click
        Dim frmJmPqx As New frmJmPqx
        frmJmPqx.Show()
        Me.Dispose()
    End Sub

    Private Sub frmJmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim spvalue As String
        Dim adress() As String
        spvalue = getTxt(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", lstIndex)
        ' Needs at least seven parts; a shorter line makes adress(6) or an earlier index out of
        ' range.
        adress = Split(spvalue, ",")
        txtJmEditQdlc.Text = adress(0)
        txtJmEditZdlc.Text = adress(1)
        txtJmEditX.Text = adress(2)
        txtJmEditY.Text = adress(3)
        txtJmEditFwj.Text = adress(4)
        txtJmEditQdr.Text = adress(5)
        txtJmEditZdr.Text = adress(6)
    End Sub

End Class
