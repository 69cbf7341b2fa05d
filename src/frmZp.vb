''' <summary>
''' Reads slope-top chainage, elevation, width from centre and the cone-slope gradients from text
''' boxes, checks them, and stores them in fields of Calc. Next then calls Calc.pdqx with the
''' chainage, copies Calc.n into Calc.zpfwj, and opens frmZpfy, which therefore sees the stored
''' values; Back disposes this form.
''' </summary>
Public Class frmZp

    Private Sub butZpBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butZpBack.Click
        Me.Dispose()
    End Sub

    Private Sub butZpNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butZpNext.Click
        ' The five required boxes must be non-blank after trimming.
        If txtPdlc.Text.Trim = "" Or txtPdgc.Text.Trim = "" Or txtJzkd.Text.Trim = "" Or txtZpsc.Text.Trim = "" Or txtZpsd.Text.Trim = "" Then
            MsgBox("坡顶里程,高程，距中宽度以及上段锥坡长短轴坡度必须输入！", MsgBoxStyle.OkOnly, "注意")
            Exit Sub

        End If
        ' Optional boxes are tested only when non-blank, so a blank one passes here and becomes 0
        ' below.
        If Not IsNumeric(txtPdlc.Text.Trim) Or Not IsNumeric(txtPdgc.Text.Trim) Or Not IsNumeric(txtJzkd.Text.Trim) Or Not IsNumeric(txtZpsc.Text.Trim) Or Not IsNumeric(txtZpsd.Text.Trim) _
            Or (txtZppk.Text.Trim <> "" And Not IsNumeric(txtZppk.Text.Trim)) Or (txtZpxc.Text.Trim <> "" And Not IsNumeric(txtZpxc.Text.Trim)) _
            Or (txtZpxd.Text.Trim <> "" And Not IsNumeric(txtZpxd.Text.Trim)) Or (txtZpgd.Text.Trim <> "" And Not IsNumeric(txtZpgd.Text.Trim)) Then
            MsgBox("输入的参数必须为数字！", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If
        Calc.zplc = CDbl(txtPdlc.Text.Trim)
        Calc.zpgc = CDbl(txtPdgc.Text.Trim)
        Calc.zpkd = CDbl(txtJzkd.Text.Trim)
        Calc.sdzpcz = CDbl(txtZpsc.Text.Trim)
        Calc.sdzpdz = CDbl(txtZpsd.Text.Trim)
        If txtZppk.Text.Trim = "" Then
            Calc.zppt = 0
        Else
            Calc.zppt = CDbl(txtZppk.Text.Trim)

        End If
        If txtZpxc.Text.Trim = "" Then
            Calc.xdzpcz = 0
        Else
            Calc.xdzpcz = CDbl(txtZpxc.Text.Trim)
        End If
        If txtZpxd.Text.Trim = "" Then
            Calc.xdzpdz = 0
        Else
            Calc.xdzpdz = CDbl(txtZpxd.Text.Trim)
        End If
        If txtZpgd.Text.Trim = "" Then
            Calc.zpgd = 0
        Else
            Calc.zpgd = CDbl(txtZpgd.Text.Trim)
        End If
        ' Calc.zplc must already hold the chainage, and Calc.n is read only after this call.
        Calc.pdqx(Calc.zplc, 0, 0)
        Calc.zpfwj = Calc.n
        Dim frmNext As New frmZpfy
        ' Show is modeless, so this form stays open.
        frmNext.Show()
    End Sub
End Class
