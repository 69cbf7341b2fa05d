Partial Module Calc
    ''' <summary>
    ''' Finds the chainage and signed offset of the measured point (fx, fy) by walking a foot point
    ''' along the alignment. It then writes chainage, offset, design elevation, cut or fill and
    ''' slope-stake shift to frmMain. k, o, x, y and fwj are only the starting guess; they are
    ''' ByVal, so nothing changed here reaches the caller. Any runtime error inside is caught and
    ''' dropped, and the routine then ends with no message, keeping whatever fields were already
    ''' written.
    ''' </summary>
    Public Sub jsfs(ByVal k As Double, ByVal o As Double, ByVal x As Double, ByVal y As Double, ByVal fwj As Double)
        ' Double division by zero raises no error in .NET, so a zero divisor in this routine
        ' carries on as Infinity or NaN and does not end here. What reaches the empty Catch are
        ' errors such as reading an array past its upper bound, for example when zbiii, ddd or a
        ' table's last index is larger than the array it indexes.
        Try
            ' None of these locals has an initializer, so each numeric one starts at 0 on every
            ' call. The pre-scan depends on f being 0 until an element qualifies. Names such as
            ' k1, k2, fs, x and y are reused for different quantities in different phases, so
            ' check which phase a line belongs to before changing it.
            Dim k1 As Double, k2 As Double, sxieji As Double, syieji As Double, db As Double, bac As Integer, tw1 As Integer, kp As Double, kq As Double, kdl As Double, wpfh As Double, kh As Double, kbc As Double, poj As Double, poc As Double, jx As Double, jy As Double, fwj1 As Double, fys As Double, xc As Double, yc As Double, fwjc As Double, xjdlc As Double, yjdlc As Double, fwjjdlc As Double, sjlc As Double, dlcc As Double, i As Integer, j As Integer, f As Integer, ph As Integer
            Dim a As Double, b As Double, c As Double, d As Double, e As Double, fh As Double, lastfs As Double, fsxx As Double, fsyx As Double, jz As Double, lczh As Double, kn As Double, bn As Double, lcs As Double, fs As Double, fws As Double
            Dim ds1 As Integer, ds2 As Integer, wft1 As Integer, wft2 As Integer, o1 As Double, o2 As Double, fwjhz As Double, hz As Double, hzp As Double, bpy As Double
            Dim xs As Double, xt As Integer, sxieji1 As Double, syieji1 As Double, db1 As Double, db2 As Double, db3 As Double, kc As Double, bc As Double, poj1 As Double, poj2 As Double, poj3 As Double
            ' ph is cleared once per call and only an exit branch can set it, so the minus sign it
            ' controls reflects only this call's chainage.
            ph = 0
            ' Pass counter for the main loop, checked at the top of every pass against the
            ' 300-pass cap.
            i = 0
            ' Set to True at the very start of every call, before any exit can happen, so it is
            ' True even when the routine leaves through the cap message, the thickness message or
            ' a caught error.
            fskg = True
            ' jz holds the smallest fsPdqx found so far. It is compared and replaced only inside
            ' the pre-scan and is not read after it.
            jz = 100000
            ' Pre-scan to choose a starting element. sx, sy and slc are read at both j and j - 1,
            ' so they need entries 0 to zbiii.
            For j = 1 To zbiii
                ' Differences from the start point of element j, which is stored at index j - 1,
                ' to the measured point (fx, fy). The main loop later reuses k1 and k2 for
                ' differences from the current foot point instead.
                k1 = fx - sx(j - 1)
                k2 = fy - sy(j - 1)
                ' Differences from the end point of element j to the measured point. They give the
                ' bearing for the test that the point is not past the element end.
                xjdlc = fx - sx(j)
                yjdlc = fy - sy(j)
                ' Bearing from the element start to the point. When both differences are zero,
                ' Sign gives 0 and the bearing is 0. No wrap into 0 to 360 is needed, because only
                ' its cosine is used.
                If k1 = 0 Then
                    ' The later test only checks this cosine for >= 0, so a point exactly abeam of
                    ' the element start counts as ahead of it. A start direction of 0 and a point
                    ' due +y give cos(90°), which is zero up to rounding and passes.
                    fwjc = 90 * Math.Sign(k2)
                Else
                    ' Adding 90*(1 - Sign(k1)) adds 180 for a negative k1 and nothing for a
                    ' positive one. Example: k1 = -1, k2 = -1 gives 45 + 180 = 225.
                    fwjc = System.Math.Atan(k2 / k1) * 180 / Math.PI + 90 * (1 - Math.Sign(k1))
                End If
                ' Same bearing rule as for the start, measured here from the element end. When the
                ' measured point coincides with the end point, this bearing is 0, and the end test
                ' then depends only on the stored end direction, which must lie between 90° and
                ' 270°.
                If xjdlc = 0 Then
                    fwjjdlc = 90 * Math.Sign(yjdlc)
                Else
                    ' Example: xjdlc = 2, yjdlc = -2 gives Atan(-1) = -45° with nothing added.
                    ' xjdlc = -2, yjdlc = 2 gives -45° + 180° = 135°.
                    fwjjdlc = System.Math.Atan(yjdlc / xjdlc) * 180 / Math.PI + 90 * (1 - Math.Sign(xjdlc))
                End If
                ' Elements shorter than 0.01 in chainage are never tried.
                If slc(j) - slc(j - 1) > 0.01 Then
                    ' The point must lie ahead of the element start (cosine with the start
                    ' direction not negative) and not ahead of the element end (cosine with the
                    ' direction stored at index j not positive). Only elements whose span covers
                    ' the point are tried.
                    If Math.Cos((fwjc - DEG(sn(j - 1))) * Math.PI / 180) >= 0 And Math.Cos((fwjjdlc - DEG(sn(j))) * Math.PI / 180) <= 0 Then
                        ' pdqx runs at the middle chainage, for example 200 for an element from
                        ' 100 to 300, and the fsPdqx it leaves is then compared.
                        pdqx((slc(j) - slc(j - 1)) / 2 + slc(j - 1), 0, 0)
                        ' jz starts at 100000, so a candidate counts only if fsPdqx is below that.
                        ' The strict comparison keeps the first of equal candidates.
                        If jz > fsPdqx Then
                            ' jz and f are always updated together, so f names the element that
                            ' produced the current minimum. A later element replaces it only with
                            ' a strictly smaller fsPdqx.
                            jz = fsPdqx
                            ' f is the index of the element's end entry. The element's own start
                            ' point, chainage and direction are at f - 1, which is why the
                            ' assignments below read f - 1.
                            f = j
                        End If
                    End If
                End If
            Next
            ' With no element chosen, f stays 0 and the passed-in k, o, x, y and fwj are the
            ' start.
            If f > 0 Then
                ' When an element qualifies, its start coordinates replace the caller's x and y,
                ' so the passed-in starting point then has no effect on the search.
                x = sx(f - 1)
                y = sy(f - 1)
                ' The first foot point is the start of the chosen element, with its chainage and
                ' its direction in degrees.
                k = slc(f - 1)
                ' o is held in degrees because every bearing difference in the loop is taken in
                ' degrees. fwj keeps the raw stored form from sn, the same form the element search
                ' writes on each pass.
                o = DEG(sn(f - 1))
                fwj = sn(f - 1)
            End If
            ' The loop has no condition of its own. It ends through Exit Do in one of the two
            ' result branches, through Exit Sub at the pass cap or on a non-numeric thickness, or
            ' through an error caught below. Each pass first tests for a result and only then
            ' moves k and recomputes the foot point, so that order matters.
            Do While True
                ' Iteration cap: after 301 passes without an exit, the out-of-range message is
                ' shown and the routine leaves. None of the result fields are written in that
                ' case.
                If i > 300 Then MsgBox("超出范围，请检查坐标！", , "错误") : Exit Sub
                ' Cleared at the start of each pass. The value used in this pass is set from the
                ' current bearing further down.
                o1 = 0
                ' Differences from the current foot point on the alignment to the measured point.
                k1 = fx - x
                ' The zero test that follows needs exact equality. A k2 of 0.0001 is not zero, so
                ' that pass goes on to the projection.
                k2 = fy - y
                ' fs starts each pass as the straight distance d from the foot point to the
                ' measured point and is reduced to its perpendicular part further down. Example:
                ' k1 = 3, k2 = 4 gives 5.
                fs = Math.Sqrt(k1 * k1 + k2 * k2)
                ' An exactly zero y difference ends the search at once. In this exit fs is the
                ' straight-line distance to the foot point, not a perpendicular part, and it takes
                ' its sign from tempTfh.
                If k2 = 0 Then
                    ' Round to the millimetre with halves going up. 12.3456 becomes 12.346, and
                    ' -1.2346 becomes -1.235 because Int floors negative values.
                    k = Int((k + 0.0005) * 1000) / 1000
                    ' fs is never negative at this point, so this is plain half-up rounding to
                    ' three decimals. 2.0004 gives Int(2000.9) = 2000, which is 2.0, and 2.0006
                    ' gives Int(2001.1) = 2001, which is 2.001.
                    fs = Int((fs + 0.0005) * 1000) / 1000
                    ' tempTfh is +1 or -1 from a previous pass. Multiplying by it only flips the
                    ' sign, so the millimetre rounding done above is kept.
                    fs = fs * (tempTfh)
                    fws = k
                    ' Chain breaks are applied in order, and each test sees the value already
                    ' shifted by earlier breaks. The second test on the same break also sees the
                    ' shift the first test may have just made. A value in (dlz - dlc, dlq - dlc]
                    ' is shifted and marks ph; any value above dlq is shifted as well. With dlz =
                    ' 990, dlq = 1010 and dlc = 20, 980 becomes 1000 and is marked, and 1500
                    ' becomes 1520. Only fws changes, while k is still used for elevation and
                    ' stage lookup.
                    If (bDl) Then
                        ' ddd is the last break index, so breaks 0 to ddd are applied in index
                        ' order, and dlz, dlq and dlc need entries up to ddd. The loop runs only
                        ' when bDl is True; otherwise fws is shown exactly as the rounded k.
                        For ds1 = 0 To ddd
                            If (fws > dlz(ds1) - dlc(ds1)) And (fws <= dlq(ds1) - dlc(ds1)) Then
                                fws = fws + dlc(ds1)
                                ph = 1
                            End If
                            If fws > dlq(ds1) Then
                                fws = fws + dlc(ds1)
                            End If
                        Next
                    End If
                    ' ph is never reset inside the loop, so once any break marks the value, the
                    ' displayed chainage carries a leading minus sign.
                    If ph = 0 Then frmMain.txtFslc.Text = strLc(fws) Else frmMain.txtFslc.Text = "-" & strLc(fws)
                    ' In this exit fs can be zero only when the measured point lies within half a
                    ' millimetre of the foot point, because the unsigned distance is rounded
                    ' before the sign is applied.
                    If fs < 0 Then
                        frmMain.txtFspj.Text = "左" & intXS(Math.Abs(fs)) & "米"
                    ElseIf fs > 0 Then
                        frmMain.txtFspj.Text = "右" & intXS(fs) & "米"
                    Else
                        frmMain.txtFspj.Text = "中"
                    End If
                    ' Design elevation is used only when sss > 0; otherwise it is 0, and the cut
                    ' or fill then equals cgc. fygc keeps the value from before the pavement
                    ' thickness is taken off.
                    If (sss > 0) Then fys = jsgc(k, fs) Else fys = 0
                    ' fygc gets the design value before the thickness is read, so it is updated
                    ' even when a non-numeric thickness stops the routine a few lines below.
                    fygc = fys
                    ' A blank thickness counts as 0. A non-numeric one stops the routine after
                    ' chainage and offset are shown, and the elevation, cut/fill and stake fields
                    ' keep their old text.
                    If frmMain.txtFslmhd.Text.Trim <> "" Then
                        If Not IsNumeric(frmMain.txtFslmhd.Text.Trim) Then
                            MsgBox("路面厚度必须为数字！", , "提示")
                            Exit Sub
                        Else
                            ' Relies on implicit conversion from string to Double, and is reached
                            ' only after IsNumeric has passed.
                            hzp = frmMain.txtFslmhd.Text
                        End If
                    Else
                        hzp = 0
                    End If
                    ' The displayed design elevation is the surface lowered by the pavement
                    ' thickness.
                    fys = fys - hzp
                    ' The thickness is taken off before rounding. Example: a design value of
                    ' 105.4321 and a thickness of 0.2 give 105.2321, which rounds to 105.232.
                    fys = Int((fys + 0.0005) * 1000) / 1000
                    frmMain.txtFssjgc.Text = intXS(fys)
                    ' Positive means the measured elevation cgc is above the design value and is
                    ' shown as cut (挖). Negative is shown as fill (填). Exactly zero shows as cut
                    ' 0.
                    tw = cgc - fys
                    ' Example: cgc = 100.2004 and fys = 100.0 give 0.2004. Then Int(200.9) / 1000
                    ' = 0.2, shown as cut.
                    tw = Int((tw + 0.0005) * 1000) / 1000
                    If (tw >= 0) Then
                        frmMain.txtTwgd.Text = "挖" & intXS(tw) & "米"
                    Else
                        frmMain.txtTwgd.Text = "填" & intXS(Math.Abs(tw)) & "米"
                    End If
                    If (sss > 0) Then
                        tw = cgc - jsgc(k, Math.Sign(fs) * 10000)
                    Else
                        tw = 0
                    End If
                    ' Stage selection uses the unrounded height above the design value with the
                    ' thickness added back: cgc minus (rounded fys plus hzp).
                    tw = cgc - (fys + hzp)
                    ' A negative tw picks the fill tables (t*), and any other value picks the cut
                    ' tables (w*). Within each set, a negative offset picks the left tables, and a
                    ' zero or positive offset picks the right tables.
                    If tw < 0 Then
                        ' The side here follows the same signed, rounded fs that was just written
                        ' to txtFspj, so the tables chosen always match the side shown.
                        If fs < 0 Then
                            ' Every row from 0 to tzi is tested, with no early exit. The yz*
                            ' values are not declared in this routine, so when no row covers k
                            ' they keep whatever they held before, whether from an earlier table
                            ' or an earlier call.
                            For ds1 = 0 To tzi
                                ' Each stage value is interpolated linearly in chainage between
                                ' its value at the range start (q) and its value at the range end
                                ' (z), anchored here at the end. Example: range 100 to 200, values
                                ' 2 and 4, k = 150 gives (4 - 2)/100 * (150 - 200) + 4 = 3. When
                                ' ranges overlap, the last matching one wins. A range with equal
                                ' start and end chainage yields NaN.
                                If k >= tzkq(ds1) And k <= tzkz(ds1) Then
                                    yzkdo = (tzkoz(ds1) - tzkoq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzkoz(ds1)
                                    ' All fourteen left-fill values use the same row span tzkz -
                                    ' tzkq as divisor; only the start (q) and end (z) columns
                                    ' differ from value to value.
                                    yzgdo = (tzgoz(ds1) - tzgoq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgoz(ds1)
                                    yzpdo = (tzpoz(ds1) - tzpoq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpoz(ds1)
                                    yzkdt = (tzktz(ds1) - tzktq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzktz(ds1)
                                    yzgdt = (tzgtz(ds1) - tzgtq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgtz(ds1)
                                    yzpdt = (tzptz(ds1) - tzptq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzptz(ds1)
                                    yzkds = (tzksz(ds1) - tzksq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzksz(ds1)
                                    yzgds = (tzgsz(ds1) - tzgsq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgsz(ds1)
                                    yzpds = (tzpsz(ds1) - tzpsq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpsz(ds1)
                                    yzkdf = (tzkfz(ds1) - tzkfq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzkfz(ds1)
                                    yzgdf = (tzgfz(ds1) - tzgfq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgfz(ds1)
                                    yzpdf = (tzpfz(ds1) - tzpfq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpfz(ds1)
                                    yzkdv = (tzkvz(ds1) - tzkvq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzkvz(ds1)
                                    yzpdv = (tzpvz(ds1) - tzpvq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpvz(ds1)
                                End If
                            Next
                            ' Stage count for fill, up to five. Each block with a nonzero height
                            ' tests every threshold below it again, so the last nonzero height
                            ' decides. A zero height skips its block and leaves the earlier answer
                            ' standing. Example: heights 8 and 6 with |tw| = 10 give stage 2, and
                            ' with |tw| = 15 they give stage 3.
                            tftj = 1
                            ' Example with a zero first height: yzgdo = 0 skips this block. With
                            ' yzgdt = 6 and |tw| = 4, the next block finds 4 > 0 and gives stage
                            ' 2. Case 2 then adds yzkdo, a zero first slope part, yzkdt and 4 *
                            ' yzpdt.
                            If yzgdo <> 0 Then
                                If Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            ' The thresholds are running sums of the heights, so heights 8 and 6
                            ' give limits 8 and 14. Every test is strict, so a height exactly at a
                            ' limit stays in the lower stage: |tw| = 14 gives stage 2, not 3.
                            If yzgdt <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            ' A zero height in the middle is skipped without losing later stages.
                            ' Heights 8, 0 and 6 with |tw| = 10 give stage 3 here. The part above
                            ' 8 then runs at yzpds, and the zero-height second stage adds only its
                            ' width yzkdt.
                            If yzgds <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            ' Example with heights 8, 6, 6 and 6: the limits are 8, 14, 20 and 26.
                            ' |tw| = 21 gives stage 4, and |tw| = 27 gives stage 5.
                            If yzgdf <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds + yzgdf Then
                                    tftj = 5
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            ' Horizontal distance from the centre line to the slope stake. Each
                            ' finished stage adds its width kd plus its height times its slope
                            ' ratio; the current stage adds its width plus the remaining height
                            ' times its ratio. Example: kdo = 0, gdo = 8, pdo = 1.5, kdt = 2, pdt
                            ' = 1.75 and |tw| = 10 give 0 + 12 + 2 + 3.5 = 17.5. Stage 5 has no
                            ' height of its own and runs open-ended.
                            Select Case tftj
                                ' Case 1 example: yzkdo = 0.5, yzpdo = 1.5 and |tw| = 3 give 0.5 +
                                ' 4.5 = 5.0.
                                Case 1
                                    yz = yzkdo + yzpdo * Math.Abs(tw)
                                ' A stage reached through an earlier block keeps its own width and
                                ' ratio even if its height is zero. With yzgdt = 0 and stage 2
                                ' chosen, all height above yzgdo runs at yzpdt.
                                Case 2
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + (Math.Abs(tw) - yzgdo) * yzpdt
                                ' Case 3 example: kdo = 0, gdo = 8, pdo = 1.5, kdt = 2, gdt = 6,
                                ' pdt = 1.75, kds = 2, pds = 2 and |tw| = 16 give 12 + 2 + 10.5 +
                                ' 2 + 4 = 30.5.
                                Case 3
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + (Math.Abs(tw) - yzgdo - yzgdt) * yzpds
                                Case 4
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (Math.Abs(tw) - yzgdo - yzgdt - yzgds) * yzpdf
                                ' Case 5 adds a fifth width yzkdv. Every bit of height above the
                                ' four given heights runs at ratio yzpdv, with no upper limit for
                                ' this stage.
                                Case 5
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (Math.Abs(tw) - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                            End Select
                        Else
                            ' Right-side fill uses the same interpolation and stage rules as the
                            ' left, taken from the ty* tables.
                            For ds1 = 0 To tyi
                                If k >= tykq(ds1) And k <= tykz(ds1) Then
                                    ' Example: a row span of 300 to 500, with start width 1 and
                                    ' end width 3, at k = 450 gives (3 - 1)/200 * (450 - 500) + 3
                                    ' = 2.5.
                                    yzkdo = (tykoz(ds1) - tykoq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tykoz(ds1)
                                    yzgdo = (tygoz(ds1) - tygoq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygoz(ds1)
                                    yzpdo = (typoz(ds1) - typoq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typoz(ds1)
                                    yzkdt = (tyktz(ds1) - tyktq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tyktz(ds1)
                                    yzgdt = (tygtz(ds1) - tygtq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygtz(ds1)
                                    yzpdt = (typtz(ds1) - typtq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typtz(ds1)
                                    yzkds = (tyksz(ds1) - tyksq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tyksz(ds1)
                                    yzgds = (tygsz(ds1) - tygsq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygsz(ds1)
                                    yzpds = (typsz(ds1) - typsq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typsz(ds1)
                                    yzkdf = (tykfz(ds1) - tykfq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tykfz(ds1)
                                    yzgdf = (tygfz(ds1) - tygfq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygfz(ds1)
                                    yzpdf = (typfz(ds1) - typfq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typfz(ds1)
                                    yzkdv = (tykvz(ds1) - tykvq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tykvz(ds1)
                                    yzpdv = (typvz(ds1) - typvq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typvz(ds1)
                                End If
                            Next
                            ' Right-fill stage count. It uses the same thresholds as the left,
                            ' read from the values just taken from the ty* rows.
                            tftj = 1
                            If yzgdo <> 0 Then
                                If Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgdt <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgds <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgdf <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds + yzgdf Then
                                    tftj = 5
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            ' Case 2 example on the right: kdo = 1, gdo = 4, pdo = 1.5, kdt = 1,
                            ' pdt = 2 and |tw| = 5 give 1 + 6 + 1 + 2 = 10.
                            Select Case tftj
                                Case 1
                                    yz = yzkdo + yzpdo * Math.Abs(tw)
                                Case 2
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + (Math.Abs(tw) - yzgdo) * yzpdt
                                Case 3
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + (Math.Abs(tw) - yzgdo - yzgdt) * yzpds
                                Case 4
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (Math.Abs(tw) - yzgdo - yzgdt - yzgds) * yzpdf
                                Case 5
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (Math.Abs(tw) - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                            End Select
                        End If
                    Else
                        ' Cut tables allow ten stages. Their interpolation is anchored at the
                        ' range start, which gives the same value as the end-anchored fill form.
                        ' Unlike fill, yzgdv is read here, because stage 5 is not the last stage.
                        If fs < 0 Then
                            ' wzi is the last row index of the left-cut table. As with the fill
                            ' tables, every row is tested, and a later covering row overwrites an
                            ' earlier one.
                            For ds1 = 0 To wzi
                                If k >= wzkq(ds1) And k <= wzkz(ds1) Then
                                    ' Start-anchored form. A range of 100 to 200 with start value
                                    ' 2 and end value 4 gives (4 - 2)/100 * 50 + 2 = 3 at k = 150,
                                    ' exactly 2 at k = 100 and exactly 4 at k = 200.
                                    yzkdo = (wzkoz(ds1) - wzkoq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkoq(ds1)
                                    yzgdo = (wzgoz(ds1) - wzgoq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgoq(ds1)
                                    yzpdo = (wzpoz(ds1) - wzpoq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpoq(ds1)
                                    yzkdt = (wzktz(ds1) - wzktq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzktq(ds1)
                                    yzgdt = (wzgtz(ds1) - wzgtq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgtq(ds1)
                                    yzpdt = (wzptz(ds1) - wzptq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzptq(ds1)
                                    yzkds = (wzksz(ds1) - wzksq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzksq(ds1)
                                    yzgds = (wzgsz(ds1) - wzgsq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgsq(ds1)
                                    yzpds = (wzpsz(ds1) - wzpsq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpsq(ds1)
                                    yzkdf = (wzkfz(ds1) - wzkfq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkfq(ds1)
                                    yzgdf = (wzgfz(ds1) - wzgfq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgfq(ds1)
                                    yzpdf = (wzpfz(ds1) - wzpfq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpfq(ds1)
                                    yzkdv = (wzkvz(ds1) - wzkvq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkvq(ds1)
                                    ' yzgdv is written only by the cut tables. After a fill result
                                    ' it keeps the last cut value, but the fill branches never
                                    ' read it.
                                    yzgdv = (wzgvz(ds1) - wzgvq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgvq(ds1)
                                    yzpdv = (wzpvz(ds1) - wzpvq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpvq(ds1)
                                    yzkdx = (wzkxz(ds1) - wzkxq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkxq(ds1)
                                    yzgdx = (wzgxz(ds1) - wzgxq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgxq(ds1)
                                    yzpdx = (wzpxz(ds1) - wzpxq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpxq(ds1)
                                    yzkde = (wzkez(ds1) - wzkeq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkeq(ds1)
                                    yzgde = (wzgez(ds1) - wzgeq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgeq(ds1)
                                    yzpde = (wzpez(ds1) - wzpeq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpeq(ds1)
                                    yzkdh = (wzkhz(ds1) - wzkhq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkhq(ds1)
                                    yzgdh = (wzghz(ds1) - wzghq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzghq(ds1)
                                    yzpdh = (wzphz(ds1) - wzphq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzphq(ds1)
                                    yzkdn = (wzknz(ds1) - wzknq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzknq(ds1)
                                    yzgdn = (wzgnz(ds1) - wzgnq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgnq(ds1)
                                    yzpdn = (wzpnz(ds1) - wzpnq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpnq(ds1)
                                    yzkdz = (wzkzz(ds1) - wzkzq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkzq(ds1)
                                    yzpdz = (wzpzz(ds1) - wzpzq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpzq(ds1)
                                End If
                            Next
                            ' Cut stage count. It follows the same re-testing rule as fill but
                            ' uses tw itself, since tw is not negative on this branch. There are
                            ' up to nine heights, and the tenth stage (z) is open-ended.
                            wftj = 1
                            If yzgdo <> 0 Then
                                If tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdt <> 0 Then
                                If tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgds <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdf <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            ' Example with all heights equal to 4: the limits are 4, 8, 12, 16, 20
                            ' and 24. tw = 21 gives stage 6 here, and the later blocks keep 6
                            ' because 21 stays between 20 and 24.
                            If yzgdv <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdx <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgde <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdh <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            ' The ninth height block is the last one. Passing its sum gives stage
                            ' 10, where the rest of tw runs at yzpdz.
                            If yzgdn <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh + yzgdn Then
                                    wftj = 10
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            ' Overrides the count: a cut deeper than the first stage height but
                            ' shallower than xzgd is treated as one stage, so the first slope runs
                            ' on past yzgdo. Example: yzgdo = 8, xzgd = 12, tw = 10 gives yz = kdo
                            ' + 10*pdo. This can apply only when xzgd exceeds yzgdo.
                            If (tw > yzgdo) And (tw < xzgd) Then wftj = 1
                            ' Same stake-distance build-up as fill, extended to ten stages. yzkdz
                            ' and yzpdz apply only to the part of tw above all nine heights.
                            Select Case wftj
                                ' Cut Case 1 example: yzkdo = 0.5, yzpdo = 0.75 and tw = 4 give
                                ' 3.5.
                                Case 1
                                    yz = yzkdo + yzpdo * tw
                                ' Case 2 example: kdo = 0.5, gdo = 8, pdo = 0.75, kdt = 2, pdt = 1
                                ' and tw = 10 give 0.5 + 6 + 2 + 2 = 10.5.
                                Case 2
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + (tw - yzgdo) * yzpdt
                                Case 3
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + (tw - yzgdo - yzgdt) * yzpds
                                Case 4
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (tw - yzgdo - yzgdt - yzgds) * yzpdf
                                Case 5
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (tw - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                                ' Case 6 adds the widths and full heights of stages one to five,
                                ' then the sixth width, and runs the height above the five-height
                                ' sum at yzpdx.
                                Case 6
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv) * yzpdx
                                Case 7
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx) * yzpde
                                Case 8
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde) * yzpdh
                                Case 9
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh) * yzpdn
                                ' Case 10 is reached only when yzgdn is nonzero, tw exceeds all
                                ' nine heights combined, and the xzgd rule above did not apply.
                                Case 10
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + yzgdn * yzpdn + yzkdz + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh - yzgdn) * yzpdz
                            End Select
                        Else
                            ' Right-side cut uses the wy* tables with the same rules as the
                            ' left-side cut.
                            For ds1 = 0 To wyi
                                If k >= wykq(ds1) And k <= wykz(ds1) Then
                                    ' Equal start and end values give a constant. A row spanning 0
                                    ' to 1000 with both widths 2 gives 2 at any k in that range.
                                    yzkdo = (wykoz(ds1) - wykoq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykoq(ds1)
                                    yzgdo = (wygoz(ds1) - wygoq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygoq(ds1)
                                    yzpdo = (wypoz(ds1) - wypoq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypoq(ds1)
                                    yzkdt = (wyktz(ds1) - wyktq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyktq(ds1)
                                    yzgdt = (wygtz(ds1) - wygtq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygtq(ds1)
                                    yzpdt = (wyptz(ds1) - wyptq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyptq(ds1)
                                    yzkds = (wyksz(ds1) - wyksq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyksq(ds1)
                                    yzgds = (wygsz(ds1) - wygsq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygsq(ds1)
                                    yzpds = (wypsz(ds1) - wypsq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypsq(ds1)
                                    yzkdf = (wykfz(ds1) - wykfq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykfq(ds1)
                                    yzgdf = (wygfz(ds1) - wygfq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygfq(ds1)
                                    yzpdf = (wypfz(ds1) - wypfq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypfq(ds1)
                                    yzkdv = (wykvz(ds1) - wykvq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykvq(ds1)
                                    yzgdv = (wygvz(ds1) - wygvq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygvq(ds1)
                                    yzpdv = (wypvz(ds1) - wypvq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypvq(ds1)
                                    yzkdx = (wykxz(ds1) - wykxq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykxq(ds1)
                                    yzgdx = (wygxz(ds1) - wygxq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygxq(ds1)
                                    yzpdx = (wypxz(ds1) - wypxq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypxq(ds1)
                                    yzkde = (wykez(ds1) - wykeq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykeq(ds1)
                                    yzgde = (wygez(ds1) - wygeq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygeq(ds1)
                                    yzpde = (wypez(ds1) - wypeq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypeq(ds1)
                                    yzkdh = (wykhz(ds1) - wykhq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykhq(ds1)
                                    yzgdh = (wyghz(ds1) - wyghq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyghq(ds1)
                                    yzpdh = (wyphz(ds1) - wyphq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyphq(ds1)
                                    yzkdn = (wyknz(ds1) - wyknq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyknq(ds1)
                                    yzgdn = (wygnz(ds1) - wygnq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygnq(ds1)
                                    yzpdn = (wypnz(ds1) - wypnq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypnq(ds1)
                                    yzkdz = (wykzz(ds1) - wykzq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykzq(ds1)
                                    yzpdz = (wypzz(ds1) - wypzq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypzq(ds1)
                                End If
                            Next
                            ' Right-cut stage count. It uses the tw computed before the side was
                            ' chosen, the same value the left side would use.
                            wftj = 1
                            If yzgdo <> 0 Then
                                If tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdt <> 0 Then
                                If tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgds <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdf <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdv <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdx <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgde <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdh <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdn <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh + yzgdn Then
                                    wftj = 10
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            ' The override runs after all the height blocks, so it can pull even a
                            ' count of 10 back to 1. With small heights, xzgd = 30 and tw = 25, yz
                            ' becomes yzkdo + 25 * yzpdo.
                            If (tw > yzgdo) And (tw < xzgd) Then wftj = 1
                            Select Case wftj
                                Case 1
                                    yz = yzkdo + yzpdo * tw
                                Case 2
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + (tw - yzgdo) * yzpdt
                                ' Right-cut Case 3 example: kdo = 0, gdo = 6, pdo = 0.5, kdt =
                                ' 1.5, gdt = 6, pdt = 0.75, kds = 1.5, pds = 1 and tw = 14 give 3
                                ' + 1.5 + 4.5 + 1.5 + 2 = 12.5.
                                Case 3
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + (tw - yzgdo - yzgdt) * yzpds
                                Case 4
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (tw - yzgdo - yzgdt - yzgds) * yzpdf
                                Case 5
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (tw - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                                Case 6
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv) * yzpdx
                                Case 7
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx) * yzpde
                                Case 8
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde) * yzpdh
                                Case 9
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh) * yzpdn
                                Case 10
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + yzgdn * yzpdn + yzkdz + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh - yzgdn) * yzpdz
                            End Select
                        End If
                    End If
                    ' The stake distance is rounded to the millimetre before it is compared with
                    ' the offset.
                    yz = Math.Floor((yz + 0.0005) * 1000) / 1000
                    ' Stake shift is the offset size minus the stake distance. Example: |fs| =
                    ' 15.2 and yz = 17.5 give -2.3, shown as move out (外移) 2.3 m. Zero or a
                    ' positive value is shown as move in (内移).
                    lastfs = Math.Abs(fs) - yz
                    ' Math.Floor rounds down just as Int does, so this is the same half-up
                    ' rounding used elsewhere. -2.3004 gives Floor(-2299.9) = -2300, which is
                    ' -2.3.
                    lastfs = Math.Floor((lastfs + 0.0005) * 1000) / 1000
                    ' The test reads the rounded shift, so a raw difference down to -0.0005 rounds
                    ' to 0 and is still shown as move in.
                    If lastfs >= 0 Then
                        frmMain.txtFsyz.Text = "内移" & intXS(lastfs) & "米"
                    Else
                        frmMain.txtFsyz.Text = "外移" & intXS(Math.Abs(lastfs)) & "米"
                    End If
                    ' Leaves the search loop. Nothing follows the loop inside the Try, so the
                    ' routine ends here with all result fields written.
                    Exit Do
                End If
                ' Bearing from the foot point to the measured point in degrees, counted from the x
                ' axis toward the y axis. The term 90*(1 - k1/|k1|) adds 180 when k1 is negative.
                ' Example: k1 = -3, k2 = 4 gives -53.13 + 180 = 126.87. The k2 = 0 case has
                ' already left the loop, so k2/|k2| never divides by zero here.
                If k1 = 0 Then
                    ' With k1 = 0 the point lies straight along the y axis from the foot point.
                    ' The bearing is +90 for a positive k2 and -90 for a negative one, and the -90
                    ' becomes 270 below.
                    fwjhz = 90 * k2 / Math.Abs(k2)
                Else
                    fwjhz = 90 * (1 - k1 / Math.Abs(k1)) + System.Math.Atan(k2 / k1) * 180 / Math.PI
                End If
                ' Brings bearings from -90 to 0 into 270 to 360, so the range is [0, 360). The
                ' cosine and sine below give the same result with or without this shift.
                If fwjhz < 0 Then fwjhz = fwjhz + 360
                ' o1 is cosθ, where θ is the angle between the tangent azimuth o and the bearing
                ' from the foot point to the measured point.
                o1 = Math.Cos((fwjhz - o) * Math.PI / 180)
                ' A negative cosine between -0.5 and 0 (θ between 90° and 120°) is kept, so the
                ' step goes back. Below -0.5 its sign is flipped, so the step goes forward.
                If o1 < 0 Then If o1 < -0.5 Then o1 = Math.Abs(o1)
                ' Moves the foot-point chainage by the along-tangent part d*cosθ. The next pass
                ' works out the alignment point again at the new chainage.
                k = k + fs * o1
                ' Signed perpendicular distance d*sinθ. It is positive when the bearing to the
                ' point exceeds the tangent bearing by 0° to 180°, and that is shown as right;
                ' negative is shown as left.
                fs = fs * Math.Sin((fwjhz - o) * Math.PI / 180)
                ' Sign of the offset, kept for the k2 = 0 exit, which has only an unsigned
                ' distance. On the first pass of a call, no sign has been set here yet.
                tempTfh = fs / Math.Abs(fs)
                bpy = DMS(Math.Abs(fwjhz - DEG(fwj)))
                ' Past the end of the alignment, the chainage is pulled back to the end minus the
                ' offset size. Example: end 1500, k = 1503 and fs = -4 give 1496.
                If k > slc(zbiii) Then
                    k = slc(zbiii) - Math.Abs(fs)
                    jl = 0
                End If
                ' Convergence test. fs now holds only the perpendicular part d*sinθ, so the first
                ' term is |d*sinθ*cosθ|, which is small when the point is nearly square to the
                ' tangent. Example: d = 10 and θ = 89.99° give about 0.00175, under 0.002. The
                ' second term ends the search when the point lies on the line itself.
                If Math.Abs(fs * (Math.Cos((fwjhz - o) * Math.PI / 180))) < 0.002 Or Math.Abs(fs) < 0.0001 Then

                    ' Converged exit. It repeats the output steps of the k2 = 0 exit, except that
                    ' fs is already signed here, so tempTfh is not applied. The stage tables and
                    ' formulas are copied in both exits, so a change to one copy has to be made in
                    ' the other.
                    k = Int((k + 0.0005) * 1000) / 1000
                    ' fs is already signed here, so exact negative halves round up toward zero.
                    ' -0.0005 becomes 0 and is shown as 中.
                    fs = Int((fs + 0.0005) * 1000) / 1000
                    k = Int((k + 0.0005) * 1000) / 1000
                    fs = Int((fs + 0.0005) * 1000) / 1000
                    fws = k
                    If (bDl) Then
                        ' Same break loop as in the first exit. Only one exit runs per call, so ph
                        ' still holds the 0 set at the start when this loop begins.
                        For ds1 = 0 To ddd
                            If (fws > dlz(ds1) - dlc(ds1)) And (fws <= dlq(ds1) - dlc(ds1)) Then
                                fws = fws + dlc(ds1)
                                ph = 1
                            End If
                            If fws > dlq(ds1) Then
                                fws = fws + dlc(ds1)
                            End If
                        Next
                    End If
                    If ph = 0 Then frmMain.txtFslc.Text = strLc(fws) Else frmMain.txtFslc.Text = "-" & strLc(fws)
                    ' The sign is part of the rounded value here, so anything from -0.0005 up to
                    ' just below 0.0005 shows as 中. -0.0006 gives Int(-0.1) = -1, which is -0.001,
                    ' shown as left.
                    If fs < 0 Then
                        frmMain.txtFspj.Text = "左" & intXS(Math.Abs(fs)) & "米"
                    ElseIf fs > 0 Then
                        frmMain.txtFspj.Text = "右" & intXS(fs) & "米"
                    Else
                        frmMain.txtFspj.Text = "中"
                    End If
                    ' jsgc receives the rounded chainage and the rounded signed offset, the same
                    ' values shown in the chainage and offset fields.
                    If (sss > 0) Then fys = jsgc(k, fs) Else fys = 0
                    fygc = fys
                    If frmMain.txtFslmhd.Text.Trim <> "" Then
                        If Not IsNumeric(frmMain.txtFslmhd.Text.Trim) Then
                            MsgBox("路面厚度必须为数字！", , "提示")
                            Exit Sub
                        Else
                            hzp = frmMain.txtFslmhd.Text
                        End If
                    Else
                        hzp = 0
                    End If
                    ' From here to the end of this exit the steps match the first exit: thickness
                    ' off, millimetre rounding, cut or fill text, then stage selection with the
                    ' thickness added back.
                    fys = fys - hzp
                    fys = Int((fys + 0.0005) * 1000) / 1000
                    frmMain.txtFssjgc.Text = intXS(fys)
                    tw = cgc - fys
                    tw = Int((tw + 0.0005) * 1000) / 1000
                    If (tw >= 0) Then
                        frmMain.txtTwgd.Text = "挖" & intXS(tw) & "米"
                    Else
                        frmMain.txtTwgd.Text = "填" & intXS(Math.Abs(tw)) & "米"
                    End If
                    If (sss > 0) Then
                        tw = cgc - jsgc(k, Math.Sign(fs) * 10000)
                    Else
                        tw = 0
                    End If
                    ' As in the first exit, the unrounded tw with the thickness added back chooses
                    ' the stages. The rounded tw is used only for the cut/fill text.
                    tw = cgc - (fys + hzp)
                    If tw < 0 Then
                        ' The side is taken from the rounded signed fs. As in the first exit, a
                        ' point within half a millimetre of the line counts as right.
                        If fs < 0 Then
                            ' Left-fill rows again. Only one exit runs per call, so nothing from
                            ' the first exit's tables is carried in, but values from an earlier
                            ' call survive if no row covers k.
                            For ds1 = 0 To tzi
                                If k >= tzkq(ds1) And k <= tzkz(ds1) Then
                                    yzkdo = (tzkoz(ds1) - tzkoq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzkoz(ds1)
                                    yzgdo = (tzgoz(ds1) - tzgoq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgoz(ds1)
                                    yzpdo = (tzpoz(ds1) - tzpoq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpoz(ds1)
                                    yzkdt = (tzktz(ds1) - tzktq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzktz(ds1)
                                    yzgdt = (tzgtz(ds1) - tzgtq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgtz(ds1)
                                    yzpdt = (tzptz(ds1) - tzptq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzptz(ds1)
                                    yzkds = (tzksz(ds1) - tzksq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzksz(ds1)
                                    yzgds = (tzgsz(ds1) - tzgsq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgsz(ds1)
                                    yzpds = (tzpsz(ds1) - tzpsq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpsz(ds1)
                                    yzkdf = (tzkfz(ds1) - tzkfq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzkfz(ds1)
                                    yzgdf = (tzgfz(ds1) - tzgfq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzgfz(ds1)
                                    yzpdf = (tzpfz(ds1) - tzpfq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpfz(ds1)
                                    yzkdv = (tzkvz(ds1) - tzkvq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzkvz(ds1)
                                    yzpdv = (tzpvz(ds1) - tzpvq(ds1)) / (tzkz(ds1) - tzkq(ds1)) * (k - tzkz(ds1)) + tzpvz(ds1)
                                End If
                            Next
                            ' Left-fill count in the converged exit. Example: heights 5, 5, 5 and
                            ' 0 with |tw| = 12 give 3 from the third block, and the zero fourth
                            ' height leaves it at 3.
                            tftj = 1
                            If yzgdo <> 0 Then
                                If Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgdt <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgds <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgdf <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds + yzgdf Then
                                    tftj = 5
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            Select Case tftj
                                Case 1
                                    yz = yzkdo + yzpdo * Math.Abs(tw)
                                Case 2
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + (Math.Abs(tw) - yzgdo) * yzpdt
                                Case 3
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + (Math.Abs(tw) - yzgdo - yzgdt) * yzpds
                                ' Case 4 example: kdo = 0, gdo = 5, pdo = 1.5, kdt = 1, gdt = 5,
                                ' pdt = 1.5, kds = 1, gds = 5, pds = 1.75, kdf = 1, pdf = 2 and
                                ' |tw| = 17 give 7.5 + 1 + 7.5 + 1 + 8.75 + 1 + 4 = 30.75.
                                Case 4
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (Math.Abs(tw) - yzgdo - yzgdt - yzgds) * yzpdf
                                Case 5
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (Math.Abs(tw) - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                            End Select
                        Else
                            ' Right-fill rows. Every column uses the same divisor tykz - tykq and
                            ' is anchored at the end value, as on the left.
                            For ds1 = 0 To tyi
                                If k >= tykq(ds1) And k <= tykz(ds1) Then
                                    yzkdo = (tykoz(ds1) - tykoq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tykoz(ds1)
                                    yzgdo = (tygoz(ds1) - tygoq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygoz(ds1)
                                    yzpdo = (typoz(ds1) - typoq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typoz(ds1)
                                    yzkdt = (tyktz(ds1) - tyktq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tyktz(ds1)
                                    yzgdt = (tygtz(ds1) - tygtq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygtz(ds1)
                                    yzpdt = (typtz(ds1) - typtq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typtz(ds1)
                                    yzkds = (tyksz(ds1) - tyksq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tyksz(ds1)
                                    yzgds = (tygsz(ds1) - tygsq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygsz(ds1)
                                    yzpds = (typsz(ds1) - typsq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typsz(ds1)
                                    yzkdf = (tykfz(ds1) - tykfq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tykfz(ds1)
                                    yzgdf = (tygfz(ds1) - tygfq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tygfz(ds1)
                                    yzpdf = (typfz(ds1) - typfq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typfz(ds1)
                                    yzkdv = (tykvz(ds1) - tykvq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + tykvz(ds1)
                                    yzpdv = (typvz(ds1) - typvq(ds1)) / (tykz(ds1) - tykq(ds1)) * (k - tykz(ds1)) + typvz(ds1)
                                End If
                            Next
                            ' Right-fill count in the converged exit, with the same strict
                            ' thresholds as every other fill count.
                            tftj = 1
                            If yzgdo <> 0 Then
                                If Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgdt <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgds <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            If yzgdf <> 0 Then
                                If Math.Abs(tw) > yzgdo + yzgdt + yzgds + yzgdf Then
                                    tftj = 5
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt + yzgds Then
                                    tftj = 4
                                ElseIf Math.Abs(tw) > yzgdo + yzgdt Then
                                    tftj = 3
                                ElseIf Math.Abs(tw) > yzgdo Then
                                    tftj = 2
                                Else
                                    tftj = 1
                                End If
                            End If
                            Select Case tftj
                                Case 1
                                    ' Case 1 example on the right: yzkdo = 0.75, yzpdo = 1.5 and
                                    ' |tw| = 2 give 3.75.
                                    yz = yzkdo + yzpdo * Math.Abs(tw)
                                Case 2
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + (Math.Abs(tw) - yzgdo) * yzpdt
                                Case 3
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + (Math.Abs(tw) - yzgdo - yzgdt) * yzpds
                                Case 4
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (Math.Abs(tw) - yzgdo - yzgdt - yzgds) * yzpdf
                                Case 5
                                    yz = yzkdo + yzpdo * yzgdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (Math.Abs(tw) - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                            End Select
                        End If
                    Else
                        ' A tw of exactly 0 lands in this cut branch. With a positive first height
                        ' it stays at stage 1, so the stake distance is yzkdo.
                        If fs < 0 Then
                            ' Left-cut rows in the converged exit, anchored at the range start. A
                            ' k equal to either end of a row's range still counts as covered.
                            For ds1 = 0 To wzi
                                If k >= wzkq(ds1) And k <= wzkz(ds1) Then
                                    yzkdo = (wzkoz(ds1) - wzkoq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkoq(ds1)
                                    yzgdo = (wzgoz(ds1) - wzgoq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgoq(ds1)
                                    yzpdo = (wzpoz(ds1) - wzpoq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpoq(ds1)
                                    yzkdt = (wzktz(ds1) - wzktq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzktq(ds1)
                                    yzgdt = (wzgtz(ds1) - wzgtq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgtq(ds1)
                                    yzpdt = (wzptz(ds1) - wzptq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzptq(ds1)
                                    yzkds = (wzksz(ds1) - wzksq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzksq(ds1)
                                    yzgds = (wzgsz(ds1) - wzgsq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgsq(ds1)
                                    yzpds = (wzpsz(ds1) - wzpsq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpsq(ds1)
                                    yzkdf = (wzkfz(ds1) - wzkfq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkfq(ds1)
                                    yzgdf = (wzgfz(ds1) - wzgfq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgfq(ds1)
                                    yzpdf = (wzpfz(ds1) - wzpfq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpfq(ds1)
                                    yzkdv = (wzkvz(ds1) - wzkvq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkvq(ds1)
                                    yzgdv = (wzgvz(ds1) - wzgvq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgvq(ds1)
                                    yzpdv = (wzpvz(ds1) - wzpvq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpvq(ds1)
                                    yzkdx = (wzkxz(ds1) - wzkxq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkxq(ds1)
                                    yzgdx = (wzgxz(ds1) - wzgxq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgxq(ds1)
                                    yzpdx = (wzpxz(ds1) - wzpxq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpxq(ds1)
                                    yzkde = (wzkez(ds1) - wzkeq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkeq(ds1)
                                    yzgde = (wzgez(ds1) - wzgeq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgeq(ds1)
                                    yzpde = (wzpez(ds1) - wzpeq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpeq(ds1)
                                    yzkdh = (wzkhz(ds1) - wzkhq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkhq(ds1)
                                    yzgdh = (wzghz(ds1) - wzghq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzghq(ds1)
                                    yzpdh = (wzphz(ds1) - wzphq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzphq(ds1)
                                    yzkdn = (wzknz(ds1) - wzknq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzknq(ds1)
                                    yzgdn = (wzgnz(ds1) - wzgnq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzgnq(ds1)
                                    yzpdn = (wzpnz(ds1) - wzpnq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpnq(ds1)
                                    yzkdz = (wzkzz(ds1) - wzkzq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzkzq(ds1)
                                    yzpdz = (wzpzz(ds1) - wzpzq(ds1)) / (wzkz(ds1) - wzkq(ds1)) * (k - wzkq(ds1)) + wzpzq(ds1)
                                End If
                            Next
                            ' Left-cut count in the converged exit. Example: heights 6, 6 and 6
                            ' with tw = 18 make the third block test 18 > 18, which fails, so the
                            ' count is 3, not 4.
                            wftj = 1
                            If yzgdo <> 0 Then
                                If tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdt <> 0 Then
                                If tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgds <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdf <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdv <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdx <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgde <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdh <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdn <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh + yzgdn Then
                                    wftj = 10
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            ' Same xzgd override as the first exit. It reads the unrounded tw, so
                            ' tw = 11.9996 with xzgd = 12 still qualifies.
                            If (tw > yzgdo) And (tw < xzgd) Then wftj = 1
                            Select Case wftj
                                ' In cut Case 1 every later stage value plays no part; only the
                                ' first width and ratio are used.
                                Case 1
                                    yz = yzkdo + yzpdo * tw
                                Case 2
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + (tw - yzgdo) * yzpdt
                                Case 3
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + (tw - yzgdo - yzgdt) * yzpds
                                Case 4
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (tw - yzgdo - yzgdt - yzgds) * yzpdf
                                Case 5
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (tw - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                                Case 6
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv) * yzpdx
                                Case 7
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx) * yzpde
                                Case 8
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde) * yzpdh
                                Case 9
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh) * yzpdn
                                Case 10
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + yzgdn * yzpdn + yzkdz + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh - yzgdn) * yzpdz
                            End Select
                        Else
                            ' Right-cut rows in the converged exit, with the same span and
                            ' anchoring as the other cut tables.
                            For ds1 = 0 To wyi
                                If k >= wykq(ds1) And k <= wykz(ds1) Then
                                    yzkdo = (wykoz(ds1) - wykoq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykoq(ds1)
                                    yzgdo = (wygoz(ds1) - wygoq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygoq(ds1)
                                    yzpdo = (wypoz(ds1) - wypoq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypoq(ds1)
                                    yzkdt = (wyktz(ds1) - wyktq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyktq(ds1)
                                    yzgdt = (wygtz(ds1) - wygtq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygtq(ds1)
                                    yzpdt = (wyptz(ds1) - wyptq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyptq(ds1)
                                    yzkds = (wyksz(ds1) - wyksq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyksq(ds1)
                                    yzgds = (wygsz(ds1) - wygsq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygsq(ds1)
                                    yzpds = (wypsz(ds1) - wypsq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypsq(ds1)
                                    yzkdf = (wykfz(ds1) - wykfq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykfq(ds1)
                                    yzgdf = (wygfz(ds1) - wygfq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygfq(ds1)
                                    yzpdf = (wypfz(ds1) - wypfq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypfq(ds1)
                                    yzkdv = (wykvz(ds1) - wykvq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykvq(ds1)
                                    yzgdv = (wygvz(ds1) - wygvq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygvq(ds1)
                                    yzpdv = (wypvz(ds1) - wypvq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypvq(ds1)
                                    yzkdx = (wykxz(ds1) - wykxq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykxq(ds1)
                                    yzgdx = (wygxz(ds1) - wygxq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygxq(ds1)
                                    yzpdx = (wypxz(ds1) - wypxq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypxq(ds1)
                                    yzkde = (wykez(ds1) - wykeq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykeq(ds1)
                                    yzgde = (wygez(ds1) - wygeq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygeq(ds1)
                                    yzpde = (wypez(ds1) - wypeq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypeq(ds1)
                                    yzkdh = (wykhz(ds1) - wykhq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykhq(ds1)
                                    yzgdh = (wyghz(ds1) - wyghq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyghq(ds1)
                                    yzpdh = (wyphz(ds1) - wyphq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyphq(ds1)
                                    yzkdn = (wyknz(ds1) - wyknq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wyknq(ds1)
                                    yzgdn = (wygnz(ds1) - wygnq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wygnq(ds1)
                                    yzpdn = (wypnz(ds1) - wypnq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypnq(ds1)
                                    yzkdz = (wykzz(ds1) - wykzq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wykzq(ds1)
                                    yzpdz = (wypzz(ds1) - wypzq(ds1)) / (wykz(ds1) - wykq(ds1)) * (k - wykq(ds1)) + wypzq(ds1)
                                End If
                            Next
                            ' Right-cut count in the converged exit. This is the last of eight
                            ' stage counts in this routine, four per exit: left fill, right fill,
                            ' left cut and right cut.
                            wftj = 1
                            If yzgdo <> 0 Then
                                If tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdt <> 0 Then
                                If tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgds <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdf <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdv <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdx <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgde <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdh <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If yzgdn <> 0 Then
                                If tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh + yzgdn Then
                                    wftj = 10
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde + yzgdh Then
                                    wftj = 9
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx + yzgde Then
                                    wftj = 8
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv + yzgdx Then
                                    wftj = 7
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf + yzgdv Then
                                    wftj = 6
                                ElseIf tw > yzgdo + yzgdt + yzgds + yzgdf Then
                                    wftj = 5
                                ElseIf tw > yzgdo + yzgdt + yzgds Then
                                    wftj = 4
                                ElseIf tw > yzgdo + yzgdt Then
                                    wftj = 3
                                ElseIf tw > yzgdo Then
                                    wftj = 2
                                Else
                                    wftj = 1
                                End If
                            End If
                            If (tw > yzgdo) And (tw < xzgd) Then wftj = 1
                            ' Same ten cases as the other cut branches, now with the values from
                            ' the wy* rows.
                            Select Case wftj
                                Case 1
                                    yz = yzkdo + yzpdo * tw
                                Case 2
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + (tw - yzgdo) * yzpdt
                                Case 3
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + (tw - yzgdo - yzgdt) * yzpds
                                Case 4
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + (tw - yzgdo - yzgdt - yzgds) * yzpdf
                                Case 5
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + (tw - yzgdo - yzgdt - yzgds - yzgdf) * yzpdv
                                Case 6
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv) * yzpdx
                                Case 7
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx) * yzpde
                                Case 8
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde) * yzpdh
                                Case 9
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh) * yzpdn
                                Case 10
                                    yz = yzkdo + yzgdo * yzpdo + yzkdt + yzgdt * yzpdt + yzkds + yzgds * yzpds + yzkdf + yzgdf * yzpdf + yzkdv + yzgdv * yzpdv + yzkdx + yzgdx * yzpdx + yzkde + yzgde * yzpde + yzkdh + yzgdh * yzpdh + yzkdn + yzgdn * yzpdn + yzkdz + (tw - yzgdo - yzgdt - yzgds - yzgdf - yzgdv - yzgdx - yzgde - yzgdh - yzgdn) * yzpdz
                            End Select
                        End If
                    End If
                    ' The stake distance is rounded to the millimetre as in the first exit.
                    ' 17.49951 gives Floor(17500.01) = 17500, which is 17.5.
                    yz = Math.Floor((yz + 0.0005) * 1000) / 1000
                    ' Both terms are already rounded, so the shift is the difference of two
                    ' millimetre values before its own rounding.
                    lastfs = Math.Abs(fs) - yz
                    lastfs = Math.Floor((lastfs + 0.0005) * 1000) / 1000
                    ' A non-negative shift means the measured point lies at or beyond the stake
                    ' distance. Example: |fs| = 20 and yz = 17.5 give 2.5, shown as move in.
                    If lastfs >= 0 Then
                        frmMain.txtFsyz.Text = "内移" & intXS(lastfs) & "米"
                    Else
                        frmMain.txtFsyz.Text = "外移" & intXS(Math.Abs(lastfs)) & "米"
                    End If
                    ' Leaves the search loop after the converged result has been written.
                    Exit Do
                End If
                ' Both corrections move k by the mean of the first two element-start chainages;
                ' with slc(0) = 0 and slc(1) = 100 that is 50.
                If k < slc(0) Then
                    k = k + (slc(0) + slc(1)) / 2
                End If
                ' Uses >= rather than >, because the search below needs lc < slc(bac), so a k
                ' equal to the last chainage would match no element.
                If k >= slc(zbiii) Then
                    k = k - (slc(0) + slc(1)) / 2
                End If
                ' lc carries the trial chainage into the element search below.
                lc = k
                ' Only the element with slc(bac - 1) <= lc < slc(bac) sets x, y, o and fwj. If
                ' none matches, all four keep their values from the previous pass.
                For bac = 1 To zbiii
                    If lc >= slc(bac - 1) And lc < slc(bac) Then
                        ' A stored radius of zero means zero curvature, a straight. Any other
                        ' value becomes curvature 1/r, so a radius of 500 gives 0.002, and a
                        ' negative radius turns the heading the other way.
                        If sr(bac - 1) <> 0 Then
                            kp = 1 / sr(bac - 1)
                        Else
                            kp = sr(bac - 1)
                        End If
                        ' The end radius follows the same rule, and a zero here also means zero
                        ' curvature at the element end.
                        If sh(bac - 1) <> 0 Then
                            kq = 1 / sh(bac - 1)
                        Else
                            kq = sh(bac - 1)
                        End If
                        ' 96 odd samples follow. kdl counts down, and the order of summing does
                        ' not change the result.
                        kdl = 96
                        ' Distance from the element start. The element length slc(bac) - slc(bac -
                        ' 1) is always positive here, since lc lies inside [slc(bac - 1),
                        ' slc(bac)).
                        xs = lc - slc(bac - 1)
                        ' Curvature gained after xs, (kq - kp)/L * xs. Example: L = 100, kp = 0,
                        ' kq = 0.002 (radius 500 at the end) and xs = 50 give 0.001. The next line
                        ' then turns 0.025 rad, or 1.4324°.
                        wpfh = ((kq - kp) / (slc(bac) - slc(bac - 1))) * xs
                        ' Tangent azimuth at lc in degrees. Curvature runs linearly from kp to kq,
                        ' so the angle turned after xs is xs*(2kp + wpfh)/2 radians, and 90/π
                        ' applies the half and the radian-to-degree factor together. For a 100 m
                        ' radius arc (kp = kq = 0.01) and xs = 10 the turn is 0.1 rad, or 5.7296°.
                        kh = DEG(sn(bac - 1)) + (wpfh + 2 * kp) * xs * 90 / Math.PI
                        ' x and y are reused as the odd-sample sums, and db and poj hold the
                        ' even-sample sums. All four must start at zero for each element.
                        x = 0
                        y = 0
                        db = 0
                        poj = 0
                        ' Runs for kdl = 96 down to 1, which gives the 96 odd samples.
                        Do Until kdl <= 0
                            ' Odd sample points t = (2kdl - 1)/192, that is 1/192, 3/192 ...
                            ' 191/192 of xs. The heading at distance s = t*xs is start + kp*s +
                            ' (kq - kp)*s^2/(2L) radians, written here as (wpfh*t + 2kp)*(xs/2)*t.
                            ' Until they are overwritten below, x and y are only running sums.
                            x = x + Math.Cos((DEG(sn(bac - 1)) + (wpfh * (2 * kdl - 1) / 192 + 2 * kp) * (xs / 2) * (2 * kdl - 1) / 192 * 180 / Math.PI) * Math.PI / 180)
                            ' The turn is worked out in radians and multiplied by 180/π so it can
                            ' be added to the start direction in degrees. The sum is then
                            ' converted back to radians for Sin.
                            y = y + Math.Sin((DEG(sn(bac - 1)) + (wpfh * (2 * kdl - 1) / 192 + 2 * kp) * (xs / 2) * (2 * kdl - 1) / 192 * 180 / Math.PI) * Math.PI / 180)
                            kdl = kdl - 1
                        Loop
                        kdl = 95
                        ' Runs for kdl = 95 down to 1, which gives the 95 inner even samples.
                        Do Until kdl <= 0
                            ' Even inner points t = kdl/96, that is 2/192 ... 190/192. The ends t
                            ' = 0 and t = 1 are added as separate terms below, which is why this
                            ' loop starts at 95 and not 96.
                            db = db + Math.Cos((DEG(sn(bac - 1)) + (wpfh * kdl / 96 + 2 * kp) * (xs / 2) * (kdl / 96) * 180 / Math.PI) * Math.PI / 180)
                            ' Example for one sample: kp = kq = 0.01 (so wpfh = 0), xs = 10 and
                            ' kdl = 48, which is t = 0.5, give a turn of 0.02 * 5 * 0.5 = 0.05
                            ' rad, about 2.8648°. That matches 5 m travelled on a radius of 100.
                            poj = poj + Math.Sin((DEG(sn(bac - 1)) + (wpfh * kdl / 96 + 2 * kp) * (xs / 2) * (kdl / 96) * 180 / Math.PI) * Math.PI / 180)
                            kdl = kdl - 1
                        Loop
                        ' Composite Simpson's rule over 192 equal steps of h = xs/192, so h/3 =
                        ' xs/576. The two end samples weigh 1, the 96 odd samples (x, y) weigh 4
                        ' and the 95 inner even samples (db, poj) weigh 2. Summing cos and sin of
                        ' the heading along the element gives the coordinate change from the
                        ' element start, so x and y now hold the alignment point at chainage lc.
                        x = sx(bac - 1) + (xs / 576) * (Math.Cos(DEG(sn(bac - 1)) * Math.PI / 180) + (4 * x) + (2 * db) + Math.Cos(kh * Math.PI / 180))
                        ' Check on a straight, where kp = kq = 0: every sample has the start
                        ' direction, so the bracket is 1 + 4·96 + 2·95 + 1 = 576. The new y is
                        ' then sy plus xs times the sine of the start direction.
                        y = sy(bac - 1) + (xs / 576) * (Math.Sin(DEG(sn(bac - 1)) * Math.PI / 180) + (4 * y) + (2 * poj) + Math.Sin(kh * Math.PI / 180))
                        ' o becomes the tangent azimuth in degrees at lc and is used for the next
                        ' projection. fwj keeps the stored direction of the element start.
                        o = kh
                        ' fwj follows the element whose span holds lc, so after each pass it names
                        ' the element the foot point now lies on.
                        fwj = sn(bac - 1)
                    End If
                Next
                ' i counts passes for the 300-pass cap.
                i = i + 1
                f = f + 1
            Loop
        Catch
        End Try
    End Sub
End Module
