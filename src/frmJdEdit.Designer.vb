<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJdEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.txtJdEditJdh = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.butJdEditCancel = New System.Windows.Forms.Button
        Me.butJdEditOK = New System.Windows.Forms.Button
        Me.txtJdEditBj = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtJdEditHqT = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtJdEditHqO = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtJdEditY = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtJdEditX = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtJdEditJdh
        '
        Me.txtJdEditJdh.Location = New System.Drawing.Point(106, 3)
        Me.txtJdEditJdh.Name = "txtJdEditJdh"
        Me.txtJdEditJdh.Size = New System.Drawing.Size(102, 21)
        Me.txtJdEditJdh.TabIndex = 47
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(33, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 18)
        Me.Label2.Text = "交  点  号"
        '
        'butJdEditCancel
        '
        Me.butJdEditCancel.Location = New System.Drawing.Point(131, 146)
        Me.butJdEditCancel.Name = "butJdEditCancel"
        Me.butJdEditCancel.Size = New System.Drawing.Size(72, 20)
        Me.butJdEditCancel.TabIndex = 46
        Me.butJdEditCancel.Text = "取  消"
        '
        'butJdEditOK
        '
        Me.butJdEditOK.Location = New System.Drawing.Point(38, 146)
        Me.butJdEditOK.Name = "butJdEditOK"
        Me.butJdEditOK.Size = New System.Drawing.Size(72, 20)
        Me.butJdEditOK.TabIndex = 45
        Me.butJdEditOK.Text = "确  定"
        '
        'txtJdEditBj
        '
        Me.txtJdEditBj.Location = New System.Drawing.Point(106, 119)
        Me.txtJdEditBj.Name = "txtJdEditBj"
        Me.txtJdEditBj.Size = New System.Drawing.Size(102, 21)
        Me.txtJdEditBj.TabIndex = 44
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(33, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 20)
        Me.Label9.Text = "曲线半径"
        '
        'txtJdEditHqT
        '
        Me.txtJdEditHqT.Location = New System.Drawing.Point(106, 95)
        Me.txtJdEditHqT.Name = "txtJdEditHqT"
        Me.txtJdEditHqT.Size = New System.Drawing.Size(102, 21)
        Me.txtJdEditHqT.TabIndex = 43
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(32, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 20)
        Me.Label6.Text = "第二缓曲长"
        '
        'txtJdEditHqO
        '
        Me.txtJdEditHqO.Location = New System.Drawing.Point(106, 72)
        Me.txtJdEditHqO.Name = "txtJdEditHqO"
        Me.txtJdEditHqO.Size = New System.Drawing.Size(102, 21)
        Me.txtJdEditHqO.TabIndex = 42
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(32, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 20)
        Me.Label7.Text = "第一缓曲长"
        '
        'txtJdEditY
        '
        Me.txtJdEditY.Location = New System.Drawing.Point(106, 49)
        Me.txtJdEditY.Name = "txtJdEditY"
        Me.txtJdEditY.Size = New System.Drawing.Size(102, 21)
        Me.txtJdEditY.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(33, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 20)
        Me.Label3.Text = "交点Y坐标"
        '
        'txtJdEditX
        '
        Me.txtJdEditX.Location = New System.Drawing.Point(106, 26)
        Me.txtJdEditX.Name = "txtJdEditX"
        Me.txtJdEditX.Size = New System.Drawing.Size(102, 21)
        Me.txtJdEditX.TabIndex = 40
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(33, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 18)
        Me.Label1.Text = "交点X坐标　"
        '
        'frmJdEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtJdEditJdh)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.butJdEditCancel)
        Me.Controls.Add(Me.butJdEditOK)
        Me.Controls.Add(Me.txtJdEditBj)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtJdEditHqT)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtJdEditHqO)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtJdEditY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtJdEditX)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmJdEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtJdEditJdh As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents butJdEditCancel As System.Windows.Forms.Button
    Friend WithEvents butJdEditOK As System.Windows.Forms.Button
    Friend WithEvents txtJdEditBj As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtJdEditHqT As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtJdEditHqO As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtJdEditY As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJdEditX As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
