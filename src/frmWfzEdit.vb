' Declares the designer-managed half of a partial Windows Forms form: fields for many paired text
' boxes and labels, two buttons and a menu, plus the constructor and the Dispose override. The
' constructor builds the controls through InitializeComponent, so every control field here is
' Nothing until that call returns and must not be used earlier. Field names fall into two parallel
' sets, one with Z and one with Q after the common prefix. Most text boxes share a suffix with a
' label, while a few use numbered labels instead. Dispose releases the component container before
' handing off to the base form's own cleanup.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWfzEdit
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' DebuggerNonUserCode marks the constructor as non-user code, so with Just My Code enabled the
    ''' debugger steps over it instead of into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' This has to be the first statement: the base Form constructor must finish before
        ' InitializeComponent creates controls and attaches them to this form.
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    '窗体重写 dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call. During finalization other managed
        ' objects may already be finalized, so the container is touched only on this path.
        If disposing Then
            ' components stays Nothing when no component needing a container was created, so this
            ' check avoids a NullReferenceException on that path.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether or not disposing is True, so the base form's own cleanup is never skipped,
        ' whichever path called in.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Private and without WithEvents, so no Handles clause can bind to this menu's events, and
    ''' code outside this class cannot reach it.
    ''' </summary>
    Private mainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Friend makes these controls visible to other code in the same assembly. WithEvents attaches
    ''' any method whose Handles clause names the field, and assigning a different control to the
    ''' field moves those handlers over to the new object.
    ''' </summary>
    Friend WithEvents labWfzEditZpz As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order has no effect on where a control appears or on its tab order. That is why
    ''' Z and Q text boxes can be interleaved here, away from their labels.
    ''' </summary>
    Friend WithEvents txtWfzEditZkz As System.Windows.Forms.TextBox
    Friend WithEvents txtWfzEditQkn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZkz As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfzEditQpn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgn As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZpn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfzEditZpz As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZpn As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZkn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZkn As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgh As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgh As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZph As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZph As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZkh As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZge As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZge As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZpe As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZpe As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZke As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZke As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgx As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZpx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZpx As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZkx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZkx As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgv As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgv As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQpz As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQpz As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQkz As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQkz As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQgn As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQgn As System.Windows.Forms.Label
    Friend WithEvents labWfzEditQpn As System.Windows.Forms.Label
    Friend WithEvents labWfzEditQkn As System.Windows.Forms.Label
    Friend WithEvents labWfzEditQgh As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQph As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQph As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQkh As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQge As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQge As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQpe As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQpe As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQke As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQke As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQgx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQgx As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQpx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQpx As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQkx As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQkx As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQgv As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQgv As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZpv As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZpv As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZkv As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZkv As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgf As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgf As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZpf As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZpf As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZkf As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZkf As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgs As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgs As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZps As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZps As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZks As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZks As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgt As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgt As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZpt As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZpt As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZkt As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZkt As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZgo As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditZgo As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQpv As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQpv As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQkv As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQkv As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQgf As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQgf As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQpf As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQpf As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQkf As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQkf As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQgs As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQgs As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQps As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQps As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQks As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQks As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQgt As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQgt As System.Windows.Forms.Label
    ''' <summary>
    ''' The lower-case q does not make a distinct name, because Visual Basic identifiers are
    ''' case-insensitive. Code may spell this field txtWfzEditQpt, and no other member with that
    ''' spelling can be added to the class.
    ''' </summary>
    Friend WithEvents txtWfzEditqpt As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQpt As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQkt As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQkt As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQgo As System.Windows.Forms.TextBox
    Friend WithEvents labWfzEditQgo As System.Windows.Forms.Label
    Friend WithEvents butWfzEditCancel As System.Windows.Forms.Button
    Friend WithEvents butWfzEditOk As System.Windows.Forms.Button
    Friend WithEvents txtWfzEditZpo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Numbered labels keep generic names, so unlike the suffix-named labels nothing in the name
    ''' ties them to a text box. Check which box each one sits beside before renaming or reusing it.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditZko As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Z set ends with this single-letter-suffix field, and the Q set ends the same way with
    ''' txtWfzEditQd. Keep the two sets parallel when adding a field to either.
    ''' </summary>
    Friend WithEvents txtWfzEditZd As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQpo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQko As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtWfzEditQd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the text box for labWfzEditQgh, declared far from its label. Moving the declaration
    ''' changes nothing at run time.
    ''' </summary>
    Friend WithEvents txtWfzEditQgh As System.Windows.Forms.TextBox
#End Region

End Class
