''' <summary>
''' Edits the start record of 平曲线参数.txt in the open project folder. Load reads record 0 with getTxt,
''' splits it on commas, and shows the mileage, X and Y. OK requires all three values to be filled,
''' numeric and comma-free, then writes them back as one comma-joined record with ReplaceTxt at
''' index 0 and opens a new frmJdPqx. Cancel returns to frmJdPqx without writing.
''' </summary>
Public Class frmJdQdEdit
    '确定
    Private Sub butEditJdQdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEditJdQdOK.Click
        '起点里程
        Dim QdLc As String
        QdLc = txtEditJdQdLc.Text.Trim
        If QdLc = "" Then
            MsgBox("起点里程不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        '起点X坐标

        Dim QdX As String
        QdX = txtEditJdQdX.Text.Trim
        If QdX = "" Then
            MsgBox("X坐标不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        '起点Y坐标

        Dim QdY As String
        QdY = txtEditJdQdY.Text.Trim
        If QdY = "" Then
            MsgBox("Y坐标不能为空！", vbOKOnly, "提示")
            Exit Sub
        End If
        ' Commas are rejected because the values are stored comma-joined; an X of "1,5" would save
        ' four fields and shift Y into the wrong box when Load splits the record.
        If IsNumeric(QdLc) And IsNumeric(QdX) And IsNumeric(QdY) And InStr(QdLc & QdX & QdY, ",") = 0 Then
            '创建鼠标漏斗
            Cursor.Current = Cursors.WaitCursor

            ReplaceTxt(QdLc & "," & QdX & "," & QdY, AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", 0)
            Dim f As New frmJdPqx
            f.Show()
            Me.Dispose()
            '将鼠标漏斗换回默认的指针形状
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", vbOKOnly, "提示")
            Exit Sub
        End If

    End Sub

    Private Sub butEditJdQdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEditJdQdCancel.Click
        Dim f As New frmJdPqx
        f.Show()
        Me.Dispose()
    End Sub

    Private Sub frmJdQdEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strTmp As String
        strTmp = getTxt(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", 0)
        Dim arrTmp() As String

        arrTmp = Split(strTmp, ",")

        ' Record 0 must hold at least three comma-separated fields; with fewer, the array index
        ' fails before the form shows.
        txtEditJdQdLc.Text = arrTmp(0)
        txtEditJdQdX.Text = arrTmp(1)
        txtEditJdQdY.Text = arrTmp(2)
    End Sub
End Class
