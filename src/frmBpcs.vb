Imports System.Text
Imports System.IO
Imports System.Math

Public Class frmBpcs

    '确定按钮事件
    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        '判断输入合法性再写入文件
        If txtTfbpJs.Text.Trim = "" Then
            MsgBox("填方台阶级数不能为空！", MsgBoxStyle.OKOnly, "注意")
            Exit Sub
        End If

        If Not IsNumeric(txtTfbpJs.Text.Trim) Then
            MsgBox("填方台阶级数必须为数字！", MsgBoxStyle.OKOnly, "注意")
            Exit Sub
        End If

        ' Comparing the trimmed text with a number converts it to Double, so "5.5" fails the range
        ' check while "4.6" passes and is rounded at the next assignment.
        If txtTfbpJs.Text.Trim < 0 Or txtTfbpJs.Text.Trim > 5 Then
            MsgBox("填方台阶级数不能大于5且不能小于0！", MsgBoxStyle.OKOnly, "注意")
            Exit Sub
        End If

        ' Assigning the text to an Integer rounds half to even, so "2.5" stores 2, "3.5" stores 4
        ' and "4.6" stores 5.
        Dim tfbpJs As Integer = txtTfbpJs.Text.Trim

        If txtWfbjJs.Text.Trim = "" Then
            MsgBox("挖方台阶级数不能为空！", MsgBoxStyle.OKOnly, "注意")
            Exit Sub
        End If

        If Not IsNumeric(txtWfbjJs.Text.Trim) Then
            MsgBox("挖方台阶级数必须为数字！", MsgBoxStyle.OKOnly, "注意")
            Exit Sub
        End If

        If txtWfbjJs.Text.Trim < 0 Or txtWfbjJs.Text.Trim > 10 Then
            MsgBox("挖方台阶级数不能大于10且不能小于0！", MsgBoxStyle.OKOnly, "注意")
            Exit Sub
        End If

        Dim wfbjJs As Integer = txtWfbjJs.Text.Trim

        Dim xzgd As Double

        ' A blank limit height is accepted and saved as 0 rather than rejected.
        If txtXzgd.Text.Trim = "" Then
            xzgd = 0
        Else
            If Not IsNumeric(txtXzgd.Text.Trim) Then
                MsgBox("挖方边坡限制高度必须为数字！", MsgBoxStyle.OKOnly, "注意")
                Exit Sub
            End If
            xzgd = txtXzgd.Text.Trim
        End If

        If IsNumeric(tfbpJs) = True And IsNumeric(wfbjJs) = True And IsNumeric(xzgd) = True Then


            ' The line indexes 2, 3 and 4 are the same rows that frmBpcs_Load reads back into the
            ' three text boxes.
            Calc.ReplaceTxt(tfbpJs, Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt", 2)

            Calc.ReplaceTxt(wfbjJs, Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt", 3)

            Calc.ReplaceTxt(xzgd, Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt", 4)

        End If

        ' This is only reached when every check has passed, because each failed check exits early
        ' and leaves the form open for correction.
        Me.Dispose()

    End Sub

    Private Sub frmBpcs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If File.Exists(Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt") = True Then
                Dim fs As New FileStream(Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt", FileMode.Open)
                Dim sr As New StreamReader(fs, Encoding.Default)
                Dim str As String()
                str = Split(sr.ReadToEnd().ToString, vbCrLf)

                sr.Close()
                fs.Close()

                '如果是新建工程，参数文件为空，必须初始化，防止读取错误
                If UBound(str) <= 4 Then
                    Dim sw As New StreamWriter(Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt", True, Encoding.Default) With {.NewLine = vbCrLf}
                    Try
                        sw.WriteLine("未设置")
                    Finally
                        sw.Close()
                    End Try
                End If
            End If
        Catch ex As Exception
            MsgBox("读取其他参数错误！", MsgBoxStyle.OKOnly, "错误")
        End Try

        ' FileMode.Open needs the file to exist, and this read is outside the Try above, so a
        ' missing file (its project deleted while 编辑项目 is open) closes the form instead, once
        ' it has been shown.
        If Not File.Exists(Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt") Then
            MsgBox("读取其他参数错误！", MsgBoxStyle.OKOnly, "错误")
            ' BeginInvoke queues Dispose on the message loop, so it runs after this Load handler
            ' has returned.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
            Exit Sub
        End If
        Dim fs2 As New FileStream(Calc.AppPath & "参数文件\" & Calc.openFileName & "\其他参数.txt", FileMode.Open)
        Dim sr2 As New StreamReader(fs2, Encoding.Default)

        Dim str2 As String
        str2 = sr2.ReadToEnd().ToString
        sr2.Close()
        fs2.Close()

        Dim strRows() As String
        ' A trailing CRLF produces one extra empty element at the end of the array.
        strRows = Split(str2, vbCrLf)              '变成了一维数组，0代表下标

        '填方边坡级数
        If strRows(2) <> "未设置" Then
            txtTfbpJs.Text = strRows(2)
        End If

        '挖方边坡级数
        If strRows(3) <> "未设置" Then
            txtWfbjJs.Text = strRows(3)
        End If

        '挖方边坡限制高度
        If strRows(4) <> "未设置" Then
            txtXzgd.Text = strRows(4)
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without touching the parameter file, so nothing typed is saved.
    ''' </summary>
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Dispose()
    End Sub
End Class
