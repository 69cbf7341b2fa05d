' A Windows Forms form whose constructor only calls InitializeComponent, and whose Dispose
' override frees the components container before base disposal.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmtfyAdd
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal (disposing True, not a finalizer)
        ' and skipped when components was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form cleanup runs on both paths, after the container.
        MyBase.Dispose(disposing)
    End Sub

    '注意:  以下过程是 Windows 窗体设计器所必需的。
    'Windows 窗体设计器可以修改它。不要使用代码编辑器修改它。
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的。
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Private mainMenu1 As System.Windows.Forms.MainMenu
#End Region

End Class
