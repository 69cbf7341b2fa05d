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

    '确定
    Private Sub butTfyAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTfyAddOk.Click
        Dim strLine As String = txtLine(bpBoxes(Me, "txtTfyAdd", tftj, 5))
        If strLine <> "" Then saveTfy(strLine)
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
