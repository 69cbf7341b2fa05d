''' <summary>
''' Works out how far a surveyed point is from its design position on a slope around the point (x,
''' y) at chainage zplc, and writes the moves needed into two output text boxes. The point's x, y
''' and elevation are read from three text boxes; zplc, the azimuth zpfwj, design elevation zpgc and
''' the slope factors are shared values, not members of this form. The calculate handler splits the
''' point's offset into distance along the azimuth and distance across it. It compares the cross
''' distance with a radius built from the height drop zpgc - zpgc1, then reports inward or outward
''' moves and chainage changes.
''' </summary>
Public Class frmZpfy

    '=====================================================================================================================
    '函数名     : butZpfyCalc_Click
    '功能       : 锥坡放样计算
    '输入参数   : sender (类型、约束条件、缺省值[可选]、传递方式[可选]、描述—可重复）
    '返回结果   : 无
    '完成日期   : 2006.12.12
    '修改纪录   : 无
    '=====================================================================================================================
    Private Sub butZpfyCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butZpfyCalc.Click
        Dim zpyz1, zpgc1, zpjl1, zpcz1, p1, q1, cd, xlj, jl, jgcz, jgdz, jgzz, fwj, bfb As Double

        ' Nothing is calculated unless all three boxes hold numbers.
        If Not IsNumeric(txtZpx.Text.Trim()) Or Not IsNumeric(txtZpy.Text.Trim()) Or Not IsNumeric(txtZpz.Text.Trim()) Then
            MsgBox("请输入完整数据！", , "注意")
        Else
            zpyz1 = CDbl(txtZpx.Text.Trim())
            zpjl1 = CDbl(txtZpy.Text.Trim())
            zpgc1 = CDbl(txtZpz.Text.Trim())

            ' The reference point lies 50 back along the azimuth at chainage zplc - 50, so the
            ' projection below gives the point's chainage directly.
            zpcz1 = zplc - 50#
            p1 = x + Math.Cos((zpfwj - 180) * Math.PI / 180) * 50
            q1 = y + Math.Sin((zpfwj - 180) * Math.PI / 180) * 50
            xlj = zpyz1 - p1
            cd = zpjl1 - q1

            ' Example: zpfwj = 0, x = y = 0 puts the reference at (-50, 0); point (10, 3) gives
            ' xlj = 60, cd = 3, jl ≈ 60.075.
            jl = Math.Sqrt(xlj * xlj + cd * cd)
            ' A point exactly on the reference has no bearing, so it takes the reference chainage
            ' and zero offset.
            If cd = 0 And xlj = 0 Then
                jgzz = Math.Floor((zpcz1 + 0.0005) * 1000) / 1000
                jl = Math.Floor((jl + 0.0005) * 1000) / 1000

            Else

                If xlj = 0 Then
                    fwj = 90 * cd / Math.Abs(cd)
                Else
                    ' For negative xlj the first term adds 180 so atan lands in the correct
                    ' half-plane; in the example fwj ≈ 2.862.
                    fwj = 90 * (1 - xlj / Math.Abs(xlj)) + Math.Atan(cd / xlj) * 180 / Math.PI
                End If
                ' Keeps the bearing in 0 to 360 before it is compared with zpfwj.
                If fwj < 0 Then fwj = fwj + 360
                ' Along-line part of the offset added to the reference chainage: example 50 +
                ' 60.075 × cos 2.862 ≈ 110.
                jgzz = zpcz1 + jl * Math.Cos((fwj - zpfwj) * Math.PI / 180)
                ' jl becomes the signed cross distance, about 3 in the example; only its magnitude
                ' is used below.
                jl = jl * Math.Sin((fwj - zpfwj) * Math.PI / 180)
                ' Rounds half-up to three decimals: 12.3456 becomes 12.346.
                jgzz = Math.Floor((jgzz + 0.0005) * 1000) / 1000
                jl = Math.Floor((jl + 0.0005) * 1000) / 1000
            End If

            ' Example: 110 - 100 = 10, which is not negative, so the Else branch runs.
            jgdz = jgzz - zplc
            jgdz = Math.Floor((jgdz + 0.0005) * 1000) / 1000
            If jgdz < 0 Then
                '超载报告填写
                txtZpjgdz.Text = "里程增大" & Math.Abs(jgdz) & "米"
                ' Radius uses one slope factor unless zpgd is set and the drop reaches it; then it
                ' also adds a zppt term and a second slope factor for the rest.
                If zpgd = 0 Or (zpgc - zpgc1) < zpgd Then
                    jgcz = Math.Abs(jl) - ((zpgc - zpgc1) * sdzpcz + zpkd)
                    If jgcz < 0 Then
                        txtZpjgcz.Text = "外移" & Math.Abs(jgcz) & "米"
                    Else
                        txtZpjgcz.Text = "内移" & jgcz & "米"
                    End If
                Else
                    jgcz = Math.Abs(jl) - (zpgd * sdzpcz + zppt + ((zpgc - zpgc1) - zpgd) * xdzpcz + zpkd)
                    If jgcz < 0 Then
                        txtZpjgcz.Text = "外移" & Math.Abs(jgcz) & "米"
                    Else
                        txtZpjgcz.Text = "内移" & jgcz & "米"
                    End If

                End If

            Else
                If zpgd = 0 Or (zpgc - zpgc1) < zpgd Then
                    jgcz = Math.Abs(jl) - ((zpgc - zpgc1) * sdzpcz + zpkd)
                    jgcz = Math.Floor((jgcz + 0.0005) * 1000) / 1000
                    If jgcz < 0 Then
                        txtZpjgcz.Text = "外移" & Math.Abs(jgcz) & "米"
                    Else
                        txtZpjgcz.Text = "内移" & jgcz & "米"
                    End If
                    ' Cross distance as a fraction of the radius; above 1 no chainage shift
                    ' exists. Example: drop 2, sdzpcz 1.5, zpkd 0.5 give radius 3.5 and bfb ≈
                    ' 0.857.
                    bfb = Math.Abs(jl) / ((zpgc - zpgc1) * sdzpcz + zpkd)
                    If bfb > 1 Then
                        txtZpjgdz.Text = "需先内移后才可计算出里程方向"
                    Else
                        ' Along-line half-width at that cross distance, as on an ellipse: with
                        ' sdzpdz = 1 it is 2 × 0.515 ≈ 1.030.
                        jgdz = (zpgc - zpgc1) * sdzpdz * Math.Sqrt(1 - bfb ^ 2)
                        ' Example: 110 - 1.030 - 100 rounds to 8.97, reported as a chainage
                        ' decrease.
                        jgdz = jgzz - jgdz - zplc
                        jgdz = Math.Floor((jgdz + 0.0005) * 1000) / 1000
                        If jgdz < 0 Then
                            '超载报告
                            txtZpjgdz.Text = "里程增大" & Math.Abs(jgdz) & "米"
                        Else
                            '取陷报告
                            txtZpjgdz.Text = "里程减小" & jgdz & "米"
                        End If
                    End If
                Else
                    jgcz = Math.Abs(jl) - (zpgd * sdzpcz + zppt + ((zpgc - zpgc1) - zpgd) * xdzpcz + zpkd)
                    jgcz = Math.Floor((jgcz + 0.0005) * 1000) / 1000
                    If jgcz < 0 Then
                        txtZpjgcz.Text = "外移" & Math.Abs(jgcz) & "米"
                    Else
                        txtZpjgcz.Text = "内移" & jgcz & "米"
                    End If
                    ' Same ratio against the radius of the two-part slope.
                    bfb = Math.Abs(jl) / (zpgd * sdzpcz + zppt + ((zpgc - zpgc1) - zpgd) * xdzpcz + zpkd)
                    If bfb > 1 Then
                        txtZpjgdz.Text = "需先内移后才可计算出里程方向"
                    Else
                        jgdz = (zpgd * sdzpdz + zppt + ((zpgc - zpgc1) - zpgd) * xdzpdz) * Math.Sqrt(1 - bfb ^ 2)
                        jgdz = jgzz - jgdz - zplc
                        jgdz = Math.Floor((jgdz + 0.0005) * 1000) / 1000
                        If jgdz < 0 Then
                            ' 抛坡超载
                            txtZpjgdz.Text = "里程增大" & Math.Abs(jgdz) & "米"
                        Else
                            '抛坡取陷
                            txtZpjgdz.Text = "里程减小" & jgdz & "米"
                        End If
                    End If
                End If
            End If

        End If


    End Sub

    '=====================================================================================================================
    '函数名     : butZpfyBack_Click
    '功能       : 关闭返回
    '输入参数   : sender (类型、约束条件、缺省值[可选]、传递方式[可选]、描述—可重复）
    '返回结果   : 无
    '完成日期   : 2006.12.12
    '修改纪录   : 无
    '=====================================================================================================================
    Private Sub butZpfyBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butZpfyBack.Click
        ' Disposing the form closes it and frees its controls.
        Me.Dispose()
    End Sub

End Class
