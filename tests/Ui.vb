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

    ''' <summary>Shows the main window and points the program's data folder at a new empty folder.</summary>
    Friend Sub Fresh()
        Main.Show()
        AppPath = Path.Combine(Path.GetTempPath(), "survey-tests", Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(AppPath)
    End Sub

    ''' <summary>The newest open form of type T.</summary>
    Friend Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Runs act; each message box it opens is answered with reply, its caption and text kept in Messages.</summary>
    Friend Sub Answer(act As Action, Optional reply As DialogResult = DialogResult.OK)
        Messages.Clear()
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal).ToList()
                    Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Messages.Add(f.Text & ":" & If(text Is Nothing, "", text.GetValue(f)))
                    f.DialogResult = reply
                Next
            End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
    End Sub
End Module
