''' <summary>
''' Drives the main form's calculation tabs and its tool forms against one small example project,
''' checking the shown results and the saved files. Most tests start from OpenExample, whose
''' traverse points, vertical curve and single-tier fill and cut rows give known numbers. The
''' expected values follow from a tangent at chainage 300 through (1240,1180) with bearing
''' 36°52'12", a 3:4 direction whose unit vector is (0.8,0.6).
''' </summary>
Public Class CalcTests
    ''' <summary>The worked example with traverse points, a vertical curve, a right fill row and a left cut row (one tier each), opened.</summary>
    Private Shared Sub OpenExample()
        Fresh()
        ExampleProject("A")
        WriteLines("A", "导线点参数.txt", "D1,1100,1200,", "D2,1300,1000,")
        ' At chainage 300 the grades are +1% and -5/700 with radius 5000, so the tangent length is
        ' 5000×0.017143/2 = 42.86. The middle ordinate is 42.86²/(2×5000) = 0.184 below 103,
        ' giving 102.816.
        WriteLines("A", "竖曲线参数.txt", "0,100", "300,103,5000", "1000,98")
        WriteLines("A", "右幅填方参数.txt", "0,0,1.5,1000,0,1.5")
        WriteLines("A", "左幅挖方参数.txt", "0,0,1,1000,0,1")
        OpenProject("A")
    End Sub

    <Fact>
    Public Sub StationTabGivesBearingAndDistanceOfTypedPointsAndRefusesOnePointTwice()
        Fresh()
        Main.CheckBox1.Checked = True
        Main.txtCzX.Text = "1000" : Main.txtCzY.Text = "1000" : Main.txtHsX.Text = "990" : Main.txtHsY.Text = "990"
        Main.butHsCalc.PerformClick()
        ' From (1000,1000) to (990,990) is -10 in both X and Y, giving bearing 225° and distance
        ' 10√2 = 14.142.
        Assert.Equal({"225度00分00秒", "14.142"}, {Main.txtHsfwj.Text, Main.txtHsjl.Text})
        Main.txtHsX.Text = "1000" : Main.txtHsY.Text = "1000"
        Answer(Sub() Main.butHsCalc.PerformClick())
        Assert.Equal({"提示:测站点和后视点坐标不能相同！"}, Messages)
    End Sub

    <Fact>
    Public Sub StakeoutFromTheFirstTraversePointGivesTheStakeAndSavesIt()
        OpenExample()
        Main.comCz.SelectedIndex = 0 ' D1 (1100,1200)
        Main.txtFyhd.Text = "0.5"
        ' From D1 the stake lies +140 in X and -20 in Y, so the bearing is 351°52'12" and the
        ' distance √20000 = 141.421. The 0.5 in txtFyhd lowers the design 102.816 to 102.316.
        Assert.Equal("1240.000,1180.000,36度52分12秒", Stake("300", "中桩", "5")) ' the hidden offset box still holds 5
        Assert.Equal({"351度52分12秒", "141.421", "102.316"}, {Main.txtFyfwj.Text, Main.txtFyjl.Text, Main.txtFygc.Text})
        Answer(Sub() Main.butFySave.PerformClick())
        Assert.Equal({"提示:保存成功。"}, Messages)
        Dim saved = File.ReadAllLines(AppPath & "保存数据/A放样数据.txt", Text.Encoding.Default)
        Assert.Single(saved)
        Assert.StartsWith("放样里程300,夹角中,偏距0,方位角351度52分12秒,距离141.421,X：1240.000,Y：1180.000,设计高程102.316,切线方位角36度52分12秒,保存时间", saved(0))
        Assert.False(Main.butFySave.Enabled)
        Main.txtCzX.Text = "1240" : Main.txtCzY.Text = "1180" ' the station stands on the stake
        Stake("300")
        Assert.Equal({"0度00分00秒", "0.000"}, {Main.txtFyfwj.Text, Main.txtFyjl.Text})
    End Sub

    <Fact>
    Public Sub SideAndSkewStakesLieOnTheirSideOfTheLine()
        OpenExample()
        ' Five metres to the left adds (3,-4) to (1240,1180), and to the right adds (-3,4).
        Assert.StartsWith("1243.000,1176.000,", Stake("300", "左边桩", "5"))
        Assert.StartsWith("1237.000,1184.000,", Stake("300", "右边桩", "5"))
        Assert.Equal("102.816", Main.txtFygc.Text)
        Main.cheFyjd.Checked = True
        Main.txtXjjd.Text = "45"
        ' With a 45° skew the 10 m offset runs at bearing 36°52'12" + 45°, which gives (1.414,
        ' 9.899) from the centre stake.
        Assert.StartsWith("1241.414,1189.899,", Stake("300", "中桩", "10"))
        Main.txtXjjd.Text = ""
        Stake("300", "中桩", "10")
        Assert.Equal({"注意:斜交角度不能为空！"}, Messages)
    End Sub

    <Fact>
    Public Sub InverseGivesChainageOffsetElevationCutOrFillAndStakeShiftAndSavesIt()
        OpenExample()
        Main.TabControl1.SelectedTab = Main.TabPage3
        Main.txtFsX.Text = "1240" : Main.txtFsY.Text = "1180" : Main.txtFsscgc.Text = "102.816"
        Main.butFsCalc.PerformClick()
        Assert.Equal({"K0+300.000", "中", "102.816", "挖0.000米"}, {Main.txtFslc.Text, Main.txtFspj.Text, Main.txtFssjgc.Text, Main.txtTwgd.Text})
        Main.txtFsX.Text = "1234" : Main.txtFsY.Text = "1188" : Main.txtFsscgc.Text = "98.816" ' 10 m right, 4 m below: fill 1:1.5
        Main.butFsCalc.PerformClick()
        ' The shifts agree with a slope starting at the centre line: 4 m of fill at 1:1.5 reaches
        ' 6 m out, so a point 10 m out moves in 4 m. Likewise 2 m of cut at 1:1 reaches 2 m, so a
        ' point 5 m out moves in 3 m.
        Assert.Equal({"K0+300.000", "右10.000米", "102.816", "填4.000米", "内移4.000米"}, {Main.txtFslc.Text, Main.txtFspj.Text, Main.txtFssjgc.Text, Main.txtTwgd.Text, Main.txtFsyz.Text})
        Main.txtFsX.Text = "1243" : Main.txtFsY.Text = "1176" : Main.txtFsscgc.Text = "104.816" ' 5 m left, 2 m above: cut 1:1
        Main.butFsCalc.PerformClick()
        Assert.Equal({"K0+300.000", "左5.000米", "挖2.000米", "内移3.000米"}, {Main.txtFslc.Text, Main.txtFspj.Text, Main.txtTwgd.Text, Main.txtFsyz.Text})
        Answer(Sub() Main.butFsSave.PerformClick())
        ' The saved X, Y and Z keep the text as typed, while the computed values keep their
        ' formatting.
        Assert.StartsWith("X：1243,Y：1176,Z：104.816,反算里程K0+300.000,偏距左5.000米,设计高程102.816,填挖高度挖2.000米,移桩距离内移3.000米,保存时间", File.ReadAllLines(AppPath & "保存数据/A反算数据.txt", Text.Encoding.Default).Single())
    End Sub

    <Fact>
    Public Sub BatchStakeoutStepsAlongTheLineFromTheStartToTheEnd()
        OpenExample()
        Main.comCz.SelectedIndex = 0 ' D1 (1100,1200)
        Main.MenuItem9.PerformClick() ' 工具→批量放样
        Dim f = Shown(Of frmPlfy)()
        f.txtPlqd.Text = "280" : f.txtPlzd.Text = "300" : f.txtPlBc.Text = "20" : f.txtPlpj.Text = "5"
        f.butFyNext.PerformClick()
        ' Chainage 280 is 20 m back along the tangent: (1240,1180) - 20×(0.8,0.6) = (1224,1168).
        ' Its side stakes lie 5 m off at (1227,1164) and (1221,1172).
        Assert.StartsWith("K0+280.000 中桩", f.txtFyjg.Text)
        Assert.Contains("X：1224.000 Y：1168.000", f.txtFyjg.Text)
        Assert.Contains("左5米", f.txtFyjg.Text)
        Assert.Contains("X：1227.000 Y：1164.000", f.txtFyjg.Text)
        Assert.Contains("X：1221.000 Y：1172.000", f.txtFyjg.Text)
        f.butFyNext.PerformClick()
        Assert.Contains("K0+300.000 中桩 方位角：351度52分12秒 距离：141.421 X：1240.000 Y：1180.000 切线方位角：36度52分12秒 设计高程：102.816", f.txtFyjg.Text)
        Answer(Sub() f.butFyNext.PerformClick())
        Answer(Sub() f.butFyNext.PerformClick())
        Assert.Equal({"注意:已到达终点里程！"}, Messages)
        ' Stepping past 300 is refused with a notice, and the next back step returns to 280.
        f.butPlFrort.PerformClick()
        Assert.StartsWith("K0+280.000 中桩", f.txtFyjg.Text)
        Answer(Sub() f.butPlFrort.PerformClick())
        Answer(Sub() f.butPlFrort.PerformClick())
        Assert.Equal({"注意:已到达起点里程！"}, Messages)
        f.butFyNext.PerformClick()
        Assert.StartsWith("K0+300.000 中桩", f.txtFyjg.Text)
        f.txtPlpj.Text = ""
        ' With the offset cleared, the next step shows 280 again with only the centre stake.
        f.butFyNext.PerformClick()
        Assert.StartsWith("K0+280.000 中桩", f.txtFyjg.Text)
        Assert.DoesNotContain("米 方位角", f.txtFyjg.Text)
    End Sub

    <Fact>
    Public Sub StructureCornersLieAroundTheStake()
        OpenExample()
        Main.MenuItem10.PerformClick() ' 工具→结构物角点放样
        Dim f = Shown(Of frmJgwfy)()
        f.txtJfyLc.Text = "300" : f.txtJfyKq.Text = "10" : f.txtJfyKh.Text = "10" : f.txtJfyZz.Text = "5" : f.txtJfyZy.Text = "5"
        For Each radio In {f.radXjxz, f.radXjzz}
            radio.Checked = True
            f.butJfyCalc.PerformClick()
            Dim lines = f.txtJfyJg.Text.Split({vbCrLf}, StringSplitOptions.None)
            ' The corners are the stake ±10 m along (0.8,0.6) and ±5 m across it, so the first is
            ' 1240+8+3 = 1251, 1180+6-4 = 1182. Both radio choices give the same four corners
            ' here.
            Assert.EndsWith("X坐标：1251.000  Y坐标：1182.000", lines(0))
            Assert.EndsWith("X坐标：1245.000  Y坐标：1190.000", lines(1))
            Assert.EndsWith("X坐标：1235.000  Y坐标：1170.000", lines(2))
            Assert.EndsWith("X坐标：1229.000  Y坐标：1178.000", lines(3))
            Assert.Equal(" 切线方位角：36度52分12秒", lines(4))
        Next
        f.txtJfyJj.Text = "149.3" ' 149°30'
        f.butJfyCalc.PerformClick()
        Dim skewed = f.txtJfyJg.Text
        f.txtJfyJj.Text = "-30.3" ' -30°30', the same line turned half a turn
        f.butJfyCalc.PerformClick()
        Assert.Equal(skewed, f.txtJfyJg.Text)
    End Sub

    <Fact>
    Public Sub ResectionFindsTheStationAndBackCopiesItButNotAfterDistancesThatCannotMeet()
        OpenExample()
        Main.txtCzX.Text = "1" : Main.txtCzY.Text = "2"
        For Each fails In {True, False}
            Main.MenuItem6.PerformClick() ' 工具→后方交会
            Dim f = Shown(Of frmHfjh)()
            f.comCdo.SelectedIndex = 0 : f.comCdt.SelectedIndex = 1
            f.txtHjjlo.Text = "100" : f.txtHjjlt.Text = "223.6068"
            f.butHjjs.PerformClick()
            ' D1 (1100,1200) lies 100 m and D2 (1300,1000) lies √(100²+200²) = 223.607 m from
            ' (1200,1200).
            Assert.Equal({"1200.000", "1200.000"}, {f.txtHjjgx.Text, f.txtHjjgy.Text})
            If fails Then
                f.txtHjjlo.Text = "10" : f.txtHjjlt.Text = "10" ' the two points lie 282.8 apart
                Answer(Sub() f.butHjjs.PerformClick())
                Assert.Equal({"注意:输入的数据无法交会！"}, Messages)
            End If
            f.butHjBack.PerformClick()
            ' After the successful calculation, Back copies 1200,1200 into the station boxes.
            ' After the refused one, the boxes keep 1 and 2.
            Assert.Equal(If(fails, {"1", "2"}, {"1200", "1200"}), {Main.txtCzX.Text, Main.txtCzY.Text})
        Next
    End Sub

    <Fact>
    Public Sub ConeSlopeGivesTheShiftsOfAMeasuredPoint()
        OpenExample()
        Main.MenuItem8.PerformClick() ' 工具→桥台锥坡放样
        Dim f = Shown(Of frmZp)()
        f.txtPdlc.Text = "300" : f.txtPdgc.Text = "100" : f.txtJzkd.Text = "5a" : f.txtZpsc.Text = "1.5" : f.txtZpsd.Text = "1"
        Answer(Sub() f.butZpNext.PerformClick())
        Assert.Equal({"注意:输入的参数必须为数字！"}, Messages)
        f.txtJzkd.Text = "5"
        f.butZpNext.PerformClick()
        Dim fy = Shown(Of frmZpfy)()
        fy.txtZpx.Text = "1226" : fy.txtZpy.Text = "1182" : fy.txtZpz.Text = "98" ' chainage 290, 10 m right, 2 m down
        fy.butZpfyCalc.PerformClick()
        ' (1226,1182) lies -10 along the tangent and +10 across it from the centre stake, so it is
        ' 10 m before chainage 300.
        Assert.Equal({"里程增大10米", "内移2米"}, {fy.txtZpjgdz.Text, fy.txtZpjgcz.Text})

        WriteLines("A", "平曲线参数.txt", "0,1000,1000", "JD1,1400,1000,50,50,300", "1700,1300") ' due north up to 250
        OpenProject("A")
        Main.MenuItem8.PerformClick()
        f = Shown(Of frmZp)()
        f.txtPdlc.Text = "200" : f.txtPdgc.Text = "100" : f.txtJzkd.Text = "5" : f.txtZpsc.Text = "1.5" : f.txtZpsd.Text = "1"
        f.butZpNext.PerformClick()
        fy = Shown(Of frmZpfy)()
        fy.txtZpx.Text = "1190" : fy.txtZpy.Text = "1000" : fy.txtZpz.Text = "98" ' on the axis at chainage 190
        fy.butZpfyCalc.PerformClick()
        Assert.Equal({"里程增大10米", "外移8米"}, {fy.txtZpjgdz.Text, fy.txtZpjgcz.Text})
    End Sub
End Class
