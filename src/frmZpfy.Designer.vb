<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZpfy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZpfy))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.butZpfyBack = New System.Windows.Forms.Button()
        Me.butZpfyCalc = New System.Windows.Forms.Button()
        Me.txtZpjgdz = New System.Windows.Forms.TextBox()
        Me.txtZpjgcz = New System.Windows.Forms.TextBox()
        Me.txtZpz = New System.Windows.Forms.TextBox()
        Me.txtZpy = New System.Windows.Forms.TextBox()
        Me.txtZpx = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'butZpfyBack
        '
        Me.butZpfyBack.Location = New System.Drawing.Point(130, 118)
        Me.butZpfyBack.Name = "butZpfyBack"
        Me.butZpfyBack.Size = New System.Drawing.Size(72, 20)
        Me.butZpfyBack.TabIndex = 23
        Me.butZpfyBack.Text = "返　回"
        '
        'butZpfyCalc
        '
        Me.butZpfyCalc.Location = New System.Drawing.Point(38, 118)
        Me.butZpfyCalc.Name = "butZpfyCalc"
        Me.butZpfyCalc.Size = New System.Drawing.Size(72, 20)
        Me.butZpfyCalc.TabIndex = 22
        Me.butZpfyCalc.Text = "计　算"
        '
        'txtZpjgdz
        '
        Me.txtZpjgdz.Location = New System.Drawing.Point(74, 91)
        Me.txtZpjgdz.Name = "txtZpjgdz"
        Me.txtZpjgdz.ReadOnly = True
        Me.txtZpjgdz.Size = New System.Drawing.Size(151, 21)
        Me.txtZpjgdz.TabIndex = 21
        '
        'txtZpjgcz
        '
        Me.txtZpjgcz.Location = New System.Drawing.Point(74, 69)
        Me.txtZpjgcz.Name = "txtZpjgcz"
        Me.txtZpjgcz.ReadOnly = True
        Me.txtZpjgcz.Size = New System.Drawing.Size(151, 21)
        Me.txtZpjgcz.TabIndex = 20
        '
        'txtZpz
        '
        Me.txtZpz.Location = New System.Drawing.Point(74, 47)
        Me.txtZpz.Name = "txtZpz"
        Me.txtZpz.Size = New System.Drawing.Size(151, 21)
        Me.txtZpz.TabIndex = 19
        '
        'txtZpy
        '
        Me.txtZpy.Location = New System.Drawing.Point(74, 25)
        Me.txtZpy.Name = "txtZpy"
        Me.txtZpy.Size = New System.Drawing.Size(151, 21)
        Me.txtZpy.TabIndex = 18
        '
        'txtZpx
        '
        Me.txtZpx.Location = New System.Drawing.Point(74, 3)
        Me.txtZpx.Name = "txtZpx"
        Me.txtZpx.Size = New System.Drawing.Size(151, 21)
        Me.txtZpx.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.Text = "短轴方向"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(15, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.Text = "长轴方向"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.Text = "实测高程"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 20)
        Me.Label2.Text = " Y 坐 标"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 20)
        Me.Label1.Text = " X 坐 标"
        '
        'frmZpfy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butZpfyBack)
        Me.Controls.Add(Me.butZpfyCalc)
        Me.Controls.Add(Me.txtZpjgdz)
        Me.Controls.Add(Me.txtZpjgcz)
        Me.Controls.Add(Me.txtZpz)
        Me.Controls.Add(Me.txtZpy)
        Me.Controls.Add(Me.txtZpx)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmZpfy"
        Me.Text = "锥坡放样"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butZpfyBack As System.Windows.Forms.Button
    Friend WithEvents butZpfyCalc As System.Windows.Forms.Button
    Friend WithEvents txtZpjgdz As System.Windows.Forms.TextBox
    Friend WithEvents txtZpjgcz As System.Windows.Forms.TextBox
    Friend WithEvents txtZpz As System.Windows.Forms.TextBox
    Friend WithEvents txtZpy As System.Windows.Forms.TextBox
    Friend WithEvents txtZpx As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
