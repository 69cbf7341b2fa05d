Option Strict Off
Option Explicit On
Partial Class frmTfzAdd
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTfzAddQd = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTfzAddQko = New System.Windows.Forms.TextBox
        Me.txtTfzAddQpo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.butTfzAddOk = New System.Windows.Forms.Button
        Me.butTfzAddCancel = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtTfzAddZd = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtTfzAddZko = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtTfzAddZpo = New System.Windows.Forms.TextBox
        Me.txtTfzAddQgo = New System.Windows.Forms.TextBox
        Me.labTfzAddQgo = New System.Windows.Forms.Label
        Me.txtTfzAddQgt = New System.Windows.Forms.TextBox
        Me.labTfzAddQgt = New System.Windows.Forms.Label
        Me.txtTfzAddqpt = New System.Windows.Forms.TextBox
        Me.labTfzAddQpt = New System.Windows.Forms.Label
        Me.txtTfzAddQkt = New System.Windows.Forms.TextBox
        Me.labTfzAddQkt = New System.Windows.Forms.Label
        Me.txtTfzAddQgs = New System.Windows.Forms.TextBox
        Me.labTfzAddQgs = New System.Windows.Forms.Label
        Me.txtTfzAddQps = New System.Windows.Forms.TextBox
        Me.labTfzAddQps = New System.Windows.Forms.Label
        Me.txtTfzAddQks = New System.Windows.Forms.TextBox
        Me.labTfzAddQks = New System.Windows.Forms.Label
        Me.txtTfzAddQgf = New System.Windows.Forms.TextBox
        Me.labTfzAddQgf = New System.Windows.Forms.Label
        Me.txtTfzAddQpf = New System.Windows.Forms.TextBox
        Me.labTfzAddQpf = New System.Windows.Forms.Label
        Me.txtTfzAddQkf = New System.Windows.Forms.TextBox
        Me.labTfzAddQkf = New System.Windows.Forms.Label
        Me.txtTfzAddQpv = New System.Windows.Forms.TextBox
        Me.labTfzAddQpv = New System.Windows.Forms.Label
        Me.txtTfzAddQkv = New System.Windows.Forms.TextBox
        Me.labTfzAddQkv = New System.Windows.Forms.Label
        Me.txtTfzAddZgo = New System.Windows.Forms.TextBox
        Me.labTfzAddZgo = New System.Windows.Forms.Label
        Me.txtTfzAddZgt = New System.Windows.Forms.TextBox
        Me.labTfzAddZgt = New System.Windows.Forms.Label
        Me.txtTfzAddZpt = New System.Windows.Forms.TextBox
        Me.labTfzAddZpt = New System.Windows.Forms.Label
        Me.txtTfzAddZkt = New System.Windows.Forms.TextBox
        Me.labTfzAddZkt = New System.Windows.Forms.Label
        Me.txtTfzAddZgs = New System.Windows.Forms.TextBox
        Me.labTfzAddZgs = New System.Windows.Forms.Label
        Me.txtTfzAddZps = New System.Windows.Forms.TextBox
        Me.labTfzAddZps = New System.Windows.Forms.Label
        Me.txtTfzAddZks = New System.Windows.Forms.TextBox
        Me.labTfzAddZks = New System.Windows.Forms.Label
        Me.txtTfzAddZgf = New System.Windows.Forms.TextBox
        Me.labTfzAddZgf = New System.Windows.Forms.Label
        Me.txtTfzAddZpf = New System.Windows.Forms.TextBox
        Me.labTfzAddZpf = New System.Windows.Forms.Label
        Me.txtTfzAddZkf = New System.Windows.Forms.TextBox
        Me.labTfzAddZkf = New System.Windows.Forms.Label
        Me.txtTfzAddZpv = New System.Windows.Forms.TextBox
        Me.labTfzAddZpv = New System.Windows.Forms.Label
        Me.txtTfzAddZkv = New System.Windows.Forms.TextBox
        Me.labTfzAddZkv = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 20)
        Me.Label1.Text = "变化起点里程"
        '
        'txtTfzAddQd
        '
        Me.txtTfzAddQd.Location = New System.Drawing.Point(102, 2)
        Me.txtTfzAddQd.Name = "txtTfzAddQd"
        Me.txtTfzAddQd.Size = New System.Drawing.Size(123, 21)
        Me.txtTfzAddQd.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "起点路基宽度"
        '
        'txtTfzAddQko
        '
        Me.txtTfzAddQko.Location = New System.Drawing.Point(119, 24)
        Me.txtTfzAddQko.Name = "txtTfzAddQko"
        Me.txtTfzAddQko.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQko.TabIndex = 6
        '
        'txtTfzAddQpo
        '
        Me.txtTfzAddQpo.Location = New System.Drawing.Point(119, 46)
        Me.txtTfzAddQpo.Name = "txtTfzAddQpo"
        Me.txtTfzAddQpo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQpo.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 18)
        Me.Label5.Text = "起点一级平台坡度"
        '
        'butTfzAddOk
        '
        Me.butTfzAddOk.Location = New System.Drawing.Point(33, 139)
        Me.butTfzAddOk.Name = "butTfzAddOk"
        Me.butTfzAddOk.Size = New System.Drawing.Size(72, 20)
        Me.butTfzAddOk.TabIndex = 102
        Me.butTfzAddOk.Text = "确　定"
        '
        'butTfzAddCancel
        '
        Me.butTfzAddCancel.Location = New System.Drawing.Point(135, 139)
        Me.butTfzAddCancel.Name = "butTfzAddCancel"
        Me.butTfzAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butTfzAddCancel.TabIndex = 103
        Me.butTfzAddCancel.Text = "取　消"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 71)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 20)
        Me.Label18.Text = "变化终点里程"
        '
        'txtTfzAddZd
        '
        Me.txtTfzAddZd.Location = New System.Drawing.Point(102, 68)
        Me.txtTfzAddZd.Name = "txtTfzAddZd"
        Me.txtTfzAddZd.Size = New System.Drawing.Size(123, 21)
        Me.txtTfzAddZd.TabIndex = 56
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 94)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "终点路基宽度"
        '
        'txtTfzAddZko
        '
        Me.txtTfzAddZko.Location = New System.Drawing.Point(119, 90)
        Me.txtTfzAddZko.Name = "txtTfzAddZko"
        Me.txtTfzAddZko.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZko.TabIndex = 63
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 18)
        Me.Label19.Text = "终点一级平台坡度"
        '
        'txtTfzAddZpo
        '
        Me.txtTfzAddZpo.Location = New System.Drawing.Point(119, 112)
        Me.txtTfzAddZpo.Name = "txtTfzAddZpo"
        Me.txtTfzAddZpo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZpo.TabIndex = 65
        '
        'txtTfzAddQgo
        '
        Me.txtTfzAddQgo.Location = New System.Drawing.Point(119, 190)
        Me.txtTfzAddQgo.Name = "txtTfzAddQgo"
        Me.txtTfzAddQgo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQgo.TabIndex = 128
        Me.txtTfzAddQgo.Visible = False
        '
        'labTfzAddQgo
        '
        Me.labTfzAddQgo.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQgo.Name = "labTfzAddQgo"
        Me.labTfzAddQgo.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQgo.Text = "起点一级平台高度"
        Me.labTfzAddQgo.Visible = False
        '
        'txtTfzAddQgt
        '
        Me.txtTfzAddQgt.Location = New System.Drawing.Point(119, 190)
        Me.txtTfzAddQgt.Name = "txtTfzAddQgt"
        Me.txtTfzAddQgt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQgt.TabIndex = 135
        Me.txtTfzAddQgt.Visible = False
        '
        'labTfzAddQgt
        '
        Me.labTfzAddQgt.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQgt.Name = "labTfzAddQgt"
        Me.labTfzAddQgt.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQgt.Text = "起点二级平台高度"
        Me.labTfzAddQgt.Visible = False
        '
        'txtTfzAddqpt
        '
        Me.txtTfzAddqpt.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddqpt.Name = "txtTfzAddqpt"
        Me.txtTfzAddqpt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddqpt.TabIndex = 134
        Me.txtTfzAddqpt.Visible = False
        '
        'labTfzAddQpt
        '
        Me.labTfzAddQpt.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQpt.Name = "labTfzAddQpt"
        Me.labTfzAddQpt.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQpt.Text = "起点二级平台坡度"
        Me.labTfzAddQpt.Visible = False
        '
        'txtTfzAddQkt
        '
        Me.txtTfzAddQkt.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddQkt.Name = "txtTfzAddQkt"
        Me.txtTfzAddQkt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQkt.TabIndex = 133
        Me.txtTfzAddQkt.Visible = False
        '
        'labTfzAddQkt
        '
        Me.labTfzAddQkt.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQkt.Name = "labTfzAddQkt"
        Me.labTfzAddQkt.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQkt.Text = "起点二级平台宽度"
        Me.labTfzAddQkt.Visible = False
        '
        'txtTfzAddQgs
        '
        Me.txtTfzAddQgs.Location = New System.Drawing.Point(119, 46)
        Me.txtTfzAddQgs.Name = "txtTfzAddQgs"
        Me.txtTfzAddQgs.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQgs.TabIndex = 144
        Me.txtTfzAddQgs.Visible = False
        '
        'labTfzAddQgs
        '
        Me.labTfzAddQgs.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQgs.Name = "labTfzAddQgs"
        Me.labTfzAddQgs.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQgs.Text = "起点三级平台高度"
        Me.labTfzAddQgs.Visible = False
        '
        'txtTfzAddQps
        '
        Me.txtTfzAddQps.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddQps.Name = "txtTfzAddQps"
        Me.txtTfzAddQps.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQps.TabIndex = 143
        Me.txtTfzAddQps.Visible = False
        '
        'labTfzAddQps
        '
        Me.labTfzAddQps.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQps.Name = "labTfzAddQps"
        Me.labTfzAddQps.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQps.Text = "起点三级平台坡度"
        Me.labTfzAddQps.Visible = False
        '
        'txtTfzAddQks
        '
        Me.txtTfzAddQks.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddQks.Name = "txtTfzAddQks"
        Me.txtTfzAddQks.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQks.TabIndex = 142
        Me.txtTfzAddQks.Visible = False
        '
        'labTfzAddQks
        '
        Me.labTfzAddQks.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQks.Name = "labTfzAddQks"
        Me.labTfzAddQks.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQks.Text = "起点三级平台宽度"
        Me.labTfzAddQks.Visible = False
        '
        'txtTfzAddQgf
        '
        Me.txtTfzAddQgf.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddQgf.Name = "txtTfzAddQgf"
        Me.txtTfzAddQgf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQgf.TabIndex = 153
        Me.txtTfzAddQgf.Visible = False
        '
        'labTfzAddQgf
        '
        Me.labTfzAddQgf.Location = New System.Drawing.Point(10, 197)
        Me.labTfzAddQgf.Name = "labTfzAddQgf"
        Me.labTfzAddQgf.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQgf.Text = "起点四级平台高度"
        Me.labTfzAddQgf.Visible = False
        '
        'txtTfzAddQpf
        '
        Me.txtTfzAddQpf.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddQpf.Name = "txtTfzAddQpf"
        Me.txtTfzAddQpf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQpf.TabIndex = 152
        Me.txtTfzAddQpf.Visible = False
        '
        'labTfzAddQpf
        '
        Me.labTfzAddQpf.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQpf.Name = "labTfzAddQpf"
        Me.labTfzAddQpf.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQpf.Text = "起点四级平台坡度"
        Me.labTfzAddQpf.Visible = False
        '
        'txtTfzAddQkf
        '
        Me.txtTfzAddQkf.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddQkf.Name = "txtTfzAddQkf"
        Me.txtTfzAddQkf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQkf.TabIndex = 151
        Me.txtTfzAddQkf.Visible = False
        '
        'labTfzAddQkf
        '
        Me.labTfzAddQkf.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQkf.Name = "labTfzAddQkf"
        Me.labTfzAddQkf.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQkf.Text = "起点四级平台宽度"
        Me.labTfzAddQkf.Visible = False
        '
        'txtTfzAddQpv
        '
        Me.txtTfzAddQpv.Location = New System.Drawing.Point(119, 190)
        Me.txtTfzAddQpv.Name = "txtTfzAddQpv"
        Me.txtTfzAddQpv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQpv.TabIndex = 161
        Me.txtTfzAddQpv.Visible = False
        '
        'labTfzAddQpv
        '
        Me.labTfzAddQpv.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQpv.Name = "labTfzAddQpv"
        Me.labTfzAddQpv.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQpv.Text = "起点五级平台坡度"
        Me.labTfzAddQpv.Visible = False
        '
        'txtTfzAddQkv
        '
        Me.txtTfzAddQkv.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddQkv.Name = "txtTfzAddQkv"
        Me.txtTfzAddQkv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddQkv.TabIndex = 160
        Me.txtTfzAddQkv.Visible = False
        '
        'labTfzAddQkv
        '
        Me.labTfzAddQkv.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddQkv.Name = "labTfzAddQkv"
        Me.labTfzAddQkv.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddQkv.Text = "起点五级平台宽度"
        Me.labTfzAddQkv.Visible = False
        '
        'txtTfzAddZgo
        '
        Me.txtTfzAddZgo.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddZgo.Name = "txtTfzAddZgo"
        Me.txtTfzAddZgo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZgo.TabIndex = 169
        Me.txtTfzAddZgo.Visible = False
        '
        'labTfzAddZgo
        '
        Me.labTfzAddZgo.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZgo.Name = "labTfzAddZgo"
        Me.labTfzAddZgo.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZgo.Text = "终点一级平台高度"
        Me.labTfzAddZgo.Visible = False
        '
        'txtTfzAddZgt
        '
        Me.txtTfzAddZgt.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddZgt.Name = "txtTfzAddZgt"
        Me.txtTfzAddZgt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZgt.TabIndex = 180
        Me.txtTfzAddZgt.Visible = False
        '
        'labTfzAddZgt
        '
        Me.labTfzAddZgt.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZgt.Name = "labTfzAddZgt"
        Me.labTfzAddZgt.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZgt.Text = "终点二级平台高度"
        Me.labTfzAddZgt.Visible = False
        '
        'txtTfzAddZpt
        '
        Me.txtTfzAddZpt.Location = New System.Drawing.Point(119, 195)
        Me.txtTfzAddZpt.Name = "txtTfzAddZpt"
        Me.txtTfzAddZpt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZpt.TabIndex = 179
        Me.txtTfzAddZpt.Visible = False
        '
        'labTfzAddZpt
        '
        Me.labTfzAddZpt.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZpt.Name = "labTfzAddZpt"
        Me.labTfzAddZpt.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZpt.Text = "终点二级平台坡度"
        Me.labTfzAddZpt.Visible = False
        '
        'txtTfzAddZkt
        '
        Me.txtTfzAddZkt.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddZkt.Name = "txtTfzAddZkt"
        Me.txtTfzAddZkt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZkt.TabIndex = 178
        Me.txtTfzAddZkt.Visible = False
        '
        'labTfzAddZkt
        '
        Me.labTfzAddZkt.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZkt.Name = "labTfzAddZkt"
        Me.labTfzAddZkt.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZkt.Text = "终点二级平台宽度"
        Me.labTfzAddZkt.Visible = False
        '
        'txtTfzAddZgs
        '
        Me.txtTfzAddZgs.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddZgs.Name = "txtTfzAddZgs"
        Me.txtTfzAddZgs.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZgs.TabIndex = 189
        Me.txtTfzAddZgs.Visible = False
        '
        'labTfzAddZgs
        '
        Me.labTfzAddZgs.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZgs.Name = "labTfzAddZgs"
        Me.labTfzAddZgs.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZgs.Text = "终点三级平台高度"
        Me.labTfzAddZgs.Visible = False
        '
        'txtTfzAddZps
        '
        Me.txtTfzAddZps.Location = New System.Drawing.Point(119, 190)
        Me.txtTfzAddZps.Name = "txtTfzAddZps"
        Me.txtTfzAddZps.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZps.TabIndex = 188
        Me.txtTfzAddZps.Visible = False
        '
        'labTfzAddZps
        '
        Me.labTfzAddZps.Location = New System.Drawing.Point(10, 197)
        Me.labTfzAddZps.Name = "labTfzAddZps"
        Me.labTfzAddZps.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZps.Text = "终点三级平台坡度"
        Me.labTfzAddZps.Visible = False
        '
        'txtTfzAddZks
        '
        Me.txtTfzAddZks.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddZks.Name = "txtTfzAddZks"
        Me.txtTfzAddZks.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZks.TabIndex = 187
        Me.txtTfzAddZks.Visible = False
        '
        'labTfzAddZks
        '
        Me.labTfzAddZks.Location = New System.Drawing.Point(10, 197)
        Me.labTfzAddZks.Name = "labTfzAddZks"
        Me.labTfzAddZks.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZks.Text = "终点三级平台宽度"
        Me.labTfzAddZks.Visible = False
        '
        'txtTfzAddZgf
        '
        Me.txtTfzAddZgf.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddZgf.Name = "txtTfzAddZgf"
        Me.txtTfzAddZgf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZgf.TabIndex = 198
        Me.txtTfzAddZgf.Visible = False
        '
        'labTfzAddZgf
        '
        Me.labTfzAddZgf.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZgf.Name = "labTfzAddZgf"
        Me.labTfzAddZgf.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZgf.Text = "终点四级平台高度"
        Me.labTfzAddZgf.Visible = False
        '
        'txtTfzAddZpf
        '
        Me.txtTfzAddZpf.Location = New System.Drawing.Point(119, 191)
        Me.txtTfzAddZpf.Name = "txtTfzAddZpf"
        Me.txtTfzAddZpf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZpf.TabIndex = 197
        Me.txtTfzAddZpf.Visible = False
        '
        'labTfzAddZpf
        '
        Me.labTfzAddZpf.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZpf.Name = "labTfzAddZpf"
        Me.labTfzAddZpf.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZpf.Text = "终点四级平台坡度"
        Me.labTfzAddZpf.Visible = False
        '
        'txtTfzAddZkf
        '
        Me.txtTfzAddZkf.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddZkf.Name = "txtTfzAddZkf"
        Me.txtTfzAddZkf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZkf.TabIndex = 196
        Me.txtTfzAddZkf.Visible = False
        '
        'labTfzAddZkf
        '
        Me.labTfzAddZkf.Location = New System.Drawing.Point(10, 194)
        Me.labTfzAddZkf.Name = "labTfzAddZkf"
        Me.labTfzAddZkf.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZkf.Text = "终点四级平台宽度"
        Me.labTfzAddZkf.Visible = False
        '
        'txtTfzAddZpv
        '
        Me.txtTfzAddZpv.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddZpv.Name = "txtTfzAddZpv"
        Me.txtTfzAddZpv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZpv.TabIndex = 206
        Me.txtTfzAddZpv.Visible = False
        '
        'labTfzAddZpv
        '
        Me.labTfzAddZpv.Location = New System.Drawing.Point(10, 197)
        Me.labTfzAddZpv.Name = "labTfzAddZpv"
        Me.labTfzAddZpv.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZpv.Text = "终点五级平台坡度"
        Me.labTfzAddZpv.Visible = False
        '
        'txtTfzAddZkv
        '
        Me.txtTfzAddZkv.Location = New System.Drawing.Point(119, 194)
        Me.txtTfzAddZkv.Name = "txtTfzAddZkv"
        Me.txtTfzAddZkv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfzAddZkv.TabIndex = 205
        Me.txtTfzAddZkv.Visible = False
        '
        'labTfzAddZkv
        '
        Me.labTfzAddZkv.Location = New System.Drawing.Point(10, 197)
        Me.labTfzAddZkv.Name = "labTfzAddZkv"
        Me.labTfzAddZkv.Size = New System.Drawing.Size(113, 18)
        Me.labTfzAddZkv.Text = "终点五级平台宽度"
        Me.labTfzAddZkv.Visible = False
        '
        'frmTfzAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtTfzAddZpv)
        Me.Controls.Add(Me.labTfzAddZpv)
        Me.Controls.Add(Me.txtTfzAddZkv)
        Me.Controls.Add(Me.labTfzAddZkv)
        Me.Controls.Add(Me.txtTfzAddZgf)
        Me.Controls.Add(Me.labTfzAddZgf)
        Me.Controls.Add(Me.txtTfzAddZpf)
        Me.Controls.Add(Me.labTfzAddZpf)
        Me.Controls.Add(Me.txtTfzAddZkf)
        Me.Controls.Add(Me.labTfzAddZkf)
        Me.Controls.Add(Me.txtTfzAddZgs)
        Me.Controls.Add(Me.labTfzAddZgs)
        Me.Controls.Add(Me.txtTfzAddZps)
        Me.Controls.Add(Me.labTfzAddZps)
        Me.Controls.Add(Me.txtTfzAddZks)
        Me.Controls.Add(Me.labTfzAddZks)
        Me.Controls.Add(Me.txtTfzAddZgt)
        Me.Controls.Add(Me.labTfzAddZgt)
        Me.Controls.Add(Me.txtTfzAddZpt)
        Me.Controls.Add(Me.labTfzAddZpt)
        Me.Controls.Add(Me.txtTfzAddZkt)
        Me.Controls.Add(Me.labTfzAddZkt)
        Me.Controls.Add(Me.txtTfzAddZgo)
        Me.Controls.Add(Me.labTfzAddZgo)
        Me.Controls.Add(Me.txtTfzAddQpv)
        Me.Controls.Add(Me.labTfzAddQpv)
        Me.Controls.Add(Me.txtTfzAddQkv)
        Me.Controls.Add(Me.labTfzAddQkv)
        Me.Controls.Add(Me.txtTfzAddQgf)
        Me.Controls.Add(Me.labTfzAddQgf)
        Me.Controls.Add(Me.txtTfzAddQpf)
        Me.Controls.Add(Me.labTfzAddQpf)
        Me.Controls.Add(Me.txtTfzAddQkf)
        Me.Controls.Add(Me.labTfzAddQkf)
        Me.Controls.Add(Me.txtTfzAddQgs)
        Me.Controls.Add(Me.labTfzAddQgs)
        Me.Controls.Add(Me.txtTfzAddQps)
        Me.Controls.Add(Me.labTfzAddQps)
        Me.Controls.Add(Me.txtTfzAddQks)
        Me.Controls.Add(Me.labTfzAddQks)
        Me.Controls.Add(Me.txtTfzAddQgt)
        Me.Controls.Add(Me.labTfzAddQgt)
        Me.Controls.Add(Me.txtTfzAddqpt)
        Me.Controls.Add(Me.labTfzAddQpt)
        Me.Controls.Add(Me.txtTfzAddQkt)
        Me.Controls.Add(Me.labTfzAddQkt)
        Me.Controls.Add(Me.txtTfzAddQgo)
        Me.Controls.Add(Me.labTfzAddQgo)
        Me.Controls.Add(Me.butTfzAddCancel)
        Me.Controls.Add(Me.butTfzAddOk)
        Me.Controls.Add(Me.txtTfzAddZpo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtTfzAddZko)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtTfzAddZd)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtTfzAddQpo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTfzAddQko)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTfzAddQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmTfzAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
