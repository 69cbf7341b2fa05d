<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNew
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNewProjectName = New System.Windows.Forms.TextBox
        Me.butNewProjectOK = New System.Windows.Forms.Button
        Me.butNewProjectCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(22, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "项目名称"
        '
        'txtNewProjectName
        '
        Me.txtNewProjectName.Location = New System.Drawing.Point(88, 11)
        Me.txtNewProjectName.Name = "txtNewProjectName"
        Me.txtNewProjectName.Size = New System.Drawing.Size(130, 21)
        Me.txtNewProjectName.TabIndex = 1
        '
        'butNewProjectOK
        '
        Me.butNewProjectOK.Location = New System.Drawing.Point(35, 52)
        Me.butNewProjectOK.Name = "butNewProjectOK"
        Me.butNewProjectOK.Size = New System.Drawing.Size(72, 20)
        Me.butNewProjectOK.TabIndex = 2
        Me.butNewProjectOK.Text = "确  定"
        '
        'butNewProjectCancel
        '
        Me.butNewProjectCancel.Location = New System.Drawing.Point(133, 52)
        Me.butNewProjectCancel.Name = "butNewProjectCancel"
        Me.butNewProjectCancel.Size = New System.Drawing.Size(72, 20)
        Me.butNewProjectCancel.TabIndex = 3
        Me.butNewProjectCancel.Text = "取  消"
        '
        'frmNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butNewProjectCancel)
        Me.Controls.Add(Me.butNewProjectOK)
        Me.Controls.Add(Me.txtNewProjectName)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmNew"
        Me.Text = "新建项目"
        Me.ResumeLayout(False)

    End Sub
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNewProjectName As System.Windows.Forms.TextBox
    Friend WithEvents butNewProjectOK As System.Windows.Forms.Button
    Friend WithEvents butNewProjectCancel As System.Windows.Forms.Button
End Class
