''' <summary>
''' Computes road geometry from tables held in this module's public arrays, which must be filled
''' before jsgc, jszb or pdqx is called. jsgc gives a design elevation from the vertical profile
''' plus cross-slope, superelevation and chamfer slopes. pdqx and jszb integrate a segment whose
''' curvature varies linearly, using Simpson's rule, and leave their results in the shared fields x,
''' y and n. pdqx also offsets the point by an angle and distance, measures it against xi/yi and
''' fx/fy, and, unless fskg is True, writes the results to frmMain through the formatting helpers.
''' The remaining routines rewrite text files one zero-based CRLF line at a time, and find, arrange
''' and validate the boxes of the slope forms by name.
''' </summary>
Module Calc

    ''' <summary>
    ''' When True, pdqx still computes x, y and fsPdqx but leaves frmMain's text boxes untouched.
    ''' </summary>
    Public fskg As Boolean
    Public lc As Double, jd As Double, jl As Double
    ''' <summary>
    ''' Number of horizontal segments that pdqx scans; the slc boundary table is read from index 0
    ''' to zbiii.
    ''' </summary>
    Public zbiii As Integer
    ''' <summary>
    ''' sss is the index of the last grade-change point used by jsgc, so glc, bg and rg need sss + 1
    ''' entries; ccc is the last index of the ck superelevation rows.
    ''' </summary>
    Public sss As Integer, ccc As Integer ''数组
    Public cgkdi As Integer ''有几个宽度值
    Public fsPdqx As Double ''反算误差
    Public cglxCalc As Integer ''0:线性内插求超高值,1:非线性求超高值

    ''' <summary>
    ''' Horizontal alignment tables: slc holds segment boundary stations, sx/sy and sn the start
    ''' coordinates and direction of each segment, and sr/sh its start and end radius, where 0 means
    ''' a straight.
    ''' </summary>
    Public slc(), sx(), sy(), sn(), sr(), sh() As Double
    ''' <summary>
    ''' Vertical profile: glc holds grade-change stations, bg their elevations and rg their
    ''' vertical-curve radii.
    ''' </summary>
    Public glc(), bg(), rg() As Double
    Public clkz(), clky(), czk() As Double ''左右宽度、路拱宽度
    Public cjkz(), cjky(), cjp() As Double ''左右切角宽度、切角横坡
    Public cklc(), ck(), cf(), cu(), cz() As Double ''ck 超高里程, cf 左侧横坡, cu 右侧横坡, cz 超高方向
    ''' <summary>
    ''' x, y and n are outputs shared by jszb and pdqx: the coordinates and the heading, in degrees,
    ''' of the last computed point.
    ''' </summary>
    Public x As Double, y As Double, n As Double
    ''' <summary>
    ''' fx/fy is the target that pdqx measures its result against (fsPdqx); xi/yi is the known point
    ''' used for the displayed bearing and distance.
    ''' </summary>
    Public fx As Double, fy As Double
    Public xi As Double, yi As Double

