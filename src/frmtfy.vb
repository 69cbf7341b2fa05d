''' <summary>
''' Lists the lines of the right-side fill parameter file and routes to the add, edit, delete and
''' calculation actions. The shared lstIndex carries the chosen position to the next form: -1 for a
''' plain add, otherwise the selected row. Each handler that opens another form shows it first, then
''' disposes this one.
''' </summary>
Public Class frmtfy

    Private Sub frmtfy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Dim oFile As New System.IO.FileStream(AppPath + "参数文件\" + openFileName + "\右幅填方参数.txt", IO.FileMode.Open)
        lstTfy.Items.Clear()
        Dim readw As New System.IO.StreamReader(oFile, System.Text.Encoding.Default)
        Dim textdata As String = readw.ReadToEnd()
        Dim arr() As String
        Dim i As Integer
        readw.Close()
        oFile.Close()
        ' Every line is expected to end with vbCrLf, so Split leaves an empty last element that
        ' the loop stops before. For example, "A" & vbCrLf & "B" & vbCrLf gives three elements
        ' with UBound 2, and only A and B are added.
        arr = Split(textdata, vbCrLf)
        If textdata <> "" Then
            For i = 0 To UBound(arr) - 1
                lstTfy.Items.Add(arr(i))
            Next
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' -1 marks an append rather than a position, while MenuItem6 opens the same form with the
        ' selected index instead.
        lstIndex = -1
        Dim frm As New frmtfyAdd
        frm.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim chazhao As String
        chazhao = lstTfy.Text
        lstIndex = lstTfy.SelectedIndex
        If chazhao <> "" Then
            Dim frm As New frmtfyEdit
            frm.Show()
            Me.Dispose()
        Else
            MsgBox("请先选择一段！", , "注意")
        End If
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        If lstTfy.SelectedIndex < 0 Then
            MsgBox("请选择一段参数！", , "注意")
        Else
            lstIndex = lstTfy.SelectedIndex
            If MsgBox("确认删除当前参数吗？", vbYesNo, "提示") = MsgBoxResult.Yes Then
                delTxt(AppPath + "参数文件\" + openFileName + "\右幅填方参数.txt", lstIndex)
                ' Calling the load handler directly rereads the file, so the list shows the
                ' removal and its indices stay aligned with the file's lines.
                frmtfy_Load(sender, e)
            End If
        End If
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        If lstTfy.SelectedIndex < 0 Then
            MsgBox("请选择一段参数!", , "注意")
            Exit Sub
        Else
            lstIndex = lstTfy.SelectedIndex
            Dim frm As New frmtfyAdd
            frm.Show()
            Me.Dispose()
        End If
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Cursor.Current = Cursors.WaitCursor
        Calc.getData()
        Cursor.Current = Cursors.Default
        Me.Dispose()
    End Sub

End Class
