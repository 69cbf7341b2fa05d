''' <summary>
''' Tests the vertical-curve editor (frmSqx, 竖曲线参数.txt) and the chain-break editor (frmDl,
''' 断链参数.txt), then how chain breaks move staked points. Rows pass through add, insert, edit and
''' delete, and the file lines and the arrays filled on 返回 are checked. Reopening must leave the
''' files unchanged. The last two tests write 断链参数.txt directly into ExampleProject's alignment,
''' where the first leg from (1000,1000) runs 0.8 in X and 0.6 in Y per unit of chainage.
''' </summary>
Public Class SqxDlTests
    <Fact>
    Public Sub VerticalCurveRowsAreAddedEditedInsertedAndDeletedAndGetDataReadsThem()
        Fresh()
        NewProject("A")
        Dim list = EditData(Of frmSqx)("A", Function(d) d.rbutDataSqx)
        list.MenuItem6.PerformClick() ' 添加→起点
        Dim start = Shown(Of frmSqxQdAdd)()
        ' The start is a chainage and an elevation.
        start.txtQdlc.Text = "0" : start.txtQdgc.Text = "101"
        Answer(Sub() start.butOk.PerformClick(), DialogResult.Yes)
        Dim grade = Shown(Of frmSqxAdd)()
        ' A grade point is a chainage, an elevation and a radius.
        grade.txtSqxLcAdd.Text = "300" : grade.txtSqxGcAdd.Text = "103" : grade.txtSqxBjAdd.Text = "4000"
        ' The first No stops adding grade points; the second declines adding the end now. Both
        ' messages are kept in order.
        Answer(Sub() grade.butSqxAddOk.PerformClick(), DialogResult.No, DialogResult.No)
        Assert.Equal({"提示:保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", "提示:还未添加终点，是否现在添加？"}, Messages)
        list = Shown(Of frmSqx)()
        ' Once a start exists, 添加→起点 is disabled.
        Assert.False(list.MenuItem6.Enabled)
        Answer(Sub() list.MenuItem5.PerformClick()) ' 返回 without an end
        Assert.Equal({"注意:还没有输入终点参数！"}, Messages)
        list.lstSqx.SelectedIndex = 1
        ' The last row, a grade point with no end after it, must still open the grade-point edit
        ' form.
        list.MenuItem2.PerformClick() ' 修改 the last row, a grade point while there is no end
        Assert.Equal("4000", Shown(Of frmSqxEdit).txtSqxBjEdit.Text)
        Shown(Of frmSqxEdit).butSqxEditOk.PerformClick()
        list = Shown(Of frmSqx)()
        list.lstSqx.SelectedIndex = 1
        ' Answering No to the confirmation keeps the row.
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.No) ' 删除 it, then No
        Assert.Equal({"提示:确认删除当前变坡点吗？"}, Messages)
        list.MenuItem7.PerformClick() ' 添加→终点
        Dim finish = Shown(Of frmSqxZdAdd)()
        finish.txtZdlc.Text = "1000" : finish.txtZdgc.Text = "99"
        finish.butOk.PerformClick()
        list = Shown(Of frmSqx)()
        ' Once an end exists, 添加→终点 is disabled.
        Assert.False(list.MenuItem7.Enabled)

        list.lstSqx.SelectedIndex = 1
        ' Insert places the 150 point before the selected 300 point.
        list.MenuItem4.PerformClick() ' 插入
        grade = Shown(Of frmSqxAdd)()
        grade.txtSqxLcAdd.Text = "150" : grade.txtSqxGcAdd.Text = "101.5" : grade.txtSqxBjAdd.Text = "3000"
        grade.butSqxAddOk.PerformClick()
        ' Start and end records have two fields; grade points have three.
        Assert.Equal({"0,101", "150,101.5,3000", "300,103,4000", "1000,99"}, Lines("A", "竖曲线参数.txt"))

        list = Shown(Of frmSqx)()
        list.lstSqx.SelectedIndex = 2
        list.MenuItem2.PerformClick() ' 修改 a grade point
        Dim edit = Shown(Of frmSqxEdit)()
        Assert.Equal({"300", "103", "4000"}, {edit.txtSqxLcEdit.Text, edit.txtSqxGcEdit.Text, edit.txtSqxBjEdit.Text})
        edit.txtSqxBjEdit.Text = "5000"
        edit.butSqxEditOk.PerformClick()
        list = Shown(Of frmSqx)()
        list.lstSqx.SelectedIndex = 0
        list.MenuItem2.PerformClick() ' 修改 the start
        Shown(Of frmSqxQdEdit).txtQdgc.Text = "100"
        Shown(Of frmSqxQdEdit).butOk.PerformClick()
        list = Shown(Of frmSqx)()
        list.lstSqx.SelectedIndex = 3
        list.MenuItem2.PerformClick() ' 修改 the end
        Shown(Of frmSqxZdEdit).txtZdgc.Text = "98"
        Shown(Of frmSqxZdEdit).butOk.PerformClick()

        list = Shown(Of frmSqx)()
        list.lstSqx.SelectedIndex = 0
        ' The start can't be deleted.
        Answer(Sub() list.MenuItem3.PerformClick())
        Assert.Equal({"注意:起点不能删除，只能修改！"}, Messages)
        list.lstSqx.SelectedIndex = 1
        ' Index 1 is the inserted 150 point.
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes)
        Assert.Equal({"0,100", "300,103,5000", "1000,98"}, list.lstSqx.Items.Cast(Of String))

        list.MenuItem5.PerformClick() ' 返回
        ' With three rows left, sss is 2.
        Assert.Equal(2, sss)
        ' glc and bg take each row's chainage and elevation; rg takes the radius, with 0 for the
        ' start and end, which have none.
        Assert.Equal({0.0, 300, 1000}, glc)
        Assert.Equal({100.0, 103, 98}, bg)
        Assert.Equal({0.0, 5000, 0}, rg)
    End Sub

    <Fact>
    Public Sub ChainBreakRowsAreAddedEditedInsertedAndDeletedAndKeepTheirLinesAcrossOpens()
        Fresh()
        NewProject("A")
        Dim list = EditData(Of frmDl)("A", Function(d) d.rbutDataDl)
        list.MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmDlAdd)()
        ' A break is two chainages: the value before it and the value after it.
        add.txtDlQdAdd.Text = "1000" : add.txtDlZdAdd.Text = "1020"
        Answer(Sub() add.butDlAddOk.PerformClick(), DialogResult.Yes)
        Assert.Equal("", add.txtDlQdAdd.Text)
        ' "199O" ends with a letter O, so it is not a number.
        add.txtDlQdAdd.Text = "2000" : add.txtDlZdAdd.Text = "199O"
        Answer(Sub() add.butDlAddOk.PerformClick())
        Assert.Equal({"提示:参数应为数字！"}, Messages)
        add.txtDlZdAdd.Text = "1990"
        Answer(Sub() add.butDlAddOk.PerformClick(), DialogResult.No)

        list = Shown(Of frmDl)()
        ' Insert places the new break before the selected 2000 row.
        list.lstDl.SelectedIndex = 1
        list.MenuItem4.PerformClick() ' 插入
        add = Shown(Of frmDlAdd)()
        add.txtDlQdAdd.Text = "1500" : add.txtDlZdAdd.Text = "1510"
        add.butDlAddOk.PerformClick()
        Assert.Equal({"1000,1020", "1500,1510", "2000,1990"}, Lines("A", "断链参数.txt"))

        list = Shown(Of frmDl)()
        list.lstDl.SelectedIndex = 0
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmDlEdit)()
        Assert.Equal({"1000", "1020"}, {edit.txtDlQdEdit.Text, edit.txtDlZdEdit.Text})
        edit.txtDlZdEdit.Text = "1030"
        edit.butDlEditOk.PerformClick()
        list = Shown(Of frmDl)()
        list.lstDl.SelectedIndex = 1
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes) ' 删除
        Assert.Equal({"1000,1030", "2000,1990"}, list.lstDl.Items.Cast(Of String))

        list.MenuItem5.PerformClick() ' 返回
        ' dlc is each row's second value minus its first (1030−1000=30, 1990−2000=−10). For the
        ' second row, dlq and dlz take its typed values less the first row's 30 (2000−30=1970,
        ' 1990−30=1960).
        Assert.Equal({1000.0, 1970}, dlq)
        Assert.Equal({1030.0, 1960}, dlz)
        Assert.Equal({30.0, -10}, dlc)

        ' Opening the project twice must rewrite none of its files and must keep the break rows.
        Dim before = Directory.GetFiles(AppPath & "参数文件/A").Select(Function(p) File.ReadAllText(p)).ToList()
        OpenProject("A")
        OpenProject("A")
        Assert.Equal(before, Directory.GetFiles(AppPath & "参数文件/A").Select(Function(p) File.ReadAllText(p)).ToList())
        Assert.Equal({"1000,1030", "2000,1990"}, EditData(Of frmDl)("A", Function(d) d.rbutDataDl).lstDl.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub StakesUseNoChainBreakInAProjectWithoutOneOrAfterTheOnlyOneIsDeleted()
        Fresh()
        ExampleProject("A")
        WriteLines("A", "断链参数.txt", "50,55")
        ' B has no break; opening it after A must not carry A's break over.
        ExampleProject("B")
        OpenProject("A")
        Assert.StartsWith("1076.000,1057.000,", Stake("100")) ' 100 after the break is 95 on the line
        OpenProject("B")
        ' Without a break, chainage 100 is (1000+100×0.8, 1000+100×0.6).
        Assert.StartsWith("1080.000,1060.000,", Stake("100"))
        OpenProject("A")
        Assert.StartsWith("1076.000,1057.000,", Stake("100"))
        Dim list = EditData(Of frmDl)("A", Function(d) d.rbutDataDl)
        list.lstDl.SelectedIndex = 0
        ' Deleting the only break makes staking ignore breaks again.
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes) ' 删除
        list.MenuItem5.PerformClick() ' 返回
        Assert.StartsWith("1080.000,1060.000,", Stake("100"))
    End Sub

    <Fact>
    Public Sub BatchStakeoutAndStructureCornersPlaceAChainageAfterTwoBreaksAsStakeoutDoes()
        Fresh()
        ExampleProject("A")
        ' The breaks shift chainage by −10 and +30, 20 in all, so 230 lies at 210 along the line:
        ' (1000+210×0.8, 1000+210×0.6) = (1168, 1126).
        WriteLines("A", "断链参数.txt", "100,90", "200,230")
        OpenProject("A")
        Assert.StartsWith("1168.000,1126.000,", Stake("230")) ' 230 is 210 on the line
        Main.MenuItem9.PerformClick() ' 工具→批量放样
        Dim batch = Shown(Of frmPlfy)()
        batch.txtPlqd.Text = "230" : batch.txtPlzd.Text = "235" : batch.txtPlBc.Text = "5"
        Answer(Sub() batch.butFyNext.PerformClick())
        Assert.Empty(Messages)
        ' The batch result at 230 must match the single stake-out.
        Assert.Contains("X：1168.000 Y：1126.000", batch.txtFyjg.Text)
        Main.MenuItem10.PerformClick() ' 工具→结构物角点放样
        Dim corners = Shown(Of frmJgwfy)()
        corners.txtJfyLc.Text = "230" : corners.txtJfyKq.Text = "10" : corners.txtJfyKh.Text = "10" : corners.txtJfyZz.Text = "5" : corners.txtJfyZy.Text = "5"
        Answer(Sub() corners.butJfyCalc.PerformClick())
        Assert.Empty(Messages)
        ' The first line of the corner results ends with the first corner's coordinates.
        Assert.EndsWith("X坐标：1179.000  Y坐标：1128.000", corners.txtJfyJg.Text.Split({vbCrLf}, StringSplitOptions.None)(0))
    End Sub
End Class
