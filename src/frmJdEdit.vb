''' <summary>
''' A form for editing one record of six comma-separated fields, read from and written back to the
''' line at Calc.lstIndex of a text file in the folder named by Calc.openFileName. Load splits that
''' line into the text boxes. OK validates the boxes, rejoins them and replaces the same line. OK
''' and Cancel both open a new frmJdPqx and dispose this form.
''' </summary>
Public Class frmJdEdit

    Private Sub butJdEditOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdEditOK.Click
        Dim jdh As String = txtJdEditJdh.Text.Trim
        Dim x As String = txtJdEditX.Text.Trim
        Dim y As String = txtJdEditY.Text.Trim
        Dim o1 As String = txtJdEditHqO.Text.Trim
        Dim o2 As String = txtJdEditHqT.Text.Trim
        Dim bj As String = txtJdEditBj.Text.Trim
        ' The checks run in field order and exit at the first empty box, so a click shows at most
        ' one message.
        If jdh = "" Then
            MsgBox("交点号不能为空！", , "提示")
            Exit Sub
        End If
        If x = "" Then
            MsgBox("交点X坐标不能为空！", , "提示")
            Exit Sub
        End If
        If y = "" Then
            MsgBox("交点Y坐标不能为空！", , "提示")
            Exit Sub
        End If

        If o1 = "" Then
            MsgBox("第一缓和曲线长不能为空！", , "提示")
            Exit Sub
        End If
        If o2 = "" Then
            MsgBox("第二缓和曲线长不能为空！", , "提示")
            Exit Sub
        End If
        If bj = "" Then
            MsgBox("曲线半径不能为空！", , "提示")
            Exit Sub
        End If
        ' The point number only has to be non-empty; the other five must be numeric, without the
        ' commas that separate the fields.
        If IsNumeric(x) And IsNumeric(y) And IsNumeric(o1) And IsNumeric(o2) And IsNumeric(bj) And InStr(x & y & o1 & o2 & bj, ",") = 0 Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' Joining in the same order that Load splits keeps the record round-tripping, and the
            ' line at Calc.lstIndex is overwritten, not appended.
            Calc.ReplaceTxt(jdh & "," & x & "," & y & "," & o1 & "," & o2 & "," & bj, Calc.AppPath & "参数文件\" & Calc.openFileName & "\平曲线参数.txt", Calc.lstIndex)
            Dim _frmJdPqx As New frmJdPqx
            _frmJdPqx.Show()
            Me.Dispose()
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Else
            ' This is reached when any of the five values is non-numeric or contains a comma.
            MsgBox("数据应为数字！", , "提示")
        End If

    End Sub

    Private Sub butJdEditCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdEditCancel.Click
        Dim _frmJdPqx As New frmJdPqx
        _frmJdPqx.Show()
        Me.Dispose()
    End Sub

    Private Sub frmJdEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The stored line needs at least six comma-separated fields, or fields(5) throws;
        ' "A,1,2,3,4,5" gives fields(0)="A" through fields(5)="5".
        Dim str As String = Calc.getTxt(Calc.AppPath & "参数文件\" & Calc.openFileName & "\平曲线参数.txt", Calc.lstIndex)
        Dim fields() As String
        fields = Split(str, ",")
        txtJdEditJdh.Text = fields(0)
        txtJdEditX.Text = fields(1)
        txtJdEditY.Text = fields(2)
        txtJdEditHqO.Text = fields(3)
        txtJdEditHqT.Text = fields(4)
        txtJdEditBj.Text = fields(5)
    End Sub

End Class
