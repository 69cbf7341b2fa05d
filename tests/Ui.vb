' Helpers that drive the program's forms as a user does.
Friend Module Ui
    ''' <summary>Caption and text of each message box that Answer closed, in order.</summary>
    Friend Messages As New List(Of String)

    ''' <summary>The main window: the default instance that the program's own code uses.</summary>
    Friend ReadOnly Property Main As frmMain
        Get
            Return 轻松工程测量系统掌上版.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>As at a new start: a new main window alone, the data folder a new empty one.</summary>
    Friend Sub Fresh()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Main.Show()
        AppPath = Path.Combine(Path.GetTempPath(), "survey-tests", Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(AppPath)
    End Sub

    ''' <summary>The newest open form of type T.</summary>
    Friend Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Runs act; the n-th message box it opens is answered with replies(n) (OK past their end), its caption and text kept in Messages.</summary>
    Friend Sub Answer(act As Action, ParamArray replies() As DialogResult)
        Messages.Clear()
        Dim seen As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal AndAlso seen.Add(o)).ToList()
                    Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    f.DialogResult = If(Messages.Count < replies.Length, replies(Messages.Count), DialogResult.OK)
                    Messages.Add(f.Text & ":" & If(text Is Nothing, "", text.GetValue(f)))
                Next
            End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Path of a project's file under the data folder.</summary>
    Friend Function ProjectFile(project As String, name As String) As String
        Return AppPath & "参数文件/" & project & "/" & name
    End Function

    ''' <summary>The lines of a project's file as the program's readers split them (on CRLF, the empty piece after the last one dropped).</summary>
    Friend Function Lines(project As String, name As String) As String()
        Dim parts = File.ReadAllText(ProjectFile(project, name), Text.Encoding.Default).Split({vbCrLf}, StringSplitOptions.None)
        Return parts.Take(parts.Length - 1).ToArray()
    End Function

    ''' <summary>项目→新建项目 with the given name.</summary>
    Friend Sub NewProject(name As String)
        Main.MenuItem12.PerformClick()
        Dim f = Shown(Of frmNew)()
        f.txtNewProjectName.Text = name
        Answer(Sub() f.butNewProjectOK.PerformClick())
    End Sub

    ''' <summary>项目→打开项目 on the given project.</summary>
    Friend Sub OpenProject(name As String)
        Main.MenuItem2.PerformClick()
        Dim f = Shown(Of frmProject)()
        f.lstProject.SelectedItem = name
        Answer(Sub() f.butProjectOk.PerformClick())
    End Sub

    ''' <summary>项目→编辑项目 on the given project, then 下一步 with the radio button that choose picks; returns the editor that opens.</summary>
    Friend Function EditData(Of T As Form)(name As String, choose As Func(Of frmDataSelect, RadioButton), ParamArray replies() As DialogResult) As T
        Main.MenuItem13.PerformClick()
        Dim f = Shown(Of frmEdit)()
        f.lstProject.SelectedItem = name
        f.butOk.PerformClick()
        Dim data = Shown(Of frmDataSelect)()
        choose(data).Checked = True
        Answer(Sub() data.butDataNext.PerformClick(), replies)
        data.Dispose()
        Return Shown(Of T)()
    End Function

    ''' <summary>Writes a project's file, one CRLF-ended line a record.</summary>
    Friend Sub WriteLines(project As String, name As String, ParamArray records() As String)
        File.WriteAllText(ProjectFile(project, name), String.Concat(records.Select(Function(r) r & vbCrLf)), Text.Encoding.Default)
    End Sub

    ''' <summary>A project, made with 新建项目, whose alignment is the one intersection of the worked example: start 0 at (1000,1000), JD1 at (1400,1300), end at (1700,1900).</summary>
    Friend Sub ExampleProject(name As String)
        NewProject(name)
        WriteLines(name, "其他参数.txt", "交点法", "线性", "1", "1", "未设置")
        WriteLines(name, "平曲线参数.txt", "0,1000,1000", "JD1,1400,1300,50,50,300", "1700,1900")
    End Sub

    ''' <summary>放样 tab: stakes out chainage lc; returns "X,Y,切线方位角".</summary>
    Friend Function Stake(lc As String, Optional kind As String = "中桩", Optional offset As String = "") As String
        Main.TabControl1.SelectedTab = Main.TabPage2
        Main.txtFyLc.Text = lc : Main.cboxFy.Text = kind : Main.txtFyPj.Text = offset
        Answer(Sub() Main.butFyCalc.PerformClick())
        Return Main.txtFyX.Text & "," & Main.txtFyY.Text & "," & Main.txtFyQxfwj.Text
    End Function

    Private ReadOnly SlopeSuffixes As String() = {"d", "ko", "po", "go", "kt", "pt", "gt", "ks", "ps", "gs", "kf", "pf", "gf", "kv", "pv", "gv", "kx", "px", "gx", "ke", "pe", "ge", "kh", "ph", "gh", "kn", "pn", "gn", "kz", "pz"}

    ''' <summary>The boxes of a slope form for n tiers in line order: prefix & "Q…" for the start section, then prefix & "Z…".</summary>
    Friend Function SlopeBoxes(f As Form, prefix As String, n As Integer) As TextBox()
        Return {"Q", "Z"}.SelectMany(Function(s) SlopeSuffixes.Take(3 * n).Select(Function(x) CType(f.Controls.Find(prefix & s & x, True).Single(), TextBox))).ToArray()
    End Function

    ''' <summary>Types the comma-separated values into the boxes, in order.</summary>
    Friend Sub Fill(boxes As TextBox(), values As String)
        Dim v = values.Split(","c)
        For i = 0 To boxes.Length - 1
            boxes(i).Text = v(i)
        Next
    End Sub

    ''' <summary>The texts of the boxes, comma-joined.</summary>
    Friend Function Texts(boxes As TextBox()) As String
        Return String.Join(",", boxes.Select(Function(b) b.Text))
    End Function
End Module
