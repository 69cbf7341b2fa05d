''' <summary>
''' Computes an unknown point from two known points and the distances from each of them to it, and
''' can pass the result back to frmMain. Load fills both point lists from dxdName. The calculate
''' handler reads dxdX and dxdY by list index when the coordinate boxes are not both filled. The
''' calculate handler writes the shared x and y and sets jshs, so a calculation must succeed before
''' Back carries anything over. The check box decides whether coordinates are typed in or taken from
''' the lists.
''' </summary>
Public Class frmHfjh

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

    ''' <summary>
    ''' True after a calculation that succeeded and no failed one since. Only then does Back copy x and y.
    ''' </summary>
    Dim jshs As Boolean
    Private Sub butHjjs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHjjs.Click
        '后方交会计算函数
        Dim jd As Double, jl As Double
        Dim cdox As Double, cdoy As Double
        Dim cdtx As Double, cdty As Double
        Dim cdo2cdt As Double, cdo2cdty As Double
        Dim hjjd As Double
        Dim hjjlo As Double, hjjlt As Double
        ' Typed coordinates are used only when both boxes hold text; if one box is empty, the
        ' selected list entry is used instead.
        If txtCdox.Text.Trim <> "" And txtCdoy.Text.Trim <> "" Then
            If Not (IsNumeric(txtCdox.Text.Trim)) Or Not (IsNumeric(txtCdoy.Text.Trim)) Then
                MsgBox("坐标必须为数字！", , "提示")
                Exit Sub
            End If
            cdox = txtCdox.Text
            cdoy = txtCdoy.Text
        Else
            ' With neither typed coordinates nor a list selection, the click does nothing and
            ' shows no message.
            If comCdo.Text = "" Then Exit Sub
            cdox = dxdX(comCdo.SelectedIndex)
            cdoy = dxdY(comCdo.SelectedIndex)
        End If
        If txtCdtx.Text.Trim <> "" And txtCdty.Text.Trim <> "" Then
            If Not (IsNumeric(txtCdtx.Text.Trim)) Or Not (IsNumeric(txtCdty.Text.Trim)) Then
                MsgBox("坐标必须为数字！", , "提示")
                Exit Sub
            End If
            cdtx = txtCdtx.Text
            cdty = txtCdty.Text
        Else
            If comCdt.Text = "" Then Exit Sub
            cdtx = dxdX(comCdt.SelectedIndex)
            cdty = dxdY(comCdt.SelectedIndex)
        End If
        If txtHjjlo.Text.Trim <> "" And txtHjjlt.Text.Trim <> "" Then
            If Not (IsNumeric(txtHjjlo.Text.Trim)) Or Not (IsNumeric(txtHjjlt.Text.Trim)) Then
                MsgBox("距离必须为数字！", , "提示")
                Exit Sub
            End If
            hjjlo = txtHjjlo.Text
            hjjlt = txtHjjlt.Text
        Else
            MsgBox("距离不能为空！", , "提示")
            Exit Sub
        End If
        ' Coinciding points would give a zero baseline length jl, and so a division by zero in the
        ' angle formula below.
        If cdox = cdtx And cdoy = cdty Then
            MsgBox("2个点不能相同！", , "提示")
            Exit Sub
        End If
        ' The option picks the side of the baseline: the angle at the first point is added to the
        ' baseline direction here and subtracted in the other branch.
        If rbutSsz.Checked Then
            cdo2cdt = cdtx - cdox
            cdo2cdty = cdty - cdoy
            jd = clacJD(cdo2cdt, cdo2cdty)
            jl = clacJL(cdo2cdt, cdo2cdty)
            ' Law of cosines for the angle at the first point. For points 10 apart with distances
            ' 6 and 8, (100+36-64)/(2*10*6)=0.6, so hjjd≈53.13°. Distances 1 and 1 give 5, which
            ' is outside Acos's range, so x and y become NaN.
            hjjd = Math.Acos((jl * jl + hjjlo * hjjlo - hjjlt * hjjlt) / (2 * jl * hjjlo)) * 180 / Math.PI
            x = Math.Cos((DEG(jd) + hjjd) * Math.PI / 180) * hjjlo + cdox
            y = Math.Sin((DEG(jd) + hjjd) * Math.PI / 180) * hjjlo + cdoy
            ' Rounds half up to three decimals: 12.34567 becomes Int(12346.17)/1000 = 12.346.
            x = Int((x + 0.0005) * 1000) / 1000
            y = Int((y + 0.0005) * 1000) / 1000
        Else
            cdo2cdt = cdtx - cdox
            cdo2cdty = cdty - cdoy
            jd = clacJD(cdo2cdt, cdo2cdty)
            jl = clacJL(cdo2cdt, cdo2cdty)
            hjjd = Math.Acos((jl * jl + hjjlo * hjjlo - hjjlt * hjjlt) / (2 * jl * hjjlo)) * 180 / Math.PI
            x = Math.Cos((DEG(jd) - hjjd) * Math.PI / 180) * hjjlo + cdox
            y = Math.Sin((DEG(jd) - hjjd) * Math.PI / 180) * hjjlo + cdoy
        End If
        ' Catches that NaN, whatever the current culture calls it.
        If Double.IsNaN(x) Or Double.IsNaN(y) Then
            MsgBox("输入的数据无法交会！", , "注意")
            jshs = False
            Exit Sub
        End If
        txtHjjgx.Text = intXS(x)
        txtHjjgy.Text = intXS(y)
        jshs = True
    End Sub

    Private Sub butHjBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHjBack.Click
        If jshs Then
            ' Copies the stored x and y, not the text of the result boxes.
            frmMain.txtCzX.Text = x
            frmMain.txtCzY.Text = y
        End If
        ' The form is disposed whether or not anything was copied.
        Me.Dispose()
    End Sub

    Private Sub frmHfjh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Both lists get the names in the same order, so SelectedIndex indexes dxdX and dxdY
        ' directly.
        If dxdi >= 0 Then
            For i = 0 To dxdi
                comCdo.Items.Add(dxdName(i))
                comCdt.Items.Add(dxdName(i))
            Next
        End If
    End Sub

    Private Sub CheHfjh_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheHfjh.CheckStateChanged
        If CheHfjh.Checked Then
            txtCdox.ReadOnly = False
            txtCdoy.ReadOnly = False
            txtCdtx.ReadOnly = False
            txtCdty.ReadOnly = False
        Else
            txtCdox.ReadOnly = True
            txtCdoy.ReadOnly = True
            txtCdtx.ReadOnly = True
            txtCdty.ReadOnly = True
            ' Clearing the boxes makes the next calculation fall back to the list selections.
            txtCdox.Text = ""
            txtCdoy.Text = ""
            txtCdtx.Text = ""
            txtCdty.Text = ""
        End If
    End Sub
End Class
