''' <summary>
''' Drives the left and right fill-slope editors through the Ui helpers, checking the rows written
''' to the project files and the arrays the program fills when an editor closes with 返回. Each test
''' starts with Fresh and a new project. It then writes 其他参数.txt so that its third line sets the
''' fill tier count, which decides how many boxes SlopeBoxes expects. Rows pass from the list form
''' (frmTfz or frmtfy) to an add or edit form and back. Each time a form reopens, the test fetches
''' it again with Shown.
''' </summary>
Public Class FillTests
    ''' <summary>
    ''' Twelve values for two tiers, in SlopeBoxes order: six for the start section, then six for
    ''' the end section. Row2's start section repeats Row1's end section.
    ''' </summary>
    Private Const Row1 = "0,1,1.5,2,3,1.75,100,1.1,1.5,2.1,3.1,1.75"
    Private Const Row2 = "100,1.1,1.5,2.1,3.1,1.75,200,1.2,1.5,2.2,3.2,1.75"

    <Fact>
    Public Sub LeftFillRowsForTwoTiersAreAddedInsertedEditedAndDeletedAndGetDataReadsThem()
        Fresh()
        NewProject("A")
        ' The third line, 2, is the fill tier count, so each section shows 3×2 boxes.
        WriteLines("A", "其他参数.txt", "未设置", "未设置", "2", "3", "未设置")
        Dim list = EditData(Of frmTfz)("A", Function(d) d.rbutDataTfz)
        list.MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmTfzAdd)()
        Dim boxes = SlopeBoxes(add, "txtTfzAdd", 2)
        Assert.True(boxes.All(Function(b) b.Visible))
        ' gt is the seventh suffix, the first one past the six boxes of two tiers, so it must stay
        ' hidden.
        Assert.False(add.txtTfzAddQgt.Visible Or add.txtTfzAddZgt.Visible)
        Fill(boxes, Row1)
        Answer(Sub() add.butTfzAddOk.PerformClick(), DialogResult.Yes)
        ' Answering Yes keeps the form open for the next row: Row1's end values move into the
        ' start boxes and the end boxes are cleared.
        Assert.Equal("100,1.1,1.5,2.1,3.1,1.75,,,,,,", Texts(boxes)) ' the start section comes from the last end
        ' One non-numeric value refuses the whole row; the next assertion checks that nothing past
        ' Row1 reached the file.
        Fill(boxes, Row2.Replace("3.2", "3.2m"))
        Answer(Sub() add.butTfzAddOk.PerformClick())
        Assert.Equal({"提示:参数应为数字！"}, Messages)
        Assert.Equal({Row1}, Lines("A", "左幅填方参数.txt"))
        Fill(boxes, Row2)
        Answer(Sub() add.butTfzAddOk.PerformClick(), DialogResult.No)

        list = Shown(Of frmTfz)()
        ' Insert puts the new row before the selected one, so selecting index 1 (Row2) places it
        ' between Row1 and Row2.
        list.lstTfz.SelectedIndex = 1
        list.MenuItem4.PerformClick() ' 插入
        add = Shown(Of frmTfzAdd)()
        Fill(SlopeBoxes(add, "txtTfzAdd", 2), "50,1,1,1,1,1,60,1,1,1,1,1")
        add.butTfzAddOk.PerformClick()
        Assert.Equal({Row1, "50,1,1,1,1,1,60,1,1,1,1,1", Row2}, Lines("A", "左幅填方参数.txt"))

        list = Shown(Of frmTfz)()
        list.lstTfz.SelectedIndex = 2
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmTfzEdit)()
        Assert.Equal("修改", edit.Text)
        boxes = SlopeBoxes(edit, "txtTfzAdd", 2)
        Assert.Equal(Row2, Texts(boxes))
        ' Box 11 is the last end-section value, so Row2's trailing 1.75 becomes 2.
        boxes(11).Text = "2"
        edit.butTfzAddOk.PerformClick()
        list = Shown(Of frmTfz)()
        list.lstTfz.SelectedIndex = 1
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes) ' 删除
        ' Deleting index 1 removes the inserted row; Row2 minus its last four characters ("1.75")
        ' plus "2" is the edited row.
        Assert.Equal({Row1, Row2.Substring(0, Row2.Length - 4) & "2"}, list.lstTfz.Items.Cast(Of String))

        list.MenuItem5.PerformClick() ' 返回
        ' Each array holds one value per row plus a trailing 0. For example, tzkq takes each row's
        ' first value (0, 100), tzkz its seventh (100, 200) and tzptz its twelfth (1.75, 2).
        Assert.Equal({0.0, 100, 0}, tzkq)
        Assert.Equal({1.0, 1.1, 0}, tzkoq)
        Assert.Equal({1.5, 1.5, 0}, tzpoq)
        Assert.Equal({2.0, 2.1, 0}, tzgoq)
        Assert.Equal({3.0, 3.1, 0}, tzktq)
        Assert.Equal({1.75, 1.75, 0}, tzptq)
        Assert.Equal({100.0, 200, 0}, tzkz)
        Assert.Equal({3.1, 3.2, 0}, tzktz)
        Assert.Equal({1.75, 2, 0}, tzptz)
    End Sub

    <Fact>
    Public Sub RightFillRowsForThreeTiersAreAddedAndEditedAndAnEmptyBoxIsRefused()
        Fresh()
        NewProject("A")
        ' A tier count of 3 gives 9 boxes per section, 18 in all.
        WriteLines("A", "其他参数.txt", "未设置", "未设置", "3", "3", "未设置")
        Dim list = EditData(Of frmtfy)("A", Function(d) d.rbutDataTfy)
        list.MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmtfyAdd)()
        Dim boxes = SlopeBoxes(add, "txtTfyAdd", 3)
        Assert.True(boxes.All(Function(b) b.Visible))
        Dim row = "0,1,2,3,4,5,6,7,8,100,11,12,13,14,15,16,17,18"
        Fill(boxes, row)
        ' A box holding only a space counts as empty; the row is refused and the file stays empty.
        boxes(8).Text = " "
        Answer(Sub() add.butTfyAddOk.PerformClick())
        Assert.Equal({"注意:参数不能为空！"}, Messages)
        Assert.Empty(Lines("A", "右幅填方参数.txt"))
        boxes(8).Text = "8"
        Answer(Sub() add.butTfyAddOk.PerformClick(), DialogResult.No)

        list = Shown(Of frmtfy)()
        list.lstTfy.SelectedIndex = 0
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmtfyEdit)()
        boxes = SlopeBoxes(edit, "txtTfyAdd", 3)
        Assert.Equal(row, Texts(boxes))
        boxes(0).Text = "10"
        edit.butTfyAddOk.PerformClick()
        ' row.Substring(1) drops the leading "0", so the stored line is the row with 10 as its
        ' first value.
        Assert.Equal({"10" & row.Substring(1)}, Lines("A", "右幅填方参数.txt"))
        Shown(Of frmtfy).MenuItem7.PerformClick() ' 返回
        ' By row position: tykq is value 1, tygtq value 7, typsq value 9, tykz value 10 (the 100)
        ' and typsz value 18, each followed by 0.
        Assert.Equal({10.0, 0}, tykq)
        Assert.Equal({6.0, 0}, tygtq)
        Assert.Equal({8.0, 0}, typsq)
        Assert.Equal({100.0, 0}, tykz)
        Assert.Equal({18.0, 0}, typsz)
    End Sub
End Class
