''' <summary>
''' Lists the lines of the project's 平曲线参数.txt and sends each menu action to the form that adds,
''' edits or inserts a line, or deletes one here. A file line is the start point (three fields), an
''' intersection (six fields) or the end point (two fields). Load fills the list and sets which add
''' menus are enabled. Edit and insert pass the chosen row to the next form through the shared
''' lstIndex. Each hand-off shows the next form and disposes this one, while delete rewrites the
''' file and reloads in place.
''' </summary>
Public Class frmJdPqx

    ''' <summary>
    ''' The end point is the only line with two fields (X,Y); the start has three and an
    ''' intersection six.
    ''' </summary>
    Private Function isZd(ByVal line As String) As Boolean
        ' "1700,1900" splits into 2 pieces and counts as the end point, while "0,1000,1000" gives
        ' 3 and does not; an empty line also gives 1 piece and counts.
        Return Split(line, ",").Length <= 2
    End Function

    Private Sub frmJdPqx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' FileMode.Open throws if the project has no 平曲线参数.txt yet.
        Dim objFile As New System.IO.FileStream(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", IO.FileMode.Open)
        lstJdpqx.Items.Clear()
        Dim reader As New System.IO.StreamReader(objFile, System.Text.Encoding.Default)
        Dim cou As String = reader.ReadToEnd().ToString()
        reader.Close()
        objFile.Close()

        Dim l() As String
        ' Every line ends with CRLF, so the last piece is empty. The loop stops one short of it,
        ' and l(l.Length - 2) is the last real line: "a\r\nb\r\n" gives {"a","b",""}.
        l = Split(cou, vbCrLf)
        Dim i As Integer
        If cou <> "" Then
            For i = 0 To UBound(l) - 1
                lstJdpqx.Items.Add(l(i))
            Next
            '如果已经添加起点，则使起点按钮不可用
            MenuItem6.Enabled = False
            ' Once the end point is added, neither a second end nor an intersection after it can
            ' be appended.
            If isZd(l(l.Length - 2)) Then
                MenuItem7.Enabled = False
                MenuItem8.Enabled = False
            End If
        Else
            ' With an empty file only the start point can be added.
            MenuItem8.Enabled = False
            MenuItem7.Enabled = False
        End If
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        '添加起点
        Dim newfrm As New frmJdQdAdd
        newfrm.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        '添加交点
        lstIndex = -1
        Dim frm As New frmNewJD
        frm.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        '添加终点
        Dim addpoint As New frmJdZdAdd
        addpoint.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        '修改点
        lstIndex = lstJdpqx.SelectedIndex() '记录被选的行

        ' Text is empty when no row is selected, so nothing is opened and lstIndex keeps the -1
        ' from SelectedIndex.
        If lstJdpqx.Text <> "" Then
            ' Row 0 is the start point, a two-field line the end point, and every other row an
            ' intersection.
            If lstIndex = 0 Then
                Dim newForm As New frmJdQdEdit
                newForm.Show()
            ElseIf isZd(lstJdpqx.Text) Then
                Dim newForm As New frmJdZdEdit
                newForm.Show()
            Else
                Dim newForm As New frmJdEdit
                newForm.Show()
            End If
            Me.Dispose()
        Else
            MsgBox("请先选择一个点！", , "注意")
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        '删除交点
        If lstJdpqx.SelectedIndex < 0 Then
            MsgBox("请选择一个点！", , "注意")
            Exit Sub
        End If
        If lstJdpqx.SelectedIndex = 0 Then
            MsgBox("起点不能删除，只能修改！", , "注意")
            Exit Sub
        End If
        If isZd(lstJdpqx.Text) Then
            MsgBox("终点不能删除，只能修改！", , "注意")
            Exit Sub
        End If
        lstIndex = lstJdpqx.SelectedIndex '记录被选的行
        If MsgBox("确认删除当前交点吗？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
            ' Calling Load again refreshes both the list and the enabled state of the add menus.
            delTxt(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", lstIndex)
            frmJdPqx_Load(sender, e)
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        '插入
        If lstJdpqx.SelectedIndex < 0 Then
            MsgBox("请选择一个点!", , "注意")
            Exit Sub
        End If
        ' Row 0 is the start point, so an intersection can be inserted before any later row, the
        ' end point included.
        If lstJdpqx.SelectedIndex = 0 Then
            MsgBox("起点前不能插入交点!", , "注意")
            Exit Sub
        End If
        ' frmNewJD inserts the new intersection before this row.
        lstIndex = lstJdpqx.SelectedIndex
        Dim frm As New frmNewJD
        frm.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        '返回
        If lstJdpqx.Items.Count > 0 Then
            ' Return needs a finished alignment ending in an end point. An empty list skips both
            ' this check and getData.
            If Not isZd(lstJdpqx.Items(lstJdpqx.Items.Count - 1)) Then
                MsgBox("还没有输入终点参数！", , "注意")
                Exit Sub
            End If
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            getData()
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
        Me.Dispose()
    End Sub
End Class
