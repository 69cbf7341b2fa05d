' Appends an end pair of two numbers as a new comma-joined line to the same parameter text file,
' then opens a new frmSqx and disposes this form; Cancel returns the same way without writing.
Imports System.IO
Partial Public Class frmSqxZdAdd

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub butOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOk.Click
        Dim zdlc As String
        Dim zdgc As String
        zdlc = txtZdlc.Text.Trim
        zdgc = txtZdgc.Text.Trim
        If zdlc = "" Then
            MsgBox("终点里程不能为空！", , "提示")
            Return
        End If
        If zdgc = "" Then
            MsgBox("终点高程不能为空！", , "提示")
            Return
        End If
        ' A comma inside either value would split the saved line into extra fields, so such input
        ' is refused like non-numeric text.
        If IsNumeric(zdlc) And IsNumeric(zdgc) And InStr(zdlc & zdgc, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor

            ' Passing True opens the file in append mode, so the line goes after the existing ones
            ' and nothing is overwritten, written in the system default encoding.
            Dim writer As New StreamWriter(AppPath & "参数文件\" & openFileName & "\竖曲线参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                writer.WriteLine(zdlc & "," & zdgc)
            Catch
                Throw
            Finally
                writer.Close()
            End Try
            Cursor.Current = Cursors.Default
            Dim frmSqx As New frmSqx
            frmSqx.Show()
            Dispose()
        Else
            MsgBox("参数应为数字！", , "提示")
        End If
    End Sub
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Dim frmSqx As New frmSqx
        frmSqx.Show()
        Me.Dispose()
    End Sub

End Class
