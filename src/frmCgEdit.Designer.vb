<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCgEdit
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
        Me.butCgEditCancel = New System.Windows.Forms.Button
        Me.butCgEditOk = New System.Windows.Forms.Button
        Me.txtCgEditZdy = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCgEditZdz = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCgEditQdy = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCgEditQdz = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCgEditZd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCgEditQd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'butCgEditCancel
        '
        Me.butCgEditCancel.Location = New System.Drawing.Point(128, 138)
        Me.butCgEditCancel.Name = "butCgEditCancel"
        Me.butCgEditCancel.Size = New System.Drawing.Size(72, 20)
        Me.butCgEditCancel.TabIndex = 38
        Me.butCgEditCancel.Text = "取 消"
        '
        'butCgEditOk
        '
        Me.butCgEditOk.Location = New System.Drawing.Point(40, 138)
        Me.butCgEditOk.Name = "butCgEditOk"
        Me.butCgEditOk.Size = New System.Drawing.Size(72, 20)
        Me.butCgEditOk.TabIndex = 37
        Me.butCgEditOk.Text = "确 定"
        '
        'txtCgEditZdy
        '
        Me.txtCgEditZdy.Location = New System.Drawing.Point(110, 111)
        Me.txtCgEditZdy.Name = "txtCgEditZdy"
        Me.txtCgEditZdy.Size = New System.Drawing.Size(108, 21)
        Me.txtCgEditZdy.TabIndex = 33
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(23, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.Text = "终点右幅坡度"
        '
        'txtCgEditZdz
        '
        Me.txtCgEditZdz.Location = New System.Drawing.Point(110, 89)
        Me.txtCgEditZdz.Name = "txtCgEditZdz"
        Me.txtCgEditZdz.Size = New System.Drawing.Size(108, 21)
        Me.txtCgEditZdz.TabIndex = 32
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(23, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.Text = "终点左幅坡度"
        '
        'txtCgEditQdy
        '
        Me.txtCgEditQdy.Location = New System.Drawing.Point(110, 45)
        Me.txtCgEditQdy.Name = "txtCgEditQdy"
        Me.txtCgEditQdy.Size = New System.Drawing.Size(108, 21)
        Me.txtCgEditQdy.TabIndex = 31
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(23, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.Text = "起点右幅坡度"
        '
        'txtCgEditQdz
        '
        Me.txtCgEditQdz.Location = New System.Drawing.Point(110, 23)
        Me.txtCgEditQdz.Name = "txtCgEditQdz"
        Me.txtCgEditQdz.Size = New System.Drawing.Size(108, 21)
        Me.txtCgEditQdz.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(23, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Text = "起点左幅坡度"
        '
        'txtCgEditZd
        '
        Me.txtCgEditZd.Location = New System.Drawing.Point(110, 67)
        Me.txtCgEditZd.Name = "txtCgEditZd"
        Me.txtCgEditZd.Size = New System.Drawing.Size(108, 21)
        Me.txtCgEditZd.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(23, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.Text = "变坡终点里程"
        '
        'txtCgEditQd
        '
        Me.txtCgEditQd.Location = New System.Drawing.Point(110, 1)
        Me.txtCgEditQd.Name = "txtCgEditQd"
        Me.txtCgEditQd.Size = New System.Drawing.Size(108, 21)
        Me.txtCgEditQd.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(23, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "变坡起点里程"
        '
        'frmCgEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butCgEditCancel)
        Me.Controls.Add(Me.butCgEditOk)
        Me.Controls.Add(Me.txtCgEditZdy)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCgEditZdz)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCgEditQdy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCgEditQdz)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCgEditZd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCgEditQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmCgEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butCgEditCancel As System.Windows.Forms.Button
    Friend WithEvents butCgEditOk As System.Windows.Forms.Button
    Friend WithEvents txtCgEditZdy As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCgEditZdz As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCgEditQdy As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCgEditQdz As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCgEditZd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCgEditQd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
