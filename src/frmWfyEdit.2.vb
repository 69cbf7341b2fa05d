Partial Public Class frmWfyEdit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.txtWfyEditQgh = New System.Windows.Forms.TextBox
        Me.labWfyEditZpz = New System.Windows.Forms.Label
        Me.txtWfyEditZkz = New System.Windows.Forms.TextBox
        Me.txtWfyEditQkn = New System.Windows.Forms.TextBox
        Me.labWfyEditZkz = New System.Windows.Forms.Label
        Me.txtWfyEditZgn = New System.Windows.Forms.TextBox
        Me.txtWfyEditQpn = New System.Windows.Forms.TextBox
        Me.labWfyEditZgn = New System.Windows.Forms.Label
        Me.txtWfyEditZpn = New System.Windows.Forms.TextBox
        Me.txtWfyEditZpz = New System.Windows.Forms.TextBox
        Me.labWfyEditZpn = New System.Windows.Forms.Label
        Me.txtWfyEditZkn = New System.Windows.Forms.TextBox
        Me.labWfyEditZkn = New System.Windows.Forms.Label
        Me.txtWfyEditZgh = New System.Windows.Forms.TextBox
        Me.labWfyEditZgh = New System.Windows.Forms.Label
        Me.txtWfyEditZph = New System.Windows.Forms.TextBox
        Me.labWfyEditZph = New System.Windows.Forms.Label
        Me.txtWfyEditZkh = New System.Windows.Forms.TextBox
        Me.labWfyEditZkh = New System.Windows.Forms.Label
        Me.txtWfyEditZge = New System.Windows.Forms.TextBox
        Me.labWfyEditZge = New System.Windows.Forms.Label
        Me.txtWfyEditZpe = New System.Windows.Forms.TextBox
        Me.labWfyEditZpe = New System.Windows.Forms.Label
        Me.txtWfyEditZke = New System.Windows.Forms.TextBox
        Me.labWfyEditZke = New System.Windows.Forms.Label
        Me.txtWfyEditZgx = New System.Windows.Forms.TextBox
        Me.labWfyEditZgx = New System.Windows.Forms.Label
        Me.txtWfyEditZpx = New System.Windows.Forms.TextBox
        Me.labWfyEditZpx = New System.Windows.Forms.Label
        Me.txtWfyEditZkx = New System.Windows.Forms.TextBox
        Me.labWfyEditZkx = New System.Windows.Forms.Label
        Me.txtWfyEditZgv = New System.Windows.Forms.TextBox
        Me.labWfyEditZgv = New System.Windows.Forms.Label
        Me.txtWfyEditQpz = New System.Windows.Forms.TextBox
        Me.labWfyEditQpz = New System.Windows.Forms.Label
        Me.txtWfyEditQkz = New System.Windows.Forms.TextBox
        Me.labWfyEditQkz = New System.Windows.Forms.Label
        Me.txtWfyEditQgn = New System.Windows.Forms.TextBox
        Me.labWfyEditQgn = New System.Windows.Forms.Label
        Me.labWfyEditQpn = New System.Windows.Forms.Label
        Me.labWfyEditQkn = New System.Windows.Forms.Label
        Me.labWfyEditQgh = New System.Windows.Forms.Label
        Me.txtWfyEditQph = New System.Windows.Forms.TextBox
        Me.labWfyEditQph = New System.Windows.Forms.Label
        Me.txtWfyEditQkh = New System.Windows.Forms.TextBox
        Me.labWfyEditQkh = New System.Windows.Forms.Label
        Me.txtWfyEditQge = New System.Windows.Forms.TextBox
        Me.labWfyEditQge = New System.Windows.Forms.Label
        Me.txtWfyEditQpe = New System.Windows.Forms.TextBox
        Me.labWfyEditQpe = New System.Windows.Forms.Label
        Me.txtWfyEditQke = New System.Windows.Forms.TextBox
        Me.labWfyEditQke = New System.Windows.Forms.Label
        Me.txtWfyEditQgx = New System.Windows.Forms.TextBox
        Me.labWfyEditQgx = New System.Windows.Forms.Label
        Me.txtWfyEditQpx = New System.Windows.Forms.TextBox
        Me.labWfyEditQpx = New System.Windows.Forms.Label
        Me.txtWfyEditQkx = New System.Windows.Forms.TextBox
        Me.labWfyEditQkx = New System.Windows.Forms.Label
        Me.txtWfyEditQgv = New System.Windows.Forms.TextBox
        Me.labWfyEditQgv = New System.Windows.Forms.Label
        Me.txtWfyEditZpv = New System.Windows.Forms.TextBox
        Me.labWfyEditZpv = New System.Windows.Forms.Label
        Me.txtWfyEditZkv = New System.Windows.Forms.TextBox
        Me.labWfyEditZkv = New System.Windows.Forms.Label
        Me.txtWfyEditZgf = New System.Windows.Forms.TextBox
        Me.labWfyEditZgf = New System.Windows.Forms.Label
        Me.txtWfyEditZpf = New System.Windows.Forms.TextBox
        Me.labWfyEditZpf = New System.Windows.Forms.Label
        Me.txtWfyEditZkf = New System.Windows.Forms.TextBox
        Me.labWfyEditZkf = New System.Windows.Forms.Label
        Me.txtWfyEditZgs = New System.Windows.Forms.TextBox
        Me.labWfyEditZgs = New System.Windows.Forms.Label
        Me.txtWfyEditZps = New System.Windows.Forms.TextBox
        Me.labWfyEditZps = New System.Windows.Forms.Label
        Me.txtWfyEditZks = New System.Windows.Forms.TextBox
        Me.labWfyEditZks = New System.Windows.Forms.Label
        Me.txtWfyEditZgt = New System.Windows.Forms.TextBox
        Me.labWfyEditZgt = New System.Windows.Forms.Label
        Me.txtWfyEditZpt = New System.Windows.Forms.TextBox
        Me.labWfyEditZpt = New System.Windows.Forms.Label
        Me.txtWfyEditZkt = New System.Windows.Forms.TextBox
        Me.labWfyEditZkt = New System.Windows.Forms.Label
        Me.txtWfyEditZgo = New System.Windows.Forms.TextBox
        Me.labWfyEditZgo = New System.Windows.Forms.Label
        Me.txtWfyEditQpv = New System.Windows.Forms.TextBox
        Me.labWfyEditQpv = New System.Windows.Forms.Label
        Me.txtWfyEditQkv = New System.Windows.Forms.TextBox
        Me.labWfyEditQkv = New System.Windows.Forms.Label
        Me.txtWfyEditQgf = New System.Windows.Forms.TextBox
        Me.labWfyEditQgf = New System.Windows.Forms.Label
        Me.txtWfyEditQpf = New System.Windows.Forms.TextBox
        Me.labWfyEditQpf = New System.Windows.Forms.Label
        Me.txtWfyEditQkf = New System.Windows.Forms.TextBox
        Me.labWfyEditQkf = New System.Windows.Forms.Label
        Me.txtWfyEditQgs = New System.Windows.Forms.TextBox
        Me.labWfyEditQgs = New System.Windows.Forms.Label
        Me.txtWfyEditQps = New System.Windows.Forms.TextBox
        Me.labWfyEditQps = New System.Windows.Forms.Label
        Me.txtWfyEditQks = New System.Windows.Forms.TextBox
        Me.labWfyEditQks = New System.Windows.Forms.Label
        Me.txtWfyEditQgt = New System.Windows.Forms.TextBox
        Me.labWfyEditQgt = New System.Windows.Forms.Label
        Me.txtWfyEditqpt = New System.Windows.Forms.TextBox
        Me.labWfyEditQpt = New System.Windows.Forms.Label
        Me.txtWfyEditQkt = New System.Windows.Forms.TextBox
        Me.labWfyEditQkt = New System.Windows.Forms.Label
        Me.txtWfyEditQgo = New System.Windows.Forms.TextBox
        Me.labWfyEditQgo = New System.Windows.Forms.Label
        Me.butWfyEditCancel = New System.Windows.Forms.Button
        Me.butWfyEditOk = New System.Windows.Forms.Button
        Me.txtWfyEditZpo = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtWfyEditZko = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtWfyEditZd = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtWfyEditQpo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtWfyEditQko = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWfyEditQd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtWfyEditQgh
        '
        Me.txtWfyEditQgh.Location = New System.Drawing.Point(122, 182)
        Me.txtWfyEditQgh.Name = "txtWfyEditQgh"
        Me.txtWfyEditQgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgh.TabIndex = 763
        Me.txtWfyEditQgh.Visible = False
        '
        'labWfyEditZpz
        '
        Me.labWfyEditZpz.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditZpz.Name = "labWfyEditZpz"
        Me.labWfyEditZpz.Size = New System.Drawing.Size(108, 18)
        Me.labWfyEditZpz.Text = "终点十级平台坡度"
        Me.labWfyEditZpz.Visible = False
        '
        'txtWfyEditZkz
        '
        Me.txtWfyEditZkz.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZkz.Name = "txtWfyEditZkz"
        Me.txtWfyEditZkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZkz.TabIndex = 762
        Me.txtWfyEditZkz.Visible = False
        '
        'txtWfyEditQkn
        '
        Me.txtWfyEditQkn.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQkn.Name = "txtWfyEditQkn"
        Me.txtWfyEditQkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQkn.TabIndex = 761
        Me.txtWfyEditQkn.Visible = False
        '
        'labWfyEditZkz
        '
        Me.labWfyEditZkz.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditZkz.Name = "labWfyEditZkz"
        Me.labWfyEditZkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZkz.Text = "终点十级平台宽度"
        Me.labWfyEditZkz.Visible = False
        '
        'txtWfyEditZgn
        '
        Me.txtWfyEditZgn.Location = New System.Drawing.Point(122, 179)
        Me.txtWfyEditZgn.Name = "txtWfyEditZgn"
        Me.txtWfyEditZgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgn.TabIndex = 760
        Me.txtWfyEditZgn.Visible = False
        '
        'txtWfyEditQpn
        '
        Me.txtWfyEditQpn.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditQpn.Name = "txtWfyEditQpn"
        Me.txtWfyEditQpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQpn.TabIndex = 759
        Me.txtWfyEditQpn.Visible = False
        '
        'labWfyEditZgn
        '
        Me.labWfyEditZgn.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditZgn.Name = "labWfyEditZgn"
        Me.labWfyEditZgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgn.Text = "终点九级平台高度"
        Me.labWfyEditZgn.Visible = False
        '
        'txtWfyEditZpn
        '
        Me.txtWfyEditZpn.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZpn.Name = "txtWfyEditZpn"
        Me.txtWfyEditZpn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpn.TabIndex = 758
        Me.txtWfyEditZpn.Visible = False
        '
        'txtWfyEditZpz
        '
        Me.txtWfyEditZpz.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZpz.Name = "txtWfyEditZpz"
        Me.txtWfyEditZpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpz.TabIndex = 757
        Me.txtWfyEditZpz.Visible = False
        '
        'labWfyEditZpn
        '
        Me.labWfyEditZpn.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditZpn.Name = "labWfyEditZpn"
        Me.labWfyEditZpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZpn.Text = "终点九级平台坡度"
        Me.labWfyEditZpn.Visible = False
        '
        'txtWfyEditZkn
        '
        Me.txtWfyEditZkn.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZkn.Name = "txtWfyEditZkn"
        Me.txtWfyEditZkn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZkn.TabIndex = 756
        Me.txtWfyEditZkn.Visible = False
        '
        'labWfyEditZkn
        '
        Me.labWfyEditZkn.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditZkn.Name = "labWfyEditZkn"
        Me.labWfyEditZkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZkn.Text = "终点九级平台宽度"
        Me.labWfyEditZkn.Visible = False
        '
        'txtWfyEditZgh
        '
        Me.txtWfyEditZgh.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZgh.Name = "txtWfyEditZgh"
        Me.txtWfyEditZgh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgh.TabIndex = 755
        Me.txtWfyEditZgh.Visible = False
        '
        'labWfyEditZgh
        '
        Me.labWfyEditZgh.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditZgh.Name = "labWfyEditZgh"
        Me.labWfyEditZgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgh.Text = "终点八级平台高度"
        Me.labWfyEditZgh.Visible = False
        '
        'txtWfyEditZph
        '
        Me.txtWfyEditZph.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZph.Name = "txtWfyEditZph"
        Me.txtWfyEditZph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZph.TabIndex = 754
        Me.txtWfyEditZph.Visible = False
        '
        'labWfyEditZph
        '
        Me.labWfyEditZph.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditZph.Name = "labWfyEditZph"
        Me.labWfyEditZph.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZph.Text = "终点八级平台坡度"
        Me.labWfyEditZph.Visible = False
        '
        'txtWfyEditZkh
        '
        Me.txtWfyEditZkh.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZkh.Name = "txtWfyEditZkh"
        Me.txtWfyEditZkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZkh.TabIndex = 753
        Me.txtWfyEditZkh.Visible = False
        '
        'labWfyEditZkh
        '
        Me.labWfyEditZkh.Location = New System.Drawing.Point(13, 179)
        Me.labWfyEditZkh.Name = "labWfyEditZkh"
        Me.labWfyEditZkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZkh.Text = "终点八级平台宽度"
        Me.labWfyEditZkh.Visible = False
        '
        'txtWfyEditZge
        '
        Me.txtWfyEditZge.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZge.Name = "txtWfyEditZge"
        Me.txtWfyEditZge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZge.TabIndex = 752
        Me.txtWfyEditZge.Visible = False
        '
        'labWfyEditZge
        '
        Me.labWfyEditZge.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditZge.Name = "labWfyEditZge"
        Me.labWfyEditZge.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZge.Text = "终点七级平台高度"
        Me.labWfyEditZge.Visible = False
        '
        'txtWfyEditZpe
        '
        Me.txtWfyEditZpe.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZpe.Name = "txtWfyEditZpe"
        Me.txtWfyEditZpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpe.TabIndex = 751
        Me.txtWfyEditZpe.Visible = False
        '
        'labWfyEditZpe
        '
        Me.labWfyEditZpe.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditZpe.Name = "labWfyEditZpe"
        Me.labWfyEditZpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZpe.Text = "终点七级平台坡度"
        Me.labWfyEditZpe.Visible = False
        '
        'txtWfyEditZke
        '
        Me.txtWfyEditZke.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZke.Name = "txtWfyEditZke"
        Me.txtWfyEditZke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZke.TabIndex = 750
        Me.txtWfyEditZke.Visible = False
        '
        'labWfyEditZke
        '
        Me.labWfyEditZke.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditZke.Name = "labWfyEditZke"
        Me.labWfyEditZke.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZke.Text = "终点七级平台宽度"
        Me.labWfyEditZke.Visible = False
        '
        'txtWfyEditZgx
        '
        Me.txtWfyEditZgx.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZgx.Name = "txtWfyEditZgx"
        Me.txtWfyEditZgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgx.TabIndex = 749
        Me.txtWfyEditZgx.Visible = False
        '
        'labWfyEditZgx
        '
        Me.labWfyEditZgx.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditZgx.Name = "labWfyEditZgx"
        Me.labWfyEditZgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgx.Text = "终点六级平台高度"
        Me.labWfyEditZgx.Visible = False
        '
        'txtWfyEditZpx
        '
        Me.txtWfyEditZpx.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditZpx.Name = "txtWfyEditZpx"
        Me.txtWfyEditZpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpx.TabIndex = 748
        Me.txtWfyEditZpx.Visible = False
        '
        'labWfyEditZpx
        '
        Me.labWfyEditZpx.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditZpx.Name = "labWfyEditZpx"
        Me.labWfyEditZpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZpx.Text = "终点六级平台坡度"
        Me.labWfyEditZpx.Visible = False
        '
        'txtWfyEditZkx
        '
        Me.txtWfyEditZkx.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZkx.Name = "txtWfyEditZkx"
        Me.txtWfyEditZkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZkx.TabIndex = 747
        Me.txtWfyEditZkx.Visible = False
        '
        'labWfyEditZkx
        '
        Me.labWfyEditZkx.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditZkx.Name = "labWfyEditZkx"
        Me.labWfyEditZkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZkx.Text = "终点六级平台宽度"
        Me.labWfyEditZkx.Visible = False
        '
        'txtWfyEditZgv
        '
        Me.txtWfyEditZgv.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZgv.Name = "txtWfyEditZgv"
        Me.txtWfyEditZgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgv.TabIndex = 746
        Me.txtWfyEditZgv.Visible = False
        '
        'labWfyEditZgv
        '
        Me.labWfyEditZgv.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditZgv.Name = "labWfyEditZgv"
        Me.labWfyEditZgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgv.Text = "终点五级平台高度"
        Me.labWfyEditZgv.Visible = False
        '
        'txtWfyEditQpz
        '
        Me.txtWfyEditQpz.Location = New System.Drawing.Point(122, 179)
        Me.txtWfyEditQpz.Name = "txtWfyEditQpz"
        Me.txtWfyEditQpz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQpz.TabIndex = 745
        Me.txtWfyEditQpz.Visible = False
        '
        'labWfyEditQpz
        '
        Me.labWfyEditQpz.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditQpz.Name = "labWfyEditQpz"
        Me.labWfyEditQpz.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQpz.Text = "起点十级平台坡度"
        Me.labWfyEditQpz.Visible = False
        '
        'txtWfyEditQkz
        '
        Me.txtWfyEditQkz.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQkz.Name = "txtWfyEditQkz"
        Me.txtWfyEditQkz.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQkz.TabIndex = 744
        Me.txtWfyEditQkz.Visible = False
        '
        'labWfyEditQkz
        '
        Me.labWfyEditQkz.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditQkz.Name = "labWfyEditQkz"
        Me.labWfyEditQkz.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQkz.Text = "起点十级平台宽度"
        Me.labWfyEditQkz.Visible = False
        '
        'txtWfyEditQgn
        '
        Me.txtWfyEditQgn.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditQgn.Name = "txtWfyEditQgn"
        Me.txtWfyEditQgn.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgn.TabIndex = 743
        Me.txtWfyEditQgn.Visible = False
        '
        'labWfyEditQgn
        '
        Me.labWfyEditQgn.Location = New System.Drawing.Point(13, 179)
        Me.labWfyEditQgn.Name = "labWfyEditQgn"
        Me.labWfyEditQgn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgn.Text = "起点九级平台高度"
        Me.labWfyEditQgn.Visible = False
        '
        'labWfyEditQpn
        '
        Me.labWfyEditQpn.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditQpn.Name = "labWfyEditQpn"
        Me.labWfyEditQpn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQpn.Text = "起点九级平台坡度"
        Me.labWfyEditQpn.Visible = False
        '
        'labWfyEditQkn
        '
        Me.labWfyEditQkn.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditQkn.Name = "labWfyEditQkn"
        Me.labWfyEditQkn.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQkn.Text = "起点九级平台宽度"
        Me.labWfyEditQkn.Visible = False
        '
        'labWfyEditQgh
        '
        Me.labWfyEditQgh.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditQgh.Name = "labWfyEditQgh"
        Me.labWfyEditQgh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgh.Text = "起点八级平台高度"
        Me.labWfyEditQgh.Visible = False
        '
        'txtWfyEditQph
        '
        Me.txtWfyEditQph.Location = New System.Drawing.Point(122, 182)
        Me.txtWfyEditQph.Name = "txtWfyEditQph"
        Me.txtWfyEditQph.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQph.TabIndex = 742
        Me.txtWfyEditQph.Visible = False
        '
        'labWfyEditQph
        '
        Me.labWfyEditQph.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditQph.Name = "labWfyEditQph"
        Me.labWfyEditQph.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQph.Text = "起点八级平台坡度"
        Me.labWfyEditQph.Visible = False
        '
        'txtWfyEditQkh
        '
        Me.txtWfyEditQkh.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQkh.Name = "txtWfyEditQkh"
        Me.txtWfyEditQkh.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQkh.TabIndex = 741
        Me.txtWfyEditQkh.Visible = False
        '
        'labWfyEditQkh
        '
        Me.labWfyEditQkh.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditQkh.Name = "labWfyEditQkh"
        Me.labWfyEditQkh.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQkh.Text = "起点八级平台宽度"
        Me.labWfyEditQkh.Visible = False
        '
        'txtWfyEditQge
        '
        Me.txtWfyEditQge.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditQge.Name = "txtWfyEditQge"
        Me.txtWfyEditQge.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQge.TabIndex = 740
        Me.txtWfyEditQge.Visible = False
        '
        'labWfyEditQge
        '
        Me.labWfyEditQge.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditQge.Name = "labWfyEditQge"
        Me.labWfyEditQge.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQge.Text = "起点七级平台高度"
        Me.labWfyEditQge.Visible = False
        '
        'txtWfyEditQpe
        '
        Me.txtWfyEditQpe.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQpe.Name = "txtWfyEditQpe"
        Me.txtWfyEditQpe.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQpe.TabIndex = 739
        Me.txtWfyEditQpe.Visible = False
        '
        'labWfyEditQpe
        '
        Me.labWfyEditQpe.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditQpe.Name = "labWfyEditQpe"
        Me.labWfyEditQpe.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQpe.Text = "起点七级平台坡度"
        Me.labWfyEditQpe.Visible = False
        '
        'txtWfyEditQke
        '
        Me.txtWfyEditQke.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditQke.Name = "txtWfyEditQke"
        Me.txtWfyEditQke.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQke.TabIndex = 738
        Me.txtWfyEditQke.Visible = False
        '
        'labWfyEditQke
        '
        Me.labWfyEditQke.Location = New System.Drawing.Point(13, 179)
        Me.labWfyEditQke.Name = "labWfyEditQke"
        Me.labWfyEditQke.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQke.Text = "起点七级平台宽度"
        Me.labWfyEditQke.Visible = False
        '
        'txtWfyEditQgx
        '
        Me.txtWfyEditQgx.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditQgx.Name = "txtWfyEditQgx"
        Me.txtWfyEditQgx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgx.TabIndex = 737
        Me.txtWfyEditQgx.Visible = False
        '
        'labWfyEditQgx
        '
        Me.labWfyEditQgx.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditQgx.Name = "labWfyEditQgx"
        Me.labWfyEditQgx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgx.Text = "起点六级平台高度"
        Me.labWfyEditQgx.Visible = False
        '
        'txtWfyEditQpx
        '
        Me.txtWfyEditQpx.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditQpx.Name = "txtWfyEditQpx"
        Me.txtWfyEditQpx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQpx.TabIndex = 736
        Me.txtWfyEditQpx.Visible = False
        '
        'labWfyEditQpx
        '
        Me.labWfyEditQpx.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditQpx.Name = "labWfyEditQpx"
        Me.labWfyEditQpx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQpx.Text = "起点六级平台坡度"
        Me.labWfyEditQpx.Visible = False
        '
        'txtWfyEditQkx
        '
        Me.txtWfyEditQkx.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditQkx.Name = "txtWfyEditQkx"
        Me.txtWfyEditQkx.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQkx.TabIndex = 735
        Me.txtWfyEditQkx.Visible = False
        '
        'labWfyEditQkx
        '
        Me.labWfyEditQkx.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditQkx.Name = "labWfyEditQkx"
        Me.labWfyEditQkx.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQkx.Text = "起点六级平台宽度"
        Me.labWfyEditQkx.Visible = False
        '
        'txtWfyEditQgv
        '
        Me.txtWfyEditQgv.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQgv.Name = "txtWfyEditQgv"
        Me.txtWfyEditQgv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgv.TabIndex = 734
        Me.txtWfyEditQgv.Visible = False
        '
        'labWfyEditQgv
        '
        Me.labWfyEditQgv.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditQgv.Name = "labWfyEditQgv"
        Me.labWfyEditQgv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgv.Text = "起点五级平台高度"
        Me.labWfyEditQgv.Visible = False
        '
        'txtWfyEditZpv
        '
        Me.txtWfyEditZpv.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditZpv.Name = "txtWfyEditZpv"
        Me.txtWfyEditZpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpv.TabIndex = 733
        Me.txtWfyEditZpv.Visible = False
        '
        'labWfyEditZpv
        '
        Me.labWfyEditZpv.Location = New System.Drawing.Point(13, 179)
        Me.labWfyEditZpv.Name = "labWfyEditZpv"
        Me.labWfyEditZpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZpv.Text = "终点五级平台坡度"
        Me.labWfyEditZpv.Visible = False
        '
        'txtWfyEditZkv
        '
        Me.txtWfyEditZkv.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZkv.Name = "txtWfyEditZkv"
        Me.txtWfyEditZkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZkv.TabIndex = 732
        Me.txtWfyEditZkv.Visible = False
        '
        'labWfyEditZkv
        '
        Me.labWfyEditZkv.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditZkv.Name = "labWfyEditZkv"
        Me.labWfyEditZkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZkv.Text = "终点五级平台宽度"
        Me.labWfyEditZkv.Visible = False
        '
        'txtWfyEditZgf
        '
        Me.txtWfyEditZgf.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditZgf.Name = "txtWfyEditZgf"
        Me.txtWfyEditZgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgf.TabIndex = 731
        Me.txtWfyEditZgf.Visible = False
        '
        'labWfyEditZgf
        '
        Me.labWfyEditZgf.Location = New System.Drawing.Point(13, 179)
        Me.labWfyEditZgf.Name = "labWfyEditZgf"
        Me.labWfyEditZgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgf.Text = "终点四级平台高度"
        Me.labWfyEditZgf.Visible = False
        '
        'txtWfyEditZpf
        '
        Me.txtWfyEditZpf.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditZpf.Name = "txtWfyEditZpf"
        Me.txtWfyEditZpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpf.TabIndex = 730
        Me.txtWfyEditZpf.Visible = False
        '
        'labWfyEditZpf
        '
        Me.labWfyEditZpf.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditZpf.Name = "labWfyEditZpf"
        Me.labWfyEditZpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZpf.Text = "终点四级平台坡度"
        Me.labWfyEditZpf.Visible = False
        '
        'txtWfyEditZkf
        '
        Me.txtWfyEditZkf.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZkf.Name = "txtWfyEditZkf"
        Me.txtWfyEditZkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZkf.TabIndex = 729
        Me.txtWfyEditZkf.Visible = False
        '
        'labWfyEditZkf
        '
        Me.labWfyEditZkf.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditZkf.Name = "labWfyEditZkf"
        Me.labWfyEditZkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZkf.Text = "终点四级平台宽度"
        Me.labWfyEditZkf.Visible = False
        '
        'txtWfyEditZgs
        '
        Me.txtWfyEditZgs.Location = New System.Drawing.Point(122, 182)
        Me.txtWfyEditZgs.Name = "txtWfyEditZgs"
        Me.txtWfyEditZgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgs.TabIndex = 728
        Me.txtWfyEditZgs.Visible = False
        '
        'labWfyEditZgs
        '
        Me.labWfyEditZgs.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditZgs.Name = "labWfyEditZgs"
        Me.labWfyEditZgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgs.Text = "终点三级平台高度"
        Me.labWfyEditZgs.Visible = False
        '
        'txtWfyEditZps
        '
        Me.txtWfyEditZps.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditZps.Name = "txtWfyEditZps"
        Me.txtWfyEditZps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZps.TabIndex = 727
        Me.txtWfyEditZps.Visible = False
        '
        'labWfyEditZps
        '
        Me.labWfyEditZps.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditZps.Name = "labWfyEditZps"
        Me.labWfyEditZps.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZps.Text = "终点三级平台坡度"
        Me.labWfyEditZps.Visible = False
        '
        'txtWfyEditZks
        '
        Me.txtWfyEditZks.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditZks.Name = "txtWfyEditZks"
        Me.txtWfyEditZks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZks.TabIndex = 726
        Me.txtWfyEditZks.Visible = False
        '
        'labWfyEditZks
        '
        Me.labWfyEditZks.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditZks.Name = "labWfyEditZks"
        Me.labWfyEditZks.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZks.Text = "终点三级平台宽度"
        Me.labWfyEditZks.Visible = False
        '
        'txtWfyEditZgt
        '
        Me.txtWfyEditZgt.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditZgt.Name = "txtWfyEditZgt"
        Me.txtWfyEditZgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgt.TabIndex = 725
        Me.txtWfyEditZgt.Visible = False
        '
        'labWfyEditZgt
        '
        Me.labWfyEditZgt.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditZgt.Name = "labWfyEditZgt"
        Me.labWfyEditZgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgt.Text = "终点二级平台高度"
        Me.labWfyEditZgt.Visible = False
        '
        'txtWfyEditZpt
        '
        Me.txtWfyEditZpt.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZpt.Name = "txtWfyEditZpt"
        Me.txtWfyEditZpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpt.TabIndex = 724
        Me.txtWfyEditZpt.Visible = False
        '
        'labWfyEditZpt
        '
        Me.labWfyEditZpt.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditZpt.Name = "labWfyEditZpt"
        Me.labWfyEditZpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZpt.Text = "终点二级平台坡度"
        Me.labWfyEditZpt.Visible = False
        '
        'txtWfyEditZkt
        '
        Me.txtWfyEditZkt.Location = New System.Drawing.Point(122, 179)
        Me.txtWfyEditZkt.Name = "txtWfyEditZkt"
        Me.txtWfyEditZkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZkt.TabIndex = 723
        Me.txtWfyEditZkt.Visible = False
        '
        'labWfyEditZkt
        '
        Me.labWfyEditZkt.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditZkt.Name = "labWfyEditZkt"
        Me.labWfyEditZkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZkt.Text = "终点二级平台宽度"
        Me.labWfyEditZkt.Visible = False
        '
        'txtWfyEditZgo
        '
        Me.txtWfyEditZgo.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditZgo.Name = "txtWfyEditZgo"
        Me.txtWfyEditZgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZgo.TabIndex = 722
        Me.txtWfyEditZgo.Visible = False
        '
        'labWfyEditZgo
        '
        Me.labWfyEditZgo.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditZgo.Name = "labWfyEditZgo"
        Me.labWfyEditZgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditZgo.Text = "终点一级平台高度"
        Me.labWfyEditZgo.Visible = False
        '
        'txtWfyEditQpv
        '
        Me.txtWfyEditQpv.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQpv.Name = "txtWfyEditQpv"
        Me.txtWfyEditQpv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQpv.TabIndex = 721
        Me.txtWfyEditQpv.Visible = False
        '
        'labWfyEditQpv
        '
        Me.labWfyEditQpv.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditQpv.Name = "labWfyEditQpv"
        Me.labWfyEditQpv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQpv.Text = "起点五级平台坡度"
        Me.labWfyEditQpv.Visible = False
        '
        'txtWfyEditQkv
        '
        Me.txtWfyEditQkv.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQkv.Name = "txtWfyEditQkv"
        Me.txtWfyEditQkv.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQkv.TabIndex = 720
        Me.txtWfyEditQkv.Visible = False
        '
        'labWfyEditQkv
        '
        Me.labWfyEditQkv.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditQkv.Name = "labWfyEditQkv"
        Me.labWfyEditQkv.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQkv.Text = "起点五级平台宽度"
        Me.labWfyEditQkv.Visible = False
        '
        'txtWfyEditQgf
        '
        Me.txtWfyEditQgf.Location = New System.Drawing.Point(122, 182)
        Me.txtWfyEditQgf.Name = "txtWfyEditQgf"
        Me.txtWfyEditQgf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgf.TabIndex = 719
        Me.txtWfyEditQgf.Visible = False
        '
        'labWfyEditQgf
        '
        Me.labWfyEditQgf.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditQgf.Name = "labWfyEditQgf"
        Me.labWfyEditQgf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgf.Text = "起点四级平台高度"
        Me.labWfyEditQgf.Visible = False
        '
        'txtWfyEditQpf
        '
        Me.txtWfyEditQpf.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditQpf.Name = "txtWfyEditQpf"
        Me.txtWfyEditQpf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQpf.TabIndex = 718
        Me.txtWfyEditQpf.Visible = False
        '
        'labWfyEditQpf
        '
        Me.labWfyEditQpf.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditQpf.Name = "labWfyEditQpf"
        Me.labWfyEditQpf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQpf.Text = "起点四级平台坡度"
        Me.labWfyEditQpf.Visible = False
        '
        'txtWfyEditQkf
        '
        Me.txtWfyEditQkf.Location = New System.Drawing.Point(122, 182)
        Me.txtWfyEditQkf.Name = "txtWfyEditQkf"
        Me.txtWfyEditQkf.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQkf.TabIndex = 717
        Me.txtWfyEditQkf.Visible = False
        '
        'labWfyEditQkf
        '
        Me.labWfyEditQkf.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditQkf.Name = "labWfyEditQkf"
        Me.labWfyEditQkf.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQkf.Text = "起点四级平台宽度"
        Me.labWfyEditQkf.Visible = False
        '
        'txtWfyEditQgs
        '
        Me.txtWfyEditQgs.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQgs.Name = "txtWfyEditQgs"
        Me.txtWfyEditQgs.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgs.TabIndex = 716
        Me.txtWfyEditQgs.Visible = False
        '
        'labWfyEditQgs
        '
        Me.labWfyEditQgs.Location = New System.Drawing.Point(13, 182)
        Me.labWfyEditQgs.Name = "labWfyEditQgs"
        Me.labWfyEditQgs.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgs.Text = "起点三级平台高度"
        Me.labWfyEditQgs.Visible = False
        '
        'txtWfyEditQps
        '
        Me.txtWfyEditQps.Location = New System.Drawing.Point(122, 182)
        Me.txtWfyEditQps.Name = "txtWfyEditQps"
        Me.txtWfyEditQps.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQps.TabIndex = 715
        Me.txtWfyEditQps.Visible = False
        '
        'labWfyEditQps
        '
        Me.labWfyEditQps.Location = New System.Drawing.Point(13, 183)
        Me.labWfyEditQps.Name = "labWfyEditQps"
        Me.labWfyEditQps.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQps.Text = "起点三级平台坡度"
        Me.labWfyEditQps.Visible = False
        '
        'txtWfyEditQks
        '
        Me.txtWfyEditQks.Location = New System.Drawing.Point(122, 182)
        Me.txtWfyEditQks.Name = "txtWfyEditQks"
        Me.txtWfyEditQks.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQks.TabIndex = 714
        Me.txtWfyEditQks.Visible = False
        '
        'labWfyEditQks
        '
        Me.labWfyEditQks.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditQks.Name = "labWfyEditQks"
        Me.labWfyEditQks.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQks.Text = "起点三级平台宽度"
        Me.labWfyEditQks.Visible = False
        '
        'txtWfyEditQgt
        '
        Me.txtWfyEditQgt.Location = New System.Drawing.Point(122, 180)
        Me.txtWfyEditQgt.Name = "txtWfyEditQgt"
        Me.txtWfyEditQgt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgt.TabIndex = 713
        Me.txtWfyEditQgt.Visible = False
        '
        'labWfyEditQgt
        '
        Me.labWfyEditQgt.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditQgt.Name = "labWfyEditQgt"
        Me.labWfyEditQgt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgt.Text = "起点二级平台高度"
        Me.labWfyEditQgt.Visible = False
        '
        'txtWfyEditqpt
        '
        Me.txtWfyEditqpt.Location = New System.Drawing.Point(122, 177)
        Me.txtWfyEditqpt.Name = "txtWfyEditqpt"
        Me.txtWfyEditqpt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditqpt.TabIndex = 712
        Me.txtWfyEditqpt.Visible = False
        '
        'labWfyEditQpt
        '
        Me.labWfyEditQpt.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditQpt.Name = "labWfyEditQpt"
        Me.labWfyEditQpt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQpt.Text = "起点二级平台坡度"
        Me.labWfyEditQpt.Visible = False
        '
        'txtWfyEditQkt
        '
        Me.txtWfyEditQkt.Location = New System.Drawing.Point(122, 183)
        Me.txtWfyEditQkt.Name = "txtWfyEditQkt"
        Me.txtWfyEditQkt.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQkt.TabIndex = 711
        Me.txtWfyEditQkt.Visible = False
        '
        'labWfyEditQkt
        '
        Me.labWfyEditQkt.Location = New System.Drawing.Point(13, 181)
        Me.labWfyEditQkt.Name = "labWfyEditQkt"
        Me.labWfyEditQkt.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQkt.Text = "起点二级平台宽度"
        Me.labWfyEditQkt.Visible = False
        '
        'txtWfyEditQgo
        '
        Me.txtWfyEditQgo.Location = New System.Drawing.Point(122, 181)
        Me.txtWfyEditQgo.Name = "txtWfyEditQgo"
        Me.txtWfyEditQgo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQgo.TabIndex = 710
        Me.txtWfyEditQgo.Visible = False
        '
        'labWfyEditQgo
        '
        Me.labWfyEditQgo.Location = New System.Drawing.Point(13, 180)
        Me.labWfyEditQgo.Name = "labWfyEditQgo"
        Me.labWfyEditQgo.Size = New System.Drawing.Size(113, 18)
        Me.labWfyEditQgo.Text = "起点一级平台高度"
        Me.labWfyEditQgo.Visible = False
        '
        'butWfyEditCancel
        '
        Me.butWfyEditCancel.Location = New System.Drawing.Point(138, 137)
        Me.butWfyEditCancel.Name = "butWfyEditCancel"
        Me.butWfyEditCancel.Size = New System.Drawing.Size(72, 20)
        Me.butWfyEditCancel.TabIndex = 709
        Me.butWfyEditCancel.Text = "取　消"
        '
        'butWfyEditOk
        '
        Me.butWfyEditOk.Location = New System.Drawing.Point(36, 137)
        Me.butWfyEditOk.Name = "butWfyEditOk"
        Me.butWfyEditOk.Size = New System.Drawing.Size(72, 20)
        Me.butWfyEditOk.TabIndex = 708
        Me.butWfyEditOk.Text = "确　定"
        '
        'txtWfyEditZpo
        '
        Me.txtWfyEditZpo.Location = New System.Drawing.Point(122, 113)
        Me.txtWfyEditZpo.Name = "txtWfyEditZpo"
        Me.txtWfyEditZpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZpo.TabIndex = 707
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(13, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 18)
        Me.Label19.Text = "终点一级平台坡度"
        '
        'txtWfyEditZko
        '
        Me.txtWfyEditZko.Location = New System.Drawing.Point(122, 91)
        Me.txtWfyEditZko.Name = "txtWfyEditZko"
        Me.txtWfyEditZko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditZko.TabIndex = 706
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(13, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "终点路基宽度"
        '
        'txtWfyEditZd
        '
        Me.txtWfyEditZd.Location = New System.Drawing.Point(105, 69)
        Me.txtWfyEditZd.Name = "txtWfyEditZd"
        Me.txtWfyEditZd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfyEditZd.TabIndex = 704
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(13, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 20)
        Me.Label18.Text = "变化终点里程"
        '
        'txtWfyEditQpo
        '
        Me.txtWfyEditQpo.Location = New System.Drawing.Point(122, 47)
        Me.txtWfyEditQpo.Name = "txtWfyEditQpo"
        Me.txtWfyEditQpo.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQpo.TabIndex = 703
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 18)
        Me.Label5.Text = "起点一级平台坡度"
        '
        'txtWfyEditQko
        '
        Me.txtWfyEditQko.Location = New System.Drawing.Point(122, 25)
        Me.txtWfyEditQko.Name = "txtWfyEditQko"
        Me.txtWfyEditQko.Size = New System.Drawing.Size(106, 21)
        Me.txtWfyEditQko.TabIndex = 702
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "起点路基宽度"
        '
        'txtWfyEditQd
        '
        Me.txtWfyEditQd.Location = New System.Drawing.Point(105, 3)
        Me.txtWfyEditQd.Name = "txtWfyEditQd"
        Me.txtWfyEditQd.Size = New System.Drawing.Size(123, 21)
        Me.txtWfyEditQd.TabIndex = 700
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 20)
        Me.Label1.Text = "变化起点里程"
        '
        'frmWfyEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtWfyEditQgh)
        Me.Controls.Add(Me.labWfyEditZpz)
        Me.Controls.Add(Me.txtWfyEditZkz)
        Me.Controls.Add(Me.txtWfyEditQkn)
        Me.Controls.Add(Me.labWfyEditZkz)
        Me.Controls.Add(Me.txtWfyEditZgn)
        Me.Controls.Add(Me.txtWfyEditQpn)
        Me.Controls.Add(Me.labWfyEditZgn)
        Me.Controls.Add(Me.txtWfyEditZpn)
        Me.Controls.Add(Me.txtWfyEditZpz)
        Me.Controls.Add(Me.labWfyEditZpn)
        Me.Controls.Add(Me.txtWfyEditZkn)
        Me.Controls.Add(Me.labWfyEditZkn)
        Me.Controls.Add(Me.txtWfyEditZgh)
        Me.Controls.Add(Me.labWfyEditZgh)
        Me.Controls.Add(Me.txtWfyEditZph)
        Me.Controls.Add(Me.labWfyEditZph)
        Me.Controls.Add(Me.txtWfyEditZkh)
        Me.Controls.Add(Me.labWfyEditZkh)
        Me.Controls.Add(Me.txtWfyEditZge)
        Me.Controls.Add(Me.labWfyEditZge)
        Me.Controls.Add(Me.txtWfyEditZpe)
        Me.Controls.Add(Me.labWfyEditZpe)
        Me.Controls.Add(Me.txtWfyEditZke)
        Me.Controls.Add(Me.labWfyEditZke)
        Me.Controls.Add(Me.txtWfyEditZgx)
        Me.Controls.Add(Me.labWfyEditZgx)
        Me.Controls.Add(Me.txtWfyEditZpx)
        Me.Controls.Add(Me.labWfyEditZpx)
        Me.Controls.Add(Me.txtWfyEditZkx)
        Me.Controls.Add(Me.labWfyEditZkx)
        Me.Controls.Add(Me.txtWfyEditZgv)
        Me.Controls.Add(Me.labWfyEditZgv)
        Me.Controls.Add(Me.txtWfyEditQpz)
        Me.Controls.Add(Me.labWfyEditQpz)
        Me.Controls.Add(Me.txtWfyEditQkz)
        Me.Controls.Add(Me.labWfyEditQkz)
        Me.Controls.Add(Me.txtWfyEditQgn)
        Me.Controls.Add(Me.labWfyEditQgn)
        Me.Controls.Add(Me.labWfyEditQpn)
        Me.Controls.Add(Me.labWfyEditQkn)
        Me.Controls.Add(Me.labWfyEditQgh)
        Me.Controls.Add(Me.txtWfyEditQph)
        Me.Controls.Add(Me.labWfyEditQph)
        Me.Controls.Add(Me.txtWfyEditQkh)
        Me.Controls.Add(Me.labWfyEditQkh)
        Me.Controls.Add(Me.txtWfyEditQge)
        Me.Controls.Add(Me.labWfyEditQge)
        Me.Controls.Add(Me.txtWfyEditQpe)
        Me.Controls.Add(Me.labWfyEditQpe)
        Me.Controls.Add(Me.txtWfyEditQke)
        Me.Controls.Add(Me.labWfyEditQke)
        Me.Controls.Add(Me.txtWfyEditQgx)
        Me.Controls.Add(Me.labWfyEditQgx)
        Me.Controls.Add(Me.txtWfyEditQpx)
        Me.Controls.Add(Me.labWfyEditQpx)
        Me.Controls.Add(Me.txtWfyEditQkx)
        Me.Controls.Add(Me.labWfyEditQkx)
        Me.Controls.Add(Me.txtWfyEditQgv)
        Me.Controls.Add(Me.labWfyEditQgv)
        Me.Controls.Add(Me.txtWfyEditZpv)
        Me.Controls.Add(Me.labWfyEditZpv)
        Me.Controls.Add(Me.txtWfyEditZkv)
        Me.Controls.Add(Me.labWfyEditZkv)
        Me.Controls.Add(Me.txtWfyEditZgf)
        Me.Controls.Add(Me.labWfyEditZgf)
        Me.Controls.Add(Me.txtWfyEditZpf)
        Me.Controls.Add(Me.labWfyEditZpf)
        Me.Controls.Add(Me.txtWfyEditZkf)
        Me.Controls.Add(Me.labWfyEditZkf)
        Me.Controls.Add(Me.txtWfyEditZgs)
        Me.Controls.Add(Me.labWfyEditZgs)
        Me.Controls.Add(Me.txtWfyEditZps)
        Me.Controls.Add(Me.labWfyEditZps)
        Me.Controls.Add(Me.txtWfyEditZks)
        Me.Controls.Add(Me.labWfyEditZks)
        Me.Controls.Add(Me.txtWfyEditZgt)
        Me.Controls.Add(Me.labWfyEditZgt)
        Me.Controls.Add(Me.txtWfyEditZpt)
        Me.Controls.Add(Me.labWfyEditZpt)
        Me.Controls.Add(Me.txtWfyEditZkt)
        Me.Controls.Add(Me.labWfyEditZkt)
        Me.Controls.Add(Me.txtWfyEditZgo)
        Me.Controls.Add(Me.labWfyEditZgo)
        Me.Controls.Add(Me.txtWfyEditQpv)
        Me.Controls.Add(Me.labWfyEditQpv)
        Me.Controls.Add(Me.txtWfyEditQkv)
        Me.Controls.Add(Me.labWfyEditQkv)
        Me.Controls.Add(Me.txtWfyEditQgf)
        Me.Controls.Add(Me.labWfyEditQgf)
        Me.Controls.Add(Me.txtWfyEditQpf)
        Me.Controls.Add(Me.labWfyEditQpf)
        Me.Controls.Add(Me.txtWfyEditQkf)
        Me.Controls.Add(Me.labWfyEditQkf)
        Me.Controls.Add(Me.txtWfyEditQgs)
        Me.Controls.Add(Me.labWfyEditQgs)
        Me.Controls.Add(Me.txtWfyEditQps)
        Me.Controls.Add(Me.labWfyEditQps)
        Me.Controls.Add(Me.txtWfyEditQks)
        Me.Controls.Add(Me.labWfyEditQks)
        Me.Controls.Add(Me.txtWfyEditQgt)
        Me.Controls.Add(Me.labWfyEditQgt)
        Me.Controls.Add(Me.txtWfyEditqpt)
        Me.Controls.Add(Me.labWfyEditQpt)
        Me.Controls.Add(Me.txtWfyEditQkt)
        Me.Controls.Add(Me.labWfyEditQkt)
        Me.Controls.Add(Me.txtWfyEditQgo)
        Me.Controls.Add(Me.labWfyEditQgo)
        Me.Controls.Add(Me.butWfyEditCancel)
        Me.Controls.Add(Me.butWfyEditOk)
        Me.Controls.Add(Me.txtWfyEditZpo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtWfyEditZko)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtWfyEditZd)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtWfyEditQpo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtWfyEditQko)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtWfyEditQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmWfyEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub
End Class
