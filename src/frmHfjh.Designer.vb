<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHfjh
    Inherits System.Windows.Forms.Form

    '窗体重写 dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents txtHjjlt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtHjjlo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rbutNsz As System.Windows.Forms.RadioButton
    Friend WithEvents rbutSsz As System.Windows.Forms.RadioButton
    Friend WithEvents butHjBack As System.Windows.Forms.Button
    Friend WithEvents butHjjs As System.Windows.Forms.Button
    Friend WithEvents txtHjjgy As System.Windows.Forms.TextBox
    Friend WithEvents txtHjjgx As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCdty As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCdtx As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCdoy As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCdox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents comCdt As System.Windows.Forms.ComboBox
    Friend WithEvents CheHfjh As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comCdo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHfjh))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.txtHjjlt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtHjjlo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rbutNsz = New System.Windows.Forms.RadioButton()
        Me.rbutSsz = New System.Windows.Forms.RadioButton()
        Me.butHjBack = New System.Windows.Forms.Button()
        Me.butHjjs = New System.Windows.Forms.Button()
        Me.txtHjjgy = New System.Windows.Forms.TextBox()
        Me.txtHjjgx = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCdty = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCdtx = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCdoy = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCdox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.comCdt = New System.Windows.Forms.ComboBox()
        Me.CheHfjh = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.comCdo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtHjjlt
        '
        Me.txtHjjlt.Location = New System.Drawing.Point(157, 91)
        Me.txtHjjlt.Name = "txtHjjlt"
        Me.txtHjjlt.Size = New System.Drawing.Size(72, 21)
        Me.txtHjjlt.TabIndex = 78
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(123, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 20)
        Me.Label9.Text = "距离"
        '
        'txtHjjlo
        '
        Me.txtHjjlo.Location = New System.Drawing.Point(41, 91)
        Me.txtHjjlo.Name = "txtHjjlo"
        Me.txtHjjlo.Size = New System.Drawing.Size(72, 21)
        Me.txtHjjlo.TabIndex = 77
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 20)
        Me.Label10.Text = "距离"
        '
        'rbutNsz
        '
        Me.rbutNsz.Location = New System.Drawing.Point(129, 116)
        Me.rbutNsz.Name = "rbutNsz"
        Me.rbutNsz.Size = New System.Drawing.Size(100, 20)
        Me.rbutNsz.TabIndex = 76
        Me.rbutNsz.TabStop = False
        Me.rbutNsz.Text = "逆时针"
        '
        'rbutSsz
        '
        Me.rbutSsz.Checked = True
        Me.rbutSsz.Location = New System.Drawing.Point(41, 116)
        Me.rbutSsz.Name = "rbutSsz"
        Me.rbutSsz.Size = New System.Drawing.Size(75, 20)
        Me.rbutSsz.TabIndex = 75
        Me.rbutSsz.Text = "顺时针"
        '
        'butHjBack
        '
        Me.butHjBack.Location = New System.Drawing.Point(138, 165)
        Me.butHjBack.Name = "butHjBack"
        Me.butHjBack.Size = New System.Drawing.Size(50, 20)
        Me.butHjBack.TabIndex = 74
        Me.butHjBack.Text = "返回"
        '
        'butHjjs
        '
        Me.butHjjs.Location = New System.Drawing.Point(54, 165)
        Me.butHjjs.Name = "butHjjs"
        Me.butHjjs.Size = New System.Drawing.Size(49, 20)
        Me.butHjjs.TabIndex = 72
        Me.butHjjs.Text = "计算"
        '
        'txtHjjgy
        '
        Me.txtHjjgy.Location = New System.Drawing.Point(138, 138)
        Me.txtHjjgy.Name = "txtHjjgy"
        Me.txtHjjgy.ReadOnly = True
        Me.txtHjjgy.Size = New System.Drawing.Size(91, 21)
        Me.txtHjjgy.TabIndex = 71
        '
        'txtHjjgx
        '
        Me.txtHjjgx.Location = New System.Drawing.Point(22, 139)
        Me.txtHjjgx.Name = "txtHjjgx"
        Me.txtHjjgx.ReadOnly = True
        Me.txtHjjgx.Size = New System.Drawing.Size(91, 21)
        Me.txtHjjgx.TabIndex = 70
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(119, 141)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 20)
        Me.Label8.Text = "Y"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(3, 141)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 21)
        Me.Label7.Text = "X"
        '
        'txtCdty
        '
        Me.txtCdty.Location = New System.Drawing.Point(138, 69)
        Me.txtCdty.Name = "txtCdty"
        Me.txtCdty.ReadOnly = True
        Me.txtCdty.Size = New System.Drawing.Size(91, 21)
        Me.txtCdty.TabIndex = 69
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(123, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 20)
        Me.Label6.Text = "Y"
        '
        'txtCdtx
        '
        Me.txtCdtx.Location = New System.Drawing.Point(138, 47)
        Me.txtCdtx.Name = "txtCdtx"
        Me.txtCdtx.ReadOnly = True
        Me.txtCdtx.Size = New System.Drawing.Size(91, 21)
        Me.txtCdtx.TabIndex = 68
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(123, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 20)
        Me.Label5.Text = "X"
        '
        'txtCdoy
        '
        Me.txtCdoy.Location = New System.Drawing.Point(26, 69)
        Me.txtCdoy.Name = "txtCdoy"
        Me.txtCdoy.ReadOnly = True
        Me.txtCdoy.Size = New System.Drawing.Size(87, 21)
        Me.txtCdoy.TabIndex = 67
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(11, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 20)
        Me.Label4.Text = "Y"
        '
        'txtCdox
        '
        Me.txtCdox.Location = New System.Drawing.Point(26, 47)
        Me.txtCdox.Name = "txtCdox"
        Me.txtCdox.ReadOnly = True
        Me.txtCdox.Size = New System.Drawing.Size(87, 21)
        Me.txtCdox.TabIndex = 66
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(11, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 20)
        Me.Label3.Text = "X"
        '
        'comCdt
        '
        Me.comCdt.Location = New System.Drawing.Point(170, 3)
        Me.comCdt.Name = "comCdt"
        Me.comCdt.Size = New System.Drawing.Size(59, 22)
        Me.comCdt.TabIndex = 65
        '
        'CheHfjh
        '
        Me.CheHfjh.Location = New System.Drawing.Point(62, 27)
        Me.CheHfjh.Name = "CheHfjh"
        Me.CheHfjh.Size = New System.Drawing.Size(100, 20)
        Me.CheHfjh.TabIndex = 64
        Me.CheHfjh.Text = "输入坐标"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(119, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 20)
        Me.Label2.Text = "测点二"
        '
        'comCdo
        '
        Me.comCdo.Location = New System.Drawing.Point(54, 3)
        Me.comCdo.Name = "comCdo"
        Me.comCdo.Size = New System.Drawing.Size(59, 22)
        Me.comCdo.TabIndex = 63
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 20)
        Me.Label1.Text = "测点一"
        '
        'frmHfjh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtHjjlt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtHjjlo)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.rbutNsz)
        Me.Controls.Add(Me.rbutSsz)
        Me.Controls.Add(Me.butHjBack)
        Me.Controls.Add(Me.butHjjs)
        Me.Controls.Add(Me.txtHjjgy)
        Me.Controls.Add(Me.txtHjjgx)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCdty)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCdtx)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCdoy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCdox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.comCdt)
        Me.Controls.Add(Me.CheHfjh)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.comCdo)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmHfjh"
        Me.Text = "后方交会"
        Me.ResumeLayout(False)

    End Sub

End Class
