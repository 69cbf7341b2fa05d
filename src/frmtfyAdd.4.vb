Imports System.Data.OleDb
Imports System.Drawing.Imaging
Partial Public Class frmtfyAdd
    Inherits System.Windows.Forms.Form

    Private Sub buttfyAddCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butTfyAddCancel.Click
        ' Cancel saves nothing; a new list form replaces this one.
        Dim f As New frmtfy
        f.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The boxes of one line in file order: the start section's 3 × tftj boxes, then the end
    ''' section's. As in the Load's layout, a tftj outside 2 to 5 shows three of each.
    ''' </summary>
    Protected Function tfyBoxes() As TextBox()
        Dim q() As TextBox = {txtTfyAddQd, txtTfyAddQko, txtTfyAddQpo, txtTfyAddQgo, txtTfyAddQkt, txtTfyAddqpt, txtTfyAddQgt, txtTfyAddQks, txtTfyAddQps, txtTfyAddQgs, txtTfyAddQkf, txtTfyAddQpf, txtTfyAddQgf, txtTfyAddQkv, txtTfyAddQpv}
        Dim z() As TextBox = {txtTfyAddZd, txtTfyAddZko, txtTfyAddZpo, txtTfyAddZgo, txtTfyAddZkt, txtTfyAddZpt, txtTfyAddZgt, txtTfyAddZks, txtTfyAddZps, txtTfyAddZgs, txtTfyAddZkf, txtTfyAddZpf, txtTfyAddZgf, txtTfyAddZkv, txtTfyAddZpv}
        Dim n As Integer = 3
        If tftj >= 2 And tftj <= 5 Then n = 3 * tftj
        Dim boxes(2 * n - 1) As TextBox
        System.Array.Copy(q, 0, boxes, 0, n)
        System.Array.Copy(z, 0, boxes, n, n)
        Return boxes
    End Function

    '确定
    Private Sub butTfyAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTfyAddOk.Click
        Dim strLine As String = ""
        For Each box As TextBox In tfyBoxes()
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
        saveTfy(strLine.Substring(1))
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' lstIndex &lt; 0 appends the line and offers another, else it is inserted before row
    ''' lstIndex; then back to the list. frmtfyEdit replaces the row instead.
    ''' </summary>
    Protected Overridable Sub saveTfy(ByVal strLine As String)
        If lstIndex < 0 Then
            Dim sw As New IO.StreamWriter(AppPath & "参数文件\" & openFileName & "\右幅填方参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                sw.WriteLine(strLine)
            Finally
                sw.Close()
            End Try
            Cursor.Current = Cursors.Default
            If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", 4, "提示") = 6 Then
                ' Reloading prefills the next start section from the line just saved.
                frmtfyAdd_Load(Me, EventArgs.Empty)
                Exit Sub
            End If
        Else
            insertTxt(AppPath & "参数文件\" & openFileName & "\右幅填方参数.txt", lstIndex, strLine)
        End If
        Dim frm As New frmtfy
        frm.Show()
        Me.Dispose()
    End Sub
End Class
