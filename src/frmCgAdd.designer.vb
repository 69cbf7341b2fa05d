<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCgAdd
#Region "Windows 窗体设计器生成的代码 "
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它，不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCgAddQd = New System.Windows.Forms.TextBox()
        Me.txtCgAddZd = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCgAddQdz = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCgAddQdy = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCgAddZdy = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCgAddZdz = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.butCgAddOk = New System.Windows.Forms.Button()
        Me.butCgAddCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "变坡起点里程"
        '
        'txtCgAddQd
        '
        Me.txtCgAddQd.Location = New System.Drawing.Point(103, 2)
        Me.txtCgAddQd.Name = "txtCgAddQd"
        Me.txtCgAddQd.Size = New System.Drawing.Size(108, 21)
        Me.txtCgAddQd.TabIndex = 1
        '
        'txtCgAddZd
        '
        Me.txtCgAddZd.Location = New System.Drawing.Point(103, 68)
        Me.txtCgAddZd.Name = "txtCgAddZd"
        Me.txtCgAddZd.Size = New System.Drawing.Size(108, 21)
        Me.txtCgAddZd.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.Text = "变坡终点里程"
        '
        'txtCgAddQdz
        '
        Me.txtCgAddQdz.Location = New System.Drawing.Point(103, 24)
        Me.txtCgAddQdz.Name = "txtCgAddQdz"
        Me.txtCgAddQdz.Size = New System.Drawing.Size(108, 21)
        Me.txtCgAddQdz.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Text = "起点左幅坡度"
        '
        'txtCgAddQdy
        '
        Me.txtCgAddQdy.Location = New System.Drawing.Point(103, 46)
        Me.txtCgAddQdy.Name = "txtCgAddQdy"
        Me.txtCgAddQdy.Size = New System.Drawing.Size(108, 21)
        Me.txtCgAddQdy.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.Text = "起点右幅坡度"
        '
        'txtCgAddZdy
        '
        Me.txtCgAddZdy.Location = New System.Drawing.Point(103, 112)
        Me.txtCgAddZdy.Name = "txtCgAddZdy"
        Me.txtCgAddZdy.Size = New System.Drawing.Size(108, 21)
        Me.txtCgAddZdy.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.Text = "终点右幅坡度"
        '
        'txtCgAddZdz
        '
        Me.txtCgAddZdz.Location = New System.Drawing.Point(103, 90)
        Me.txtCgAddZdz.Name = "txtCgAddZdz"
        Me.txtCgAddZdz.Size = New System.Drawing.Size(108, 21)
        Me.txtCgAddZdz.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.Text = "终点左幅坡度"
        '
        'butCgAddOk
        '
        Me.butCgAddOk.Location = New System.Drawing.Point(40, 138)
        Me.butCgAddOk.Name = "butCgAddOk"
        Me.butCgAddOk.Size = New System.Drawing.Size(72, 20)
        Me.butCgAddOk.TabIndex = 20
        Me.butCgAddOk.Text = "确 定"
        '
        'butCgAddCancel
        '
        Me.butCgAddCancel.Location = New System.Drawing.Point(128, 138)
        Me.butCgAddCancel.Name = "butCgAddCancel"
        Me.butCgAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butCgAddCancel.TabIndex = 21
        Me.butCgAddCancel.Text = "取 消"
        '
        'frmCgAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butCgAddCancel)
        Me.Controls.Add(Me.butCgAddOk)
        Me.Controls.Add(Me.txtCgAddZdy)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCgAddZdz)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCgAddQdy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCgAddQdz)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCgAddZd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCgAddQd)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmCgAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCgAddQd As System.Windows.Forms.TextBox
    Friend WithEvents txtCgAddZd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCgAddQdz As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCgAddQdy As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCgAddZdy As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCgAddZdz As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents butCgAddOk As System.Windows.Forms.Button
    Friend WithEvents butCgAddCancel As System.Windows.Forms.Button
#End Region
End Class
