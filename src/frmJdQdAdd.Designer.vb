<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJdQdAdd
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtJdQdLc = New System.Windows.Forms.TextBox()
        Me.txtJdQdX = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtJdQdY = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.butJdQdOK = New System.Windows.Forms.Button()
        Me.butJdQdCancel = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(17, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "起点里程"
        '
        'txtJdQdLc
        '
        Me.txtJdQdLc.Location = New System.Drawing.Point(83, 6)
        Me.txtJdQdLc.Name = "txtJdQdLc"
        Me.txtJdQdLc.Size = New System.Drawing.Size(118, 21)
        Me.txtJdQdLc.TabIndex = 1
        '
        'txtJdQdX
        '
        Me.txtJdQdX.Location = New System.Drawing.Point(83, 31)
        Me.txtJdQdX.Name = "txtJdQdX"
        Me.txtJdQdX.Size = New System.Drawing.Size(118, 21)
        Me.txtJdQdX.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(17, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 20)
        Me.Label2.Text = "起点X坐标"
        '
        'txtJdQdY
        '
        Me.txtJdQdY.Location = New System.Drawing.Point(83, 56)
        Me.txtJdQdY.Name = "txtJdQdY"
        Me.txtJdQdY.Size = New System.Drawing.Size(118, 21)
        Me.txtJdQdY.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(17, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 20)
        Me.Label3.Text = "起点Y坐标"
        '
        'butJdQdOK
        '
        Me.butJdQdOK.Location = New System.Drawing.Point(36, 83)
        Me.butJdQdOK.Name = "butJdQdOK"
        Me.butJdQdOK.Size = New System.Drawing.Size(68, 20)
        Me.butJdQdOK.TabIndex = 8
        Me.butJdQdOK.Text = "确　定"
        '
        'butJdQdCancel
        '
        Me.butJdQdCancel.Location = New System.Drawing.Point(129, 83)
        Me.butJdQdCancel.Name = "butJdQdCancel"
        Me.butJdQdCancel.Size = New System.Drawing.Size(72, 20)
        Me.butJdQdCancel.TabIndex = 9
        Me.butJdQdCancel.Text = "取　消"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(17, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 40)
        Me.Label4.Text = "注意：起点必须在ZH点或者ZH点之前的直线上！"
        '
        'frmJdQdAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.butJdQdCancel)
        Me.Controls.Add(Me.butJdQdOK)
        Me.Controls.Add(Me.txtJdQdY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtJdQdX)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtJdQdLc)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmJdQdAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJdQdLc As System.Windows.Forms.TextBox
    Friend WithEvents txtJdQdX As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtJdQdY As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents butJdQdOK As System.Windows.Forms.Button
    Friend WithEvents butJdQdCancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
