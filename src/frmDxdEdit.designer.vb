<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDxdEdit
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDxdEditName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDxdEditX = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDxdEditY = New System.Windows.Forms.TextBox()
        Me.butDxdEditOK = New System.Windows.Forms.Button()
        Me.butDxdEditCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(37, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 20)
        Me.Label1.Text = "点 号"
        '
        'txtDxdEditName
        '
        Me.txtDxdEditName.Location = New System.Drawing.Point(98, 2)
        Me.txtDxdEditName.Name = "txtDxdEditName"
        Me.txtDxdEditName.Size = New System.Drawing.Size(100, 21)
        Me.txtDxdEditName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(37, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 20)
        Me.Label2.Text = "X坐标"
        '
        'txtDxdEditX
        '
        Me.txtDxdEditX.Location = New System.Drawing.Point(98, 24)
        Me.txtDxdEditX.Name = "txtDxdEditX"
        Me.txtDxdEditX.Size = New System.Drawing.Size(100, 21)
        Me.txtDxdEditX.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(37, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 20)
        Me.Label3.Text = "Y坐标"
        '
        'txtDxdEditY
        '
        Me.txtDxdEditY.Location = New System.Drawing.Point(98, 46)
        Me.txtDxdEditY.Name = "txtDxdEditY"
        Me.txtDxdEditY.Size = New System.Drawing.Size(100, 21)
        Me.txtDxdEditY.TabIndex = 5
        '
        'butDxdEditOK
        '
        Me.butDxdEditOK.Location = New System.Drawing.Point(52, 77)
        Me.butDxdEditOK.Name = "butDxdEditOK"
        Me.butDxdEditOK.Size = New System.Drawing.Size(51, 20)
        Me.butDxdEditOK.TabIndex = 6
        Me.butDxdEditOK.Text = "确定"
        '
        'butDxdEditCancel
        '
        Me.butDxdEditCancel.Location = New System.Drawing.Point(131, 77)
        Me.butDxdEditCancel.Name = "butDxdEditCancel"
        Me.butDxdEditCancel.Size = New System.Drawing.Size(51, 20)
        Me.butDxdEditCancel.TabIndex = 7
        Me.butDxdEditCancel.Text = "取消"
        '
        'frmDxdEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.butDxdEditCancel)
        Me.Controls.Add(Me.butDxdEditOK)
        Me.Controls.Add(Me.txtDxdEditY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDxdEditX)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDxdEditName)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmDxdEdit"
        Me.Text = "修改"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDxdEditName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDxdEditX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDxdEditY As System.Windows.Forms.TextBox
    Friend WithEvents butDxdEditOK As System.Windows.Forms.Button
    Friend WithEvents butDxdEditCancel As System.Windows.Forms.Button
End Class
