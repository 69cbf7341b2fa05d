<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCgSelect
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
        Me.butCgLxCancel = New System.Windows.Forms.Button
        Me.butCgLxOK = New System.Windows.Forms.Button
        Me.rbutPwx = New System.Windows.Forms.RadioButton
        Me.rbutXx = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'butCgLxCancel
        '
        Me.butCgLxCancel.Location = New System.Drawing.Point(128, 49)
        Me.butCgLxCancel.Name = "butCgLxCancel"
        Me.butCgLxCancel.Size = New System.Drawing.Size(72, 20)
        Me.butCgLxCancel.TabIndex = 13
        Me.butCgLxCancel.Text = "取 消"
        '
        'butCgLxOK
        '
        Me.butCgLxOK.Location = New System.Drawing.Point(40, 49)
        Me.butCgLxOK.Name = "butCgLxOK"
        Me.butCgLxOK.Size = New System.Drawing.Size(72, 20)
        Me.butCgLxOK.TabIndex = 12
        Me.butCgLxOK.Text = "确 定"
        '
        'rbutPwx
        '
        Me.rbutPwx.Location = New System.Drawing.Point(116, 13)
        Me.rbutPwx.Name = "rbutPwx"
        Me.rbutPwx.Size = New System.Drawing.Size(94, 20)
        Me.rbutPwx.TabIndex = 11
        Me.rbutPwx.TabStop = False
        Me.rbutPwx.Text = "三次抛物线"
        '
        'rbutXx
        '
        Me.rbutXx.Checked = True
        Me.rbutXx.Location = New System.Drawing.Point(31, 13)
        Me.rbutXx.Name = "rbutXx"
        Me.rbutXx.Size = New System.Drawing.Size(79, 20)
        Me.rbutXx.TabIndex = 10
        Me.rbutXx.Text = "线性超高"
        '
        'frmCgSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butCgLxCancel)
        Me.Controls.Add(Me.butCgLxOK)
        Me.Controls.Add(Me.rbutPwx)
        Me.Controls.Add(Me.rbutXx)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmCgSelect"
        Me.Text = "超高方式选择"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butCgLxCancel As System.Windows.Forms.Button
    Friend WithEvents butCgLxOK As System.Windows.Forms.Button
    Friend WithEvents rbutPwx As System.Windows.Forms.RadioButton
    Friend WithEvents rbutXx As System.Windows.Forms.RadioButton

End Class
