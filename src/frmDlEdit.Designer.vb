<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDlEdit
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Private mainMenu1 As System.Windows.Forms.MainMenu

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.butDlEditCancel = New System.Windows.Forms.Button
        Me.butDlEditOk = New System.Windows.Forms.Button
        Me.txtDlZdEdit = New System.Windows.Forms.TextBox
        Me.txtDlQdEdit = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'butDlEditCancel
        '
        Me.butDlEditCancel.Location = New System.Drawing.Point(127, 63)
        Me.butDlEditCancel.Name = "butDlEditCancel"
        Me.butDlEditCancel.Size = New System.Drawing.Size(72, 20)
        Me.butDlEditCancel.TabIndex = 11
        Me.butDlEditCancel.Text = "取　消"
        '
        'butDlEditOk
        '
        Me.butDlEditOk.Location = New System.Drawing.Point(42, 63)
        Me.butDlEditOk.Name = "butDlEditOk"
        Me.butDlEditOk.Size = New System.Drawing.Size(72, 20)
        Me.butDlEditOk.TabIndex = 10
        Me.butDlEditOk.Text = "确　定"
        '
        'txtDlZdEdit
        '
        Me.txtDlZdEdit.Location = New System.Drawing.Point(95, 36)
        Me.txtDlZdEdit.Name = "txtDlZdEdit"
        Me.txtDlZdEdit.Size = New System.Drawing.Size(116, 21)
        Me.txtDlZdEdit.TabIndex = 9
        '
        'txtDlQdEdit
        '
        Me.txtDlQdEdit.Location = New System.Drawing.Point(95, 12)
        Me.txtDlQdEdit.Name = "txtDlQdEdit"
        Me.txtDlQdEdit.Size = New System.Drawing.Size(116, 21)
        Me.txtDlQdEdit.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(29, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.Text = "去向里程"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(29, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "来向里程"
        '
        'frmDlEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butDlEditCancel)
        Me.Controls.Add(Me.butDlEditOk)
        Me.Controls.Add(Me.txtDlZdEdit)
        Me.Controls.Add(Me.txtDlQdEdit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmDlEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butDlEditCancel As System.Windows.Forms.Button
    Friend WithEvents butDlEditOk As System.Windows.Forms.Button
    Friend WithEvents txtDlZdEdit As System.Windows.Forms.TextBox
    Friend WithEvents txtDlQdEdit As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
