' Runs the dialog that creates a new project folder and its parameter files under Calc.AppPath &
' "参数文件". The OK handler trims and checks the name, then creates the project folder and adds the
' name to the index file 项目名称.txt. It then creates the same set of empty parameter files in the
' new folder. Its two branches differ only in whether the root folder and the index file must be
' created first.
Imports System.IO
Public Class frmNew

    ''' <summary>
    ''' Each refusal (empty name, folder error, existing project) shows a message and exits before
    ''' Dispose, so the dialog stays open for another try; only a successful creation reaches
    ''' Dispose at the end.
    ''' </summary>
    Private Sub butNewProjectOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNewProjectOK.Click
        Dim strNewProjectName As String
        ' Because of Trim, a name of only spaces counts as empty, and " A " and "A" produce the
        ' same folder and index entry.
        If txtNewProjectName.Text.Trim <> "" Then
            strNewProjectName = txtNewProjectName.Text.Trim
        Else
            MsgBox("项目名称不能为空！", , "注意")
            Exit Sub
        End If
        ' When the root folder is absent, no project folders can exist under it yet, so this
        ' branch skips the duplicate check.
        If (Directory.Exists(Calc.AppPath & "参数文件") = False) Then '如果系统文件夹不存在
            Directory.CreateDirectory(Calc.AppPath & "参数文件")
            ' The project folder is made before the name is listed, so a name that can't be a folder
            ' name is refused and leaves no line in the list.
            Try
                Directory.CreateDirectory(Calc.AppPath & "参数文件\" & strNewProjectName)
            Catch ex As Exception
                MsgBox("新建项目文件夹出错！请重新输入项目名称！", , "注意")
                Exit Sub
            End Try
            Dim newfs As FileStream
            Dim newsw As StreamWriter
            ' FileMode.Create followed by Close leaves an empty index file, so the appending
            ' writer below starts from nothing.
            newfs = New FileStream(Calc.AppPath & "参数文件\项目名称.txt", FileMode.Create)
            newfs.Close()
            ' The writer appends using the system default ANSI code page and CRLF endings, giving
            ' one name per line; any code reading the index must use the same encoding.
            newsw = New StreamWriter(Calc.AppPath & "参数文件\项目名称.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                newsw.WriteLine(strNewProjectName)
            Catch
                Throw
            Finally
                newsw.Close()
            End Try
            ' Each parameter file is created empty and closed at once, only so that it exists;
            ' FileMode.Create would truncate a file of that name, but the folder was just made.
            Dim newpqfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\平曲线参数.txt", FileMode.Create)
            newpqfs.Close()
            Dim newsqfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\竖曲线参数.txt", FileMode.Create)
            newsqfs.Close()
            Dim chfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\超高参数.txt", FileMode.Create)
            chfs.Close()
            Dim chksfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\超高宽度参数.txt", FileMode.Create)
            chksfs.Close()
            Dim ztfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\左幅填方参数.txt", FileMode.Create)
            ztfs.Close()
            Dim ytfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\右幅填方参数.txt", FileMode.Create)
            ytfs.Close()
            Dim zwfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\左幅挖方参数.txt", FileMode.Create)
            zwfs.Close()
            Dim ywfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\右幅挖方参数.txt", FileMode.Create)
            ywfs.Close()
            Dim dlfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\断链参数.txt", FileMode.Create)
            dlfs.Close()
            Dim qtcsfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\其他参数.txt", FileMode.Create)
            qtcsfs.Close()
            ' 其他参数.txt is the only file given content: four lines of "未设置", written with CRLF in
            ' the default encoding.
            Dim qtcssw As New StreamWriter(Calc.AppPath & "参数文件\" & strNewProjectName & "\其他参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                qtcssw.WriteLine("未设置")
                qtcssw.WriteLine("未设置")
                qtcssw.WriteLine("未设置")
                qtcssw.WriteLine("未设置")
            Catch
                Throw
            Finally
                qtcssw.Close()
            End Try
            Dim dplfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\导线点参数.txt", FileMode.Create)
            dplfs.Close()
            MsgBox("新建项目成功！")
        Else
            ' A name counts as taken only if its folder exists; the index file is not searched, so
            ' a listed name whose folder is gone passes this check and is appended again.
            If (Directory.Exists(Calc.AppPath & "参数文件\" & strNewProjectName) = False) Then
                ' The project folder is made before the name is listed, so a name that can't be a folder
                ' name is refused and leaves no line in the list.
                Try
                    Directory.CreateDirectory(Calc.AppPath & "参数文件\" & strNewProjectName)
                Catch ex As Exception
                    MsgBox("新建项目文件夹出错！请重新输入项目名称！", , "注意")
                    Exit Sub
                End Try
                Dim newsw As StreamWriter
                ' Unlike the first branch, the index is not truncated here: the name is appended
                ' as a new last line, and the file is created if it is missing.
                newsw = New StreamWriter(Calc.AppPath & "参数文件\项目名称.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
                Try
                    newsw.WriteLine(strNewProjectName)
                Catch
                    Throw
                Finally
                    newsw.Close()
                End Try
                ' This file list repeats the one in the first branch, so a parameter file added or
                ' renamed must be changed in both places.
                Dim newpqfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\平曲线参数.txt", FileMode.Create)
                newpqfs.Close()
                Dim newsqfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\竖曲线参数.txt", FileMode.Create)
                newsqfs.Close()
                Dim chfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\超高参数.txt", FileMode.Create)
                chfs.Close()
                Dim chksfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\超高宽度参数.txt", FileMode.Create)
                chksfs.Close()
                Dim ztfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\左幅填方参数.txt", FileMode.Create)
                ztfs.Close()
                Dim ytfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\右幅填方参数.txt", FileMode.Create)
                ytfs.Close()
                Dim zwfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\左幅挖方参数.txt", FileMode.Create)
                zwfs.Close()
                Dim ywfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\右幅挖方参数.txt", FileMode.Create)
                ywfs.Close()
                Dim dlfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\断链参数.txt", FileMode.Create)
                dlfs.Close()
                Dim qtcsfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\其他参数.txt", FileMode.Create)
                qtcsfs.Close()
                Dim qtcssw As New StreamWriter(Calc.AppPath & "参数文件\" & strNewProjectName & "\其他参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
                Try
                    qtcssw.WriteLine("未设置")
                    qtcssw.WriteLine("未设置")
                    qtcssw.WriteLine("未设置")
                    qtcssw.WriteLine("未设置")
                Catch
                    Throw
                Finally
                    qtcssw.Close()
                End Try
                Dim dplfs As New FileStream(Calc.AppPath & "参数文件\" & strNewProjectName & "\导线点参数.txt", FileMode.Create)
                dplfs.Close()
                MsgBox("新建项目成功！")
            Else
                ' Exit Sub skips Dispose, so the dialog stays open for a different name.
                MsgBox("项目已经存在！请重新输入项目名称！", , "注意")
                Exit Sub
            End If
        End If
        ' Dispose closes and releases the form; it is reached only after the success message.
        Me.Dispose()
    End Sub

    Private Sub butNewProjectCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNewProjectCancel.Click
        ' Cancel closes the dialog without creating any folder or file.
        Me.Dispose()
    End Sub
End Class
