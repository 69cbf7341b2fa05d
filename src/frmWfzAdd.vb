' Declares the controls of a data-entry form: one unused private main menu plus pairs of labels
' and text boxes, all declared WithEvents so that handlers elsewhere in the class can attach with
' Handles clauses. The constructor creates and lays out these controls through
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWfzAdd
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    Private mainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Friend access lets other code in the same assembly read or fill these boxes directly.
    ''' WithEvents means reassigning a field moves any Handles-bound event handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents txtWfzAddQkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddQph As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddQph As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddQgh As System.Windows.Forms.Label
    Friend WithEvents labWfzAddQkn As System.Windows.Forms.Label
    Friend WithEvents labWfzAddQpn As System.Windows.Forms.Label
    Friend WithEvents labWfzAddQgn As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddQgn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddQkz As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddQkz As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddQpz As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddQpz As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZgv As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZgv As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZkx As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZkx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZpx As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZpx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZgx As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZgx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZke As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZke As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZpe As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZpe As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZge As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZge As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZkh As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZph As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZph As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZgh As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZgh As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZkn As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZkn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZpn As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddZpz As System.Windows.Forms.TextBox
    Friend WithEvents txtWfzAddZpn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZgn As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddQpn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfzAddZgn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZkz As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddQkn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfzAddZkz As System.Windows.Forms.TextBox
    Friend WithEvents labWfzAddZpz As System.Windows.Forms.Label
    Friend WithEvents txtWfzAddqgh As System.Windows.Forms.TextBox
    Friend WithEvents txtWfzAddZpzn As System.Windows.Forms.TextBox
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' The base constructor has to run first so the form exists before InitializeComponent adds
    ''' controls to it. Until that call returns, every control field above is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    'Form 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only when disposing is True, that is, on an explicit
        ' Dispose call. On the finalizer path they may already be collected.
        If disposing Then
            ' The container stays Nothing unless the designer registered components in it, so it
            ' is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call must always run, even when disposing is False, because it disposes the
        ' child controls and frees the window handle.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
