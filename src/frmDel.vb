' Lists project names read from a text file and deletes the selected project's folder along with
' its line in that file. Load reads the whole file, splits it on CRLF, drops trailing empty
' entries and fills the list. OK asks for confirmation, then deletes the folder and removes the
' line at the selected index through delTxt. Because delTxt works by index, list order must match
' the file's line order.
Imports System.IO
Imports System.Text

Public Class frmDel

    Private Sub frmDel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lstProject.Items.Clear()
        Try
            Dim aryPrjNames() As String
            Dim aryPrj As String
            Dim i As Integer
            Dim yhFilestream As System.IO.FileStream '文件流，所有的操作都以Byte为单位
            If File.Exists(AppPath & "参数文件\项目名称.txt") Then
                yhFilestream = New System.IO.FileStream(AppPath & "参数文件\项目名称.txt", System.IO.FileMode.Open) '定义并实例化文件流，打开指定文件
                Dim yhstream As New System.IO.StreamReader(yhFilestream, System.Text.Encoding.Default) '定义读取流，以系统默认编码读取文件
                aryPrj = yhstream.ReadToEnd.ToString  '将文件全部内容读取到字符串aryPrj中
                aryPrjNames = Split(aryPrj, vbCrLf)
                yhstream.Close()     '关闭读取流
                yhFilestream.Close()   '关闭流
                i = UBound(aryPrjNames)
                ' Trims trailing blanks, for example "A\r\nB\r\n" splits to three entries and i
                ' falls from 2 to 1, so two names are listed; an all-blank file leaves i at -1 and
                ' adds nothing.
                Do While aryPrjNames(i) = ""
                    i = i - 1
                    If i < 0 Then Exit Do
                Loop
                For j As Integer = 0 To i
                    Me.lstProject.Items.Add(aryPrjNames(j))
                Next
            End If
        Catch ex As Exception
            MsgBox("读取项目名称文件出错！", 0 + 0, "错误")
        End Try
    End Sub
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Dispose()
    End Sub

    Private Sub butOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOk.Click
        If Me.lstProject.Text = "" Then
            MsgBox("请选择一个项目！", , "注意")
            Exit Sub
        End If
        Dim Return1 As Integer
        ' The style 4+32+256 gives Yes/No buttons with a question icon and No as default; 6 is the
        ' Yes result.
        Return1 = MsgBox("确定要删除线路参数？", 4 + 32 + 256, "注意")
        If Return1 = 6 Then
            If System.IO.Directory.Exists(AppPath & "参数文件\" & Me.lstProject.Text) Then
                Try
                    System.IO.Directory.Delete(AppPath & "参数文件\" & Me.lstProject.Text, True)
                Catch ex As Exception
                    MsgBox("删除项目文件夹出错！", 0 + 0, "错误") : Exit Sub
                End Try
            End If
            ' The line is removed even when the folder was already missing; reloading keeps the
            ' list in step with the file.
            delTxt(AppPath & "参数文件\项目名称.txt", Me.lstProject.SelectedIndex)
            frmDel_Load(sender, e)
        End If

    End Sub
End Class
