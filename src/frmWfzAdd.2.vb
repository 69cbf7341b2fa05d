Partial Public Class frmWfzAdd
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtWfzAddQd = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWfzAddQko = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtWfzAddQpo = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtWfzAddZd = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtWfzAddZko = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtWfzAddZpo = New System.Windows.Forms.TextBox
        Me.butWfzAddOk = New System.Windows.Forms.Button
        Me.butWfzAddCancel = New System.Windows.Forms.Button
        Me.labWfzAddQgo = New System.Windows.Forms.Label
        Me.txtWfzAddQgo = New System.Windows.Forms.TextBox
        Me.labWfzAddQkt = New System.Windows.Forms.Label
        Me.txtWfzAddQkt = New System.Windows.Forms.TextBox
        Me.labWfzAddQpt = New System.Windows.Forms.Label
        Me.txtWfzAddqpt = New System.Windows.Forms.TextBox
        Me.labWfzAddQgt = New System.Windows.Forms.Label
        Me.txtWfzAddQgt = New System.Windows.Forms.TextBox
        Me.labWfzAddQks = New System.Windows.Forms.Label
        Me.txtWfzAddQks = New System.Windows.Forms.TextBox
        Me.labWfzAddQps = New System.Windows.Forms.Label
        Me.txtWfzAddQps = New System.Windows.Forms.TextBox
        Me.labWfzAddQgs = New System.Windows.Forms.Label
        Me.txtWfzAddQgs = New System.Windows.Forms.TextBox
        Me.labWfzAddQkf = New System.Windows.Forms.Label
        Me.txtWfzAddQkf = New System.Windows.Forms.TextBox
        Me.labWfzAddQpf = New System.Windows.Forms.Label
        Me.txtWfzAddQpf = New System.Windows.Forms.TextBox
        Me.labWfzAddQgf = New System.Windows.Forms.Label
        Me.txtWfzAddQgf = New System.Windows.Forms.TextBox
        Me.labWfzAddQkv = New System.Windows.Forms.Label
        Me.txtWfzAddQkv = New System.Windows.Forms.TextBox
        Me.labWfzAddQpv = New System.Windows.Forms.Label
        Me.txtWfzAddQpv = New System.Windows.Forms.TextBox
        Me.labWfzAddZgo = New System.Windows.Forms.Label
        Me.txtWfzAddZgo = New System.Windows.Forms.TextBox
        Me.labWfzAddZkt = New System.Windows.Forms.Label
        Me.txtWfzAddZkt = New System.Windows.Forms.TextBox
        Me.labWfzAddZpt = New System.Windows.Forms.Label
        Me.txtWfzAddZpt = New System.Windows.Forms.TextBox
        Me.labWfzAddZgt = New System.Windows.Forms.Label
        Me.txtWfzAddZgt = New System.Windows.Forms.TextBox
        Me.labWfzAddZks = New System.Windows.Forms.Label
        Me.txtWfzAddZks = New System.Windows.Forms.TextBox
        Me.labWfzAddZps = New System.Windows.Forms.Label
        Me.txtWfzAddZps = New System.Windows.Forms.TextBox
        Me.labWfzAddZgs = New System.Windows.Forms.Label
        Me.txtWfzAddZgs = New System.Windows.Forms.TextBox
        Me.labWfzAddZkf = New System.Windows.Forms.Label
        Me.txtWfzAddZkf = New System.Windows.Forms.TextBox
        Me.labWfzAddZpf = New System.Windows.Forms.Label
        Me.txtWfzAddZpf = New System.Windows.Forms.TextBox
        Me.labWfzAddZgf = New System.Windows.Forms.Label
        Me.txtWfzAddZgf = New System.Windows.Forms.TextBox
        Me.labWfzAddZkv = New System.Windows.Forms.Label
        Me.txtWfzAddZkv = New System.Windows.Forms.TextBox
        Me.labWfzAddZpv = New System.Windows.Forms.Label
        Me.txtWfzAddZpv = New System.Windows.Forms.TextBox
        Me.labWfzAddQgv = New System.Windows.Forms.Label
        Me.txtWfzAddQgv = New System.Windows.Forms.TextBox
        Me.labWfzAddQkx = New System.Windows.Forms.Label
        Me.txtWfzAddQkx = New System.Windows.Forms.TextBox
        Me.labWfzAddQpx = New System.Windows.Forms.Label
        Me.txtWfzAddQpx = New System.Windows.Forms.TextBox
        Me.labWfzAddQgx = New System.Windows.Forms.Label
        Me.txtWfzAddQgx = New System.Windows.Forms.TextBox
        Me.labWfzAddQke = New System.Windows.Forms.Label
        Me.txtWfzAddQke = New System.Windows.Forms.TextBox
        Me.labWfzAddQpe = New System.Windows.Forms.Label
        Me.txtWfzAddQpe = New System.Windows.Forms.TextBox
        Me.labWfzAddQge = New System.Windows.Forms.Label
        Me.txtWfzAddQge = New System.Windows.Forms.TextBox
        Me.labWfzAddQkh = New System.Windows.Forms.Label
        Me.txtWfzAddQkh = New System.Windows.Forms.TextBox
        Me.labWfzAddQph = New System.Windows.Forms.Label
        Me.txtWfzAddQph = New System.Windows.Forms.TextBox
        Me.labWfzAddQgh = New System.Windows.Forms.Label
        Me.labWfzAddQkn = New System.Windows.Forms.Label
        Me.labWfzAddQpn = New System.Windows.Forms.Label
        Me.labWfzAddQgn = New System.Windows.Forms.Label
        Me.txtWfzAddQgn = New System.Windows.Forms.TextBox
        Me.labWfzAddQkz = New System.Windows.Forms.Label
        Me.txtWfzAddQkz = New System.Windows.Forms.TextBox
        Me.labWfzAddQpz = New System.Windows.Forms.Label
        Me.txtWfzAddQpz = New System.Windows.Forms.TextBox
        Me.labWfzAddZgv = New System.Windows.Forms.Label
        Me.txtWfzAddZgv = New System.Windows.Forms.TextBox
        Me.labWfzAddZkx = New System.Windows.Forms.Label
        Me.txtWfzAddZkx = New System.Windows.Forms.TextBox
        Me.labWfzAddZpx = New System.Windows.Forms.Label
        Me.txtWfzAddZpx = New System.Windows.Forms.TextBox
        Me.labWfzAddZgx = New System.Windows.Forms.Label
        Me.txtWfzAddZgx = New System.Windows.Forms.TextBox
        Me.labWfzAddZke = New System.Windows.Forms.Label
        Me.txtWfzAddZke = New System.Windows.Forms.TextBox
        Me.labWfzAddZpe = New System.Windows.Forms.Label
        Me.txtWfzAddZpe = New System.Windows.Forms.TextBox
        Me.labWfzAddZge = New System.Windows.Forms.Label
        Me.txtWfzAddZge = New System.Windows.Forms.TextBox
        Me.labWfzAddZkh = New System.Windows.Forms.Label
        Me.txtWfzAddZkh = New System.Windows.Forms.TextBox
        Me.labWfzAddZph = New System.Windows.Forms.Label
        Me.txtWfzAddZph = New System.Windows.Forms.TextBox
        Me.labWfzAddZgh = New System.Windows.Forms.Label
        Me.txtWfzAddZgh = New System.Windows.Forms.TextBox
        Me.labWfzAddZkn = New System.Windows.Forms.Label
        Me.txtWfzAddZkn = New System.Windows.Forms.TextBox
        Me.labWfzAddZpn = New System.Windows.Forms.Label
        Me.txtWfzAddZpz = New System.Windows.Forms.TextBox
        Me.txtWfzAddZpn = New System.Windows.Forms.TextBox
        Me.labWfzAddZgn = New System.Windows.Forms.Label
        Me.txtWfzAddQpn = New System.Windows.Forms.TextBox
        Me.txtWfzAddZgn = New System.Windows.Forms.TextBox
        Me.labWfzAddZkz = New System.Windows.Forms.Label
        Me.txtWfzAddQkn = New System.Windows.Forms.TextBox
        Me.txtWfzAddZkz = New System.Windows.Forms.TextBox
        Me.labWfzAddZpz = New System.Windows.Forms.Label
        Me.txtWfzAddqgh = New System.Windows.Forms.TextBox
        Me.txtWfzAddZpzn = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 20)
        Me.Label1.Text = "变化起点里程"
        '
        'txtWfzAddQd
        '
        Me.txtWfzAddQd.Location = New System.Drawing.Point(105, 3)
        Me.txtWfzAddQd.Name = "txtWfzAddQd"
        Me.txtWfzAddQd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfzAddQd.TabIndex = 239
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "起点路基宽度"
        '
        'txtWfzAddQko
        '
        Me.txtWfzAddQko.Location = New System.Drawing.Point(122, 25)
        Me.txtWfzAddQko.Name = "txtWfzAddQko"
        Me.txtWfzAddQko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQko.TabIndex = 241
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 18)
        Me.Label5.Text = "起点一级平台坡度"
        '
        'txtWfzAddQpo
        '
        Me.txtWfzAddQpo.Location = New System.Drawing.Point(122, 47)
        Me.txtWfzAddQpo.Name = "txtWfzAddQpo"
        Me.txtWfzAddQpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQpo.TabIndex = 242
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(13, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 20)
        Me.Label18.Text = "变化终点里程"
        '
        'txtWfzAddZd
        '
        Me.txtWfzAddZd.Location = New System.Drawing.Point(105, 69)
        Me.txtWfzAddZd.Name = "txtWfzAddZd"
        Me.txtWfzAddZd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfzAddZd.TabIndex = 243
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(13, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "终点路基宽度"
        '
        'txtWfzAddZko
        '
        Me.txtWfzAddZko.Location = New System.Drawing.Point(122, 91)
        Me.txtWfzAddZko.Name = "txtWfzAddZko"
        Me.txtWfzAddZko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZko.TabIndex = 245
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(13, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 18)
        Me.Label19.Text = "终点一级平台坡度"
        '
        'txtWfzAddZpo
        '
        Me.txtWfzAddZpo.Location = New System.Drawing.Point(122, 113)
        Me.txtWfzAddZpo.Name = "txtWfzAddZpo"
        Me.txtWfzAddZpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpo.TabIndex = 246
        '
        'butWfzAddOk
        '
        Me.butWfzAddOk.Location = New System.Drawing.Point(36, 137)
        Me.butWfzAddOk.Name = "butWfzAddOk"
        Me.butWfzAddOk.Size = New System.Drawing.Size(72, 20)
        Me.butWfzAddOk.TabIndex = 247
        Me.butWfzAddOk.Text = "确　定"
        '
        'butWfzAddCancel
        '
        Me.butWfzAddCancel.Location = New System.Drawing.Point(138, 137)
        Me.butWfzAddCancel.Name = "butWfzAddCancel"
        Me.butWfzAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butWfzAddCancel.TabIndex = 248
        Me.butWfzAddCancel.Text = "取　消"
        '
        'labWfzAddQgo
        '
        Me.labWfzAddQgo.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQgo.Name = "labWfzAddQgo"
        Me.labWfzAddQgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgo.Text = "起点一级平台高度"
        Me.labWfzAddQgo.Visible = False
        '
        'txtWfzAddQgo
        '
        Me.txtWfzAddQgo.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQgo.Name = "txtWfzAddQgo"
        Me.txtWfzAddQgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQgo.TabIndex = 249
        Me.txtWfzAddQgo.Visible = False
        '
        'labWfzAddQkt
        '
        Me.labWfzAddQkt.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQkt.Name = "labWfzAddQkt"
        Me.labWfzAddQkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQkt.Text = "起点二级平台宽度"
        Me.labWfzAddQkt.Visible = False
        '
        'txtWfzAddQkt
        '
        Me.txtWfzAddQkt.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQkt.Name = "txtWfzAddQkt"
        Me.txtWfzAddQkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQkt.TabIndex = 250
        Me.txtWfzAddQkt.Visible = False
        '
        'labWfzAddQpt
        '
        Me.labWfzAddQpt.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQpt.Name = "labWfzAddQpt"
        Me.labWfzAddQpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQpt.Text = "起点二级平台坡度"
        Me.labWfzAddQpt.Visible = False
        '
        'txtWfzAddqpt
        '
        Me.txtWfzAddqpt.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddqpt.Name = "txtWfzAddqpt"
        Me.txtWfzAddqpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddqpt.TabIndex = 251
        Me.txtWfzAddqpt.Visible = False
        '
        'labWfzAddQgt
        '
        Me.labWfzAddQgt.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQgt.Name = "labWfzAddQgt"
        Me.labWfzAddQgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgt.Text = "起点二级平台高度"
        Me.labWfzAddQgt.Visible = False
        '
        'txtWfzAddQgt
        '
        Me.txtWfzAddQgt.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQgt.Name = "txtWfzAddQgt"
        Me.txtWfzAddQgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQgt.TabIndex = 252
        Me.txtWfzAddQgt.Visible = False
        '
        'labWfzAddQks
        '
        Me.labWfzAddQks.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQks.Name = "labWfzAddQks"
        Me.labWfzAddQks.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQks.Text = "起点三级平台宽度"
        Me.labWfzAddQks.Visible = False
        '
        'txtWfzAddQks
        '
        Me.txtWfzAddQks.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQks.Name = "txtWfzAddQks"
        Me.txtWfzAddQks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQks.TabIndex = 253
        Me.txtWfzAddQks.Visible = False
        '
        'labWfzAddQps
        '
        Me.labWfzAddQps.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQps.Name = "labWfzAddQps"
        Me.labWfzAddQps.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQps.Text = "起点三级平台坡度"
        Me.labWfzAddQps.Visible = False
        '
        'txtWfzAddQps
        '
        Me.txtWfzAddQps.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQps.Name = "txtWfzAddQps"
        Me.txtWfzAddQps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQps.TabIndex = 254
        Me.txtWfzAddQps.Visible = False
        '
        'labWfzAddQgs
        '
        Me.labWfzAddQgs.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQgs.Name = "labWfzAddQgs"
        Me.labWfzAddQgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgs.Text = "起点三级平台高度"
        Me.labWfzAddQgs.Visible = False
        '
        'txtWfzAddQgs
        '
        Me.txtWfzAddQgs.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQgs.Name = "txtWfzAddQgs"
        Me.txtWfzAddQgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQgs.TabIndex = 255
        Me.txtWfzAddQgs.Visible = False
        '
        'labWfzAddQkf
        '
        Me.labWfzAddQkf.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQkf.Name = "labWfzAddQkf"
        Me.labWfzAddQkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQkf.Text = "起点四级平台宽度"
        Me.labWfzAddQkf.Visible = False
        '
        'txtWfzAddQkf
        '
        Me.txtWfzAddQkf.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQkf.Name = "txtWfzAddQkf"
        Me.txtWfzAddQkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQkf.TabIndex = 256
        Me.txtWfzAddQkf.Visible = False
        '
        'labWfzAddQpf
        '
        Me.labWfzAddQpf.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQpf.Name = "labWfzAddQpf"
        Me.labWfzAddQpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQpf.Text = "起点四级平台坡度"
        Me.labWfzAddQpf.Visible = False
        '
        'txtWfzAddQpf
        '
        Me.txtWfzAddQpf.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQpf.Name = "txtWfzAddQpf"
        Me.txtWfzAddQpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQpf.TabIndex = 257
        Me.txtWfzAddQpf.Visible = False
        '
        'labWfzAddQgf
        '
        Me.labWfzAddQgf.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQgf.Name = "labWfzAddQgf"
        Me.labWfzAddQgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgf.Text = "起点四级平台高度"
        Me.labWfzAddQgf.Visible = False
        '
        'txtWfzAddQgf
        '
        Me.txtWfzAddQgf.Location = New System.Drawing.Point(122, 167)
        Me.txtWfzAddQgf.Name = "txtWfzAddQgf"
        Me.txtWfzAddQgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQgf.TabIndex = 258
        Me.txtWfzAddQgf.Visible = False
        '
        'labWfzAddQkv
        '
        Me.labWfzAddQkv.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQkv.Name = "labWfzAddQkv"
        Me.labWfzAddQkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQkv.Text = "起点五级平台宽度"
        Me.labWfzAddQkv.Visible = False
        '
        'txtWfzAddQkv
        '
        Me.txtWfzAddQkv.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQkv.Name = "txtWfzAddQkv"
        Me.txtWfzAddQkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQkv.TabIndex = 259
        Me.txtWfzAddQkv.Visible = False
        '
        'labWfzAddQpv
        '
        Me.labWfzAddQpv.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddQpv.Name = "labWfzAddQpv"
        Me.labWfzAddQpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQpv.Text = "起点五级平台坡度"
        Me.labWfzAddQpv.Visible = False
        '
        'txtWfzAddQpv
        '
        Me.txtWfzAddQpv.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddQpv.Name = "txtWfzAddQpv"
        Me.txtWfzAddQpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQpv.TabIndex = 260
        Me.txtWfzAddQpv.Visible = False
        '
        'labWfzAddZgo
        '
        Me.labWfzAddZgo.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZgo.Name = "labWfzAddZgo"
        Me.labWfzAddZgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgo.Text = "终点一级平台高度"
        Me.labWfzAddZgo.Visible = False
        '
        'txtWfzAddZgo
        '
        Me.txtWfzAddZgo.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZgo.Name = "txtWfzAddZgo"
        Me.txtWfzAddZgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgo.TabIndex = 261
        Me.txtWfzAddZgo.Visible = False
        '
        'labWfzAddZkt
        '
        Me.labWfzAddZkt.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZkt.Name = "labWfzAddZkt"
        Me.labWfzAddZkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZkt.Text = "终点二级平台宽度"
        Me.labWfzAddZkt.Visible = False
        '
        'txtWfzAddZkt
        '
        Me.txtWfzAddZkt.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZkt.Name = "txtWfzAddZkt"
        Me.txtWfzAddZkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZkt.TabIndex = 262
        Me.txtWfzAddZkt.Visible = False
        '
        'labWfzAddZpt
        '
        Me.labWfzAddZpt.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZpt.Name = "labWfzAddZpt"
        Me.labWfzAddZpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZpt.Text = "终点二级平台坡度"
        Me.labWfzAddZpt.Visible = False
        '
        'txtWfzAddZpt
        '
        Me.txtWfzAddZpt.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZpt.Name = "txtWfzAddZpt"
        Me.txtWfzAddZpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpt.TabIndex = 263
        Me.txtWfzAddZpt.Visible = False
        '
        'labWfzAddZgt
        '
        Me.labWfzAddZgt.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZgt.Name = "labWfzAddZgt"
        Me.labWfzAddZgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgt.Text = "终点二级平台高度"
        Me.labWfzAddZgt.Visible = False
        '
        'txtWfzAddZgt
        '
        Me.txtWfzAddZgt.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZgt.Name = "txtWfzAddZgt"
        Me.txtWfzAddZgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgt.TabIndex = 264
        Me.txtWfzAddZgt.Visible = False
        '
        'labWfzAddZks
        '
        Me.labWfzAddZks.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZks.Name = "labWfzAddZks"
        Me.labWfzAddZks.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZks.Text = "终点三级平台宽度"
        Me.labWfzAddZks.Visible = False
        '
        'txtWfzAddZks
        '
        Me.txtWfzAddZks.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddZks.Name = "txtWfzAddZks"
        Me.txtWfzAddZks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZks.TabIndex = 265
        Me.txtWfzAddZks.Visible = False
        '
        'labWfzAddZps
        '
        Me.labWfzAddZps.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZps.Name = "labWfzAddZps"
        Me.labWfzAddZps.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZps.Text = "终点三级平台坡度"
        Me.labWfzAddZps.Visible = False
        '
        'txtWfzAddZps
        '
        Me.txtWfzAddZps.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZps.Name = "txtWfzAddZps"
        Me.txtWfzAddZps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZps.TabIndex = 266
        Me.txtWfzAddZps.Visible = False
        '
        'labWfzAddZgs
        '
        Me.labWfzAddZgs.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZgs.Name = "labWfzAddZgs"
        Me.labWfzAddZgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgs.Text = "终点三级平台高度"
        Me.labWfzAddZgs.Visible = False
        '
        'txtWfzAddZgs
        '
        Me.txtWfzAddZgs.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddZgs.Name = "txtWfzAddZgs"
        Me.txtWfzAddZgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgs.TabIndex = 267
        Me.txtWfzAddZgs.Visible = False
        '
        'labWfzAddZkf
        '
        Me.labWfzAddZkf.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZkf.Name = "labWfzAddZkf"
        Me.labWfzAddZkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZkf.Text = "终点四级平台宽度"
        Me.labWfzAddZkf.Visible = False
        '
        'txtWfzAddZkf
        '
        Me.txtWfzAddZkf.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZkf.Name = "txtWfzAddZkf"
        Me.txtWfzAddZkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZkf.TabIndex = 268
        Me.txtWfzAddZkf.Visible = False
        '
        'labWfzAddZpf
        '
        Me.labWfzAddZpf.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZpf.Name = "labWfzAddZpf"
        Me.labWfzAddZpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZpf.Text = "终点四级平台坡度"
        Me.labWfzAddZpf.Visible = False
        '
        'txtWfzAddZpf
        '
        Me.txtWfzAddZpf.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZpf.Name = "txtWfzAddZpf"
        Me.txtWfzAddZpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpf.TabIndex = 269
        Me.txtWfzAddZpf.Visible = False
        '
        'labWfzAddZgf
        '
        Me.labWfzAddZgf.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZgf.Name = "labWfzAddZgf"
        Me.labWfzAddZgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgf.Text = "终点四级平台高度"
        Me.labWfzAddZgf.Visible = False
        '
        'txtWfzAddZgf
        '
        Me.txtWfzAddZgf.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzAddZgf.Name = "txtWfzAddZgf"
        Me.txtWfzAddZgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgf.TabIndex = 270
        Me.txtWfzAddZgf.Visible = False
        '
        'labWfzAddZkv
        '
        Me.labWfzAddZkv.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZkv.Name = "labWfzAddZkv"
        Me.labWfzAddZkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZkv.Text = "终点五级平台宽度"
        Me.labWfzAddZkv.Visible = False
        '
        'txtWfzAddZkv
        '
        Me.txtWfzAddZkv.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddZkv.Name = "txtWfzAddZkv"
        Me.txtWfzAddZkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZkv.TabIndex = 271
        Me.txtWfzAddZkv.Visible = False
        '
        'labWfzAddZpv
        '
        Me.labWfzAddZpv.Location = New System.Drawing.Point(13, 168)
        Me.labWfzAddZpv.Name = "labWfzAddZpv"
        Me.labWfzAddZpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZpv.Text = "终点五级平台坡度"
        Me.labWfzAddZpv.Visible = False
        '
        'txtWfzAddZpv
        '
        Me.txtWfzAddZpv.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddZpv.Name = "txtWfzAddZpv"
        Me.txtWfzAddZpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpv.TabIndex = 272
        Me.txtWfzAddZpv.Visible = False
        '
        'labWfzAddQgv
        '
        Me.labWfzAddQgv.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddQgv.Name = "labWfzAddQgv"
        Me.labWfzAddQgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgv.Text = "起点五级平台高度"
        Me.labWfzAddQgv.Visible = False
        '
        'txtWfzAddQgv
        '
        Me.txtWfzAddQgv.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzAddQgv.Name = "txtWfzAddQgv"
        Me.txtWfzAddQgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQgv.TabIndex = 307
        Me.txtWfzAddQgv.Visible = False
        '
        'labWfzAddQkx
        '
        Me.labWfzAddQkx.Location = New System.Drawing.Point(13, 171)
        Me.labWfzAddQkx.Name = "labWfzAddQkx"
        Me.labWfzAddQkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQkx.Text = "起点六级平台宽度"
        Me.labWfzAddQkx.Visible = False
        '
        'txtWfzAddQkx
        '
        Me.txtWfzAddQkx.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQkx.Name = "txtWfzAddQkx"
        Me.txtWfzAddQkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQkx.TabIndex = 311
        Me.txtWfzAddQkx.Visible = False
        '
        'labWfzAddQpx
        '
        Me.labWfzAddQpx.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddQpx.Name = "labWfzAddQpx"
        Me.labWfzAddQpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQpx.Text = "起点六级平台坡度"
        Me.labWfzAddQpx.Visible = False
        '
        'txtWfzAddQpx
        '
        Me.txtWfzAddQpx.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzAddQpx.Name = "txtWfzAddQpx"
        Me.txtWfzAddQpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQpx.TabIndex = 315
        Me.txtWfzAddQpx.Visible = False
        '
        'labWfzAddQgx
        '
        Me.labWfzAddQgx.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddQgx.Name = "labWfzAddQgx"
        Me.labWfzAddQgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgx.Text = "起点六级平台高度"
        Me.labWfzAddQgx.Visible = False
        '
        'txtWfzAddQgx
        '
        Me.txtWfzAddQgx.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQgx.Name = "txtWfzAddQgx"
        Me.txtWfzAddQgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQgx.TabIndex = 321
        Me.txtWfzAddQgx.Visible = False
        '
        'labWfzAddQke
        '
        Me.labWfzAddQke.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddQke.Name = "labWfzAddQke"
        Me.labWfzAddQke.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQke.Text = "起点七级平台宽度"
        Me.labWfzAddQke.Visible = False
        '
        'txtWfzAddQke
        '
        Me.txtWfzAddQke.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzAddQke.Name = "txtWfzAddQke"
        Me.txtWfzAddQke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQke.TabIndex = 323
        Me.txtWfzAddQke.Visible = False
        '
        'labWfzAddQpe
        '
        Me.labWfzAddQpe.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddQpe.Name = "labWfzAddQpe"
        Me.labWfzAddQpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQpe.Text = "起点七级平台坡度"
        Me.labWfzAddQpe.Visible = False
        '
        'txtWfzAddQpe
        '
        Me.txtWfzAddQpe.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzAddQpe.Name = "txtWfzAddQpe"
        Me.txtWfzAddQpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQpe.TabIndex = 325
        Me.txtWfzAddQpe.Visible = False
        '
        'labWfzAddQge
        '
        Me.labWfzAddQge.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQge.Name = "labWfzAddQge"
        Me.labWfzAddQge.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQge.Text = "起点七级平台高度"
        Me.labWfzAddQge.Visible = False
        '
        'txtWfzAddQge
        '
        Me.txtWfzAddQge.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddQge.Name = "txtWfzAddQge"
        Me.txtWfzAddQge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQge.TabIndex = 333
        Me.txtWfzAddQge.Visible = False
        '
        'labWfzAddQkh
        '
        Me.labWfzAddQkh.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQkh.Name = "labWfzAddQkh"
        Me.labWfzAddQkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQkh.Text = "起点八级平台宽度"
        Me.labWfzAddQkh.Visible = False
        '
        'txtWfzAddQkh
        '
        Me.txtWfzAddQkh.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQkh.Name = "txtWfzAddQkh"
        Me.txtWfzAddQkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQkh.TabIndex = 335
        Me.txtWfzAddQkh.Visible = False
        '
        'labWfzAddQph
        '
        Me.labWfzAddQph.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQph.Name = "labWfzAddQph"
        Me.labWfzAddQph.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQph.Text = "起点八级平台坡度"
        Me.labWfzAddQph.Visible = False
        '
        'txtWfzAddQph
        '
        Me.txtWfzAddQph.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQph.Name = "txtWfzAddQph"
        Me.txtWfzAddQph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQph.TabIndex = 337
        Me.txtWfzAddQph.Visible = False
        '
        'labWfzAddQgh
        '
        Me.labWfzAddQgh.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQgh.Name = "labWfzAddQgh"
        Me.labWfzAddQgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgh.Text = "起点八级平台高度"
        Me.labWfzAddQgh.Visible = False
        '
        'labWfzAddQkn
        '
        Me.labWfzAddQkn.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQkn.Name = "labWfzAddQkn"
        Me.labWfzAddQkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQkn.Text = "起点九级平台宽度"
        Me.labWfzAddQkn.Visible = False
        '
        'labWfzAddQpn
        '
        Me.labWfzAddQpn.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQpn.Name = "labWfzAddQpn"
        Me.labWfzAddQpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQpn.Text = "起点九级平台坡度"
        Me.labWfzAddQpn.Visible = False
        '
        'labWfzAddQgn
        '
        Me.labWfzAddQgn.Location = New System.Drawing.Point(13, 180)
        Me.labWfzAddQgn.Name = "labWfzAddQgn"
        Me.labWfzAddQgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQgn.Text = "起点九级平台高度"
        Me.labWfzAddQgn.Visible = False
        '
        'txtWfzAddQgn
        '
        Me.txtWfzAddQgn.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQgn.Name = "txtWfzAddQgn"
        Me.txtWfzAddQgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQgn.TabIndex = 357
        Me.txtWfzAddQgn.Visible = False
        '
        'labWfzAddQkz
        '
        Me.labWfzAddQkz.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQkz.Name = "labWfzAddQkz"
        Me.labWfzAddQkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQkz.Text = "起点十级平台宽度"
        Me.labWfzAddQkz.Visible = False
        '
        'txtWfzAddQkz
        '
        Me.txtWfzAddQkz.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQkz.Name = "txtWfzAddQkz"
        Me.txtWfzAddQkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQkz.TabIndex = 359
        Me.txtWfzAddQkz.Visible = False
        '
        'labWfzAddQpz
        '
        Me.labWfzAddQpz.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddQpz.Name = "labWfzAddQpz"
        Me.labWfzAddQpz.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddQpz.Text = "起点十级平台坡度"
        Me.labWfzAddQpz.Visible = False
        '
        'txtWfzAddQpz
        '
        Me.txtWfzAddQpz.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddQpz.Name = "txtWfzAddQpz"
        Me.txtWfzAddQpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQpz.TabIndex = 361
        Me.txtWfzAddQpz.Visible = False
        '
        'labWfzAddZgv
        '
        Me.labWfzAddZgv.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddZgv.Name = "labWfzAddZgv"
        Me.labWfzAddZgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgv.Text = "终点五级平台高度"
        Me.labWfzAddZgv.Visible = False
        '
        'txtWfzAddZgv
        '
        Me.txtWfzAddZgv.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddZgv.Name = "txtWfzAddZgv"
        Me.txtWfzAddZgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgv.TabIndex = 369
        Me.txtWfzAddZgv.Visible = False
        '
        'labWfzAddZkx
        '
        Me.labWfzAddZkx.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddZkx.Name = "labWfzAddZkx"
        Me.labWfzAddZkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZkx.Text = "终点六级平台宽度"
        Me.labWfzAddZkx.Visible = False
        '
        'txtWfzAddZkx
        '
        Me.txtWfzAddZkx.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZkx.Name = "txtWfzAddZkx"
        Me.txtWfzAddZkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZkx.TabIndex = 371
        Me.txtWfzAddZkx.Visible = False
        '
        'labWfzAddZpx
        '
        Me.labWfzAddZpx.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddZpx.Name = "labWfzAddZpx"
        Me.labWfzAddZpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZpx.Text = "终点六级平台坡度"
        Me.labWfzAddZpx.Visible = False
        '
        'txtWfzAddZpx
        '
        Me.txtWfzAddZpx.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZpx.Name = "txtWfzAddZpx"
        Me.txtWfzAddZpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpx.TabIndex = 373
        Me.txtWfzAddZpx.Visible = False
        '
        'labWfzAddZgx
        '
        Me.labWfzAddZgx.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddZgx.Name = "labWfzAddZgx"
        Me.labWfzAddZgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgx.Text = "终点六级平台高度"
        Me.labWfzAddZgx.Visible = False
        '
        'txtWfzAddZgx
        '
        Me.txtWfzAddZgx.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZgx.Name = "txtWfzAddZgx"
        Me.txtWfzAddZgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgx.TabIndex = 381
        Me.txtWfzAddZgx.Visible = False
        '
        'labWfzAddZke
        '
        Me.labWfzAddZke.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddZke.Name = "labWfzAddZke"
        Me.labWfzAddZke.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZke.Text = "终点七级平台宽度"
        Me.labWfzAddZke.Visible = False
        '
        'txtWfzAddZke
        '
        Me.txtWfzAddZke.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddZke.Name = "txtWfzAddZke"
        Me.txtWfzAddZke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZke.TabIndex = 383
        Me.txtWfzAddZke.Visible = False
        '
        'labWfzAddZpe
        '
        Me.labWfzAddZpe.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddZpe.Name = "labWfzAddZpe"
        Me.labWfzAddZpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZpe.Text = "终点七级平台坡度"
        Me.labWfzAddZpe.Visible = False
        '
        'txtWfzAddZpe
        '
        Me.txtWfzAddZpe.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZpe.Name = "txtWfzAddZpe"
        Me.txtWfzAddZpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpe.TabIndex = 385
        Me.txtWfzAddZpe.Visible = False
        '
        'labWfzAddZge
        '
        Me.labWfzAddZge.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddZge.Name = "labWfzAddZge"
        Me.labWfzAddZge.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZge.Text = "终点七级平台高度"
        Me.labWfzAddZge.Visible = False
        '
        'txtWfzAddZge
        '
        Me.txtWfzAddZge.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZge.Name = "txtWfzAddZge"
        Me.txtWfzAddZge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZge.TabIndex = 393
        Me.txtWfzAddZge.Visible = False
        '
        'labWfzAddZkh
        '
        Me.labWfzAddZkh.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddZkh.Name = "labWfzAddZkh"
        Me.labWfzAddZkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZkh.Text = "终点八级平台宽度"
        Me.labWfzAddZkh.Visible = False
        '
        'txtWfzAddZkh
        '
        Me.txtWfzAddZkh.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZkh.Name = "txtWfzAddZkh"
        Me.txtWfzAddZkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZkh.TabIndex = 395
        Me.txtWfzAddZkh.Visible = False
        '
        'labWfzAddZph
        '
        Me.labWfzAddZph.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddZph.Name = "labWfzAddZph"
        Me.labWfzAddZph.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZph.Text = "终点八级平台坡度"
        Me.labWfzAddZph.Visible = False
        '
        'txtWfzAddZph
        '
        Me.txtWfzAddZph.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZph.Name = "txtWfzAddZph"
        Me.txtWfzAddZph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZph.TabIndex = 397
        Me.txtWfzAddZph.Visible = False
        '
        'labWfzAddZgh
        '
        Me.labWfzAddZgh.Location = New System.Drawing.Point(13, 177)
        Me.labWfzAddZgh.Name = "labWfzAddZgh"
        Me.labWfzAddZgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgh.Text = "终点八级平台高度"
        Me.labWfzAddZgh.Visible = False
        '
        'txtWfzAddZgh
        '
        Me.txtWfzAddZgh.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZgh.Name = "txtWfzAddZgh"
        Me.txtWfzAddZgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgh.TabIndex = 405
        Me.txtWfzAddZgh.Visible = False
        '
        'labWfzAddZkn
        '
        Me.labWfzAddZkn.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddZkn.Name = "labWfzAddZkn"
        Me.labWfzAddZkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZkn.Text = "终点九级平台宽度"
        Me.labWfzAddZkn.Visible = False
        '
        'txtWfzAddZkn
        '
        Me.txtWfzAddZkn.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzAddZkn.Name = "txtWfzAddZkn"
        Me.txtWfzAddZkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZkn.TabIndex = 407
        Me.txtWfzAddZkn.Visible = False
        '
        'labWfzAddZpn
        '
        Me.labWfzAddZpn.Location = New System.Drawing.Point(13, 174)
        Me.labWfzAddZpn.Name = "labWfzAddZpn"
        Me.labWfzAddZpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZpn.Text = "终点九级平台坡度"
        Me.labWfzAddZpn.Visible = False
        '
        'txtWfzAddZpz
        '
        Me.txtWfzAddZpz.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzAddZpz.Name = "txtWfzAddZpz"
        Me.txtWfzAddZpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpz.TabIndex = 408
        Me.txtWfzAddZpz.Visible = False
        '
        'txtWfzAddZpn
        '
        Me.txtWfzAddZpn.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzAddZpn.Name = "txtWfzAddZpn"
        Me.txtWfzAddZpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpn.TabIndex = 409
        Me.txtWfzAddZpn.Visible = False
        '
        'labWfzAddZgn
        '
        Me.labWfzAddZgn.Location = New System.Drawing.Point(13, 183)
        Me.labWfzAddZgn.Name = "labWfzAddZgn"
        Me.labWfzAddZgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZgn.Text = "终点九级平台高度"
        Me.labWfzAddZgn.Visible = False
        '
        'txtWfzAddQpn
        '
        Me.txtWfzAddQpn.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddQpn.Name = "txtWfzAddQpn"
        Me.txtWfzAddQpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQpn.TabIndex = 416
        Me.txtWfzAddQpn.Visible = False
        '
        'txtWfzAddZgn
        '
        Me.txtWfzAddZgn.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzAddZgn.Name = "txtWfzAddZgn"
        Me.txtWfzAddZgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZgn.TabIndex = 417
        Me.txtWfzAddZgn.Visible = False
        '
        'labWfzAddZkz
        '
        Me.labWfzAddZkz.Location = New System.Drawing.Point(13, 180)
        Me.labWfzAddZkz.Name = "labWfzAddZkz"
        Me.labWfzAddZkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfzAddZkz.Text = "终点十级平台宽度"
        Me.labWfzAddZkz.Visible = False
        '
        'txtWfzAddQkn
        '
        Me.txtWfzAddQkn.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddQkn.Name = "txtWfzAddQkn"
        Me.txtWfzAddQkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddQkn.TabIndex = 418
        Me.txtWfzAddQkn.Visible = False
        '
        'txtWfzAddZkz
        '
        Me.txtWfzAddZkz.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddZkz.Name = "txtWfzAddZkz"
        Me.txtWfzAddZkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZkz.TabIndex = 419
        Me.txtWfzAddZkz.Visible = False
        '
        'labWfzAddZpz
        '
        Me.labWfzAddZpz.Location = New System.Drawing.Point(13, 180)
        Me.labWfzAddZpz.Name = "labWfzAddZpz"
        Me.labWfzAddZpz.Size = New System.Drawing.Size(108, 18)
        Me.labWfzAddZpz.Text = "终点十级平台坡度"
        Me.labWfzAddZpz.Visible = False
        '
        'txtWfzAddqgh
        '
        Me.txtWfzAddqgh.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzAddqgh.Name = "txtWfzAddqgh"
        Me.txtWfzAddqgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddqgh.TabIndex = 420
        Me.txtWfzAddqgh.Visible = False
        '
        'txtWfzAddZpzn
        '
        Me.txtWfzAddZpzn.Location = New System.Drawing.Point(122, 177)
        Me.txtWfzAddZpzn.Name = "txtWfzAddZpzn"
        Me.txtWfzAddZpzn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzAddZpzn.TabIndex = 421
        Me.txtWfzAddZpzn.Visible = False
        '
        'frmWfzAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtWfzAddZpzn)
        Me.Controls.Add(Me.txtWfzAddqgh)
        Me.Controls.Add(Me.labWfzAddZpz)
        Me.Controls.Add(Me.txtWfzAddZkz)
        Me.Controls.Add(Me.txtWfzAddQkn)
        Me.Controls.Add(Me.labWfzAddZkz)
        Me.Controls.Add(Me.txtWfzAddZgn)
        Me.Controls.Add(Me.txtWfzAddQpn)
        Me.Controls.Add(Me.labWfzAddZgn)
        Me.Controls.Add(Me.txtWfzAddZpn)
        Me.Controls.Add(Me.txtWfzAddZpz)
        Me.Controls.Add(Me.labWfzAddZpn)
        Me.Controls.Add(Me.txtWfzAddZkn)
        Me.Controls.Add(Me.labWfzAddZkn)
        Me.Controls.Add(Me.txtWfzAddZgh)
        Me.Controls.Add(Me.labWfzAddZgh)
        Me.Controls.Add(Me.txtWfzAddZph)
        Me.Controls.Add(Me.labWfzAddZph)
        Me.Controls.Add(Me.txtWfzAddZkh)
        Me.Controls.Add(Me.labWfzAddZkh)
        Me.Controls.Add(Me.txtWfzAddZge)
        Me.Controls.Add(Me.labWfzAddZge)
        Me.Controls.Add(Me.txtWfzAddZpe)
        Me.Controls.Add(Me.labWfzAddZpe)
        Me.Controls.Add(Me.txtWfzAddZke)
        Me.Controls.Add(Me.labWfzAddZke)
        Me.Controls.Add(Me.txtWfzAddZgx)
        Me.Controls.Add(Me.labWfzAddZgx)
        Me.Controls.Add(Me.txtWfzAddZpx)
        Me.Controls.Add(Me.labWfzAddZpx)
        Me.Controls.Add(Me.txtWfzAddZkx)
        Me.Controls.Add(Me.labWfzAddZkx)
        Me.Controls.Add(Me.txtWfzAddZgv)
        Me.Controls.Add(Me.labWfzAddZgv)
        Me.Controls.Add(Me.txtWfzAddQpz)
        Me.Controls.Add(Me.labWfzAddQpz)
        Me.Controls.Add(Me.txtWfzAddQkz)
        Me.Controls.Add(Me.labWfzAddQkz)
        Me.Controls.Add(Me.txtWfzAddQgn)
        Me.Controls.Add(Me.labWfzAddQgn)
        Me.Controls.Add(Me.labWfzAddQpn)
        Me.Controls.Add(Me.labWfzAddQkn)
        Me.Controls.Add(Me.labWfzAddQgh)
        Me.Controls.Add(Me.txtWfzAddQph)
        Me.Controls.Add(Me.labWfzAddQph)
        Me.Controls.Add(Me.txtWfzAddQkh)
        Me.Controls.Add(Me.labWfzAddQkh)
        Me.Controls.Add(Me.txtWfzAddQge)
        Me.Controls.Add(Me.labWfzAddQge)
        Me.Controls.Add(Me.txtWfzAddQpe)
        Me.Controls.Add(Me.labWfzAddQpe)
        Me.Controls.Add(Me.txtWfzAddQke)
        Me.Controls.Add(Me.labWfzAddQke)
        Me.Controls.Add(Me.txtWfzAddQgx)
        Me.Controls.Add(Me.labWfzAddQgx)
        Me.Controls.Add(Me.txtWfzAddQpx)
        Me.Controls.Add(Me.labWfzAddQpx)
        Me.Controls.Add(Me.txtWfzAddQkx)
        Me.Controls.Add(Me.labWfzAddQkx)
        Me.Controls.Add(Me.txtWfzAddQgv)
        Me.Controls.Add(Me.labWfzAddQgv)
        Me.Controls.Add(Me.txtWfzAddZpv)
        Me.Controls.Add(Me.labWfzAddZpv)
        Me.Controls.Add(Me.txtWfzAddZkv)
        Me.Controls.Add(Me.labWfzAddZkv)
        Me.Controls.Add(Me.txtWfzAddZgf)
        Me.Controls.Add(Me.labWfzAddZgf)
        Me.Controls.Add(Me.txtWfzAddZpf)
        Me.Controls.Add(Me.labWfzAddZpf)
        Me.Controls.Add(Me.txtWfzAddZkf)
        Me.Controls.Add(Me.labWfzAddZkf)
        Me.Controls.Add(Me.txtWfzAddZgs)
        Me.Controls.Add(Me.labWfzAddZgs)
        Me.Controls.Add(Me.txtWfzAddZps)
        Me.Controls.Add(Me.labWfzAddZps)
        Me.Controls.Add(Me.txtWfzAddZks)
        Me.Controls.Add(Me.labWfzAddZks)
        Me.Controls.Add(Me.txtWfzAddZgt)
        Me.Controls.Add(Me.labWfzAddZgt)
        Me.Controls.Add(Me.txtWfzAddZpt)
        Me.Controls.Add(Me.labWfzAddZpt)
        Me.Controls.Add(Me.txtWfzAddZkt)
        Me.Controls.Add(Me.labWfzAddZkt)
        Me.Controls.Add(Me.txtWfzAddZgo)
        Me.Controls.Add(Me.labWfzAddZgo)
        Me.Controls.Add(Me.txtWfzAddQpv)
        Me.Controls.Add(Me.labWfzAddQpv)
        Me.Controls.Add(Me.txtWfzAddQkv)
        Me.Controls.Add(Me.labWfzAddQkv)
        Me.Controls.Add(Me.txtWfzAddQgf)
        Me.Controls.Add(Me.labWfzAddQgf)
        Me.Controls.Add(Me.txtWfzAddQpf)
        Me.Controls.Add(Me.labWfzAddQpf)
        Me.Controls.Add(Me.txtWfzAddQkf)
        Me.Controls.Add(Me.labWfzAddQkf)
        Me.Controls.Add(Me.txtWfzAddQgs)
        Me.Controls.Add(Me.labWfzAddQgs)
        Me.Controls.Add(Me.txtWfzAddQps)
        Me.Controls.Add(Me.labWfzAddQps)
        Me.Controls.Add(Me.txtWfzAddQks)
        Me.Controls.Add(Me.labWfzAddQks)
        Me.Controls.Add(Me.txtWfzAddQgt)
        Me.Controls.Add(Me.labWfzAddQgt)
        Me.Controls.Add(Me.txtWfzAddqpt)
        Me.Controls.Add(Me.labWfzAddQpt)
        Me.Controls.Add(Me.txtWfzAddQkt)
        Me.Controls.Add(Me.labWfzAddQkt)
        Me.Controls.Add(Me.txtWfzAddQgo)
        Me.Controls.Add(Me.labWfzAddQgo)
        Me.Controls.Add(Me.butWfzAddCancel)
        Me.Controls.Add(Me.butWfzAddOk)
        Me.Controls.Add(Me.txtWfzAddZpo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtWfzAddZko)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtWfzAddZd)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtWfzAddQpo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtWfzAddQko)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtWfzAddQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmWfzAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
