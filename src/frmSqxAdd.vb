''' <summary>
''' Collects three trimmed values (mileage, elevation, radius, per the field comment), checks that
''' none is empty, that all are numeric and that none contains a comma, and then saves them as one
''' comma-joined line in 竖曲线参数.txt under the open parameter folder. A negative Calc.lstIndex appends
''' the line; any other index hands it to Calc.insertTxt at that position. After saving, the form
''' disposes itself and opens a fresh frmSqxAdd, frmSqxZdAdd or frmSqx, depending on the user's
''' answers and the file's last record.
''' </summary>
Public Class frmSqxAdd
    '取消，返回竖曲线管理界面
    Private Sub butSqxAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSqxAddCancel.Click
        Dim frm As New frmSqx
        frm.Show()
        Me.Dispose()
    End Sub

    '保存
    Private Sub butSqxAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSqxAddOk.Click
        Dim lc, gc, bj As String '里程、高程、半径

        lc = Me.txtSqxLcAdd.Text.Trim
        gc = Me.txtSqxGcAdd.Text.Trim
        bj = Me.txtSqxBjAdd.Text.Trim

        If lc = "" Then
            MsgBox("变坡点里程不能为空！", , "提示")
            Exit Sub
        End If
        If gc = "" Then
            MsgBox("变坡点高程不能为空！", , "提示")
            Exit Sub
        End If
        If bj = "" Then
            MsgBox("竖曲线半径不能为空！", , "提示")
            Exit Sub
        End If
        ' The comma check matters because the record is comma-separated: a value such as 1,000 can
        ' pass IsNumeric but would become two fields when the line is split.
        If IsNumeric(lc) And IsNumeric(gc) And IsNumeric(bj) And InStr(lc & gc & bj, ",") = 0 Then '保存
            Cursor.Current = Cursors.WaitCursor
            If Calc.lstIndex < 0 Then
                ' The True argument opens the file for appending. NewLine is set to CRLF so that
                ' every record ends the way the Split on vbCrLf below expects.
                Dim wFile As System.IO.StreamWriter = New System.IO.StreamWriter(Calc.AppPath & "参数文件\" & Calc.openFileName & "\竖曲线参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf} '分段信息写入文件
                Try
                    wFile.WriteLine(lc & "," & gc & "," & bj)
                Catch ex As Exception
                    Throw
                Finally
                    wFile.Close()
                End Try
                ' Style 4 shows Yes/No buttons, and a return value of 6 means Yes.
                If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", 4, "提示") = 6 Then
                    Dim frm As New frmSqxAdd
                    frm.Show()
                    Me.Dispose()
                Else
                    Dim rFile As New System.IO.FileStream(Calc.AppPath & "参数文件\" & Calc.openFileName & "\竖曲线参数.txt", System.IO.FileMode.Open)
                    Dim sr As System.IO.StreamReader = New System.IO.StreamReader(rFile, System.Text.Encoding.Default)
                    Dim buffer As String = sr.ReadToEnd().ToString
                    sr.Close()
                    rFile.Close()
                    Dim strText() As String
                    strText = Split(buffer, vbCrLf)
                    Dim s3() As String
                    ' The file ends in CRLF, so the last Split element is empty and UBound-1 holds
                    ' the final record. A final record with three fields triggers the prompt to
                    ' add an end point; a shorter one skips it.
                    s3 = Split(strText(UBound(strText) - 1), ",")
                    If s3.Length > 2 Then
                        If MsgBox("还未添加终点，是否现在添加？", 4, "提示") = 6 Then
                            Dim frm As New frmSqxZdAdd
                            frm.Show()
                            Me.Dispose()
                        Else
                            Dim frm As New frmSqx
                            frm.Show()
                            Me.Dispose()
                        End If
                    Else
                        Dim frm As New frmSqx
                        frm.Show()
                        Me.Dispose()
                    End If

                End If


            Else '插入
                ' The insert branch returns straight to frmSqx and offers no prompt to continue.
                Calc.insertTxt(Calc.AppPath & "参数文件\" & Calc.openFileName & "\竖曲线参数.txt", Calc.lstIndex, lc & "," & gc & "," & bj)
                Dim frm As New frmSqx
                frm.Show()
                Me.Dispose()
            End If
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub
End Class
