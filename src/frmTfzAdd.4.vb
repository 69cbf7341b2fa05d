Partial Public Class frmTfzAdd
    Inherits System.Windows.Forms.Form


    Private Sub butTfzAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTfzAddCancel.Click
        Dim frmTfz As New frmTfz
        frmTfz.Show()
        ' Show the list first, then dispose this form, discarding unsaved entries.
        Me.Dispose()

    End Sub

    '确定
    Private Sub butTfzAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTfzAddOk.Click
        Dim strLine As String = txtLine(bpBoxes(Me, "txtTfzAdd", tftj, 5))
        If strLine <> "" Then saveTfz(strLine)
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
