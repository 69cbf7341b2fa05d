<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJdZdAdd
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
        Me.txtJdZdX = New System.Windows.Forms.TextBox
        Me.txtJdZdY = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.butJdZdCancel = New System.Windows.Forms.Button
        Me.butJdZdOK = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.Text = "终点X坐标"
        '
        'txtJdZdX
        '
        Me.txtJdZdX.Location = New System.Drawing.Point(101, 12)
        Me.txtJdZdX.Name = "txtJdZdX"
        Me.txtJdZdX.Size = New System.Drawing.Size(111, 21)
        Me.txtJdZdX.TabIndex = 1
        '
        'txtJdZdY
        '
        Me.txtJdZdY.Location = New System.Drawing.Point(101, 39)
        Me.txtJdZdY.Name = "txtJdZdY"
        Me.txtJdZdY.Size = New System.Drawing.Size(111, 21)
        Me.txtJdZdY.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(28, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.Text = "终点Y坐标"
        '
        'butJdZdCancel
        '
        Me.butJdZdCancel.Location = New System.Drawing.Point(131, 75)
        Me.butJdZdCancel.Name = "butJdZdCancel"
        Me.butJdZdCancel.Size = New System.Drawing.Size(72, 20)
        Me.butJdZdCancel.TabIndex = 11
        Me.butJdZdCancel.Text = "取　消"
        '
        'butJdZdOK
        '
        Me.butJdZdOK.Location = New System.Drawing.Point(38, 75)
        Me.butJdZdOK.Name = "butJdZdOK"
        Me.butJdZdOK.Size = New System.Drawing.Size(68, 20)
        Me.butJdZdOK.TabIndex = 10
        Me.butJdZdOK.Text = "确　定"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(25, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 40)
        Me.Label4.Text = "注意：终点必须在HZ点或者HZ点之后的直线上！"
        '
        'frmJdZdAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.butJdZdCancel)
        Me.Controls.Add(Me.butJdZdOK)
        Me.Controls.Add(Me.txtJdZdY)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtJdZdX)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmJdZdAdd"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJdZdX As System.Windows.Forms.TextBox
    Friend WithEvents txtJdZdY As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents butJdZdCancel As System.Windows.Forms.Button
    Friend WithEvents butJdZdOK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
