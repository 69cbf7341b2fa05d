' Computes the plan coordinates of four corner points (left-front, right-front, left-back,
' right-back) laid out around a route point at a typed chainage. It also reports each point's
' azimuth and distance from a reference station. The Calc click first validates the inputs one
' field at a time. It then turns the chainage into a running distance through the chain-break
' tables and calls pdqx. It uses the x, y and n values current after that call. The station comes
' from frmMain, and the four points are built in one of two layouts chosen by radXjxz. The
' checkbox only decides whether a skew angle can be typed; without one the angle is 90.
Option Explicit
Imports System.Math
Public Class frmJgwfy
    ''' <summary>
    ''' Disposing the form releases it, so a later use of this form needs a new instance.
    ''' </summary>
    Private Sub butJfyBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJfyBack.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The result is written to txtJfyJg in one pass. On any rejected input a message box is shown
    ''' and the sub returns early, and txtJfyJg keeps whatever it held before.
    ''' </summary>
    Private Sub butJfyCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJfyCalc.Click
        ' dDlds keeps the chainage as typed, including its sign, because the chain-break
        ' adjustment treats negative chainages differently.
        Dim dDlds As Double
        Dim dFwj As Double
        ' dJl is first the running distance passed to pdqx, then is reused for each point's
        ' distance from the station.
        Dim dJl As Double
        Dim i As Integer
        ' The message texts label dKq and dKh as the K-front and K-back values and dZz and dZy as
        ' the Z-left and Z-right values. dJj is the skew angle in the same form the DMS and DEG
        ' calls accept.
        Dim xx, yy, cx, cy, dJj, dKq, dKh, dZz, dZy As Double
        Dim x1, y1, x2, y2 As Double
        ' These stay empty until a layout branch fills them, so they are never Nothing when
        ' concatenated for the output.
        Dim str1, str2, str3, str4 As String
        str1 = ""
        str2 = ""
        str3 = ""
        str4 = ""
        ' Fields are checked in a fixed order: chainage, K-front, K-back, Z-left, Z-right, then
        ' angle. Only the first bad field is reported.
        If Me.txtJfyLc.Text.Trim = "" Then
            MsgBox("里程不能为空！", 0, "错误")
        Else
            If Not IsNumeric(Me.txtJfyLc.Text.Trim) Then
                MsgBox("数据必须为数字！", 0, "错误")
            Else
                ' The assignment relies on implicit String-to-Double conversion, which cannot fail
                ' here because IsNumeric has already passed on the same trimmed text.
                dDlds = Me.txtJfyLc.Text.Trim
                If Me.txtJfyKq.Text.Trim = "" Then
                    MsgBox("K前不能为空！", 0, "错误")
                Else
                    If Not IsNumeric(Me.txtJfyKq.Text.Trim) Then
                        MsgBox("数据必须为数字！", 0, "错误")
                    Else
                        dKq = Me.txtJfyKq.Text.Trim
                        If Me.txtJfyKh.Text.Trim = "" Then
                            MsgBox("K后不能为空！", 0, "错误")
                        Else
                            If Not IsNumeric(Me.txtJfyKh.Text.Trim) Then
                                MsgBox("数据必须为数字！", 0, "错误")
                            Else
                                dKh = Me.txtJfyKh.Text.Trim
                                If Me.txtJfyZz.Text.Trim = "" Then
                                    MsgBox("Z左不能为空！", 0, "错误")
                                Else
                                    If Not IsNumeric(Me.txtJfyZz.Text.Trim) Then
                                        MsgBox("数据必须为数字！", 0, "错误")
                                    Else
                                        dZz = Me.txtJfyZz.Text.Trim
                                        If Me.txtJfyZy.Text.Trim = "" Then
                                            MsgBox("Z右不能为空！", 0, "错误")
                                        Else
                                            If Not IsNumeric(Me.txtJfyZy.Text.Trim) Then
                                                MsgBox("数据必须为数字！", 0, "错误")
                                            Else
                                                dZy = Me.txtJfyZy.Text.Trim
                                                ' An empty angle box counts as a square layout of
                                                ' 90. Unticking cheJfyJj clears the box, so an
                                                ' unticked checkbox always leads here.
                                                If Me.txtJfyJj.Text.Trim = "" Then
                                                    dJj = 90
                                                Else
                                                    If Not IsNumeric(Me.txtJfyJj.Text.Trim) Then
                                                        MsgBox("数据必须为数字！", 0, "错误")
                                                        Exit Sub
                                                    Else
                                                        dJj = Me.txtJfyJj.Text.Trim
                                                        ' A negative angle is moved into the positive
                                                        ' half-turn, so -60 becomes 120 and -30.3 becomes 149.3.
                                                        If dJj < 0 Then dJj = DMS(180 - DEG(-dJj))
                                                    End If
                                                End If
                                                ' The sign is dropped so the break comparisons work
                                                ' on magnitude; a negative chainage is handled again
                                                ' after the loop.
                                                dJl = CType(Math.Abs(dDlds), Double)
                                                If bDl = True Then
                                                    ' The loop runs from 0 to ddd inclusive, so ddd is
                                                    ' the last index of dlq, dlz and dlc. A chainage
                                                    ' strictly between dlq(i) and dlz(i) is rejected.
                                                    ' For example, with dlq=100 and dlz=120, 110 is
                                                    ' rejected while 100 and 120 pass.
                                                    For i = 0 To ddd
                                                        If dJl > dlq(i) And dJl < dlz(i) Then
                                                            MsgBox("桩号不存在，请检查断链数据！", 0, "注意")
                                                            Exit Sub
                                                        Else
                                                            ' And binds tighter than Or, so this reads (at or past
                                                            ' dlz(i) with positive dlc(i)) or (past dlq(i) with
                                                            ' negative dlc(i)). For dlq=100, dlz=120, dlc=20,
                                                            ' chainage 150 gives a running distance of
                                                            ' 150-20=130.
                                                            If dJl >= dlz(i) And dlc(i) > 0 Or dJl > dlq(i) And dlc(i) < 0 Then
                                                                dJl = dJl - dlc(i)
                                                            End If
                                                        End If
                                                    Next
                                                    ' For a negative chainage, dlc(i) is subtracted
                                                    ' again for every break whose dlz(i) is at or below
                                                    ' the magnitude. For example, -150 with dlz=120 and
                                                    ' dlc=20 becomes 130 after the first loop and 110
                                                    ' here.
                                                    If dDlds < 0 Then
                                                        For i = 0 To ddd
                                                            If Math.Abs(dDlds) >= dlz(i) Then
                                                                dJl = dJl - dlc(i)
                                                            End If
                                                        Next
                                                    End If
                                                End If
                                                ' pdqx is called with the running distance and
                                                ' zeros. The code immediately uses x and y as the
                                                ' base point and n as an angle in degrees in every
                                                ' Cos/Sin below, so nothing may run between this
                                                ' call and those uses.
                                                pdqx(dJl, 0, 0)
                                                xx = x
                                                yy = y
                                                dFwj = n
                                                ' Typed station coordinates win only when both boxes
                                                ' are filled. If just one is filled, the code falls
                                                ' through to the combo box instead of reporting an
                                                ' error.
                                                If frmMain.txtCzX.Text.Trim <> "" And frmMain.txtCzY.Text.Trim <> "" Then
                                                    If Not IsNumeric(frmMain.txtCzX.Text.Trim) Or Not IsNumeric(frmMain.txtCzY.Text.Trim) Then
                                                        MsgBox("坐标必须为数字！", , "提示")
                                                        Exit Sub
                                                    Else
                                                        xi = frmMain.txtCzX.Text
                                                        yi = frmMain.txtCzY.Text
                                                    End If
                                                Else
                                                    ' An empty combo puts the station at the origin, so
                                                    ' the reported azimuths and distances are then taken
                                                    ' from 0,0.
                                                    If frmMain.comCz.Text = "" Then
                                                        xi = 0
                                                        yi = 0
                                                    Else
                                                        xi = dxdX(frmMain.comCz.SelectedIndex)
                                                        yi = dxdY(frmMain.comCz.SelectedIndex)
                                                    End If
                                                End If
                                                ' In this layout the front and back base points lie
                                                ' on the line through x,y along direction n. Their
                                                ' distances are stretched by 1/Cos(90-angle), so the
                                                ' skewed edges keep K-front and K-back as the square
                                                ' offsets.
                                                If radXjxz.Checked = True Then
                                                    ' Worked example: if DEG(dJj) is 60 and dKq is 10,
                                                    ' the divisor is Cos(30°)=0.866, so x1,y1 lies
                                                    ' 11.547 along n from x,y. If DEG(dJj) is 90, the
                                                    ' divisor is 1 and the offset is just dKq.
                                                    x1 = Cos(n * Math.PI / 180) * (dKq / Cos((90 - DEG(dJj)) * Math.PI / 180)) + x
                                                    y1 = Sin(n * Math.PI / 180) * (dKq / Cos((90 - DEG(dJj)) * Math.PI / 180)) + y
                                                    If dJj < 0 Then
                                                        ' The left offset runs at n-(180-angle). With an
                                                        ' angle of 60 that is n-120, which is exactly
                                                        ' opposite the right offset at n+60, so both side
                                                        ' points sit on one line through the base point.
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZz + x1
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZz + y1
                                                    Else
                                                        cx = Cos((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + x1
                                                        cy = Sin((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + y1
                                                    End If
                                                    ' The difference from the station feeds the azimuth
                                                    ' and distance. The printed X and Y are the absolute
                                                    ' cx and cy, not these differences.
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    ' Each result line holds the point label, then the
                                                    ' azimuth formatted by chinaDMS, the distance, and
                                                    ' the X and Y coordinates formatted by intXS.
                                                    str1 = "左前点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                    If dJj > 0 Then
                                                        ' The right point uses direction n+angle with width
                                                        ' dZy, mirroring the left point across the base
                                                        ' point.
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZy + x1
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZy + y1
                                                    Else
                                                        cx = Cos((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + x1
                                                        cy = Sin((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + y1
                                                    End If
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    str2 = "右前点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                    ' The back base point goes the other way along the
                                                    ' tangent (180+n). It uses the same 1/Cos(90-angle)
                                                    ' stretch applied to dKh.
                                                    x2 = Cos((180 + n) * Math.PI / 180) * (dKh / Cos((90 - DEG(dJj)) * Math.PI / 180)) + x
                                                    y2 = Sin((180 + n) * Math.PI / 180) * (dKh / Cos((90 - DEG(dJj)) * Math.PI / 180)) + y
                                                    If dJj < 0 Then
                                                        ' Side offsets from the back base point reuse the
                                                        ' front's directions, so the left and right edges
                                                        ' are parallel.
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZz + x2
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZz + y2
                                                    Else
                                                        cx = Cos((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + x2
                                                        cy = Sin((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + y2
                                                    End If
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    str3 = "左后点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                    If dJj > 0 Then
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZy + x2
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZy + y2
                                                    Else
                                                        cx = Cos((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + x2
                                                        cy = Sin((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + y2
                                                    End If
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    str4 = "右后点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                Else
                                                    ' In this layout the front base point is offset by
                                                    ' dKq itself along direction n-(90-angle), relative
                                                    ' to x,y; x and y are added later. With an angle of
                                                    ' 60 and dKq=10, it lies 10 away at n-30. With 90,
                                                    ' this layout and the other coincide.
                                                    x1 = Cos((n - (90 - DEG(dJj))) * Math.PI / 180) * dKq
                                                    y1 = Sin((n - (90 - DEG(dJj))) * Math.PI / 180) * dKq
                                                    If dJj < 0 Then
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZz + x1 + x
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZz + y1 + y
                                                    Else
                                                        cx = Cos((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + x1 + x
                                                        cy = Sin((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + y1 + y
                                                    End If
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    str1 = "左前点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                    If dJj > 0 Then
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZy + x1 + x
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZy + y1 + y
                                                    Else
                                                        cx = Cos((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + x1 + x
                                                        cy = Sin((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + y1 + y
                                                    End If
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    str2 = "右前点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                    ' n+180-(90-angle) is exactly opposite the front
                                                    ' offset direction, so the back base point lies dKh
                                                    ' away on the same skewed line through x,y.
                                                    x2 = Cos((n + 180 - (90 - DEG(dJj))) * Math.PI / 180) * dKh
                                                    y2 = Sin((n + 180 - (90 - DEG(dJj))) * Math.PI / 180) * dKh
                                                    If dJj < 0 Then
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZz + x2 + x
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZz + y2 + y
                                                    Else
                                                        cx = Cos((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + x2 + x
                                                        cy = Sin((n - (180 - DEG(dJj))) * Math.PI / 180) * dZz + y2 + y
                                                    End If
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    str3 = "左后点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                    If dJj > 0 Then
                                                        cx = Cos((n + DEG(dJj)) * Math.PI / 180) * dZy + x2 + x
                                                        cy = Sin((n + DEG(dJj)) * Math.PI / 180) * dZy + y2 + y
                                                    Else
                                                        cx = Cos((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + x2 + x
                                                        cy = Sin((n + (180 + DEG(dJj))) * Math.PI / 180) * dZy + y2 + y
                                                    End If
                                                    Calc.cx = cx - xi
                                                    Calc.cy = cy - yi
                                                    dFwj = clacJD(Calc.cx, Calc.cy)
                                                    dJl = clacJL(Calc.cx, Calc.cy)
                                                    str4 = "右后点" & "  方位角：" + chinaDMS(dFwj) + "  距离：" + intXS(dJl) + "  X坐标：" + intXS(cx) + "  Y坐标：" + intXS(cy)
                                                End If
                                                ' The output has five lines: the four points in the
                                                ' order left-front, right-front, left-back,
                                                ' right-back, then the direction n converted by DMS
                                                ' and formatted by chinaDMS.
                                                txtJfyJg.Text = str1 + vbCrLf + str2 + vbCrLf + str3 + vbCrLf + str4 _
                                                + vbCrLf + " 切线方位角：" + chinaDMS(DMS(n))
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hiding the box also clears it, so a previously typed angle cannot be used once the checkbox
    ''' is off.
    ''' </summary>
    Private Sub cheJfyJj_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cheJfyJj.CheckStateChanged
        If Me.cheJfyJj.Checked = True Then
            txtJfyJj.Visible = True
        Else
            txtJfyJj.Text = ""
            txtJfyJj.Visible = False
        End If
    End Sub
End Class
