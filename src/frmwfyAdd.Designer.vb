<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmwfyAdd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents txtWfyAddZpzn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfyAddqgh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZpz As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZkz As System.Windows.Forms.TextBox
    Friend WithEvents txtWfyAddQkn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZkz As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfyAddQpn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgn As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZpn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfyAddZpz As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZpn As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZkn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZkn As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgh As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZph As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZph As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZkh As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZge As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZge As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZpe As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZpe As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZke As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZke As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgx As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZpx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZpx As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZkx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZkx As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgv As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQpz As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQpz As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQkz As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQkz As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQgn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQgn As System.Windows.Forms.Label
    Friend WithEvents labWfyAddQpn As System.Windows.Forms.Label
    Friend WithEvents labWfyAddQkn As System.Windows.Forms.Label
    Friend WithEvents labWfyAddQgh As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQph As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQph As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQkh As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQge As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQge As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQpe As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQpe As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQke As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQke As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQgx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQgx As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQpx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQpx As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQkx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQkx As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQgv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQgv As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZpv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZpv As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZkv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZkv As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgf As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZpf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZpf As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZkf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZkf As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgs As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgs As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZps As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZps As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZks As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZks As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgt As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZpt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZpt As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZkt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZkt As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZgo As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddZgo As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQpv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQpv As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQkv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQkv As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQgf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQgf As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQpf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQpf As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQkf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQkf As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQgs As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQgs As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQps As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQps As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQks As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQks As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQgt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQgt As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddqpt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQpt As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQkt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQkt As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQgo As System.Windows.Forms.TextBox
    Friend WithEvents labWfyAddQgo As System.Windows.Forms.Label
    Friend WithEvents butWfyAddCancel As System.Windows.Forms.Button
    Friend WithEvents butWfyAddOk As System.Windows.Forms.Button
    Friend WithEvents txtWfyAddZpo As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZko As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddZd As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQpo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQko As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtWfyAddQd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
