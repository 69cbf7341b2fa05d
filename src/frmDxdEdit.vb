Public Class frmDxdEdit

    ''' <summary>
    ''' Closes without writing and reopens the list, so the parameter file stays unchanged.
    ''' </summary>
    Private Sub butDxdEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDxdEditCancel.Click
        Dim openfrm As frmDxd = New frmDxd
        openfrm.Show()
        Me.Dispose()
    End Sub

    Private Sub butDxdEditOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDxdEditOK.Click
        '获取点号字符串
        Dim dName As String = Me.txtDxdEditName.Text.Trim
        '获取X字符串
        Dim dX As String = Me.txtDxdEditX.Text.Trim
        '获取Y字符串
        Dim dY As String = Me.txtDxdEditY.Text.Trim

        '判断点号是否为空
        If dName = "" Then
            MsgBox("点号不能为空！", MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End If

        '判断点坐标是否为空
        If dX = "" Or dY = "" Then
            MsgBox("坐标不能为空！", MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End If
        '判断点号和坐标中是否含有逗号
        If InStr(dName & dX & dY, ",") > 0 Then
            MsgBox("点号和坐标不能包含逗号！", MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End If
        '判断是数字并且字符串不为空
        If IsNumeric(dX) And IsNumeric(dY) Then
            '鼠标指针状态开始
            Cursor.Current = Cursors.WaitCursor
            ' Record format is "point,X,Y," with a trailing comma, e.g. "P3,3012.45,512.80,"; Load
            ' reads fields 0 to 2 back.
            Dim str As String = dName + "," + dX + "," + dY + ","
            ' A negative Calc.lstIndex appends a new point; otherwise it picks the line replaced,
            ' the same line Load read.
            If Calc.lstIndex < 0 Then
                Dim sw As New IO.StreamWriter(Calc.AppPath + "参数文件\" + Calc.openFileName + "\导线点参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
                Try
                    sw.WriteLine(str)
                Finally
                    sw.Close()
                End Try
            Else
                Calc.ReplaceTxt(str, Calc.AppPath + "参数文件\" + Calc.openFileName + "\导线点参数.txt", Calc.lstIndex)
            End If
            Dim openfrm As frmDxd = New frmDxd
            openfrm.Show()
            Me.Dispose()
            '鼠标指针状态结束
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End If
    End Sub

    Private Sub frmDxdEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new point (Calc.lstIndex < 0) starts with empty boxes.
        If Calc.lstIndex < 0 Then Exit Sub
        '获取点号
        Dim str As String = Calc.getTxt(Calc.AppPath + "参数文件\" + Calc.openFileName + "\导线点参数.txt", Calc.lstIndex)
        '分开点号中的每个元素
        Dim strArry() As String = Split(str, ",")
        ' The line needs at least three comma-separated fields or this indexing fails.
        Me.txtDxdEditName.Text = strArry(0)
        Me.txtDxdEditX.Text = strArry(1)
        Me.txtDxdEditY.Text = strArry(2)

    End Sub
End Class
