''' <summary>
''' Lets the user choose between two methods by radio button, passing the chosen method's name to
''' ReplaceTxt with the open project's 其他参数.txt path, then shows that method's form and disposes
''' itself.
''' </summary>
Public Class frmPqxSelect


    Private Sub butPqxLxOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPqxLxOK.Click
        ' Any state other than rbutJd being checked falls to the 积木法 branch.
        If rbutJd.Checked = True Then
            ReplaceTxt("交点法", AppPath & "参数文件\" & openFileName & "\其他参数.txt", 0)
            Dim frmjd As New frmJdPqx
            frmjd.Show()
            Me.Dispose()
        Else
            ReplaceTxt("积木法", AppPath & "参数文件\" & openFileName & "\其他参数.txt", 0)
            Dim fjm As New frmJmPqx
            fjm.Show()
            Me.Dispose()
        End If

    End Sub

    Private Sub butPqxLxCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPqxLxCancel.Click
        Me.Dispose()
    End Sub
End Class
