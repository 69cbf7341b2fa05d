Partial Public Class frmTfzAdd
    Inherits System.Windows.Forms.Form


    Private Sub butTfzAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTfzAddCancel.Click
        Dim frmTfz As New frmTfz
        frmTfz.Show()
        ' Show the list first, then dispose this form, discarding unsaved entries.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The boxes of one line in file order: the start section's 3 × tftj boxes, then the end
    ''' section's. As in the Load's layout, a tftj outside 2 to 5 shows three of each.
    ''' </summary>
    Protected Function tfzBoxes() As TextBox()
        Dim q() As TextBox = {txtTfzAddQd, txtTfzAddQko, txtTfzAddQpo, txtTfzAddQgo, txtTfzAddQkt, txtTfzAddqpt, txtTfzAddQgt, txtTfzAddQks, txtTfzAddQps, txtTfzAddQgs, txtTfzAddQkf, txtTfzAddQpf, txtTfzAddQgf, txtTfzAddQkv, txtTfzAddQpv}
        Dim z() As TextBox = {txtTfzAddZd, txtTfzAddZko, txtTfzAddZpo, txtTfzAddZgo, txtTfzAddZkt, txtTfzAddZpt, txtTfzAddZgt, txtTfzAddZks, txtTfzAddZps, txtTfzAddZgs, txtTfzAddZkf, txtTfzAddZpf, txtTfzAddZgf, txtTfzAddZkv, txtTfzAddZpv}
        Dim n As Integer = 3
        If tftj >= 2 And tftj <= 5 Then n = 3 * tftj
        Dim boxes(2 * n - 1) As TextBox
        System.Array.Copy(q, 0, boxes, 0, n)
        System.Array.Copy(z, 0, boxes, n, n)
        Return boxes
    End Function

    '确定
    Private Sub butTfzAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTfzAddOk.Click
        Dim strLine As String = ""
        For Each box As TextBox In tfzBoxes()
            If box.Text.Trim = "" Then
                MsgBox("参数不能为空！", , "注意")
                Exit Sub
            ElseIf Not IsNumeric(box.Text.Trim) Then
                MsgBox("参数应为数字！", , "提示")
                Exit Sub
            End If
            strLine = strLine & "," & box.Text.Trim
        Next
        Cursor.Current = Cursors.WaitCursor
        saveTfz(strLine.Substring(1))
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' lstIndex &lt; 0 appends the line and offers another, else it is inserted before row
    ''' lstIndex; then back to the list. frmTfzEdit replaces the row instead.
    ''' </summary>
    Protected Overridable Sub saveTfz(ByVal strLine As String)
        If lstIndex < 0 Then
            Dim sw As New IO.StreamWriter(AppPath & "参数文件\" & openFileName & "\左幅填方参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                sw.WriteLine(strLine)
            Finally
                sw.Close()
            End Try
            Cursor.Current = Cursors.Default
            If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", 4, "提示") = 6 Then
                ' Reloading prefills the next start section from the line just saved.
                frmTfzAdd_Load(Me, EventArgs.Empty)
                Exit Sub
            End If
        Else
            insertTxt(AppPath & "参数文件\" & openFileName & "\左幅填方参数.txt", lstIndex, strLine)
        End If
        Dim frm As New frmTfz
        frm.Show()
        Me.Dispose()
    End Sub
End Class
