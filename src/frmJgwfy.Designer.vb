<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJgwfy
    Inherits System.Windows.Forms.Form
#Region " Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    '窗体重写 Dispose，以清理组件列表。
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    '注意：以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtJfyLc = New System.Windows.Forms.TextBox
        Me.txtJfyJj = New System.Windows.Forms.TextBox
        Me.txtJfyKh = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtJfyKq = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cheJfyJj = New System.Windows.Forms.CheckBox
        Me.txtJfyZy = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtJfyZz = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtJfyJg = New System.Windows.Forms.TextBox
        Me.butJfyCalc = New System.Windows.Forms.Button
        Me.butJfyBack = New System.Windows.Forms.Button
        Me.radXjxz = New System.Windows.Forms.RadioButton
        Me.radXjzz = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 20)
        Me.Label1.Text = "里程"
        '
        'txtJfyLc
        '
        Me.txtJfyLc.Location = New System.Drawing.Point(30, 1)
        Me.txtJfyLc.Name = "txtJfyLc"
        Me.txtJfyLc.Size = New System.Drawing.Size(83, 21)
        Me.txtJfyLc.TabIndex = 1
        '
        'txtJfyJj
        '
        Me.txtJfyJj.Location = New System.Drawing.Point(175, 1)
        Me.txtJfyJj.Name = "txtJfyJj"
        Me.txtJfyJj.Size = New System.Drawing.Size(62, 21)
        Me.txtJfyJj.TabIndex = 3
        Me.txtJfyJj.Visible = False
        '
        'txtJfyKh
        '
        Me.txtJfyKh.Location = New System.Drawing.Point(154, 23)
        Me.txtJfyKh.Name = "txtJfyKh"
        Me.txtJfyKh.Size = New System.Drawing.Size(83, 21)
        Me.txtJfyKh.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(123, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 20)
        Me.Label3.Text = "K后"
        '
        'txtJfyKq
        '
        Me.txtJfyKq.Location = New System.Drawing.Point(30, 23)
        Me.txtJfyKq.Name = "txtJfyKq"
        Me.txtJfyKq.Size = New System.Drawing.Size(83, 21)
        Me.txtJfyKq.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(0, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 20)
        Me.Label4.Text = "K前"
        '
        'cheJfyJj
        '
        Me.cheJfyJj.Location = New System.Drawing.Point(114, 3)
        Me.cheJfyJj.Name = "cheJfyJj"
        Me.cheJfyJj.Size = New System.Drawing.Size(55, 20)
        Me.cheJfyJj.TabIndex = 10
        Me.cheJfyJj.Text = "斜交"
        '
        'txtJfyZy
        '
        Me.txtJfyZy.Location = New System.Drawing.Point(154, 45)
        Me.txtJfyZy.Name = "txtJfyZy"
        Me.txtJfyZy.Size = New System.Drawing.Size(83, 21)
        Me.txtJfyZy.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(123, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 20)
        Me.Label2.Text = "Z右"
        '
        'txtJfyZz
        '
        Me.txtJfyZz.Location = New System.Drawing.Point(30, 45)
        Me.txtJfyZz.Name = "txtJfyZz"
        Me.txtJfyZz.Size = New System.Drawing.Size(83, 21)
        Me.txtJfyZz.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(0, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 20)
        Me.Label5.Text = "Z左"
        '
        'txtJfyJg
        '
        Me.txtJfyJg.Location = New System.Drawing.Point(0, 109)
        Me.txtJfyJg.Multiline = True
        Me.txtJfyJg.Name = "txtJfyJg"
        Me.txtJfyJg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtJfyJg.Size = New System.Drawing.Size(240, 159)
        Me.txtJfyJg.TabIndex = 17
        '
        'butJfyCalc
        '
        Me.butJfyCalc.Location = New System.Drawing.Point(34, 86)
        Me.butJfyCalc.Name = "butJfyCalc"
        Me.butJfyCalc.Size = New System.Drawing.Size(72, 20)
        Me.butJfyCalc.TabIndex = 18
        Me.butJfyCalc.Text = "计 算"
        '
        'butJfyBack
        '
        Me.butJfyBack.Location = New System.Drawing.Point(135, 86)
        Me.butJfyBack.Name = "butJfyBack"
        Me.butJfyBack.Size = New System.Drawing.Size(72, 20)
        Me.butJfyBack.TabIndex = 19
        Me.butJfyBack.Text = "返 回"
        '
        'radXjxz
        '
        Me.radXjxz.Checked = True
        Me.radXjxz.Location = New System.Drawing.Point(17, 66)
        Me.radXjxz.Name = "radXjxz"
        Me.radXjxz.Size = New System.Drawing.Size(100, 20)
        Me.radXjxz.TabIndex = 20
        Me.radXjxz.Text = "斜交斜做"
        '
        'radXjzz
        '
        Me.radXjzz.Location = New System.Drawing.Point(123, 66)
        Me.radXjzz.Name = "radXjzz"
        Me.radXjzz.Size = New System.Drawing.Size(100, 20)
        Me.radXjzz.TabIndex = 21
        Me.radXjzz.TabStop = False
        Me.radXjzz.Text = "斜交正做"
        '
        'frmJgwfy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.radXjzz)
        Me.Controls.Add(Me.radXjxz)
        Me.Controls.Add(Me.butJfyBack)
        Me.Controls.Add(Me.butJfyCalc)
        Me.Controls.Add(Me.txtJfyJg)
        Me.Controls.Add(Me.txtJfyZy)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtJfyZz)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cheJfyJj)
        Me.Controls.Add(Me.txtJfyKh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtJfyKq)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtJfyJj)
        Me.Controls.Add(Me.txtJfyLc)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmJgwfy"
        Me.Text = "结构物角点放样"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJfyLc As System.Windows.Forms.TextBox
    Friend WithEvents txtJfyJj As System.Windows.Forms.TextBox
    Friend WithEvents txtJfyKh As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJfyKq As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cheJfyJj As System.Windows.Forms.CheckBox
    Friend WithEvents txtJfyZy As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtJfyZz As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJfyJg As System.Windows.Forms.TextBox
    Friend WithEvents butJfyCalc As System.Windows.Forms.Button
    Friend WithEvents butJfyBack As System.Windows.Forms.Button
    Friend WithEvents radXjxz As System.Windows.Forms.RadioButton
    Friend WithEvents radXjzz As System.Windows.Forms.RadioButton
#End Region
End Class
