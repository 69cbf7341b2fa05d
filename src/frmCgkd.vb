' Lists each line of a parameter text file under AppPath and openFileName, then lets the menus
' add, edit or delete a line, or call getData and close. The shared lstIndex carries the chosen
' list position to the add and edit forms, and to delTxt. List positions match file line positions
' because the list is rebuilt from the file.
Imports System.IO
Imports System.Text

Public Class frmCgkd

    Private Sub frmCgkd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Dim arr() As String
        Dim fs As New System.IO.FileStream(AppPath & "参数文件\" & openFileName & "\超高宽度参数.txt", FileMode.Open)
        lstCgkd.Items.Clear()
        '先读取所有信息
        Dim sr As New StreamReader(fs, Encoding.Default)
        Dim strtemp As String = sr.ReadToEnd.ToString
        sr.Close()
        fs.Close()
        Dim i As Integer
        ' With a trailing CrLf, "a" CrLf "b" CrLf splits to three pieces; UBound is 2, so the loop
        ' adds only the pieces "a" and "b".
        arr = Strings.Split(strtemp, vbCrLf)

        ' An empty file adds nothing.
        If Not strtemp = "" Then
            For i = 0 To UBound(arr) - 1
                lstCgkd.Items.Add(arr(i))
            Next i
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Minus one means no line was chosen.
        lstIndex = -1
        Dim frmCgkdAdd As New frmCgkdAdd
        frmCgkdAdd.Show()
        ' Closes this list once the next form is open.
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim str As String
        ' The text stays empty while no line is selected.
        str = lstCgkd.Text
        lstIndex = lstCgkd.SelectedIndex
        If Not str = "" Then
            Dim frmCgkdEdit As New frmCgkdEdit
            frmCgkdEdit.Show()
            Me.Dispose()
        Else
            MsgBox("请先选择一段！", MsgBoxStyle.OkOnly, "注意")
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If lstCgkd.SelectedIndex < 0 Then
            MsgBox("请选择一段参数！", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If
        lstIndex = lstCgkd.SelectedIndex
        Dim k As Integer = MsgBox("确认删除当前参数吗？", MsgBoxStyle.YesNo, "提示")
        Select Case k
            Case MsgBoxResult.Yes
                delTxt(AppPath & "参数文件\" & openFileName & "\超高宽度参数.txt", lstIndex)
                ' Reloads so the list and its indices follow the changed file.
                frmCgkd_Load(sender, e)
            Case MsgBoxResult.No
        End Select
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        If lstCgkd.SelectedIndex < 0 Then
            MsgBox("请选择一段参数!", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If
        lstIndex = lstCgkd.SelectedIndex
        Dim frmCgkdAdd1 As New frmCgkdAdd
        frmCgkdAdd1.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Cursor.Current = Cursors.WaitCursor
        getData()
        Cursor.Current = Cursors.Default
        Me.Dispose()
    End Sub
End Class
