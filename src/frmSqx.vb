''' <summary>
''' Shows the rows of the current project's vertical-curve parameter file in a list and sends the
''' user to the forms that add, edit, insert or delete points. Load reads the file again each time
''' it runs and enables or disables the menu items to match what the file holds. Handlers that move
''' to another form set the shared lstIndex first when that form needs a row position, then show the
''' new form and dispose this one.
''' </summary>
Public Class frmSqx
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        '添加起点
        Dim objFile As New System.IO.FileStream(AppPath & "参数文件" & "\" & openFileName & "\竖曲线参数.txt", IO.FileMode.Open)
        Dim reader As New System.IO.StreamReader(objFile, System.Text.Encoding.Default)
        Dim cou As String = reader.ReadToEnd().ToString()
        reader.Close()
        objFile.Close()
        ' The start point can only be added while the file is completely empty, so the first row
        ' written is the start point.
        If cou = "" Then
            Dim newfrm As New frmSqxQdAdd
            newfrm.Show()
            Me.Dispose()
        Else
            MsgBox("起点已经添加！", , "注意")
        End If
    End Sub

    Private Sub frmSqx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' FileMode.Open throws if the parameter file does not exist yet; Load expects it to be
        ' there, even if empty.
        Dim objFile As New System.IO.FileStream(AppPath & "参数文件" & "\" & openFileName & "\竖曲线参数.txt", IO.FileMode.Open)
        lstSqx.Items.Clear()
        Dim reader As New System.IO.StreamReader(objFile, System.Text.Encoding.Default)
        Dim cou As String = reader.ReadToEnd().ToString()
        reader.Close()
        objFile.Close()

        Dim l() As String
        ' A file ending in CRLF splits into one extra empty element, e.g. "a,b,c" CRLF "d,e" CRLF
        ' gives three elements, so the loop stops at UBound-1 and adds only the two real rows.
        l = Split(cou, vbCrLf)
        Dim i As Integer
        If cou <> "" Then
            For i = 0 To UBound(l) - 1
                lstSqx.Items.Add(l(i))
            Next
            '如果已经添加起点，则使起点按钮不可用
            MenuItem6.Enabled = False
            Dim k() As String
            ' l.Length-2 is the last real row because of that trailing empty element; in the
            ' example it is "d,e", which has two fields, so the end point exists and adding
            ' another end point is turned off.
            k = Split(l(l.Length - 2), ",")
            If k.Length <= 2 Then
                MenuItem7.Enabled = False
            End If
        Else
            ' With an empty file only the start point can be added, so adding grade-change or end
            ' points is turned off.
            MenuItem8.Enabled = False
            MenuItem7.Enabled = False
        End If
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        '返回
        Dim objFile As New System.IO.FileStream(AppPath + "参数文件" & "\" & openFileName & "\竖曲线参数.txt", IO.FileMode.Open)
        Dim reader As New System.IO.StreamReader(objFile, System.Text.Encoding.Default)
        Dim cou As String = reader.ReadToEnd().ToString()
        reader.Close()
        objFile.Close()
        Dim l() As String
        l = Split(cou, vbCrLf)
        If cou <> "" Then
            Dim k() As String
            k = Split(l(l.Length - 2), ",")
            ' More than two fields on the last row means it is a grade-change point, so the end
            ' point is missing and the form stays open.
            If k.Length > 2 Then
                MsgBox("还没有输入终点参数！", , "注意")
                Exit Sub
            Else
                ' getData runs only when an end point exists; an empty file skips straight to
                ' closing.
                Call getData()
            End If
        End If
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        '修改点
        Dim index As String
        index = lstSqx.Text
        ' The edit forms read lstIndex to find which row they are changing.
        lstIndex = lstSqx.SelectedIndex() '记录被选的行 主要用在删除行上 和 插入行 '选择中的行

        If index <> "" Then
            ' Row 0 is the start point and the last row, when it has two fields as in Load, is the
            ' end point; every other row is a grade-change point.
            If lstSqx.SelectedIndex = 0 Then
                Dim newForm As New frmSqxQdEdit
                newForm.Show()
                Me.Dispose()
            ElseIf lstSqx.SelectedIndex = lstSqx.Items.Count - 1 And Split(index, ",").Length <= 2 Then
                Dim newForm As New frmSqxZdEdit
                newForm.Show()
                Me.Dispose()
            Else
                Dim newForm As New frmSqxEdit
                newForm.Show()
                Me.Dispose()
            End If
        Else
            MsgBox("请先选择一个点！", , "注意")
            Exit Sub
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        '删除变坡点
        If lstSqx.SelectedIndex < 0 Then
            MsgBox("请选择一个点！", , "注意")
            Exit Sub
        End If

        If lstSqx.SelectedIndex = 0 Then
            MsgBox("起点不能删除，只能修改！", , "注意")
            Exit Sub
        End If

        If lstSqx.SelectedIndex = lstSqx.Items.Count - 1 And Split(lstSqx.Text, ",").Length <= 2 Then
            MsgBox("终点不能删除，只能修改！", , "注意")
            Exit Sub
        End If
        lstIndex = lstSqx.SelectedIndex '记录被选的行 主要用在删除行上 和 插入行上
        Dim msg As MsgBoxResult = MsgBox("确认删除当前变坡点吗？", MsgBoxStyle.YesNo, "提示")
        If msg = MsgBoxResult.Yes Then
            ' delTxt removes the row at lstIndex from the file, then calling Load again rebuilds
            ' the list and menu states from the updated file.
            delTxt(AppPath + "参数文件" & "\" & openFileName & "\竖曲线参数.txt", lstIndex)
            frmSqx_Load(sender, e)
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        '插入
        If lstSqx.SelectedIndex < 0 Then
            MsgBox("请选择一个点!", , "注意")
            Exit Sub
        End If
        If lstSqx.SelectedIndex = 0 Then
            MsgBox("起点前不能插入变坡点!", , "注意")
            Exit Sub
        End If
        ' frmSqxAdd uses this position to insert before the selected row, which is why row 0 is
        ' refused above.
        lstIndex = lstSqx.SelectedIndex '记录被选的行 主要用在删除行上 和 插入行上
        Dim newForm As New frmSqxAdd
        newForm.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        '添加终点
        Dim addpoint As New frmSqxZdAdd
        addpoint.Show()
        Me.Dispose()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        '添加变坡点
        lstIndex = -1
        Dim frm As New frmSqxAdd
        frm.Show()
        Me.Dispose()
    End Sub
End Class
