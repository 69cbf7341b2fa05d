''' <summary>
''' Covers project management through the 项目 menu: creating a project, refusing bad names, opening,
''' deleting, which editor 下一步 opens, and the tier counts that frmBpcs saves. Each test starts with
''' Fresh, which gives an empty data folder under AppPath. The checks cover the name list in
''' 项目名称.txt, the project folders and their files, and the messages Answer collects.
''' </summary>
Public Class ProjectTests
    ''' <summary>
    ''' The eleven files that a new project folder must hold exactly.
    ''' </summary>
    Private Shared ReadOnly ProjectFiles As String() = {"平曲线参数.txt", "竖曲线参数.txt", "超高参数.txt", "超高宽度参数.txt", "左幅填方参数.txt", "右幅填方参数.txt", "左幅挖方参数.txt", "右幅挖方参数.txt", "断链参数.txt", "其他参数.txt", "导线点参数.txt"}

    <Fact>
    Public Sub NewProjectListsTheNameAndMakesItsFiles()
        Fresh()
        NewProject("A") ' the first project also makes 参数文件
        NewProject("B")
        ' Names are kept one per CRLF line, in creation order.
        Assert.Equal({"A", "B"}, File.ReadAllText(AppPath & "参数文件/项目名称.txt").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries))
        For Each p In {"A", "B"}
            Assert.Equal(ProjectFiles.OrderBy(Function(s) s), Directory.GetFiles(AppPath & "参数文件/" & p).Select(Function(s) Path.GetFileName(s)).OrderBy(Function(s) s))
            ' A new 其他参数.txt holds four 未设置 lines.
            Assert.Equal({"未设置", "未设置", "未设置", "未设置"}, Lines(p, "其他参数.txt"))
        Next
    End Sub

    <Fact>
    Public Sub NewProjectRefusesAnEmptyOrExistingName()
        Fresh()
        Dim tooLong As New String("路"c, 90) ' 270 bytes, too long for a folder name here
        NewProject(tooLong) ' the first project, which also makes 参数文件
        ' A folder that can't be created is reported, and the name is not listed.
        Assert.Equal({"注意:新建项目文件夹出错！请重新输入项目名称！"}, Messages)
        NewProject("A")
        ' frmNew stays open after a refusal, so the name can be retyped in it.
        Shown(Of frmNew)().txtNewProjectName.Text = tooLong
        Answer(Sub() Shown(Of frmNew)().butNewProjectOK.PerformClick())
        Assert.Equal({"注意:新建项目文件夹出错！请重新输入项目名称！"}, Messages)
        NewProject("A")
        Assert.Equal({"注意:项目已经存在！请重新输入项目名称！"}, Messages)
        ' A name of only spaces counts as empty.
        Shown(Of frmNew)().txtNewProjectName.Text = "  "
        Answer(Sub() Shown(Of frmNew)().butNewProjectOK.PerformClick())
        Assert.Equal({"注意:项目名称不能为空！"}, Messages)
        ' After every refusal, only A is listed.
        Assert.Equal({"A"}, File.ReadAllText(AppPath & "参数文件/项目名称.txt").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub OpenProjectListsItsTraversePointsAndEnablesTheCalculations()
        Fresh()
        NewProject("A")
        ' Each traverse point record is name, X, Y and a trailing comma, one per CRLF line.
        File.WriteAllText(ProjectFile("A", "导线点参数.txt"), "D1,1100,1200," & vbCrLf & "导2,1300,1000," & vbCrLf)
        ' The calculations stay disabled until a project is opened.
        Assert.False(Main.butFyCalc.Enabled)
        OpenProject("A")
        Assert.Equal({"提示:打开项目成功！"}, Messages)
        ' Both station lists show the point names in file order.
        Assert.Equal({"D1", "导2"}, Main.comCz.Items.Cast(Of String))
        Assert.Equal({"D1", "导2"}, Main.comHs.Items.Cast(Of String))
        Assert.True(Main.butFyCalc.Enabled And Main.butFsCalc.Enabled)
        Assert.True(Main.MenuItem6.Enabled And Main.MenuItem8.Enabled And Main.MenuItem9.Enabled And Main.MenuItem10.Enabled)
        Assert.Equal("A", openFileName)
    End Sub

    <Fact>
    Public Sub DeleteProjectRemovesItsNameAndFolder()
        Fresh()
        NewProject("A")
        NewProject("B")
        Main.MenuItem11.PerformClick()
        Dim f = Shown(Of frmDel)()
        f.lstProject.SelectedItem = "A"
        ' Answering No to the confirmation keeps the folder.
        Answer(Sub() f.butOk.PerformClick(), DialogResult.No)
        Assert.True(Directory.Exists(AppPath & "参数文件/A"))
        Answer(Sub() f.butOk.PerformClick(), DialogResult.Yes)
        ' Answer clears Messages on each call, so this holds only the confirmation answered Yes.
        Assert.Equal({"注意:确定要删除线路参数？"}, Messages)
        Assert.Equal({"B"}, f.lstProject.Items.Cast(Of String))
        Assert.False(Directory.Exists(AppPath & "参数文件/A"))
        ' The name list is rewritten without A.
        Assert.Equal("B" & vbCrLf, File.ReadAllText(AppPath & "参数文件/项目名称.txt"))
        Directory.Delete(AppPath & "参数文件/B", True) ' its folder already gone
        f.lstProject.SelectedItem = "B"
        Answer(Sub() f.butOk.PerformClick(), DialogResult.Yes)
        ' The name is still removed when its folder no longer exists.
        Assert.Empty(f.lstProject.Items)
    End Sub

    <Fact>
    Public Sub NextOpensTheEditorThatTheRadioButtonNames()
        Fresh()
        NewProject("A")
        ' Shown throws when no form of type T is open, so each call checks that the chosen radio
        ' button opened that editor.
        EditData(Of frmSqx)("A", Function(d) d.rbutDataSqx)
        EditData(Of frmDl)("A", Function(d) d.rbutDataDl)
        EditData(Of frmCgkd)("A", Function(d) d.rbutDataCgkd)
        EditData(Of frmBpcs)("A", Function(d) d.rbutBpcs)
        EditData(Of frmPqxSelect)("A", Function(d) d.rbutDataPqx)
        EditData(Of frmCgSelect)("A", Function(d) d.rbutDataCg)
        ' With the excavation tier count unset, 下一步 only shows a message; Shown still finds the
        ' frmBpcs opened earlier.
        EditData(Of frmBpcs)("A", Function(d) d.rbutDataWfz)
        Assert.Equal({"提示:请先设置挖方台阶数！"}, Messages)
    End Sub

    <Fact>
    Public Sub BpcsSavesTheTierCountsAndHeightThatGetDataReads()
        Fresh()
        NewProject("A")
        Dim f = EditData(Of frmBpcs)("A", Function(d) d.rbutBpcs)
        ' A fill tier count of 6 is outside 0 to 5, so the save is refused and the file keeps its
        ' 未设置 lines.
        f.txtTfbpJs.Text = "6" : f.txtWfbjJs.Text = "3" : f.txtXzgd.Text = "8"
        Answer(Sub() f.butOK.PerformClick())
        Assert.Equal({"注意:填方台阶级数不能大于5且不能小于0！"}, Messages)
        Assert.Equal({"未设置", "未设置", "未设置", "未设置", "未设置"}, Lines("A", "其他参数.txt"))
        f.txtTfbpJs.Text = "2"
        f.butOK.PerformClick()
        Assert.Equal({"未设置", "未设置", "2", "3", "8"}, Lines("A", "其他参数.txt"))
        OpenProject("A")
        Assert.Equal({2, 3}, {tftj, wftj})
        Assert.Equal(8.0, xzgd)
        ' Reopening the editor shows the saved values.
        Assert.Equal({"2", "3", "8"}, {EditData(Of frmBpcs)("A", Function(d) d.rbutBpcs).txtTfbpJs.Text, Shown(Of frmBpcs).txtWfbjJs.Text, Shown(Of frmBpcs).txtXzgd.Text})
        Shown(Of frmBpcs).Dispose()
        ' Without 其他参数.txt, opening the editor must fail with an error message.
        File.Delete(ProjectFile("A", "其他参数.txt"))
        Main.MenuItem13.PerformClick() ' 编辑项目
        Shown(Of frmEdit)().lstProject.SelectedItem = "A"
        Shown(Of frmEdit)().butOk.PerformClick()
        Shown(Of frmDataSelect)().rbutBpcs.Checked = True
        Answer(Sub() Shown(Of frmDataSelect)().butDataNext.PerformClick())
        Assert.Equal({"错误:读取其他参数错误！"}, Messages)
        ' DoEvents processes pending messages so that the frmBpcs closed after the error is gone
        ' from OpenForms.
        Application.DoEvents()
        Assert.Empty(Application.OpenForms.OfType(Of frmBpcs))
    End Sub
End Class
