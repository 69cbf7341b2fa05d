''' <summary>
''' Opens the forward-calculation form through the main menu with the station at (1000, 1000),
''' checks the computed point, then checks the empty-bearing warning.
''' </summary>
Public Class ZbzsTests
    <Fact>
    Public Sub ComputesAPointFromTheStationBearingAndDistance()
        Fresh()
        Main.CheckBox1.Checked = True
        Main.txtCzX.Text = "1000" : Main.txtCzY.Text = "1000"
        Main.MenuItem7.PerformClick() ' 工具→坐标正算
        Dim f = Shown(Of frmZbzs)()
        f.txtZbzsjj.Text = "45.3000" : f.txtZbzsjl.Text = "10"
        f.butZbzsCalc.PerformClick()
        ' The expected values fit a bearing of 45°30′ and a distance of 10: 1000 + 10·cos 45.5° ≈
        ' 1007.009 and 1000 + 10·sin 45.5° ≈ 1007.133.
        Assert.Equal("1007.009", f.txtZbzsx.Text)
        Assert.Equal("1007.133", f.txtZbzsy.Text)
        f.txtZbzsjj.Text = ""
        Answer(Sub() f.butZbzsCalc.PerformClick())
        Assert.Equal({"注意:方位角不能为空！"}, Messages)
        f.butZbzsBack.PerformClick()
    End Sub
End Class
