<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataSelect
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
        Me.rbutDataPqx = New System.Windows.Forms.RadioButton()
        Me.butDataBack = New System.Windows.Forms.Button()
        Me.butDataNext = New System.Windows.Forms.Button()
        Me.rbutDataSqx = New System.Windows.Forms.RadioButton()
        Me.rbutDataCg = New System.Windows.Forms.RadioButton()
        Me.rbutDataCgkd = New System.Windows.Forms.RadioButton()
        Me.rbutDataTfz = New System.Windows.Forms.RadioButton()
        Me.rbutDataTfy = New System.Windows.Forms.RadioButton()
        Me.rbutDataWfz = New System.Windows.Forms.RadioButton()
        Me.rbutDataWfy = New System.Windows.Forms.RadioButton()
        Me.rbutDataDl = New System.Windows.Forms.RadioButton()
        Me.rbutBpcs = New System.Windows.Forms.RadioButton()
        Me.rButDxd = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'rbutDataPqx
        '
        Me.rbutDataPqx.Checked = True
        Me.rbutDataPqx.Location = New System.Drawing.Point(12, 20)
        Me.rbutDataPqx.Name = "rbutDataPqx"
        Me.rbutDataPqx.Size = New System.Drawing.Size(100, 20)
        Me.rbutDataPqx.TabIndex = 0
        Me.rbutDataPqx.Text = "平曲线数据"
        '
        'butDataBack
        '
        Me.butDataBack.Location = New System.Drawing.Point(38, 173)
        Me.butDataBack.Name = "butDataBack"
        Me.butDataBack.Size = New System.Drawing.Size(72, 20)
        Me.butDataBack.TabIndex = 1
        Me.butDataBack.Text = "取 消"
        '
        'butDataNext
        '
        Me.butDataNext.Location = New System.Drawing.Point(131, 173)
        Me.butDataNext.Name = "butDataNext"
        Me.butDataNext.Size = New System.Drawing.Size(72, 20)
        Me.butDataNext.TabIndex = 2
        Me.butDataNext.Text = "下一步"
        '
        'rbutDataSqx
        '
        Me.rbutDataSqx.Location = New System.Drawing.Point(118, 20)
        Me.rbutDataSqx.Name = "rbutDataSqx"
        Me.rbutDataSqx.Size = New System.Drawing.Size(100, 20)
        Me.rbutDataSqx.TabIndex = 3
        Me.rbutDataSqx.Text = "竖曲线数据"
        '
        'rbutDataCg
        '
        Me.rbutDataCg.Location = New System.Drawing.Point(12, 46)
        Me.rbutDataCg.Name = "rbutDataCg"
        Me.rbutDataCg.Size = New System.Drawing.Size(100, 20)
        Me.rbutDataCg.TabIndex = 4
        Me.rbutDataCg.Text = "超高数据"
        '
        'rbutDataCgkd
        '
        Me.rbutDataCgkd.Location = New System.Drawing.Point(118, 46)
        Me.rbutDataCgkd.Name = "rbutDataCgkd"
        Me.rbutDataCgkd.Size = New System.Drawing.Size(109, 20)
        Me.rbutDataCgkd.TabIndex = 5
        Me.rbutDataCgkd.Text = "超高宽度数据"
        '
        'rbutDataTfz
        '
        Me.rbutDataTfz.Location = New System.Drawing.Point(12, 72)
        Me.rbutDataTfz.Name = "rbutDataTfz"
        Me.rbutDataTfz.Size = New System.Drawing.Size(122, 20)
        Me.rbutDataTfz.TabIndex = 6
        Me.rbutDataTfz.Text = "左幅填方数据"
        '
        'rbutDataTfy
        '
        Me.rbutDataTfy.Location = New System.Drawing.Point(118, 72)
        Me.rbutDataTfy.Name = "rbutDataTfy"
        Me.rbutDataTfy.Size = New System.Drawing.Size(109, 20)
        Me.rbutDataTfy.TabIndex = 7
        Me.rbutDataTfy.Text = "右幅填方数据"
        '
        'rbutDataWfz
        '
        Me.rbutDataWfz.Location = New System.Drawing.Point(12, 98)
        Me.rbutDataWfz.Name = "rbutDataWfz"
        Me.rbutDataWfz.Size = New System.Drawing.Size(110, 20)
        Me.rbutDataWfz.TabIndex = 8
        Me.rbutDataWfz.Text = "左幅挖方数据"
        '
        'rbutDataWfy
        '
        Me.rbutDataWfy.Location = New System.Drawing.Point(118, 98)
        Me.rbutDataWfy.Name = "rbutDataWfy"
        Me.rbutDataWfy.Size = New System.Drawing.Size(109, 20)
        Me.rbutDataWfy.TabIndex = 9
        Me.rbutDataWfy.Text = "右幅挖方数据"
        '
        'rbutDataDl
        '
        Me.rbutDataDl.Location = New System.Drawing.Point(12, 124)
        Me.rbutDataDl.Name = "rbutDataDl"
        Me.rbutDataDl.Size = New System.Drawing.Size(100, 20)
        Me.rbutDataDl.TabIndex = 10
        Me.rbutDataDl.Text = "断链数据"
        '
        'rbutBpcs
        '
        Me.rbutBpcs.Location = New System.Drawing.Point(118, 124)
        Me.rbutBpcs.Name = "rbutBpcs"
        Me.rbutBpcs.Size = New System.Drawing.Size(100, 20)
        Me.rbutBpcs.TabIndex = 11
        Me.rbutBpcs.Text = "边坡数据"
        '
        'rButDxd
        '
        Me.rButDxd.Location = New System.Drawing.Point(12, 149)
        Me.rButDxd.Name = "rButDxd"
        Me.rButDxd.Size = New System.Drawing.Size(100, 20)
        Me.rButDxd.TabIndex = 12
        Me.rButDxd.Text = "导线点数据"
        '
        'frmDataSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.rButDxd)
        Me.Controls.Add(Me.rbutBpcs)
        Me.Controls.Add(Me.rbutDataDl)
        Me.Controls.Add(Me.rbutDataWfy)
        Me.Controls.Add(Me.rbutDataWfz)
        Me.Controls.Add(Me.rbutDataTfy)
        Me.Controls.Add(Me.rbutDataTfz)
        Me.Controls.Add(Me.rbutDataCgkd)
        Me.Controls.Add(Me.rbutDataCg)
        Me.Controls.Add(Me.rbutDataSqx)
        Me.Controls.Add(Me.butDataNext)
        Me.Controls.Add(Me.butDataBack)
        Me.Controls.Add(Me.rbutDataPqx)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmDataSelect"
        Me.Text = "选择参数"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbutDataPqx As System.Windows.Forms.RadioButton
    Friend WithEvents butDataBack As System.Windows.Forms.Button
    Friend WithEvents butDataNext As System.Windows.Forms.Button
    Friend WithEvents rbutDataSqx As System.Windows.Forms.RadioButton
    Friend WithEvents rbutDataCg As System.Windows.Forms.RadioButton
    Friend WithEvents rbutDataCgkd As System.Windows.Forms.RadioButton
    Friend WithEvents rbutDataTfz As System.Windows.Forms.RadioButton
    Friend WithEvents rbutDataTfy As System.Windows.Forms.RadioButton
    Friend WithEvents rbutDataWfz As System.Windows.Forms.RadioButton
    Friend WithEvents rbutDataWfy As System.Windows.Forms.RadioButton
    Friend WithEvents rbutDataDl As System.Windows.Forms.RadioButton
    Friend WithEvents rbutBpcs As System.Windows.Forms.RadioButton
    Friend WithEvents rButDxd As System.Windows.Forms.RadioButton
End Class
