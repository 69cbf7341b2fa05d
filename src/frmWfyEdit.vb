' Holds the designer-maintained half of a partial Windows Forms class that declares an editing
' dialog's controls and manages their lifetime. The constructor runs the base Form setup and then
' InitializeComponent, which must run before any of the declared control fields is used, because
' until they are assigned each of them is Nothing. Dispose releases the designer's component
' container and then hands off to the base form. Most fields come in text box and label pairs with
' matching name tails, in a Z run and a Q run, plus an OK button and a Cancel button.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWfyEdit
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' Marked DebuggerNonUserCode so that, with Just My Code on, the debugger steps over this
    ''' constructor rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form constructor runs first, so the form's own state exists before
        ' InitializeComponent adds controls to it and sets their properties.
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

    '窗体重写 dispose 以清除组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is True, the call comes from explicit disposal and managed objects may be
        ' released. When it is False, the call comes from finalization, so the container is left
        ' alone because it may already have been finalized.
        If disposing Then
            ' The components field is Nothing when no container was ever created for this form, so
            ' the check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs for both values of disposing, so the underlying form and the child
        ' controls in its Controls collection are still released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    '窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the controls below, this field is Private and not WithEvents, so no Handles clause
    ''' elsewhere in the class can bind to its events.
    ''' </summary>
    Private mainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Friend WithEvents lets other code in the same assembly reach these controls and lets Handles
    ''' clauses in the other part of this partial class bind to their events. Assigning a new
    ''' control to such a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents txtWfyEditQgh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZpz As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZkz As System.Windows.Forms.TextBox
    Friend WithEvents txtWfyEditQkn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZkz As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfyEditQpn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgn As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZpn As System.Windows.Forms.TextBox
    Friend WithEvents txtWfyEditZpz As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZpn As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZkn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZkn As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgh As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZph As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZph As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZkh As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZge As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZge As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZpe As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZpe As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZke As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZke As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgx As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZpx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZpx As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZkx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZkx As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgv As System.Windows.Forms.Label
    ''' <summary>
    ''' From here the Q run mostly repeats the Z run's name tails, one to one. A change made to a
    ''' control in one run may therefore have a counterpart to check in the other.
    ''' </summary>
    Friend WithEvents txtWfyEditQpz As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQpz As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQkz As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQkz As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQgn As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQgn As System.Windows.Forms.Label
    Friend WithEvents labWfyEditQpn As System.Windows.Forms.Label
    Friend WithEvents labWfyEditQkn As System.Windows.Forms.Label
    ''' <summary>
    ''' This label pairs with the text box declared first in the list. Fields may be declared in any
    ''' order, because layout and tab order come from property settings and not from declaration
    ''' order.
    ''' </summary>
    Friend WithEvents labWfyEditQgh As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQph As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQph As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQkh As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQkh As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQge As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQge As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQpe As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQpe As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQke As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQke As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQgx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQgx As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQpx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQpx As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQkx As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQkx As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQgv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQgv As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZpv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZpv As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZkv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZkv As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgf As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZpf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZpf As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZkf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZkf As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgs As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgs As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZps As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZps As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZks As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZks As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgt As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZpt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZpt As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZkt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZkt As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZgo As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditZgo As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQpv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQpv As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQkv As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQkv As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQgf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQgf As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQpf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQpf As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQkf As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQkf As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQgs As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQgs As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQps As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQps As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQks As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQks As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQgt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQgt As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive, so this lower-case spelling and a spelling
    ''' with Qpt name the same field anywhere in the class.
    ''' </summary>
    Friend WithEvents txtWfyEditqpt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQpt As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQkt As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQkt As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQgo As System.Windows.Forms.TextBox
    Friend WithEvents labWfyEditQgo As System.Windows.Forms.Label
    ''' <summary>
    ''' Neither button does anything in this part of the class. Any click handling or dialog result
    ''' has to be attached through their WithEvents fields or through property settings.
    ''' </summary>
    Friend WithEvents butWfyEditCancel As System.Windows.Forms.Button
    Friend WithEvents butWfyEditOk As System.Windows.Forms.Button
    Friend WithEvents txtWfyEditZpo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The generic Label names hold labels for the Zpo, Zko and Zd text boxes and, further down,
    ''' for Qpo, Qko and Qd. Code that searches for labels by the labWfyEdit prefix will not find
    ''' these six.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZko As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditZd As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQpo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtWfyEditQko As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' These declarations sit inside the designer-generated region, so the designer may rewrite
    ''' them. A field added here by hand can be lost when the form is next saved in the designer.
    ''' </summary>
    Friend WithEvents txtWfyEditQd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
