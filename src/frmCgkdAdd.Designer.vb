<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCgkdAdd
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose 以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddQd As System.Windows.Forms.TextBox
    Friend WithEvents txtCgkdAddZd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddFgd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddQzl As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddQyl As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddZyl As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddZzl As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddQyj As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddQzj As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddZyj As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddZzj As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCgkdAddLjpd As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents butCgkdAddOK As System.Windows.Forms.Button
    Friend WithEvents butCgkdAddCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCgkdAddQd = New System.Windows.Forms.TextBox
        Me.txtCgkdAddZd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCgkdAddFgd = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCgkdAddQzl = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCgkdAddQyl = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCgkdAddZyl = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCgkdAddZzl = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCgkdAddQyj = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCgkdAddQzj = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCgkdAddZyj = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCgkdAddZzj = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtCgkdAddLjpd = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.butCgkdAddOK = New System.Windows.Forms.Button
        Me.butCgkdAddCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 20)
        Me.Label1.Text = "宽度变化起点里程"
        '
        'txtCgkdAddQd
        '
        Me.txtCgkdAddQd.Location = New System.Drawing.Point(121, 2)
        Me.txtCgkdAddQd.Name = "txtCgkdAddQd"
        Me.txtCgkdAddQd.Size = New System.Drawing.Size(106, 21)
        Me.txtCgkdAddQd.TabIndex = 1
        '
        'txtCgkdAddZd
        '
        Me.txtCgkdAddZd.Location = New System.Drawing.Point(121, 68)
        Me.txtCgkdAddZd.Name = "txtCgkdAddZd"
        Me.txtCgkdAddZd.Size = New System.Drawing.Size(106, 21)
        Me.txtCgkdAddZd.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(13, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.Text = "宽度变化终点里程"
        '
        'txtCgkdAddFgd
        '
        Me.txtCgkdAddFgd.Location = New System.Drawing.Point(68, 134)
        Me.txtCgkdAddFgd.Name = "txtCgkdAddFgd"
        Me.txtCgkdAddFgd.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddFgd.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 20)
        Me.Label3.Text = "分隔带宽"
        '
        'txtCgkdAddQzl
        '
        Me.txtCgkdAddQzl.Location = New System.Drawing.Point(68, 24)
        Me.txtCgkdAddQzl.Name = "txtCgkdAddQzl"
        Me.txtCgkdAddQzl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddQzl.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.Text = "起左路基"
        '
        'txtCgkdAddQyl
        '
        Me.txtCgkdAddQyl.Location = New System.Drawing.Point(175, 24)
        Me.txtCgkdAddQyl.Name = "txtCgkdAddQyl"
        Me.txtCgkdAddQyl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddQyl.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(121, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 20)
        Me.Label5.Text = "起右路基"
        '
        'txtCgkdAddZyl
        '
        Me.txtCgkdAddZyl.Location = New System.Drawing.Point(175, 90)
        Me.txtCgkdAddZyl.Name = "txtCgkdAddZyl"
        Me.txtCgkdAddZyl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddZyl.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(121, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 18)
        Me.Label6.Text = "终右路基"
        '
        'txtCgkdAddZzl
        '
        Me.txtCgkdAddZzl.Location = New System.Drawing.Point(68, 90)
        Me.txtCgkdAddZzl.Name = "txtCgkdAddZzl"
        Me.txtCgkdAddZzl.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddZzl.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(13, 93)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 18)
        Me.Label7.Text = "终左路基"
        '
        'txtCgkdAddQyj
        '
        Me.txtCgkdAddQyj.Location = New System.Drawing.Point(175, 46)
        Me.txtCgkdAddQyj.Name = "txtCgkdAddQyj"
        Me.txtCgkdAddQyj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddQyj.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(121, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 18)
        Me.Label8.Text = "起右路肩"
        '
        'txtCgkdAddQzj
        '
        Me.txtCgkdAddQzj.Location = New System.Drawing.Point(68, 46)
        Me.txtCgkdAddQzj.Name = "txtCgkdAddQzj"
        Me.txtCgkdAddQzj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddQzj.TabIndex = 22
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(13, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 20)
        Me.Label9.Text = "起左路肩"
        '
        'txtCgkdAddZyj
        '
        Me.txtCgkdAddZyj.Location = New System.Drawing.Point(175, 112)
        Me.txtCgkdAddZyj.Name = "txtCgkdAddZyj"
        Me.txtCgkdAddZyj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddZyj.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(121, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 18)
        Me.Label10.Text = "终右路肩"
        '
        'txtCgkdAddZzj
        '
        Me.txtCgkdAddZzj.Location = New System.Drawing.Point(68, 112)
        Me.txtCgkdAddZzj.Name = "txtCgkdAddZzj"
        Me.txtCgkdAddZzj.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddZzj.TabIndex = 28
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(13, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 18)
        Me.Label11.Text = "终左路肩"
        '
        'txtCgkdAddLjpd
        '
        Me.txtCgkdAddLjpd.Location = New System.Drawing.Point(175, 134)
        Me.txtCgkdAddLjpd.Name = "txtCgkdAddLjpd"
        Me.txtCgkdAddLjpd.Size = New System.Drawing.Size(52, 21)
        Me.txtCgkdAddLjpd.TabIndex = 33
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(120, 137)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 20)
        Me.Label12.Text = "路肩坡度"
        '
        'butCgkdAddOK
        '
        Me.butCgkdAddOK.Location = New System.Drawing.Point(40, 159)
        Me.butCgkdAddOK.Name = "butCgkdAddOK"
        Me.butCgkdAddOK.Size = New System.Drawing.Size(72, 20)
        Me.butCgkdAddOK.TabIndex = 35
        Me.butCgkdAddOK.Text = "确　定"
        '
        'butCgkdAddCancel
        '
        Me.butCgkdAddCancel.Location = New System.Drawing.Point(128, 159)
        Me.butCgkdAddCancel.Name = "butCgkdAddCancel"
        Me.butCgkdAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butCgkdAddCancel.TabIndex = 36
        Me.butCgkdAddCancel.Text = "取　消"
        '
        'frmCgkdAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butCgkdAddCancel)
        Me.Controls.Add(Me.butCgkdAddOK)
        Me.Controls.Add(Me.txtCgkdAddLjpd)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtCgkdAddZyj)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtCgkdAddZzj)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtCgkdAddQyj)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCgkdAddQzj)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtCgkdAddZyl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCgkdAddZzl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCgkdAddQyl)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCgkdAddQzl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCgkdAddFgd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCgkdAddZd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCgkdAddQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmCgkdAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub

End Class
