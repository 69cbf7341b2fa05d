''' <summary>
''' Lets the user pick a "线性" or "三次抛物线" curve type: on load it reads index 1 of 其他参数.txt in the
''' open file's parameter folder, and OK writes the chosen word there before showing frmCg.
''' </summary>
Public Class frmCgSelect

    Private Sub butCgLxOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgLxOK.Click

        If rbutXx.Checked = True Then
            ReplaceTxt("线性", AppPath & "参数文件\" & openFileName & "\其他参数.txt", 1)
            Dim frmCg As New frmCg
            frmCg.Show()
            Me.Dispose()
        Else
            ReplaceTxt("三次抛物线", AppPath & "参数文件\" & openFileName & "\其他参数.txt", 1)
            Dim frmCg As New frmCg
            frmCg.Show()
            Me.Dispose()
        End If
    End Sub

    Private Sub butCgLxCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgLxCancel.Click
        ' Closes without writing, so the stored type stays unchanged.
        Me.Dispose()
    End Sub

    Private Sub frmCgSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any other value, including an empty line, selects rbutXx.
        If getTxt(AppPath & "参数文件\" & openFileName & "\其他参数.txt", 1) = "三次抛物线" Then
            rbutPwx.Checked = True
        Else
            rbutXx.Checked = True
        End If
        
    End Sub
End Class
