Partial Public Class frmtfyAdd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.txtTfyAddZpv = New System.Windows.Forms.TextBox
        Me.labTfyAddZpv = New System.Windows.Forms.Label
        Me.txtTfyAddZkv = New System.Windows.Forms.TextBox
        Me.labTfyAddZkv = New System.Windows.Forms.Label
        Me.txtTfyAddZgf = New System.Windows.Forms.TextBox
        Me.labTfyAddZgf = New System.Windows.Forms.Label
        Me.txtTfyAddZpf = New System.Windows.Forms.TextBox
        Me.labTfyAddZpf = New System.Windows.Forms.Label
        Me.txtTfyAddZkf = New System.Windows.Forms.TextBox
        Me.labTfyAddZkf = New System.Windows.Forms.Label
        Me.txtTfyAddZgs = New System.Windows.Forms.TextBox
        Me.labTfyAddZgs = New System.Windows.Forms.Label
        Me.txtTfyAddZps = New System.Windows.Forms.TextBox
        Me.labTfyAddZps = New System.Windows.Forms.Label
        Me.txtTfyAddZks = New System.Windows.Forms.TextBox
        Me.labTfyAddZks = New System.Windows.Forms.Label
        Me.txtTfyAddZgt = New System.Windows.Forms.TextBox
        Me.labTfyAddZgt = New System.Windows.Forms.Label
        Me.txtTfyAddZpt = New System.Windows.Forms.TextBox
        Me.labTfyAddZpt = New System.Windows.Forms.Label
        Me.txtTfyAddZkt = New System.Windows.Forms.TextBox
        Me.labTfyAddZkt = New System.Windows.Forms.Label
        Me.txtTfyAddZgo = New System.Windows.Forms.TextBox
        Me.labTfyAddZgo = New System.Windows.Forms.Label
        Me.txtTfyAddQpv = New System.Windows.Forms.TextBox
        Me.labTfyAddQpv = New System.Windows.Forms.Label
        Me.txtTfyAddQkv = New System.Windows.Forms.TextBox
        Me.labTfyAddQkv = New System.Windows.Forms.Label
        Me.txtTfyAddQgf = New System.Windows.Forms.TextBox
        Me.labTfyAddQgf = New System.Windows.Forms.Label
        Me.txtTfyAddQpf = New System.Windows.Forms.TextBox
        Me.labTfyAddQpf = New System.Windows.Forms.Label
        Me.txtTfyAddQkf = New System.Windows.Forms.TextBox
        Me.labTfyAddQkf = New System.Windows.Forms.Label
        Me.txtTfyAddQgs = New System.Windows.Forms.TextBox
        Me.labTfyAddQgs = New System.Windows.Forms.Label
        Me.txtTfyAddQps = New System.Windows.Forms.TextBox
        Me.labTfyAddQps = New System.Windows.Forms.Label
        Me.txtTfyAddQks = New System.Windows.Forms.TextBox
        Me.labTfyAddQks = New System.Windows.Forms.Label
        Me.txtTfyAddQgt = New System.Windows.Forms.TextBox
        Me.labTfyAddQgt = New System.Windows.Forms.Label
        Me.txtTfyAddqpt = New System.Windows.Forms.TextBox
        Me.labTfyAddQpt = New System.Windows.Forms.Label
        Me.txtTfyAddQkt = New System.Windows.Forms.TextBox
        Me.labTfyAddQkt = New System.Windows.Forms.Label
        Me.txtTfyAddQgo = New System.Windows.Forms.TextBox
        Me.labTfyAddQgo = New System.Windows.Forms.Label
        Me.butTfyAddCancel = New System.Windows.Forms.Button
        Me.butTfyAddOk = New System.Windows.Forms.Button
        Me.txtTfyAddZpo = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtTfyAddZko = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtTfyAddZd = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtTfyAddQpo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtTfyAddQko = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTfyAddQd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtTfyAddZpv
        '
        Me.txtTfyAddZpv.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZpv.Name = "txtTfyAddZpv"
        Me.txtTfyAddZpv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZpv.TabIndex = 272
        Me.txtTfyAddZpv.Visible = False
        '
        'labTfyAddZpv
        '
        Me.labTfyAddZpv.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZpv.Name = "labTfyAddZpv"
        Me.labTfyAddZpv.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZpv.Text = "终点五级平台坡度"
        Me.labTfyAddZpv.Visible = False
        '
        'txtTfyAddZkv
        '
        Me.txtTfyAddZkv.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZkv.Name = "txtTfyAddZkv"
        Me.txtTfyAddZkv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZkv.TabIndex = 271
        Me.txtTfyAddZkv.Visible = False
        '
        'labTfyAddZkv
        '
        Me.labTfyAddZkv.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZkv.Name = "labTfyAddZkv"
        Me.labTfyAddZkv.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZkv.Text = "终点五级平台宽度"
        Me.labTfyAddZkv.Visible = False
        '
        'txtTfyAddZgf
        '
        Me.txtTfyAddZgf.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZgf.Name = "txtTfyAddZgf"
        Me.txtTfyAddZgf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZgf.TabIndex = 270
        Me.txtTfyAddZgf.Visible = False
        '
        'labTfyAddZgf
        '
        Me.labTfyAddZgf.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddZgf.Name = "labTfyAddZgf"
        Me.labTfyAddZgf.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZgf.Text = "终点四级平台高度"
        Me.labTfyAddZgf.Visible = False
        '
        'txtTfyAddZpf
        '
        Me.txtTfyAddZpf.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZpf.Name = "txtTfyAddZpf"
        Me.txtTfyAddZpf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZpf.TabIndex = 269
        Me.txtTfyAddZpf.Visible = False
        '
        'labTfyAddZpf
        '
        Me.labTfyAddZpf.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZpf.Name = "labTfyAddZpf"
        Me.labTfyAddZpf.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZpf.Text = "终点四级平台坡度"
        Me.labTfyAddZpf.Visible = False
        '
        'txtTfyAddZkf
        '
        Me.txtTfyAddZkf.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZkf.Name = "txtTfyAddZkf"
        Me.txtTfyAddZkf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZkf.TabIndex = 268
        Me.txtTfyAddZkf.Visible = False
        '
        'labTfyAddZkf
        '
        Me.labTfyAddZkf.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZkf.Name = "labTfyAddZkf"
        Me.labTfyAddZkf.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZkf.Text = "终点四级平台宽度"
        Me.labTfyAddZkf.Visible = False
        '
        'txtTfyAddZgs
        '
        Me.txtTfyAddZgs.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZgs.Name = "txtTfyAddZgs"
        Me.txtTfyAddZgs.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZgs.TabIndex = 267
        Me.txtTfyAddZgs.Visible = False
        '
        'labTfyAddZgs
        '
        Me.labTfyAddZgs.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZgs.Name = "labTfyAddZgs"
        Me.labTfyAddZgs.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZgs.Text = "终点三级平台高度"
        Me.labTfyAddZgs.Visible = False
        '
        'txtTfyAddZps
        '
        Me.txtTfyAddZps.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZps.Name = "txtTfyAddZps"
        Me.txtTfyAddZps.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZps.TabIndex = 266
        Me.txtTfyAddZps.Visible = False
        '
        'labTfyAddZps
        '
        Me.labTfyAddZps.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZps.Name = "labTfyAddZps"
        Me.labTfyAddZps.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZps.Text = "终点三级平台坡度"
        Me.labTfyAddZps.Visible = False
        '
        'txtTfyAddZks
        '
        Me.txtTfyAddZks.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZks.Name = "txtTfyAddZks"
        Me.txtTfyAddZks.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZks.TabIndex = 265
        Me.txtTfyAddZks.Visible = False
        '
        'labTfyAddZks
        '
        Me.labTfyAddZks.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZks.Name = "labTfyAddZks"
        Me.labTfyAddZks.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZks.Text = "终点三级平台宽度"
        Me.labTfyAddZks.Visible = False
        '
        'txtTfyAddZgt
        '
        Me.txtTfyAddZgt.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZgt.Name = "txtTfyAddZgt"
        Me.txtTfyAddZgt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZgt.TabIndex = 264
        Me.txtTfyAddZgt.Visible = False
        '
        'labTfyAddZgt
        '
        Me.labTfyAddZgt.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZgt.Name = "labTfyAddZgt"
        Me.labTfyAddZgt.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZgt.Text = "终点二级平台高度"
        Me.labTfyAddZgt.Visible = False
        '
        'txtTfyAddZpt
        '
        Me.txtTfyAddZpt.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZpt.Name = "txtTfyAddZpt"
        Me.txtTfyAddZpt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZpt.TabIndex = 263
        Me.txtTfyAddZpt.Visible = False
        '
        'labTfyAddZpt
        '
        Me.labTfyAddZpt.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddZpt.Name = "labTfyAddZpt"
        Me.labTfyAddZpt.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZpt.Text = "终点二级平台坡度"
        Me.labTfyAddZpt.Visible = False
        '
        'txtTfyAddZkt
        '
        Me.txtTfyAddZkt.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZkt.Name = "txtTfyAddZkt"
        Me.txtTfyAddZkt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZkt.TabIndex = 262
        Me.txtTfyAddZkt.Visible = False
        '
        'labTfyAddZkt
        '
        Me.labTfyAddZkt.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZkt.Name = "labTfyAddZkt"
        Me.labTfyAddZkt.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZkt.Text = "终点二级平台宽度"
        Me.labTfyAddZkt.Visible = False
        '
        'txtTfyAddZgo
        '
        Me.txtTfyAddZgo.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddZgo.Name = "txtTfyAddZgo"
        Me.txtTfyAddZgo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZgo.TabIndex = 261
        Me.txtTfyAddZgo.Visible = False
        '
        'labTfyAddZgo
        '
        Me.labTfyAddZgo.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddZgo.Name = "labTfyAddZgo"
        Me.labTfyAddZgo.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddZgo.Text = "终点一级平台高度"
        Me.labTfyAddZgo.Visible = False
        '
        'txtTfyAddQpv
        '
        Me.txtTfyAddQpv.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQpv.Name = "txtTfyAddQpv"
        Me.txtTfyAddQpv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQpv.TabIndex = 260
        Me.txtTfyAddQpv.Visible = False
        '
        'labTfyAddQpv
        '
        Me.labTfyAddQpv.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddQpv.Name = "labTfyAddQpv"
        Me.labTfyAddQpv.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQpv.Text = "起点五级平台坡度"
        Me.labTfyAddQpv.Visible = False
        '
        'txtTfyAddQkv
        '
        Me.txtTfyAddQkv.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQkv.Name = "txtTfyAddQkv"
        Me.txtTfyAddQkv.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQkv.TabIndex = 259
        Me.txtTfyAddQkv.Visible = False
        '
        'labTfyAddQkv
        '
        Me.labTfyAddQkv.Location = New System.Drawing.Point(13, 166)
        Me.labTfyAddQkv.Name = "labTfyAddQkv"
        Me.labTfyAddQkv.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQkv.Text = "起点五级平台宽度"
        Me.labTfyAddQkv.Visible = False
        '
        'txtTfyAddQgf
        '
        Me.txtTfyAddQgf.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQgf.Name = "txtTfyAddQgf"
        Me.txtTfyAddQgf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQgf.TabIndex = 258
        Me.txtTfyAddQgf.Visible = False
        '
        'labTfyAddQgf
        '
        Me.labTfyAddQgf.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQgf.Name = "labTfyAddQgf"
        Me.labTfyAddQgf.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQgf.Text = "起点四级平台高度"
        Me.labTfyAddQgf.Visible = False
        '
        'txtTfyAddQpf
        '
        Me.txtTfyAddQpf.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQpf.Name = "txtTfyAddQpf"
        Me.txtTfyAddQpf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQpf.TabIndex = 257
        Me.txtTfyAddQpf.Visible = False
        '
        'labTfyAddQpf
        '
        Me.labTfyAddQpf.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQpf.Name = "labTfyAddQpf"
        Me.labTfyAddQpf.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQpf.Text = "起点四级平台坡度"
        Me.labTfyAddQpf.Visible = False
        '
        'txtTfyAddQkf
        '
        Me.txtTfyAddQkf.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQkf.Name = "txtTfyAddQkf"
        Me.txtTfyAddQkf.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQkf.TabIndex = 256
        Me.txtTfyAddQkf.Visible = False
        '
        'labTfyAddQkf
        '
        Me.labTfyAddQkf.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQkf.Name = "labTfyAddQkf"
        Me.labTfyAddQkf.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQkf.Text = "起点四级平台宽度"
        Me.labTfyAddQkf.Visible = False
        '
        'txtTfyAddQgs
        '
        Me.txtTfyAddQgs.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQgs.Name = "txtTfyAddQgs"
        Me.txtTfyAddQgs.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQgs.TabIndex = 255
        Me.txtTfyAddQgs.Visible = False
        '
        'labTfyAddQgs
        '
        Me.labTfyAddQgs.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQgs.Name = "labTfyAddQgs"
        Me.labTfyAddQgs.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQgs.Text = "起点三级平台高度"
        Me.labTfyAddQgs.Visible = False
        '
        'txtTfyAddQps
        '
        Me.txtTfyAddQps.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQps.Name = "txtTfyAddQps"
        Me.txtTfyAddQps.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQps.TabIndex = 254
        Me.txtTfyAddQps.Visible = False
        '
        'labTfyAddQps
        '
        Me.labTfyAddQps.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQps.Name = "labTfyAddQps"
        Me.labTfyAddQps.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQps.Text = "起点三级平台坡度"
        Me.labTfyAddQps.Visible = False
        '
        'txtTfyAddQks
        '
        Me.txtTfyAddQks.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQks.Name = "txtTfyAddQks"
        Me.txtTfyAddQks.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQks.TabIndex = 253
        Me.txtTfyAddQks.Visible = False
        '
        'labTfyAddQks
        '
        Me.labTfyAddQks.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQks.Name = "labTfyAddQks"
        Me.labTfyAddQks.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQks.Text = "起点三级平台宽度"
        Me.labTfyAddQks.Visible = False
        '
        'txtTfyAddQgt
        '
        Me.txtTfyAddQgt.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQgt.Name = "txtTfyAddQgt"
        Me.txtTfyAddQgt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQgt.TabIndex = 252
        Me.txtTfyAddQgt.Visible = False
        '
        'labTfyAddQgt
        '
        Me.labTfyAddQgt.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQgt.Name = "labTfyAddQgt"
        Me.labTfyAddQgt.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQgt.Text = "起点二级平台高度"
        Me.labTfyAddQgt.Visible = False
        '
        'txtTfyAddqpt
        '
        Me.txtTfyAddqpt.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddqpt.Name = "txtTfyAddqpt"
        Me.txtTfyAddqpt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddqpt.TabIndex = 251
        Me.txtTfyAddqpt.Visible = False
        '
        'labTfyAddQpt
        '
        Me.labTfyAddQpt.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQpt.Name = "labTfyAddQpt"
        Me.labTfyAddQpt.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQpt.Text = "起点二级平台坡度"
        Me.labTfyAddQpt.Visible = False
        '
        'txtTfyAddQkt
        '
        Me.txtTfyAddQkt.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQkt.Name = "txtTfyAddQkt"
        Me.txtTfyAddQkt.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQkt.TabIndex = 250
        Me.txtTfyAddQkt.Visible = False
        '
        'labTfyAddQkt
        '
        Me.labTfyAddQkt.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQkt.Name = "labTfyAddQkt"
        Me.labTfyAddQkt.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQkt.Text = "起点二级平台宽度"
        Me.labTfyAddQkt.Visible = False
        '
        'txtTfyAddQgo
        '
        Me.txtTfyAddQgo.Location = New System.Drawing.Point(122, 163)
        Me.txtTfyAddQgo.Name = "txtTfyAddQgo"
        Me.txtTfyAddQgo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQgo.TabIndex = 249
        Me.txtTfyAddQgo.Visible = False
        '
        'labTfyAddQgo
        '
        Me.labTfyAddQgo.Location = New System.Drawing.Point(13, 163)
        Me.labTfyAddQgo.Name = "labTfyAddQgo"
        Me.labTfyAddQgo.Size = New System.Drawing.Size(113, 18)
        Me.labTfyAddQgo.Text = "起点一级平台高度"
        Me.labTfyAddQgo.Visible = False
        '
        'butTfyAddCancel
        '
        Me.butTfyAddCancel.Location = New System.Drawing.Point(138, 137)
        Me.butTfyAddCancel.Name = "butTfyAddCancel"
        Me.butTfyAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butTfyAddCancel.TabIndex = 248
        Me.butTfyAddCancel.Text = "取　消"
        '
        'butTfyAddOk
        '
        Me.butTfyAddOk.Location = New System.Drawing.Point(36, 137)
        Me.butTfyAddOk.Name = "butTfyAddOk"
        Me.butTfyAddOk.Size = New System.Drawing.Size(72, 20)
        Me.butTfyAddOk.TabIndex = 247
        Me.butTfyAddOk.Text = "确　定"
        '
        'txtTfyAddZpo
        '
        Me.txtTfyAddZpo.Location = New System.Drawing.Point(122, 113)
        Me.txtTfyAddZpo.Name = "txtTfyAddZpo"
        Me.txtTfyAddZpo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZpo.TabIndex = 246
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(13, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 18)
        Me.Label19.Text = "终点一级平台坡度"
        '
        'txtTfyAddZko
        '
        Me.txtTfyAddZko.Location = New System.Drawing.Point(122, 91)
        Me.txtTfyAddZko.Name = "txtTfyAddZko"
        Me.txtTfyAddZko.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddZko.TabIndex = 245
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(13, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "终点路基宽度"
        '
        'txtTfyAddZd
        '
        Me.txtTfyAddZd.Location = New System.Drawing.Point(105, 69)
        Me.txtTfyAddZd.Name = "txtTfyAddZd"
        Me.txtTfyAddZd.Size = New System.Drawing.Size(123, 21)
        Me.txtTfyAddZd.TabIndex = 243
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(13, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 20)
        Me.Label18.Text = "变化终点里程"
        '
        'txtTfyAddQpo
        '
        Me.txtTfyAddQpo.Location = New System.Drawing.Point(122, 47)
        Me.txtTfyAddQpo.Name = "txtTfyAddQpo"
        Me.txtTfyAddQpo.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQpo.TabIndex = 242
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 18)
        Me.Label5.Text = "起点一级平台坡度"
        '
        'txtTfyAddQko
        '
        Me.txtTfyAddQko.Location = New System.Drawing.Point(122, 25)
        Me.txtTfyAddQko.Name = "txtTfyAddQko"
        Me.txtTfyAddQko.Size = New System.Drawing.Size(106, 21)
        Me.txtTfyAddQko.TabIndex = 241
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "起点路基宽度"
        '
        'txtTfyAddQd
        '
        Me.txtTfyAddQd.Location = New System.Drawing.Point(105, 3)
        Me.txtTfyAddQd.Name = "txtTfyAddQd"
        Me.txtTfyAddQd.Size = New System.Drawing.Size(123, 21)
        Me.txtTfyAddQd.TabIndex = 239
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 20)
        Me.Label1.Text = "变化起点里程"
        '
        'frmtfyAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtTfyAddZpv)
        Me.Controls.Add(Me.labTfyAddZpv)
        Me.Controls.Add(Me.txtTfyAddZkv)
        Me.Controls.Add(Me.labTfyAddZkv)
        Me.Controls.Add(Me.txtTfyAddZgf)
        Me.Controls.Add(Me.labTfyAddZgf)
        Me.Controls.Add(Me.txtTfyAddZpf)
        Me.Controls.Add(Me.labTfyAddZpf)
        Me.Controls.Add(Me.txtTfyAddZkf)
        Me.Controls.Add(Me.labTfyAddZkf)
        Me.Controls.Add(Me.txtTfyAddZgs)
        Me.Controls.Add(Me.labTfyAddZgs)
        Me.Controls.Add(Me.txtTfyAddZps)
        Me.Controls.Add(Me.labTfyAddZps)
        Me.Controls.Add(Me.txtTfyAddZks)
        Me.Controls.Add(Me.labTfyAddZks)
        Me.Controls.Add(Me.txtTfyAddZgt)
        Me.Controls.Add(Me.labTfyAddZgt)
        Me.Controls.Add(Me.txtTfyAddZpt)
        Me.Controls.Add(Me.labTfyAddZpt)
        Me.Controls.Add(Me.txtTfyAddZkt)
        Me.Controls.Add(Me.labTfyAddZkt)
        Me.Controls.Add(Me.txtTfyAddZgo)
        Me.Controls.Add(Me.labTfyAddZgo)
        Me.Controls.Add(Me.txtTfyAddQpv)
        Me.Controls.Add(Me.labTfyAddQpv)
        Me.Controls.Add(Me.txtTfyAddQkv)
        Me.Controls.Add(Me.labTfyAddQkv)
        Me.Controls.Add(Me.txtTfyAddQgf)
        Me.Controls.Add(Me.labTfyAddQgf)
        Me.Controls.Add(Me.txtTfyAddQpf)
        Me.Controls.Add(Me.labTfyAddQpf)
        Me.Controls.Add(Me.txtTfyAddQkf)
        Me.Controls.Add(Me.labTfyAddQkf)
        Me.Controls.Add(Me.txtTfyAddQgs)
        Me.Controls.Add(Me.labTfyAddQgs)
        Me.Controls.Add(Me.txtTfyAddQps)
        Me.Controls.Add(Me.labTfyAddQps)
        Me.Controls.Add(Me.txtTfyAddQks)
        Me.Controls.Add(Me.labTfyAddQks)
        Me.Controls.Add(Me.txtTfyAddQgt)
        Me.Controls.Add(Me.labTfyAddQgt)
        Me.Controls.Add(Me.txtTfyAddqpt)
        Me.Controls.Add(Me.labTfyAddQpt)
        Me.Controls.Add(Me.txtTfyAddQkt)
        Me.Controls.Add(Me.labTfyAddQkt)
        Me.Controls.Add(Me.txtTfyAddQgo)
        Me.Controls.Add(Me.labTfyAddQgo)
        Me.Controls.Add(Me.butTfyAddCancel)
        Me.Controls.Add(Me.butTfyAddOk)
        Me.Controls.Add(Me.txtTfyAddZpo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtTfyAddZko)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtTfyAddZd)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtTfyAddQpo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTfyAddQko)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTfyAddQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmtfyAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub

End Class
