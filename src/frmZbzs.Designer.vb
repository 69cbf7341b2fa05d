<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZbzs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZbzs))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.butZbzsBack = New System.Windows.Forms.Button
        Me.butZbzsCalc = New System.Windows.Forms.Button
        Me.txtZbzsy = New System.Windows.Forms.TextBox
        Me.txtZbzsx = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtZbzsjl = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtZbzsjj = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'butZbzsBack
        '
        Me.butZbzsBack.Location = New System.Drawing.Point(141, 99)
        Me.butZbzsBack.Name = "butZbzsBack"
        Me.butZbzsBack.Size = New System.Drawing.Size(48, 20)
        Me.butZbzsBack.TabIndex = 22
        Me.butZbzsBack.Text = "返回"
        '
        'butZbzsCalc
        '
        Me.butZbzsCalc.Location = New System.Drawing.Point(52, 99)
        Me.butZbzsCalc.Name = "butZbzsCalc"
        Me.butZbzsCalc.Size = New System.Drawing.Size(48, 20)
        Me.butZbzsCalc.TabIndex = 20
        Me.butZbzsCalc.Text = "计算"
        '
        'txtZbzsy
        '
        Me.txtZbzsy.Location = New System.Drawing.Point(86, 72)
        Me.txtZbzsy.Name = "txtZbzsy"
        Me.txtZbzsy.ReadOnly = True
        Me.txtZbzsy.Size = New System.Drawing.Size(128, 21)
        Me.txtZbzsy.TabIndex = 19
        '
        'txtZbzsx
        '
        Me.txtZbzsx.Location = New System.Drawing.Point(86, 49)
        Me.txtZbzsx.Name = "txtZbzsx"
        Me.txtZbzsx.ReadOnly = True
        Me.txtZbzsx.Size = New System.Drawing.Size(128, 21)
        Me.txtZbzsx.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(27, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 20)
        Me.Label5.Text = "X 坐 标"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(29, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 20)
        Me.Label4.Text = "Y 坐 标"
        '
        'txtZbzsjl
        '
        Me.txtZbzsjl.Location = New System.Drawing.Point(114, 26)
        Me.txtZbzsjl.Name = "txtZbzsjl"
        Me.txtZbzsjl.Size = New System.Drawing.Size(100, 21)
        Me.txtZbzsjl.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(27, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 20)
        Me.Label3.Text = "距离"
        '
        'txtZbzsjj
        '
        Me.txtZbzsjj.Location = New System.Drawing.Point(114, 3)
        Me.txtZbzsjj.Name = "txtZbzsjj"
        Me.txtZbzsjj.Size = New System.Drawing.Size(100, 21)
        Me.txtZbzsjj.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(27, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 22)
        Me.Label1.Text = "方位角"
        '
        'frmZbzs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butZbzsBack)
        Me.Controls.Add(Me.butZbzsCalc)
        Me.Controls.Add(Me.txtZbzsy)
        Me.Controls.Add(Me.txtZbzsx)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtZbzsjl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtZbzsjj)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmZbzs"
        Me.Text = "坐标正算"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butZbzsBack As System.Windows.Forms.Button
    Friend WithEvents butZbzsCalc As System.Windows.Forms.Button
    Friend WithEvents txtZbzsy As System.Windows.Forms.TextBox
    Friend WithEvents txtZbzsx As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZbzsjl As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtZbzsjj As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
