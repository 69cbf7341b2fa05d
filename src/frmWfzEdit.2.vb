Partial Public Class frmWfzEdit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    '注意: 以下过程是 Windows Form 设计器所必需的
    '可以使用 Windows Form 设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.labWfzEditZpz = New System.Windows.Forms.Label
        Me.txtWfzEditZkz = New System.Windows.Forms.TextBox
        Me.txtWfzEditQkn = New System.Windows.Forms.TextBox
        Me.labWfzEditZkz = New System.Windows.Forms.Label
        Me.txtWfzEditZgn = New System.Windows.Forms.TextBox
        Me.txtWfzEditQpn = New System.Windows.Forms.TextBox
        Me.labWfzEditZgn = New System.Windows.Forms.Label
        Me.txtWfzEditZpn = New System.Windows.Forms.TextBox
        Me.txtWfzEditZpz = New System.Windows.Forms.TextBox
        Me.labWfzEditZpn = New System.Windows.Forms.Label
        Me.txtWfzEditZkn = New System.Windows.Forms.TextBox
        Me.labWfzEditZkn = New System.Windows.Forms.Label
        Me.txtWfzEditZgh = New System.Windows.Forms.TextBox
        Me.labWfzEditZgh = New System.Windows.Forms.Label
        Me.txtWfzEditZph = New System.Windows.Forms.TextBox
        Me.labWfzEditZph = New System.Windows.Forms.Label
        Me.txtWfzEditZkh = New System.Windows.Forms.TextBox
        Me.labWfzEditZkh = New System.Windows.Forms.Label
        Me.txtWfzEditZge = New System.Windows.Forms.TextBox
        Me.labWfzEditZge = New System.Windows.Forms.Label
        Me.txtWfzEditZpe = New System.Windows.Forms.TextBox
        Me.labWfzEditZpe = New System.Windows.Forms.Label
        Me.txtWfzEditZke = New System.Windows.Forms.TextBox
        Me.labWfzEditZke = New System.Windows.Forms.Label
        Me.txtWfzEditZgx = New System.Windows.Forms.TextBox
        Me.labWfzEditZgx = New System.Windows.Forms.Label
        Me.txtWfzEditZpx = New System.Windows.Forms.TextBox
        Me.labWfzEditZpx = New System.Windows.Forms.Label
        Me.txtWfzEditZkx = New System.Windows.Forms.TextBox
        Me.labWfzEditZkx = New System.Windows.Forms.Label
        Me.txtWfzEditZgv = New System.Windows.Forms.TextBox
        Me.labWfzEditZgv = New System.Windows.Forms.Label
        Me.txtWfzEditQpz = New System.Windows.Forms.TextBox
        Me.labWfzEditQpz = New System.Windows.Forms.Label
        Me.txtWfzEditQkz = New System.Windows.Forms.TextBox
        Me.labWfzEditQkz = New System.Windows.Forms.Label
        Me.txtWfzEditQgn = New System.Windows.Forms.TextBox
        Me.labWfzEditQgn = New System.Windows.Forms.Label
        Me.labWfzEditQpn = New System.Windows.Forms.Label
        Me.labWfzEditQkn = New System.Windows.Forms.Label
        Me.labWfzEditQgh = New System.Windows.Forms.Label
        Me.txtWfzEditQph = New System.Windows.Forms.TextBox
        Me.labWfzEditQph = New System.Windows.Forms.Label
        Me.txtWfzEditQkh = New System.Windows.Forms.TextBox
        Me.labWfzEditQkh = New System.Windows.Forms.Label
        Me.txtWfzEditQge = New System.Windows.Forms.TextBox
        Me.labWfzEditQge = New System.Windows.Forms.Label
        Me.txtWfzEditQpe = New System.Windows.Forms.TextBox
        Me.labWfzEditQpe = New System.Windows.Forms.Label
        Me.txtWfzEditQke = New System.Windows.Forms.TextBox
        Me.labWfzEditQke = New System.Windows.Forms.Label
        Me.txtWfzEditQgx = New System.Windows.Forms.TextBox
        Me.labWfzEditQgx = New System.Windows.Forms.Label
        Me.txtWfzEditQpx = New System.Windows.Forms.TextBox
        Me.labWfzEditQpx = New System.Windows.Forms.Label
        Me.txtWfzEditQkx = New System.Windows.Forms.TextBox
        Me.labWfzEditQkx = New System.Windows.Forms.Label
        Me.txtWfzEditQgv = New System.Windows.Forms.TextBox
        Me.labWfzEditQgv = New System.Windows.Forms.Label
        Me.txtWfzEditZpv = New System.Windows.Forms.TextBox
        Me.labWfzEditZpv = New System.Windows.Forms.Label
        Me.txtWfzEditZkv = New System.Windows.Forms.TextBox
        Me.labWfzEditZkv = New System.Windows.Forms.Label
        Me.txtWfzEditZgf = New System.Windows.Forms.TextBox
        Me.labWfzEditZgf = New System.Windows.Forms.Label
        Me.txtWfzEditZpf = New System.Windows.Forms.TextBox
        Me.labWfzEditZpf = New System.Windows.Forms.Label
        Me.txtWfzEditZkf = New System.Windows.Forms.TextBox
        Me.labWfzEditZkf = New System.Windows.Forms.Label
        Me.txtWfzEditZgs = New System.Windows.Forms.TextBox
        Me.labWfzEditZgs = New System.Windows.Forms.Label
        Me.txtWfzEditZps = New System.Windows.Forms.TextBox
        Me.labWfzEditZps = New System.Windows.Forms.Label
        Me.txtWfzEditZks = New System.Windows.Forms.TextBox
        Me.labWfzEditZks = New System.Windows.Forms.Label
        Me.txtWfzEditZgt = New System.Windows.Forms.TextBox
        Me.labWfzEditZgt = New System.Windows.Forms.Label
        Me.txtWfzEditZpt = New System.Windows.Forms.TextBox
        Me.labWfzEditZpt = New System.Windows.Forms.Label
        Me.txtWfzEditZkt = New System.Windows.Forms.TextBox
        Me.labWfzEditZkt = New System.Windows.Forms.Label
        Me.txtWfzEditZgo = New System.Windows.Forms.TextBox
        Me.labWfzEditZgo = New System.Windows.Forms.Label
        Me.txtWfzEditQpv = New System.Windows.Forms.TextBox
        Me.labWfzEditQpv = New System.Windows.Forms.Label
        Me.txtWfzEditQkv = New System.Windows.Forms.TextBox
        Me.labWfzEditQkv = New System.Windows.Forms.Label
        Me.txtWfzEditQgf = New System.Windows.Forms.TextBox
        Me.labWfzEditQgf = New System.Windows.Forms.Label
        Me.txtWfzEditQpf = New System.Windows.Forms.TextBox
        Me.labWfzEditQpf = New System.Windows.Forms.Label
        Me.txtWfzEditQkf = New System.Windows.Forms.TextBox
        Me.labWfzEditQkf = New System.Windows.Forms.Label
        Me.txtWfzEditQgs = New System.Windows.Forms.TextBox
        Me.labWfzEditQgs = New System.Windows.Forms.Label
        Me.txtWfzEditQps = New System.Windows.Forms.TextBox
        Me.labWfzEditQps = New System.Windows.Forms.Label
        Me.txtWfzEditQks = New System.Windows.Forms.TextBox
        Me.labWfzEditQks = New System.Windows.Forms.Label
        Me.txtWfzEditQgt = New System.Windows.Forms.TextBox
        Me.labWfzEditQgt = New System.Windows.Forms.Label
        Me.txtWfzEditqpt = New System.Windows.Forms.TextBox
        Me.labWfzEditQpt = New System.Windows.Forms.Label
        Me.txtWfzEditQkt = New System.Windows.Forms.TextBox
        Me.labWfzEditQkt = New System.Windows.Forms.Label
        Me.txtWfzEditQgo = New System.Windows.Forms.TextBox
        Me.labWfzEditQgo = New System.Windows.Forms.Label
        Me.butWfzEditCancel = New System.Windows.Forms.Button
        Me.butWfzEditOk = New System.Windows.Forms.Button
        Me.txtWfzEditZpo = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtWfzEditZko = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtWfzEditZd = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtWfzEditQpo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtWfzEditQko = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWfzEditQd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtWfzEditQgh = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'labWfzEditZpz
        '
        Me.labWfzEditZpz.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditZpz.Name = "labWfzEditZpz"
        Me.labWfzEditZpz.Size = New System.Drawing.Size(108, 18)
        Me.labWfzEditZpz.Text = "终点十级平台坡度"
        Me.labWfzEditZpz.Visible = False
        '
        'txtWfzEditZkz
        '
        Me.txtWfzEditZkz.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditZkz.Name = "txtWfzEditZkz"
        Me.txtWfzEditZkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZkz.TabIndex = 575
        Me.txtWfzEditZkz.Visible = False
        '
        'txtWfzEditQkn
        '
        Me.txtWfzEditQkn.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditQkn.Name = "txtWfzEditQkn"
        Me.txtWfzEditQkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQkn.TabIndex = 574
        Me.txtWfzEditQkn.Visible = False
        '
        'labWfzEditZkz
        '
        Me.labWfzEditZkz.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditZkz.Name = "labWfzEditZkz"
        Me.labWfzEditZkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZkz.Text = "终点十级平台宽度"
        Me.labWfzEditZkz.Visible = False
        '
        'txtWfzEditZgn
        '
        Me.txtWfzEditZgn.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditZgn.Name = "txtWfzEditZgn"
        Me.txtWfzEditZgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgn.TabIndex = 573
        Me.txtWfzEditZgn.Visible = False
        '
        'txtWfzEditQpn
        '
        Me.txtWfzEditQpn.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditQpn.Name = "txtWfzEditQpn"
        Me.txtWfzEditQpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQpn.TabIndex = 572
        Me.txtWfzEditQpn.Visible = False
        '
        'labWfzEditZgn
        '
        Me.labWfzEditZgn.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditZgn.Name = "labWfzEditZgn"
        Me.labWfzEditZgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgn.Text = "终点九级平台高度"
        Me.labWfzEditZgn.Visible = False
        '
        'txtWfzEditZpn
        '
        Me.txtWfzEditZpn.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditZpn.Name = "txtWfzEditZpn"
        Me.txtWfzEditZpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpn.TabIndex = 571
        Me.txtWfzEditZpn.Visible = False
        '
        'txtWfzEditZpz
        '
        Me.txtWfzEditZpz.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzEditZpz.Name = "txtWfzEditZpz"
        Me.txtWfzEditZpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpz.TabIndex = 570
        Me.txtWfzEditZpz.Visible = False
        '
        'labWfzEditZpn
        '
        Me.labWfzEditZpn.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZpn.Name = "labWfzEditZpn"
        Me.labWfzEditZpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZpn.Text = "终点九级平台坡度"
        Me.labWfzEditZpn.Visible = False
        '
        'txtWfzEditZkn
        '
        Me.txtWfzEditZkn.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditZkn.Name = "txtWfzEditZkn"
        Me.txtWfzEditZkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZkn.TabIndex = 569
        Me.txtWfzEditZkn.Visible = False
        '
        'labWfzEditZkn
        '
        Me.labWfzEditZkn.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditZkn.Name = "labWfzEditZkn"
        Me.labWfzEditZkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZkn.Text = "终点九级平台宽度"
        Me.labWfzEditZkn.Visible = False
        '
        'txtWfzEditZgh
        '
        Me.txtWfzEditZgh.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditZgh.Name = "txtWfzEditZgh"
        Me.txtWfzEditZgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgh.TabIndex = 567
        Me.txtWfzEditZgh.Visible = False
        '
        'labWfzEditZgh
        '
        Me.labWfzEditZgh.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditZgh.Name = "labWfzEditZgh"
        Me.labWfzEditZgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgh.Text = "终点八级平台高度"
        Me.labWfzEditZgh.Visible = False
        '
        'txtWfzEditZph
        '
        Me.txtWfzEditZph.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditZph.Name = "txtWfzEditZph"
        Me.txtWfzEditZph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZph.TabIndex = 565
        Me.txtWfzEditZph.Visible = False
        '
        'labWfzEditZph
        '
        Me.labWfzEditZph.Location = New System.Drawing.Point(13, 176)
        Me.labWfzEditZph.Name = "labWfzEditZph"
        Me.labWfzEditZph.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZph.Text = "终点八级平台坡度"
        Me.labWfzEditZph.Visible = False
        '
        'txtWfzEditZkh
        '
        Me.txtWfzEditZkh.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditZkh.Name = "txtWfzEditZkh"
        Me.txtWfzEditZkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZkh.TabIndex = 563
        Me.txtWfzEditZkh.Visible = False
        '
        'labWfzEditZkh
        '
        Me.labWfzEditZkh.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZkh.Name = "labWfzEditZkh"
        Me.labWfzEditZkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZkh.Text = "终点八级平台宽度"
        Me.labWfzEditZkh.Visible = False
        '
        'txtWfzEditZge
        '
        Me.txtWfzEditZge.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditZge.Name = "txtWfzEditZge"
        Me.txtWfzEditZge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZge.TabIndex = 561
        Me.txtWfzEditZge.Visible = False
        '
        'labWfzEditZge
        '
        Me.labWfzEditZge.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditZge.Name = "labWfzEditZge"
        Me.labWfzEditZge.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZge.Text = "终点七级平台高度"
        Me.labWfzEditZge.Visible = False
        '
        'txtWfzEditZpe
        '
        Me.txtWfzEditZpe.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditZpe.Name = "txtWfzEditZpe"
        Me.txtWfzEditZpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpe.TabIndex = 559
        Me.txtWfzEditZpe.Visible = False
        '
        'labWfzEditZpe
        '
        Me.labWfzEditZpe.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditZpe.Name = "labWfzEditZpe"
        Me.labWfzEditZpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZpe.Text = "终点七级平台坡度"
        Me.labWfzEditZpe.Visible = False
        '
        'txtWfzEditZke
        '
        Me.txtWfzEditZke.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditZke.Name = "txtWfzEditZke"
        Me.txtWfzEditZke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZke.TabIndex = 557
        Me.txtWfzEditZke.Visible = False
        '
        'labWfzEditZke
        '
        Me.labWfzEditZke.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditZke.Name = "labWfzEditZke"
        Me.labWfzEditZke.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZke.Text = "终点七级平台宽度"
        Me.labWfzEditZke.Visible = False
        '
        'txtWfzEditZgx
        '
        Me.txtWfzEditZgx.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzEditZgx.Name = "txtWfzEditZgx"
        Me.txtWfzEditZgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgx.TabIndex = 555
        Me.txtWfzEditZgx.Visible = False
        '
        'labWfzEditZgx
        '
        Me.labWfzEditZgx.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditZgx.Name = "labWfzEditZgx"
        Me.labWfzEditZgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgx.Text = "终点六级平台高度"
        Me.labWfzEditZgx.Visible = False
        '
        'txtWfzEditZpx
        '
        Me.txtWfzEditZpx.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzEditZpx.Name = "txtWfzEditZpx"
        Me.txtWfzEditZpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpx.TabIndex = 553
        Me.txtWfzEditZpx.Visible = False
        '
        'labWfzEditZpx
        '
        Me.labWfzEditZpx.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditZpx.Name = "labWfzEditZpx"
        Me.labWfzEditZpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZpx.Text = "终点六级平台坡度"
        Me.labWfzEditZpx.Visible = False
        '
        'txtWfzEditZkx
        '
        Me.txtWfzEditZkx.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditZkx.Name = "txtWfzEditZkx"
        Me.txtWfzEditZkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZkx.TabIndex = 551
        Me.txtWfzEditZkx.Visible = False
        '
        'labWfzEditZkx
        '
        Me.labWfzEditZkx.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZkx.Name = "labWfzEditZkx"
        Me.labWfzEditZkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZkx.Text = "终点六级平台宽度"
        Me.labWfzEditZkx.Visible = False
        '
        'txtWfzEditZgv
        '
        Me.txtWfzEditZgv.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzEditZgv.Name = "txtWfzEditZgv"
        Me.txtWfzEditZgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgv.TabIndex = 549
        Me.txtWfzEditZgv.Visible = False
        '
        'labWfzEditZgv
        '
        Me.labWfzEditZgv.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZgv.Name = "labWfzEditZgv"
        Me.labWfzEditZgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgv.Text = "终点五级平台高度"
        Me.labWfzEditZgv.Visible = False
        '
        'txtWfzEditQpz
        '
        Me.txtWfzEditQpz.Location = New System.Drawing.Point(122, 171)
        Me.txtWfzEditQpz.Name = "txtWfzEditQpz"
        Me.txtWfzEditQpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQpz.TabIndex = 547
        Me.txtWfzEditQpz.Visible = False
        '
        'labWfzEditQpz
        '
        Me.labWfzEditQpz.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQpz.Name = "labWfzEditQpz"
        Me.labWfzEditQpz.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQpz.Text = "起点十级平台坡度"
        Me.labWfzEditQpz.Visible = False
        '
        'txtWfzEditQkz
        '
        Me.txtWfzEditQkz.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzEditQkz.Name = "txtWfzEditQkz"
        Me.txtWfzEditQkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQkz.TabIndex = 545
        Me.txtWfzEditQkz.Visible = False
        '
        'labWfzEditQkz
        '
        Me.labWfzEditQkz.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditQkz.Name = "labWfzEditQkz"
        Me.labWfzEditQkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQkz.Text = "起点十级平台宽度"
        Me.labWfzEditQkz.Visible = False
        '
        'txtWfzEditQgn
        '
        Me.txtWfzEditQgn.Location = New System.Drawing.Point(122, 172)
        Me.txtWfzEditQgn.Name = "txtWfzEditQgn"
        Me.txtWfzEditQgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgn.TabIndex = 543
        Me.txtWfzEditQgn.Visible = False
        '
        'labWfzEditQgn
        '
        Me.labWfzEditQgn.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQgn.Name = "labWfzEditQgn"
        Me.labWfzEditQgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgn.Text = "起点九级平台高度"
        Me.labWfzEditQgn.Visible = False
        '
        'labWfzEditQpn
        '
        Me.labWfzEditQpn.Location = New System.Drawing.Point(13, 175)
        Me.labWfzEditQpn.Name = "labWfzEditQpn"
        Me.labWfzEditQpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQpn.Text = "起点九级平台坡度"
        Me.labWfzEditQpn.Visible = False
        '
        'labWfzEditQkn
        '
        Me.labWfzEditQkn.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQkn.Name = "labWfzEditQkn"
        Me.labWfzEditQkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQkn.Text = "起点九级平台宽度"
        Me.labWfzEditQkn.Visible = False
        '
        'labWfzEditQgh
        '
        Me.labWfzEditQgh.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQgh.Name = "labWfzEditQgh"
        Me.labWfzEditQgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgh.Text = "起点八级平台高度"
        Me.labWfzEditQgh.Visible = False
        '
        'txtWfzEditQph
        '
        Me.txtWfzEditQph.Location = New System.Drawing.Point(122, 171)
        Me.txtWfzEditQph.Name = "txtWfzEditQph"
        Me.txtWfzEditQph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQph.TabIndex = 535
        Me.txtWfzEditQph.Visible = False
        '
        'labWfzEditQph
        '
        Me.labWfzEditQph.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQph.Name = "labWfzEditQph"
        Me.labWfzEditQph.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQph.Text = "起点八级平台坡度"
        Me.labWfzEditQph.Visible = False
        '
        'txtWfzEditQkh
        '
        Me.txtWfzEditQkh.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzEditQkh.Name = "txtWfzEditQkh"
        Me.txtWfzEditQkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQkh.TabIndex = 533
        Me.txtWfzEditQkh.Visible = False
        '
        'labWfzEditQkh
        '
        Me.labWfzEditQkh.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditQkh.Name = "labWfzEditQkh"
        Me.labWfzEditQkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQkh.Text = "起点八级平台宽度"
        Me.labWfzEditQkh.Visible = False
        '
        'txtWfzEditQge
        '
        Me.txtWfzEditQge.Location = New System.Drawing.Point(122, 179)
        Me.txtWfzEditQge.Name = "txtWfzEditQge"
        Me.txtWfzEditQge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQge.TabIndex = 531
        Me.txtWfzEditQge.Visible = False
        '
        'labWfzEditQge
        '
        Me.labWfzEditQge.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditQge.Name = "labWfzEditQge"
        Me.labWfzEditQge.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQge.Text = "起点七级平台高度"
        Me.labWfzEditQge.Visible = False
        '
        'txtWfzEditQpe
        '
        Me.txtWfzEditQpe.Location = New System.Drawing.Point(122, 168)
        Me.txtWfzEditQpe.Name = "txtWfzEditQpe"
        Me.txtWfzEditQpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQpe.TabIndex = 529
        Me.txtWfzEditQpe.Visible = False
        '
        'labWfzEditQpe
        '
        Me.labWfzEditQpe.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQpe.Name = "labWfzEditQpe"
        Me.labWfzEditQpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQpe.Text = "起点七级平台坡度"
        Me.labWfzEditQpe.Visible = False
        '
        'txtWfzEditQke
        '
        Me.txtWfzEditQke.Location = New System.Drawing.Point(122, 171)
        Me.txtWfzEditQke.Name = "txtWfzEditQke"
        Me.txtWfzEditQke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQke.TabIndex = 527
        Me.txtWfzEditQke.Visible = False
        '
        'labWfzEditQke
        '
        Me.labWfzEditQke.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQke.Name = "labWfzEditQke"
        Me.labWfzEditQke.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQke.Text = "起点七级平台宽度"
        Me.labWfzEditQke.Visible = False
        '
        'txtWfzEditQgx
        '
        Me.txtWfzEditQgx.Location = New System.Drawing.Point(122, 168)
        Me.txtWfzEditQgx.Name = "txtWfzEditQgx"
        Me.txtWfzEditQgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgx.TabIndex = 525
        Me.txtWfzEditQgx.Visible = False
        '
        'labWfzEditQgx
        '
        Me.labWfzEditQgx.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditQgx.Name = "labWfzEditQgx"
        Me.labWfzEditQgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgx.Text = "起点六级平台高度"
        Me.labWfzEditQgx.Visible = False
        '
        'txtWfzEditQpx
        '
        Me.txtWfzEditQpx.Location = New System.Drawing.Point(122, 167)
        Me.txtWfzEditQpx.Name = "txtWfzEditQpx"
        Me.txtWfzEditQpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQpx.TabIndex = 523
        Me.txtWfzEditQpx.Visible = False
        '
        'labWfzEditQpx
        '
        Me.labWfzEditQpx.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQpx.Name = "labWfzEditQpx"
        Me.labWfzEditQpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQpx.Text = "起点六级平台坡度"
        Me.labWfzEditQpx.Visible = False
        '
        'txtWfzEditQkx
        '
        Me.txtWfzEditQkx.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzEditQkx.Name = "txtWfzEditQkx"
        Me.txtWfzEditQkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQkx.TabIndex = 521
        Me.txtWfzEditQkx.Visible = False
        '
        'labWfzEditQkx
        '
        Me.labWfzEditQkx.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQkx.Name = "labWfzEditQkx"
        Me.labWfzEditQkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQkx.Text = "起点六级平台宽度"
        Me.labWfzEditQkx.Visible = False
        '
        'txtWfzEditQgv
        '
        Me.txtWfzEditQgv.Location = New System.Drawing.Point(122, 171)
        Me.txtWfzEditQgv.Name = "txtWfzEditQgv"
        Me.txtWfzEditQgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgv.TabIndex = 519
        Me.txtWfzEditQgv.Visible = False
        '
        'labWfzEditQgv
        '
        Me.labWfzEditQgv.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditQgv.Name = "labWfzEditQgv"
        Me.labWfzEditQgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgv.Text = "起点五级平台高度"
        Me.labWfzEditQgv.Visible = False
        '
        'txtWfzEditZpv
        '
        Me.txtWfzEditZpv.Location = New System.Drawing.Point(122, 170)
        Me.txtWfzEditZpv.Name = "txtWfzEditZpv"
        Me.txtWfzEditZpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpv.TabIndex = 517
        Me.txtWfzEditZpv.Visible = False
        '
        'labWfzEditZpv
        '
        Me.labWfzEditZpv.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditZpv.Name = "labWfzEditZpv"
        Me.labWfzEditZpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZpv.Text = "终点五级平台坡度"
        Me.labWfzEditZpv.Visible = False
        '
        'txtWfzEditZkv
        '
        Me.txtWfzEditZkv.Location = New System.Drawing.Point(122, 171)
        Me.txtWfzEditZkv.Name = "txtWfzEditZkv"
        Me.txtWfzEditZkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZkv.TabIndex = 516
        Me.txtWfzEditZkv.Visible = False
        '
        'labWfzEditZkv
        '
        Me.labWfzEditZkv.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditZkv.Name = "labWfzEditZkv"
        Me.labWfzEditZkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZkv.Text = "终点五级平台宽度"
        Me.labWfzEditZkv.Visible = False
        '
        'txtWfzEditZgf
        '
        Me.txtWfzEditZgf.Location = New System.Drawing.Point(122, 172)
        Me.txtWfzEditZgf.Name = "txtWfzEditZgf"
        Me.txtWfzEditZgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgf.TabIndex = 515
        Me.txtWfzEditZgf.Visible = False
        '
        'labWfzEditZgf
        '
        Me.labWfzEditZgf.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditZgf.Name = "labWfzEditZgf"
        Me.labWfzEditZgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgf.Text = "终点四级平台高度"
        Me.labWfzEditZgf.Visible = False
        '
        'txtWfzEditZpf
        '
        Me.txtWfzEditZpf.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditZpf.Name = "txtWfzEditZpf"
        Me.txtWfzEditZpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpf.TabIndex = 514
        Me.txtWfzEditZpf.Visible = False
        '
        'labWfzEditZpf
        '
        Me.labWfzEditZpf.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditZpf.Name = "labWfzEditZpf"
        Me.labWfzEditZpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZpf.Text = "终点四级平台坡度"
        Me.labWfzEditZpf.Visible = False
        '
        'txtWfzEditZkf
        '
        Me.txtWfzEditZkf.Location = New System.Drawing.Point(122, 171)
        Me.txtWfzEditZkf.Name = "txtWfzEditZkf"
        Me.txtWfzEditZkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZkf.TabIndex = 513
        Me.txtWfzEditZkf.Visible = False
        '
        'labWfzEditZkf
        '
        Me.labWfzEditZkf.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZkf.Name = "labWfzEditZkf"
        Me.labWfzEditZkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZkf.Text = "终点四级平台宽度"
        Me.labWfzEditZkf.Visible = False
        '
        'txtWfzEditZgs
        '
        Me.txtWfzEditZgs.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditZgs.Name = "txtWfzEditZgs"
        Me.txtWfzEditZgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgs.TabIndex = 512
        Me.txtWfzEditZgs.Visible = False
        '
        'labWfzEditZgs
        '
        Me.labWfzEditZgs.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZgs.Name = "labWfzEditZgs"
        Me.labWfzEditZgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgs.Text = "终点三级平台高度"
        Me.labWfzEditZgs.Visible = False
        '
        'txtWfzEditZps
        '
        Me.txtWfzEditZps.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditZps.Name = "txtWfzEditZps"
        Me.txtWfzEditZps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZps.TabIndex = 511
        Me.txtWfzEditZps.Visible = False
        '
        'labWfzEditZps
        '
        Me.labWfzEditZps.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZps.Name = "labWfzEditZps"
        Me.labWfzEditZps.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZps.Text = "终点三级平台坡度"
        Me.labWfzEditZps.Visible = False
        '
        'txtWfzEditZks
        '
        Me.txtWfzEditZks.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditZks.Name = "txtWfzEditZks"
        Me.txtWfzEditZks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZks.TabIndex = 510
        Me.txtWfzEditZks.Visible = False
        '
        'labWfzEditZks
        '
        Me.labWfzEditZks.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditZks.Name = "labWfzEditZks"
        Me.labWfzEditZks.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZks.Text = "终点三级平台宽度"
        Me.labWfzEditZks.Visible = False
        '
        'txtWfzEditZgt
        '
        Me.txtWfzEditZgt.Location = New System.Drawing.Point(122, 172)
        Me.txtWfzEditZgt.Name = "txtWfzEditZgt"
        Me.txtWfzEditZgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgt.TabIndex = 509
        Me.txtWfzEditZgt.Visible = False
        '
        'labWfzEditZgt
        '
        Me.labWfzEditZgt.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditZgt.Name = "labWfzEditZgt"
        Me.labWfzEditZgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgt.Text = "终点二级平台高度"
        Me.labWfzEditZgt.Visible = False
        '
        'txtWfzEditZpt
        '
        Me.txtWfzEditZpt.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditZpt.Name = "txtWfzEditZpt"
        Me.txtWfzEditZpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpt.TabIndex = 508
        Me.txtWfzEditZpt.Visible = False
        '
        'labWfzEditZpt
        '
        Me.labWfzEditZpt.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditZpt.Name = "labWfzEditZpt"
        Me.labWfzEditZpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZpt.Text = "终点二级平台坡度"
        Me.labWfzEditZpt.Visible = False
        '
        'txtWfzEditZkt
        '
        Me.txtWfzEditZkt.Location = New System.Drawing.Point(122, 172)
        Me.txtWfzEditZkt.Name = "txtWfzEditZkt"
        Me.txtWfzEditZkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZkt.TabIndex = 507
        Me.txtWfzEditZkt.Visible = False
        '
        'labWfzEditZkt
        '
        Me.labWfzEditZkt.Location = New System.Drawing.Point(13, 169)
        Me.labWfzEditZkt.Name = "labWfzEditZkt"
        Me.labWfzEditZkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZkt.Text = "终点二级平台宽度"
        Me.labWfzEditZkt.Visible = False
        '
        'txtWfzEditZgo
        '
        Me.txtWfzEditZgo.Location = New System.Drawing.Point(122, 171)
        Me.txtWfzEditZgo.Name = "txtWfzEditZgo"
        Me.txtWfzEditZgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZgo.TabIndex = 506
        Me.txtWfzEditZgo.Visible = False
        '
        'labWfzEditZgo
        '
        Me.labWfzEditZgo.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditZgo.Name = "labWfzEditZgo"
        Me.labWfzEditZgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditZgo.Text = "终点一级平台高度"
        Me.labWfzEditZgo.Visible = False
        '
        'txtWfzEditQpv
        '
        Me.txtWfzEditQpv.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditQpv.Name = "txtWfzEditQpv"
        Me.txtWfzEditQpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQpv.TabIndex = 505
        Me.txtWfzEditQpv.Visible = False
        '
        'labWfzEditQpv
        '
        Me.labWfzEditQpv.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQpv.Name = "labWfzEditQpv"
        Me.labWfzEditQpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQpv.Text = "起点五级平台坡度"
        Me.labWfzEditQpv.Visible = False
        '
        'txtWfzEditQkv
        '
        Me.txtWfzEditQkv.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzEditQkv.Name = "txtWfzEditQkv"
        Me.txtWfzEditQkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQkv.TabIndex = 504
        Me.txtWfzEditQkv.Visible = False
        '
        'labWfzEditQkv
        '
        Me.labWfzEditQkv.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditQkv.Name = "labWfzEditQkv"
        Me.labWfzEditQkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQkv.Text = "起点五级平台宽度"
        Me.labWfzEditQkv.Visible = False
        '
        'txtWfzEditQgf
        '
        Me.txtWfzEditQgf.Location = New System.Drawing.Point(122, 172)
        Me.txtWfzEditQgf.Name = "txtWfzEditQgf"
        Me.txtWfzEditQgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgf.TabIndex = 503
        Me.txtWfzEditQgf.Visible = False
        '
        'labWfzEditQgf
        '
        Me.labWfzEditQgf.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQgf.Name = "labWfzEditQgf"
        Me.labWfzEditQgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgf.Text = "起点四级平台高度"
        Me.labWfzEditQgf.Visible = False
        '
        'txtWfzEditQpf
        '
        Me.txtWfzEditQpf.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditQpf.Name = "txtWfzEditQpf"
        Me.txtWfzEditQpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQpf.TabIndex = 502
        Me.txtWfzEditQpf.Visible = False
        '
        'labWfzEditQpf
        '
        Me.labWfzEditQpf.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditQpf.Name = "labWfzEditQpf"
        Me.labWfzEditQpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQpf.Text = "起点四级平台坡度"
        Me.labWfzEditQpf.Visible = False
        '
        'txtWfzEditQkf
        '
        Me.txtWfzEditQkf.Location = New System.Drawing.Point(122, 173)
        Me.txtWfzEditQkf.Name = "txtWfzEditQkf"
        Me.txtWfzEditQkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQkf.TabIndex = 501
        Me.txtWfzEditQkf.Visible = False
        '
        'labWfzEditQkf
        '
        Me.labWfzEditQkf.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQkf.Name = "labWfzEditQkf"
        Me.labWfzEditQkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQkf.Text = "起点四级平台宽度"
        Me.labWfzEditQkf.Visible = False
        '
        'txtWfzEditQgs
        '
        Me.txtWfzEditQgs.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditQgs.Name = "txtWfzEditQgs"
        Me.txtWfzEditQgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgs.TabIndex = 500
        Me.txtWfzEditQgs.Visible = False
        '
        'labWfzEditQgs
        '
        Me.labWfzEditQgs.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQgs.Name = "labWfzEditQgs"
        Me.labWfzEditQgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgs.Text = "起点三级平台高度"
        Me.labWfzEditQgs.Visible = False
        '
        'txtWfzEditQps
        '
        Me.txtWfzEditQps.Location = New System.Drawing.Point(122, 175)
        Me.txtWfzEditQps.Name = "txtWfzEditQps"
        Me.txtWfzEditQps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQps.TabIndex = 499
        Me.txtWfzEditQps.Visible = False
        '
        'labWfzEditQps
        '
        Me.labWfzEditQps.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQps.Name = "labWfzEditQps"
        Me.labWfzEditQps.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQps.Text = "起点三级平台坡度"
        Me.labWfzEditQps.Visible = False
        '
        'txtWfzEditQks
        '
        Me.txtWfzEditQks.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzEditQks.Name = "txtWfzEditQks"
        Me.txtWfzEditQks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQks.TabIndex = 498
        Me.txtWfzEditQks.Visible = False
        '
        'labWfzEditQks
        '
        Me.labWfzEditQks.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQks.Name = "labWfzEditQks"
        Me.labWfzEditQks.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQks.Text = "起点三级平台宽度"
        Me.labWfzEditQks.Visible = False
        '
        'txtWfzEditQgt
        '
        Me.txtWfzEditQgt.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditQgt.Name = "txtWfzEditQgt"
        Me.txtWfzEditQgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgt.TabIndex = 497
        Me.txtWfzEditQgt.Visible = False
        '
        'labWfzEditQgt
        '
        Me.labWfzEditQgt.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQgt.Name = "labWfzEditQgt"
        Me.labWfzEditQgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgt.Text = "起点二级平台高度"
        Me.labWfzEditQgt.Visible = False
        '
        'txtWfzEditqpt
        '
        Me.txtWfzEditqpt.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzEditqpt.Name = "txtWfzEditqpt"
        Me.txtWfzEditqpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditqpt.TabIndex = 496
        Me.txtWfzEditqpt.Visible = False
        '
        'labWfzEditQpt
        '
        Me.labWfzEditQpt.Location = New System.Drawing.Point(13, 173)
        Me.labWfzEditQpt.Name = "labWfzEditQpt"
        Me.labWfzEditQpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQpt.Text = "起点二级平台坡度"
        Me.labWfzEditQpt.Visible = False
        '
        'txtWfzEditQkt
        '
        Me.txtWfzEditQkt.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditQkt.Name = "txtWfzEditQkt"
        Me.txtWfzEditQkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQkt.TabIndex = 495
        Me.txtWfzEditQkt.Visible = False
        '
        'labWfzEditQkt
        '
        Me.labWfzEditQkt.Location = New System.Drawing.Point(13, 170)
        Me.labWfzEditQkt.Name = "labWfzEditQkt"
        Me.labWfzEditQkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQkt.Text = "起点二级平台宽度"
        Me.labWfzEditQkt.Visible = False
        '
        'txtWfzEditQgo
        '
        Me.txtWfzEditQgo.Location = New System.Drawing.Point(122, 174)
        Me.txtWfzEditQgo.Name = "txtWfzEditQgo"
        Me.txtWfzEditQgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgo.TabIndex = 494
        Me.txtWfzEditQgo.Visible = False
        '
        'labWfzEditQgo
        '
        Me.labWfzEditQgo.Location = New System.Drawing.Point(13, 172)
        Me.labWfzEditQgo.Name = "labWfzEditQgo"
        Me.labWfzEditQgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfzEditQgo.Text = "起点一级平台高度"
        Me.labWfzEditQgo.Visible = False
        '
        'butWfzEditCancel
        '
        Me.butWfzEditCancel.Location = New System.Drawing.Point(138, 137)
        Me.butWfzEditCancel.Name = "butWfzEditCancel"
        Me.butWfzEditCancel.Size = New System.Drawing.Size(72, 20)
        Me.butWfzEditCancel.TabIndex = 493
        Me.butWfzEditCancel.Text = "取　消"
        '
        'butWfzEditOk
        '
        Me.butWfzEditOk.Location = New System.Drawing.Point(36, 137)
        Me.butWfzEditOk.Name = "butWfzEditOk"
        Me.butWfzEditOk.Size = New System.Drawing.Size(72, 20)
        Me.butWfzEditOk.TabIndex = 492
        Me.butWfzEditOk.Text = "确　定"
        '
        'txtWfzEditZpo
        '
        Me.txtWfzEditZpo.Location = New System.Drawing.Point(122, 113)
        Me.txtWfzEditZpo.Name = "txtWfzEditZpo"
        Me.txtWfzEditZpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZpo.TabIndex = 491
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(13, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 18)
        Me.Label19.Text = "终点一级平台坡度"
        '
        'txtWfzEditZko
        '
        Me.txtWfzEditZko.Location = New System.Drawing.Point(122, 91)
        Me.txtWfzEditZko.Name = "txtWfzEditZko"
        Me.txtWfzEditZko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditZko.TabIndex = 490
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(13, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "终点路基宽度"
        '
        'txtWfzEditZd
        '
        Me.txtWfzEditZd.Location = New System.Drawing.Point(105, 69)
        Me.txtWfzEditZd.Name = "txtWfzEditZd"
        Me.txtWfzEditZd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfzEditZd.TabIndex = 488
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(13, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 20)
        Me.Label18.Text = "变化终点里程"
        '
        'txtWfzEditQpo
        '
        Me.txtWfzEditQpo.Location = New System.Drawing.Point(122, 47)
        Me.txtWfzEditQpo.Name = "txtWfzEditQpo"
        Me.txtWfzEditQpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQpo.TabIndex = 487
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 18)
        Me.Label5.Text = "起点一级平台坡度"
        '
        'txtWfzEditQko
        '
        Me.txtWfzEditQko.Location = New System.Drawing.Point(122, 25)
        Me.txtWfzEditQko.Name = "txtWfzEditQko"
        Me.txtWfzEditQko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQko.TabIndex = 486
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "起点路基宽度"
        '
        'txtWfzEditQd
        '
        Me.txtWfzEditQd.Location = New System.Drawing.Point(105, 3)
        Me.txtWfzEditQd.Name = "txtWfzEditQd"
        Me.txtWfzEditQd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfzEditQd.TabIndex = 484
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 20)
        Me.Label1.Text = "变化起点里程"
        '
        'txtWfzEditQgh
        '
        Me.txtWfzEditQgh.Location = New System.Drawing.Point(122, 176)
        Me.txtWfzEditQgh.Name = "txtWfzEditQgh"
        Me.txtWfzEditQgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfzEditQgh.TabIndex = 637
        Me.txtWfzEditQgh.Visible = False
        '
        'frmWfzEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtWfzEditQgh)
        Me.Controls.Add(Me.labWfzEditZpz)
        Me.Controls.Add(Me.txtWfzEditZkz)
        Me.Controls.Add(Me.txtWfzEditQkn)
        Me.Controls.Add(Me.labWfzEditZkz)
        Me.Controls.Add(Me.txtWfzEditZgn)
        Me.Controls.Add(Me.txtWfzEditQpn)
        Me.Controls.Add(Me.labWfzEditZgn)
        Me.Controls.Add(Me.txtWfzEditZpn)
        Me.Controls.Add(Me.txtWfzEditZpz)
        Me.Controls.Add(Me.labWfzEditZpn)
        Me.Controls.Add(Me.txtWfzEditZkn)
        Me.Controls.Add(Me.labWfzEditZkn)
        Me.Controls.Add(Me.txtWfzEditZgh)
        Me.Controls.Add(Me.labWfzEditZgh)
        Me.Controls.Add(Me.txtWfzEditZph)
        Me.Controls.Add(Me.labWfzEditZph)
        Me.Controls.Add(Me.txtWfzEditZkh)
        Me.Controls.Add(Me.labWfzEditZkh)
        Me.Controls.Add(Me.txtWfzEditZge)
        Me.Controls.Add(Me.labWfzEditZge)
        Me.Controls.Add(Me.txtWfzEditZpe)
        Me.Controls.Add(Me.labWfzEditZpe)
        Me.Controls.Add(Me.txtWfzEditZke)
        Me.Controls.Add(Me.labWfzEditZke)
        Me.Controls.Add(Me.txtWfzEditZgx)
        Me.Controls.Add(Me.labWfzEditZgx)
        Me.Controls.Add(Me.txtWfzEditZpx)
        Me.Controls.Add(Me.labWfzEditZpx)
        Me.Controls.Add(Me.txtWfzEditZkx)
        Me.Controls.Add(Me.labWfzEditZkx)
        Me.Controls.Add(Me.txtWfzEditZgv)
        Me.Controls.Add(Me.labWfzEditZgv)
        Me.Controls.Add(Me.txtWfzEditQpz)
        Me.Controls.Add(Me.labWfzEditQpz)
        Me.Controls.Add(Me.txtWfzEditQkz)
        Me.Controls.Add(Me.labWfzEditQkz)
        Me.Controls.Add(Me.txtWfzEditQgn)
        Me.Controls.Add(Me.labWfzEditQgn)
        Me.Controls.Add(Me.labWfzEditQpn)
        Me.Controls.Add(Me.labWfzEditQkn)
        Me.Controls.Add(Me.labWfzEditQgh)
        Me.Controls.Add(Me.txtWfzEditQph)
        Me.Controls.Add(Me.labWfzEditQph)
        Me.Controls.Add(Me.txtWfzEditQkh)
        Me.Controls.Add(Me.labWfzEditQkh)
        Me.Controls.Add(Me.txtWfzEditQge)
        Me.Controls.Add(Me.labWfzEditQge)
        Me.Controls.Add(Me.txtWfzEditQpe)
        Me.Controls.Add(Me.labWfzEditQpe)
        Me.Controls.Add(Me.txtWfzEditQke)
        Me.Controls.Add(Me.labWfzEditQke)
        Me.Controls.Add(Me.txtWfzEditQgx)
        Me.Controls.Add(Me.labWfzEditQgx)
        Me.Controls.Add(Me.txtWfzEditQpx)
        Me.Controls.Add(Me.labWfzEditQpx)
        Me.Controls.Add(Me.txtWfzEditQkx)
        Me.Controls.Add(Me.labWfzEditQkx)
        Me.Controls.Add(Me.txtWfzEditQgv)
        Me.Controls.Add(Me.labWfzEditQgv)
        Me.Controls.Add(Me.txtWfzEditZpv)
        Me.Controls.Add(Me.labWfzEditZpv)
        Me.Controls.Add(Me.txtWfzEditZkv)
        Me.Controls.Add(Me.labWfzEditZkv)
        Me.Controls.Add(Me.txtWfzEditZgf)
        Me.Controls.Add(Me.labWfzEditZgf)
        Me.Controls.Add(Me.txtWfzEditZpf)
        Me.Controls.Add(Me.labWfzEditZpf)
        Me.Controls.Add(Me.txtWfzEditZkf)
        Me.Controls.Add(Me.labWfzEditZkf)
        Me.Controls.Add(Me.txtWfzEditZgs)
        Me.Controls.Add(Me.labWfzEditZgs)
        Me.Controls.Add(Me.txtWfzEditZps)
        Me.Controls.Add(Me.labWfzEditZps)
        Me.Controls.Add(Me.txtWfzEditZks)
        Me.Controls.Add(Me.labWfzEditZks)
        Me.Controls.Add(Me.txtWfzEditZgt)
        Me.Controls.Add(Me.labWfzEditZgt)
        Me.Controls.Add(Me.txtWfzEditZpt)
        Me.Controls.Add(Me.labWfzEditZpt)
        Me.Controls.Add(Me.txtWfzEditZkt)
        Me.Controls.Add(Me.labWfzEditZkt)
        Me.Controls.Add(Me.txtWfzEditZgo)
        Me.Controls.Add(Me.labWfzEditZgo)
        Me.Controls.Add(Me.txtWfzEditQpv)
        Me.Controls.Add(Me.labWfzEditQpv)
        Me.Controls.Add(Me.txtWfzEditQkv)
        Me.Controls.Add(Me.labWfzEditQkv)
        Me.Controls.Add(Me.txtWfzEditQgf)
        Me.Controls.Add(Me.labWfzEditQgf)
        Me.Controls.Add(Me.txtWfzEditQpf)
        Me.Controls.Add(Me.labWfzEditQpf)
        Me.Controls.Add(Me.txtWfzEditQkf)
        Me.Controls.Add(Me.labWfzEditQkf)
        Me.Controls.Add(Me.txtWfzEditQgs)
        Me.Controls.Add(Me.labWfzEditQgs)
        Me.Controls.Add(Me.txtWfzEditQps)
        Me.Controls.Add(Me.labWfzEditQps)
        Me.Controls.Add(Me.txtWfzEditQks)
        Me.Controls.Add(Me.labWfzEditQks)
        Me.Controls.Add(Me.txtWfzEditQgt)
        Me.Controls.Add(Me.labWfzEditQgt)
        Me.Controls.Add(Me.txtWfzEditqpt)
        Me.Controls.Add(Me.labWfzEditQpt)
        Me.Controls.Add(Me.txtWfzEditQkt)
        Me.Controls.Add(Me.labWfzEditQkt)
        Me.Controls.Add(Me.txtWfzEditQgo)
        Me.Controls.Add(Me.labWfzEditQgo)
        Me.Controls.Add(Me.butWfzEditCancel)
        Me.Controls.Add(Me.butWfzEditOk)
        Me.Controls.Add(Me.txtWfzEditZpo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtWfzEditZko)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtWfzEditZd)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtWfzEditQpo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtWfzEditQko)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtWfzEditQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmWfzEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
