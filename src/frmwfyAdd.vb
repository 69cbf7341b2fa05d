Partial Public Class frmwfyAdd
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    '该调用是 Windows 窗体设计器所必需的。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.txtWfyAddZpzn = New System.Windows.Forms.TextBox
        Me.txtWfyAddqgh = New System.Windows.Forms.TextBox
        Me.labWfyAddZpz = New System.Windows.Forms.Label
        Me.txtWfyAddZkz = New System.Windows.Forms.TextBox
        Me.txtWfyAddQkn = New System.Windows.Forms.TextBox
        Me.labWfyAddZkz = New System.Windows.Forms.Label
        Me.txtWfyAddZgn = New System.Windows.Forms.TextBox
        Me.txtWfyAddQpn = New System.Windows.Forms.TextBox
        Me.labWfyAddZgn = New System.Windows.Forms.Label
        Me.txtWfyAddZpn = New System.Windows.Forms.TextBox
        Me.txtWfyAddZpz = New System.Windows.Forms.TextBox
        Me.labWfyAddZpn = New System.Windows.Forms.Label
        Me.txtWfyAddZkn = New System.Windows.Forms.TextBox
        Me.labWfyAddZkn = New System.Windows.Forms.Label
        Me.txtWfyAddZgh = New System.Windows.Forms.TextBox
        Me.labWfyAddZgh = New System.Windows.Forms.Label
        Me.txtWfyAddZph = New System.Windows.Forms.TextBox
        Me.labWfyAddZph = New System.Windows.Forms.Label
        Me.txtWfyAddZkh = New System.Windows.Forms.TextBox
        Me.labWfyAddZkh = New System.Windows.Forms.Label
        Me.txtWfyAddZge = New System.Windows.Forms.TextBox
        Me.labWfyAddZge = New System.Windows.Forms.Label
        Me.txtWfyAddZpe = New System.Windows.Forms.TextBox
        Me.labWfyAddZpe = New System.Windows.Forms.Label
        Me.txtWfyAddZke = New System.Windows.Forms.TextBox
        Me.labWfyAddZke = New System.Windows.Forms.Label
        Me.txtWfyAddZgx = New System.Windows.Forms.TextBox
        Me.labWfyAddZgx = New System.Windows.Forms.Label
        Me.txtWfyAddZpx = New System.Windows.Forms.TextBox
        Me.labWfyAddZpx = New System.Windows.Forms.Label
        Me.txtWfyAddZkx = New System.Windows.Forms.TextBox
        Me.labWfyAddZkx = New System.Windows.Forms.Label
        Me.txtWfyAddZgv = New System.Windows.Forms.TextBox
        Me.labWfyAddZgv = New System.Windows.Forms.Label
        Me.txtWfyAddQpz = New System.Windows.Forms.TextBox
        Me.labWfyAddQpz = New System.Windows.Forms.Label
        Me.txtWfyAddQkz = New System.Windows.Forms.TextBox
        Me.labWfyAddQkz = New System.Windows.Forms.Label
        Me.txtWfyAddQgn = New System.Windows.Forms.TextBox
        Me.labWfyAddQgn = New System.Windows.Forms.Label
        Me.labWfyAddQpn = New System.Windows.Forms.Label
        Me.labWfyAddQkn = New System.Windows.Forms.Label
        Me.labWfyAddQgh = New System.Windows.Forms.Label
        Me.txtWfyAddQph = New System.Windows.Forms.TextBox
        Me.labWfyAddQph = New System.Windows.Forms.Label
        Me.txtWfyAddQkh = New System.Windows.Forms.TextBox
        Me.labWfyAddQkh = New System.Windows.Forms.Label
        Me.txtWfyAddQge = New System.Windows.Forms.TextBox
        Me.labWfyAddQge = New System.Windows.Forms.Label
        Me.txtWfyAddQpe = New System.Windows.Forms.TextBox
        Me.labWfyAddQpe = New System.Windows.Forms.Label
        Me.txtWfyAddQke = New System.Windows.Forms.TextBox
        Me.labWfyAddQke = New System.Windows.Forms.Label
        Me.txtWfyAddQgx = New System.Windows.Forms.TextBox
        Me.labWfyAddQgx = New System.Windows.Forms.Label
        Me.txtWfyAddQpx = New System.Windows.Forms.TextBox
        Me.labWfyAddQpx = New System.Windows.Forms.Label
        Me.txtWfyAddQkx = New System.Windows.Forms.TextBox
        Me.labWfyAddQkx = New System.Windows.Forms.Label
        Me.txtWfyAddQgv = New System.Windows.Forms.TextBox
        Me.labWfyAddQgv = New System.Windows.Forms.Label
        Me.txtWfyAddZpv = New System.Windows.Forms.TextBox
        Me.labWfyAddZpv = New System.Windows.Forms.Label
        Me.txtWfyAddZkv = New System.Windows.Forms.TextBox
        Me.labWfyAddZkv = New System.Windows.Forms.Label
        Me.txtWfyAddZgf = New System.Windows.Forms.TextBox
        Me.labWfyAddZgf = New System.Windows.Forms.Label
        Me.txtWfyAddZpf = New System.Windows.Forms.TextBox
        Me.labWfyAddZpf = New System.Windows.Forms.Label
        Me.txtWfyAddZkf = New System.Windows.Forms.TextBox
        Me.labWfyAddZkf = New System.Windows.Forms.Label
        Me.txtWfyAddZgs = New System.Windows.Forms.TextBox
        Me.labWfyAddZgs = New System.Windows.Forms.Label
        Me.txtWfyAddZps = New System.Windows.Forms.TextBox
        Me.labWfyAddZps = New System.Windows.Forms.Label
        Me.txtWfyAddZks = New System.Windows.Forms.TextBox
        Me.labWfyAddZks = New System.Windows.Forms.Label
        Me.txtWfyAddZgt = New System.Windows.Forms.TextBox
        Me.labWfyAddZgt = New System.Windows.Forms.Label
        Me.txtWfyAddZpt = New System.Windows.Forms.TextBox
        Me.labWfyAddZpt = New System.Windows.Forms.Label
        Me.txtWfyAddZkt = New System.Windows.Forms.TextBox
        Me.labWfyAddZkt = New System.Windows.Forms.Label
        Me.txtWfyAddZgo = New System.Windows.Forms.TextBox
        Me.labWfyAddZgo = New System.Windows.Forms.Label
        Me.txtWfyAddQpv = New System.Windows.Forms.TextBox
        Me.labWfyAddQpv = New System.Windows.Forms.Label
        Me.txtWfyAddQkv = New System.Windows.Forms.TextBox
        Me.labWfyAddQkv = New System.Windows.Forms.Label
        Me.txtWfyAddQgf = New System.Windows.Forms.TextBox
        Me.labWfyAddQgf = New System.Windows.Forms.Label
        Me.txtWfyAddQpf = New System.Windows.Forms.TextBox
        Me.labWfyAddQpf = New System.Windows.Forms.Label
        Me.txtWfyAddQkf = New System.Windows.Forms.TextBox
        Me.labWfyAddQkf = New System.Windows.Forms.Label
        Me.txtWfyAddQgs = New System.Windows.Forms.TextBox
        Me.labWfyAddQgs = New System.Windows.Forms.Label
        Me.txtWfyAddQps = New System.Windows.Forms.TextBox
        Me.labWfyAddQps = New System.Windows.Forms.Label
        Me.txtWfyAddQks = New System.Windows.Forms.TextBox
        Me.labWfyAddQks = New System.Windows.Forms.Label
        Me.txtWfyAddQgt = New System.Windows.Forms.TextBox
        Me.labWfyAddQgt = New System.Windows.Forms.Label
        Me.txtWfyAddqpt = New System.Windows.Forms.TextBox
        Me.labWfyAddQpt = New System.Windows.Forms.Label
        Me.txtWfyAddQkt = New System.Windows.Forms.TextBox
        Me.labWfyAddQkt = New System.Windows.Forms.Label
        Me.txtWfyAddQgo = New System.Windows.Forms.TextBox
        Me.labWfyAddQgo = New System.Windows.Forms.Label
        Me.butWfyAddCancel = New System.Windows.Forms.Button
        Me.butWfyAddOk = New System.Windows.Forms.Button
        Me.txtWfyAddZpo = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtWfyAddZko = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtWfyAddZd = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtWfyAddQpo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtWfyAddQko = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWfyAddQd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtWfyAddZpzn
        '
        Me.txtWfyAddZpzn.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddZpzn.Name = "txtWfyAddZpzn"
        Me.txtWfyAddZpzn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpzn.TabIndex = 548
        Me.txtWfyAddZpzn.Visible = False
        '
        'txtWfyAddqgh
        '
        Me.txtWfyAddqgh.Location = New System.Drawing.Point(122, 162)
        Me.txtWfyAddqgh.Name = "txtWfyAddqgh"
        Me.txtWfyAddqgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddqgh.TabIndex = 547
        Me.txtWfyAddqgh.Visible = False
        '
        'labWfyAddZpz
        '
        Me.labWfyAddZpz.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddZpz.Name = "labWfyAddZpz"
        Me.labWfyAddZpz.Size = New System.Drawing.Size(108, 18)
        Me.labWfyAddZpz.Text = "终点十级平台坡度"
        Me.labWfyAddZpz.Visible = False
        '
        'txtWfyAddZkz
        '
        Me.txtWfyAddZkz.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddZkz.Name = "txtWfyAddZkz"
        Me.txtWfyAddZkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZkz.TabIndex = 546
        Me.txtWfyAddZkz.Visible = False
        '
        'txtWfyAddQkn
        '
        Me.txtWfyAddQkn.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddQkn.Name = "txtWfyAddQkn"
        Me.txtWfyAddQkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQkn.TabIndex = 545
        Me.txtWfyAddQkn.Visible = False
        '
        'labWfyAddZkz
        '
        Me.labWfyAddZkz.Location = New System.Drawing.Point(13, 169)
        Me.labWfyAddZkz.Name = "labWfyAddZkz"
        Me.labWfyAddZkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZkz.Text = "终点十级平台宽度"
        Me.labWfyAddZkz.Visible = False
        '
        'txtWfyAddZgn
        '
        Me.txtWfyAddZgn.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddZgn.Name = "txtWfyAddZgn"
        Me.txtWfyAddZgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgn.TabIndex = 544
        Me.txtWfyAddZgn.Visible = False
        '
        'txtWfyAddQpn
        '
        Me.txtWfyAddQpn.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddQpn.Name = "txtWfyAddQpn"
        Me.txtWfyAddQpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQpn.TabIndex = 543
        Me.txtWfyAddQpn.Visible = False
        '
        'labWfyAddZgn
        '
        Me.labWfyAddZgn.Location = New System.Drawing.Point(13, 169)
        Me.labWfyAddZgn.Name = "labWfyAddZgn"
        Me.labWfyAddZgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgn.Text = "终点九级平台高度"
        Me.labWfyAddZgn.Visible = False
        '
        'txtWfyAddZpn
        '
        Me.txtWfyAddZpn.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddZpn.Name = "txtWfyAddZpn"
        Me.txtWfyAddZpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpn.TabIndex = 542
        Me.txtWfyAddZpn.Visible = False
        '
        'txtWfyAddZpz
        '
        Me.txtWfyAddZpz.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZpz.Name = "txtWfyAddZpz"
        Me.txtWfyAddZpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpz.TabIndex = 541
        Me.txtWfyAddZpz.Visible = False
        '
        'labWfyAddZpn
        '
        Me.labWfyAddZpn.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZpn.Name = "labWfyAddZpn"
        Me.labWfyAddZpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZpn.Text = "终点九级平台坡度"
        Me.labWfyAddZpn.Visible = False
        '
        'txtWfyAddZkn
        '
        Me.txtWfyAddZkn.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZkn.Name = "txtWfyAddZkn"
        Me.txtWfyAddZkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZkn.TabIndex = 540
        Me.txtWfyAddZkn.Visible = False
        '
        'labWfyAddZkn
        '
        Me.labWfyAddZkn.Location = New System.Drawing.Point(13, 169)
        Me.labWfyAddZkn.Name = "labWfyAddZkn"
        Me.labWfyAddZkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZkn.Text = "终点九级平台宽度"
        Me.labWfyAddZkn.Visible = False
        '
        'txtWfyAddZgh
        '
        Me.txtWfyAddZgh.Location = New System.Drawing.Point(122, 167)
        Me.txtWfyAddZgh.Name = "txtWfyAddZgh"
        Me.txtWfyAddZgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgh.TabIndex = 539
        Me.txtWfyAddZgh.Visible = False
        '
        'labWfyAddZgh
        '
        Me.labWfyAddZgh.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZgh.Name = "labWfyAddZgh"
        Me.labWfyAddZgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgh.Text = "终点八级平台高度"
        Me.labWfyAddZgh.Visible = False
        '
        'txtWfyAddZph
        '
        Me.txtWfyAddZph.Location = New System.Drawing.Point(122, 167)
        Me.txtWfyAddZph.Name = "txtWfyAddZph"
        Me.txtWfyAddZph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZph.TabIndex = 538
        Me.txtWfyAddZph.Visible = False
        '
        'labWfyAddZph
        '
        Me.labWfyAddZph.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddZph.Name = "labWfyAddZph"
        Me.labWfyAddZph.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZph.Text = "终点八级平台坡度"
        Me.labWfyAddZph.Visible = False
        '
        'txtWfyAddZkh
        '
        Me.txtWfyAddZkh.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZkh.Name = "txtWfyAddZkh"
        Me.txtWfyAddZkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZkh.TabIndex = 537
        Me.txtWfyAddZkh.Visible = False
        '
        'labWfyAddZkh
        '
        Me.labWfyAddZkh.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZkh.Name = "labWfyAddZkh"
        Me.labWfyAddZkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZkh.Text = "终点八级平台宽度"
        Me.labWfyAddZkh.Visible = False
        '
        'txtWfyAddZge
        '
        Me.txtWfyAddZge.Location = New System.Drawing.Point(122, 162)
        Me.txtWfyAddZge.Name = "txtWfyAddZge"
        Me.txtWfyAddZge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZge.TabIndex = 536
        Me.txtWfyAddZge.Visible = False
        '
        'labWfyAddZge
        '
        Me.labWfyAddZge.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZge.Name = "labWfyAddZge"
        Me.labWfyAddZge.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZge.Text = "终点七级平台高度"
        Me.labWfyAddZge.Visible = False
        '
        'txtWfyAddZpe
        '
        Me.txtWfyAddZpe.Location = New System.Drawing.Point(122, 167)
        Me.txtWfyAddZpe.Name = "txtWfyAddZpe"
        Me.txtWfyAddZpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpe.TabIndex = 535
        Me.txtWfyAddZpe.Visible = False
        '
        'labWfyAddZpe
        '
        Me.labWfyAddZpe.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZpe.Name = "labWfyAddZpe"
        Me.labWfyAddZpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZpe.Text = "终点七级平台坡度"
        Me.labWfyAddZpe.Visible = False
        '
        'txtWfyAddZke
        '
        Me.txtWfyAddZke.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddZke.Name = "txtWfyAddZke"
        Me.txtWfyAddZke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZke.TabIndex = 534
        Me.txtWfyAddZke.Visible = False
        '
        'labWfyAddZke
        '
        Me.labWfyAddZke.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZke.Name = "labWfyAddZke"
        Me.labWfyAddZke.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZke.Text = "终点七级平台宽度"
        Me.labWfyAddZke.Visible = False
        '
        'txtWfyAddZgx
        '
        Me.txtWfyAddZgx.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddZgx.Name = "txtWfyAddZgx"
        Me.txtWfyAddZgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgx.TabIndex = 533
        Me.txtWfyAddZgx.Visible = False
        '
        'labWfyAddZgx
        '
        Me.labWfyAddZgx.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddZgx.Name = "labWfyAddZgx"
        Me.labWfyAddZgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgx.Text = "终点六级平台高度"
        Me.labWfyAddZgx.Visible = False
        '
        'txtWfyAddZpx
        '
        Me.txtWfyAddZpx.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddZpx.Name = "txtWfyAddZpx"
        Me.txtWfyAddZpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpx.TabIndex = 532
        Me.txtWfyAddZpx.Visible = False
        '
        'labWfyAddZpx
        '
        Me.labWfyAddZpx.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZpx.Name = "labWfyAddZpx"
        Me.labWfyAddZpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZpx.Text = "终点六级平台坡度"
        Me.labWfyAddZpx.Visible = False
        '
        'txtWfyAddZkx
        '
        Me.txtWfyAddZkx.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZkx.Name = "txtWfyAddZkx"
        Me.txtWfyAddZkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZkx.TabIndex = 531
        Me.txtWfyAddZkx.Visible = False
        '
        'labWfyAddZkx
        '
        Me.labWfyAddZkx.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddZkx.Name = "labWfyAddZkx"
        Me.labWfyAddZkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZkx.Text = "终点六级平台宽度"
        Me.labWfyAddZkx.Visible = False
        '
        'txtWfyAddZgv
        '
        Me.txtWfyAddZgv.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZgv.Name = "txtWfyAddZgv"
        Me.txtWfyAddZgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgv.TabIndex = 530
        Me.txtWfyAddZgv.Visible = False
        '
        'labWfyAddZgv
        '
        Me.labWfyAddZgv.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZgv.Name = "labWfyAddZgv"
        Me.labWfyAddZgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgv.Text = "终点五级平台高度"
        Me.labWfyAddZgv.Visible = False
        '
        'txtWfyAddQpz
        '
        Me.txtWfyAddQpz.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddQpz.Name = "txtWfyAddQpz"
        Me.txtWfyAddQpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQpz.TabIndex = 529
        Me.txtWfyAddQpz.Visible = False
        '
        'labWfyAddQpz
        '
        Me.labWfyAddQpz.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQpz.Name = "labWfyAddQpz"
        Me.labWfyAddQpz.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQpz.Text = "起点十级平台坡度"
        Me.labWfyAddQpz.Visible = False
        '
        'txtWfyAddQkz
        '
        Me.txtWfyAddQkz.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddQkz.Name = "txtWfyAddQkz"
        Me.txtWfyAddQkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQkz.TabIndex = 528
        Me.txtWfyAddQkz.Visible = False
        '
        'labWfyAddQkz
        '
        Me.labWfyAddQkz.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQkz.Name = "labWfyAddQkz"
        Me.labWfyAddQkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQkz.Text = "起点十级平台宽度"
        Me.labWfyAddQkz.Visible = False
        '
        'txtWfyAddQgn
        '
        Me.txtWfyAddQgn.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddQgn.Name = "txtWfyAddQgn"
        Me.txtWfyAddQgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQgn.TabIndex = 527
        Me.txtWfyAddQgn.Visible = False
        '
        'labWfyAddQgn
        '
        Me.labWfyAddQgn.Location = New System.Drawing.Point(13, 169)
        Me.labWfyAddQgn.Name = "labWfyAddQgn"
        Me.labWfyAddQgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgn.Text = "起点九级平台高度"
        Me.labWfyAddQgn.Visible = False
        '
        'labWfyAddQpn
        '
        Me.labWfyAddQpn.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddQpn.Name = "labWfyAddQpn"
        Me.labWfyAddQpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQpn.Text = "起点九级平台坡度"
        Me.labWfyAddQpn.Visible = False
        '
        'labWfyAddQkn
        '
        Me.labWfyAddQkn.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddQkn.Name = "labWfyAddQkn"
        Me.labWfyAddQkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQkn.Text = "起点九级平台宽度"
        Me.labWfyAddQkn.Visible = False
        '
        'labWfyAddQgh
        '
        Me.labWfyAddQgh.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQgh.Name = "labWfyAddQgh"
        Me.labWfyAddQgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgh.Text = "起点八级平台高度"
        Me.labWfyAddQgh.Visible = False
        '
        'txtWfyAddQph
        '
        Me.txtWfyAddQph.Location = New System.Drawing.Point(122, 162)
        Me.txtWfyAddQph.Name = "txtWfyAddQph"
        Me.txtWfyAddQph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQph.TabIndex = 526
        Me.txtWfyAddQph.Visible = False
        '
        'labWfyAddQph
        '
        Me.labWfyAddQph.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQph.Name = "labWfyAddQph"
        Me.labWfyAddQph.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQph.Text = "起点八级平台坡度"
        Me.labWfyAddQph.Visible = False
        '
        'txtWfyAddQkh
        '
        Me.txtWfyAddQkh.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddQkh.Name = "txtWfyAddQkh"
        Me.txtWfyAddQkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQkh.TabIndex = 525
        Me.txtWfyAddQkh.Visible = False
        '
        'labWfyAddQkh
        '
        Me.labWfyAddQkh.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQkh.Name = "labWfyAddQkh"
        Me.labWfyAddQkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQkh.Text = "起点八级平台宽度"
        Me.labWfyAddQkh.Visible = False
        '
        'txtWfyAddQge
        '
        Me.txtWfyAddQge.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddQge.Name = "txtWfyAddQge"
        Me.txtWfyAddQge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQge.TabIndex = 524
        Me.txtWfyAddQge.Visible = False
        '
        'labWfyAddQge
        '
        Me.labWfyAddQge.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddQge.Name = "labWfyAddQge"
        Me.labWfyAddQge.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQge.Text = "起点七级平台高度"
        Me.labWfyAddQge.Visible = False
        '
        'txtWfyAddQpe
        '
        Me.txtWfyAddQpe.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddQpe.Name = "txtWfyAddQpe"
        Me.txtWfyAddQpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQpe.TabIndex = 523
        Me.txtWfyAddQpe.Visible = False
        '
        'labWfyAddQpe
        '
        Me.labWfyAddQpe.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddQpe.Name = "labWfyAddQpe"
        Me.labWfyAddQpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQpe.Text = "起点七级平台坡度"
        Me.labWfyAddQpe.Visible = False
        '
        'txtWfyAddQke
        '
        Me.txtWfyAddQke.Location = New System.Drawing.Point(122, 168)
        Me.txtWfyAddQke.Name = "txtWfyAddQke"
        Me.txtWfyAddQke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQke.TabIndex = 522
        Me.txtWfyAddQke.Visible = False
        '
        'labWfyAddQke
        '
        Me.labWfyAddQke.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddQke.Name = "labWfyAddQke"
        Me.labWfyAddQke.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQke.Text = "起点七级平台宽度"
        Me.labWfyAddQke.Visible = False
        '
        'txtWfyAddQgx
        '
        Me.txtWfyAddQgx.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddQgx.Name = "txtWfyAddQgx"
        Me.txtWfyAddQgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQgx.TabIndex = 521
        Me.txtWfyAddQgx.Visible = False
        '
        'labWfyAddQgx
        '
        Me.labWfyAddQgx.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQgx.Name = "labWfyAddQgx"
        Me.labWfyAddQgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgx.Text = "起点六级平台高度"
        Me.labWfyAddQgx.Visible = False
        '
        'txtWfyAddQpx
        '
        Me.txtWfyAddQpx.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddQpx.Name = "txtWfyAddQpx"
        Me.txtWfyAddQpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQpx.TabIndex = 520
        Me.txtWfyAddQpx.Visible = False
        '
        'labWfyAddQpx
        '
        Me.labWfyAddQpx.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQpx.Name = "labWfyAddQpx"
        Me.labWfyAddQpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQpx.Text = "起点六级平台坡度"
        Me.labWfyAddQpx.Visible = False
        '
        'txtWfyAddQkx
        '
        Me.txtWfyAddQkx.Location = New System.Drawing.Point(122, 167)
        Me.txtWfyAddQkx.Name = "txtWfyAddQkx"
        Me.txtWfyAddQkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQkx.TabIndex = 519
        Me.txtWfyAddQkx.Visible = False
        '
        'labWfyAddQkx
        '
        Me.labWfyAddQkx.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddQkx.Name = "labWfyAddQkx"
        Me.labWfyAddQkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQkx.Text = "起点六级平台宽度"
        Me.labWfyAddQkx.Visible = False
        '
        'txtWfyAddQgv
        '
        Me.txtWfyAddQgv.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddQgv.Name = "txtWfyAddQgv"
        Me.txtWfyAddQgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQgv.TabIndex = 518
        Me.txtWfyAddQgv.Visible = False
        '
        'labWfyAddQgv
        '
        Me.labWfyAddQgv.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddQgv.Name = "labWfyAddQgv"
        Me.labWfyAddQgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgv.Text = "起点五级平台高度"
        Me.labWfyAddQgv.Visible = False
        '
        'txtWfyAddZpv
        '
        Me.txtWfyAddZpv.Location = New System.Drawing.Point(122, 167)
        Me.txtWfyAddZpv.Name = "txtWfyAddZpv"
        Me.txtWfyAddZpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpv.TabIndex = 517
        Me.txtWfyAddZpv.Visible = False
        '
        'labWfyAddZpv
        '
        Me.labWfyAddZpv.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZpv.Name = "labWfyAddZpv"
        Me.labWfyAddZpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZpv.Text = "终点五级平台坡度"
        Me.labWfyAddZpv.Visible = False
        '
        'txtWfyAddZkv
        '
        Me.txtWfyAddZkv.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZkv.Name = "txtWfyAddZkv"
        Me.txtWfyAddZkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZkv.TabIndex = 516
        Me.txtWfyAddZkv.Visible = False
        '
        'labWfyAddZkv
        '
        Me.labWfyAddZkv.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddZkv.Name = "labWfyAddZkv"
        Me.labWfyAddZkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZkv.Text = "终点五级平台宽度"
        Me.labWfyAddZkv.Visible = False
        '
        'txtWfyAddZgf
        '
        Me.txtWfyAddZgf.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddZgf.Name = "txtWfyAddZgf"
        Me.txtWfyAddZgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgf.TabIndex = 515
        Me.txtWfyAddZgf.Visible = False
        '
        'labWfyAddZgf
        '
        Me.labWfyAddZgf.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZgf.Name = "labWfyAddZgf"
        Me.labWfyAddZgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgf.Text = "终点四级平台高度"
        Me.labWfyAddZgf.Visible = False
        '
        'txtWfyAddZpf
        '
        Me.txtWfyAddZpf.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddZpf.Name = "txtWfyAddZpf"
        Me.txtWfyAddZpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpf.TabIndex = 514
        Me.txtWfyAddZpf.Visible = False
        '
        'labWfyAddZpf
        '
        Me.labWfyAddZpf.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZpf.Name = "labWfyAddZpf"
        Me.labWfyAddZpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZpf.Text = "终点四级平台坡度"
        Me.labWfyAddZpf.Visible = False
        '
        'txtWfyAddZkf
        '
        Me.txtWfyAddZkf.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZkf.Name = "txtWfyAddZkf"
        Me.txtWfyAddZkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZkf.TabIndex = 513
        Me.txtWfyAddZkf.Visible = False
        '
        'labWfyAddZkf
        '
        Me.labWfyAddZkf.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZkf.Name = "labWfyAddZkf"
        Me.labWfyAddZkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZkf.Text = "终点四级平台宽度"
        Me.labWfyAddZkf.Visible = False
        '
        'txtWfyAddZgs
        '
        Me.txtWfyAddZgs.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddZgs.Name = "txtWfyAddZgs"
        Me.txtWfyAddZgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgs.TabIndex = 512
        Me.txtWfyAddZgs.Visible = False
        '
        'labWfyAddZgs
        '
        Me.labWfyAddZgs.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddZgs.Name = "labWfyAddZgs"
        Me.labWfyAddZgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgs.Text = "终点三级平台高度"
        Me.labWfyAddZgs.Visible = False
        '
        'txtWfyAddZps
        '
        Me.txtWfyAddZps.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZps.Name = "txtWfyAddZps"
        Me.txtWfyAddZps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZps.TabIndex = 511
        Me.txtWfyAddZps.Visible = False
        '
        'labWfyAddZps
        '
        Me.labWfyAddZps.Location = New System.Drawing.Point(13, 169)
        Me.labWfyAddZps.Name = "labWfyAddZps"
        Me.labWfyAddZps.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZps.Text = "终点三级平台坡度"
        Me.labWfyAddZps.Visible = False
        '
        'txtWfyAddZks
        '
        Me.txtWfyAddZks.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddZks.Name = "txtWfyAddZks"
        Me.txtWfyAddZks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZks.TabIndex = 510
        Me.txtWfyAddZks.Visible = False
        '
        'labWfyAddZks
        '
        Me.labWfyAddZks.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddZks.Name = "labWfyAddZks"
        Me.labWfyAddZks.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZks.Text = "终点三级平台宽度"
        Me.labWfyAddZks.Visible = False
        '
        'txtWfyAddZgt
        '
        Me.txtWfyAddZgt.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZgt.Name = "txtWfyAddZgt"
        Me.txtWfyAddZgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgt.TabIndex = 509
        Me.txtWfyAddZgt.Visible = False
        '
        'labWfyAddZgt
        '
        Me.labWfyAddZgt.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddZgt.Name = "labWfyAddZgt"
        Me.labWfyAddZgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgt.Text = "终点二级平台高度"
        Me.labWfyAddZgt.Visible = False
        '
        'txtWfyAddZpt
        '
        Me.txtWfyAddZpt.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZpt.Name = "txtWfyAddZpt"
        Me.txtWfyAddZpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpt.TabIndex = 508
        Me.txtWfyAddZpt.Visible = False
        '
        'labWfyAddZpt
        '
        Me.labWfyAddZpt.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddZpt.Name = "labWfyAddZpt"
        Me.labWfyAddZpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZpt.Text = "终点二级平台坡度"
        Me.labWfyAddZpt.Visible = False
        '
        'txtWfyAddZkt
        '
        Me.txtWfyAddZkt.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddZkt.Name = "txtWfyAddZkt"
        Me.txtWfyAddZkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZkt.TabIndex = 507
        Me.txtWfyAddZkt.Visible = False
        '
        'labWfyAddZkt
        '
        Me.labWfyAddZkt.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddZkt.Name = "labWfyAddZkt"
        Me.labWfyAddZkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZkt.Text = "终点二级平台宽度"
        Me.labWfyAddZkt.Visible = False
        '
        'txtWfyAddZgo
        '
        Me.txtWfyAddZgo.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddZgo.Name = "txtWfyAddZgo"
        Me.txtWfyAddZgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZgo.TabIndex = 506
        Me.txtWfyAddZgo.Visible = False
        '
        'labWfyAddZgo
        '
        Me.labWfyAddZgo.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddZgo.Name = "labWfyAddZgo"
        Me.labWfyAddZgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddZgo.Text = "终点一级平台高度"
        Me.labWfyAddZgo.Visible = False
        '
        'txtWfyAddQpv
        '
        Me.txtWfyAddQpv.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddQpv.Name = "txtWfyAddQpv"
        Me.txtWfyAddQpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQpv.TabIndex = 505
        Me.txtWfyAddQpv.Visible = False
        '
        'labWfyAddQpv
        '
        Me.labWfyAddQpv.Location = New System.Drawing.Point(13, 171)
        Me.labWfyAddQpv.Name = "labWfyAddQpv"
        Me.labWfyAddQpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQpv.Text = "起点五级平台坡度"
        Me.labWfyAddQpv.Visible = False
        '
        'txtWfyAddQkv
        '
        Me.txtWfyAddQkv.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddQkv.Name = "txtWfyAddQkv"
        Me.txtWfyAddQkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQkv.TabIndex = 504
        Me.txtWfyAddQkv.Visible = False
        '
        'labWfyAddQkv
        '
        Me.labWfyAddQkv.Location = New System.Drawing.Point(13, 169)
        Me.labWfyAddQkv.Name = "labWfyAddQkv"
        Me.labWfyAddQkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQkv.Text = "起点五级平台宽度"
        Me.labWfyAddQkv.Visible = False
        '
        'txtWfyAddQgf
        '
        Me.txtWfyAddQgf.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddQgf.Name = "txtWfyAddQgf"
        Me.txtWfyAddQgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQgf.TabIndex = 503
        Me.txtWfyAddQgf.Visible = False
        '
        'labWfyAddQgf
        '
        Me.labWfyAddQgf.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQgf.Name = "labWfyAddQgf"
        Me.labWfyAddQgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgf.Text = "起点四级平台高度"
        Me.labWfyAddQgf.Visible = False
        '
        'txtWfyAddQpf
        '
        Me.txtWfyAddQpf.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddQpf.Name = "txtWfyAddQpf"
        Me.txtWfyAddQpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQpf.TabIndex = 502
        Me.txtWfyAddQpf.Visible = False
        '
        'labWfyAddQpf
        '
        Me.labWfyAddQpf.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddQpf.Name = "labWfyAddQpf"
        Me.labWfyAddQpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQpf.Text = "起点四级平台坡度"
        Me.labWfyAddQpf.Visible = False
        '
        'txtWfyAddQkf
        '
        Me.txtWfyAddQkf.Location = New System.Drawing.Point(122, 167)
        Me.txtWfyAddQkf.Name = "txtWfyAddQkf"
        Me.txtWfyAddQkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQkf.TabIndex = 501
        Me.txtWfyAddQkf.Visible = False
        '
        'labWfyAddQkf
        '
        Me.labWfyAddQkf.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddQkf.Name = "labWfyAddQkf"
        Me.labWfyAddQkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQkf.Text = "起点四级平台宽度"
        Me.labWfyAddQkf.Visible = False
        '
        'txtWfyAddQgs
        '
        Me.txtWfyAddQgs.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddQgs.Name = "txtWfyAddQgs"
        Me.txtWfyAddQgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQgs.TabIndex = 500
        Me.txtWfyAddQgs.Visible = False
        '
        'labWfyAddQgs
        '
        Me.labWfyAddQgs.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQgs.Name = "labWfyAddQgs"
        Me.labWfyAddQgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgs.Text = "起点三级平台高度"
        Me.labWfyAddQgs.Visible = False
        '
        'txtWfyAddQps
        '
        Me.txtWfyAddQps.Location = New System.Drawing.Point(122, 162)
        Me.txtWfyAddQps.Name = "txtWfyAddQps"
        Me.txtWfyAddQps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQps.TabIndex = 499
        Me.txtWfyAddQps.Visible = False
        '
        'labWfyAddQps
        '
        Me.labWfyAddQps.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddQps.Name = "labWfyAddQps"
        Me.labWfyAddQps.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQps.Text = "起点三级平台坡度"
        Me.labWfyAddQps.Visible = False
        '
        'txtWfyAddQks
        '
        Me.txtWfyAddQks.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddQks.Name = "txtWfyAddQks"
        Me.txtWfyAddQks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQks.TabIndex = 498
        Me.txtWfyAddQks.Visible = False
        '
        'labWfyAddQks
        '
        Me.labWfyAddQks.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddQks.Name = "labWfyAddQks"
        Me.labWfyAddQks.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQks.Text = "起点三级平台宽度"
        Me.labWfyAddQks.Visible = False
        '
        'txtWfyAddQgt
        '
        Me.txtWfyAddQgt.Location = New System.Drawing.Point(122, 163)
        Me.txtWfyAddQgt.Name = "txtWfyAddQgt"
        Me.txtWfyAddQgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQgt.TabIndex = 497
        Me.txtWfyAddQgt.Visible = False
        '
        'labWfyAddQgt
        '
        Me.labWfyAddQgt.Location = New System.Drawing.Point(13, 168)
        Me.labWfyAddQgt.Name = "labWfyAddQgt"
        Me.labWfyAddQgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgt.Text = "起点二级平台高度"
        Me.labWfyAddQgt.Visible = False
        '
        'txtWfyAddqpt
        '
        Me.txtWfyAddqpt.Location = New System.Drawing.Point(122, 166)
        Me.txtWfyAddqpt.Name = "txtWfyAddqpt"
        Me.txtWfyAddqpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddqpt.TabIndex = 496
        Me.txtWfyAddqpt.Visible = False
        '
        'labWfyAddQpt
        '
        Me.labWfyAddQpt.Location = New System.Drawing.Point(13, 165)
        Me.labWfyAddQpt.Name = "labWfyAddQpt"
        Me.labWfyAddQpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQpt.Text = "起点二级平台坡度"
        Me.labWfyAddQpt.Visible = False
        '
        'txtWfyAddQkt
        '
        Me.txtWfyAddQkt.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddQkt.Name = "txtWfyAddQkt"
        Me.txtWfyAddQkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQkt.TabIndex = 495
        Me.txtWfyAddQkt.Visible = False
        '
        'labWfyAddQkt
        '
        Me.labWfyAddQkt.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddQkt.Name = "labWfyAddQkt"
        Me.labWfyAddQkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQkt.Text = "起点二级平台宽度"
        Me.labWfyAddQkt.Visible = False
        '
        'txtWfyAddQgo
        '
        Me.txtWfyAddQgo.Location = New System.Drawing.Point(122, 165)
        Me.txtWfyAddQgo.Name = "txtWfyAddQgo"
        Me.txtWfyAddQgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQgo.TabIndex = 494
        Me.txtWfyAddQgo.Visible = False
        '
        'labWfyAddQgo
        '
        Me.labWfyAddQgo.Location = New System.Drawing.Point(13, 166)
        Me.labWfyAddQgo.Name = "labWfyAddQgo"
        Me.labWfyAddQgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfyAddQgo.Text = "起点一级平台高度"
        Me.labWfyAddQgo.Visible = False
        '
        'butWfyAddCancel
        '
        Me.butWfyAddCancel.Location = New System.Drawing.Point(138, 137)
        Me.butWfyAddCancel.Name = "butWfyAddCancel"
        Me.butWfyAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butWfyAddCancel.TabIndex = 493
        Me.butWfyAddCancel.Text = "取　消"
        '
        'butWfyAddOk
        '
        Me.butWfyAddOk.Location = New System.Drawing.Point(36, 137)
        Me.butWfyAddOk.Name = "butWfyAddOk"
        Me.butWfyAddOk.Size = New System.Drawing.Size(72, 20)
        Me.butWfyAddOk.TabIndex = 492
        Me.butWfyAddOk.Text = "确　定"
        '
        'txtWfyAddZpo
        '
        Me.txtWfyAddZpo.Location = New System.Drawing.Point(122, 113)
        Me.txtWfyAddZpo.Name = "txtWfyAddZpo"
        Me.txtWfyAddZpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZpo.TabIndex = 491
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(13, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 18)
        Me.Label19.Text = "终点一级平台坡度"
        '
        'txtWfyAddZko
        '
        Me.txtWfyAddZko.Location = New System.Drawing.Point(122, 91)
        Me.txtWfyAddZko.Name = "txtWfyAddZko"
        Me.txtWfyAddZko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddZko.TabIndex = 490
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(13, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "终点路基宽度"
        '
        'txtWfyAddZd
        '
        Me.txtWfyAddZd.Location = New System.Drawing.Point(105, 69)
        Me.txtWfyAddZd.Name = "txtWfyAddZd"
        Me.txtWfyAddZd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfyAddZd.TabIndex = 488
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(13, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 20)
        Me.Label18.Text = "变化终点里程"
        '
        'txtWfyAddQpo
        '
        Me.txtWfyAddQpo.Location = New System.Drawing.Point(122, 47)
        Me.txtWfyAddQpo.Name = "txtWfyAddQpo"
        Me.txtWfyAddQpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQpo.TabIndex = 487
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 18)
        Me.Label5.Text = "起点一级平台坡度"
        '
        'txtWfyAddQko
        '
        Me.txtWfyAddQko.Location = New System.Drawing.Point(122, 25)
        Me.txtWfyAddQko.Name = "txtWfyAddQko"
        Me.txtWfyAddQko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyAddQko.TabIndex = 486
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "起点路基宽度"
        '
        'txtWfyAddQd
        '
        Me.txtWfyAddQd.Location = New System.Drawing.Point(105, 3)
        Me.txtWfyAddQd.Name = "txtWfyAddQd"
        Me.txtWfyAddQd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfyAddQd.TabIndex = 484
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 20)
        Me.Label1.Text = "变化起点里程"
        '
        'frmwfyAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtWfyAddZpzn)
        Me.Controls.Add(Me.txtWfyAddqgh)
        Me.Controls.Add(Me.labWfyAddZpz)
        Me.Controls.Add(Me.txtWfyAddZkz)
        Me.Controls.Add(Me.txtWfyAddQkn)
        Me.Controls.Add(Me.labWfyAddZkz)
        Me.Controls.Add(Me.txtWfyAddZgn)
        Me.Controls.Add(Me.txtWfyAddQpn)
        Me.Controls.Add(Me.labWfyAddZgn)
        Me.Controls.Add(Me.txtWfyAddZpn)
        Me.Controls.Add(Me.txtWfyAddZpz)
        Me.Controls.Add(Me.labWfyAddZpn)
        Me.Controls.Add(Me.txtWfyAddZkn)
        Me.Controls.Add(Me.labWfyAddZkn)
        Me.Controls.Add(Me.txtWfyAddZgh)
        Me.Controls.Add(Me.labWfyAddZgh)
        Me.Controls.Add(Me.txtWfyAddZph)
        Me.Controls.Add(Me.labWfyAddZph)
        Me.Controls.Add(Me.txtWfyAddZkh)
        Me.Controls.Add(Me.labWfyAddZkh)
        Me.Controls.Add(Me.txtWfyAddZge)
        Me.Controls.Add(Me.labWfyAddZge)
        Me.Controls.Add(Me.txtWfyAddZpe)
        Me.Controls.Add(Me.labWfyAddZpe)
        Me.Controls.Add(Me.txtWfyAddZke)
        Me.Controls.Add(Me.labWfyAddZke)
        Me.Controls.Add(Me.txtWfyAddZgx)
        Me.Controls.Add(Me.labWfyAddZgx)
        Me.Controls.Add(Me.txtWfyAddZpx)
        Me.Controls.Add(Me.labWfyAddZpx)
        Me.Controls.Add(Me.txtWfyAddZkx)
        Me.Controls.Add(Me.labWfyAddZkx)
        Me.Controls.Add(Me.txtWfyAddZgv)
        Me.Controls.Add(Me.labWfyAddZgv)
        Me.Controls.Add(Me.txtWfyAddQpz)
        Me.Controls.Add(Me.labWfyAddQpz)
        Me.Controls.Add(Me.txtWfyAddQkz)
        Me.Controls.Add(Me.labWfyAddQkz)
        Me.Controls.Add(Me.txtWfyAddQgn)
        Me.Controls.Add(Me.labWfyAddQgn)
        Me.Controls.Add(Me.labWfyAddQpn)
        Me.Controls.Add(Me.labWfyAddQkn)
        Me.Controls.Add(Me.labWfyAddQgh)
        Me.Controls.Add(Me.txtWfyAddQph)
        Me.Controls.Add(Me.labWfyAddQph)
        Me.Controls.Add(Me.txtWfyAddQkh)
        Me.Controls.Add(Me.labWfyAddQkh)
        Me.Controls.Add(Me.txtWfyAddQge)
        Me.Controls.Add(Me.labWfyAddQge)
        Me.Controls.Add(Me.txtWfyAddQpe)
        Me.Controls.Add(Me.labWfyAddQpe)
        Me.Controls.Add(Me.txtWfyAddQke)
        Me.Controls.Add(Me.labWfyAddQke)
        Me.Controls.Add(Me.txtWfyAddQgx)
        Me.Controls.Add(Me.labWfyAddQgx)
        Me.Controls.Add(Me.txtWfyAddQpx)
        Me.Controls.Add(Me.labWfyAddQpx)
        Me.Controls.Add(Me.txtWfyAddQkx)
        Me.Controls.Add(Me.labWfyAddQkx)
        Me.Controls.Add(Me.txtWfyAddQgv)
        Me.Controls.Add(Me.labWfyAddQgv)
        Me.Controls.Add(Me.txtWfyAddZpv)
        Me.Controls.Add(Me.labWfyAddZpv)
        Me.Controls.Add(Me.txtWfyAddZkv)
        Me.Controls.Add(Me.labWfyAddZkv)
        Me.Controls.Add(Me.txtWfyAddZgf)
        Me.Controls.Add(Me.labWfyAddZgf)
        Me.Controls.Add(Me.txtWfyAddZpf)
        Me.Controls.Add(Me.labWfyAddZpf)
        Me.Controls.Add(Me.txtWfyAddZkf)
        Me.Controls.Add(Me.labWfyAddZkf)
        Me.Controls.Add(Me.txtWfyAddZgs)
        Me.Controls.Add(Me.labWfyAddZgs)
        Me.Controls.Add(Me.txtWfyAddZps)
        Me.Controls.Add(Me.labWfyAddZps)
        Me.Controls.Add(Me.txtWfyAddZks)
        Me.Controls.Add(Me.labWfyAddZks)
        Me.Controls.Add(Me.txtWfyAddZgt)
        Me.Controls.Add(Me.labWfyAddZgt)
        Me.Controls.Add(Me.txtWfyAddZpt)
        Me.Controls.Add(Me.labWfyAddZpt)
        Me.Controls.Add(Me.txtWfyAddZkt)
        Me.Controls.Add(Me.labWfyAddZkt)
        Me.Controls.Add(Me.txtWfyAddZgo)
        Me.Controls.Add(Me.labWfyAddZgo)
        Me.Controls.Add(Me.txtWfyAddQpv)
        Me.Controls.Add(Me.labWfyAddQpv)
        Me.Controls.Add(Me.txtWfyAddQkv)
        Me.Controls.Add(Me.labWfyAddQkv)
        Me.Controls.Add(Me.txtWfyAddQgf)
        Me.Controls.Add(Me.labWfyAddQgf)
        Me.Controls.Add(Me.txtWfyAddQpf)
        Me.Controls.Add(Me.labWfyAddQpf)
        Me.Controls.Add(Me.txtWfyAddQkf)
        Me.Controls.Add(Me.labWfyAddQkf)
        Me.Controls.Add(Me.txtWfyAddQgs)
        Me.Controls.Add(Me.labWfyAddQgs)
        Me.Controls.Add(Me.txtWfyAddQps)
        Me.Controls.Add(Me.labWfyAddQps)
        Me.Controls.Add(Me.txtWfyAddQks)
        Me.Controls.Add(Me.labWfyAddQks)
        Me.Controls.Add(Me.txtWfyAddQgt)
        Me.Controls.Add(Me.labWfyAddQgt)
        Me.Controls.Add(Me.txtWfyAddqpt)
        Me.Controls.Add(Me.labWfyAddQpt)
        Me.Controls.Add(Me.txtWfyAddQkt)
        Me.Controls.Add(Me.labWfyAddQkt)
        Me.Controls.Add(Me.txtWfyAddQgo)
        Me.Controls.Add(Me.labWfyAddQgo)
        Me.Controls.Add(Me.butWfyAddCancel)
        Me.Controls.Add(Me.butWfyAddOk)
        Me.Controls.Add(Me.txtWfyAddZpo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtWfyAddZko)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtWfyAddZd)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtWfyAddQpo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtWfyAddQko)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtWfyAddQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmwfyAdd"
        Me.Text = "添加　"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
