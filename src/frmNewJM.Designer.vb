<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewJM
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtJmAddQdlc = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtJmAddZdlc = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtJmAddFwj = New System.Windows.Forms.TextBox
        Me.txtJmAddX = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtJmAddY = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtJmAddQdr = New System.Windows.Forms.TextBox
        Me.txtJmAddZdr = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.butJmAddOK = New System.Windows.Forms.Button
        Me.butJmAddCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 20)
        Me.Label1.Text = "线元起点里程"
        '
        'txtJmAddQdlc
        '
        Me.txtJmAddQdlc.Location = New System.Drawing.Point(109, 2)
        Me.txtJmAddQdlc.Name = "txtJmAddQdlc"
        Me.txtJmAddQdlc.Size = New System.Drawing.Size(112, 21)
        Me.txtJmAddQdlc.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 20)
        Me.Label2.Text = "线元终点里程"
        '
        'txtJmAddZdlc
        '
        Me.txtJmAddZdlc.Location = New System.Drawing.Point(109, 24)
        Me.txtJmAddZdlc.Name = "txtJmAddZdlc"
        Me.txtJmAddZdlc.Size = New System.Drawing.Size(112, 21)
        Me.txtJmAddZdlc.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 20)
        Me.Label3.Text = "起点方位角"
        '
        'txtJmAddFwj
        '
        Me.txtJmAddFwj.Location = New System.Drawing.Point(109, 90)
        Me.txtJmAddFwj.Name = "txtJmAddFwj"
        Me.txtJmAddFwj.Size = New System.Drawing.Size(112, 21)
        Me.txtJmAddFwj.TabIndex = 5
        '
        'txtJmAddX
        '
        Me.txtJmAddX.Location = New System.Drawing.Point(109, 46)
        Me.txtJmAddX.Name = "txtJmAddX"
        Me.txtJmAddX.Size = New System.Drawing.Size(112, 21)
        Me.txtJmAddX.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 20)
        Me.Label4.Text = "起点X坐标"
        '
        'txtJmAddY
        '
        Me.txtJmAddY.Location = New System.Drawing.Point(109, 68)
        Me.txtJmAddY.Name = "txtJmAddY"
        Me.txtJmAddY.Size = New System.Drawing.Size(112, 21)
        Me.txtJmAddY.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 20)
        Me.Label5.Text = "起点Y坐标"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 20)
        Me.Label6.Text = "起点半径"
        '
        'txtJmAddQdr
        '
        Me.txtJmAddQdr.Location = New System.Drawing.Point(109, 112)
        Me.txtJmAddQdr.Name = "txtJmAddQdr"
        Me.txtJmAddQdr.Size = New System.Drawing.Size(112, 21)
        Me.txtJmAddQdr.TabIndex = 13
        '
        'txtJmAddZdr
        '
        Me.txtJmAddZdr.Location = New System.Drawing.Point(109, 134)
        Me.txtJmAddZdr.Name = "txtJmAddZdr"
        Me.txtJmAddZdr.Size = New System.Drawing.Size(112, 21)
        Me.txtJmAddZdr.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 20)
        Me.Label7.Text = "终点半径"
        '
        'butJmAddOK
        '
        Me.butJmAddOK.Location = New System.Drawing.Point(33, 165)
        Me.butJmAddOK.Name = "butJmAddOK"
        Me.butJmAddOK.Size = New System.Drawing.Size(72, 20)
        Me.butJmAddOK.TabIndex = 19
        Me.butJmAddOK.Text = "确　定"
        '
        'butJmAddCancel
        '
        Me.butJmAddCancel.Location = New System.Drawing.Point(135, 165)
        Me.butJmAddCancel.Name = "butJmAddCancel"
        Me.butJmAddCancel.Size = New System.Drawing.Size(72, 20)
        Me.butJmAddCancel.TabIndex = 20
        Me.butJmAddCancel.Text = "取　消"
        '
        'frmNewJM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butJmAddCancel)
        Me.Controls.Add(Me.butJmAddOK)
        Me.Controls.Add(Me.txtJmAddZdr)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtJmAddQdr)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtJmAddY)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtJmAddX)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtJmAddFwj)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtJmAddZdlc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtJmAddQdlc)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmNewJM"
        Me.Text = "添加"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJmAddQdlc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtJmAddZdlc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJmAddFwj As System.Windows.Forms.TextBox
    Friend WithEvents txtJmAddX As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJmAddY As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtJmAddQdr As System.Windows.Forms.TextBox
    Friend WithEvents txtJmAddZdr As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents butJmAddOK As System.Windows.Forms.Button
    Friend WithEvents butJmAddCancel As System.Windows.Forms.Button
End Class
