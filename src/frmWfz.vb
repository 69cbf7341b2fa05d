' Lists the lines of a per-project parameter text file and opens add, edit or delete actions on
' them. The add, edit and delete handlers store a row number in the shared lstIndex (-1 for add)
' before acting. Add and edit then open another form and dispose this one. Delete rewrites the
' file through delTxt and reloads the list.
Imports System.Threading.Timer
Imports System.IO
Imports System.Text.Encoding
Public Class frmWfz

    Private Sub frmWfz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        system.windows.forms.cursor.current = Cursors.WaitCursor
        Dim td1() As String
        Dim s As New System.IO.FileStream(AppPath & "参数文件\" & openFileName & "\左幅挖方参数.txt", IO.FileMode.Open)
        lstWfz.Items.Clear()
        Dim i As Integer
        Dim str As New StreamReader(s, System.Text.Encoding.Default)
        Dim tempstr As String = str.ReadToEnd.ToString
        str.Close()
        s.Close()
        ' Splitting on CRLF leaves a trailing piece that the loop skips. For example, "a\r\nb\r\n"
        ' splits into "a", "b" and ""; UBound is 2, so only "a" and "b" are added.
        td1 = Split(tempstr, ControlChars.NewLine, -1, 0)
        If tempstr <> "" Then
            For i = 0 To UBound(td1) - 1
                lstWfz.Items.Add(td1(i))
            Next
        End If
        system.windows.forms.cursor.current = cursors.Default
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        lstIndex = -1
        Dim f As New frmWfzAdd
        f.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        system.windows.forms.cursor.current = Cursors.WaitCursor
        getData()
        system.windows.forms.cursor.current = cursors.Default
        Me.Dispose()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        If lstWfz.SelectedIndex < 0 Then
            MsgBox("请选择一段参数!", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If
        lstIndex = lstWfz.SelectedIndex
        Dim f As New frmWfzAdd
        f.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        If lstWfz.SelectedIndex < 0 Then
            MsgBox("请选择一段参数！", MsgBoxStyle.OkOnly, "注意")
            Exit Sub
        End If
        lstIndex = lstWfz.SelectedIndex
        ' OkOnly is zero, so this box shows only Yes and No.
        If MsgBox("确认删除当前参数吗？", MsgBoxStyle.OkOnly + vbYesNo, "提示") = MsgBoxResult.Yes Then
            delTxt(AppPath & "参数文件\" & openFileName & "\左幅挖方参数.txt", lstIndex)
            ' Rereads the file so list rows line up with file lines again after delTxt.
            frmWfz_Load(sender, e)
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Text is empty when no row is selected, so this also blocks an empty line.
        Dim wzGcZn As String = lstWfz.Text
        lstIndex = lstWfz.SelectedIndex
        If wzGcZn <> "" Then
            Dim f As New frmWfzEdit
            f.Show()
            Me.Dispose()
        Else
            MsgBox("请先选择一段！", MsgBoxStyle.OkOnly, "注意")
        End If

    End Sub
End Class
