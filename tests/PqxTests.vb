''' <summary>
''' Tests the two horizontal-alignment editors that frmPqxSelect leads to: the intersection-point
''' list (rbutJd) and the element list (rbutJm). The first test builds a start, intersections and an
''' end. It edits, inserts and deletes them, checks the CRLF records of 平曲线参数.txt, then reopens the
''' project and stakes out chainages. The second test reads the computed elements of the example
''' project, types them into the element editor and checks that the new project stakes out
''' identically.
''' </summary>
Public Class PqxTests
    <Fact>
    Public Sub IntersectionRowsAreAddedEditedInsertedAndDeletedAndStakeOut()
        Fresh()
        NewProject("A")
        Dim choice = EditData(Of frmPqxSelect)("A", Function(d) d.rbutDataPqx)
        choice.rbutJd.Checked = True
        choice.butPqxLxOK.PerformClick()
        Dim list = Shown(Of frmJdPqx)()
        ' With no rows yet, both MenuItem7 (添加→终点) and MenuItem8 start disabled.
        Assert.False(list.MenuItem8.Enabled Or list.MenuItem7.Enabled)
        list.MenuItem6.PerformClick() ' 添加→起点
        Dim start = Shown(Of frmJdQdAdd)()
        start.txtJdQdLc.Text = "0" : start.txtJdQdX.Text = "1000" : start.txtJdQdY.Text = "1000"
        ' Yes after saving the start goes straight on to the intersection form.
        Answer(Sub() start.butJdQdOK.PerformClick(), DialogResult.Yes)
        Dim jd = Shown(Of frmNewJD)()
        jd.txtJdAddJdh.Text = "JD1" : jd.txtJdAddX.Text = "1400" : jd.txtJdAddY.Text = "1300"
        jd.txtJdAddHqO.Text = "50" : jd.txtJdAddHqT.Text = "50" : jd.txtJdAddBj.Text = "250"
        Answer(Sub() jd.butJdAddOK.PerformClick(), DialogResult.Yes)
        ' Yes saves JD1 and clears the form for the next intersection.
        Assert.Equal("", jd.txtJdAddJdh.Text)
        jd.txtJdAddJdh.Text = "JD9" : jd.txtJdAddX.Text = "1500" : jd.txtJdAddY.Text = "1500"
        jd.txtJdAddHqO.Text = "40" : jd.txtJdAddHqT.Text = "40" : jd.txtJdAddBj.Text = "200"
        ' The first No stops adding intersections; the second declines the offer to add the end
        ' now.
        Answer(Sub() jd.butJdAddOK.PerformClick(), DialogResult.No, DialogResult.No)
        Assert.Equal("提示:还未添加终点，是否现在添加？", Messages.Last())
        list = Shown(Of frmJdPqx)()
        ' Once a start exists, 添加→起点 is disabled.
        Assert.False(list.MenuItem6.Enabled)
        Answer(Sub() list.MenuItem5.PerformClick()) ' 返回 without an end
        ' 返回 is refused while there is no end.
        Assert.Equal({"注意:还没有输入终点参数！"}, Messages)
        list.MenuItem7.PerformClick() ' 添加→终点
        Dim finish = Shown(Of frmJdZdAdd)()
        finish.txtJdZdX.Text = "1700" : finish.txtJdZdY.Text = "1950"
        finish.butJdZdOK.PerformClick()
        list = Shown(Of frmJdPqx)()
        Assert.False(list.MenuItem7.Enabled Or list.MenuItem8.Enabled)

        ' Rows are start, JD1, JD9, end, so index 3 is the end.
        list.lstJdpqx.SelectedIndex = 3
        list.MenuItem2.PerformClick() ' 修改 the end
        Shown(Of frmJdZdEdit).txtEditJdZdY.Text = "1900"
        Shown(Of frmJdZdEdit).butEditJdZdOK.PerformClick()
        list = Shown(Of frmJdPqx)()
        list.lstJdpqx.SelectedIndex = 1
        list.MenuItem2.PerformClick() ' 修改 an intersection
        Dim edit = Shown(Of frmJdEdit)()
        Assert.Equal("JD1,1400,1300,50,50,250", String.Join(",", {edit.txtJdEditJdh.Text, edit.txtJdEditX.Text, edit.txtJdEditY.Text, edit.txtJdEditHqO.Text, edit.txtJdEditHqT.Text, edit.txtJdEditBj.Text}))
        edit.txtJdEditX.Text = "1,400" ' numeric, but a comma would split the record
        Answer(Sub() edit.butJdEditOK.PerformClick())
        Assert.Equal({"提示:数据应为数字！"}, Messages)
        edit.txtJdEditX.Text = "1400"
        edit.txtJdEditBj.Text = "300"
        edit.butJdEditOK.PerformClick()
        list = Shown(Of frmJdPqx)()
        ' Editing the start and saving it unchanged must leave its record intact.
        list.lstJdpqx.SelectedIndex = 0
        list.MenuItem2.PerformClick() ' 修改 the start
        Assert.Equal("1000", Shown(Of frmJdQdEdit).txtEditJdQdX.Text)
        Shown(Of frmJdQdEdit).butEditJdQdOK.PerformClick()

        list = Shown(Of frmJdPqx)()
        list.lstJdpqx.SelectedIndex = 1
        ' Insert places JD0 before the selected JD1.
        list.MenuItem4.PerformClick() ' 插入
        jd = Shown(Of frmNewJD)()
        jd.txtJdAddJdh.Text = "JD0" : jd.txtJdAddX.Text = "1200" : jd.txtJdAddY.Text = "1100"
        jd.txtJdAddHqO.Text = "30" : jd.txtJdAddHqT.Text = "30" : jd.txtJdAddBj.Text = "100"
        jd.butJdAddOK.PerformClick()
        ' A start record holds chainage, X and Y; an intersection holds six fields; the end holds
        ' only X and Y.
        Assert.Equal({"0,1000,1000", "JD0,1200,1100,30,30,100", "JD1,1400,1300,50,50,300", "JD9,1500,1500,40,40,200", "1700,1900"}, Lines("A", "平曲线参数.txt"))
        list = Shown(Of frmJdPqx)()
        list.lstJdpqx.SelectedIndex = 4
        Answer(Sub() list.MenuItem3.PerformClick())
        Assert.Equal({"注意:终点不能删除，只能修改！"}, Messages)
        ' Index 3 (JD9) is deleted before index 1 (JD0) so that the first deletion doesn't shift
        ' the second row's index.
        For Each row In {3, 1}
            list.lstJdpqx.SelectedIndex = row
            Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes) ' 删除
        Next
        Assert.Equal({"0,1000,1000", "JD1,1400,1300,50,50,300", "1700,1900"}, list.lstJdpqx.Items.Cast(Of String))
        list.MenuItem5.PerformClick() ' 返回

        ' Reopening loads the saved rows. The first leg runs 400 in X and 300 in Y (length 500),
        ' so chainage 300 on it is (1000+300×0.8, 1000+300×0.6) = (1240, 1180), with bearing
        ' atan(300/400) = 36°52'12".
        OpenProject("A")
        Assert.Equal("1240.000,1180.000,36度52分12秒", Stake("300"))
        ' Staking the last value of jdlc must land on the end point's coordinates.
        Assert.StartsWith("1700.000,1900.000,", Stake(jdlc(jdlc.Length - 1).ToString()))
    End Sub

    <Fact>
    Public Sub ElementsEnteredFromTheIntersectionsStakeOutTheSame()
        Fresh()
        ExampleProject("J")
        OpenProject("J")
        Dim chainages = {"300", "430", "500", "600", "700"}
        Dim expected = chainages.Select(Function(c) Stake(c)).ToList()
        Assert.Equal("1240.000,1180.000,36度52分12秒", expected(0))
        ' For each element i, the row holds slc(i), slc(i+1), sx, sy, sn, sr and sh; format "R"
        ' keeps each double's full value so the retyped text parses back to the same number.
        Dim elements = Enumerable.Range(0, zbiii).Select(Function(i) {slc(i), slc(i + 1), sx(i), sy(i), sn(i), sr(i), sh(i)}.Select(Function(v) v.ToString("R")).ToArray()).ToList()
        Assert.Equal(5, elements.Count)

        NewProject("M")
        Dim choice = EditData(Of frmPqxSelect)("M", Function(d) d.rbutDataPqx)
        choice.rbutJm.Checked = True
        choice.butPqxLxOK.PerformClick()
        Shown(Of frmJmPqx).MenuItem1.PerformClick() ' 添加
        Dim add = Shown(Of frmNewJM)()
        For i = 0 To elements.Count - 1
            Dim v = elements(i)
            If i > 0 Then ' the start of the next element is prefilled from the end of the last
                ' The prefilled values are compared to 3 and 2 decimal places rather than exactly.
                Assert.Equal(Double.Parse(v(0)), Double.Parse(add.txtJmAddQdlc.Text), 3)
                Assert.Equal(Double.Parse(v(2)), Double.Parse(add.txtJmAddX.Text), 2)
                Assert.Equal(Double.Parse(v(3)), Double.Parse(add.txtJmAddY.Text), 2)
            End If
            add.txtJmAddQdlc.Text = v(0) : add.txtJmAddZdlc.Text = v(1) : add.txtJmAddX.Text = v(2) : add.txtJmAddY.Text = v(3)
            add.txtJmAddFwj.Text = v(4) : add.txtJmAddQdr.Text = v(5) : add.txtJmAddZdr.Text = v(6)
            ' Yes continues adding after each element except the last, where No closes the form.
            Answer(Sub() add.butJmAddOK.PerformClick(), If(i < elements.Count - 1, DialogResult.Yes, DialogResult.No))
        Next
        Dim list = Shown(Of frmJmPqx)()
        list.lstJmpqx.SelectedIndex = 1
        ' A dummy element is inserted at index 1 and then deleted, so the stored elements must end
        ' up unchanged.
        list.MenuItem4.PerformClick() ' 插入
        add = Shown(Of frmNewJM)()
        add.txtJmAddQdlc.Text = "1" : add.txtJmAddZdlc.Text = "2" : add.txtJmAddX.Text = "3" : add.txtJmAddY.Text = "4"
        add.txtJmAddFwj.Text = "5" : add.txtJmAddQdr.Text = "6" : add.txtJmAddZdr.Text = "7"
        add.butJmAddOK.PerformClick()
        list = Shown(Of frmJmPqx)()
        Assert.Equal("1,2,3,4,5,6,7", list.lstJmpqx.Items(1))
        list.lstJmpqx.SelectedIndex = 1
        Answer(Sub() list.MenuItem3.PerformClick(), DialogResult.Yes) ' 删除
        list.lstJmpqx.SelectedIndex = 2
        list.MenuItem2.PerformClick() ' 修改
        Dim edit = Shown(Of frmJmEdit)()
        ' The edit form shows the direction value as it was typed in.
        Assert.Equal(elements(2)(4), edit.txtJmEditFwj.Text)
        edit.txtJmEditZdr.Text = "0"
        edit.butJmEditOK.PerformClick()
        ' Record 2 keeps its first six fields, and its last field is now 0; the next steps restore
        ' the typed value.
        Assert.Equal(String.Join(",", elements(2).Take(6)) & ",0", Lines("M", "平曲线参数.txt")(2))
        Shown(Of frmJmPqx).lstJmpqx.SelectedIndex = 2
        Shown(Of frmJmPqx).MenuItem2.PerformClick()
        Shown(Of frmJmEdit).txtJmEditZdr.Text = elements(2)(6)
        Shown(Of frmJmEdit).butJmEditOK.PerformClick()
        Shown(Of frmJmPqx).MenuItem5.PerformClick() ' 返回

        OpenProject("M")
        ' Project M, built from elements, must stake every chainage exactly as project J did from
        ' its intersection.
        Assert.Equal(expected, chainages.Select(Function(c) Stake(c)).ToList())
    End Sub
End Class
