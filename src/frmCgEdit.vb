''' <summary>
''' Edits one six-field superelevation record (start chainage, start left slope, start right slope,
''' end chainage, end left slope, end right slope) stored as a comma-separated line in 超高参数.txt
''' under the Calc.openFileName folder. Load reads the line at Calc.lstIndex into six text boxes. OK
''' validates the values and writes them back in the same order and at the same index. Both OK and
''' Cancel then open a new frmCg and dispose this form, so the field order must match between Load
''' and OK.
''' </summary>
Public Class frmCgEdit

#Region "确定按钮"
    Private Sub butCgEditOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgEditOk.Click
        Dim strCgEditQd As String = Me.txtCgEditQd.Text.Trim      '变坡起点里程
        Dim strCgEditQdz As String                                '起点左幅坡度
        strCgEditQdz = Me.txtCgEditQdz.Text.Trim
        Dim strCgEditQdy As String = Me.txtCgEditQdy.Text.Trim  '起点右幅坡度
        Dim strCgEditZd As String = Me.txtCgEditZd.Text.Trim    '变坡终点里程
        Dim strCgEditZdz As String = Me.txtCgEditZdz.Text.Trim    '终点左幅坡度
        Dim strCgEditZdy As String = Me.txtCgEditZdy.Text.Trim    '终点右幅坡度


        Dim CgEditQd As Double      '变坡起点里程
        Dim CgEditZd As Double    '变坡终点里程

        ' The empty checks run in field order, so only the first empty field is reported.
        If strCgEditQd = "" Then
            MsgBox("变坡起点里程不能为空！", 0, "提示")
            Exit Sub
        End If

        If strCgEditQdz = "" Then
            MsgBox("起点左幅坡度不能为空！", 0, "提示")
            Exit Sub
        End If

        If strCgEditQdy = "" Then
            MsgBox("起点右幅坡度不能为空！", 0, "提示")
            Exit Sub
        End If

        If strCgEditZd = "" Then
            MsgBox("变坡终点里程不能为空！", 0, "提示")
            Exit Sub
        End If

        If strCgEditZdz = "" Then
            MsgBox("终点左幅坡度不能为空！", 0, "提示")
            Exit Sub
        End If

        If strCgEditZdy = "" Then
            MsgBox("终点右幅坡度不能为空！", 0, "提示")
            Exit Sub
        End If

        ' The order check runs only when both chainages parse, and non-numeric input is rejected
        ' below; for example, start 100 and end 100 is refused here.
        If IsNumeric(strCgEditQd) And IsNumeric(strCgEditZd) Then
            CgEditQd = CDbl(Me.txtCgEditQd.Text.Trim)
            CgEditZd = CDbl(Me.txtCgEditZd.Text.Trim)

            If CgEditQd >= CgEditZd Then
                MsgBox("起点里程不能大于或等于终点里程！", 0, "提示")
                Exit Sub
            End If
        End If

        ' Commas are refused because a value such as 1,000 can pass IsNumeric, and it would split
        ' into extra fields when Load reads the line back.
        If IsNumeric(strCgEditQd) And IsNumeric(strCgEditQdz) And IsNumeric(strCgEditQdy) And IsNumeric(strCgEditZd) And IsNumeric(strCgEditZdz) And IsNumeric(strCgEditZdy) And InStr(strCgEditQd & strCgEditQdz & strCgEditQdy & strCgEditZd & strCgEditZdz & strCgEditZdy, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            ' The join order must match the arrtxt indexes used in Load.
            Calc.ReplaceTxt(strCgEditQd & "," & strCgEditQdz & "," & strCgEditQdy & "," & strCgEditZd & "," & strCgEditZdz & "," & strCgEditZdy, _
                            Calc.AppPath & "参数文件\" & Calc.openFileName & "\超高参数.txt", Calc.lstIndex)
            Dim frmCg As New frmCg
            frmCg.Show()
            Me.Dispose()
            Cursor.Current = Cursors.Default
        Else
            MsgBox("数据应为数字！", 0, "提示")
        End If

    End Sub

#End Region

#Region "取消按钮"
    ''' <summary>
    ''' Nothing is written, so the stored record is left unchanged.
    ''' </summary>
    Private Sub butCgEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgEditCancel.Click
        Dim frmCg As New frmCg
        frmCg.Show()
        Me.Dispose()
    End Sub
#End Region

#Region "显示数据"
    Private Sub frmCgEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim txtString = Calc.getTxt(Calc.AppPath & "参数文件\" & Calc.openFileName & "\超高参数.txt", Calc.lstIndex)
        ' Six fields are expected, in the same order as OK writes them.
        Dim arrtxt() As String = Split(txtString, ",")
        Me.txtCgEditQd.Text = arrtxt(0)
        Me.txtCgEditQdz.Text = arrtxt(1)
        Me.txtCgEditQdy.Text = arrtxt(2)
        Me.txtCgEditZd.Text = arrtxt(3)
        Me.txtCgEditZdz.Text = arrtxt(4)
        Me.txtCgEditZdy.Text = arrtxt(5)
    End Sub
#End Region


End Class
