''' <summary>
''' Shows the lines of 平曲线参数.txt under the open file name's parameter folder in a list box and acts
''' on the selected row. MenuItem2, MenuItem3 and MenuItem4 store that row in the shared lstIndex,
''' and MenuItem1 stores -1, before frmJmEdit or frmNewJM is opened or delTxt is called. Opening
''' another form disposes this one, while a deletion reloads the list in place.
''' </summary>
Public Class frmJmPqx

    Private Sub frmJmPqx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        Dim ary() As String

        Dim fsJmpqx As New System.IO.FileStream(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", IO.FileMode.Open)
        lstJmpqx.Items.Clear()
        Dim i As Integer

        Dim sr As New System.IO.StreamReader(fsJmpqx, System.Text.Encoding.Default)
        Dim txt As String = sr.ReadToEnd().ToString
        sr.Close()
        fsJmpqx.Close()

        ary = Split(txt, vbCrLf)
        If txt <> "" Then
            ' Stopping at UBound - 1 drops the piece after the last CRLF, so "A\r\nB\r\n" lists A
            ' and B, but a final line with no trailing CRLF is not shown.
            For i = 0 To UBound(ary) - 1
                lstJmpqx.Items.Add(ary(i))
            Next
        End If
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        lstIndex = -1
        Dim frmjy As New frmNewJM
        frmjy.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim tmptext As String = lstJmpqx.Text
        lstIndex = lstJmpqx.SelectedIndex
        ' An empty selected text means nothing is chosen, so a warning is shown and this form
        ' stays open.
        If tmptext <> "" Then
            Dim frmjed As New frmJmEdit
            frmjed.Show()
            Me.Dispose()
        Else
            MsgBox("请先选择一个点！", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "注意")
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If lstJmpqx.SelectedIndex < 0 Then
            MsgBox("请选择一段线元！", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "注意")
        Else
            lstIndex = lstJmpqx.SelectedIndex
            If MsgBox("确认删除当前线元吗？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
                delTxt(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", lstIndex)
                ' Rerunning the load handler re-reads the file, so the list rows line up with the
                ' file's lines again.
                frmJmPqx_Load(sender, e)
            End If
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        If lstJmpqx.SelectedIndex < 0 Then
            MsgBox("请选择一段线元!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "注意")
        Else
            lstIndex = lstJmpqx.SelectedIndex
            Dim frmjy As New frmNewJM
            frmjy.Show()
            Me.Dispose()
        End If
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Cursor.Current = Cursors.WaitCursor
        getData()
        Cursor.Current = Cursors.Default
        Me.Dispose()
    End Sub
End Class
