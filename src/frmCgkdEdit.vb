''' <summary>
''' Edits one stored record of a comma-separated parameter file. The record is the one picked by
''' Calc.lstIndex in the file under Calc.AppPath and Calc.openFileName, so those values must be set
''' before the form opens. Load splits the record into twelve text boxes. OK checks the fields and
''' hands the joined line to Calc.ReplaceTxt. OK and Cancel both return to a new frmCgkd and dispose
''' this form.
''' </summary>
Public Class frmCgkdEdit

    Private Sub butCgkdEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgkdEditCancel.Click
        ' Cancel writes nothing and simply brings back a fresh list form.
        Dim frmCgkd As New frmCgkd()
        frmCgkd.Show()
        Me.Dispose()
    End Sub

    Private Sub butCgkdEditOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgkdEditOK.Click
        Dim strfgd, strljpd As String
        ' Non-numeric text becomes 0 here so the range check can run before the numeric check. For
        ' example, a start of "abc" with an end of -1 gives 0 >= -1, which shows the range message
        ' rather than the numeric one.
        Dim dblQd As Double = If(IsNumeric(txtCgkdEditQd.Text.Trim), CDbl(txtCgkdEditQd.Text.Trim), 0)
        Dim dblZd As Double = If(IsNumeric(txtCgkdEditZd.Text.Trim), CDbl(txtCgkdEditZd.Text.Trim), 0)

        Dim strQd As String = txtCgkdEditQd.Text.Trim
        Dim strZd As String = txtCgkdEditZd.Text.Trim
        Dim strQzl As String = txtCgkdEditQzl.Text.Trim
        Dim strQyl As String = txtCgkdEditQyl.Text.Trim
        Dim strQzj As String = txtCgkdEditQzj.Text.Trim
        Dim strQyj As String = txtCgkdEditQyj.Text.Trim
        Dim strZzl As String = txtCgkdEditZzl.Text.Trim
        Dim strZyl As String = txtCgkdEditZyl.Text.Trim

        Dim strzzj As String = txtCgkdEditZzj.Text.Trim
        Dim strzyj As String = txtCgkdEditZyj.Text.Trim


        strfgd = txtCgkdEditFgd.Text.Trim
        strljpd = txtCgkdEditLjpd.Text.Trim

        ' Any single blank field out of the twelve stops the save.
        If strQd = "" Or strZd = "" Or strQzl = "" Or strQyl = "" Or strQzj = "" Or strQyj = "" Or strZzl = "" Or strZyl = "" Or strzzj = "" Or strzyj = "" Or strfgd = "" Or strljpd = "" Then
            MsgBox("参数不能为空！", , "注意")
            Exit Sub
        Else
            ' Equal values are rejected as well, so a start of 100 with an end of 100 fails.
            If dblQd >= dblZd Then
                MsgBox("起点里程不能大于或等于终点里程！", , "提示")
                Exit Sub
            Else
                ' IsNumeric accepts text with thousands separators such as "1,000", so commas are
                ' refused separately. A comma would shift the split in Load.
                If IsNumeric(strQd) And IsNumeric(strZd) And IsNumeric(strQzl) And IsNumeric(strQyl) And IsNumeric(strQzj) And IsNumeric(strQyj) And IsNumeric(strZzl) And IsNumeric(strZyl) And IsNumeric(strzzj) And IsNumeric(strzyj) And IsNumeric(strfgd) And IsNumeric(strljpd) And InStr(strQd & strZd & strQzl & strQyl & strQzj & strQyj & strZzl & strZyl & strzzj & strzyj & strfgd & strljpd, ",") = 0 Then
                    Cursor.Current = Cursors.WaitCursor
                    ' The record is written as twelve comma-joined fields in the order frmCgkdAdd
                    ' writes and getData reads: start, end, median, four start widths, four end
                    ' widths, slope. The Load handler splits them in the same order.
                    ' Calc.lstIndex picks which entry in the file is replaced.
                    Call Calc.ReplaceTxt(strQd + "," + strZd + "," + strfgd + "," + strQzl + "," + strQyl + "," + strQzj + "," + strQyj + "," + strZzl + "," + strZyl + "," + strzzj + "," + strzyj + "," + strljpd, Calc.AppPath + "参数文件\" + Calc.openFileName + "\超高宽度参数.txt", Calc.lstIndex)
                    ' The list form is rebuilt so it shows the replaced record.
                    Dim frmCgkd As New frmCgkd()
                    frmCgkd.Show()
                    Me.Dispose()
                    Cursor.Current = Cursors.Default
                Else
                    MsgBox("数据应为数字！", , "提示")
                End If
            End If
        End If
    End Sub

    Private Sub frmCgkdEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The record must hold at least twelve comma-separated values, or the indexing below
        ' fails.
        Dim strText As String = Calc.getTxt(Calc.AppPath + "参数文件\" + Calc.openFileName + "\超高宽度参数.txt", Calc.lstIndex)
        Dim strData() As String
        strData = Split(strText, ",")
        txtCgkdEditQd.Text = strData(0)
        txtCgkdEditZd.Text = strData(1)
        txtCgkdEditFgd.Text = strData(2)
        txtCgkdEditQzl.Text = strData(3)
        txtCgkdEditQyl.Text = strData(4)
        txtCgkdEditQzj.Text = strData(5)
        txtCgkdEditQyj.Text = strData(6)
        txtCgkdEditZzl.Text = strData(7)
        txtCgkdEditZyl.Text = strData(8)
        txtCgkdEditZzj.Text = strData(9)
        txtCgkdEditZyj.Text = strData(10)
        txtCgkdEditLjpd.Text = strData(11)
    End Sub
End Class
