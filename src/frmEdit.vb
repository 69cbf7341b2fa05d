''' <summary>
''' Lists the project names from the project-name file when the form loads, stores the one chosen on
''' OK in Calc.openFileName and then opens frmDataSelect in place of this form.
''' </summary>
Public Class frmEdit

    Private Sub butOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOk.Click
        '获取用户正在操作的项目名称
        Calc.openFileName = Me.lstProject.Text
        '判断项目名称是否为空
        If Calc.openFileName = "" Then
            MsgBox("请选择项目再打开！", MsgBoxStyle.OkOnly, "错误")
            '退出
            Exit Sub
        End If
        Dim openfrm As frmDataSelect = New frmDataSelect
        openfrm.Show()
        Me.Dispose()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Dispose()
    End Sub

    Private Sub frmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If IO.File.Exists(Calc.AppPath & "参数文件\项目名称.txt") Then
                Dim fs As IO.FileStream = New IO.FileStream(Calc.AppPath & "参数文件\项目名称.txt", IO.FileMode.Open)
                Dim sr As IO.StreamReader = New IO.StreamReader(fs, System.Text.Encoding.Default)
                '将项目名称文件中的字符串存储到字符串数组中
                Dim strArry() As String = Split(sr.ReadToEnd.ToString, vbCrLf)
                sr.Close()
                fs.Close()
                '获取strArry数组中最后一个非空元素的位置
                Dim m As Integer = UBound(strArry)
                ' Trailing empty entries are dropped: "A"+CRLF+"B"+CRLF splits into three entries
                ' with an empty last one, so m falls from 2 to 1 and two names are added; an
                ' all-empty file ends with m at -1 and adds none.
                While strArry(m) = ""
                    m = m - 1
                    If m < 0 Then
                        Exit While
                    End If
                End While
                For i As Integer = 0 To m
                    '将所有项目名称添加到lstProject的一个项中
                    Me.lstProject.Items.Add(strArry(i))
                Next
            End If
        Catch ex As Exception
            MsgBox("读取项目名称文件出错！", MsgBoxStyle.OkOnly, "错误")
        End Try
    End Sub
End Class