#Region "计算超高值"

    ''' <summary>
    ''' Design elevation at station k and signed offset d, where negative d is the left side.
    ''' Station widths and the profile elevation are computed first, then the cross-slope rise is
    ''' added from the crown edge outward.
    ''' </summary>
    Public Function jsgc(ByVal k As Double, ByVal d As Double)
        ''计算设计高程（竖曲线高程加横坡超高）
        Dim dyj As Double, dzj As Double, cjp0 As Double, dykd As Double, dzkd As Double, dg As Double ''右切角宽度、左切角宽度、切角横坡、右宽、左宽、路拱半宽
        Dim tempk As Double = Math.Abs(d) ''测点距中线距离
        Dim dyk0 As Double, dzk0 As Double ''右、左超高计算宽度
        Dim pd2 As Double ''后坡度
        Dim i As Integer
        Dim tempk2 As Double, tempk1 As Double ''当前横坡、切角横坡
        Dim pd1 As Double, qxT As Double, djcz As Double, zbgc As Double ''前坡度、竖曲线切线长、比较值、高程

        ''计算当前里程的宽度值
        For i = 1 To cgkdi
            ' Widths and chamfer widths are interpolated linearly between the cklc rows. A station
            ' outside every row leaves them at 0, and at a shared boundary the later row wins
            ' because the loop does not exit.
            If k >= cklc(i - 1) And k <= cklc(i) Then
                dzkd = (clkz(i) - clkz(i - 1)) / (cklc(i) - cklc(i - 1)) * (k - cklc(i - 1)) + clkz(i - 1) ''左宽度
                dykd = (clky(i) - clky(i - 1)) / (cklc(i) - cklc(i - 1)) * (k - cklc(i - 1)) + clky(i - 1) ''右宽度
                dzj = (cjkz(i) - cjkz(i - 1)) / (cklc(i) - cklc(i - 1)) * (k - cklc(i - 1)) + cjkz(i - 1) ''左切角宽度
                dyj = (cjky(i) - cjky(i - 1)) / (cklc(i) - cklc(i - 1)) * (k - cklc(i - 1)) + cjky(i - 1) ''右切角宽度
                dg = czk(i) / 2
                cjp0 = cjp(i)
            End If
        Next i

        ''确定左右宽度取值
        If tempk > dzkd Then dzk0 = dzkd Else dzk0 = tempk ''左超高宽度
        If tempk > dykd Then dyk0 = dykd Else dyk0 = tempk ''右超高宽度

        tempk2 = 0 : tempk1 = 0 : zbgc = 0
        ''********根据变坡点计算中线高程*********
        For i = 1 To sss - 1
            ' pd1 and pd2 are the grades before and after point i. qxT is the vertical-curve
            ' tangent length |Δgrade|·R/2; for example, grades 0.02 and -0.01 with R = 2000 give
            ' qxT = 30.
            pd1 = (bg(i) - bg(i - 1)) / (glc(i) - glc(i - 1))
            pd2 = (bg(i + 1) - bg(i)) / (glc(i + 1) - glc(i))
            qxT = Math.Abs((pd2 - pd1) * rg(i) / 2)
            If k <= glc(i) - qxT Then
                ' Before the curve starts, the elevation follows the incoming grade from the
                ' previous point.
                zbgc = (k - glc(i - 1)) * pd1 + bg(i - 1)
                Exit For
            End If
            If k <= glc(i) + qxT Then
                ' Inside the curve, the elevation is the tangent elevation at the curve start plus
                ' the parabola Δgrade·x²/(4·qxT), where x is measured from the curve start.
                zbgc = bg(i) - pd1 * qxT + pd1 * (k - (glc(i) - qxT)) + (pd2 - pd1) * (k - (glc(i) - qxT)) * (k - (glc(i) - qxT)) / (2 * qxT) / 2
                Exit For
            End If
        Next i
        ''最后一个变坡点之后
        pd1 = (bg(sss - 1) - bg(sss - 2)) / (glc(sss - 1) - glc(sss - 2))
        ' After the loop, stations past the last curve's end follow the final grade, overriding
        ' any value the loop left.
        pd2 = (bg(sss) - bg(sss - 1)) / (glc(sss) - glc(sss - 1))
        qxT = Math.Abs((pd2 - pd1) * rg(sss - 1) / 2)
        If k >= glc(sss - 1) + qxT Then zbgc = (k - glc(sss - 1)) * pd2 + bg(sss - 1)

        ' Within half the crown width (dg), the profile elevation is returned unchanged; cross
        ' slopes apply only beyond it.
        If Math.Abs(d) <= dg Then
            Return zbgc
        Else
            '*****************计算综合超高值
            If cglxCalc = 0 Then
                ''按直线内插
                For i = 1 To ccc
                    If k >= ck(i - 1) And k < ck(i) Then
                        If d < 0 Then
                            ' Left cross slope varies linearly along the ck rows; the interval is
                            ' half-open, so k equal to the last ck adds nothing.
                            tempk2 = (cf(i) - cf(i - 1)) / (ck(i) - ck(i - 1)) * (k - ck(i - 1)) + cf(i - 1)
                            ' Unless cz marks this row as turned left (-1), the chamfer takes its
                            ' fixed slope; otherwise it takes the smaller of the two slopes.
                            If cz(i - 1) > -1 Then
                                tempk1 = cjp0
                            Else
                                If tempk2 < cjp0 Then tempk1 = tempk2 Else tempk1 = cjp0
                            End If
                            djcz = dzkd - dzj
                            ' Past the chamfer start (width minus chamfer width), the main slope
                            ' covers up to there and the chamfer slope covers the rest. For
                            ' example, width 12, chamfer 1, dg 0.5 and offset 12 add 10.5·slope +
                            ' 1·chamfer slope; an offset of 5 adds 4.5·slope.
                            If dzk0 > djcz Then zbgc = zbgc + tempk2 * (dzkd - dg - dzj) + (dzk0 - (dzkd - dzj)) * tempk1 Else zbgc = zbgc + tempk2 * (dzk0 - dg)
                        Else
                            ' Right side mirrors the left, using cu, and cz below 1 selects the
                            ' fixed chamfer slope.
                            tempk2 = (cu(i) - cu(i - 1)) / (ck(i) - ck(i - 1)) * (k - ck(i - 1)) + cu(i - 1)
                            If cz(i - 1) < 1 Then
                                tempk1 = cjp0
                            Else
                                If tempk2 < cjp0 Then tempk1 = tempk2 Else tempk1 = cjp0
                            End If
                            djcz = dykd - dyj
                            If dyk0 > djcz Then zbgc = zbgc + tempk2 * (dykd - dg - dyj) + (dyk0 - (dykd - dyj)) * tempk1 Else zbgc = zbgc + tempk2 * (dyk0 - dg)
                        End If
                    End If
                Next i
            ElseIf cglxCalc = 1 Then
                ''按三次抛物线过渡
                For i = 1 To ccc
                    If k >= ck(i - 1) And k <= ck(i) Then
                        If d < 0 Then
                            ' The cubic transition scales the slope change by t²(3L−2t)/L³, which
                            ' is 0 at the row start, 1 at its end and 0.5 at the midpoint, giving
                            ' zero rate of change at both ends.
                            tempk2 = (cf(i) - cf(i - 1)) * (k - ck(i - 1)) ^ 2 / (ck(i) - ck(i - 1)) ^ 3 * (3 * (ck(i) - ck(i - 1)) - 2 * (k - ck(i - 1))) + cf(i - 1)
                            If cz(i - 1) > -1 Then
                                tempk1 = cjp0
                            Else
                                If tempk2 < cjp0 Then tempk1 = tempk2 Else tempk1 = cjp0
                            End If
                            djcz = dzkd - dzj
                            If dzk0 > djcz Then zbgc = zbgc + tempk2 * (dzkd - dg - dzj) + (dzk0 - (dzkd - dzj)) * tempk1 Else zbgc = zbgc + tempk2 * (dzk0 - dg)
                        Else
                            tempk2 = (cu(i) - cu(i - 1)) * (k - ck(i - 1)) ^ 2 / (ck(i) - ck(i - 1)) ^ 3 * (3 * (ck(i) - ck(i - 1)) - 2 * (k - ck(i - 1))) + cu(i - 1)
                            If cz(i - 1) < 1 Then
                                tempk1 = cjp0
                            Else
                                If tempk2 < cjp0 Then tempk1 = tempk2 Else tempk1 = cjp0
                            End If
                            djcz = dykd - dyj
                            If dyk0 > djcz Then zbgc = zbgc + tempk2 * (dykd - dg - dyj) + (dyk0 - (dykd - dyj)) * tempk1 Else zbgc = zbgc + tempk2 * (dyk0 - dg)
                        End If
                    End If
                Next i
            End If
            Return zbgc
        End If

    End Function
    ''计算坐标值
    Public Sub jszb(ByVal o As Double, ByVal tempR As Double, ByVal tempH As Double, ByVal nn As Double, ByVal xx As Double, ByVal yy As Double, ByVal zz As Double)

        ' tempzsn is the change in curvature over distance o, (end − start)/zz·o, so zz must be
        ' nonzero.
        Dim tempzsn As Double ''曲率变化值
        Dim tempzss As Double = 96
        Dim temp1 As Double, temp2 As Double
        ''计算曲率变化值
        tempzsn = (tempH - tempR) / (zz) * o
        ' End heading in degrees: start heading plus (start curvature·o + curvature change·o/2)
        ' radians, with the 90/π factor merging the 1/2 and the radian-to-degree conversion. tempR
        ' and tempH are used as curvatures (1/radius), as pdqx prepares them.
        n = DEG(nn) + (tempzsn + 2 * tempR) * o * 90 / Math.PI
        x = 0 : y = 0 : temp1 = 0 : temp2 = 0
        ' Sums the direction cosine and sine at the 96 odd sample points (2j−1)/192 of the
        ' distance.
        Do While tempzss > 0
            ''辛普森积分计算坐标
            x = x + Math.Cos((DEG(nn) + (tempzsn * (2 * tempzss - 1) / 192 + 2 * tempR) * (o / 2) * (2 * tempzss - 1) / 192 * 180 / Math.PI) * Math.PI / 180)
            y = y + Math.Sin((DEG(nn) + (tempzsn * (2 * tempzss - 1) / 192 + 2 * tempR) * (o / 2) * (2 * tempzss - 1) / 192 * 180 / Math.PI) * Math.PI / 180)
            tempzss = tempzss - 1
        Loop
        ' Sums the 95 interior even sample points j/96; the two sums form Simpson's rule over 192
        ' intervals.
        tempzss = 95
        Do While tempzss > 0
            ''辛普森积分计算坐标
            temp1 = temp1 + Math.Cos((DEG(nn) + (tempzsn * tempzss / 96 + 2 * tempR) * (o / 2) * (tempzss / 96) * 180 / Math.PI) * Math.PI / 180)
            temp2 = temp2 + Math.Sin((DEG(nn) + (tempzsn * tempzss / 96 + 2 * tempR) * (o / 2) * (tempzss / 96) * 180 / Math.PI) * Math.PI / 180)
            tempzss = tempzss - 1
        Loop

        ' Simpson's rule: h/3 with h = o/192 gives o/576, with weights 1, 4, 2 and 1 on the start,
        ' odd, even and end samples, added to the start coordinates.
        x = xx + (o / 576) * (Math.Cos(DEG(nn) * Math.PI / 180) + 4 * x + 2 * temp1 + Math.Cos(n * Math.PI / 180))
        y = yy + (o / 576) * (Math.Sin(DEG(nn) * Math.PI / 180) + 4 * y + 2 * temp2 + Math.Sin(n * Math.PI / 180))

    End Sub
#End Region

#Region "测点坐标计算"

    ''<summary>
    ''根据桩号、偏角、偏距计算测点坐标，并与已知点比较
    ''</summary>
    ''<param name="lc">测点里程</param>
    ''<param name="jd">偏角</param>
    ''<param name="jl">偏距</param>
    ''<remarks></remarks>
    Public Sub pdqx(ByVal lc As Double, ByVal jd As Double, ByVal jl As Double) ''lc桩号，jd偏角, jl偏距
        Try
            Dim zjjd As Double, zjjl As Double, zjx As Double, zjy As Double, tempcgcjk As Double, tempR2 As Double ''方位角、距离、坐标差、切线方位角、曲率变化值
            Dim i As Integer
            Dim pp As Double, zss As Double, dx As Double, tempR3 As Double, tempR As Double, dy As Double ''距分段起点距离、积分计数、起点曲率、终点曲率

            ''确定测点所在平曲线分段
            For i = 1 To zbiii
                ' Each segment containing lc recomputes the point, so the last matching segment
                ' decides; if none matches, x and y keep their previous values.
                If lc >= slc(i - 1) And lc <= slc(i) Then
                    ''计算分段起终点曲率
                    If sr(i - 1) <> 0 Then tempR = 1 / sr(i - 1) Else tempR = sr(i - 1)
                    If sh(i - 1) <> 0 Then tempR3 = 1 / sh(i - 1) Else tempR3 = sh(i - 1)

                    zss = 96
                    pp = lc - slc(i - 1) ''计算已知里程到分段起点的距离
                    ' Curvature change over the pp metres from the segment start, assuming
                    ' curvature varies linearly between the segment ends.
                    tempR2 = ((tempR3 - tempR) / (slc(i) - slc(i - 1))) * pp ''计算已知点的曲率变化值
                    ''计算N点方向角
                    n = DEG(sn(i - 1)) + (tempR2 + 2 * tempR) * pp * 90 / Math.PI

                    ''计算N点坐标
                    x = 0 : y = 0 : dx = 0 : dy = 0
                    Do While zss > 0
                        x = x + Math.Cos((DEG(sn(i - 1)) + (tempR2 * (2 * zss - 1) / 192 + 2 * tempR) * (pp / 2) * (2 * zss - 1) / 192 * 180 / Math.PI) * Math.PI / 180)
                        y = y + Math.Sin((DEG(sn(i - 1)) + (tempR2 * (2 * zss - 1) / 192 + 2 * tempR) * (pp / 2) * (2 * zss - 1) / 192 * 180 / Math.PI) * Math.PI / 180)
                        zss = zss - 1
                    Loop
                    zss = 95
                    Do While zss > 0
                        dx = dx + Math.Cos((DEG(sn(i - 1)) + (tempR2 * zss / 96 + 2 * tempR) * (pp / 2) * (zss / 96) * 180 / Math.PI) * Math.PI / 180)
                        dy = dy + Math.Sin((DEG(sn(i - 1)) + (tempR2 * zss / 96 + 2 * tempR) * (pp / 2) * (zss / 96) * 180 / Math.PI) * Math.PI / 180)
                        zss = zss - 1
                    Loop
                    ' Same Simpson scheme as jszb, run from the segment's start coordinates over
                    ' distance pp.
                    x = sx(i - 1) + (pp / 576) * (Math.Cos(DEG(sn(i - 1)) * Math.PI / 180) + 4 * x + 2 * dx + Math.Cos(n * Math.PI / 180))
                    y = sy(i - 1) + (pp / 576) * (Math.Sin(DEG(sn(i - 1)) * Math.PI / 180) + 4 * y + 2 * dy + Math.Sin(n * Math.PI / 180))

                    '测点坐标
                    x = x + Math.Cos((jd + n) * Math.PI / 180) * jl
                    y = y + Math.Sin((jd + n) * Math.PI / 180) * jl

                    ' Rounds half up to 0.001, so 1.23449 becomes 1.234 and 1.2345 becomes 1.235;
                    ' Int floors, which matters for negative values.
                    x = Int((x + 0.0005) * 1000) / 1000 : y = Int((y + 0.0005) * 1000) / 1000 ' 小数点保留三位
                    ''测设数据与已知点比较
                    zjx = x - xi : zjy = y - yi
                    zjjd = clacJD(zjx, zjy)
                    zjjl = clacJL(zjx, zjy)
                    If fskg <> True Then
                        ' Bearing and distance to the known point xi/yi are shown only when fskg
                        ' is not True.
                        frmMain.txtFyfwj.Text = chinaDMS(zjjd)
                        frmMain.txtFyjl.Text = intXS(zjjl)
                        frmMain.txtFyX.Text = intXS(x)
                        frmMain.txtFyY.Text = intXS(y)
                        ''计算切线方位角
                        If n < 0 Then tempcgcjk = n + 360 Else tempcgcjk = n
                        frmMain.txtFyQxfwj.Text = chinaDMS(DMS(tempcgcjk))
                    End If
                End If
            Next i
            ''计算结果与目标点的偏差
            fsPdqx = Math.Sqrt((x - fx) ^ 2 + (y - fy) ^ 2)
        Catch ex As Exception
            Throw
        End Try
    End Sub

#End Region

#Region "公用算法"
    ''' <summary>
    ''' Formats a station as K&lt;km&gt;+&lt;m&gt;.&lt;mm&gt;: 1234.5 gives "K1+234.500", 56 gives
    ''' "K0+056.000" and -12.25 gives "-K0+012.250". The text comes from the number's default string
    ''' form.
    ''' </summary>
    Public Function strLc(ByVal lc As Double) As String ''公里标转换K0+000.000
        Dim qz As String, std As String, xsd As String, xsTm As String
        qz = ""
        If lc > 0 Then
            qz = ""
        ElseIf lc < 0 Then
            qz = "-"
        End If
        std = Math.Abs(lc)
        If InStr(std, ".") > 0 Then
            xsTm = Left(std, InStr(std, ".") - 1)
            ' xsd keeps the dot, so ".5" has length 2 and is padded to ".500"; fractions longer
            ' than three digits are kept as they are.
            xsd = Right(std, Len(std) - InStr(std, ".") + 1)
            If Len(xsTm) > 3 Then
                xsTm = Left(xsTm, (Len(xsTm) - 3)) & "+" & Right(xsTm, 3)
            ElseIf Len(xsTm) = 1 Then
                xsTm = "0+00" & xsTm
            ElseIf Len(xsTm) = 2 Then
                xsTm = "0+0" & xsTm
            ElseIf Len(xsTm) = 3 Then
                xsTm = "0+" & xsTm
            Else
                xsTm = "0+000"
            End If
            If Len(xsd) = 2 Then
                xsd = xsd & "00"
            ElseIf Len(xsd) = 3 Then
                xsd = xsd & "0"
            Else
                xsd = xsd
            End If
        Else
            If Len(std) > 3 Then
                xsTm = Left(std, (Len(std) - 3)) & "+" & Right(std, 3)
            ElseIf Len(std) = 1 Then
                xsTm = "0+00" & std
            ElseIf Len(std) = 2 Then
                xsTm = "0+0" & std
            Else
                xsTm = "0+" & std
            End If
            xsd = ".000"
        End If
        strLc = qz & "K" & xsTm & xsd
    End Function
    ''' <summary>
    ''' Formats a packed d.mmss angle: 123.4530 gives "123度45分30秒" and 5.0705 gives "5度07分05秒".
    ''' Negative values are first lifted by 360.
    ''' </summary>
    Public Function chinaDMS(ByVal jd) As String ''角度转换为度分秒字符串
        Dim strDMS As String
        strDMS = 0
        If jd < 0 Then jd = jd + 360 ''方向角+ 360
        ' The tiny nudge keeps floating-point undershoot, such as 0.4529999…, from dropping a
        ' minute or second digit.
        jd = jd + 0.0000000001
        Dim rdu, rfz, rmz As Double
        ' Degrees come from the integer part, minutes from the next two decimals and seconds from
        ' the two after them; further digits are dropped.
        rdu = Int(jd) : rfz = Int((jd - rdu) * 100) : rmz = Int((jd * 10000 - rdu * 10000 - rfz * 100))
        ' A 60 rolls over into the next unit, seconds into minutes and then minutes into degrees.
        If rmz = 60 Then rmz = 0 : rfz = rfz + 1

        If rfz = 60 Then rfz = 0 : rdu = rdu + 1
        If rdu > 360 Then rdu = rdu - 360
        If rmz < 10 Or rfz < 10 Then
            If rmz < 10 Then
                strDMS = rdu & "度" & rfz & "分0" & rmz & "秒"
            End If
            If rfz < 10 Then
                strDMS = rdu & "度0" & rfz & "分" & rmz & "秒"
            End If
            If rmz < 10 And rfz < 10 Then
                strDMS = rdu & "度0" & rfz & "分0" & rmz & "秒"
            End If
        Else
            strDMS = rdu & "度" & rfz & "分" & rmz & "秒"
        End If
        chinaDMS = strDMS

    End Function
    ''' <summary>
    ''' Formats a number with exactly three decimals, rounding half up on its magnitude, for example
    ''' 12.3456 to "12.346" and -0.4 to "-0.400".
    ''' </summary>
    Public Function intXS(ByVal k As Double) As String ''数值保留三位小数
        Dim tempdz As Double, str As String
        Dim zzz As String
        If Math.Sign(k) < 0 Then str = "-" Else str = ""
        k = Int((Math.Abs(k) + 0.0005) * 1000) / 1000 ''小数点保留三位
        If Int(k) = 0 Then
            zzz = str & "0"
        Else
            zzz = str & Int(k)
        End If
        ' The last three digits of the magnitude times 1000 form the fraction, then are
        ' zero-padded: 1.005 gives 5 and so ".005".
        tempdz = Right(k * 1000, 3)
        If tempdz <> 0 Then
            If tempdz < 10 Then
                intXS = zzz & ".00" & tempdz
            ElseIf tempdz < 100 Then
                intXS = zzz & ".0" & tempdz
            Else
                intXS = zzz & "." & tempdz
            End If
        Else : intXS = zzz & ".000"
        End If
    End Function

    ''' <summary>
    ''' Replaces the zero-based line intRow with str. The whole file is read with the system default
    ''' encoding, split at CRLF, deleted and written again.
    ''' </summary>
    Public Sub ReplaceTxt(ByVal str As String, ByVal strSourceFile As String, ByVal intRow As Long) ''写入内容,文件名,写入行
        Dim strs() As String
        Dim fs As New IO.FileStream(strSourceFile, IO.FileMode.Open) ' 打开文件
        Dim lRow As Integer
        Dim sw As IO.StreamWriter
        Dim sr As New IO.StreamReader(fs, System.Text.Encoding.Default)  ' 定义读取Stream对象类型的对象
        Dim strFile As String = sr.ReadToEnd.ToString() ' 读取Stream对象中的所有字符
        sr.Close() : fs.Close()  ' 关闭Stream对象,释放内存
        strs = Split(strFile, vbCrLf)

        ' 改写
        If (IO.File.Exists(strSourceFile)) Then ' 如果已有同名文件存在,则删除
            IO.File.Delete(strSourceFile)
        End If
        sw = New IO.StreamWriter(strSourceFile, True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
        Try
            ' The text after the last CRLF is not written back, so the file keeps its lines only
            ' if it ends with CRLF; an intRow outside the lines replaces nothing.
            For lRow = 0 To UBound(strs) - 1
                If lRow = intRow Then
                    sw.WriteLine(str)
                Else : sw.WriteLine(strs(lRow))
                End If
            Next
        Catch
            Throw
        Finally
            sw.Close()  ' 关闭对象,释放内存
        End Try
    End Sub

    ''' <summary>
    ''' Removes the zero-based line intRow by the same read, split and rewrite steps as ReplaceTxt;
    ''' a missing file is left alone.
    ''' </summary>
    Public Sub delTxt(ByVal strSourceFile As String, ByVal intRow As Long) ''读取文件，删除某行保存，s文件名,删除行
        Try
            If (IO.File.Exists(strSourceFile)) Then
                Dim fs As New IO.FileStream(strSourceFile, IO.FileMode.Open) ' 打开文件
                Dim sr As New IO.StreamReader(fs, System.Text.Encoding.Default)  ' 定义读取Stream对象类型的对象
                ' 使用streamReader类的ReadToEnd方法读取整个数据流
                Dim strFile As String = sr.ReadToEnd.ToString() ' 读取Stream对象中的所有字符
                Dim lRow As Integer, strs() As String
                strs = Split(strFile, vbCrLf)
                sr.Close() : fs.Close()  ' 关闭Stream对象,释放内存

                ' 改写
                IO.File.Delete(strSourceFile)
                ' Creates an empty file so that the appending StreamWriter starts from nothing.
                Dim fs2 As New IO.FileStream(strSourceFile, IO.FileMode.Create) ' 新建文件
                fs2.Close()
                Dim sw As New IO.StreamWriter(strSourceFile, True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}

                For lRow = 0 To UBound(strs) - 1
                    If lRow <> intRow Then
                        Try : sw.WriteLine(strs(lRow))
                        Catch : Throw
                        End Try
                    End If
                Next
                sw.Close()  ' 关闭对象,释放内存
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns the zero-based line intRow after splitting the file at CRLF; an index past the last
    ''' piece throws.
    ''' </summary>
    Public Function getTxt(ByVal strSourceFile As String, ByVal intRow As Long) As String '取某行并返回
        Dim strs() As String
        Dim fs As New IO.FileStream(strSourceFile, IO.FileMode.Open) ' 打开文件
        Dim sr As New IO.StreamReader(fs, System.Text.Encoding.Default)  ' 定义读取Stream对象类型的对象
        ' 使用streamReader类的ReadToEnd方法读取整个数据流
        Dim strFile As String = sr.ReadToEnd.ToString() ' 读取Stream对象中的所有字符
        sr.Close() : fs.Close()  ' 关闭Stream对象,释放内存
        strs = Split(strFile, vbCrLf)
        getTxt = strs(intRow)

    End Function
    ''' <summary>
    ''' Writes str before the existing zero-based line intRow; if intRow is past the written lines,
    ''' nothing is inserted.
    ''' </summary>
    Public Sub insertTxt(ByVal strSourceFile As String, ByVal intRow As Long, ByVal str As String) '在某一行插入一行文本
        Dim strs() As String
        Dim fs As New IO.FileStream(strSourceFile, IO.FileMode.Open) ' 打开文件
        Dim lRow As Integer
        Dim sw As IO.StreamWriter
        Dim sr As New IO.StreamReader(fs, System.Text.Encoding.Default)  ' 定义读取Stream对象类型的对象
        Dim strFile As String = sr.ReadToEnd.ToString() ' 读取Stream对象中的所有字符
        sr.Close() : fs.Close()  ' 关闭Stream对象,释放内存
        strs = Split(strFile, vbCrLf)
        ' 改写
        If (IO.File.Exists(strSourceFile)) Then ' 如果已有同名文件存在,则删除
            IO.File.Delete(strSourceFile)
        End If
        sw = New IO.StreamWriter(strSourceFile, True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
        Try
            For lRow = 0 To UBound(strs) - 1
                If lRow = intRow Then
                    sw.WriteLine(str)
                    sw.WriteLine(strs(lRow))
                Else
                    sw.WriteLine(strs(lRow))
                End If
            Next
        Catch
            Throw
        Finally
            sw.Close()  ' 关闭对象,释放内存
        End Try
    End Sub

    ''' <summary>
    ''' Name suffixes of the slope forms' boxes in line order: 里程, then k, p and g of each tier.
    ''' </summary>
    Private ReadOnly bpSuffix() As String = {"d", "ko", "po", "go", "kt", "pt", "gt", "ks", "ps", "gs", "kf", "pf", "gf", "kv", "pv", "gv", "kx", "px", "gx", "ke", "pe", "ge", "kh", "ph", "gh", "kn", "pn", "gn", "kz", "pz"}

    ''' <summary>
    ''' The boxes of one fill or cut line for tj tiers in file order: the start section's 3 × tj
    ''' boxes (prefix &amp; "Q" &amp; suffix), then the end section's (prefix &amp; "Z" &amp; suffix). As
    ''' in the forms' layouts, a tj outside 2 to max shows one tier.
    ''' </summary>
    Public Function bpBoxes(ByVal frm As Form, ByVal prefix As String, ByVal tj As Integer, ByVal max As Integer) As TextBox()
        ' tj = 4 gives n = 12 and 24 boxes: indices 0–11 for the start section and 12–23 for the
        ' end section. Because bpSuffix has 30 names, 3 × max must not exceed 30.
        Dim n As Integer = 3
        If tj >= 2 And tj <= max Then n = 3 * tj
        Dim boxes(2 * n - 1) As TextBox
        For i As Integer = 0 To n - 1
            ' Controls finds a name whatever its case, so txtWfzAddqgh answers to "txtWfzAddQgh".
            boxes(i) = frm.Controls(prefix & "Q" & bpSuffix(i))
            ' A name with no matching control leaves Nothing in that slot.
            boxes(n + i) = frm.Controls(prefix & "Z" & bpSuffix(i))
        Next
        Return boxes
    End Function

    ''' <summary>
    ''' Lays out a cut form's line boxes as frmWfzEdit's Load does for their tier count: each row
    ''' past the first three of a section goes 22 pixels under the one before (labels from Label5
    ''' or Label19, boxes from the third box of the section), the end section's first three rows
    ''' (Label18, Label21, Label19) follow the start section's last, and the buttons the end
    ''' section's last. One tier keeps the designer's layout.
    ''' </summary>
    Public Sub bpLayout(ByVal frm As Form, ByVal boxes() As TextBox, ByVal butOk As Button, ByVal butCancel As Button)
        ' n is the number of boxes per section; 3 means one tier, whose designer layout is kept.
        Dim n As Integer = boxes.Length \ 2
        If n <= 3 Then Exit Sub
        Dim heads() As Control = {frm.Controls("Label18"), frm.Controls("Label21"), frm.Controls("Label19")}
        For i As Integer = 3 To 2 * n - 1
            ' The end section's first three rows start one 22-pixel step below the start section's
            ' last box. Each row's label is found by swapping the box name's first three
            ' characters for "lab".
            If i >= n And i < n + 3 Then
                heads(i - n).Top = frm.Controls("lab" & boxes(n - 1).Name.Substring(3)).Top + 22 * (i - n + 1)
                boxes(i).Top = boxes(n - 1).Top + 22 * (i - n + 1)
            Else
                Dim lab As Control = frm.Controls("lab" & boxes(i).Name.Substring(3))
                ' Later rows step from the section's third row, so with n = 6, boxes 3–5 sit 22,
                ' 44 and 66 pixels below box 2, and boxes 9–11 the same distances below box 8.
                lab.Top = If(i < n, frm.Controls("Label5"), heads(2)).Top + 22 * (i Mod n - 2)
                boxes(i).Top = boxes(If(i < n, 2, n + 2)).Top + 22 * (i Mod n - 2)
                lab.Visible = True
                boxes(i).Visible = True
            End If
        Next
        ' With rows 1 to n − 3 below the third row, the buttons land one step below the last row;
        ' Cancel is lowered 3 more pixels.
        butOk.Top = heads(2).Top + 22 * (n - 2)
        butCancel.Top = boxes(n + 2).Top + 22 * (n - 2) + 3
    End Sub

    ''' <summary>
    ''' The boxes' trimmed texts joined with commas. An empty or non-numeric box is reported and
    ''' gives "".
    ''' </summary>
    Public Function txtLine(ByVal boxes() As TextBox) As String
        ' Each value is prefixed with a comma and the first one is stripped at the end, so "1.5"
        ' and "2" give "1.5,2"; boxes must hold at least one box.
        Dim str As String = ""
        For Each box As TextBox In boxes
            If box.Text.Trim = "" Then
                MsgBox("参数不能为空！", , "注意")
                Return ""
            ElseIf Not IsNumeric(box.Text.Trim) Or InStr(box.Text, ",") > 0 Then
                MsgBox("参数应为数字！", , "提示")
                Return ""
            End If
            str = str & "," & box.Text.Trim
        Next
        Return str.Substring(1)
    End Function

#End Region

End Module
