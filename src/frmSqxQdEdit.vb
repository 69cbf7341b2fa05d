' Edits a start pair of two numbers that is stored as one comma-joined entry in a parameter text
' file, found under AppPath in a folder named by openFileName. On load, getTxt reads entry 0 and
' splits it on commas into the two text boxes, so that entry must contain at least one comma. OK
' rejects empty, non-numeric or comma-containing input, then passes the joined pair to ReplaceTxt
' with the same index 0, opens a new frmSqx and disposes this form. Cancel does the same without
' saving.
Partial Public Class frmSqxQdEdit

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub butOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOk.Click
        Dim qdlc As String
        Dim qdgc As String
        qdlc = txtQdlc.Text.Trim
        qdgc = txtQdgc.Text.Trim
        If qdlc = "" Then
            MsgBox("起点里程不能为空！", , "提示")
            Return
        End If
        If qdgc = "" Then
            MsgBox("起点高程不能为空！", , "提示")
            Return
        End If
        If IsNumeric(qdlc) And IsNumeric(qdgc) And InStr(qdlc & qdgc, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
            ReplaceTxt(qdlc & "," & qdgc, AppPath & "参数文件\" & openFileName & "\竖曲线参数.txt", 0)
            Dim frmSqx As New frmSqx
            frmSqx.Show()
            Dispose()
            Cursor.Current = Cursors.Default
        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Dim frmSqx As New frmSqx
        frmSqx.Show()
        Me.Dispose()
    End Sub

    Private Sub frmSqxQdEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sqx As String = getTxt(AppPath & "参数文件\" & openFileName & "\竖曲线参数.txt", 0)
        Dim arrStr As String()
        arrStr = Split(sqx, ",")
        txtQdlc.Text = arrStr(0)
        txtQdgc.Text = arrStr(1)
    End Sub
End Class
