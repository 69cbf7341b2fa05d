' Collects one horizontal-alignment element (start and end mileage, start X and Y, start azimuth,
' start and end radius) from text boxes and stores it as a comma-separated record in the project's
' 平曲线参数.txt. When lstIndex is negative the record is appended, and the load handler reads the last
' record back, applies the bDl correction loops and calls jszbJm to prefill the next element from
' that element's end point. jszbJm leaves its results in x, y and n, which the load handler then
' reads. When lstIndex is zero or more the record goes through insertTxt and no prefill happens.
' Saving, inserting and cancelling each end by showing a new frmJmPqx and disposing this form.
Imports System.IO
Imports System.Text

Public Class frmNewJM

    Private Sub butJmAddOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJmAddOK.Click
        Dim tempQdlc, tempZdlc As Double
        Dim tempStrQdlc, tempStrZdlc, tempStrFwj, tempStrQdr, tempStrZdr, tempStrX, tempStrY As String
        Dim tempFile As StreamWriter
        tempQdlc = Val(txtJmAddQdlc.Text.Trim)  '用户输入的值
        tempZdlc = Val(txtJmAddZdlc.Text.Trim)
        tempStrQdlc = txtJmAddQdlc.Text.Trim   '原来文本里的值
        tempStrZdlc = txtJmAddZdlc.Text.Trim
        tempStrX = txtJmAddX.Text.Trim
        tempStrY = txtJmAddY.Text.Trim
        tempStrFwj = txtJmAddFwj.Text.Trim
        tempStrQdr = txtJmAddQdr.Text.Trim
        tempStrZdr = txtJmAddZdr.Text.Trim
        If tempStrQdlc = "" Then
            MsgBox("起点里程不能为空！", , "提示")
            Exit Sub
        ElseIf tempStrZdlc = "" Then
            MsgBox("终点里程不能为空！", , "提示")
            Exit Sub
        ElseIf tempStrX = "" Then
            MsgBox("起点X坐标不能为空！", , "提示")
            Exit Sub
        ElseIf tempStrY = "" Then
            MsgBox("起点Y坐标不能为空！", , "提示")
            Exit Sub
        ElseIf tempStrFwj = "" Then
            MsgBox("起点方位角不能为空！", , "提示")
            Exit Sub
        ElseIf tempStrQdr = "" Then
            MsgBox("起点半径不能为空！", , "提示")
            Exit Sub
        ElseIf tempStrZdr = "" Then
            MsgBox("终点半径不能为空！", , "提示")
            Exit Sub
        ElseIf IsNumeric(tempStrQdlc) And IsNumeric(tempStrZdlc) And IsNumeric(tempStrX) And IsNumeric(tempStrY) And IsNumeric(tempStrFwj) And IsNumeric(tempStrQdr) And IsNumeric(tempStrZdr) And InStr(tempStrQdlc & tempStrZdlc & tempStrX & tempStrY & tempStrFwj & tempStrQdr & tempStrZdr, ",") = 0 Then
            Cursor.Current = Cursors.WaitCursor
        Else
            MsgBox("参数应为数字！", , "提示")
            Exit Sub
        End If
        If lstIndex < 0 Then
            '执行添加
            tempFile = New StreamWriter(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
            Try
                tempFile.WriteLine(tempStrQdlc & "," & tempStrZdlc & "," & tempStrX & "," & tempStrY & "," & tempStrFwj & "," & tempStrQdr & "," & tempStrZdr)
            Catch ex As Exception
                Throw
            Finally
                tempFile.Close()
            End Try
            Cursor.Current = Cursors.Default  '恢复鼠标指针为正常状态

            If MsgBox("保存成功。" & "点击'是'继续添加，点击'否'关闭本窗口并返回。", MsgBoxStyle.YesNo, "提示") = vbYes Then
                ' Yes reruns the load handler, which now finds the line just written as the last
                ' record and prefills the next element from its end point.
                frmNewJM_Load(sender, e)
            Else
                Dim tempNewFrmJMFile As frmJmPqx
                tempNewFrmJMFile = New frmJmPqx
                tempNewFrmJMFile.Show()
                Me.Dispose()
            End If
        Else
            '执行插入
            insertTxt(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", lstIndex, tempStrQdlc & "," & tempStrZdlc & "," & tempStrX & "," & tempStrY & "," & tempStrFwj & "," & tempStrQdr & "," & tempStrZdr)
            Dim tempInsertFrmJMFile As frmJmPqx
            tempInsertFrmJMFile = New frmJmPqx
            tempInsertFrmJMFile.Show()
            Me.Dispose()
        End If
        Cursor.Current = Cursors.Default  '恢复鼠标指针为正常状态
    End Sub

    ''' <summary>
    ''' Returns to a new frmJmPqx without writing anything.
    ''' </summary>
    Private Sub butJmAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butJmAddCancel.Click
        Dim tempNewFrmJMFile As frmJmPqx
        tempNewFrmJMFile = New frmJmPqx
        tempNewFrmJMFile.Show()
        Me.Dispose()
    End Sub

    Private Sub frmNewJM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor '更改鼠标指针形状

        Dim juliFile As String
        '确定上一个线元起、终点里程及终点方位角
        Dim filestream As New FileStream(AppPath & "参数文件\" & openFileName & "\平曲线参数.txt", FileMode.Open)
        Dim streamreader As StreamReader = New StreamReader(filestream, Encoding.Default)
        juliFile = streamreader.ReadToEnd.ToString
        streamreader.Close()
        filestream.Close()
        '一定要先确定里程文件内有数据
        If juliFile = "" Then

        ElseIf lstIndex < 0 Then
            Dim juliFileGroup(), juliLastLine() As String
            Dim lastZhm, lastZdlc As Double
            Dim i As Integer
            '将文本读为数组顺序为：起点里程。。。
            juliFileGroup = Split(juliFile, vbCrLf)
            ' Each record ends with CrLf, so Split leaves an empty last element and the last
            ' record sits at Length - 2: text a CrLf b CrLf splits into a, b and an empty string,
            ' and index 1 gives b.
            juliLastLine = Split(juliFileGroup(juliFileGroup.Length - 2), ",")
            '将最后一行内容赋给数组
            lastZhm = juliLastLine(0)
            lastZdlc = juliLastLine(1)

            Dim qdx, qdy, qdfwj, qdr, zdr As Double
            qdx = juliLastLine(2)
            qdy = juliLastLine(3)
            qdfwj = juliLastLine(4)
            qdr = juliLastLine(5)
            zdr = juliLastLine(6)

            '判断是否有断链
            If bDl = True Then
                For i = 0 To ddd
                    If lastZhm > dlq(i) And lastZhm < dlz(i) Then
                        MsgBox("桩号不存在，请检查断链数据！", 48, "注意")
                        Exit Sub
                    ElseIf lastZhm > dlz(i) And dlc(i) > 0 Or lastZhm > dlq(i) And dlc(i) < 0 Then
                        lastZhm = lastZhm - dlc(i)
                    End If
                Next
                ' A negative result is retried with its absolute value against each entry where
                ' dlz(i) < |value| <= dlq(i), subtracting dlc(i) again.
                If lastZhm < 0 Then
                    For i = 0 To ddd
                        If Math.Abs(lastZhm) > dlz(i) And Math.Abs(lastZhm) <= dlq(i) Then
                            lastZhm = Math.Abs(lastZhm) - dlc(i)
                        End If
                    Next
                End If
                'lastZdlc 为初次加断链时原终点里程
                For i = 0 To ddd
                    If lastZdlc > dlq(i) And lastZdlc < dlz(i) Then
                        MsgBox("桩号不存在，请检查断链数据！", 48, "注意")
                        Exit Sub
                    ElseIf lastZdlc > dlz(i) And dlc(i) > 0 Or lastZdlc > dlq(i) And dlc(i) < 0 Then
                        lastZdlc = lastZdlc - dlc(i)
                    End If
                Next
                If lastZdlc < 0 Then
                    For i = 0 To ddd
                        If Math.Abs(lastZdlc) > dlz(i) And Math.Abs(lastZdlc) <= dlq(i) Then
                            lastZdlc = Math.Abs(lastZdlc) - dlc(i)
                        End If
                    Next
                End If
            End If

            '计算终点坐标和终点方位角
            jszbJm(lastZdlc - lastZhm, qdr, zdr, qdfwj, qdx, qdy)
            ' The next element starts where this one ends: its start mileage is this end mileage
            ' and its start radius is this end radius, while the end fields are left blank for the
            ' user.
            txtJmAddQdlc.Text = lastZdlc
            txtJmAddZdlc.Text = ""
            txtJmAddX.Text = x
            txtJmAddY.Text = y
            txtJmAddFwj.Text = n
            txtJmAddQdr.Text = zdr
            txtJmAddZdr.Text = ""
            txtJmAddZdlc.Focus()
        End If
        Cursor.Current = Cursors.Default  '恢复鼠标指针为正常状态
    End Sub

    '外推桩号计算方法
    Private Sub jszbJm(ByVal o As Double, ByVal tempR As Double, ByVal tempH As Double, ByVal nn As Double, ByVal xx As Double, ByVal yy As Double)
        ' Integrates a curve of length o whose curvature changes linearly from 1/tempR to 1/tempH,
        ' starting at (xx, yy) with heading DEG(nn) in degrees.
        o = Math.Abs(o)

        ' A radius of 0 stays 0, so it adds no curvature term.
        If Not tempR = 0 Then
            tempR = 1 / tempR
        End If
        If Not tempH = 0 Then
            tempH = 1 / tempH
        End If
        Dim i As Double
        Dim j As Integer
        Dim k As Double
        ' Simpson's rule over 2j = 192 steps; the heading at fraction t is DEG(nn) + (k·t +
        ' 2·tempR)·(o/2)·t radians, converted to degrees.
        j = 96
        i = j

        k = tempH - tempR
        ' The end heading adds the average curvature times the length: with tempR 0, tempH 1/100
        ' and o 50, k is 0.01 and n grows by 0.01·50·90/π ≈ 14.324 degrees, that is 0.25 radians.
        n = DEG(nn) + (k + 2 * tempR) * o * 90 / Math.PI
        ' x and y first hold the cos and sin sums at the 96 odd points t = (2i-1)/192, before
        ' being overwritten with the final coordinates.
        x = 0
        y = 0

        Dim tempx As Double
        Dim tempy As Double

        tempx = 0
        tempy = 0

        While i > 0
            x = x + Math.Cos(((DEG(nn) + ((k * (2 * i - 1) / (2 * j) + 2 * tempR) * (o / 2) * (2 * i - 1) / (2 * j)) * 180 / Math.PI)) * Math.PI / 180)
            y = y + Math.Sin(((DEG(nn) + ((k * (2 * i - 1) / (2 * j) + 2 * tempR) * (o / 2) * (2 * i - 1) / (2 * j)) * 180 / Math.PI)) * Math.PI / 180)
            i = i - 1
        End While

        ' The even interior points t = i/96, for i from 95 down to 1, take weight 2; the endpoints
        ' t = 0 and t = 1 are added below.
        i = j - 1
        While i > 0
            tempx = tempx + Math.Cos((DEG(nn) + ((k * i / j + 2 * tempR) * (o / 2) * (i / j) * 180 / Math.PI)) * Math.PI / 180)
            tempy = tempy + Math.Sin((DEG(nn) + ((k * i / j + 2 * tempR) * (o / 2) * (i / j) * 180 / Math.PI)) * Math.PI / 180)
            i = i - 1
        End While

        ' h/3 with h = o/192 gives o/(6j); the end term uses n while it is still in decimal
        ' degrees, so DMS_xs must run only afterwards.
        x = xx + (o / (6 * j)) * (Math.Cos(DEG(nn) * Math.PI / 180) + 4 * x + 2 * tempx + Math.Cos(n * Math.PI / 180))
        y = yy + (o / (6 * j)) * (Math.Sin(DEG(nn) * Math.PI / 180) + 4 * y + 2 * tempy + Math.Sin(n * Math.PI / 180))

        ' Int floors, so adding 0.0005 rounds to three decimals with halves going up: 1.23456
        ' gives Int(1235.06)/1000 = 1.235.
        x = Int((x + 0.0005) * 1000) / 1000
        y = Int((y + 0.0005) * 1000) / 1000
        n = DMS_xs(n)
    End Sub
End Class
