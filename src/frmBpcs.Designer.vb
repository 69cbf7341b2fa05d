<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBpcs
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTfbpJs = New System.Windows.Forms.TextBox
        Me.txtWfbjJs = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtXzgd = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 20)
        Me.Label1.Text = "填方最大边坡级数（1-5）"
        '
        'txtTfbpJs
        '
        Me.txtTfbpJs.Location = New System.Drawing.Point(161, 2)
        Me.txtTfbpJs.Name = "txtTfbpJs"
        Me.txtTfbpJs.Size = New System.Drawing.Size(74, 21)
        Me.txtTfbpJs.TabIndex = 1
        '
        'txtWfbjJs
        '
        Me.txtWfbjJs.Location = New System.Drawing.Point(161, 24)
        Me.txtWfbjJs.Name = "txtWfbjJs"
        Me.txtWfbjJs.Size = New System.Drawing.Size(74, 21)
        Me.txtWfbjJs.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 20)
        Me.Label2.Text = "挖方最大边坡级数（1-10）"
        '
        'txtXzgd
        '
        Me.txtXzgd.Location = New System.Drawing.Point(161, 46)
        Me.txtXzgd.Name = "txtXzgd"
        Me.txtXzgd.Size = New System.Drawing.Size(74, 21)
        Me.txtXzgd.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "挖方边坡限制高度"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(231, 50)
        Me.Label4.Text = "（对应图纸上>N米但<M米不设平台中的M，如>10米但是<12米时不设置平台则输入12，没有则无需输入）"
        '
        'butOK
        '
        Me.butOK.Location = New System.Drawing.Point(37, 122)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(72, 20)
        Me.butOK.TabIndex = 9
        Me.butOK.Text = "确  定"
        '
        'butCancel
        '
        Me.butCancel.Location = New System.Drawing.Point(131, 122)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(72, 20)
        Me.butCancel.TabIndex = 10
        Me.butCancel.Text = "取  消"
        '
        'frmBpcs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtXzgd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtWfbjJs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTfbpJs)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmBpcs"
        Me.Text = "边坡参数"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTfbpJs As System.Windows.Forms.TextBox
    Friend WithEvents txtWfbjJs As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtXzgd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
End Class
