' Main window of a road stakeout tool: its menus open the other tool forms, and it runs three
' calculations that work through the shared Calc module. The station step reads station and
' backsight coordinates, either typed in or taken from the coordinate lists, and fills the
' backsight result boxes. The stakeout step turns a chainage, offset and angle into arguments for
' Calc.pdqx and then Calc.jsfs. The inverse step sets the measured point and calls Calc.jsfs. Each
' calculation enables its Save button, and each save appends one timestamped line to a text file
' under AppPath and then disables the button again.
Option Strict Off
Option Explicit On 
Imports System.IO
Imports System.Text
Public Class frmMain
#Region " Windows 窗体设计器生成的代码 "

    Public Shared Sub Main()
        ' The default instance of frmMain becomes the application's main form, so closing or
        ' disposing it ends the message loop.
        Application.Run(frmMain)
    End Sub

#End Region

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim frm As New frmZp
        frm.Show()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim frm As New frmProject
        frm.Show()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Disposing the main form closes it, and with it the whole application, not just this
        ' window.
        Me.Dispose()
    End Sub
    
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frm As New frmHfjh
        frm.Show()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim frm As New frmZbzs
        frm.Show()
    End Sub
    ' 测站计算
    Private Sub butHsCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHsCalc.Click
        Dim czx, czy As Double
        Dim hsx, hsy As Double

        ' Each flag stays True only when both of its coordinates came from the library lists; the
        ' flags then decide whether library values are written back to the boxes.
        Dim czxBoth As Boolean = True   '交互状态(由两控件交互)
        Dim hsxBoth As Boolean = True

        '若测站坐标填写，并且为数值，读取
        If (txtCzX.Text.Trim <> "") Then
            If Not (IsNumeric(txtCzX.Text.Trim)) Then
                MsgBox("测站X坐标必须为数字！", 0, "提示") : Return
            End If
            ' Option Strict Off lets the trimmed-numeric check be followed by an implicit
            ' String-to-Double conversion of the raw text.
            czx = txtCzX.Text
            czxBoth = False
        Else '若未输入坐标，从坐标库读取
            ' With an empty box and no list entry the click ends silently, with no message.
            If comCz.Text = "" Then Return
            ' SelectedIndex is used as a direct index into Calc.dxdX, so the list order must match
            ' the order of that array.
            czx = Calc.dxdX(comCz.SelectedIndex) '数据赋值
        End If

        If (txtCzY.Text.Trim <> "") Then
            If Not (IsNumeric(txtCzY.Text.Trim)) Then
                MsgBox("测站Y坐标必须为数字！", 0, "提示") : Return
            End If
            czy = txtCzY.Text
            czxBoth = False
        Else '若未输入坐标，从坐标库读取
            If comCz.Text = "" Then Return
            czy = Calc.dxdY(comCz.SelectedIndex) '数据赋值
        End If

        If (txtHsX.Text.Trim <> "") Then
            If Not (IsNumeric(txtHsX.Text.Trim)) Then
                MsgBox("后视X坐标必须为数字！", 0, "提示") : Return
            End If
            hsx = txtHsX.Text
            hsxBoth = False
        Else '若未输入坐标，从坐标库读取
            If comHs.Text = "" Then Return
            hsx = Calc.dxdX(comHs.SelectedIndex) '数据赋值
        End If

        If (txtHsY.Text.Trim <> "") Then
            If Not (IsNumeric(txtHsY.Text.Trim)) Then
                MsgBox("后视Y坐标必须为数字！", 0, "提示") : Return
            End If
            hsy = txtHsY.Text
            hsxBoth = False
        Else '若未输入坐标，从坐标库读取
            If comHs.Text = "" Then Return
            hsy = Calc.dxdY(comHs.SelectedIndex) '数据赋值
        End If

        '最后计算变量
        Calc.cx = hsx - czx
        Calc.cy = hsy - czy

        ' Equal points would leave no direction to compute, so the results are not updated.
        If Calc.cx = 0 And Calc.cy = 0 Then
            MsgBox("测站点和后视点坐标不能相同！", 0, "提示")
        Else
            Calc.jl = Calc.clacJL(Calc.cx, Calc.cy)
            txtHsfwj.Text = Calc.chinaDMS(Calc.clacJD(Calc.cx, Calc.cy))
            txtHsjl.Text = Calc.intXS(Calc.jl)
            '测站点赋值
            If czxBoth Then
                txtCzX.Text = czx.ToString
                txtCzY.Text = czy.ToString
            End If
            If hsxBoth Then
                txtHsX.Text = hsx.ToString
                txtHsY.Text = hsy.ToString
            End If
        End If
    End Sub

    '前视正算
    Private Sub butFyCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFyCalc.Click
        Dim fyhd As Double  '路面厚度
        Dim jd, pjsz As Double '夹角，偏距数值

        If txtFyLc.Text.Trim = "" Then MsgBox("放样里程不能为空！", 0, "注意") : Return
        If Not (IsNumeric(txtFyLc.Text.Trim)) Then MsgBox("放样里程必须为数字！", 0, "提示") : Return
        Dim fylc As Double = txtFyLc.Text.Trim  '放样里程

        '左右边桩，中桩偏距默认为0，仅在斜交角度checked为True时需要输入。
        If Not (cboxFy.Text = "中桩") Or cheFyjd.Checked Then
            If txtFyPj.Text.Trim = "" Then MsgBox("偏距不能为空！", 0, "提示") : Return
            If Not IsNumeric(txtFyPj.Text.Trim) Then MsgBox("偏距必须为数字！", 0, "提示") : Return
            pjsz = txtFyPj.Text.Trim
        End If

        If cheFyjd.Checked Then '输入斜交角度
            If txtXjjd.Text.Trim = "" Then MsgBox("斜交角度不能为空！", 0, "注意") : Return
            If Not IsNumeric(txtXjjd.Text.Trim) Then MsgBox("斜交角度必须为数字！", 0, "提示") : Return
            jd = txtXjjd.Text.Trim 
        Else '设置边桩切线角度
            ' Without a skew angle the stake type fixes the angle: 0 for centre, 270 for left and
            ' 90 for right. Any other combo text leaves jd at 0 while keeping the typed offset.
            If cboxFy.Text.Trim = "中桩" Then
                jd = 0 : pjsz = 0 '中桩时切线角度必须赋0,偏距赋0
            ElseIf cboxFy.Text.Trim = "左边桩" Then
                jd = 270    '左边桩角度270，为了计算时在CalcPDQX里面转换小方向需要。
            ElseIf cboxFy.Text.Trim = "右边桩" Then
                jd = 90     '右边桩90
            End If
        End If

        '里程处理：若有断链，并且输入里程是在断链左右之间，则返回，提示桩号不存在。
        Dim sglc As Double = Math.Abs(fylc) '将输入的线路里程放置于变量sglc
        Dim i As Integer
        If bDl Then '存在断链数据
            For i = 0 To ddd  '所有断链数据
                ' For example, with dlq 1000, dlz 1050 and dlc 50, a chainage of 1020 is rejected,
                ' while 1200 passes this test.
                If sglc > dlq(i) And sglc < dlz(i) Then MsgBox("桩号不存在，请检查断链数据！", 0, "注意") : Return '判断是否在断链区内
                ' Continuing the example, 1200 is at least dlz with a positive dlc, so it becomes
                ' 1150; with a negative dlc the shift applies once the chainage is past dlq.
                If (sglc >= dlz(i) And dlc(i) > 0) Or (sglc > dlq(i) And dlc(i) < 0) Then
                    sglc = sglc - dlc(i)    '重新确定输入的线路里程(去掉断链差)
                End If
            Next
            ' For a negative input each entry whose dlz is at most the absolute value subtracts
            ' dlc once more; for example, -1200 with the entry above ends at 1100.
            If fylc < 0 Then '输入里程为负值时, 如：放样 -2330
                For i = 0 To ddd
                    If Math.Abs(fylc) >= dlz(i) Then sglc = sglc - dlc(i)
                Next
            End If
        End If

        '处理测站点坐标
        If Not (txtCzX.Text.Trim = "") Then
            If Not (IsNumeric(txtCzX.Text.Trim)) Then
                MsgBox("测站X坐标必须为数字！", 0, "提示") : Return
            End If
            ' Typed coordinates take priority over the list selection, as in the station step.
            Calc.xi = txtCzX.Text
        Else
            ' With no point selected the station coordinate is 0.
            If comCz.SelectedIndex >= 0 Then
                Calc.xi = Calc.dxdX(comCz.SelectedIndex) '数据赋值 
            Else
                Calc.xi = 0
            End If
        End If

        If Not (txtCzY.Text.Trim = "") Then
            If Not (IsNumeric(txtCzY.Text.Trim)) Then
                MsgBox("测站Y坐标必须为数字！", 0, "提示") : Return
            End If
            Calc.yi = txtCzY.Text
        Else
            If comCz.SelectedIndex >= 0 Then
                Calc.yi = Calc.dxdY(comCz.SelectedIndex) '数据赋值 
            Else
                Calc.yi = 0
            End If
        End If

        ' Calc.fskg and Calc.xi and Calc.yi must be set before Calc.pdqx runs; the angle goes
        ' through DEG first, and the offset passes through unchanged.
        Calc.fskg = False
        Calc.pdqx(sglc, DEG(jd), pjsz) '变量赋值完成
        If sss > 0 Then '线路数大于0
            ' pdqx's outputs are copied into Calc.fx and Calc.fy before Calc.jsfs runs, using the
            ' first entries of the slc, sn, sx and sy arrays.
            Calc.fx = Calc.x : Calc.fy = Calc.y 
            Calc.jsfs(Calc.slc(0), Calc.sn(0), Calc.sx(0), Calc.sy(0), Calc.sn(0))
            '读取路面厚度以便计算设计高程
            If Not (txtFyhd.Text.Trim = "") Then
                If Not (IsNumeric(txtFyhd.Text.Trim)) Then
                    ' A non-numeric thickness only warns the user; the calculation goes on with 0.
                    MsgBox("路面厚度必须为数字！", 0, "提示") : fyhd = 0
                Else
                    fyhd = CDbl(txtFyhd.Text)
                End If
            Else '若无路面厚度，则设置为0，实质计算中考虑设计高程
                fyhd = 0
            End If
            ' Adding 0.0005 before Int rounds to millimetres, and the thickness is subtracted
            ' afterwards; for example, 12.3456 becomes 12.346 and, with 0.2, 12.146. Int floors,
            ' so -1.2344 gives -1.234.
            txtFygc.Text = Int((Calc.fygc + 0.0005) * 1000) / 1000 - fyhd

        End If
        ' The Save button is enabled even when sss is 0 and no elevation was produced.
        butFySave.Enabled = True '保存按钮设置为enabled
    End Sub

    Private Sub butFySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFySave.Click
        Dim hfwj As String '后视方位角
        ' The angle field holds either a number or one of the single characters 中, 左 or 右
        ' describing the stake type, and only the chainage and the offset are checked as numbers.
        Dim yjdz As String = 0 '夹角定值 
        Dim pj As String '偏距
        Dim jl As String '距离
        Dim lc As String '里程
        Dim fx, fy As String '放样X，Y
        Dim sjgc As String '设计高程
        Dim xlfwj As String '切线方位角
        If txtFyLc.Text.Trim = "" Then MsgBox("放样里程不能为空！", 0, "提示") : Return
        lc = txtFyLc.Text.Trim
        If cheFyjd.Checked Then '输入斜交角度
            If Not (txtXjjd.Text.Trim = "") Then
                yjdz = txtXjjd.Text.Trim
            Else
                yjdz = 0
            End If
        Else
            If cboxFy.Text.Trim = "中桩" Then
                yjdz = "中" : pj = 0
            ElseIf cboxFy.Text.Trim = "左边桩" Then
                yjdz = "左"
            ElseIf cboxFy.Text.Trim = "右边桩" Then
                yjdz = "右"
            End If
        End If
        '偏距
        ' A centre stake keeps the 0 that its calculation used, whatever the hidden box holds.
        If Not (txtFyPj.Text.Trim = "") And yjdz <> "中" Then
            pj = txtFyPj.Text.Trim
        Else
            pj = 0
        End If
        ' Results are taken from whatever the boxes show at click time, so saving is meant to
        ' follow a calculation; the button is enabled only by butFyCalc.
        hfwj = txtFyfwj.Text.Trim : jl = txtFyjl.Text.Trim
        fx = txtFyX.Text.Trim : fy = txtFyY.Text.Trim
        xlfwj = txtFyQxfwj.Text.Trim
        If Not (txtFygc.Text.Trim = "") Then '设计高程，若计算得到
            sjgc = txtFygc.Text.Trim
        Else '若未计算得到
            sjgc = 0
        End If
        '取系统日期时间
        Dim t As DateTime = DateTime.Now
        ' Parts are not zero-padded; for example, 9:05:03 gives "9时5分3秒".
        Dim tm As String = t.Year & "年" & t.Month & "月" & t.Day & "日" & t.Hour & "时" & t.Minute & "分" & t.Second & "秒"
        '若是数值文本，则可保存(防止参数通过界面仍然可以修改)
        If (IsNumeric(lc)) And (IsNumeric(pj)) Then
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor '鼠标漏斗状
            Try
                ' Every save appends a single line to a file named from openFileName; this path
                ' and the one below write the same line.
                If File.Exists(AppPath & "保存数据\" & openFileName & "放样数据.txt") Then '存在文件
                    Dim sw As New StreamWriter(AppPath & "保存数据\" & openFileName & "放样数据.txt", True, Encoding.Default)
                    Try
                        sw.WriteLine("放样里程" & lc & ",夹角" & yjdz & ",偏距" & pj & ",方位角" & hfwj & ",距离" & jl & ",X：" & fx & ",Y：" & fy & ",设计高程" & sjgc & ",切线方位角" & xlfwj & ",保存时间" & tm)
                    Catch
                        Throw
                    Finally
                        sw.Close() '在由 Finally 指定的语句中的末尾关闭 StreamWriter，这确保了即使出现异常也能关闭 StreamWriter
                    End Try
                Else
                    ' The folder and an empty file are created first, and the file is then
                    ' reopened for appending in the system default ANSI encoding, like the
                    ' existing-file path.
                    Directory.CreateDirectory(AppPath & "保存数据")
                    Dim fs As New FileStream(AppPath & "保存数据\" & openFileName & "放样数据.txt", FileMode.Create)
                    fs.Close() '创建后关闭文件流
                    Dim sw As New StreamWriter(AppPath & "保存数据\" & openFileName & "放样数据.txt", True, Encoding.Default)
                    Try
                        sw.WriteLine("放样里程" & lc & ",夹角" & yjdz & ",偏距" & pj & ",方位角" & hfwj & ",距离" & jl & ",X：" & fx & ",Y：" & fy & ",设计高程" & sjgc & ",切线方位角" & xlfwj & ",保存时间" & tm)
                    Catch
                        Throw
                    Finally
                        sw.Close() '关闭文件
                    End Try 
                End If
            Catch ex As Exception
                ' On failure the button stays enabled, so the user can retry.
                MsgBox("保存数据出错！", 0, "错误")
                Return '如果保存数据时出现异常，则显示一个消息，指出出现了错误
            End Try
            Cursor.Current = System.Windows.Forms.Cursors.Default
            MsgBox("保存成功。", 0, "提示")
            butFySave.Enabled = False '保存数据后，将保存按钮设置为不可用，防止多次保存。
        Else
            MsgBox("参数应为数字！", 0, "提示")
            Return
        End If
    End Sub

    '反算计算
    Private Sub butFsCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFsCalc.Click
        If (txtFsX.Text.Trim = "") Then MsgBox("测点X坐标不能为空！", 0, "注意") : Return
        If Not (IsNumeric(txtFsX.Text.Trim)) Then MsgBox("测点X坐标必须为数字！", 0, "提示") : Return
        ' fx, fy and cgc must all be set before Calc.jsfs is called; a blank elevation counts as
        ' 0.
        fx = txtFsX.Text.Trim 'fx放置于Calc模块

        If (txtFsY.Text.Trim = "") Then MsgBox("测点Y坐标不能为空！", 0, "注意") : Return
        If Not (IsNumeric(txtFsY.Text.Trim)) Then MsgBox("测点Y坐标必须为数字！", 0, "提示") : Return
        fy = txtFsY.Text.Trim 'fy放置于Calc模块

        If (txtFsscgc.Text.Trim = "") Then
            cgc = 0
        Else
            If Not (IsNumeric(txtFsscgc.Text.Trim)) Then MsgBox("高程必须为数字！", 0, "提示") : Return
            cgc = txtFsscgc.Text.Trim 'cgc放置于Calc模块
        End If

        Calc.jsfs(Calc.slc(0), Calc.sn(0), Calc.sx(0), Calc.sy(0), Calc.sn(0))
        butFsSave.Enabled = True '保存按钮设置为enabled
    End Sub

    '反算保存
    Private Sub butFsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFsSave.Click
        Dim lc As String '反算里程
        Dim pj As String '偏距
        Dim sjgc As String '设计高程
        Dim tmtime As String '保存时间
        Dim tw As String '填挖高度
        Dim yz As String '移桩距离
        Dim x As String
        Dim y As String
        Dim z As String

        ' Each blank box is saved as "0", so a saved line always has every field.
        If Not (txtFsX.Text.Trim = "") Then
            x = txtFsX.Text.Trim
        Else
            x = 0
        End If

        If Not (txtFsY.Text.Trim = "") Then
            y = txtFsY.Text.Trim
        Else
            y = 0
        End If

        If Not (txtFsscgc.Text.Trim = "") Then
            z = txtFsscgc.Text.Trim
        Else
            z = 0
        End If

        If Not (txtFslc.Text.Trim = "") Then
            lc = txtFslc.Text.Trim
        Else
            lc = 0
        End If

        If Not (txtFspj.Text.Trim = "") Then
            pj = txtFspj.Text.Trim
        Else
            pj = 0
        End If

        If Not (txtFssjgc.Text.Trim = "") Then
            sjgc = txtFssjgc.Text.Trim
        Else
            sjgc = 0
        End If

        If Not (txtTwgd.Text.Trim = "") Then
            tw = txtTwgd.Text.Trim
        Else
            tw = 0
        End If

        If Not (txtFsyz.Text.Trim = "") Then
            yz = txtFsyz.Text.Trim
        Else
            yz = 0
        End If

        '取系统日期时间
        Dim t As DateTime = DateTime.Now
        tmtime = t.Year & "年" & t.Month & "月" & t.Day & "日" & t.Hour & "时" & t.Minute & "分" & t.Second & "秒"
        '若是数值文本，则可保存(防止参数通过界面仍然可以修改)
        If (IsNumeric(x)) And (IsNumeric(y)) And (IsNumeric(z)) Then
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor '鼠标漏斗状
            Try
                If File.Exists(AppPath & "保存数据\" & openFileName & "反算数据.txt") Then '存在文件
                    Dim sw As New StreamWriter(AppPath & "保存数据\" & openFileName & "反算数据.txt", True, Encoding.Default)
                    Try
                        sw.WriteLine("X：" & x & ",Y：" & y & ",Z：" & z & ",反算里程" & lc & ",偏距" & pj & ",设计高程" & sjgc & ",填挖高度" & tw & ",移桩距离" & yz & ",保存时间" & tmtime)
                    Catch
                        Throw
                    Finally
                        sw.Close() '在由 Finally 指定的语句中的末尾关闭 StreamWriter，这确保了即使出现异常也能关闭 StreamWriter
                    End Try
                Else
                    Directory.CreateDirectory(AppPath & "保存数据")
                    Dim fs As New FileStream(AppPath & "保存数据\" & openFileName & "反算数据.txt", FileMode.Create)
                    fs.Close() '创建后关闭文件流
                    Dim sw As New StreamWriter(AppPath & "保存数据\" & openFileName & "反算数据.txt", True, Encoding.Default)
                    Try
                        sw.WriteLine("X：" & x & ",Y：" & y & ",Z：" & z & ",反算里程" & lc & ",偏距" & pj & ",设计高程" & sjgc & ",填挖高度" & tw & ",移桩距离" & yz & ",保存时间" & tmtime)
                    Catch
                        Throw
                    Finally
                        sw.Close() '关闭文件
                    End Try
                End If
            Catch ex As Exception
                MsgBox("保存数据出错！", 0, "错误")
                Return '如果保存数据时出现异常，则显示一个消息，指出出现了错误
            End Try
            Cursor.Current = System.Windows.Forms.Cursors.Default
            MsgBox("保存成功。", 0, "提示")
            butFsSave.Enabled = False '保存数据后，将保存按钮设置为不可用，防止多次保存。
        Else
            MsgBox("参数应为数字！", 0, "提示")
            Return
        End If
    End Sub
    '测站
    '测站输入
    Private Sub CheckBox1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckStateChanged
        ' Unchecking clears the typed coordinates, so the next calculation falls back to the
        ' library lists.
        If CheckBox1.Checked Then
            txtCzX.ReadOnly = False : txtCzY.ReadOnly = False : txtHsX.ReadOnly = False : txtHsY.ReadOnly = False
        Else
            txtCzX.ReadOnly = True : txtCzY.ReadOnly = True : txtHsX.ReadOnly = True : txtHsY.ReadOnly = True
            txtCzX.Text = "" : txtCzY.Text = "" : txtHsX.Text = "" : txtHsY.Text = ""
        End If
    End Sub
    '放样
    '输入偏距
    Private Sub cheFyjd_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cheFyjd.CheckStateChanged
        ' A skew angle replaces the stake-type choice, so the combo is hidden and the offset box
        ' is shown.
        If cheFyjd.Checked Then
            txtXjjd.ReadOnly = False : txtFyPj.Visible = True '输入角度，输入偏距
            cboxFy.Visible = False
        Else
            txtXjjd.ReadOnly = True : cboxFy.Visible = True   '设定边桩自动计算角度和角度
            If cboxFy.Text = "中桩" Then txtFyPj.Visible = False '若输入“中”，则隐藏偏距输入框（默认偏距0）
            ' Clearing the angle makes butFySave record the stake type rather than a stale angle.
            txtXjjd.Text = ""
        End If
    End Sub
    Private Sub cboxFy_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxFy.SelectedIndexChanged
        ' The offset box is visible only for side stakes, matching butFyCalc, which needs an
        ' offset only for them.
        If Not (cboxFy.Text.Trim = "中桩") Then txtFyPj.Visible = True
        If cboxFy.Text.Trim = "中桩" Then txtFyPj.Visible = False
    End Sub
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim frm As New frmJgwfy
        frm.Show()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Dim frm As New frmPlfy
        frm.Show()
    End Sub

    Private Sub comCz_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comCz.SelectedIndexChanged
        ' Picking a station from the list clears the typed values, because typed values always win
        ' in the calculations.
        txtCzX.Text = "" : txtCzY.Text = "" '防止由已经输入测站值后，再从坐标库选择，而坐标库无值，仍可计算的问题。
    End Sub

    Private Sub comHs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comHs.SelectedIndexChanged
        ' The backsight boxes are cleared for the same reason as the station boxes.
        txtHsX.Text = "" : txtHsY.Text = ""
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmDataSelect1 As New frmDataSelect
        frmDataSelect1.Show()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both save handlers build their paths from AppPath, so it must be set before any save.
        AppPath = GetCurrentDirectory()
    End Sub

    Private Sub MenuItem13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim frmEdit1 As New frmEdit
        frmEdit1.Show()
    End Sub

    Private Sub MenuItem12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim frm As New frmNew
        frm.Show()
    End Sub

    Private Sub MenuItem11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim frmDel1 As New frmDel
        frmDel1.Show()
    End Sub

End Class
