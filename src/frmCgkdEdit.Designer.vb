<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCgkdEdit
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
        Me.butCgkdEditCancel = New System.Windows.Forms.Button
        Me.butCgkdEditOK = New System.Windows.Forms.Button
        Me.txtCgkdEditLjpd = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCgkdEditZyj = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCgkdEditZzj = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtCgkdEditQyj = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCgkdEditQzj = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCgkdEditZyl = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCgkdEditZzl = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCgkdEditQyl = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCgkdEditQzl = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCgkdEditFgd = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCgkdEditZd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCgkdEditQd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'butCgkdEditCancel
        '
        Me.butCgkdEditCancel.Location = New System.Drawing.Point(128, 160)
        Me.butCgkdEditCancel.Name = "butCgkdEditCancel"
        Me.butCgkdEditCancel.Size = New System.Drawing.Size(72, 20)
        Me.butCgkdEditCancel.TabIndex = 62
        Me.butCgkdEditCancel.Text = "取　消"
        '
        'butCgkdEditOK
        '
        Me.butCgkdEditOK.Location = New System.Drawing.Point(40, 160)
        Me.butCgkdEditOK.Name = "butCgkdEditOK"
        Me.butCgkdEditOK.Size = New System.Drawing.Size(72, 20)
        Me.butCgkdEditOK.TabIndex = 61
        Me.butCgkdEditOK.Text = "确　定"
        '
        'txtCgkdEditLjpd
        '
        Me.txtCgkdEditLjpd.Location = New System.Drawing.Point(175, 135)
        Me.txtCgkdEditLjpd.Name = "txtCgkdEditLjpd"
        Me.txtCgkdEditLjpd.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditLjpd.TabIndex = 60
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(120, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 20)
        Me.Label12.Text = "路肩坡度"
        '
        'txtCgkdEditZyj
        '
        Me.txtCgkdEditZyj.Location = New System.Drawing.Point(175, 113)
        Me.txtCgkdEditZyj.Name = "txtCgkdEditZyj"
        Me.txtCgkdEditZyj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditZyj.TabIndex = 59
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(121, 116)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 18)
        Me.Label10.Text = "终右路肩"
        '
        'txtCgkdEditZzj
        '
        Me.txtCgkdEditZzj.Location = New System.Drawing.Point(68, 113)
        Me.txtCgkdEditZzj.Name = "txtCgkdEditZzj"
        Me.txtCgkdEditZzj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditZzj.TabIndex = 58
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(13, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 18)
        Me.Label11.Text = "终左路肩"
        '
        'txtCgkdEditQyj
        '
        Me.txtCgkdEditQyj.Location = New System.Drawing.Point(175, 47)
        Me.txtCgkdEditQyj.Name = "txtCgkdEditQyj"
        Me.txtCgkdEditQyj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditQyj.TabIndex = 57
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(121, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 18)
        Me.Label8.Text = "起右路肩"
        '
        'txtCgkdEditQzj
        '
        Me.txtCgkdEditQzj.Location = New System.Drawing.Point(68, 47)
        Me.txtCgkdEditQzj.Name = "txtCgkdEditQzj"
        Me.txtCgkdEditQzj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditQzj.TabIndex = 56
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(13, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 20)
        Me.Label9.Text = "起左路肩"
        '
        'txtCgkdEditZyl
        '
        Me.txtCgkdEditZyl.Location = New System.Drawing.Point(175, 91)
        Me.txtCgkdEditZyl.Name = "txtCgkdEditZyl"
        Me.txtCgkdEditZyl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditZyl.TabIndex = 55
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(121, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 18)
        Me.Label6.Text = "终右路基"
        '
        'txtCgkdEditZzl
        '
        Me.txtCgkdEditZzl.Location = New System.Drawing.Point(68, 91)
        Me.txtCgkdEditZzl.Name = "txtCgkdEditZzl"
        Me.txtCgkdEditZzl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditZzl.TabIndex = 54
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(13, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 18)
        Me.Label7.Text = "终左路基"
        '
        'txtCgkdEditQyl
        '
        Me.txtCgkdEditQyl.Location = New System.Drawing.Point(175, 25)
        Me.txtCgkdEditQyl.Name = "txtCgkdEditQyl"
        Me.txtCgkdEditQyl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditQyl.TabIndex = 53
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(121, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 20)
        Me.Label5.Text = "起右路基"
        '
        'txtCgkdEditQzl
        '
        Me.txtCgkdEditQzl.Location = New System.Drawing.Point(68, 25)
        Me.txtCgkdEditQzl.Name = "txtCgkdEditQzl"
        Me.txtCgkdEditQzl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditQzl.TabIndex = 52
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.Text = "起左路基"
        '
        'txtCgkdEditFgd
        '
        Me.txtCgkdEditFgd.Location = New System.Drawing.Point(68, 135)
        Me.txtCgkdEditFgd.Name = "txtCgkdEditFgd"
        Me.txtCgkdEditFgd.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdEditFgd.TabIndex = 51
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 20)
        Me.Label3.Text = "分隔带宽"
        '
        'txtCgkdEditZd
        '
        Me.txtCgkdEditZd.Location = New System.Drawing.Point(121, 69)
        Me.txtCgkdEditZd.Name = "txtCgkdEditZd"
        Me.txtCgkdEditZd.Size = New System.Drawing.Size(106, 21)
        Me.txtCgkdEditZd.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(13, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.Text = "宽度变化终点里程"
        '
        'txtCgkdEditQd
        '
        Me.txtCgkdEditQd.Location = New System.Drawing.Point(121, 3)
        Me.txtCgkdEditQd.Name = "txtCgkdEditQd"
        Me.txtCgkdEditQd.Size = New System.Drawing.Size(106, 21)
        Me.txtCgkdEditQd.TabIndex = 49
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 20)
        Me.Label1.Text = "宽度变化起点里程"
        '
        'frmCgkdEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butCgkdEditCancel)
        Me.Controls.Add(Me.butCgkdEditOK)
        Me.Controls.Add(Me.txtCgkdEditLjpd)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtCgkdEditZyj)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtCgkdEditZzj)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtCgkdEditQyj)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCgkdEditQzj)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtCgkdEditZyl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCgkdEditZzl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCgkdEditQyl)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCgkdEditQzl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCgkdEditFgd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCgkdEditZd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCgkdEditQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmCgkdEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butCgkdEditCancel As System.Windows.Forms.Button
    Friend WithEvents butCgkdEditOK As System.Windows.Forms.Button
    Friend WithEvents txtCgkdEditLjpd As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditZyj As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditZzj As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditQyj As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditQzj As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditZyl As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditZzl As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditQyl As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditQzl As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditFgd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditZd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdEditQd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
