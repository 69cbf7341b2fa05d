' Defines a Windows Forms dialog made of text boxes, each paired with a label, arranged in two
' parallel groups, one with Q-prefixed names and one with Z-prefixed names, plus OK and Cancel
' buttons. Construction runs the base Form constructor and then InitializeComponent. Disposal
' releases the components container only when disposing explicitly, then always hands off to the
' base Form.
Partial Public Class frmTfzAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each text box is declared beside a label with the same suffix; WithEvents lets handler
    ''' methods bind to their events through Handles clauses.
    ''' </summary>
    Friend WithEvents txtTfzAddQgo As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQgo As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQgt As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQgt As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddqpt As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQpt As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQkt As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQkt As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQgs As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQgs As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQps As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQps As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQks As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQks As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQgf As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQgf As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQpf As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQpf As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQkf As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQkf As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQpv As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQpv As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQkv As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddQkv As System.Windows.Forms.Label
    ''' <summary>
    ''' The Z group repeats the Q group's suffixes one for one (go, gt, pt, kt, gs, ps, ks, gf, pf,
    ''' kf, pv, kv), so a field added to or renamed in one group has a matching field in the other
    ''' to keep in step.
    ''' </summary>
    Friend WithEvents txtTfzAddZgo As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZgo As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZgt As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZgt As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZpt As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZpt As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZkt As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZkt As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZgs As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZgs As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZps As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZps As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZks As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZks As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZgf As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZgf As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZpf As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZpf As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZkf As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZkf As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZpv As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZpv As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZkv As System.Windows.Forms.TextBox
    Friend WithEvents labTfzAddZkv As System.Windows.Forms.Label

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' MyBase.New runs first so the Form is fully constructed before InitializeComponent works on
    ''' it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    '窗体重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, meaning a call through Dispose()
        ' rather than from the finalizer; the Nothing check covers a form whose container was
        ' never created.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Reached on both the disposing and finalizer paths, so the base Form always releases its
        ' own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to this menu's events.
    ''' </summary>
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' These Q-group fields are labelled by numbered fields (Label1, Label3, Label5) rather than
    ''' the lab prefix used above.
    ''' </summary>
    Friend WithEvents txtTfzAddQd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddQko As System.Windows.Forms.TextBox
    Friend WithEvents txtTfzAddQpo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Being WithEvents, these buttons can have their Click handlers bound by Handles clauses.
    ''' </summary>
    Friend WithEvents butTfzAddOk As System.Windows.Forms.Button
    Friend WithEvents butTfzAddCancel As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Z-group counterparts of Qd, Qko and Qpo, again labelled by numbered Label fields.
    ''' </summary>
    Friend WithEvents txtTfzAddZd As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZko As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtTfzAddZpo As System.Windows.Forms.TextBox

#End Region

End Class
