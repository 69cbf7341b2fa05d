' Shows the lines of the current project's 断链参数.txt file and dispatches add, edit and delete
' actions on them. The shared lstIndex carries the chosen line to frmDlAdd or frmDlEdit, and this
' form disposes itself after opening either one. Delete removes the line by index with delTxt and
' then reloads the list. MenuItem5 runs getData before closing.
Imports System.IO
Imports System.Text


Public Class frmDl


    Private Sub frmDl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' No existence check or Try here, so a missing file raises from Load.
        Dim yhFilestream As New System.IO.FileStream(AppPath & "参数文件\" & OpenFileName & "\断链参数.txt", System.IO.FileMode.Open) '定义并实例化文件流，打开指定文件
        Dim aryDl() As String
        Dim yhstrall As String
        Dim i As Integer
        Me.lstDl.Items.Clear()

        Dim yhstream As New System.IO.StreamReader(yhFilestream, System.Text.Encoding.Default) '定义读取流，以系统默认编码读取文件
        yhstrall = yhstream.ReadToEnd.ToString  '将文件全部内容读取到字符串yhstrall中
        yhstream.Close()     '关闭读取流
        yhFilestream.Close()   '关闭流
        aryDl = Split(yhstrall, vbCrLf)

        If yhstrall <> "" Then
            ' Stops one short of UBound because the file ends with CRLF, for example
            ' "L1\r\nL2\r\n" splits to three entries and only indices 0 and 1 are listed.
            For i = 0 To UBound(aryDl) - 1
                Me.lstDl.Items.Add(aryDl(i))
            Next
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        ' -1 is passed to frmDlAdd, unlike MenuItem4, which passes the selected index to the same
        ' form.
        lstIndex = -1
        Dim fdl As New frmDlAdd
        fdl.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Cursor.Current = Cursors.WaitCursor
        getData()
        Cursor.Current = Cursors.Default
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim str As String
        str = lstDl.Text
        ' lstIndex is set before the empty check, so it changes even when no edit form opens.
        lstIndex = lstDl.SelectedIndex
        If str <> "" Then
            Dim fEdit As New frmDlEdit
            fEdit.Show()
            Me.Dispose()
        Else
            MsgBox("请先选择一段！", , "注意")
            Exit Sub
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If Me.lstDl.SelectedIndex < 0 Then
            MsgBox("请选择一段参数！", , "注意")
            Exit Sub
        End If
        lstIndex = lstDl.SelectedIndex
        Dim yesno As Integer
        yesno = MsgBox("确认删除当前参数吗？", 4, "提示")
        If yesno = 6 Then
            delTxt((AppPath & "参数文件\" & OpenFileName & "\断链参数.txt"), lstIndex)
            ' Reloading keeps list indices aligned with file lines for the next delete.
            frmDl_Load(sender, e)
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

        If Me.lstDl.SelectedIndex < 0 Then
            MsgBox("请选择一段参数!", , "注意")
            Exit Sub
        End If
        lstIndex = lstDl.SelectedIndex
        Dim fdl As New frmDlAdd
        fdl.Show()
        Me.Dispose()
    End Sub
End Class
