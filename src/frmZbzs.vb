''' <summary>
''' Computes a new point's coordinates from a station point, an azimuth and a distance, and shows
''' them on this form. The station comes from frmMain, either from its typed X/Y boxes or from the
''' point selected in frmMain.comCz.
''' </summary>
Public Class frmZbzs

    Private Sub butZbzsCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butZbzsCalc.Click
        Dim dblXa As Double '待求点坐标Xa
        Dim dblYa As Double '待求点坐标Ya
        Dim dblXp As Double '测站点横坐标
        Dim dblYp As Double '测站点纵坐标
        ' Typed coordinates are used only when both boxes are filled; otherwise the selected point
        ' is used.
        If frmMain.txtCzX.Text.Trim <> "" And frmMain.txtCzY.Text.Trim <> "" Then
            If (Not IsNumeric(frmMain.txtCzX.Text.Trim)) Or (Not IsNumeric(frmMain.txtCzY.Text.Trim)) Then
                MsgBox("测站坐标必须为数字！", , "提示")
                Exit Sub
            End If
            dblXp = CDbl(frmMain.txtCzX.Text)
            dblYp = CDbl(frmMain.txtCzY.Text)
        Else
            If frmMain.comCz.Text = "" Then
                MsgBox("请在测站输入坐标或者选择导线点！", , "提示")
                Exit Sub
            End If
            '获取导线点坐标
            dblXp = dxdX(frmMain.comCz.SelectedIndex)
            ' Both lookups use the combo's SelectedIndex, so their order must match the combo's
            ' items.
            dblYp = dxdY(frmMain.comCz.SelectedIndex)
        End If

        Dim dblFwj As Double '定义方位角
        If txtZbzsjj.Text.Trim = "" Then
            MsgBox("方位角不能为空！", , "注意")
            Exit Sub
        End If
        If Not IsNumeric(txtZbzsjj.Text.Trim) Then
            MsgBox("方位角必须为数字！", , "提示")
            Exit Sub
        End If
        dblFwj = txtZbzsjj.Text.Trim
        Dim dblJl As Double '定义距离
        If txtZbzsjl.Text.Trim = "" Then
            MsgBox("距离不能为空！", , "注意")
            Exit Sub
        End If
        If Not IsNumeric(txtZbzsjl.Text.Trim) Then
            MsgBox("距离必须为数字！", , "提示")
            Exit Sub
        End If
        dblJl = txtZbzsjl.Text.Trim
        dblFwj = DEG(dblFwj) '度分秒转换为度计算
        '坐标正算公式DSa=DSp+DELTA_DSa
        dblXa = dblXp + (Math.Cos((dblFwj * Math.PI) / 180) * dblJl)
        dblYa = dblYp + (Math.Sin((dblFwj * Math.PI) / 180) * dblJl)
        '计算结果显示
        txtZbzsx.Text = intXS(dblXa)
        txtZbzsy.Text = intXS(dblYa)
    End Sub

    Private Sub butZbzsBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butZbzsBack.Click
        ' Disposing closes this form.
        Me.Dispose()
    End Sub
End Class
