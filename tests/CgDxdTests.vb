''' <summary>
''' Walks the list-and-editor forms for traverse points, superelevation rows and width rows through
''' add, insert, edit and delete, checking the parameter files after each step. Every editor returns
''' to a newly shown list, so the tests fetch it again with Shown after each step. The return item
''' then loads the data, and the arrays it fills are compared with the rows left in the file.
''' </summary>
Public Class CgDxdTests
    <Fact>
    Public Sub TraversePointsAreAddedEditedAndDeletedAndTheStationTabUsesThem()
        Fresh()
        NewProject("A")
        Dim list = EditData(Of frmDxd)("A", Function(d) d.rButDxd)
        For Each p In {"D1,1100,1200", "D2,1350,1000", "D3,1,1"}
            list.MenuItem1.PerformClick() ' 添加
            Dim add = Shown(Of frmDxdEdit)()
            Assert.Equal("", add.txtDxdEditName.Text)
            Dim v = p.Split(","c)
            add.txtDxdEditX.Text = v(1) : add.txtDxdEditY.Text = v(2)
            Answer(Sub() add.butDxdEditOK.PerformClick())
            ' An empty point name is refused before anything is written.
            Assert.Equal({"提示:点号不能为空！"}, Messages)
            add.txtDxdEditName.Text = v(0)
            add.butDxdEditOK.PerformClick()
            list = Shown(Of frmDxd)()
        Next
        list.lstDxd.SelectedIndex = 1
        list.MenuItem2.PerformClick() ' 修改
        Shown(Of frmDxdEdit)().butDxdEditCancel.PerformClick()
        list = Shown(Of frmDxd)()
        list.lstDxd.SelectedIndex = 1
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmDxdEdit)()
        Assert.Equal("1350", edit.txtDxdEditX.Text)
        edit.txtDxdEditX.Text = "1300"
        edit.butDxdEditOK.PerformClick()
        list = Shown(Of frmDxd)()
        list.lstDxd.SelectedIndex = 2
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes) ' 删除
        ' Deleting row 2 drops D3, and the remaining lines keep the trailing comma the editor
        ' writes.
        Assert.Equal({"D1,1100,1200,", "D2,1300,1000,"}, list.lstDxd.Items.Cast(Of String))
        list.MenuItem4.PerformClick() ' 返回

        OpenProject("A")
        Assert.Equal({"D1", "D2"}, Main.comCz.Items.Cast(Of String))
        Main.TabControl1.SelectedTab = Main.TabPage1
        Main.comCz.SelectedIndex = 0 : Main.comHs.SelectedIndex = 1
        Main.butHsCalc.PerformClick()
        ' D1 (1100,1200) to the edited D2 (1300,1000) is +200 in X and -200 in Y, giving bearing
        ' 315° and distance 200√2 = 282.843.
        Assert.Equal("315度00分00秒", Main.txtHsfwj.Text)
        Assert.Equal("282.843", Main.txtHsjl.Text)
    End Sub

    <Fact>
    Public Sub SuperelevationRowsAreAddedInsertedEditedAndDeletedAndGetDataReadsThem()
        Fresh()
        NewProject("A")
        Dim choice = EditData(Of frmCgSelect)("A", Function(d) d.rbutDataCg)
        choice.rbutXx.Checked = True
        choice.butCgLxOK.PerformClick()
        Shown(Of frmCg).MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmCgAdd)()
        add.txtCgAddQd.Text = "0" : add.txtCgAddQdz.Text = "2" : add.txtCgAddQdy.Text = "2"
        add.txtCgAddZd.Text = "100" : add.txtCgAddZdz.Text = "-2" : add.txtCgAddZdy.Text = "2"
        Answer(Sub() add.butCgAddOk.PerformClick(), DialogResult.Yes)
        ' Answering Yes keeps the form open for the next row, with the previous end chainage and
        ' slopes prefilled as its start.
        Assert.Equal({"100", "-2", "2", ""}, {add.txtCgAddQd.Text, add.txtCgAddQdz.Text, add.txtCgAddQdy.Text, add.txtCgAddZd.Text})
        add.txtCgAddZd.Text = "100" : add.txtCgAddZdz.Text = "-3" : add.txtCgAddZdy.Text = "3"
        Answer(Sub() add.butCgAddOk.PerformClick())
        Assert.Equal({"提示:起点里程不能大于或等于终点里程！"}, Messages)
        add.txtCgAddZd.Text = "200"
        Answer(Sub() add.butCgAddOk.PerformClick(), DialogResult.No)

        Dim list = EditData(Of frmCg)("A", Function(d) d.rbutDataCg)
        list.lstCg.SelectedIndex = 1
        list.MenuItem4.PerformClick() ' 插入
        add = Shown(Of frmCgAdd)()
        Assert.Equal("", add.txtCgAddQd.Text)
        add.txtCgAddQd.Text = "60" : add.txtCgAddQdz.Text = "1" : add.txtCgAddQdy.Text = "1"
        add.txtCgAddZd.Text = "80" : add.txtCgAddZdz.Text = "1" : add.txtCgAddZdy.Text = "1"
        add.butCgAddOk.PerformClick()
        ' Inserting at row 1 places the new line before the old second line of the file.
        Assert.Equal({"0,2,2,100,-2,2", "60,1,1,80,1,1", "100,-2,2,200,-3,3"}, Lines("A", "超高参数.txt"))
        list = Shown(Of frmCg)()
        list.lstCg.SelectedIndex = 2
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmCgEdit)()
        Assert.Equal("200", edit.txtCgEditZd.Text)
        edit.txtCgEditZd.Text = "250"
        edit.butCgEditOk.PerformClick()
        list = Shown(Of frmCg)()
        list.lstCg.SelectedIndex = 1
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes) ' 删除
        ' Row 1, the 60 to 80 segment, is deleted, leaving the edited end of 250.
        Assert.Equal({"0,2,2,100,-2,2", "100,-2,2,250,-3,3"}, list.lstCg.Items.Cast(Of String))
        list.MenuItem5.PerformClick() ' 返回
        ' Each row contributes its start chainage and the last row also its end, so two rows give
        ' three chainages. The slope values are divided by 100, so 2 becomes 0.02.
        Assert.Equal({0.0, 100, 250}, ck)
        Assert.Equal({0.02, -0.02, -0.03}, cf)
        Assert.Equal({0.02, 0.02, 0.03}, cu)
        Assert.Equal(0, cglxCalc)
    End Sub

    <Fact>
    Public Sub WidthRowsKeepTheirFieldOrderWhenEditedAndPrefillFromThePreviousEnd()
        Fresh()
        NewProject("A")
        Dim list = EditData(Of frmCgkd)("A", Function(d) d.rbutDataCgkd)
        list.MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmCgkdAdd)()
        add.txtCgkdAddQd.Text = "0" : add.txtCgkdAddZd.Text = "100" : add.txtCgkdAddFgd.Text = "2"
        add.txtCgkdAddQzl.Text = "10" : add.txtCgkdAddQyl.Text = "11" : add.txtCgkdAddQzj.Text = "1" : add.txtCgkdAddQyj.Text = "1.5"
        add.txtCgkdAddZzl.Text = "12" : add.txtCgkdAddZyl.Text = "13" : add.txtCgkdAddZzj.Text = "2" : add.txtCgkdAddZyj.Text = "2.5"
        add.txtCgkdAddLjpd.Text = "3"
        Answer(Sub() add.butCgkdAddOK.PerformClick(), DialogResult.Yes)
        Assert.Equal({"0,100,2,10,11,1,1.5,12,13,2,2.5,3"}, Lines("A", "超高宽度参数.txt"))
        ' After Yes the start boxes take the previous end values (100, 12, 13, 2, 2.5), the two
        ' single fields keep 2 and 3, and the end boxes are cleared.
        Assert.Equal({"100", "12", "13", "2", "2.5", "2", "3", ""},
                     {add.txtCgkdAddQd.Text, add.txtCgkdAddQzl.Text, add.txtCgkdAddQyl.Text, add.txtCgkdAddQzj.Text, add.txtCgkdAddQyj.Text, add.txtCgkdAddFgd.Text, add.txtCgkdAddLjpd.Text, add.txtCgkdAddZzl.Text})
        add.butCgkdAddCancel.PerformClick()

        list = Shown(Of frmCgkd)()
        list.lstCgkd.SelectedIndex = 0
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmCgkdEdit)()
        Assert.Equal({"2", "10", "2.5", "3"}, {edit.txtCgkdEditFgd.Text, edit.txtCgkdEditQzl.Text, edit.txtCgkdEditZyj.Text, edit.txtCgkdEditLjpd.Text})
        edit.txtCgkdEditQyj.Text = ""
        Answer(Sub() edit.butCgkdEditOK.PerformClick())
        Assert.Equal({"注意:参数不能为空！"}, Messages)
        edit.txtCgkdEditQyj.Text = "1.5"
        edit.butCgkdEditOK.PerformClick()
        ' Saving the unchanged values writes back the same line, so the edit form keeps the add
        ' form's field order.
        Assert.Equal({"0,100,2,10,11,1,1.5,12,13,2,2.5,3"}, Lines("A", "超高宽度参数.txt"))
        Shown(Of frmCgkd).MenuItem5.PerformClick() ' 返回
        ' Each array holds a row's start value and then its end value: czk takes the third field
        ' twice, clkz the fourth and eighth, and cjky the seventh and eleventh.
        Assert.Equal({2.0, 2}, czk)
        Assert.Equal({10.0, 12}, clkz)
        Assert.Equal({1.5, 2.5}, cjky)
    End Sub
End Class
