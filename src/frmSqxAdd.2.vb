''' <summary>
''' Two forms for editing and appending comma-separated lines in a parameter text file under
''' AppPath, in a folder chosen by openFileName. frmSqxEdit reads the line at lstIndex through
''' getTxt and splits it into three text boxes. It then writes the edited values back to that same
''' index with ReplaceTxt. frmSqxQdAdd appends a two-value line to the end of the file. On cancel or
''' after saving, each form opens a new frmSqx and disposes itself.
''' </summary>
Public Class frmSqxEdit

    Private Sub butSqxEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSqxEditCancel.Click
        Dim f As New frmSqx()
        f.Show()
        Me.Dispose()
    End Sub

    Private Sub butSqxEditOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSqxEditOk.Click
        Dim qdlc As String = Me.txtSqxLcEdit.Text.Trim
        Dim qdgc As String = Me.txtSqxGcEdit.Text.Trim
        Dim qdzj As String = Me.txtSqxBjEdit.Text.Trim
        If qdlc = "" Then
            MsgBox("变坡点里程不能为空！", , "提示")
            Exit Sub
        End If
        If qdgc = "" Then
            MsgBox("变坡点高程不能为空！", , "提示")
            Exit Sub
        End If
        If qdzj = "" Then
            MsgBox("竖曲线半径不能为空！", , "提示")
            Exit Sub
        End If
        ' Commas are rejected because the stored line uses them as field separators. A value such
        ' as "1,000" can pass IsNumeric, but it would split into extra fields when the line is
        ' read back.
        If IsNumeric(qdlc) And IsNumeric(qdgc) And IsNumeric(qdzj) And InStr(qdlc & qdgc & qdzj, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            Dim newValue As String = qdlc & "," & qdgc & "," & qdzj
            ' lstIndex picks the line to overwrite. It is the same index the Load handler used, so
            ' the edit replaces the line that was shown.
            ReplaceTxt(newValue, AppPath & "参数文件\" & openFileName & "\竖曲线参数.txt", lstIndex)
            Dim f As New frmSqx()
            f.Show()
            Me.Dispose()
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", , "提示")
        End If

    End Sub

    Private Sub frmSqxEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oldValue As String = getTxt(AppPath & "参数文件\" & openFileName & "\竖曲线参数.txt", lstIndex)
        Dim strar() As String
        ' The line must hold at least three comma-separated fields; a shorter line makes strar(1)
        ' or strar(2) throw an index error.
        strar = Split(oldValue, ",")
        Me.txtSqxLcEdit.Text = strar(0)
        Me.txtSqxGcEdit.Text = strar(1)
        Me.txtSqxBjEdit.Text = strar(2)
    End Sub
End Class
'=====================================================================
Public Class frmSqxQdAdd

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Dim f As New frmSqx()
        f.Show()
        Me.Dispose()
    End Sub

    Private Sub butOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOk.Click
        Dim qdlc As String = Me.txtQdlc.Text.Trim
        Dim qdgc As String = Me.txtQdgc.Text.Trim

        If qdlc = "" Then
            MsgBox("起点里程不能为空！", , "提示")
            Exit Sub
        End If
        If qdgc = "" Then
            MsgBox("起点高程不能为空！", , "提示")
            Exit Sub
        End If
        If IsNumeric(qdlc) And IsNumeric(qdgc) And InStr(qdlc & qdgc, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            ' Append mode (True) adds the new line after the existing content, and the line ending
            ' is set to CRLF.
            Dim fs As New IO.StreamWriter(AppPath & "参数文件\" & openFileName & "\竖曲线参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                fs.WriteLine(qdlc & "," & qdgc)
            Catch
                Throw
            Finally
                fs.Close()
            End Try
            Cursor.Current = Cursors.Default
            If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
                ' lstIndex is reset to -1 before frmSqxAdd opens, so the shared index no longer
                ' points at a line selected earlier.
                lstIndex = -1
                Dim f As New frmSqxAdd()
                f.Show()
                Me.Dispose()
            Else
                Dim f As New frmSqx()
                f.Show()
                Me.Dispose()
            End If

        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub
End Class
