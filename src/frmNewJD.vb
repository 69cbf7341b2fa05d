' Collects an intersection point's number, X and Y coordinates, two transition-curve lengths and a
' curve radius, and saves them as one comma-separated record in the open project's
' horizontal-curve parameter file. A negative lstIndex appends the record and lets the user keep
' adding. Otherwise insertTxt places the record at lstIndex. On leaving, control returns to
' frmJdPqx, or optionally moves to frmJdZdAdd when no end point appears to exist yet.
Imports System.IO

Public Class frmNewJD
    ''' <summary>
    ''' Cancel saves nothing and goes back to a new frmJdPqx.
    ''' </summary>
    Private Sub butJdAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdAddCancel.Click
        Dim jdpqxfrm As New frmJdPqx
        jdpqxfrm.Show()
        Me.Dispose()
    End Sub

    Private Sub butJdAddOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJdAddOK.Click
        Dim jdh, jdX, jdY, hqothl, hqttlcd, bj As String
        jdh = txtJdAddJdh.Text.Trim
        jdX = txtJdAddX.Text.Trim
        jdY = txtJdAddY.Text.Trim
        hqothl = txtJdAddHqO.Text.Trim
        hqttlcd = txtJdAddHqT.Text.Trim
        bj = txtJdAddBj.Text.Trim
        If jdh = "" Then
            MsgBox("交点号不能为空！", vbDefaultButton1, "提示")
        ElseIf jdX = "" Then
            MsgBox("交点X坐标不能为空！", vbDefaultButton1, "提示")
        ElseIf jdY = "" Then
            MsgBox("交点Y坐标不能为空！", vbDefaultButton1, "提示")
        ElseIf hqothl = "" Then
            MsgBox("第一缓和曲线长不能为空！", vbDefaultButton1, "提示")
        ElseIf hqttlcd = "" Then
            MsgBox("第二缓和曲线长不能为空！", vbDefaultButton1, "提示")
        ElseIf bj = "" Then
            MsgBox("曲线半径不能为空！", vbDefaultButton1, "提示")
        Else
            ' The five numeric fields must parse as numbers and contain no comma, since a comma
            ' would split the record into extra fields. The point number is only checked for being
            ' non-empty.
            If IsNumeric(jdX) And IsNumeric(jdY) And IsNumeric(hqothl) And IsNumeric(hqttlcd) And IsNumeric(bj) And InStr(jdX + jdY + hqothl + hqttlcd + bj, ",") = 0 Then
                Cursor.Current = Cursors.WaitCursor
                If lstIndex < 0 Then
                    ' Append mode with the system default encoding and CRLF line endings puts the
                    ' record at the end of the file. The Finally block closes the writer even when
                    ' the write throws, and the exception still propagates.
                    Dim fileStrW As New StreamWriter(AppPath + "参数文件\" + openFileName + "\平曲线参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
                    Try
                        fileStrW.WriteLine(jdh + "," + jdX + "," + jdY + "," + hqothl + "," + hqttlcd + "," + bj)
                    Catch
                        Throw
                    Finally
                        fileStrW.Close()
                    End Try
                    Cursor.Current = Cursors.Default
                    Dim anwser1 As Integer
                    anwser1 = MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", vbYesNo, "提示")
                    If anwser1 = vbYes Then
                        ' Calling the load handler directly clears the inputs for the next entry
                        ' without reopening the form.
                        frmNewJD_Load(sender, e)
                    Else
                        Dim fileStr As New FileStream(AppPath + "参数文件\" + openFileName + "\平曲线参数.txt", FileMode.Open)
                        Dim fileSR As New StreamReader(fileStr, System.Text.Encoding.Default)
                        Dim filestring As String = fileSR.ReadToEnd().ToString()
                        fileSR.Close()
                        fileStr.Close()
                        Dim LineTxt() As String = Split(filestring, vbCrLf)
                        ' Each record ends in CRLF, so splitting leaves an empty last element and
                        ' Length - 2 picks the last record. For example, "a,b,c\r\n" splits to
                        ' {"a,b,c", ""}, and index 0 is that record. A last record with more than
                        ' two fields is taken to mean no end point has been added.
                        Dim strTxt() As String = Split(LineTxt(LineTxt.Length - 2), ",")
                        If strTxt.Length > 2 Then
                            Dim anwser2 As Integer
                            anwser2 = MsgBox("还未添加终点，是否现在添加？", vbYesNo, "提示")
                            If anwser2 = vbYes Then
                                Dim jdzdaddfrm As New frmJdZdAdd
                                jdzdaddfrm.Show()
                                Me.Dispose()
                            Else
                                Dim newjdfrm As New frmJdPqx
                                newjdfrm.Show()
                                Me.Dispose()
                            End If
                        Else
                            Dim newjdfrm As New frmJdPqx
                            newjdfrm.Show()
                            Me.Dispose()
                        End If
                    End If
                Else
                    ' With an index set, the record goes to insertTxt at that position, and the
                    ' form returns to frmJdPqx without asking to continue.
                    insertTxt(AppPath + "参数文件\" + openFileName + "\平曲线参数.txt", lstIndex, jdh + "," + jdX + "," + jdY + "," + hqothl + "," + hqttlcd + "," + bj)
                    Dim newjdfrm As New frmJdPqx
                    newjdfrm.Show()
                    Me.Dispose()
                End If
                Cursor.Current = Cursors.Default
            Else
                MsgBox("参数应为数字！", vbDefaultButton1, "提示")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also used after each appended record to reset the inputs.
    ''' </summary>
    Private Sub frmNewJD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtJdAddJdh.Text = ""
        txtJdAddX.Text = ""
        txtJdAddY.Text = ""
        txtJdAddHqO.Text = ""
        txtJdAddHqT.Text = ""
        txtJdAddBj.Text = ""
        txtJdAddJdh.Focus()
    End Sub
End Class
