' Routes the user from one selection screen to the matching data form, depending on which radio
' button is checked. Several choices first read a value from the current project's 其他参数.txt
' through getTxt, using indexes 0 to 3. Indexes 0 and 1 pick between two forms. Indexes 2 and 3
' hold a setting that must not be "未设置"; otherwise the user is sent to frmBpcs instead. Before
' frmTfz/frmtfy or frmWfz/frmWfy open, that value is copied into the shared tftj or wftj.
Imports System.IO
Public Class frmDataSelect

    ''' <summary>
    ''' Disposing closes this selector without opening any data form.
    ''' </summary>
    Private Sub butDataBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDataBack.Click
        Me.Dispose()
    End Sub

    Private Sub butDataNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDataNext.Click
        If rbutDataPqx.Checked = True Then
            Dim pqxmethod As String = ""
            Try
                ' The read happens only when 项目名称.txt exists. If it is missing, or the read fails
                ' after the message, pqxmethod stays "" and control falls to the else branch,
                ' which opens frmPqxSelect.
                If File.Exists(AppPath & "参数文件\项目名称.txt") Then : pqxmethod = getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 0)
                End If
            Catch ex As Exception
                MsgBox("读取项目名称文件出错！", MsgBoxStyle.OkOnly, "错误")
            End Try
            ' For example, if index 0 returns "积木法", frmJmPqx opens. Any other text, including "",
            ' opens frmPqxSelect.
            If pqxmethod = "交点法" Then
                Dim jdpqx As New frmJdPqx
                jdpqx.Show()
            ElseIf pqxmethod = "积木法" Then
                Dim jmpqx As New frmJmPqx
                jmpqx.Show()
            Else : Dim pqxselect As New frmPqxSelect
                pqxselect.Show()
            End If
        ElseIf rbutDataSqx.Checked = True Then
            Dim sqx As New frmSqx
            sqx.Show()
        ElseIf rbutDataDl.Checked = True Then
            Dim dl As New frmDl
            dl.Show()
        ElseIf rbutDataCg.Checked = True Then
            Dim fs As String = ""
            Try
                ' Only the exact value "未设置" opens frmCgSelect. An empty fs, left when the file
                ' check fails or the read throws, opens frmCg instead.
                If File.Exists(AppPath & "参数文件\项目名称.txt") Then : fs = getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 1)
                End If
            Catch ex As Exception
                MsgBox("读取项目名称文件出错！", MsgBoxStyle.OkOnly, "错误")
            End Try
            If fs = "未设置" Then
                Dim cgselect As New frmCgSelect
                cgselect.Show()
            Else
                Dim cg As New frmCg
                cg.Show()
            End If
        ElseIf rbutDataCgkd.Checked = True Then
            Dim cgkd As New frmCgkd
            cgkd.Show()
        ElseIf rbutDataTfz.Checked = True Then
            ' This read is not inside a Try, so an error from getTxt here leaves the handler.
            If getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 2) = "未设置" Then
                Dim result As Integer = MsgBox("请先设置填方台阶数！", MsgBoxStyle.OkOnly, "提示")
                If result = MsgBoxResult.Ok Then
                    Dim bpcs As New frmBpcs
                    bpcs.Show()
                End If
            Else : tftj = getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 2)
                Dim tfz As New frmTfz
                tfz.Show()
            End If
        ElseIf rbutDataTfy.Checked = True Then
            If getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 2) = "未设置" Then
                Dim result As Integer = MsgBox("请先设置填方台阶数！", MsgBoxStyle.OkOnly, "提示")
                If result = MsgBoxResult.Ok Then
                    Dim bpcs As New frmBpcs
                    bpcs.Show()
                End If
            Else : tftj = getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 2)
                Dim tfy As New frmtfy
                tfy.Show()
            End If
        ElseIf rbutDataWfz.Checked = True Then
            If getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 3) = "未设置" Then
                Dim result As Integer = MsgBox("请先设置挖方台阶数！", MsgBoxStyle.OkOnly, "提示")
                If result = MsgBoxResult.Ok Then
                    Dim bpcs As New frmBpcs
                    bpcs.Show()
                End If
            Else : wftj = getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 3)
                Dim wfz As New frmWfz
                wfz.Show()
            End If
        ElseIf rbutDataWfy.Checked = True Then
            If getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 3) = "未设置" Then
                Dim result As Integer = MsgBox("请先设置挖方台阶数！", MsgBoxStyle.OkOnly, "提示")
                If result = MsgBoxResult.Ok Then
                    Dim bpcs As New frmBpcs
                    bpcs.Show()
                End If
            Else : wftj = getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 3)
                Dim wfy As New frmWfy
                wfy.Show()
            End If
        ElseIf rbutBpcs.Checked = True Then
            ' frmBpcs opens here directly, without any check of the parameter file.
            Dim bpcs As New frmBpcs
            bpcs.Show()
        ElseIf rButDxd.Checked = True Then
            Dim dxd As New frmDxd
            dxd.Show()
        End If
    End Sub

End Class
