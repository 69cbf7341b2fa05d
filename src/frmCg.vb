''' <summary>
''' Lists the superelevation rows of the open project's 超高参数.txt, one list row per file line. Add,
''' insert, edit and delete go through the shared lstIndex: add sets it to -1, while insert and edit
''' set it to the selected row. The form then opens the next form and disposes itself. Delete calls
''' delTxt on the same row and reloads the list. Return runs getData so the calculation reads the
''' edited file.
''' </summary>
Public Class frmCg

    Private Sub frmCg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Dim arr() As String
        ' FileMode.Open requires the file to exist already, and the path is rebuilt from AppPath
        ' and openFileName on every load.
        Dim fs As New System.IO.FileStream(AppPath & "参数文件\" & openFileName & "\超高参数.txt", IO.FileMode.Open)
        lstCg.Items.Clear()
        '先读取所有信息
        Dim sr As New IO.StreamReader(fs, System.Text.Encoding.Default)
        Dim strtemp As String = sr.ReadToEnd.ToString
        sr.Close()
        fs.Close()
        Dim i As Integer
        arr = Strings.Split(strtemp, vbCrLf)

        If Not strtemp = "" Then
            ' The last Split element is the empty tail after the final vbCrLf and is skipped.
            For i = 0 To UBound(arr) - 1
                lstCg.Items.Add(arr(i))
            Next i
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' -1 means no selected segment, so frmCgAdd appends.
        lstIndex = -1
        Dim frmCgAdd As New frmCgAdd
        frmCgAdd.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim str As String
        ' ListBox.Text is empty when no row is selected, so the test below refuses an edit without
        ' a selection.
        str = lstCg.Text
        lstIndex = lstCg.SelectedIndex
        If Not str = "" Then
            Dim frmCgEdit As New frmCgEdit
            frmCgEdit.Show()
            Me.Dispose()
        Else
            MsgBox("请先选择一段！", MsgBoxStyle.OkOnly, "注意")
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If lstCg.SelectedIndex < 0 Then
            MsgBox("请选择一段参数！", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If
        lstIndex = lstCg.SelectedIndex
        If MsgBox("确认删除当前参数吗？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
            ' Row i of the list is line i of the file because the load adds lines in file order,
            ' so the list index addresses the file line directly.
            delTxt(AppPath & "参数文件\" & openFileName & "\超高参数.txt", lstIndex)
            ' Reload so the list rows match the file lines again.
            frmCg_Load(sender, e)
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        If lstCg.SelectedIndex < 0 Then
            MsgBox("请选择一段参数!", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If
        ' frmCgAdd inserts the new segment before this row.
        lstIndex = lstCg.SelectedIndex
        Dim frmCgAdd1 As New frmCgAdd
        frmCgAdd1.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Cursor.Current = Cursors.WaitCursor
        getData()
        Cursor.Current = Cursors.Default
        Me.Dispose()
    End Sub
End Class
