' Steps a chainage from a start to an end value at a fixed interval and shows stakeout results at
' each step for the centre point and optional offset points. The Next and Previous handlers
' validate the inputs, move the shared Calc.plfylc by Calc.bc, then call plfy. plfy adjusts the
' chainage through the Calc.dlq/dlz/dlc tables, runs Calc.pdqx and Calc.jsfs, and builds text from
' frmMain's result boxes. Calc.plo marks that stepping is under way, and changing the start, end,
' angle or offset clears it so the next click restarts at the start chainage.
Option Explicit On

Public Class frmPlfy
    ''' <summary>
    ''' Last accepted start and end chainages, offset and angle; the temp fields below keep the
    ''' previous values so that a change can be detected.
    ''' </summary>
    Dim qdlc As Double
    Dim zdlc As Double
    Dim pj As Double
    Dim jj As Double
    Dim jslc As Double
    ''' <summary>
    ''' Form-level loop counter shared by every For Me.i loop in this class.
    ''' </summary>
    Dim i As Integer
    Dim strZz As String = ""
    Dim strZb As String = ""
    Dim strYb As String = ""
    ''' <summary>
    ''' All four start at 0, so a first entry of 0 does not count as a change; only a later
    ''' difference resets Calc.plo.
    ''' </summary>
    Dim tempQdlc As Double
    Dim tempZdlc As Double
    Dim tempPj As Double
    Dim tempJj As Double
    Private Sub butFyBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFyBack.Click
        ' Clears the result boxes on frmMain that plfy reads, then disposes this form.
        frmMain.txtFyfwj.Text = ""
        frmMain.txtFyjl.Text = ""
        frmMain.txtFyX.Text = ""
        frmMain.txtFyY.Text = ""
        frmMain.txtFygc.Text = ""
        frmMain.txtFyQxfwj.Text = ""
        Me.Dispose()
    End Sub

    Private Sub butFyNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFyNext.Click
        If txtPlqd.Text.Trim = "" Then '起点里程 不为空
            MsgBox("计算起点里程不能为空！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
        Else '起点里程
            If Not IsNumeric(txtPlqd.Text.Trim) Then
                MsgBox("起点里程必须为数字！", MsgBoxStyle.OkOnly, "提示") : Exit Sub
            Else
                qdlc = CDbl(txtPlqd.Text.Trim)

                ' qdlc2 is adjusted through each table entry in turn, so later entries are
                ' compared against the already adjusted value. Example: dlq=100, dlz=120, dlc=20
                ' turns 150 into 130, while 110 falls strictly inside the range and is rejected.
                Dim qdlc2 As Double = qdlc
                If Calc.bDL = True Then '断链处理
                    For Me.i = 0 To Calc.ddd
                        If qdlc2 > Calc.dlq(i) And qdlc2 < Calc.dlz(i) Then
                            MsgBox("桩号不存在，请检查断链数据！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                        ElseIf (qdlc2 >= Calc.dlz(i) And Calc.dlc(i) > 0) Or _
                               (qdlc2 > Calc.dlq(i) And Calc.dlc(i) < 0) Then
                            qdlc2 = qdlc2 - Calc.dlc(i)
                        End If
                    Next
                    ' For a negative chainage the first loop compares the signed value, so this
                    ' second pass subtracts dlc(i) for every entry whose dlz(i) the absolute value
                    ' reaches.
                    If qdlc < 0 Then
                        For Me.i = 0 To Calc.ddd
                            If Math.Abs(qdlc) >= Calc.dlz(i) Then
                                qdlc2 = qdlc2 - Calc.dlc(i)
                            End If
                        Next
                    End If
                End If
                ' The adjusted start must be no lower than the first entry of Calc.slc.
                If Math.Abs(qdlc2) < Calc.slc(0) Then
                    MsgBox("计算起点里程超出计算范围！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                End If
                ' A changed start means the current position belongs to the old range, so stepping
                ' restarts.
                If tempQdlc <> qdlc Then
                    Calc.plo = False
                    tempQdlc = qdlc
                End If
            End If
        End If

        If txtPlzd.Text.Trim = "" Then '终点里程 不为空
            MsgBox("计算终点里程不能为空！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
        Else '终点里程
            If Not IsNumeric(txtPlzd.Text.Trim) Then
                MsgBox("终点里程必须为数字！", MsgBoxStyle.OkOnly, "提示") : Exit Sub
            Else
                zdlc = CDbl(txtPlzd.Text.Trim)

                Dim zdlc2 As Double = zdlc
                If Calc.bDL = True Then
                    For Me.i = 0 To Calc.ddd
                        If zdlc2 > Calc.dlq(i) And zdlc2 < Calc.dlz(i) Then
                            MsgBox("桩号不存在，请检查断链数据！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                        ElseIf (zdlc2 >= Calc.dlz(i) And Calc.dlc(i) > 0) Or _
                               (zdlc2 > Calc.dlq(i) And Calc.dlc(i) < 0) Then
                            zdlc2 = zdlc2 - Calc.dlc(i)
                        End If
                    Next
                    If zdlc < 0 Then
                        For Me.i = 0 To Calc.ddd
                            If Math.Abs(zdlc) >= Calc.dlz(i) Then
                                zdlc2 = zdlc2 - Calc.dlc(i)
                            End If
                        Next
                    End If
                End If
                ' The adjusted end must not exceed the Calc.Slc entry at Calc.Zbiii.
                If Math.Abs(zdlc2) > Calc.Slc(Calc.Zbiii) Then
                    MsgBox("计算终点里程超出计算范围！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                End If
                If tempZdlc <> zdlc Then
                    Calc.plo = False
                    tempZdlc = zdlc
                End If
            End If
        End If

        ' Equal start and end chainages are rejected and leave no range to step through.
        If qdlc = zdlc Then
            MsgBox("起点里程不能等于终点里程！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
        End If

        If txtPljj.Text.Trim = "" Then '夹角 不为空
            ' An empty angle counts as 0, which plfy treats as a perpendicular left/right pair.
            jj = 0
        Else '夹角
            If Not IsNumeric(txtPljj.Text.Trim) Then
                MsgBox("夹角必须为数字！", MsgBoxStyle.OkOnly, "提示") : Exit Sub
            Else
                jj = CDbl(txtPljj.Text.Trim)
            End If
        End If
        If tempJj <> jj Then
            Calc.plo = False
            tempJj = jj
        End If

        If txtPlpj.Text.Trim = "" Then '偏距 不为空
            pj = 0
        Else '偏距
            If Not IsNumeric(txtPlpj.Text.Trim) Then
                MsgBox("偏距必须为数字！", MsgBoxStyle.OkOnly, "提示") : Exit Sub
            Else
                pj = CDbl(txtPlpj.Text.Trim)
            End If
        End If
        If tempPj <> pj Then
            Calc.plo = False
            tempPj = pj
        End If

        If txtPlBc.Text.Trim = "" Then '里程间隔 不为空
            MsgBox("间距不能为空！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
        Else '里程间隔
            If Not IsNumeric(txtPlBc.Text.Trim) Then
                MsgBox("间距必须为数字！", MsgBoxStyle.OkOnly, "提示") : Exit Sub
            Else
                ' A zero interval would never move the chainage, so it is refused; a negative
                ' interval is accepted and steps downward.
                If CDbl(txtPlBc.Text.Trim) = 0 Then
                    MsgBox("间距不能为0！", MsgBoxStyle.OkOnly, "错误") : Exit Sub
                Else
                    Calc.bc = CDbl(txtPlBc.Text.Trim)
                End If
            End If
        End If

        ' A typed station coordinate wins. Otherwise the selected control point is used, and no
        ' selection gives 0.
        If Not frmMain.txtCzX.Text.Trim = "" Then '放样测站坐标
            If Not IsNumeric(frmMain.txtCzX.Text.Trim) Then
                MsgBox("测站X坐标必须为数字！", MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Else '放样测站的X Y坐标
                Calc.xi = CDbl(frmMain.txtCzX.Text)
            End If
        Else
            If frmMain.comCz.SelectedIndex >= 0 Then
                Calc.xi = Calc.dxdX(frmMain.comCz.SelectedIndex)
            Else
                Calc.xi = 0
            End If
        End If
        If Not frmMain.txtCzY.Text.Trim = "" Then
            If Not IsNumeric(frmMain.txtCzY.Text.Trim) Then
                MsgBox("测站Y坐标必须为数字！", MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Else '放样测站的X Y坐标
                Calc.yi = CDbl(frmMain.txtCzY.Text)
            End If
        Else
            If frmMain.comCz.SelectedIndex >= 0 Then
                Calc.yi = Calc.dxdY(frmMain.comCz.SelectedIndex)
            Else
                Calc.yi = 0
            End If
        End If
        ' Example: start 1000, end 1050, interval 20 gives 1000, 1020 and 1040; the next step
        ' reaches 1060, which passes 1050, so it is undone and the position stays at 1040. The
        ' comparison direction follows the sign of bc.
        If Calc.plo Then
            Calc.plfylc = Calc.plfylc + Calc.bc
            If Calc.bc < 0 Then
                If Calc.plfylc < zdlc Then
                    Calc.plfylc = Calc.plfylc - Calc.bc
                    MsgBox("已到达终点里程！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                End If
            Else
                If Calc.plfylc > zdlc Then
                    Calc.plfylc = Calc.plfylc - Calc.bc
                    MsgBox("已到达终点里程！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                End If
            End If
        Else
            ' The first click, or the first click after any input change, computes at the start
            ' chainage itself without adding bc.
            Calc.plfylc = qdlc
            Calc.plo = True
        End If
        plfy()
        ' Previous stays disabled until Next has set a position.
        butPlFrort.Enabled = True
    End Sub

    Private Sub butPlFrort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPlFrort.Click
        ' Mirrors the Next handler: subtracts bc and undoes the step if it passes qdlc in the
        ' direction opposite to bc's sign.
        If Calc.plo Then
            Calc.plfylc = Calc.plfylc - Calc.bc
            If Calc.bc < 0 Then
                If Calc.plfylc > qdlc Then
                    Calc.plfylc = Calc.plfylc + Calc.bc
                    MsgBox("已到达起点里程！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                End If
            Else
                If Calc.plfylc < qdlc Then
                    Calc.plfylc = Calc.plfylc + Calc.bc
                    MsgBox("已到达起点里程！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                End If
            End If
        Else
            ' If stepping was reset, Previous also restarts at the start chainage.
            Calc.plfylc = qdlc
            Calc.plo = True
        End If
        plfy()
    End Sub

    Private Sub plfy()
        ' The chainage is adjusted by the same rules as in the Next handler; jslc is the value
        ' passed to Calc.pdqx, while the display uses the unadjusted Calc.plfylc.
        jslc = Math.Abs(Calc.plfylc)

        '断链处理
        If Calc.bDL = True Then
            For Me.i = 0 To Calc.ddd
                If jslc > Calc.dlq(i) And jslc < Calc.dlz(i) Then
                    MsgBox("桩号不存在，请检查断链数据！", MsgBoxStyle.OkOnly, "注意") : Exit Sub
                ElseIf (jslc >= Calc.dlz(i) And Calc.dlc(i) > 0) Or _
                       (jslc > Calc.dlq(i) And Calc.dlc(i) < 0) Then
                    jslc = jslc - Calc.dlc(i)
                End If
            Next

            If Calc.plfylc < 0 Then
                For Me.i = 0 To Calc.ddd
                    If Math.Abs(Calc.plfylc) >= Calc.dlz(i) Then
                        jslc = jslc - Calc.dlc(i)
                    End If
                Next
            End If
        End If

        ' fskg is cleared before each pdqx call; the centre point is computed with angle 0 and
        ' offset 0.
        Calc.fskg = False
        Calc.pdqx(jslc, 0, 0)

        Dim fyhd As Double
        ' The optional thickness defaults to 0 and is subtracted from every printed elevation.
        If Not txtPlFyhd.Text.Trim = "" Then
            If Not IsNumeric(txtPlFyhd.Text.Trim) Then
                MsgBox("路面厚度必须为数字！", MsgBoxStyle.OkOnly, "提示") : Exit Sub
            Else
                fyhd = CDbl(txtPlFyhd.Text)
            End If
        Else
            fyhd = 0
        End If


        ' When Calc.sss is positive, the point from pdqx is copied into fx/fy and jsfs is run on
        ' the first table entries. Each output line reads frmMain's boxes right after its own
        ' calls, so the order of calls and string building must be kept.
        If Calc.sss > 0 Then
            Calc.fx = Calc.x
            Calc.fy = Calc.y
            Calc.jsfs(Calc.slc(0), Calc.sn(0), Calc.sx(0), Calc.sy(0), Calc.sn(0))
        End If
        ' Int((fygc+0.0005)*1000)/1000 rounds to millimetres, e.g. 12.3456 gives 12.346. Because
        ' arithmetic binds tighter than &, the thickness is subtracted before concatenation.
        strZz = Calc.strLc(Calc.plfylc) & _
        " 中桩 方位角：" & frmMain.txtFyfwj.Text & _
        " 距离：" & frmMain.txtFyjl.Text & _
        " X：" & frmMain.txtFyX.Text & _
        " Y：" & frmMain.txtFyY.Text & _
        " 切线方位角：" & frmMain.txtFyQxfwj.Text & _
        " 设计高程：" & Int((Calc.fygc + 0.0005) * 1000) / 1000 - fyhd

        ' The offset lines are only built when the offset is non-zero, and blank otherwise.
        If pj <> 0 Then '偏距不等零时显示
            ' With no angle, one point is computed at 270 and one at 90 for the same offset,
            ' labelled left and right.
            If jj = 0 Then '夹角等零时（直线）计算语句
                Calc.fskg = False
                Calc.pdqx(jslc, 270, pj)
                If Calc.sss > 0 Then
                    Calc.fx = Calc.x
                    Calc.fy = Calc.y
                    Calc.jsfs(Calc.slc(0), Calc.sn(0), Calc.sx(0), Calc.sy(0), Calc.sn(0))
                End If
                strZb = " 左" & pj & "米 方位角：" & frmMain.txtFyfwj.Text & _
                    " 距离：" & frmMain.txtFyjl.Text & _
                    " X：" & frmMain.txtFyX.Text & _
                    " Y：" & frmMain.txtFyY.Text & _
                    " 设计高程：" & Int((Calc.fygc + 0.0005) * 1000) / 1000 - fyhd

                Calc.fskg = False
                Calc.pdqx(jslc, 90, pj)
                If Calc.sss > 0 Then
                    Calc.fx = Calc.x
                    Calc.fy = Calc.y
                    Calc.jsfs(Calc.slc(0), Calc.sn(0), Calc.sx(0), Calc.sy(0), Calc.sn(0))
                End If
                strYb = " 右" & pj & "米 方位角：" & frmMain.txtFyfwj.Text & _
                    " 距离：" & frmMain.txtFyjl.Text & _
                    " X：" & frmMain.txtFyX.Text & _
                    " Y：" & frmMain.txtFyY.Text & _
                    " 设计高程：" & Int((Calc.fygc + 0.0005) * 1000) / 1000 - fyhd
            Else
                Calc.fskg = False
                ' With an angle, a single skew point is computed using Calc.DEG(jj), and the
                ' right-hand line is left blank.
                Calc.pdqx(jslc, Calc.DEG(jj), pj)
                If Calc.sss > 0 Then
                    Calc.fx = Calc.x
                    Calc.fy = Calc.y
                    Calc.jsfs(Calc.slc(0), Calc.sn(0), Calc.sx(0), Calc.sy(0), Calc.sn(0))
                End If
                strZb = "斜交" & pj & "米 方位角：" & frmMain.txtFyfwj.Text & _
                    " 距离：" & frmMain.txtFyjl.Text & _
                    " X：" & frmMain.txtFyX.Text & _
                    " Y：" & frmMain.txtFyY.Text & _
                    " 设计高程：" & Int((Calc.fygc + 0.0005) * 1000) / 1000 - fyhd
                strYb = ""
            End If
        Else
            strZb = ""
            strYb = ""
        End If

        ' The three lines are always joined with two line breaks, so blank offset lines leave
        ' empty lines in the output.
        txtFyjg.Text = strZz + vbNewLine + strZb + vbNewLine + strYb
    End Sub

    Private Sub chePljj_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chePljj.CheckStateChanged
        ' Unchecking makes the angle box read-only and clears it, so the next Next click reads the
        ' angle as 0 and resets stepping if it was non-zero.
        If chePljj.Checked = True Then
            txtPljj.ReadOnly = False
        Else
            txtPljj.ReadOnly = True
            txtPljj.Text = ""
        End If

    End Sub


End Class
