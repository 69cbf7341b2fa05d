Partial Module Calc
    ''' <summary>
    ''' Loads the open project's parameter files into the shared module arrays. A first pass
    ''' strips blank lines from the data files on disk. The files are then parsed in a fixed
    ''' order: traverse points, chainage breaks, horizontal curve, vertical curve,
    ''' superelevation, widening, then fill and cut slopes per side. The breaks are read before
    ''' every file whose chainages they convert. Each line of 其他参数.txt is read just before the
    ''' file it governs. Every file has its own Try, so a failure shows a message and the later
    ''' files still load. Only a stake inside a break ends the method early. A missing file
    ''' leaves its arrays as they were.
    ''' </summary>
    Public Sub getData()
        ' An empty tempstr selects the element format for the horizontal curve.
        Dim tempstr As String = ""
        ' i is shared by every loop in the method. Each For sets it afresh, and the four record
        ' passes of the curve also use it to place Counter at i * 4 plus the pass offset.
        Dim i As Integer
        ' j walks the breaks from 0 to ddd in every chainage conversion. In the rebasing loop it
        ' counts down from i to 1 instead.
        Dim j As Integer
        ' k is used only by the blank-line cleaning blocks, where it counts the removals already
        ' made in the file being cleaned.
        Dim k As Integer
        ' n is reused by every block as the index of the last data line.
        Dim n As Integer
        ' m is set only in the intersection format, equal to n there. Intersections then run from
        ' 0, the start line, to m, the end line.
        Dim m As Integer
        ' temparray serves only the cleaning pass and the first read of 其他参数.txt. Every parsing
        ' block further down splits into its own local Args instead.
        Dim temparray() As String
        ' Array is this local string array; inside this method it hides the System.Array type
        ' name.
        Dim Array() As String
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\断链参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\断链参数.txt", IO.FileMode.Open)
                ' The empty Catch of this block swallows any error, and the next file is still
                ' cleaned.
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                ' k starts at 0 for each file, so the i - k offset counts only the removals made
                ' in this file.
                k = 0
                ' Only CRLF separates lines. A file ending in CRLF yields a final empty entry,
                ' which is removed like any other blank line.
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                ' For an empty file Split still returns one empty entry. The loop then runs once,
                ' and removal of index 0 is requested.
                If UBound(temparray) >= 0 Then
                    ' The loop walks the lines as they were read into temparray, not the file as
                    ' it shrinks on disk. Only k accounts for the shifting.
                    For i = 0 To UBound(temparray)
                        ' Only an entry that is exactly empty counts as blank. A line holding
                        ' spaces stays in the file and is later split as data.
                        If temparray(i) = "" Then
                            ' Blank lines are removed from the file itself, so loading
                            ' rewrites project files on disk. The whole file was read and
                            ' closed above before the first removal. The index is i - k
                            ' because the k blank lines handled before this one are already
                            ' gone, so the line that was at i now sits at i - k. Example:
                            ' lines a, "", "", b give removals at 1 and then at 1 again.
                            delTxt(AppPath + "参数文件\" & openFileName + "\断链参数.txt", i - k)
                            ' Another example: for lines a, "", b, "" the removals are asked for
                            ' at 1, then at 3 - 1 = 2, which is where the last line has moved.
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try

        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\平曲线参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\平曲线参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                ' The curve file is cleaned before it is parsed further down. Its reading loops
                ' split every line from 0 to n, and an empty middle line would give too few fields
                ' and end that parse at its message.
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' Same blank-line removal as for 断链参数.txt, with k reset for this
                            ' file.
                            delTxt(AppPath + "参数文件\" & openFileName + "\平曲线参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\竖曲线参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\竖曲线参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' The vertical parse reads line i into grade point i. A blank middle
                            ' line there would throw at its second field, so removing inner blanks
                            ' here lets every grade point come from a real line.
                            delTxt(AppPath + "参数文件\" & openFileName + "\竖曲线参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\超高参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\超高参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' The superelevation parse reads six fields from every line up to n.
                            ' Any blank line left in the middle would stop that parse at its
                            ' message, so it is removed here first.
                            delTxt(AppPath + "参数文件\" & openFileName + "\超高参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\超高宽度参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\超高宽度参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' The widening parse needs twelve fields on every line. After this
                            ' cleaning, only a short line, not an empty one, can make it fail.
                            delTxt(AppPath + "参数文件\" & openFileName + "\超高宽度参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\左幅填方参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\左幅填方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' With any tier count from 1 up, the slope parse reads at least field
                            ' 1 of each line. A blank middle line would split to a single field
                            ' and fail there, so it is removed first.
                            delTxt(AppPath + "参数文件\" & openFileName + "\左幅填方参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\右幅填方参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\右幅填方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' The right fill file is cleaned on its own, even though both fill
                            ' files are parsed later with the same tftj layout.
                            delTxt(AppPath + "参数文件\" & openFileName + "\右幅填方参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\左幅挖方参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\左幅挖方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' Cut lines can run to sixty fields. This pass only removes empty
                            ' lines; it checks no field counts.
                            delTxt(AppPath + "参数文件\" & openFileName + "\左幅挖方参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\右幅挖方参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\右幅挖方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                k = 0
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                If UBound(temparray) >= 0 Then
                    For i = 0 To UBound(temparray)
                        If temparray(i) = "" Then
                            ' The right cut file is the last one cleaned. 导线点参数.txt and 其他参数.txt
                            ' are not passed to this removal anywhere in the method.
                            delTxt(AppPath + "参数文件\" & openFileName + "\右幅挖方参数.txt", i - k)
                            k = k + 1
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\其他参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\其他参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                ' This first read of 其他参数.txt only checks how many entries there are and fetches
                ' the fifth line. The other entries are read again by the later blocks.
                temparray = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                ' Split is on CRLF. Four lines each ending in CRLF give five entries and UBound 4,
                ' so 未设置 is appended as the fifth line. On that call xzgd is not assigned and
                ' keeps its earlier value.
                If UBound(temparray) <= 4 Then
                    ' True opens the file for append, with the same encoding used to read it.
                    ' Finally closes the writer, and Catch passes any error out to the message
                    ' below.
                    Dim myWriter As System.IO.StreamWriter = New System.IO.StreamWriter(AppPath + "参数文件\" & openFileName + "\其他参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
                    Try
                        ' In append mode the text starts right after the file's last byte. It
                        ' forms its own line only when the file already ends in CRLF, and NewLine
                        ' adds a CRLF after it.
                        myWriter.WriteLine("未设置")
                    Catch
                        ' Rethrowing passes the error to the outer Catch. Finally has closed the
                        ' writer by the time 读取其他参数错误 is shown.
                        Throw
                    Finally
                        myWriter.Close()
                    End Try
                Else
                    ' 未设置 marks an unset value throughout this file; here it maps xzgd to 0.
                    If temparray(4) <> "未设置" Then
                        ' Index 4 is the fifth line. Any text there other than 未设置 is assigned as
                        ' it stands.
                        xzgd = temparray(4)
                    Else
                        xzgd = 0
                    End If
                End If
            End If
        Catch ex As Exception
            ' Unlike the blank-line blocks above, a failure here is reported.
            MsgBox("读取其他参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        '1.1首先读取导线点参数文件
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\导线点参数.txt") = True Then
                '打开文件,文件流指针为document
                Dim document As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\导线点参数.txt", IO.FileMode.Open)
                ' Like the others, this file is decoded with Encoding.Default, the system
                ' code page.
                Dim reader As New System.IO.StreamReader(document, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                document.Close()
                ' n starts at the last split entry. A file ending in CRLF makes that entry empty,
                ' and the loop below steps back over it.
                n = UBound(Args)
                ' Back n up over trailing empty entries so it indexes the last data line. The
                ' n < 0 test sits inside the loop so Args(-1) is never read. An all-empty file
                ' leaves n = -1.
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' dxdi is set before the n >= 0 test. An empty file therefore gives dxdi = -1,
                ' while dxdName, dxdX and dxdY keep their previous contents.
                dxdi = n
                If n >= 0 Then
                    '将各方面内容保存到对应自定义的变量中
                    ReDim dxdName(n)
                    ReDim dxdX(n)
                    ReDim dxdY(n)
                    ' Every line from 0 to n is parsed. The traverse file is not in the cleaning
                    ' pass, so an empty middle line splits to one field and ends at the message.
                    For i = 0 To n
                        ' Each line is name,x,y. A line with fewer than three fields throws to
                        ' the message below and leaves the arrays partly filled.
                        Array = Split(Args(i), ",")
                        dxdName(i) = Array(0)
                        dxdX(i) = Array(1)
                        dxdY(i) = Array(2)
                    Next
                End If
            End If
        Catch ex As Exception
            ' When this shows, dxdi already equals n even if some points were never stored.
            ' Loading carries on with the breaks.
            MsgBox("读取导线点参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        '*************************************************************
        '1.2读取断链参数文件
        bDl = False
        ' ddd = 0 also describes a single break, so the conversions test bDl, not ddd, to know
        ' whether any break exists.
        ddd = 0
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\断链参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\断链参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                n = UBound(Args)
                ' Same trimming of trailing empty entries as for the traverse points.
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                If n >= 0 Then
                    ' bDl and ddd were cleared above, so a project without breaks uses none.
                    ddd = n
                    ' dlq, dlz and dlc are resized together, so index j names the same break in
                    ' all three.
                    ReDim dlq(n)
                    ReDim dlz(n)
                    ReDim dlc(n)
                    For i = 0 To n
                        ' Field 0 goes to dlq and field 1 to dlz. Further fields are ignored, and
                        ' a line with only one field throws to the message.
                        Array = Split(Args(i), ",")
                        dlq(i) = Array(0)
                        ' dlq and dlz hold the values from the file only until the rebasing loop
                        ' below, which rewrites them in place.
                        dlz(i) = Array(1)
                        ' dlc is the length the break adds to the stake numbering. It is taken
                        ' from magnitudes, so signs in the file don't matter. Example:
                        ' 1000,1020 gives dlc = 20, and 2000,1990 gives dlc = -10.
                        dlc(i) = System.Math.Abs(dlz(i)) - System.Math.Abs(dlq(i))
                        ' bDl becomes True as soon as the first line is fully stored. A later line
                        ' that fails leaves it True.
                        bDl = True
                    Next
                End If
            End If
        Catch ex As Exception
            ' After this message the rebasing loop still runs, using whatever ddd and break
            ' entries were set before the failure.
            MsgBox("读取断链参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try

        ' Rebase every break after the first into the running frame of the breaks before it:
        ' dlq(i) and dlz(i) each lose the sum of dlc(0) to dlc(i-1). The conversions below
        ' subtract dlc(j) from a chainage one break at a time. At step j that value has
        ' already lost the earlier offsets, so it must be compared with these rebased bounds.
        ' Example: breaks 1000,1020 (dlc 20) and 2000,1990 (dlc -10) leave dlq(1) = 1980 and
        ' dlz(1) = 1970. dlc is left as read because it is a difference. This runs outside any
        ' Try; with ddd = 0 nothing changes.
        For i = 1 To ddd
            For j = i To 1 Step -1
                ' dlq(0) and dlz(0) are never touched. Example with three breaks of dlc 20, -10
                ' and 5: dlq(2) and dlz(2) each lose 20 - 10 = 10, and dlc(2) is not used in the
                ' rebasing.
                dlq(i) = dlq(i) - dlc(j - 1)
                dlz(i) = dlz(i) - dlc(j - 1)
            Next j
        Next i
        '*************************************************************
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\其他参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\其他参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                If UBound(Args) > 0 Then
                    ' The whole first line is compared below. A value with a trailing space, for
                    ' example, counts as the element format.
                    tempstr = Args(0)
                End If
            End If
        Catch ex As Exception
            ' After this message tempstr may still be empty, so the curve file is read in the
            ' element format.
            MsgBox("读取其他参数中平曲线类型参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\平曲线参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\平曲线参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' An all-empty curve file skips this branch. The curve arrays then keep their
                ' previous contents, and so does zbiii.
                If n >= 0 Then
                    ' 交点法 reads intersection points and builds the curve elements here. Any
                    ' other value, an empty tempstr included, reads ready-made elements line
                    ' by line. The text is compared after decoding with Encoding.Default, so
                    ' the file must use that code page.
                    If tempstr = "交点法" Then
                        m = n
                        ' Each intersection yields four element records, at 4(i-1)+1 to
                        ' 4(i-1)+4. The start record is at 0 and an end record at (m-1)*4+1.
                        ' Example: m = 3 gives indices 0 to 9, with intersection 1 at 1 to 4,
                        ' intersection 2 at 5 to 8 and the end at 9.
                        ReDim slc((m - 1) * 4 + 1)
                        ReDim sx((m - 1) * 4 + 1)
                        ReDim sy((m - 1) * 4 + 1)
                        ReDim sr((m - 1) * 4 + 1)
                        ReDim sh((m - 1) * 4 + 1)
                        ReDim sn((m - 1) * 4 + 1)
                        ' jdx, jdy and jdlc take one entry per line, 0 to m. jdlo, jdlt, jdr,
                        ' jdto, jdtt and jdl are filled only at 1 to m-1, and their entries at 0
                        ' and m stay 0 from the ReDim.
                        ReDim jdx(m)
                        ReDim jdy(m)
                        ReDim jdlo(m)
                        ReDim jdlt(m)
                        ReDim jdto(m)
                        ReDim jdtt(m)
                        ReDim jdr(m)
                        ReDim jdl(m)
                        ReDim jdlc(m)
                        ' The start line is chainage,x,y. It serves both as the first element
                        ' record and as intersection 0.
                        Array = Split(Args(0), ",")
                        slc(0) = Array(0)
                        sx(0) = Array(1)
                        sy(0) = Array(2)
                        ' The start element is a straight, so both radii are 0. Its bearing sn(0)
                        ' is set once the first intersection has been read.
                        sr(0) = 0
                        sh(0) = 0
                        ' Intersection 0 shares the start chainage, and every jdlc computed below
                        ' builds on it.
                        jdlc(0) = slc(0)
                        jdx(0) = sx(0)
                        jdy(0) = sy(0)
                        ' The end line holds only x,y, in fields 0 and 1, unlike the middle
                        ' lines.
                        Array = Split(Args(n), ",")
                        ' A one-field end line throws here at jdy(m).
                        jdx(m) = Array(0)
                        jdy(m) = Array(1)
                        For i = 1 To n - 1 '将坐标中除起点终点的数据赋值
                            ' On middle lines field 0 is not read. Fields 1 and 2 are x and y,
                            ' 3 and 4 are jdlo and jdlt, and 5 is jdr.
                            Array = Split(Args(i), ",")
                            jdx(i) = Array(1)

                            jdy(i) = Array(2)

                            ' jdlo and jdlt are the lengths that feed w and Yo, and v and Yt,
                            ' below.
                            jdlo(i) = Array(3)

                            jdlt(i) = Array(4)

                            ' A zero jdlo or jdlt is stored as 0.000001. Every intersection
                            ' still gets its first and last element, and no length passed to
                            ' jszb below is exactly zero.
                            If jdlo(i) = 0 Then
                                jdlo(i) = 0.000001
                            End If
                            If jdlt(i) = 0 Then
                                jdlt(i) = 0.000001
                            End If
                            ' jdr is stored as written. Only the deflection test below changes its
                            ' sign.
                            jdr(i) = Array(5)
                        Next
                        ' sn(0) is the bearing of the first tangent, from the start to
                        ' intersection 1.
                        sn(0) = clacJD_xs(jdx(1) - sx(0), jdy(1) - sy(0))
                        ' B is reused for every intersection in turn. After Abs it holds the
                        ' unsigned deflection in degrees.
                        Dim B As Double
                        ' B is the outgoing bearing minus the incoming bearing at intersection
                        ' 1, in degrees, wrapped into -180 to 180. Example: in 45°, out 300°
                        ' gives 255, which wraps to -105.
                        B = DEG(clacJD_xs(jdx(2) - jdx(1), jdy(2) - jdy(1))) - DEG(clacJD_xs(jdx(1) - jdx(0), jdy(1) - jdy(0)))
                        If B > 180 Then
                            B = B - 360
                        End If
                        If B < -180 Then
                            B = B + 360
                        End If
                        ' A negative deflection makes jdr negative. From here on, the sign of
                        ' jdr carries the turn direction into sr, sh and the 1/jdr curvatures
                        ' given to jszb. The formulas below use Abs(jdr) and the unsigned B.
                        If B < 0 Or B > 180 Then jdr(1) = -jdr(1)
                        ' From here on B is unsigned, so the formulas below give the same lengths
                        ' for a left or a right turn.
                        B = System.Math.Abs(B)
                        Dim w As Double
                        Dim v As Double
                        ' w and v are the shifts of the circular arc caused by the first and
                        ' second transitions, the p series of the clothoid. Deflections over
                        ' 90° use six terms, smaller ones two. Example: L = 100, R = 500 gives
                        ' 0.8333 - 0.0003 = 0.8330 m.
                        If B > 90 Then
                            ' The terms alternate in sign, and each divides by a higher power of
                            ' |jdr|. The added terms therefore matter only for long transitions on
                            ' small radii.
                            w = jdlo(1) * jdlo(1) / (24 * System.Math.Abs(jdr(1))) - System.Math.Pow(jdlo(1), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(1)), 3)) + System.Math.Pow(jdlo(1), 6) / (506880 * System.Math.Pow(System.Math.Abs(jdr(1)), 5)) - System.Math.Pow(jdlo(1), 8) / (154828800 * System.Math.Pow(System.Math.Abs(jdr(1)), 7)) + System.Math.Pow(jdlo(1), 10) / (70601932800.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 9)) - System.Math.Pow(jdlo(1), 12) / (1880240947200.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 11))
                            ' v is the same six-term series, with the second transition length
                            ' jdlt in place of jdlo.
                            v = jdlt(1) * jdlt(1) / (24 * System.Math.Abs(jdr(1))) - System.Math.Pow(jdlt(1), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(1)), 3)) + System.Math.Pow(jdlt(1), 6) / (506880 * System.Math.Pow(System.Math.Abs(jdr(1)), 5)) - System.Math.Pow(jdlt(1), 8) / (154828800 * System.Math.Pow(System.Math.Abs(jdr(1)), 7)) + System.Math.Pow(jdlt(1), 10) / (70601932800.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 9)) - System.Math.Pow(jdlt(1), 12) / (1880240947200.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 11))
                        Else
                            ' Below 90° only two terms are kept. For L = 100 and R = 500 the
                            ' dropped third term is about 0.00000006 m.
                            w = jdlo(1) * jdlo(1) / (24 * System.Math.Abs(jdr(1))) - System.Math.Pow(jdlo(1), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(1)), 3))
                            v = jdlt(1) * jdlt(1) / (24 * System.Math.Abs(jdr(1))) - System.Math.Pow(jdlt(1), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(1)), 3))
                        End If
                        Dim Yo As Double
                        Dim Yt As Double
                        ' Yo and Yt are the tangent lengthenings of the two transitions, the q
                        ' series. Example: L = 100, R = 500 gives 50 - 0.0167 = 49.9833 m.
                        If B > 90 Then
                            ' The six-term q series is used on the same 90° cutoff as w and v.
                            Yo = jdlo(1) / 2 - System.Math.Pow(jdlo(1), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(1))) * System.Math.Abs(System.Math.Abs(jdr(1)))) + System.Math.Pow(jdlo(1), 5) / (34560 * System.Math.Pow(System.Math.Abs(jdr(1)), 4)) - System.Math.Pow(jdlo(1), 7) / (8386560 * System.Math.Pow(System.Math.Abs(jdr(1)), 6)) + System.Math.Pow(jdlo(1), 9) / (3158507520.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 8)) - System.Math.Pow(jdlo(1), 11) / (1716741734400.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 10))
                            Yt = jdlt(1) / 2 - System.Math.Pow(jdlt(1), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(1))) * System.Math.Abs(System.Math.Abs(jdr(1)))) + System.Math.Pow(jdlt(1), 5) / (34560 * System.Math.Pow(System.Math.Abs(jdr(1)), 4)) - System.Math.Pow(jdlt(1), 7) / (8386560 * System.Math.Pow(System.Math.Abs(jdr(1)), 6)) + System.Math.Pow(jdlt(1), 9) / (3158507520.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 8)) - System.Math.Pow(jdlt(1), 11) / (1716741734400.0# * System.Math.Pow(System.Math.Abs(jdr(1)), 10))
                        Else
                            Yo = jdlo(1) / 2 - System.Math.Pow(jdlo(1), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(1))) * System.Math.Abs(System.Math.Abs(jdr(1))))
                            ' Two terms are used below 90°. For L = 100 and R = 500 the next term,
                            ' L^5 / (34560 R^4), is about 0.0000046 m.
                            Yt = jdlt(1) / 2 - System.Math.Pow(jdlt(1), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(1))) * System.Math.Abs(System.Math.Abs(jdr(1))))
                        End If
                        ' jdto and jdtt are the tangent lengths before and after the
                        ' intersection, allowing unequal transitions. Each is (R + p of the
                        ' other side - (R + p of this side) cos B) / sin B + q of this side.
                        ' Example: both transitions 100, R = 500, B = 30° gives 500.833 ×
                        ' 0.26795 + 49.983 = 184.18 m. Collinear points give B = 0, so sin B =
                        ' 0 and the result is infinite.
                        jdto(1) = (System.Math.Abs(jdr(1)) + v - (System.Math.Abs(jdr(1)) + w) * System.Math.Cos(B * System.Math.PI / 180)) / System.Math.Sin(B * System.Math.PI / 180) + Yo
                        ' jdtt swaps the roles: w and v trade places and Yt replaces Yo. With
                        ' equal transitions w = v, and both tangents reduce to (R + p) tan(B/2) +
                        ' q; for the example that is 500.833 × 0.26795 + 49.983 = 184.18 m.
                        jdtt(1) = (System.Math.Abs(jdr(1)) + w - (System.Math.Abs(jdr(1)) + v) * System.Math.Cos(B * System.Math.PI / 180)) / System.Math.Sin(B * System.Math.PI / 180) + Yt
                        ' jdl is the total curve length: the arc for B at radius |jdr| plus
                        ' half of each transition. Example: 30°, R 500, transitions of 100
                        ' give 261.80 + 100 = 361.80 m.
                        jdl(1) = 3.141592653589793 / 180 * B * System.Math.Abs(jdr(1)) + (jdlo(1) + jdlt(1)) / 2
                        ' Intersection 1 has no curve before it, so its chainage is the start
                        ' chainage plus the straight distance.
                        jdlc(1) = jdlc(0) + clacJL(jdx(1) - jdx(0), jdy(1) - jdy(0))
                        ' The remaining intersections repeat the steps above. jdlc(i) needs
                        ' jdto, jdl and jdtt of i-1, so this loop must run in increasing i.
                        For i = 2 To m - 1
                            ' Each later intersection takes its deflection from its own incoming
                            ' and outgoing tangents, wrapped the same way.
                            B = DEG(clacJD_xs(jdx(i + 1) - jdx(i), jdy(i + 1) - jdy(i))) - DEG(clacJD_xs(jdx(i) - jdx(i - 1), jdy(i) - jdy(i - 1)))
                            If B > 180 Then
                                B = B - 360
                            End If
                            If B < -180 Then
                                B = B + 360
                            End If
                            ' The sign is set for each intersection separately, so consecutive
                            ' turns in opposite directions get radii of opposite sign.
                            If B < 0 Or B > 180 Then jdr(i) = -jdr(i)
                            B = System.Math.Abs(B)
                            If B > 90 Then
                                w = jdlo(i) * jdlo(i) / (24 * System.Math.Abs(jdr(i))) - System.Math.Pow(jdlo(i), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(i)), 3)) + System.Math.Pow(jdlo(i), 6) / (506880 * System.Math.Pow(System.Math.Abs(jdr(i)), 5)) - System.Math.Pow(jdlo(i), 8) / (154828800 * System.Math.Pow(System.Math.Abs(jdr(i)), 7)) + System.Math.Pow(jdlo(i), 10) / (70601932800.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 9)) - System.Math.Pow(jdlo(i), 12) / (1880240947200.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 11))
                                v = jdlt(i) * jdlt(i) / (24 * System.Math.Abs(jdr(i))) - System.Math.Pow(jdlt(i), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(i)), 3)) + System.Math.Pow(jdlt(i), 6) / (506880 * System.Math.Pow(System.Math.Abs(jdr(i)), 5)) - System.Math.Pow(jdlt(i), 8) / (154828800 * System.Math.Pow(System.Math.Abs(jdr(i)), 7)) + System.Math.Pow(jdlt(i), 10) / (70601932800.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 9)) - System.Math.Pow(jdlt(i), 12) / (1880240947200.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 11))
                            Else
                                w = jdlo(i) * jdlo(i) / (24 * System.Math.Abs(jdr(i))) - System.Math.Pow(jdlo(i), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(i)), 3))
                                v = jdlt(i) * jdlt(i) / (24 * System.Math.Abs(jdr(i))) - System.Math.Pow(jdlt(i), 4) / (2688 * System.Math.Pow(System.Math.Abs(jdr(i)), 3))
                            End If
                            If B > 90 Then
                                Yo = jdlo(i) / 2 - System.Math.Pow(jdlo(i), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(i))) * System.Math.Abs(System.Math.Abs(jdr(i)))) + System.Math.Pow(jdlo(i), 5) / (34560 * System.Math.Pow(System.Math.Abs(jdr(i)), 4)) - System.Math.Pow(jdlo(i), 7) / (8386560 * System.Math.Pow(System.Math.Abs(jdr(i)), 6)) + System.Math.Pow(jdlo(i), 9) / (3158507520.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 8)) - System.Math.Pow(jdlo(i), 11) / (1716741734400.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 10))
                                Yt = jdlt(i) / 2 - System.Math.Pow(jdlt(i), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(i))) * System.Math.Abs(System.Math.Abs(jdr(i)))) + System.Math.Pow(jdlt(i), 5) / (34560 * System.Math.Pow(System.Math.Abs(jdr(i)), 4)) - System.Math.Pow(jdlt(i), 7) / (8386560 * System.Math.Pow(System.Math.Abs(jdr(i)), 6)) + System.Math.Pow(jdlt(i), 9) / (3158507520.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 8)) - System.Math.Pow(jdlt(i), 11) / (1716741734400.0# * System.Math.Pow(System.Math.Abs(jdr(i)), 10))
                            Else
                                Yo = jdlo(i) / 2 - System.Math.Pow(jdlo(i), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(i))) * System.Math.Abs(System.Math.Abs(jdr(i))))
                                Yt = jdlt(i) / 2 - System.Math.Pow(jdlt(i), 3) / (240 * System.Math.Abs(System.Math.Abs(jdr(i))) * System.Math.Abs(System.Math.Abs(jdr(i))))
                            End If
                            ' The tangent formula is the same as for intersection 1, now using w,
                            ' v, Yo and Yt of intersection i.
                            jdto(i) = (System.Math.Abs(jdr(i)) + v - (System.Math.Abs(jdr(i)) + w) * System.Math.Cos(B * System.Math.PI / 180)) / System.Math.Sin(B * System.Math.PI / 180) + Yo
                            jdtt(i) = (System.Math.Abs(jdr(i)) + w - (System.Math.Abs(jdr(i)) + v) * System.Math.Cos(B * System.Math.PI / 180)) / System.Math.Sin(B * System.Math.PI / 180) + Yt
                            ' jdl must be ready before the next iteration, whose jdlc uses jdl(i -
                            ' 1).
                            jdl(i) = 3.141592653589793 / 180 * B * System.Math.Abs(jdr(i)) + (jdlo(i) + jdlt(i)) / 2
                            ' Chainage runs along the curve, not the tangents. It goes from
                            ' jdlc(i-1) back to the curve start, along the whole curve, then
                            ' along the rest of the straight to point i. Example: jdlc(i-1) =
                            ' 500, both tangents 184.18, curve 361.80, distance 600 gives 500
                            ' - 184.18 + 361.80 + 415.82 = 1093.44.
                            jdlc(i) = jdlc(i - 1) - jdto(i - 1) + jdl(i - 1) + (clacJL(jdx(i) - jdx(i - 1), jdy(i) - jdy(i - 1)) - jdtt(i - 1))
                        Next
                        ' The end point gets its chainage the same way, from the last
                        ' intersection's curve.
                        jdlc(m) = jdlc(m - 1) - jdto(m - 1) + jdl(m - 1) + (clacJL(jdx(m) - jdx(m - 1), jdy(m) - jdy(m - 1)) - jdtt(m - 1))
                        Dim Counter As Integer
                        ' Four passes fill the four records of each intersection. Counter
                        ' starts at the slot of intersection 1 in each pass. It then jumps to
                        ' the same slot of the next intersection, i*4 plus the pass offset.
                        Counter = 1
                        For i = 1 To m - 1
                            ' First record: the curve start, jdto back from the intersection
                            ' along the incoming bearing plus 180°. sr and sh are the radius
                            ' at the start and end of the element that begins here, with 0
                            ' standing for a straight. This transition runs from straight to
                            ' jdr.
                            slc(Counter) = jdlc(i) - jdto(i)
                            ' The incoming tangent bearing, from i-1 to i, becomes the bearing of
                            ' the straight that ends at this curve start.
                            sn(Counter) = clacJD_xs(jdx(i) - jdx(i - 1), jdy(i) - jdy(i - 1))
                            ' This steps jdto back along the reversed bearing. With an incoming
                            ' bearing of 0°, jdto = 184.18 and jdx(i) = 1000, sx is cos 180° ×
                            ' 184.18 + 1000 = 815.82.
                            sx(Counter) = System.Math.Cos((DEG(sn(Counter)) + 180) * System.Math.PI / 180) * jdto(i) + jdx(i)
                            sy(Counter) = System.Math.Sin((DEG(sn(Counter)) + 180) * System.Math.PI / 180) * jdto(i) + jdy(i)
                            sr(Counter) = 0
                            ' sh = jdr makes the element that starts here run from a straight to
                            ' radius jdr. Its sign carries the turn direction.
                            sh(Counter) = jdr(i)

                            ' For i = 1 this gives 5, the first slot of intersection 2. With m = 3
                            ' the pass writes slots 1 and 5.
                            Counter = i * 4 + 1
                        Next
                        Counter = 2
                        For i = 1 To m - 1
                            ' With the example chainages, jdlc 1093.44 and jdto 184.18 put the
                            ' curve start at 909.26. With jdlo = 100 the arc then starts at
                            ' 1009.26.
                            slc(Counter) = slc(Counter - 1) + jdlo(i)
                            ' Second record: the start of the arc, jdlo past the curve start.
                            ' jszb gets the length, the start and end curvature (0 to 1/jdr),
                            ' and the start bearing and coordinates from the first record.
                            jszb(jdlo(i), 0, 1 / jdr(i), sn(Counter - 1), sx(Counter - 1), sy(Counter - 1), jdlo(i))
                            ' The bearing is read from Calc.n, not n. The local n declared at
                            ' the top of this method hides the module-level n, so plain n here
                            ' would be the last line index of the curve file. Calc.n, x and y
                            ' are all read straight after the jszb call.
                            sn(Counter) = DMS_xs(Calc.n)
                            ' The same jdr at both ends marks a constant-radius element starting
                            ' here.
                            sr(Counter) = jdr(i)
                            sh(Counter) = jdr(i)
                            sx(Counter) = x
                            sy(Counter) = y

                            ' This pass fills slots 2, 6, 10 and so on, one per intersection.
                            Counter = i * 4 + 2
                        Next
                        Counter = 3
                        For i = 1 To m - 1
                            ' Third record: the end of the arc, jdl - jdlt past the curve
                            ' start, which is taken from the first record two slots back. The
                            ' arc between has length jdl - jdlt - jdlo at the constant
                            ' curvature 1/jdr. Example: 361.80 - 100 = 261.80 past the curve
                            ' start.
                            slc(Counter) = slc(Counter - 2) + (jdl(i) - jdlt(i))
                            ' With the example curve the arc given to jszb is 361.80 - 100 - 100 =
                            ' 161.80 m. It starts from the bearing and point of the second record.
                            jszb(jdl(i) - jdlt(i) - jdlo(i), 1 / jdr(i), 1 / jdr(i), sn(Counter - 1), sx(Counter - 1), sy(Counter - 1), jdl(i) - jdlt(i) - jdlo(i))
                            sn(Counter) = DMS_xs(Calc.n)
                            ' sr = jdr with sh = 0 makes the element starting here run from radius
                            ' jdr down to a straight.
                            sr(Counter) = jdr(i)
                            sh(Counter) = 0
                            sx(Counter) = x
                            sy(Counter) = y
                            Counter = i * 4 + 3
                        Next
                        Counter = 4
                        For i = 1 To m - 1
                            ' Fourth record: the curve end, jdl past the curve start. The
                            ' transition runs from 1/jdr back to 0, and the element after it
                            ' is straight, so sr and sh are both 0.
                            slc(Counter) = jdlc(i) - jdto(i) + jdl(i)
                            ' Each pass starts from the record the previous pass wrote, so the
                            ' passes must run in the order 1 to 4. Reordering them would hand jszb
                            ' bearings and points that are still unset.
                            jszb(jdlt(i), 1 / jdr(i), 0, sn(Counter - 1), sx(Counter - 1), sy(Counter - 1), jdlt(i))
                            sn(Counter) = DMS_xs(Calc.n)
                            ' Both radii 0 mark the straight that runs on to the next
                            ' intersection's curve start. With the example numbers this record
                            ' sits at 909.26 + 361.80 = 1271.06.
                            sr(Counter) = 0
                            sh(Counter) = 0
                            sx(Counter) = x
                            sy(Counter) = y
                            ' After the last iteration Counter is (m-1)*4+4, the value zbiii is
                            ' taken from just below.
                            Counter = i * 4 + 4
                        Next
                        ' After the last pass Counter is (m-1)*4+4, so Counter - 3 is the
                        ' index of the end record and equals the upper bound of the arrays.
                        zbiii = Counter - 3
                        ' The end record sits 0.01 past the end chainage, so the end chainage
                        ' itself still falls below slc(zbiii); its coordinates are 0.
                        ' Chainages in this branch come from the start chainage plus lengths
                        ' along the line. They are not run through the break conversion used
                        ' in the element format.
                        slc(zbiii) = jdlc(m) + 0.01
                        sx(zbiii) = 0
                        sy(zbiii) = 0
                        sr(zbiii) = 0
                        sh(zbiii) = 0
                        ' The end record keeps the bearing of the last tangent, from intersection
                        ' m-1 to the end point.
                        sn(zbiii) = clacJD_xs(jdx(m) - jdx(m - 1), jdy(m) - jdy(m - 1))
                    Else
                        ' Element format: one line per element, plus an extra end record at
                        ' zbiii = n + 1.
                        zbiii = n + 1
                        ' ReDim clears the previous elements, so only this file's records remain,
                        ' indexed 0 to zbiii.
                        ReDim slc(zbiii)
                        ReDim sx(zbiii)
                        ReDim sy(zbiii)
                        ReDim sr(zbiii)
                        ReDim sh(zbiii)
                        ReDim sn(zbiii)
                        For i = 0 To zbiii - 1
                            ' Field 0 is the start chainage and field 1 the end chainage, read
                            ' from the last line only. Fields 2 and 3 are x and y, 4 the
                            ' bearing, and 5 and 6 the start and end radius.
                            Array = Split(Args(i), ",")
                            slc(i) = Array(0)
                            sx(i) = Array(2)
                            sy(i) = Array(3)
                            sn(i) = Array(4)
                            sr(i) = Array(5)
                            sh(i) = Array(6)
                        Next
                        ' The end record takes the last line's end chainage and zeros
                        ' elsewhere.
                        Array = Split(Args(zbiii - 1), ",")
                        slc(zbiii) = Array(1)
                        sx(zbiii) = 0
                        sy(zbiii) = 0
                        sn(zbiii) = 0
                        sr(zbiii) = 0
                        sh(zbiii) = 0
                        ' Convert each chainage from stake values with breaks to continuous
                        ' chainage, walking the breaks in file order. The extra end record is
                        ' converted too.
                        For i = 0 To zbiii
                            ' Without breaks every chainage stays as read from the file.
                            If bDl = True Then
                                ' Where dlc is negative, the stakes between dlz and dlq occur
                                ' twice along the line, and no test matches them. They keep the
                                ' chainage of their first occurrence; for example, stake 1995
                                ' becomes 1975, which lies between 1970 and 1980 and is left
                                ' there.
                                For j = 0 To ddd
                                    ' A value strictly between dlq and dlz can only occur
                                    ' where dlz is the larger, which is a stake skipped by the
                                    ' break. Exit Sub abandons the whole load here. No file
                                    ' after this one is read on this call, and their arrays
                                    ' keep whatever they held before.
                                    If slc(i) > dlq(j) And slc(i) < dlz(j) Then
                                        MsgBox("桩号不存在，请检查断链数据！", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "注意")
                                        ' On return, the slc entries before i are already
                                        ' continuous chainage, while this entry and the ones after
                                        ' it are still stake values.
                                        Exit Sub
                                    End If
                                    ' And binds tighter than Or, so this reads as (at or past
                                    ' dlz with dlc > 0) or (past dlq with dlc < 0). Example
                                    ' with the two breaks above: stake 2100 becomes 2080 at
                                    ' the first break and 2090 at the second. That equals 1000
                                    ' + 980 + 110 of real length from stake 0.
                                    If slc(i) >= dlz(j) And dlc(j) > 0 Or slc(i) > dlq(j) And dlc(j) < 0 Then
                                        ' Example with breaks 1000/1020 (dlc 20) and the rebased
                                        ' 1980/1970 (dlc -10): 1500 becomes 1480 and stays, being
                                        ' below 1980. Stake 1000 and stake 1020 both end at 1000.
                                        slc(i) = slc(i) - dlc(j)
                                    End If
                                Next
                                ' A negative result gets one more pass on its magnitude. Every
                                ' break whose dlz lies below |value| subtracts its dlc again.
                                If slc(i) < 0 Then
                                    ' This second pass compares magnitudes with dlz only, whatever
                                    ' the sign of dlc.
                                    For j = 0 To ddd
                                        If System.Math.Abs(slc(i)) > dlz(j) Then
                                            slc(i) = slc(i) - dlc(j)
                                        End If
                                    Next
                                End If
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            ' After this message slc and its partner arrays may be partly filled or partly
            ' converted. The vertical curve file is still read.
            MsgBox("读取平曲线参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\竖曲线参数.txt") = True Then
                '打开文件,文件流指针为document
                Dim document As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\竖曲线参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(document, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                document.Close()
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' An all-empty vertical file skips this branch, so sss and the grade arrays keep
                ' their previous contents.
                If n >= 0 Then
                    ' sss is the index of the last grade point. Lines are
                    ' chainage,elevation,radius. The first and last lines need only two
                    ' fields, since rg is 0 there.
                    sss = n
                    ' The three grade arrays are resized together to sss + 1 entries, which
                    ' discards the previous profile.
                    ReDim glc(sss)
                    ReDim bg(sss)
                    ReDim rg(sss)
                    Array = Split(Args(0), ",")
                    glc(0) = Array(0)
                    bg(0) = Array(1)
                    rg(0) = 0
                    ' With a single line, index 0 is read twice and sss = 0.
                    Array = Split(Args(n), ",")
                    glc(sss) = Array(0)
                    bg(sss) = Array(1)
                    rg(sss) = 0
                    For i = 1 To n - 1
                        Array = Split(Args(i), ",")
                        glc(i) = Array(0)
                        bg(i) = Array(1)
                        rg(i) = Array(2)
                    Next
                    ' Same break conversion, and the same abort on a stake inside a break, as
                    ' for the horizontal elements.
                    For i = 0 To sss
                        ' Each grade chainage goes through the same tests, in break order, as the
                        ' horizontal records.
                        If bDl = True Then
                            For j = 0 To ddd
                                If glc(i) > dlq(j) And glc(i) < dlz(j) Then
                                    MsgBox("桩号不存在，请检查断链数据！", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "注意")
                                    ' On return, the glc entries before i are converted and the
                                    ' rest are still stake values.
                                    Exit Sub
                                End If
                                If glc(i) >= dlz(j) And dlc(j) > 0 Or glc(i) > dlq(j) And dlc(j) < 0 Then
                                    glc(i) = glc(i) - dlc(j)
                                End If
                            Next
                            If glc(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(glc(i)) > dlz(j) Then
                                        glc(i) = glc(i) - dlc(j)
                                    End If
                                Next
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            ' When this shows, sss and the grade arrays keep whatever was set. Superelevation
            ' still loads.
            MsgBox("读取竖曲线参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\其他参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\其他参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                If UBound(Args) > 0 Then
                    ' Only the exact text 线性 gives cglxCalc = 0; anything else, 未设置 included,
                    ' gives 1. As above, UBound must exceed 0.
                    If Args(1) = "线性" Then
                        ' cglxCalc keeps its earlier value when the file is missing or holds a
                        ' single entry.
                        cglxCalc = 0
                    Else
                        cglxCalc = 1
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("读取其他参数中超高类型参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\超高参数.txt") = True Then
                Dim document As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\超高参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(document, System.Text.Encoding.Default)
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                document.Close()
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' An all-empty superelevation file skips this branch, so ccc and its arrays keep
                ' their previous contents.
                If n >= 0 Then
                    ' ccc = n + 1 leaves room for an extra record built from the end fields of
                    ' the last line.
                    ccc = n + 1
                    ' ck, cf, cu and cz share the index: one record per line, plus the end record
                    ' at ccc.
                    ReDim ck(ccc)
                    ReDim cf(ccc)
                    ReDim cu(ccc)
                    ReDim cz(ccc)
                    ' Each line needs at least six fields, since fields 4 and 5 feed the cz test.
                    ' Field 3 is read only from the last line.
                    For i = 0 To ccc - 1
                        Array = Split(Args(i), ",")
                        ' Field 0 is the start chainage, fields 1 and 2 are cf and cu in
                        ' percent, and field 3 is the end chainage. Fields 4 and 5 are the end
                        ' cf and cu in percent. Dividing by 100 turns 2 into 0.02.
                        ck(i) = Array(0)
                        ' Dividing by 100 turns the percent value into a fraction. Text that is
                        ' not a number throws to the message.
                        cf(i) = Array(1) / 100
                        cu(i) = Array(2) / 100
                        ' cz is 0 when the two averages are equal, 2 when the cf side average
                        ' is larger, and otherwise 1.
                        If (cf(i) + Array(4) / 100) / 2 = (cu(i) + Array(5) / 100) / 2 Then
                            ' Example: cf going from 2 to 2 and cu from 3 to 1 both average 0.02,
                            ' so cz = 0. With cu going from 3 to 3 the cu average would be 0.03,
                            ' giving cz = 1.
                            cz(i) = 0
                        ElseIf (cf(i) + Array(4) / 100) / 2 > (cu(i) + Array(5) / 100) / 2 Then
                            cz(i) = 2
                        Else
                            cz(i) = 1
                        End If
                    Next
                    ' Only the last line's end fields are stored, so the end of each other
                    ' line is taken to be the start of the next.
                    Array = Split(Args(ccc - 1), ",")
                    ck(ccc) = Array(3)
                    cf(ccc) = Array(4) / 100
                    cu(ccc) = Array(5) / 100
                    ' cf(ccc) and cu(ccc) already hold fields 4 and 5, so each average here equals
                    ' that end value. Example: end values of 2 and 3 give 0.02 against 0.03, so cz
                    ' = 1.
                    If (cf(ccc) + Array(4) / 100) / 2 = (cu(ccc) + Array(5) / 100) / 2 Then
                        cz(ccc) = 0
                    ElseIf (cf(ccc) + Array(4) / 100) / 2 > (cu(ccc) + Array(5) / 100) / 2 Then
                        cz(ccc) = 2
                    Else
                        cz(ccc) = 1
                    End If
                    ' Same break conversion and abort as for the horizontal elements, the
                    ' extra record included.
                    For i = 0 To ccc
                        If bDl = True Then
                            For j = 0 To ddd
                                If ck(i) > dlq(j) And ck(i) < dlz(j) Then
                                    MsgBox("桩号不存在，请检查断链数据！", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "注意")
                                    ' On return, the ck entries before i are converted and the
                                    ' rest are still stake values.
                                    Exit Sub
                                End If
                                If ck(i) >= dlz(j) And dlc(j) > 0 Or ck(i) > dlq(j) And dlc(j) < 0 Then
                                    ck(i) = ck(i) - dlc(j)
                                End If
                            Next
                            If ck(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(ck(i)) > dlz(j) Then
                                        ck(i) = ck(i) - dlc(j)
                                    End If
                                Next
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            ' cf, cu and cz may be partly filled when this shows. The widening file is still read.
            MsgBox("读取超高参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\超高宽度参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\超高宽度参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' An all-empty widening file skips this branch, so cgkdi and the widening arrays
                ' keep their previous contents.
                If n >= 0 Then
                    ' cgkdi = n + 1 leaves room for an end record taken from the last line.
                    cgkdi = n + 1
                    ' All seven widening arrays share the index: one record per line, plus the end
                    ' record.
                    ReDim cklc(cgkdi)
                    ReDim czk(cgkdi)
                    ReDim clkz(cgkdi)
                    ReDim clky(cgkdi)
                    ReDim cjkz(cgkdi)
                    ReDim cjky(cgkdi)
                    ReDim cjp(cgkdi)
                    For i = 0 To cgkdi - 1
                        Array = Split(Args(i), ",")
                        ' Each line needs twelve fields. Field 0 is the start chainage and 1
                        ' the end chainage, 2 is czk, and 3 to 6 are the start values of clkz,
                        ' clky, cjkz and cjky. Fields 7 to 10 are their end values and 11 is
                        ' cjp in percent. czk and cjp have no separate end value.
                        cklc(i) = Array(0)
                        ' czk has one field per line, so the end record repeats the last line's
                        ' value.
                        czk(i) = Array(2)
                        clkz(i) = Array(3)
                        clky(i) = Array(4)
                        cjkz(i) = Array(5)
                        cjky(i) = Array(6)
                        ' Example: 2 becomes 0.02. Like czk, cjp has one field per line.
                        cjp(i) = Array(11) / 100
                    Next
                    ' Only the last line's end values are kept, so each line's end is taken
                    ' from the start of the next.
                    Array = Split(Args(cgkdi - 1), ",")
                    ' The end chainage comes from field 1 of the last line. It goes through the
                    ' break conversion like the other entries.
                    cklc(cgkdi) = Array(1)
                    czk(cgkdi) = Array(2)
                    ' Fields 7 to 10 are used only here, for the end record.
                    clkz(cgkdi) = Array(7)
                    clky(cgkdi) = Array(8)
                    cjkz(cgkdi) = Array(9)
                    cjky(cgkdi) = Array(10)
                    cjp(cgkdi) = Array(11) / 100
                    ' Same break conversion and abort as for the horizontal elements.
                    For i = 0 To cgkdi
                        If bDl = True Then
                            For j = 0 To ddd
                                If cklc(i) > dlq(j) And cklc(i) < dlz(j) Then
                                    MsgBox("桩号不存在，请检查断链数据！", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "注意")
                                    ' On return, the cklc entries before i are converted and the
                                    ' later ones are not.
                                    Exit Sub
                                End If
                                If cklc(i) >= dlz(j) And dlc(j) > 0 Or cklc(i) > dlq(j) And dlc(j) < 0 Then
                                    cklc(i) = cklc(i) - dlc(j)
                                End If
                            Next
                            If cklc(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(cklc(i)) > dlz(j) Then
                                        cklc(i) = cklc(i) - dlc(j)
                                    End If
                                Next
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            ' The widening arrays may be partly filled when this shows. The slope files are still
            ' read.
            MsgBox("读取超高宽度参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\其他参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\其他参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                If UBound(Args) > 0 Then
                    If Args(2) <> "未设置" Then
                        ' CDbl then CInt rounds half to even, so 2.5 gives 2 and 3.5 gives 4. When
                        ' the line holds 未设置, tftj is left as it was.
                        tftj = CInt(CDbl(Args(2)))
                    End If
                    If Args(3) <> "未设置" Then
                        ' wftj picks the Case for both cut files and tftj the Case for both fill
                        ' files. Both are read here, before any slope file.
                        wftj = CInt(CDbl(Args(3)))
                    End If
                End If
            End If
        Catch ex As Exception
            ' When this shows, tftj and wftj may still hold values from an earlier load, and the
            ' slope files are parsed with them.
            MsgBox("读取其他参数中填挖方最大边坡参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\左幅填方参数.txt") = True Then
                '打开文件,文件流指针为document
                Dim document As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\左幅填方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(document, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                document.Close()
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If

                End While
                ' An all-empty file skips this branch, so tzi and every tz array keep the values
                ' of the previous load.
                If n >= 0 Then
                    ' tzi = n + 1, so index tzi is never filled from the file. It stays 0 from
                    ' the ReDim, but the break loop below converts it too.
                    tzi = n + 1
                    ' The q side has 15 arrays: tzkq, then k, p and g for each of tiers o, t, s
                    ' and f, and only k and p for tier v. That gives 1 + 4 × 3 + 2 = 15.
                    ReDim tzkq(tzi)
                    ReDim tzkoq(tzi)
                    ReDim tzpoq(tzi)
                    ReDim tzgoq(tzi)
                    ReDim tzktq(tzi)
                    ReDim tzptq(tzi)
                    ReDim tzgtq(tzi)
                    ReDim tzksq(tzi)
                    ReDim tzpsq(tzi)
                    ReDim tzgsq(tzi)
                    ReDim tzkfq(tzi)
                    ReDim tzpfq(tzi)
                    ReDim tzgfq(tzi)
                    ReDim tzkvq(tzi)
                    ReDim tzpvq(tzi)
                    ' The z side mirrors the q side, with the same 15 names ending in z.
                    ReDim tzkz(tzi)
                    ReDim tzkoz(tzi)
                    ReDim tzpoz(tzi)
                    ReDim tzgoz(tzi)
                    ReDim tzktz(tzi)
                    ReDim tzptz(tzi)
                    ReDim tzgtz(tzi)
                    ReDim tzksz(tzi)
                    ReDim tzpsz(tzi)
                    ReDim tzgsz(tzi)
                    ReDim tzkfz(tzi)
                    ReDim tzpfz(tzi)
                    ReDim tzgfz(tzi)
                    ReDim tzkvz(tzi)
                    ReDim tzpvz(tzi)
                    ' The arrays are sized for all five tiers, but only those of the chosen
                    ' count are filled; the rest keep 0 from the ReDim.
                    For i = 0 To tzi - 1
                        Array = Split(Args(i), ",")
                        ' tftj fixes the layout: each line holds 6 × tftj fields. The first 3
                        ' × tftj go to the arrays ending in q, and the rest, in the same
                        ' order, to those ending in z. Example: tftj = 2 gives 12 fields, with
                        ' the second half starting at field 6. A tftj outside 1 to 5 matches
                        ' no Case, so every entry stays 0.
                        Select Case tftj
                            ' Case 1 has three fields per half (k, ko and po), and the z half
                            ' starts at field 3: six fields in all.
                            Case 1
                                tzkq(i) = Array(0)
                                tzkoq(i) = Array(1)
                                tzpoq(i) = Array(2)
                                tzkz(i) = Array(3)
                                tzkoz(i) = Array(4)
                                tzpoz(i) = Array(5)
                            ' Case 2 adds g for tier o, then k and p for tier t. That is six
                            ' fields per half, with the z half starting at field 6.
                            Case 2
                                tzkq(i) = Array(0)
                                tzkoq(i) = Array(1)
                                tzpoq(i) = Array(2)
                                tzgoq(i) = Array(3)
                                tzktq(i) = Array(4)
                                tzptq(i) = Array(5)

                                tzkz(i) = Array(6)
                                tzkoz(i) = Array(7)
                                tzpoz(i) = Array(8)
                                tzgoz(i) = Array(9)
                                tzktz(i) = Array(10)
                                tzptz(i) = Array(11)
                            ' Case 3 adds g for tier t and k and p for tier s. That is nine fields
                            ' per half, the z half at field 9, 18 in all.
                            Case 3
                                tzkq(i) = Array(0)
                                tzkoq(i) = Array(1)
                                tzpoq(i) = Array(2)
                                tzgoq(i) = Array(3)
                                tzktq(i) = Array(4)
                                tzptq(i) = Array(5)
                                tzgtq(i) = Array(6)
                                tzksq(i) = Array(7)
                                tzpsq(i) = Array(8)

                                tzkz(i) = Array(9)
                                tzkoz(i) = Array(10)
                                tzpoz(i) = Array(11)
                                tzgoz(i) = Array(12)
                                tzktz(i) = Array(13)
                                tzptz(i) = Array(14)
                                tzgtz(i) = Array(15)
                                tzksz(i) = Array(16)
                                tzpsz(i) = Array(17)
                            ' Case 4 adds g for tier s and k and p for tier f. That is twelve per
                            ' half, the z half at field 12, 24 in all.
                            Case 4
                                tzkq(i) = Array(0)
                                tzkoq(i) = Array(1)
                                tzpoq(i) = Array(2)
                                tzgoq(i) = Array(3)
                                tzktq(i) = Array(4)
                                tzptq(i) = Array(5)
                                tzgtq(i) = Array(6)
                                tzksq(i) = Array(7)
                                tzpsq(i) = Array(8)
                                tzgsq(i) = Array(9)
                                tzkfq(i) = Array(10)
                                tzpfq(i) = Array(11)

                                tzkz(i) = Array(12)
                                tzkoz(i) = Array(13)
                                tzpoz(i) = Array(14)
                                tzgoz(i) = Array(15)
                                tzktz(i) = Array(16)
                                tzptz(i) = Array(17)
                                tzgtz(i) = Array(18)
                                tzksz(i) = Array(19)
                                tzpsz(i) = Array(20)
                                tzgsz(i) = Array(21)
                                tzkfz(i) = Array(22)
                                tzpfz(i) = Array(23)
                            ' Case 5 adds g for tier f and k and p for tier v: fifteen per half,
                            ' the z half at field 15, 30 in all. Tier v has no g entry in either
                            ' half.
                            Case 5
                                tzkq(i) = Array(0)
                                tzkoq(i) = Array(1)
                                tzpoq(i) = Array(2)
                                tzgoq(i) = Array(3)
                                tzktq(i) = Array(4)
                                tzptq(i) = Array(5)
                                tzgtq(i) = Array(6)
                                tzksq(i) = Array(7)
                                tzpsq(i) = Array(8)
                                tzgsq(i) = Array(9)
                                tzkfq(i) = Array(10)
                                tzpfq(i) = Array(11)
                                tzgfq(i) = Array(12)
                                tzkvq(i) = Array(13)
                                tzpvq(i) = Array(14)

                                tzkz(i) = Array(15)
                                tzkoz(i) = Array(16)
                                tzpoz(i) = Array(17)
                                tzgoz(i) = Array(18)
                                tzktz(i) = Array(19)
                                tzptz(i) = Array(20)
                                tzgtz(i) = Array(21)
                                tzksz(i) = Array(22)
                                tzpsz(i) = Array(23)
                                tzgsz(i) = Array(24)
                                tzkfz(i) = Array(25)
                                tzpfz(i) = Array(26)
                                tzgfz(i) = Array(27)
                                tzkvz(i) = Array(28)
                                tzpvz(i) = Array(29)
                        End Select
                    Next
                    '如果有断链
                    If bDl = True Then
                        ' Only tzkq and tzkz go through the break shift. Unlike the curve
                        ' files, a value is shifted by every break whose dlq it exceeds,
                        ' whatever the sign of dlc. There is no abort for a stake inside a
                        ' break.
                        For i = 0 To tzi '先处理起点
                            For j = 0 To ddd
                                ' Example with the rebased breaks 1000/1020 (dlc 20) and 1980/1970
                                ' (dlc -10): 2100 becomes 2080, which is past 1980, so it ends at
                                ' 2090. A stake of 1010 becomes 990 here, where the curve files
                                ' would stop the load.
                                If tzkq(i) > dlq(j) Then
                                    tzkq(i) = tzkq(i) - dlc(j)
                                End If
                            Next
                            ' A negative value gets a second pass on its magnitude. Once a
                            ' break matches, the value is stored as its magnitude less dlc,
                            ' and later breaks test that positive value.
                            If tzkq(i) < 0 Then
                                For j = 0 To ddd
                                    ' For one break the first test matches magnitudes past dlq.
                                    ' The second test reads tzkq(i) again, so it sees the value
                                    ' the first test may have just changed.
                                    If System.Math.Abs(tzkq(i)) > dlq(j) Then
                                        tzkq(i) = System.Math.Abs(tzkq(i)) - dlc(j)
                                    End If
                                    ' A match stores a positive value. Breaks after it therefore
                                    ' meet a value that is no longer negative.
                                    If System.Math.Abs(tzkq(i)) > dlz(j) And System.Math.Abs(tzkq(i)) <= dlq(j) Then
                                        tzkq(i) = System.Math.Abs(tzkq(i)) - dlc(j)
                                    End If
                                Next
                            End If
                            '处理终点
                            For j = 0 To ddd
                                ' The end chainage is shifted the same way as the start.
                                If tzkz(i) > dlq(j) Then
                                    ' The end of each row is converted apart from its start.
                                    ' Example: a row from 1500 to 2100 becomes 1480 to 2090.
                                    tzkz(i) = tzkz(i) - dlc(j)
                                End If
                            Next
                            If tzkz(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(tzkz(i)) > dlq(j) Then
                                        tzkz(i) = System.Math.Abs(tzkz(i)) - dlc(j)
                                    End If
                                    If System.Math.Abs(tzkz(i)) > dlz(j) And System.Math.Abs(tzkz(i)) <= dlq(j) Then
                                        tzkz(i) = System.Math.Abs(tzkz(i)) - dlc(j)
                                    End If
                                Next
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            ' The tz arrays may be partly filled or partly shifted when this shows. The right fill
            ' file is still read.
            MsgBox("读取左幅填方参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\右幅填方参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\右幅填方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' An all-empty right fill file skips this branch, so tyi and the ty arrays keep
                ' their previous contents.
                If n >= 0 Then
                    ' Same sizing as the left fill file; index tyi stays 0 and is still
                    ' converted.
                    tyi = n + 1
                    ' The ty arrays use the same 15 names per side as the left fill, with the ty
                    ' prefix.
                    ReDim tykq(tyi)
                    ReDim tykoq(tyi)
                    ReDim typoq(tyi)
                    ReDim tygoq(tyi)
                    ReDim tyktq(tyi)
                    ReDim typtq(tyi)
                    ReDim tygtq(tyi)
                    ReDim tyksq(tyi)
                    ReDim typsq(tyi)
                    ReDim tygsq(tyi)
                    ReDim tykfq(tyi)
                    ReDim typfq(tyi)
                    ReDim tygfq(tyi)
                    ReDim tykvq(tyi)
                    ReDim typvq(tyi)
                    ReDim tykz(tyi)
                    ReDim tykoz(tyi)
                    ReDim typoz(tyi)
                    ReDim tygoz(tyi)
                    ReDim tyktz(tyi)
                    ReDim typtz(tyi)
                    ReDim tygtz(tyi)
                    ReDim tyksz(tyi)
                    ReDim typsz(tyi)
                    ReDim tygsz(tyi)
                    ReDim tykfz(tyi)
                    ReDim typfz(tyi)
                    ReDim tygfz(tyi)
                    ReDim tykvz(tyi)
                    ReDim typvz(tyi)
                    For i = 0 To tyi - 1
                        Array = Split(Args(i), ",")
                        ' The right side also uses tftj, so both fill files need the same
                        ' number of fields per line.
                        Select Case tftj
                            ' Case 1 has six fields, with the z half starting at field 3, as on
                            ' the left.
                            Case 1
                                tykq(i) = Array(0)
                                tykoq(i) = Array(1)
                                typoq(i) = Array(2)
                                tykz(i) = Array(3)
                                tykoz(i) = Array(4)
                                typoz(i) = Array(5)
                            ' Case 2 has twelve fields, with the z half starting at field 6.
                            Case 2
                                tykq(i) = Array(0)
                                tykoq(i) = Array(1)
                                typoq(i) = Array(2)
                                tygoq(i) = Array(3)
                                tyktq(i) = Array(4)
                                typtq(i) = Array(5)

                                tykz(i) = Array(6)
                                tykoz(i) = Array(7)
                                typoz(i) = Array(8)
                                tygoz(i) = Array(9)
                                tyktz(i) = Array(10)
                                typtz(i) = Array(11)
                            ' Case 3 has 18 fields, with the z half starting at field 9.
                            Case 3
                                tykq(i) = Array(0)
                                tykoq(i) = Array(1)
                                typoq(i) = Array(2)
                                tygoq(i) = Array(3)
                                tyktq(i) = Array(4)
                                typtq(i) = Array(5)
                                tygtq(i) = Array(6)
                                tyksq(i) = Array(7)
                                typsq(i) = Array(8)

                                tykz(i) = Array(9)
                                tykoz(i) = Array(10)
                                typoz(i) = Array(11)
                                tygoz(i) = Array(12)
                                tyktz(i) = Array(13)
                                typtz(i) = Array(14)
                                tygtz(i) = Array(15)
                                tyksz(i) = Array(16)
                                typsz(i) = Array(17)
                            ' Case 4 has 24 fields, with the z half starting at field 12.
                            Case 4
                                tykq(i) = Array(0)
                                tykoq(i) = Array(1)
                                typoq(i) = Array(2)
                                tygoq(i) = Array(3)
                                tyktq(i) = Array(4)
                                typtq(i) = Array(5)
                                tygtq(i) = Array(6)
                                tyksq(i) = Array(7)
                                typsq(i) = Array(8)
                                tygsq(i) = Array(9)
                                tykfq(i) = Array(10)
                                typfq(i) = Array(11)

                                tykz(i) = Array(12)
                                tykoz(i) = Array(13)
                                typoz(i) = Array(14)
                                tygoz(i) = Array(15)
                                tyktz(i) = Array(16)
                                typtz(i) = Array(17)
                                tygtz(i) = Array(18)
                                tyksz(i) = Array(19)
                                typsz(i) = Array(20)
                                tygsz(i) = Array(21)
                                tykfz(i) = Array(22)
                                typfz(i) = Array(23)
                            ' Case 5 has 30 fields, with the z half starting at field 15. There is
                            ' no g entry for tier v.
                            Case 5
                                tykq(i) = Array(0)
                                tykoq(i) = Array(1)
                                typoq(i) = Array(2)
                                tygoq(i) = Array(3)
                                tyktq(i) = Array(4)
                                typtq(i) = Array(5)
                                tygtq(i) = Array(6)
                                tyksq(i) = Array(7)
                                typsq(i) = Array(8)
                                tygsq(i) = Array(9)
                                tykfq(i) = Array(10)
                                typfq(i) = Array(11)
                                tygfq(i) = Array(12)
                                tykvq(i) = Array(13)
                                typvq(i) = Array(14)

                                tykz(i) = Array(15)
                                tykoz(i) = Array(16)
                                typoz(i) = Array(17)
                                tygoz(i) = Array(18)
                                tyktz(i) = Array(19)
                                typtz(i) = Array(20)
                                tygtz(i) = Array(21)
                                tyksz(i) = Array(22)
                                typsz(i) = Array(23)
                                tygsz(i) = Array(24)
                                tykfz(i) = Array(25)
                                typfz(i) = Array(26)
                                tygfz(i) = Array(27)
                                tykvz(i) = Array(28)
                                typvz(i) = Array(29)
                        End Select
                    Next
                    '如果有断链
                    If bDl = True Then
                        ' Same break shift as for the left fill file.
                        For i = 0 To tyi '先处理起点
                            For j = 0 To ddd
                                ' Example: with the breaks above, 1500 becomes 1480 and 1020
                                ' becomes 1000, as on the left side.
                                If tykq(i) > dlq(j) Then
                                    tykq(i) = tykq(i) - dlc(j)
                                End If
                            Next
                            ' The same two tests run in the same order for each break, so the
                            ' second test sees what the first one stored.
                            If tykq(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(tykq(i)) > dlq(j) Then
                                        tykq(i) = System.Math.Abs(tykq(i)) - dlc(j)
                                    End If
                                    If System.Math.Abs(tykq(i)) > dlz(j) And System.Math.Abs(tykq(i)) <= dlq(j) Then
                                        tykq(i) = System.Math.Abs(tykq(i)) - dlc(j)
                                    End If
                                Next
                            End If
                            '处理终点
                            For j = 0 To ddd
                                If tykz(i) > dlq(j) Then
                                    tykz(i) = tykz(i) - dlc(j)
                                End If
                            Next
                            If tykz(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(tykz(i)) > dlq(j) Then
                                        tykz(i) = System.Math.Abs(tykz(i)) - dlc(j)
                                    End If
                                    If System.Math.Abs(tykz(i)) > dlz(j) And System.Math.Abs(tykz(i)) <= dlq(j) Then
                                        tykz(i) = System.Math.Abs(tykz(i)) - dlc(j)
                                    End If
                                Next
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            ' The ty arrays may be partly filled when this shows. The cut files are still read.
            MsgBox("读取右幅填方参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\左幅挖方参数.txt") = True Then
                '打开文件,文件流指针为document
                Dim document As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\左幅挖方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(document, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                document.Close()
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' An all-empty left cut file skips this branch, so wzi and the wz arrays keep
                ' their previous contents.
                If n >= 0 Then
                    ' wzi = n + 1; as for fill, index wzi stays 0 and is still converted.
                    wzi = n + 1
                    ' Each side has 30 arrays: wzkq, then k, p and g for tiers o, t, s, f, v, x,
                    ' e, h and n, and only k and p for tier z. That gives 1 + 9 × 3 + 2 = 30.
                    ReDim wzkq(wzi)
                    ReDim wzkoq(wzi)
                    ReDim wzpoq(wzi)
                    ReDim wzgoq(wzi)
                    ReDim wzktq(wzi)
                    ReDim wzptq(wzi)
                    ReDim wzgtq(wzi)
                    ReDim wzksq(wzi)
                    ReDim wzpsq(wzi)
                    ReDim wzgsq(wzi)
                    ReDim wzkfq(wzi)
                    ReDim wzpfq(wzi)
                    ReDim wzgfq(wzi)
                    ReDim wzkvq(wzi)
                    ReDim wzpvq(wzi)
                    ReDim wzgvq(wzi)
                    ReDim wzkxq(wzi)
                    ReDim wzpxq(wzi)
                    ReDim wzgxq(wzi)
                    ReDim wzkeq(wzi)
                    ReDim wzpeq(wzi)
                    ReDim wzgeq(wzi)
                    ReDim wzkhq(wzi)
                    ReDim wzphq(wzi)
                    ReDim wzghq(wzi)
                    ReDim wzknq(wzi)
                    ReDim wzpnq(wzi)
                    ReDim wzgnq(wzi)
                    ReDim wzkzq(wzi)
                    ReDim wzpzq(wzi)

                    ' The z side repeats the same 30 names with a final z.
                    ReDim wzkz(wzi)
                    ReDim wzkoz(wzi)
                    ReDim wzpoz(wzi)
                    ReDim wzgoz(wzi)
                    ReDim wzktz(wzi)
                    ReDim wzptz(wzi)
                    ReDim wzgtz(wzi)
                    ReDim wzksz(wzi)
                    ReDim wzpsz(wzi)
                    ReDim wzgsz(wzi)
                    ReDim wzkfz(wzi)
                    ReDim wzpfz(wzi)
                    ReDim wzgfz(wzi)
                    ReDim wzkvz(wzi)
                    ReDim wzpvz(wzi)
                    ReDim wzgvz(wzi)
                    ReDim wzkxz(wzi)
                    ReDim wzpxz(wzi)
                    ReDim wzgxz(wzi)
                    ReDim wzkez(wzi)
                    ReDim wzpez(wzi)
                    ReDim wzgez(wzi)
                    ReDim wzkhz(wzi)
                    ReDim wzphz(wzi)
                    ReDim wzghz(wzi)
                    ReDim wzknz(wzi)
                    ReDim wzpnz(wzi)
                    ReDim wzgnz(wzi)
                    ReDim wzkzz(wzi)
                    ReDim wzpzz(wzi)
                    For i = 0 To wzi - 1
                        Array = Split(Args(i), ",")
                        ' wftj fixes the layout, from 1 to 10: each line holds 6 × wftj
                        ' fields. The first 3 × wftj go to the arrays ending in q, and the
                        ' rest, in the same order, to those ending in z. Example: wftj = 10
                        ' gives 60 fields, with the second half starting at field 30. Any
                        ' other value matches no Case and leaves the arrays at 0.
                        Select Case wftj
                            ' Case 1 has six fields, with the z half starting at field 3.
                            Case 1
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzkz(i) = Array(3)
                                wzkoz(i) = Array(4)
                                wzpoz(i) = Array(5)
                            ' Case 2 has twelve fields, with the z half starting at field 6.
                            Case 2
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)

                                wzkz(i) = Array(6)
                                wzkoz(i) = Array(7)
                                wzpoz(i) = Array(8)
                                wzgoz(i) = Array(9)
                                wzktz(i) = Array(10)
                                wzptz(i) = Array(11)
                            ' Case 3 has 18 fields, with the z half starting at field 9.
                            Case 3
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)

                                wzkz(i) = Array(9)
                                wzkoz(i) = Array(10)
                                wzpoz(i) = Array(11)
                                wzgoz(i) = Array(12)
                                wzktz(i) = Array(13)
                                wzptz(i) = Array(14)
                                wzgtz(i) = Array(15)
                                wzksz(i) = Array(16)
                                wzpsz(i) = Array(17)
                            ' Case 4 has 24 fields, with the z half starting at field 12.
                            Case 4
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)
                                wzgsq(i) = Array(9)
                                wzkfq(i) = Array(10)
                                wzpfq(i) = Array(11)

                                wzkz(i) = Array(12)
                                wzkoz(i) = Array(13)
                                wzpoz(i) = Array(14)
                                wzgoz(i) = Array(15)
                                wzktz(i) = Array(16)
                                wzptz(i) = Array(17)
                                wzgtz(i) = Array(18)
                                wzksz(i) = Array(19)
                                wzpsz(i) = Array(20)
                                wzgsz(i) = Array(21)
                                wzkfz(i) = Array(22)
                                wzpfz(i) = Array(23)
                            ' Case 5 has 30 fields, with the z half starting at field 15. From
                            ' here the cut layout goes past the widest fill layout.
                            Case 5
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)
                                wzgsq(i) = Array(9)
                                wzkfq(i) = Array(10)
                                wzpfq(i) = Array(11)
                                wzgfq(i) = Array(12)
                                wzkvq(i) = Array(13)
                                wzpvq(i) = Array(14)

                                wzkz(i) = Array(15)
                                wzkoz(i) = Array(16)
                                wzpoz(i) = Array(17)
                                wzgoz(i) = Array(18)
                                wzktz(i) = Array(19)
                                wzptz(i) = Array(20)
                                wzgtz(i) = Array(21)
                                wzksz(i) = Array(22)
                                wzpsz(i) = Array(23)
                                wzgsz(i) = Array(24)
                                wzkfz(i) = Array(25)
                                wzpfz(i) = Array(26)
                                wzgfz(i) = Array(27)
                                wzkvz(i) = Array(28)
                                wzpvz(i) = Array(29)
                            ' Case 6 adds g for tier v and k and p for tier x: 36 fields, with the
                            ' z half starting at field 18.
                            Case 6
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)
                                wzgsq(i) = Array(9)
                                wzkfq(i) = Array(10)
                                wzpfq(i) = Array(11)
                                wzgfq(i) = Array(12)
                                wzkvq(i) = Array(13)
                                wzpvq(i) = Array(14)
                                wzgvq(i) = Array(15)
                                wzkxq(i) = Array(16)
                                wzpxq(i) = Array(17)

                                wzkz(i) = Array(18)
                                wzkoz(i) = Array(19)
                                wzpoz(i) = Array(20)
                                wzgoz(i) = Array(21)
                                wzktz(i) = Array(22)
                                wzptz(i) = Array(23)
                                wzgtz(i) = Array(24)
                                wzksz(i) = Array(25)
                                wzpsz(i) = Array(26)
                                wzgsz(i) = Array(27)
                                wzkfz(i) = Array(28)
                                wzpfz(i) = Array(29)
                                wzgfz(i) = Array(30)
                                wzkvz(i) = Array(31)
                                wzpvz(i) = Array(32)
                                wzgvz(i) = Array(33)
                                wzkxz(i) = Array(34)
                                wzpxz(i) = Array(35)
                            ' Case 7 adds g for tier x and k and p for tier e: 42 fields, with the
                            ' z half starting at field 21.
                            Case 7
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)
                                wzgsq(i) = Array(9)
                                wzkfq(i) = Array(10)
                                wzpfq(i) = Array(11)
                                wzgfq(i) = Array(12)
                                wzkvq(i) = Array(13)
                                wzpvq(i) = Array(14)
                                wzgvq(i) = Array(15)
                                wzkxq(i) = Array(16)
                                wzpxq(i) = Array(17)
                                wzgxq(i) = Array(18)
                                wzkeq(i) = Array(19)
                                wzpeq(i) = Array(20)

                                wzkz(i) = Array(21)
                                wzkoz(i) = Array(22)
                                wzpoz(i) = Array(23)
                                wzgoz(i) = Array(24)
                                wzktz(i) = Array(25)
                                wzptz(i) = Array(26)
                                wzgtz(i) = Array(27)
                                wzksz(i) = Array(28)
                                wzpsz(i) = Array(29)
                                wzgsz(i) = Array(30)
                                wzkfz(i) = Array(31)
                                wzpfz(i) = Array(32)
                                wzgfz(i) = Array(33)
                                wzkvz(i) = Array(34)
                                wzpvz(i) = Array(35)
                                wzgvz(i) = Array(36)
                                wzkxz(i) = Array(37)
                                wzpxz(i) = Array(38)
                                wzgxz(i) = Array(39)
                                wzkez(i) = Array(40)
                                wzpez(i) = Array(41)
                            ' Case 8 adds g for tier e and k and p for tier h: 48 fields, with the
                            ' z half starting at field 24.
                            Case 8
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)
                                wzgsq(i) = Array(9)
                                wzkfq(i) = Array(10)
                                wzpfq(i) = Array(11)
                                wzgfq(i) = Array(12)
                                wzkvq(i) = Array(13)
                                wzpvq(i) = Array(14)
                                wzgvq(i) = Array(15)
                                wzkxq(i) = Array(16)
                                wzpxq(i) = Array(17)
                                wzgxq(i) = Array(18)
                                wzkeq(i) = Array(19)
                                wzpeq(i) = Array(20)
                                wzgeq(i) = Array(21)
                                wzkhq(i) = Array(22)
                                wzphq(i) = Array(23)

                                wzkz(i) = Array(24)
                                wzkoz(i) = Array(25)
                                wzpoz(i) = Array(26)
                                wzgoz(i) = Array(27)
                                wzktz(i) = Array(28)
                                wzptz(i) = Array(29)
                                wzgtz(i) = Array(30)
                                wzksz(i) = Array(31)
                                wzpsz(i) = Array(32)
                                wzgsz(i) = Array(33)
                                wzkfz(i) = Array(34)
                                wzpfz(i) = Array(35)
                                wzgfz(i) = Array(36)
                                wzkvz(i) = Array(37)
                                wzpvz(i) = Array(38)
                                wzgvz(i) = Array(39)
                                wzkxz(i) = Array(40)
                                wzpxz(i) = Array(41)
                                wzgxz(i) = Array(42)
                                wzkez(i) = Array(43)
                                wzpez(i) = Array(44)
                                wzgez(i) = Array(45)
                                wzkhz(i) = Array(46)
                                wzphz(i) = Array(47)
                            ' Case 9 adds g for tier h and k and p for tier n: 54 fields, with the
                            ' z half starting at field 27.
                            Case 9
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)
                                wzgsq(i) = Array(9)
                                wzkfq(i) = Array(10)
                                wzpfq(i) = Array(11)
                                wzgfq(i) = Array(12)
                                wzkvq(i) = Array(13)
                                wzpvq(i) = Array(14)
                                wzgvq(i) = Array(15)
                                wzkxq(i) = Array(16)
                                wzpxq(i) = Array(17)
                                wzgxq(i) = Array(18)
                                wzkeq(i) = Array(19)
                                wzpeq(i) = Array(20)
                                wzgeq(i) = Array(21)
                                wzkhq(i) = Array(22)
                                wzphq(i) = Array(23)
                                wzghq(i) = Array(24)
                                wzknq(i) = Array(25)
                                wzpnq(i) = Array(26)

                                wzkz(i) = Array(27)
                                wzkoz(i) = Array(28)
                                wzpoz(i) = Array(29)
                                wzgoz(i) = Array(30)
                                wzktz(i) = Array(31)
                                wzptz(i) = Array(32)
                                wzgtz(i) = Array(33)
                                wzksz(i) = Array(34)
                                wzpsz(i) = Array(35)
                                wzgsz(i) = Array(36)
                                wzkfz(i) = Array(37)
                                wzpfz(i) = Array(38)
                                wzgfz(i) = Array(39)
                                wzkvz(i) = Array(40)
                                wzpvz(i) = Array(41)
                                wzgvz(i) = Array(42)
                                wzkxz(i) = Array(43)
                                wzpxz(i) = Array(44)
                                wzgxz(i) = Array(45)
                                wzkez(i) = Array(46)
                                wzpez(i) = Array(47)
                                wzgez(i) = Array(48)
                                wzkhz(i) = Array(49)
                                wzphz(i) = Array(50)
                                wzghz(i) = Array(51)
                                wzknz(i) = Array(52)
                                wzpnz(i) = Array(53)
                            ' Case 10 adds g for tier n and k and p for tier z: 60 fields, with
                            ' the z half starting at field 30. Tier z has no g entry.
                            Case 10
                                wzkq(i) = Array(0)
                                wzkoq(i) = Array(1)
                                wzpoq(i) = Array(2)
                                wzgoq(i) = Array(3)
                                wzktq(i) = Array(4)
                                wzptq(i) = Array(5)
                                wzgtq(i) = Array(6)
                                wzksq(i) = Array(7)
                                wzpsq(i) = Array(8)
                                wzgsq(i) = Array(9)
                                wzkfq(i) = Array(10)
                                wzpfq(i) = Array(11)
                                wzgfq(i) = Array(12)
                                wzkvq(i) = Array(13)
                                wzpvq(i) = Array(14)
                                wzgvq(i) = Array(15)
                                wzkxq(i) = Array(16)
                                wzpxq(i) = Array(17)
                                wzgxq(i) = Array(18)
                                wzkeq(i) = Array(19)
                                wzpeq(i) = Array(20)
                                wzgeq(i) = Array(21)
                                wzkhq(i) = Array(22)
                                wzphq(i) = Array(23)
                                wzghq(i) = Array(24)
                                wzknq(i) = Array(25)
                                wzpnq(i) = Array(26)
                                wzgnq(i) = Array(27)
                                wzkzq(i) = Array(28)
                                wzpzq(i) = Array(29)

                                wzkz(i) = Array(30)
                                wzkoz(i) = Array(31)
                                wzpoz(i) = Array(32)
                                wzgoz(i) = Array(33)
                                wzktz(i) = Array(34)
                                wzptz(i) = Array(35)
                                wzgtz(i) = Array(36)
                                wzksz(i) = Array(37)
                                wzpsz(i) = Array(38)
                                wzgsz(i) = Array(39)
                                wzkfz(i) = Array(40)
                                wzpfz(i) = Array(41)
                                wzgfz(i) = Array(42)
                                wzkvz(i) = Array(43)
                                wzpvz(i) = Array(44)
                                wzgvz(i) = Array(45)
                                wzkxz(i) = Array(46)
                                wzpxz(i) = Array(47)
                                wzgxz(i) = Array(48)
                                wzkez(i) = Array(49)
                                wzpez(i) = Array(50)
                                wzgez(i) = Array(51)
                                wzkhz(i) = Array(52)
                                wzphz(i) = Array(53)
                                wzghz(i) = Array(54)
                                wzknz(i) = Array(55)
                                wzpnz(i) = Array(56)
                                wzgnz(i) = Array(57)
                                wzkzz(i) = Array(58)
                                wzpzz(i) = Array(59)
                        End Select
                    Next
                    '如果有断链
                    If bDl = True Then
                        ' Same break shift as for the fill files, with no abort for a stake
                        ' inside a break.
                        For i = 0 To wzi '先处理起点
                            For j = 0 To ddd
                                ' Example: 1010, inside the first break, becomes 990 instead of
                                ' stopping the load.
                                If wzkq(i) > dlq(j) Then
                                    wzkq(i) = wzkq(i) - dlc(j)
                                End If
                            Next
                            ' The second pass on a negative value works as in the fill files, each
                            ' test re-reading the value the previous one may have changed.
                            If wzkq(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(wzkq(i)) > dlq(j) Then
                                        wzkq(i) = System.Math.Abs(wzkq(i)) - dlc(j)
                                    End If
                                    If System.Math.Abs(wzkq(i)) > dlz(j) And System.Math.Abs(wzkq(i)) <= dlq(j) Then
                                        wzkq(i) = System.Math.Abs(wzkq(i)) - dlc(j)
                                    End If
                                Next
                            End If
                            '处理终点
                            For j = 0 To ddd
                                If wzkz(i) > dlq(j) Then
                                    wzkz(i) = wzkz(i) - dlc(j)
                                End If
                            Next
                            If wzkz(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(wzkz(i)) > dlq(j) Then
                                        wzkz(i) = System.Math.Abs(wzkz(i)) - dlc(j)
                                    End If
                                    If System.Math.Abs(wzkz(i)) > dlz(j) And System.Math.Abs(wzkz(i)) <= dlq(j) Then
                                        wzkz(i) = System.Math.Abs(wzkz(i)) - dlc(j)
                                    End If
                                Next
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            ' The wz arrays may be partly filled or partly shifted when this shows. The right cut
            ' file is still read.
            MsgBox("读取左幅挖方参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
        '*************************************************************
        Try
            '判断文件的存在
            If System.IO.File.Exists(AppPath + "参数文件\" & openFileName + "\右幅挖方参数.txt") = True Then
                '打开文件
                Dim afile As New System.IO.FileStream(AppPath + "参数文件\" & openFileName + "\右幅挖方参数.txt", IO.FileMode.Open)
                Dim reader As New System.IO.StreamReader(afile, System.Text.Encoding.Default)
                '将目标文本展开到Args列表中
                Dim Args() As String = Split(reader.ReadToEnd().ToString, vbCrLf)
                reader.Close()
                afile.Close()
                '将各方面内容保存到对应自定义的变量中
                n = UBound(Args)
                While Args(n) = ""
                    n = n - 1
                    If n < 0 Then
                        Exit While
                    End If
                End While
                ' An all-empty right cut file skips this branch, so wyi and the wy arrays keep
                ' their previous contents.
                If n >= 0 Then
                    ' Same sizing as the left cut file; index wyi stays 0 and is still
                    ' converted.
                    wyi = n + 1
                    ' The wy arrays use the same 30 names per side as the left cut, with the wy
                    ' prefix.
                    ReDim wykq(wyi)
                    ReDim wykoq(wyi)
                    ReDim wypoq(wyi)
                    ReDim wygoq(wyi)
                    ReDim wyktq(wyi)
                    ReDim wyptq(wyi)
                    ReDim wygtq(wyi)
                    ReDim wyksq(wyi)
                    ReDim wypsq(wyi)
                    ReDim wygsq(wyi)
                    ReDim wykfq(wyi)
                    ReDim wypfq(wyi)
                    ReDim wygfq(wyi)
                    ReDim wykvq(wyi)
                    ReDim wypvq(wyi)
                    ReDim wygvq(wyi)
                    ReDim wykxq(wyi)
                    ReDim wypxq(wyi)
                    ReDim wygxq(wyi)
                    ReDim wykeq(wyi)
                    ReDim wypeq(wyi)
                    ReDim wygeq(wyi)
                    ReDim wykhq(wyi)
                    ReDim wyphq(wyi)
                    ReDim wyghq(wyi)
                    ReDim wyknq(wyi)
                    ReDim wypnq(wyi)
                    ReDim wygnq(wyi)
                    ReDim wykzq(wyi)
                    ReDim wypzq(wyi)

                    ReDim wykz(wyi)
                    ReDim wykoz(wyi)
                    ReDim wypoz(wyi)
                    ReDim wygoz(wyi)
                    ReDim wyktz(wyi)
                    ReDim wyptz(wyi)
                    ReDim wygtz(wyi)
                    ReDim wyksz(wyi)
                    ReDim wypsz(wyi)
                    ReDim wygsz(wyi)
                    ReDim wykfz(wyi)
                    ReDim wypfz(wyi)
                    ReDim wygfz(wyi)
                    ReDim wykvz(wyi)
                    ReDim wypvz(wyi)
                    ReDim wygvz(wyi)
                    ReDim wykxz(wyi)
                    ReDim wypxz(wyi)
                    ReDim wygxz(wyi)
                    ReDim wykez(wyi)
                    ReDim wypez(wyi)
                    ReDim wygez(wyi)
                    ReDim wykhz(wyi)
                    ReDim wyphz(wyi)
                    ReDim wyghz(wyi)
                    ReDim wyknz(wyi)
                    ReDim wypnz(wyi)
                    ReDim wygnz(wyi)
                    ReDim wykzz(wyi)
                    ReDim wypzz(wyi)
                    For i = 0 To wyi - 1
                        Array = Split(Args(i), ",")
                        ' The right side also uses wftj, so both cut files need the same
                        ' number of fields per line.
                        Select Case wftj
                            ' Case 1 has six fields, with the z half starting at field 3, as on
                            ' the left.
                            Case 1
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wykz(i) = Array(3)
                                wykoz(i) = Array(4)
                                wypoz(i) = Array(5)
                            ' Case 2 has twelve fields, with the z half starting at field 6.
                            Case 2
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)

                                wykz(i) = Array(6)
                                wykoz(i) = Array(7)
                                wypoz(i) = Array(8)
                                wygoz(i) = Array(9)
                                wyktz(i) = Array(10)
                                wyptz(i) = Array(11)
                            ' Case 3 has 18 fields, with the z half starting at field 9.
                            Case 3
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)

                                wykz(i) = Array(9)
                                wykoz(i) = Array(10)
                                wypoz(i) = Array(11)
                                wygoz(i) = Array(12)
                                wyktz(i) = Array(13)
                                wyptz(i) = Array(14)
                                wygtz(i) = Array(15)
                                wyksz(i) = Array(16)
                                wypsz(i) = Array(17)
                            ' Case 4 has 24 fields, with the z half starting at field 12.
                            Case 4
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)
                                wygsq(i) = Array(9)
                                wykfq(i) = Array(10)
                                wypfq(i) = Array(11)

                                wykz(i) = Array(12)
                                wykoz(i) = Array(13)
                                wypoz(i) = Array(14)
                                wygoz(i) = Array(15)
                                wyktz(i) = Array(16)
                                wyptz(i) = Array(17)
                                wygtz(i) = Array(18)
                                wyksz(i) = Array(19)
                                wypsz(i) = Array(20)
                                wygsz(i) = Array(21)
                                wykfz(i) = Array(22)
                                wypfz(i) = Array(23)
                            ' Case 5 has 30 fields, with the z half starting at field 15.
                            Case 5
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)
                                wygsq(i) = Array(9)
                                wykfq(i) = Array(10)
                                wypfq(i) = Array(11)
                                wygfq(i) = Array(12)
                                wykvq(i) = Array(13)
                                wypvq(i) = Array(14)

                                wykz(i) = Array(15)
                                wykoz(i) = Array(16)
                                wypoz(i) = Array(17)
                                wygoz(i) = Array(18)
                                wyktz(i) = Array(19)
                                wyptz(i) = Array(20)
                                wygtz(i) = Array(21)
                                wyksz(i) = Array(22)
                                wypsz(i) = Array(23)
                                wygsz(i) = Array(24)
                                wykfz(i) = Array(25)
                                wypfz(i) = Array(26)
                                wygfz(i) = Array(27)
                                wykvz(i) = Array(28)
                                wypvz(i) = Array(29)
                            ' Case 6 has 36 fields, with the z half starting at field 18.
                            Case 6
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)
                                wygsq(i) = Array(9)
                                wykfq(i) = Array(10)
                                wypfq(i) = Array(11)
                                wygfq(i) = Array(12)
                                wykvq(i) = Array(13)
                                wypvq(i) = Array(14)
                                wygvq(i) = Array(15)
                                wykxq(i) = Array(16)
                                wypxq(i) = Array(17)

                                wykz(i) = Array(18)
                                wykoz(i) = Array(19)
                                wypoz(i) = Array(20)
                                wygoz(i) = Array(21)
                                wyktz(i) = Array(22)
                                wyptz(i) = Array(23)
                                wygtz(i) = Array(24)
                                wyksz(i) = Array(25)
                                wypsz(i) = Array(26)
                                wygsz(i) = Array(27)
                                wykfz(i) = Array(28)
                                wypfz(i) = Array(29)
                                wygfz(i) = Array(30)
                                wykvz(i) = Array(31)
                                wypvz(i) = Array(32)
                                wygvz(i) = Array(33)
                                wykxz(i) = Array(34)
                                wypxz(i) = Array(35)
                            ' Case 7 has 42 fields, with the z half starting at field 21.
                            Case 7
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)
                                wygsq(i) = Array(9)
                                wykfq(i) = Array(10)
                                wypfq(i) = Array(11)
                                wygfq(i) = Array(12)
                                wykvq(i) = Array(13)
                                wypvq(i) = Array(14)
                                wygvq(i) = Array(15)
                                wykxq(i) = Array(16)
                                wypxq(i) = Array(17)
                                wygxq(i) = Array(18)
                                wykeq(i) = Array(19)
                                wypeq(i) = Array(20)

                                wykz(i) = Array(21)
                                wykoz(i) = Array(22)
                                wypoz(i) = Array(23)
                                wygoz(i) = Array(24)
                                wyktz(i) = Array(25)
                                wyptz(i) = Array(26)
                                wygtz(i) = Array(27)
                                wyksz(i) = Array(28)
                                wypsz(i) = Array(29)
                                wygsz(i) = Array(30)
                                wykfz(i) = Array(31)
                                wypfz(i) = Array(32)
                                wygfz(i) = Array(33)
                                wykvz(i) = Array(34)
                                wypvz(i) = Array(35)
                                wygvz(i) = Array(36)
                                wykxz(i) = Array(37)
                                wypxz(i) = Array(38)
                                wygxz(i) = Array(39)
                                wykez(i) = Array(40)
                                wypez(i) = Array(41)
                            ' Case 8 has 48 fields, with the z half starting at field 24.
                            Case 8
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)
                                wygsq(i) = Array(9)
                                wykfq(i) = Array(10)
                                wypfq(i) = Array(11)
                                wygfq(i) = Array(12)
                                wykvq(i) = Array(13)
                                wypvq(i) = Array(14)
                                wygvq(i) = Array(15)
                                wykxq(i) = Array(16)
                                wypxq(i) = Array(17)
                                wygxq(i) = Array(18)
                                wykeq(i) = Array(19)
                                wypeq(i) = Array(20)
                                wygeq(i) = Array(21)
                                wykhq(i) = Array(22)
                                wyphq(i) = Array(23)

                                wykz(i) = Array(24)
                                wykoz(i) = Array(25)
                                wypoz(i) = Array(26)
                                wygoz(i) = Array(27)
                                wyktz(i) = Array(28)
                                wyptz(i) = Array(29)
                                wygtz(i) = Array(30)
                                wyksz(i) = Array(31)
                                wypsz(i) = Array(32)
                                wygsz(i) = Array(33)
                                wykfz(i) = Array(34)
                                wypfz(i) = Array(35)
                                wygfz(i) = Array(36)
                                wykvz(i) = Array(37)
                                wypvz(i) = Array(38)
                                wygvz(i) = Array(39)
                                wykxz(i) = Array(40)
                                wypxz(i) = Array(41)
                                wygxz(i) = Array(42)
                                wykez(i) = Array(43)
                                wypez(i) = Array(44)
                                wygez(i) = Array(45)
                                wykhz(i) = Array(46)
                                wyphz(i) = Array(47)
                            ' Case 9 has 54 fields, with the z half starting at field 27.
                            Case 9
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)
                                wygsq(i) = Array(9)
                                wykfq(i) = Array(10)
                                wypfq(i) = Array(11)
                                wygfq(i) = Array(12)
                                wykvq(i) = Array(13)
                                wypvq(i) = Array(14)
                                wygvq(i) = Array(15)
                                wykxq(i) = Array(16)
                                wypxq(i) = Array(17)
                                wygxq(i) = Array(18)
                                wykeq(i) = Array(19)
                                wypeq(i) = Array(20)
                                wygeq(i) = Array(21)
                                wykhq(i) = Array(22)
                                wyphq(i) = Array(23)
                                wyghq(i) = Array(24)
                                wyknq(i) = Array(25)
                                wypnq(i) = Array(26)

                                wykz(i) = Array(27)
                                wykoz(i) = Array(28)
                                wypoz(i) = Array(29)
                                wygoz(i) = Array(30)
                                wyktz(i) = Array(31)
                                wyptz(i) = Array(32)
                                wygtz(i) = Array(33)
                                wyksz(i) = Array(34)
                                wypsz(i) = Array(35)
                                wygsz(i) = Array(36)
                                wykfz(i) = Array(37)
                                wypfz(i) = Array(38)
                                wygfz(i) = Array(39)
                                wykvz(i) = Array(40)
                                wypvz(i) = Array(41)
                                wygvz(i) = Array(42)
                                wykxz(i) = Array(43)
                                wypxz(i) = Array(44)
                                wygxz(i) = Array(45)
                                wykez(i) = Array(46)
                                wypez(i) = Array(47)
                                wygez(i) = Array(48)
                                wykhz(i) = Array(49)
                                wyphz(i) = Array(50)
                                wyghz(i) = Array(51)
                                wyknz(i) = Array(52)
                                wypnz(i) = Array(53)
                            ' Case 10 has 60 fields, with the z half starting at field 30. Tier z
                            ' has no g entry.
                            Case 10
                                wykq(i) = Array(0)
                                wykoq(i) = Array(1)
                                wypoq(i) = Array(2)
                                wygoq(i) = Array(3)
                                wyktq(i) = Array(4)
                                wyptq(i) = Array(5)
                                wygtq(i) = Array(6)
                                wyksq(i) = Array(7)
                                wypsq(i) = Array(8)
                                wygsq(i) = Array(9)
                                wykfq(i) = Array(10)
                                wypfq(i) = Array(11)
                                wygfq(i) = Array(12)
                                wykvq(i) = Array(13)
                                wypvq(i) = Array(14)
                                wygvq(i) = Array(15)
                                wykxq(i) = Array(16)
                                wypxq(i) = Array(17)
                                wygxq(i) = Array(18)
                                wykeq(i) = Array(19)
                                wypeq(i) = Array(20)
                                wygeq(i) = Array(21)
                                wykhq(i) = Array(22)
                                wyphq(i) = Array(23)
                                wyghq(i) = Array(24)
                                wyknq(i) = Array(25)
                                wypnq(i) = Array(26)
                                wygnq(i) = Array(27)
                                wykzq(i) = Array(28)
                                wypzq(i) = Array(29)

                                wykz(i) = Array(30)
                                wykoz(i) = Array(31)
                                wypoz(i) = Array(32)
                                wygoz(i) = Array(33)
                                wyktz(i) = Array(34)
                                wyptz(i) = Array(35)
                                wygtz(i) = Array(36)
                                wyksz(i) = Array(37)
                                wypsz(i) = Array(38)
                                wygsz(i) = Array(39)
                                wykfz(i) = Array(40)
                                wypfz(i) = Array(41)
                                wygfz(i) = Array(42)
                                wykvz(i) = Array(43)
                                wypvz(i) = Array(44)
                                wygvz(i) = Array(45)
                                wykxz(i) = Array(46)
                                wypxz(i) = Array(47)
                                wygxz(i) = Array(48)
                                wykez(i) = Array(49)
                                wypez(i) = Array(50)
                                wygez(i) = Array(51)
                                wykhz(i) = Array(52)
                                wyphz(i) = Array(53)
                                wyghz(i) = Array(54)
                                wyknz(i) = Array(55)
                                wypnz(i) = Array(56)
                                wygnz(i) = Array(57)
                                wykzz(i) = Array(58)
                                wypzz(i) = Array(59)
                        End Select
                    Next
                    '如果有断链
                    If bDl = True Then
                        ' Same break shift as for the left cut file.
                        For i = 0 To wyi '先处理起点
                            For j = 0 To ddd
                                ' Example: 2100 ends at 2090 and 1010 at 990, as in the other
                                ' slope files.
                                If wykq(i) > dlq(j) Then
                                    wykq(i) = wykq(i) - dlc(j)
                                End If
                            Next
                            If wykq(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(wykq(i)) > dlq(j) Then
                                        wykq(i) = System.Math.Abs(wykq(i)) - dlc(j)
                                    End If
                                    If System.Math.Abs(wykq(i)) > dlz(j) And System.Math.Abs(wykq(i)) <= dlq(j) Then
                                        wykq(i) = System.Math.Abs(wykq(i)) - dlc(j)
                                    End If
                                Next
                            End If
                            '处理终点
                            For j = 0 To ddd
                                If wykz(i) > dlq(j) Then
                                    wykz(i) = wykz(i) - dlc(j)
                                End If
                            Next
                            If wykz(i) < 0 Then
                                For j = 0 To ddd
                                    If System.Math.Abs(wykz(i)) > dlq(j) Then
                                        wykz(i) = System.Math.Abs(wykz(i)) - dlc(j)
                                    End If
                                    If System.Math.Abs(wykz(i)) > dlz(j) And System.Math.Abs(wykz(i)) <= dlq(j) Then
                                        wykz(i) = System.Math.Abs(wykz(i)) - dlc(j)
                                    End If
                                Next
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            ' This is the last block. After its message, or after a normal read, the method
            ' returns with whatever each file left.
            MsgBox("读取右幅挖方参数错误！", MsgBoxStyle.OkOnly, "错误")
        End Try
    End Sub
End Module
