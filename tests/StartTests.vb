''' <summary>
''' Starts the program through frmMain.Main, which runs the message loop and returns only after
''' exit. A timer fires once the loop is running, records the captions of the main menu items and
''' tab pages, and then exits through 项目→退出.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ProgramStartsWithItsMenusAndTabs()
        Dim seen As String = ""
        Dim window = Main
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                ' Stopping the timer first makes it fire only once.
                t.Stop()
                seen = String.Join(" ", Main.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text)) & "|" &
                       String.Join(" ", Main.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
                Main.MenuItem4.PerformClick() ' 项目→退出
            End Sub
        t.Start()
        frmMain.Main()
        Assert.Equal("项目 工具|测站 放样 反算 关于", seen)
        ' Exiting disposes the default main window captured before the start.
        Assert.True(window.IsDisposed)
    End Sub
End Class
