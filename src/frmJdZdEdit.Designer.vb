<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJdZdEdit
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
        Me.Label4 = New System.Windows.Forms.Label
        Me.butEditJdZdCancel = New System.Windows.Forms.Button
        Me.butEditJdZdOK = New System.Windows.Forms.Button
        Me.txtEditJdZdY = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtEditJdZdX = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(29, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 40)
        Me.Label4.Text = "注意：终点必须在HZ点或者HZ点之后的直线上！"
        '
        'butEditJdZdCancel
        '
        Me.butEditJdZdCancel.Location = New System.Drawing.Point(131, 69)
        Me.butEditJdZdCancel.Name = "butEditJdZdCancel"
        Me.butEditJdZdCancel.Size = New System.Drawing.Size(72, 20)
        Me.butEditJdZdCancel.TabIndex = 18
        Me.butEditJdZdCancel.Text = "取　消"
        '
        'butEditJdZdOK
        '
        Me.butEditJdZdOK.Location = New System.Drawing.Point(38, 69)
        Me.butEditJdZdOK.Name = "butEditJdZdOK"
        Me.butEditJdZdOK.Size = New System.Drawing.Size(68, 20)
        Me.butEditJdZdOK.TabIndex = 17
        Me.butEditJdZdOK.Text = "确　定"
        '
        'txtEditJdZdY
        '
        Me.txtEditJdZdY.Location = New System.Drawing.Point(101, 33)
        Me.txtEditJdZdY.Name = "txtEditJdZdY"
        Me.txtEditJdZdY.Size = New System.Drawing.Size(111, 21)
        Me.txtEditJdZdY.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(28, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.Text = "终点Y坐标"
        '
        'txtEditJdZdX
        '
        Me.txtEditJdZdX.Location = New System.Drawing.Point(101, 6)
        Me.txtEditJdZdX.Name = "txtEditJdZdX"
        Me.txtEditJdZdX.Size = New System.Drawing.Size(111, 21)
        Me.txtEditJdZdX.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.Text = "终点X坐标"
        '
        'frmJdZdEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.butEditJdZdCancel)
        Me.Controls.Add(Me.butEditJdZdOK)
        Me.Controls.Add(Me.txtEditJdZdY)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtEditJdZdX)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmJdZdEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents butEditJdZdCancel As System.Windows.Forms.Button
    Friend WithEvents butEditJdZdOK As System.Windows.Forms.Button
    Friend WithEvents txtEditJdZdY As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEditJdZdX As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
