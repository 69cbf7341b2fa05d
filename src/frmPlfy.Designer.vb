<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlfy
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
        Me.txtPlqd = New System.Windows.Forms.TextBox
        Me.txtPlzd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPlpj = New System.Windows.Forms.TextBox
        Me.lbe = New System.Windows.Forms.Label
        Me.butPlFrort = New System.Windows.Forms.Button
        Me.butFyNext = New System.Windows.Forms.Button
        Me.butFyBack = New System.Windows.Forms.Button
        Me.txtFyjg = New System.Windows.Forms.TextBox
        Me.txtPlBc = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.chePljj = New System.Windows.Forms.CheckBox
        Me.txtPljj = New System.Windows.Forms.TextBox
        Me.txtPlFyhd = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 20)
        Me.Label1.Text = "起点"
        '
        'txtPlqd
        '
        Me.txtPlqd.Location = New System.Drawing.Point(30, 1)
        Me.txtPlqd.Name = "txtPlqd"
        Me.txtPlqd.Size = New System.Drawing.Size(84, 21)
        Me.txtPlqd.TabIndex = 1
        '
        'txtPlzd
        '
        Me.txtPlzd.Location = New System.Drawing.Point(153, 1)
        Me.txtPlzd.Name = "txtPlzd"
        Me.txtPlzd.Size = New System.Drawing.Size(87, 21)
        Me.txtPlzd.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(118, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 20)
        Me.Label2.Text = "终点"
        '
        'txtPlpj
        '
        Me.txtPlpj.Location = New System.Drawing.Point(153, 23)
        Me.txtPlpj.Name = "txtPlpj"
        Me.txtPlpj.Size = New System.Drawing.Size(87, 21)
        Me.txtPlpj.TabIndex = 7
        '
        'lbe
        '
        Me.lbe.Location = New System.Drawing.Point(118, 25)
        Me.lbe.Name = "lbe"
        Me.lbe.Size = New System.Drawing.Size(33, 20)
        Me.lbe.Text = "偏距"
        '
        'butPlFrort
        '
        Me.butPlFrort.Enabled = False
        Me.butPlFrort.Location = New System.Drawing.Point(22, 70)
        Me.butPlFrort.Name = "butPlFrort"
        Me.butPlFrort.Size = New System.Drawing.Size(61, 20)
        Me.butPlFrort.TabIndex = 9
        Me.butPlFrort.Text = "上一里程"
        '
        'butFyNext
        '
        Me.butFyNext.Location = New System.Drawing.Point(90, 70)
        Me.butFyNext.Name = "butFyNext"
        Me.butFyNext.Size = New System.Drawing.Size(61, 20)
        Me.butFyNext.TabIndex = 10
        Me.butFyNext.Text = "下一里程"
        '
        'butFyBack
        '
        Me.butFyBack.Location = New System.Drawing.Point(158, 70)
        Me.butFyBack.Name = "butFyBack"
        Me.butFyBack.Size = New System.Drawing.Size(61, 20)
        Me.butFyBack.TabIndex = 11
        Me.butFyBack.Text = "返 回"
        '
        'txtFyjg
        '
        Me.txtFyjg.Location = New System.Drawing.Point(0, 96)
        Me.txtFyjg.Multiline = True
        Me.txtFyjg.Name = "txtFyjg"
        Me.txtFyjg.Size = New System.Drawing.Size(240, 172)
        Me.txtFyjg.TabIndex = 12
        '
        'txtPlBc
        '
        Me.txtPlBc.Location = New System.Drawing.Point(30, 45)
        Me.txtPlBc.Name = "txtPlBc"
        Me.txtPlBc.Size = New System.Drawing.Size(84, 21)
        Me.txtPlBc.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(-1, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 20)
        Me.Label3.Text = "间距"
        '
        'chePljj
        '
        Me.chePljj.Location = New System.Drawing.Point(0, 23)
        Me.chePljj.Name = "chePljj"
        Me.chePljj.Size = New System.Drawing.Size(56, 20)
        Me.chePljj.TabIndex = 5
        Me.chePljj.Text = "夹角"
        '
        'txtPljj
        '
        Me.txtPljj.Location = New System.Drawing.Point(51, 23)
        Me.txtPljj.Name = "txtPljj"
        Me.txtPljj.ReadOnly = True
        Me.txtPljj.Size = New System.Drawing.Size(63, 21)
        Me.txtPljj.TabIndex = 22
        '
        'txtPlFyhd
        '
        Me.txtPlFyhd.Location = New System.Drawing.Point(175, 45)
        Me.txtPlFyhd.Name = "txtPlFyhd"
        Me.txtPlFyhd.Size = New System.Drawing.Size(65, 21)
        Me.txtPlFyhd.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(118, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 20)
        Me.Label4.Text = "路面厚度"
        '
        'frmPlfy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtPlFyhd)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPljj)
        Me.Controls.Add(Me.txtPlBc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtFyjg)
        Me.Controls.Add(Me.butFyBack)
        Me.Controls.Add(Me.butFyNext)
        Me.Controls.Add(Me.butPlFrort)
        Me.Controls.Add(Me.txtPlpj)
        Me.Controls.Add(Me.lbe)
        Me.Controls.Add(Me.chePljj)
        Me.Controls.Add(Me.txtPlzd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPlqd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmPlfy"
        Me.Text = "批量放样"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPlqd As System.Windows.Forms.TextBox
    Friend WithEvents txtPlzd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPlpj As System.Windows.Forms.TextBox
    Friend WithEvents lbe As System.Windows.Forms.Label
    Friend WithEvents butPlFrort As System.Windows.Forms.Button
    Friend WithEvents butFyNext As System.Windows.Forms.Button
    Friend WithEvents butFyBack As System.Windows.Forms.Button
    Friend WithEvents txtFyjg As System.Windows.Forms.TextBox
    Friend WithEvents txtPlBc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chePljj As System.Windows.Forms.CheckBox
    Friend WithEvents txtPljj As System.Windows.Forms.TextBox
    Friend WithEvents txtPlFyhd As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
