<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    '窗体重写 dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器要求
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu
    '注意:  以下过程是 Windows 窗体设计器所必需的。
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtHsjl = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtHsfwj = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.butHsCalc = New System.Windows.Forms.Button
        Me.txtHsY = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtHsX = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCzY = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCzX = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.comHs = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.comCz = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtFyhd = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtFyQxfwj = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtFyjl = New System.Windows.Forms.TextBox
        Me.butFySave = New System.Windows.Forms.Button
        Me.butFyCalc = New System.Windows.Forms.Button
        Me.txtFygc = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtFyY = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtFyX = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFyfwj = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtXjjd = New System.Windows.Forms.TextBox
        Me.cheFyjd = New System.Windows.Forms.CheckBox
        Me.txtFyPj = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboxFy = New System.Windows.Forms.ComboBox
        Me.txtFyLc = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtFslmhd = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.butFsSave = New System.Windows.Forms.Button
        Me.txtTwgd = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.butFsCalc = New System.Windows.Forms.Button
        Me.txtFsyz = New System.Windows.Forms.TextBox
        Me.txtFssjgc = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtFspj = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtFslc = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtFsscgc = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtFsY = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtFsX = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem5)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem12)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem13)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem11)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.Text = "项目"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "打开项目"
        '
        'MenuItem12
        '
        Me.MenuItem12.Text = "新建项目"
        '
        'MenuItem13
        '
        Me.MenuItem13.Text = "编辑项目"
        '
        'MenuItem11
        '
        Me.MenuItem11.Text = "删除项目"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "退出"
        '
        'MenuItem5
        '
        Me.MenuItem5.MenuItems.Add(Me.MenuItem9)
        Me.MenuItem5.MenuItems.Add(Me.MenuItem10)
        Me.MenuItem5.MenuItems.Add(Me.MenuItem6)
        Me.MenuItem5.MenuItems.Add(Me.MenuItem7)
        Me.MenuItem5.MenuItems.Add(Me.MenuItem8)
        Me.MenuItem5.Text = "工具"
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = False
        Me.MenuItem9.Text = "批量放样"
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = False
        Me.MenuItem10.Text = "结构物角点放样"
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = False
        Me.MenuItem6.Text = "后方交会"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "坐标正算"
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = False
        Me.MenuItem8.Text = "桥台锥坡放样"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 268)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtHsjl)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtHsfwj)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.butHsCalc)
        Me.TabPage1.Controls.Add(Me.txtHsY)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtHsX)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtCzY)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtCzX)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.comHs)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.comCz)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 245)
        Me.TabPage1.Text = "测站"
        '
        'txtHsjl
        '
        Me.txtHsjl.Location = New System.Drawing.Point(170, 99)
        Me.txtHsjl.Name = "txtHsjl"
        Me.txtHsjl.ReadOnly = True
        Me.txtHsjl.Size = New System.Drawing.Size(63, 21)
        Me.txtHsjl.TabIndex = 41
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(138, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 20)
        Me.Label8.Text = "距离"
        '
        'txtHsfwj
        '
        Me.txtHsfwj.Location = New System.Drawing.Point(39, 99)
        Me.txtHsfwj.Name = "txtHsfwj"
        Me.txtHsfwj.ReadOnly = True
        Me.txtHsfwj.Size = New System.Drawing.Size(96, 21)
        Me.txtHsfwj.TabIndex = 40
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(-2, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 20)
        Me.Label7.Text = "方位角"
        '
        'butHsCalc
        '
        Me.butHsCalc.Location = New System.Drawing.Point(84, 124)
        Me.butHsCalc.Name = "butHsCalc"
        Me.butHsCalc.Size = New System.Drawing.Size(72, 20)
        Me.butHsCalc.TabIndex = 39
        Me.butHsCalc.Text = "计　算"
        '
        'txtHsY
        '
        Me.txtHsY.Location = New System.Drawing.Point(142, 75)
        Me.txtHsY.Name = "txtHsY"
        Me.txtHsY.ReadOnly = True
        Me.txtHsY.Size = New System.Drawing.Size(91, 21)
        Me.txtHsY.TabIndex = 38
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(125, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 20)
        Me.Label6.Text = "Y"
        '
        'txtHsX
        '
        Me.txtHsX.Location = New System.Drawing.Point(142, 51)
        Me.txtHsX.Name = "txtHsX"
        Me.txtHsX.ReadOnly = True
        Me.txtHsX.Size = New System.Drawing.Size(91, 21)
        Me.txtHsX.TabIndex = 37
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(125, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 20)
        Me.Label5.Text = "X"
        '
        'txtCzY
        '
        Me.txtCzY.Location = New System.Drawing.Point(26, 75)
        Me.txtCzY.Name = "txtCzY"
        Me.txtCzY.ReadOnly = True
        Me.txtCzY.Size = New System.Drawing.Size(87, 21)
        Me.txtCzY.TabIndex = 36
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(7, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 20)
        Me.Label4.Text = "Y"
        '
        'txtCzX
        '
        Me.txtCzX.Location = New System.Drawing.Point(26, 51)
        Me.txtCzX.Name = "txtCzX"
        Me.txtCzX.ReadOnly = True
        Me.txtCzX.Size = New System.Drawing.Size(87, 21)
        Me.txtCzX.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(7, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 20)
        Me.Label3.Text = "X"
        '
        'comHs
        '
        Me.comHs.Location = New System.Drawing.Point(170, 6)
        Me.comHs.Name = "comHs"
        Me.comHs.Size = New System.Drawing.Size(59, 22)
        Me.comHs.TabIndex = 34
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(62, 30)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox1.TabIndex = 33
        Me.CheckBox1.Text = "输入坐标"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(119, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 20)
        Me.Label2.Text = "后视点"
        '
        'comCz
        '
        Me.comCz.Location = New System.Drawing.Point(54, 6)
        Me.comCz.Name = "comCz"
        Me.comCz.Size = New System.Drawing.Size(59, 22)
        Me.comCz.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 20)
        Me.Label1.Text = "测站点"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtFyhd)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.txtFyQxfwj)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.txtFyjl)
        Me.TabPage2.Controls.Add(Me.butFySave)
        Me.TabPage2.Controls.Add(Me.butFyCalc)
        Me.TabPage2.Controls.Add(Me.txtFygc)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.txtFyY)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.txtFyX)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtFyfwj)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtXjjd)
        Me.TabPage2.Controls.Add(Me.cheFyjd)
        Me.TabPage2.Controls.Add(Me.txtFyPj)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.cboxFy)
        Me.TabPage2.Controls.Add(Me.txtFyLc)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 242)
        Me.TabPage2.Text = "放样"
        '
        'txtFyhd
        '
        Me.txtFyhd.Location = New System.Drawing.Point(64, 93)
        Me.txtFyhd.Name = "txtFyhd"
        Me.txtFyhd.Size = New System.Drawing.Size(50, 21)
        Me.txtFyhd.TabIndex = 71
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(3, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 20)
        Me.Label28.Text = "路面厚度"
        '
        'txtFyQxfwj
        '
        Me.txtFyQxfwj.Location = New System.Drawing.Point(103, 116)
        Me.txtFyQxfwj.Name = "txtFyQxfwj"
        Me.txtFyQxfwj.ReadOnly = True
        Me.txtFyQxfwj.Size = New System.Drawing.Size(104, 21)
        Me.txtFyQxfwj.TabIndex = 61
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(25, 119)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 20)
        Me.Label32.Text = "切线方位角"
        '
        'txtFyjl
        '
        Me.txtFyjl.Location = New System.Drawing.Point(169, 46)
        Me.txtFyjl.Name = "txtFyjl"
        Me.txtFyjl.ReadOnly = True
        Me.txtFyjl.Size = New System.Drawing.Size(68, 21)
        Me.txtFyjl.TabIndex = 52
        '
        'butFySave
        '
        Me.butFySave.Enabled = False
        Me.butFySave.Location = New System.Drawing.Point(131, 142)
        Me.butFySave.Name = "butFySave"
        Me.butFySave.Size = New System.Drawing.Size(61, 20)
        Me.butFySave.TabIndex = 51
        Me.butFySave.Text = "保存"
        '
        'butFyCalc
        '
        Me.butFyCalc.Enabled = False
        Me.butFyCalc.Location = New System.Drawing.Point(49, 142)
        Me.butFyCalc.Name = "butFyCalc"
        Me.butFyCalc.Size = New System.Drawing.Size(61, 20)
        Me.butFyCalc.TabIndex = 50
        Me.butFyCalc.Text = "计算"
        '
        'txtFygc
        '
        Me.txtFygc.Location = New System.Drawing.Point(169, 93)
        Me.txtFygc.Name = "txtFygc"
        Me.txtFygc.ReadOnly = True
        Me.txtFygc.Size = New System.Drawing.Size(66, 21)
        Me.txtFygc.TabIndex = 49
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(114, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 20)
        Me.Label15.Text = "设计高程"
        '
        'txtFyY
        '
        Me.txtFyY.Location = New System.Drawing.Point(135, 70)
        Me.txtFyY.Name = "txtFyY"
        Me.txtFyY.ReadOnly = True
        Me.txtFyY.Size = New System.Drawing.Size(101, 21)
        Me.txtFyY.TabIndex = 48
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(120, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 20)
        Me.Label14.Text = "Y"
        '
        'txtFyX
        '
        Me.txtFyX.Location = New System.Drawing.Point(19, 70)
        Me.txtFyX.Name = "txtFyX"
        Me.txtFyX.ReadOnly = True
        Me.txtFyX.Size = New System.Drawing.Size(101, 21)
        Me.txtFyX.TabIndex = 47
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(7, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 20)
        Me.Label13.Text = "X"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(140, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 20)
        Me.Label12.Text = "距离"
        '
        'txtFyfwj
        '
        Me.txtFyfwj.Location = New System.Drawing.Point(47, 46)
        Me.txtFyfwj.Name = "txtFyfwj"
        Me.txtFyfwj.ReadOnly = True
        Me.txtFyfwj.Size = New System.Drawing.Size(93, 21)
        Me.txtFyfwj.TabIndex = 46
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(3, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 20)
        Me.Label11.Text = "方位角"
        '
        'txtXjjd
        '
        Me.txtXjjd.Location = New System.Drawing.Point(81, 23)
        Me.txtXjjd.Name = "txtXjjd"
        Me.txtXjjd.ReadOnly = True
        Me.txtXjjd.Size = New System.Drawing.Size(59, 21)
        Me.txtXjjd.TabIndex = 45
        '
        'cheFyjd
        '
        Me.cheFyjd.Location = New System.Drawing.Point(0, 24)
        Me.cheFyjd.Name = "cheFyjd"
        Me.cheFyjd.Size = New System.Drawing.Size(86, 20)
        Me.cheFyjd.TabIndex = 44
        Me.cheFyjd.Text = "斜交角度"
        '
        'txtFyPj
        '
        Me.txtFyPj.Location = New System.Drawing.Point(168, 24)
        Me.txtFyPj.Name = "txtFyPj"
        Me.txtFyPj.Size = New System.Drawing.Size(69, 21)
        Me.txtFyPj.TabIndex = 43
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(139, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 20)
        Me.Label10.Text = "偏距"
        '
        'cboxFy
        '
        Me.cboxFy.Location = New System.Drawing.Point(160, 1)
        Me.cboxFy.Name = "cboxFy"
        Me.cboxFy.Size = New System.Drawing.Size(77, 22)
        Me.cboxFy.TabIndex = 42
        '
        'txtFyLc
        '
        Me.txtFyLc.Location = New System.Drawing.Point(62, 1)
        Me.txtFyLc.Name = "txtFyLc"
        Me.txtFyLc.Size = New System.Drawing.Size(92, 21)
        Me.txtFyLc.TabIndex = 41
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(2, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 20)
        Me.Label9.Text = "放样里程"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.txtFslmhd)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.butFsSave)
        Me.TabPage3.Controls.Add(Me.txtTwgd)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.butFsCalc)
        Me.TabPage3.Controls.Add(Me.txtFsyz)
        Me.TabPage3.Controls.Add(Me.txtFssjgc)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.txtFspj)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.txtFslc)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.txtFsscgc)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.txtFsY)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.txtFsX)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(232, 242)
        Me.TabPage3.Text = "反算"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(109, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 20)
        Me.Label29.Text = "移桩"
        '
        'txtFslmhd
        '
        Me.txtFslmhd.Location = New System.Drawing.Point(56, 93)
        Me.txtFslmhd.Name = "txtFslmhd"
        Me.txtFslmhd.Size = New System.Drawing.Size(50, 21)
        Me.txtFslmhd.TabIndex = 73
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(1, 96)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 20)
        Me.Label30.Text = "路面厚度"
        '
        'butFsSave
        '
        Me.butFsSave.Enabled = False
        Me.butFsSave.Location = New System.Drawing.Point(140, 120)
        Me.butFsSave.Name = "butFsSave"
        Me.butFsSave.Size = New System.Drawing.Size(54, 20)
        Me.butFsSave.TabIndex = 57
        Me.butFsSave.Text = "保　存"
        '
        'txtTwgd
        '
        Me.txtTwgd.Location = New System.Drawing.Point(153, 70)
        Me.txtTwgd.Name = "txtTwgd"
        Me.txtTwgd.ReadOnly = True
        Me.txtTwgd.Size = New System.Drawing.Size(84, 21)
        Me.txtTwgd.TabIndex = 56
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(121, 73)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(42, 20)
        Me.Label31.Text = "填挖"
        '
        'butFsCalc
        '
        Me.butFsCalc.Enabled = False
        Me.butFsCalc.Location = New System.Drawing.Point(46, 120)
        Me.butFsCalc.Name = "butFsCalc"
        Me.butFsCalc.Size = New System.Drawing.Size(54, 20)
        Me.butFsCalc.TabIndex = 55
        Me.butFsCalc.Text = "计　算"
        '
        'txtFsyz
        '
        Me.txtFsyz.Location = New System.Drawing.Point(144, 93)
        Me.txtFsyz.Name = "txtFsyz"
        Me.txtFsyz.ReadOnly = True
        Me.txtFsyz.Size = New System.Drawing.Size(93, 21)
        Me.txtFsyz.TabIndex = 54
        '
        'txtFssjgc
        '
        Me.txtFssjgc.Location = New System.Drawing.Point(56, 70)
        Me.txtFssjgc.Name = "txtFssjgc"
        Me.txtFssjgc.ReadOnly = True
        Me.txtFssjgc.Size = New System.Drawing.Size(65, 21)
        Me.txtFssjgc.TabIndex = 53
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(1, 73)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 20)
        Me.Label21.Text = "设计高程"
        '
        'txtFspj
        '
        Me.txtFspj.Location = New System.Drawing.Point(175, 47)
        Me.txtFspj.Name = "txtFspj"
        Me.txtFspj.ReadOnly = True
        Me.txtFspj.Size = New System.Drawing.Size(62, 21)
        Me.txtFspj.TabIndex = 52
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(144, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 20)
        Me.Label20.Text = "偏距"
        '
        'txtFslc
        '
        Me.txtFslc.Location = New System.Drawing.Point(56, 47)
        Me.txtFslc.Name = "txtFslc"
        Me.txtFslc.ReadOnly = True
        Me.txtFslc.Size = New System.Drawing.Size(82, 21)
        Me.txtFslc.TabIndex = 51
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(1, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 20)
        Me.Label19.Text = "反算里程"
        '
        'txtFsscgc
        '
        Me.txtFsscgc.Location = New System.Drawing.Point(109, 24)
        Me.txtFsscgc.Name = "txtFsscgc"
        Me.txtFsscgc.Size = New System.Drawing.Size(87, 21)
        Me.txtFsscgc.TabIndex = 50
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(44, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 20)
        Me.Label18.Text = "测点高程"
        '
        'txtFsY
        '
        Me.txtFsY.Location = New System.Drawing.Point(159, 2)
        Me.txtFsY.Name = "txtFsY"
        Me.txtFsY.Size = New System.Drawing.Size(77, 21)
        Me.txtFsY.TabIndex = 49
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(121, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 20)
        Me.Label17.Text = "测点Y"
        '
        'txtFsX
        '
        Me.txtFsX.Location = New System.Drawing.Point(40, 2)
        Me.txtFsX.Name = "txtFsX"
        Me.txtFsX.Size = New System.Drawing.Size(81, 21)
        Me.txtFsX.TabIndex = 48
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(0, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 20)
        Me.Label16.Text = "测点X"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Location = New System.Drawing.Point(0, 0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(240, 245)
        Me.TabPage4.Text = "关于"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(41, 107)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(158, 16)
        Me.Label22.Text = "著作权所有，并保留一切权利 "
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(56, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(129, 20)
        Me.Label23.Text = "示例工程公司　"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(43, 87)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(155, 20)
        Me.Label24.Text = "邮箱：author@mail.example"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(76, 67)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 20)
        Me.Label25.Text = "QQ：10000000"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(83, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 23)
        Me.Label26.Text = "作者：示例作者　"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(20, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(201, 20)
        Me.Label27.Text = "轻松工程测量系统掌上版V1.8"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmMain"
        Me.Text = "轻松工程测量系统掌上版"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents txtHsjl As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHsfwj As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents butHsCalc As System.Windows.Forms.Button
    Friend WithEvents txtHsY As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtHsX As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCzY As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCzX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents comHs As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comCz As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFyjl As System.Windows.Forms.TextBox
    Friend WithEvents butFySave As System.Windows.Forms.Button
    Friend WithEvents butFyCalc As System.Windows.Forms.Button
    Friend WithEvents txtFygc As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtFyY As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFyX As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFyfwj As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtXjjd As System.Windows.Forms.TextBox
    Friend WithEvents cheFyjd As System.Windows.Forms.CheckBox
    Friend WithEvents txtFyPj As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboxFy As System.Windows.Forms.ComboBox
    Friend WithEvents txtFyLc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents butFsSave As System.Windows.Forms.Button
    Friend WithEvents txtTwgd As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents butFsCalc As System.Windows.Forms.Button
    Friend WithEvents txtFsyz As System.Windows.Forms.TextBox
    Friend WithEvents txtFssjgc As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtFspj As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtFslc As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFsscgc As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtFsY As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtFsX As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents txtFyQxfwj As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents txtFyhd As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtFslmhd As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem

#End Region

End Class
