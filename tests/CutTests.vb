''' <summary>
''' Checks the left and right cut-slope editors, whose box count grows with the tier count set in
''' 其他参数.txt. Layout compares the Add and Edit forms by the names and unscrolled positions of their
''' visible controls. The other tests fill the boxes, add, insert, edit and delete rows, then
''' compare the arrays filled on return with the fields left in the file.
''' </summary>
Public Class CutTests
    ''' <summary>Name and top (unscrolled) of every shown control of a slope form, its own name part replaced by "X".</summary>
    Private Shared Function Layout(f As Form, own As String) As String()
        ' Subtracting AutoScrollPosition.Y makes tops comparable however far each form is
        ' scrolled, and sorting removes any dependence on control order.
        Return f.Controls.Cast(Of Control).Where(Function(c) c.Visible).Select(Function(c) c.Name.Replace(own, "X").ToLower() & "@" & (c.Top - f.AutoScrollPosition.Y)).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub TheAddFormShowsTheBoxesOfTheEditFormForEveryTierCount()
        Fresh()
        NewProject("A")
        For n = 1 To 10
            ' The fourth line sets the tier count n.
            WriteLines("A", "其他参数.txt", "未设置", "未设置", "1", n.ToString(), "未设置")
            WriteLines("A", "左幅挖方参数.txt", String.Join(",", Enumerable.Range(1, 6 * n)))
            Dim list = EditData(Of frmWfz)("A", Function(d) d.rbutDataWfz)
            list.MenuItem1.PerformClick() ' 添加
            Dim add = Shown(Of frmWfzAdd)()
            Dim boxes = SlopeBoxes(add, "txtWfzAdd", n)
            ' A row of 6n numbers prefills the Add form's start boxes with its last 3n values and
            ' leaves the 3n end boxes empty. For n = 1 the start boxes get 4, 5 and 6.
            Assert.Equal(String.Join(",", Enumerable.Range(3 * n + 1, 3 * n)) & New String(","c, 3 * n), Texts(boxes))
            Dim added = Layout(add, "WfzAdd")
            add.butWfzAddCancel.PerformClick()
            list = Shown(Of frmWfz)()
            list.lstWfz.SelectedIndex = 0
            list.MenuItem2.PerformClick() ' 修改
            Dim edit = Shown(Of frmWfzEdit)()
            Assert.Equal(Layout(edit, "WfzEdit"), added)
            Assert.Equal(12 * n + 2, added.Length) ' every box with its label, and the two buttons
            edit.butWfzEditCancel.PerformClick()
            Shown(Of frmWfz).Dispose()
        Next
    End Sub

    <Fact>
    Public Sub LeftCutRowsForThreeTiersAreAddedInsertedEditedAndDeletedAndGetDataReadsThem()
        Fresh()
        NewProject("A")
        WriteLines("A", "其他参数.txt", "未设置", "未设置", "1", "3", "6")
        Dim row1 = "0,1,2,3,4,5,6,7,8,100,11,12,13,14,15,16,17,18"
        Dim row2 = "100,11,12,13,14,15,16,17,18,200,21,22,23,24,25,26,27,28"
        Dim list = EditData(Of frmWfz)("A", Function(d) d.rbutDataWfz)
        list.MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmWfzAdd)()
        Dim boxes = SlopeBoxes(add, "txtWfzAdd", 3)
        Fill(boxes, row1)
        Answer(Sub() add.butWfzAddOk.PerformClick(), DialogResult.Yes)
        ' Yes keeps the form open, with the end half of the saved row moved into the start boxes.
        Assert.Equal("100,11,12,13,14,15,16,17,18,,,,,,,,,", Texts(boxes))
        Fill(boxes, row2)
        Answer(Sub() add.butWfzAddOk.PerformClick(), DialogResult.No)

        list = Shown(Of frmWfz)()
        list.lstWfz.SelectedIndex = 1
        list.MenuItem6.PerformClick() ' 插入
        add = Shown(Of frmWfzAdd)()
        Fill(SlopeBoxes(add, "txtWfzAdd", 3), "50,1,1,1,1,1,1,1,1,60,1,1,1,1,1,1,1,1")
        add.butWfzAddOk.PerformClick()
        Assert.Equal({row1, "50,1,1,1,1,1,1,1,1,60,1,1,1,1,1,1,1,1", row2}, Lines("A", "左幅挖方参数.txt"))

        list = Shown(Of frmWfz)()
        list.lstWfz.SelectedIndex = 2
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmWfzEdit)()
        boxes = SlopeBoxes(edit, "txtWfzEdit", 3)
        Assert.Equal(row2, Texts(boxes))
        boxes(17).Text = "29"
        edit.butWfzEditOk.PerformClick()
        list = Shown(Of frmWfz)()
        list.lstWfz.SelectedIndex = 1
        Answer(Sub() list.MenuItem5.PerformClick(), DialogResult.Yes) ' 删除
        ' The inserted 50 to 60 row is gone, and the edited row now ends in 29.
        Assert.Equal({row1, row2.Replace(",28", ",29")}, list.lstWfz.Items.Cast(Of String))

        list.MenuItem7.PerformClick() ' 返回
        ' Each array has one value per row plus a trailing 0. wzkq and wzkz take fields 0 and 9,
        ' the start and end chainages, and the others take single fields from the start or end
        ' half.
        Assert.Equal({0.0, 100, 0}, wzkq)
        Assert.Equal({1.0, 11, 0}, wzkoq)
        Assert.Equal({3.0, 13, 0}, wzgoq)
        Assert.Equal({8.0, 18, 0}, wzpsq)
        Assert.Equal({100.0, 200, 0}, wzkz)
        Assert.Equal({16.0, 26, 0}, wzgtz)
        Assert.Equal({18.0, 29, 0}, wzpsz)
    End Sub

    <Fact>
    Public Sub RightCutRowsForTwoTiersAreAddedAndEditedInTheSameLayoutAndAnEmptyBoxIsRefused()
        Fresh()
        NewProject("A")
        WriteLines("A", "其他参数.txt", "未设置", "未设置", "1", "2", "6")
        Dim row = "0,1,2,3,4,5,100,11,12,13,14,15"
        Dim list = EditData(Of frmWfy)("A", Function(d) d.rbutDataWfy)
        list.MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmwfyAdd)()
        Dim added = Layout(add, "WfyAdd")
        Dim boxes = SlopeBoxes(add, "txtWfyAdd", 2)
        Fill(boxes, row)
        boxes(7).Text = ""
        Answer(Sub() add.butWfyAddOk.PerformClick())
        Assert.Equal({"注意:参数不能为空！"}, Messages)
        ' A refused save writes nothing to the file.
        Assert.Empty(Lines("A", "右幅挖方参数.txt"))
        boxes(7).Text = "11"
        Answer(Sub() add.butWfyAddOk.PerformClick(), DialogResult.No)

        list = Shown(Of frmWfy)()
        list.lstWfy.SelectedIndex = 0
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmWfyEdit)()
        Assert.Equal(Layout(edit, "WfyEdit"), added)
        boxes = SlopeBoxes(edit, "txtWfyEdit", 2)
        Assert.Equal(row, Texts(boxes))
        ' A non-numeric value is also refused on edit, with its own message.
        boxes(5).Text = "5a"
        Answer(Sub() edit.butWfyEditOk.PerformClick())
        Assert.Equal({"提示:参数应为数字！"}, Messages)
        boxes(5).Text = "6"
        edit.butWfyEditOk.PerformClick()
        Assert.Equal({row.Replace(",5,", ",6,")}, Lines("A", "右幅挖方参数.txt"))
        Shown(Of frmWfy).MenuItem7.PerformClick() ' 返回
        ' With two tiers the end chainage moves to field 6, and wyptq and wyptz take fields 5 and
        ' 11.
        Assert.Equal({0.0, 0}, wykq)
        Assert.Equal({6.0, 0}, wyptq)
        Assert.Equal({100.0, 0}, wykz)
        Assert.Equal({15.0, 0}, wyptz)
    End Sub
End Class
