<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDlAdd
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDlQdAdd = New System.Windows.Forms.TextBox
        Me.txtDlZdAdd = New System.Windows.Forms.TextBox
        Me.butDlAddOk = New System.Windows.Forms.Button
        Me.butDlAddCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(29, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "来向里程"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(29, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.Text = "去向里程"
        '
        'txtDlQdAdd
        '
        Me.txtDlQdAdd.Location = New System.Drawing.Point(95, 9)
        Me.txtDlQdAdd.Name = "txtDlQdAdd"
        Me.txtDlQdAdd.Size = New System.Drawing.Size(116, 21)
        Me.txtDlQdAdd.TabIndex = 2
        '
        'txtDlZdAdd
        '
        Me.txtDlZdAdd.Location = New System.Drawing.Point(95, 33)
        Me.txtDlZdAdd.Name = "txtDlZdAdd"
        Me.txtDlZdAdd.Size = New System.Drawing.Size(116, 21)
        Me.txtDlZdAdd.TabIndex = 3
        '
        'butDlAddOk
        '
        Me.butDlAddOk.Location = New System.Drawing.Point(42, 60)
        Me.butDlAddOk.Name = "butDlAddOk"
        Me.butDlAddOk.Size = New System.Drawing.Size(72, 20)
        Me.butDlAddOk.TabIndex = 4
        Me.butDlAddOk.Text = "确　定"
        '
        'butDlAddCancel
        '
        Me.butDlAddCancel.Location = New System.Drawing.Point(127, 60)
        Me.butDlAddCancel.Name = "butDlAddCancel"
        Me.butDlAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butDlAddCancel.TabIndex = 5
        Me.butDlAddCancel.Text = "取　消"
        '
        'frmDlAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butDlAddCancel)
        Me.Controls.Add(Me.butDlAddOk)
        Me.Controls.Add(Me.txtDlZdAdd)
        Me.Controls.Add(Me.txtDlQdAdd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmDlAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDlQdAdd As System.Windows.Forms.TextBox
    Friend WithEvents txtDlZdAdd As System.Windows.Forms.TextBox
    Friend WithEvents butDlAddOk As System.Windows.Forms.Button
    Friend WithEvents butDlAddCancel As System.Windows.Forms.Button
End Class
