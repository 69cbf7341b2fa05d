' Collects one row of six values (a start chainage with its left and right slopes, and an end
' chainage with its left and right slopes), checks it, and writes it as a comma-separated line to
' 超高参数.txt under AppPath\参数文件\openFileName. When lstIndex is below zero, the line is appended and
' the form can stay open for the next row. Otherwise insertTxt places the line at lstIndex and the
' form hands back to a new frmCg. On load, the start fields are pre-filled from the last stored
' row, so each new row starts where the previous one ended.
Imports System.IO
Imports System.Text
Imports System.String
Public Class frmCgAdd

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    '添加
    Private Sub butCgAddOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgAddOk.Click
        Dim strCgAddQd As String = txtCgAddQd.Text.Trim     '变坡起点里程
        Dim strCgAddQdz As String = txtCgAddQdz.Text.Trim   '起点左幅坡度
        Dim strCgAddQdy As String = txtCgAddQdy.Text.Trim   '起点右幅坡度
        Dim strCgAddZd As String = txtCgAddZd.Text.Trim     '变坡终点里程
        Dim strCgAddZdz As String = txtCgAddZdz.Text.Trim   '终点左幅坡度
        Dim strCgAddZdy As String = txtCgAddZdy.Text.Trim   '终点右幅坡度

        Dim dblTemp1 As Double = 0       '变坡起点里程
        Dim dblTemp2 As Double = 0       '变坡终点里程
        ' Chainages are converted only when both parse, so the start-before-end check further down
        ' runs only on numeric input; any other input falls through to the "参数应为数字" message.
        Dim blnNum As Boolean = IsNumeric(strCgAddQd) AndAlso IsNumeric(strCgAddZd)
        If blnNum Then
            dblTemp1 = CDbl(strCgAddQd)
            dblTemp2 = CDbl(strCgAddZd)
        End If

        If strCgAddQd = "" Then
            MsgBox("变坡起点里程不能为空！", 0, "提示")
            Exit Sub
        ElseIf strCgAddQdz = "" Then
            MsgBox("起点左幅坡度不能为空！", 0, "提示")
            Exit Sub
        ElseIf strCgAddQdy = "" Then
            MsgBox("起点右幅坡度不能为空！", 0, "提示")
            Exit Sub
        ElseIf strCgAddZd = "" Then
            MsgBox("变坡终点里程不能为空！", 0, "提示")
            Exit Sub
        ElseIf strCgAddZdz = "" Then
            MsgBox("终点左幅坡度不能为空！", 0, "提示")
            Exit Sub
        ElseIf strCgAddZdy = "" Then
            MsgBox("终点右幅坡度不能为空！", 0, "提示")
            Exit Sub
        ElseIf blnNum AndAlso dblTemp1 >= dblTemp2 Then
            MsgBox("起点里程不能大于或等于终点里程！", 0, "提示")
            Exit Sub
        End If

        '判断是否为数字
        If IsNumeric(strCgAddQd) And IsNumeric(strCgAddQdz) And IsNumeric(strCgAddQdy) And IsNumeric(strCgAddZd) And _
            IsNumeric(strCgAddZdz) And IsNumeric(strCgAddZdy) = True And InStr(strCgAddQd & strCgAddQdz & strCgAddQdy & strCgAddZd & strCgAddZdz & strCgAddZdy, ",") = 0 Then
            ' Reached only when every field parses as a number and none contains a comma, since a
            ' value such as 1,000 would split the stored line into more than six fields.
            Cursor.Current = Cursors.WaitCursor         '等待状态

            'lstIndex<0追加，否则插入
            If lstIndex < 0 Then
                '追加
                Dim sw As New System.IO.StreamWriter(AppPath + "参数文件\" + openFileName + "\超高参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
                ' The writer appends using the system default encoding and CRLF line endings,
                ' which matches how the load step splits lines; Finally closes it even when the
                ' write throws, and the exception is rethrown.
                Try
                    sw.WriteLine(strCgAddQd + "," + strCgAddQdz + "," + strCgAddQdy + "," + strCgAddZd + "," + strCgAddZdz + "," + strCgAddZdy)
                Catch
                    Throw
                Finally
                    sw.Close()
                End Try

                Cursor.Current = Cursors.Default        '默认状态

                ' Style 4 shows Yes and No buttons, and a result of 6 means Yes.
                Dim intTemp As Integer = MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", 4, "提示")
                If intTemp = 6 Then '是,继续
                    ' Reloading rereads the file, including the line just written, so the new
                    ' start fields take that row's end chainage and end slopes.
                    Call frmCgAdd_Load(sender, e)

                Else '否,关闭本窗口并返回
                    Dim frm As New frmCg()
                    frm.Show()
                    Me.Dispose()    '销毁本窗体
                End If
            Else
                ' On the insert path there is no offer to continue: the row goes in at lstIndex
                ' and control returns to frmCg.
                insertTxt(AppPath + "参数文件\" + openFileName + "\超高参数.txt", lstIndex, strCgAddQd + "," + strCgAddQdz + "," + strCgAddQdy + "," + strCgAddZd + "," + strCgAddZdz + "," + strCgAddZdy)

                '重新加载界面
                Dim frm As New frmCg()
                frm.Show()
                '销毁本窗体
                Me.Dispose()
            End If

            Cursor.Current = Cursors.Default   '默认状态
        Else
            MsgBox("参数应为数字！", 0, "提示")
            Exit Sub
        End If
    End Sub

    '取消
    Private Sub butCgAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgAddCancel.Click
        Dim frm As New frmCg()
        frm.Show()
        '销毁本窗体
        Me.Dispose()
    End Sub

    '加载
    Private Sub frmCgAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FileMode.Open requires the file to exist, so a missing file throws here.
        Dim fs As New System.IO.FileStream(AppPath + "参数文件\" + openFileName + "\超高参数.txt", System.IO.FileMode.Open)
        Dim r As New System.IO.StreamReader(fs, System.Text.Encoding.Default)
        Dim strTemp As String = String.Empty        '所有数据
        strTemp = r.ReadToEnd.ToString()
        r.Close()
        fs.Close()

        Dim arrTemp(-1) As String   '所有行数据
        ' Each written line ends in CRLF, so the split leaves an empty last element and the last
        ' data row sits at Length - 2.
        arrTemp = Strings.Split(strTemp, vbCrLf)
        'lstIndex<0追加时，以倒数第二行数据默认填充
        If strTemp <> "" And lstIndex < 0 Then
            '显示倒数第二行数据
            Dim arrTemp1(-1) As String
            ' For example, a last row "100,2,-2,200,3,-3" gives start chainage 200 and start
            ' slopes 3 and -3, leaving the end fields blank for entry.
            arrTemp1 = Strings.Split(arrTemp(arrTemp.Length - 2), ",")
            txtCgAddQd.Text = arrTemp1(3)
            txtCgAddZd.Text = ""
            txtCgAddQdz.Text = arrTemp1(4)
            txtCgAddQdy.Text = arrTemp1(5)
            txtCgAddZdz.Text = ""
            txtCgAddZdy.Text = ""

            txtCgAddZd.Focus()
        End If
    End Sub

End Class
