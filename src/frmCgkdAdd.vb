' Adds one twelve-field comma-separated record to a parameter text file under AppPath and
' openFileName, either by appending it or by passing it to insertTxt, depending on the shared
' lstIndex. In append mode, Load reads the file and fills the start fields from the last record.
' OK then checks the fields in order: none empty, start chainage below end chainage, and all
' numeric with no commas. Cancel and every finishing path show a new frmCgkd and dispose this
' form.
Option Strict Off
Option Explicit On 
''' <summary>
''' Adds a width-change record when lstIndex &lt; 0, otherwise inserts one before record lstIndex.
''' </summary>
Public Class frmCgkdAdd

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器需要此调用。
        InitializeComponent()

    End Sub

    '返回
    Private Sub butCgkdAddCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgkdAddCancel.Click
        ' The list form is rebuilt as a new instance rather than reused, so it shows the file as
        ' it is now.
        Dim frm As New frmCgkd
        frm.Show()
        Me.Dispose()
    End Sub
    '初始化窗口
    Private Sub frmCgkdAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FileMode.Open needs the file to exist already. The whole file is read into memory and
        ' both streams are closed before parsing.
        Dim FS As New System.IO.FileStream(AppPath & "参数文件\" & openFileName & "\超高宽度参数.txt", IO.FileMode.Open)
        Dim SR As New System.IO.StreamReader(FS, System.Text.Encoding.Default)
        Dim fileDat As String = SR.ReadToEnd.ToString()
        Dim fileArr() As String
        Dim datArr() As String
        SR.Close()
        FS.Close()

        ' Each record is written with a trailing CRLF, so the split ends in an empty element and
        ' Length-2 is the last record. For example, "a" CRLF "b" CRLF gives {"a","b",""}, and
        ' index 1 is "b".
        fileArr = Split(fileDat, vbCrLf)
        ' Prefilling happens only in append mode with a non-empty file. Otherwise the text boxes
        ' keep whatever they already hold.
        If fileDat <> "" And lstIndex < 0 Then
            datArr = Split(fileArr(fileArr.Length - 2), ",")
            ' A new range starts where the previous record's end chainage (field 1) left off, with
            ' its end widths (fields 7 to 10), median (2) and slope (11).
            Me.txtCgkdAddQd.Text = datArr(1)
            Me.txtCgkdAddZd.Text = ""
            Me.txtCgkdAddQzl.Text = datArr(7)
            Me.txtCgkdAddQyl.Text = datArr(8)
            Me.txtCgkdAddQzj.Text = datArr(9)
            Me.txtCgkdAddQyj.Text = datArr(10)
            Me.txtCgkdAddZzl.Text = ""
            Me.txtCgkdAddZyl.Text = ""
            Me.txtCgkdAddZzj.Text = ""
            Me.txtCgkdAddZyj.Text = ""
            Me.txtCgkdAddFgd.Text = datArr(2)
            Me.txtCgkdAddLjpd.Text = datArr(11)
            Me.txtCgkdAddZd.Focus()
        End If

    End Sub
    '-------------------------添加----------------------------
    Private Sub butCgkdAddOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCgkdAddOK.Click

        ' Non-numeric text becomes 0 here, but these values are used only in the ordering test,
        ' which first requires both texts to be numeric.
        Dim qd As Double = If(IsNumeric(Me.txtCgkdAddQd.Text.Trim()), CDbl(Me.txtCgkdAddQd.Text.Trim()), 0)
        Dim zd As Double = If(IsNumeric(Me.txtCgkdAddZd.Text.Trim()), CDbl(Me.txtCgkdAddZd.Text.Trim()), 0)
        '起点里程
        Dim lw As String = Me.txtCgkdAddQd.Text.Trim()
        '终点里程
        Dim rw As String = Me.txtCgkdAddZd.Text.Trim()
        '起左路基
        Dim qzlj As String = Me.txtCgkdAddQzl.Text.Trim()
        '起右路基
        Dim qylj As String = Me.txtCgkdAddQyl.Text.Trim()
        '起左路肩
        Dim qzlj1 As String = Me.txtCgkdAddQzj.Text.Trim()
        '起右路肩
        Dim qylj1 As String = Me.txtCgkdAddQyj.Text.Trim()
        '终左路基
        Dim zzlj As String = Me.txtCgkdAddZzl.Text.Trim()
        '终右路基
        Dim zylj As String = Me.txtCgkdAddZyl.Text.Trim()
        '终左路肩
        Dim zzlj1 As String = Me.txtCgkdAddZzj.Text.Trim()
        '终右路肩
        Dim zylj1 As String = Me.txtCgkdAddZyj.Text.Trim()
        '分隔带宽度
        Dim fgd As String = Me.txtCgkdAddFgd.Text.Trim()
        '路肩坡度
        Dim ljpd As String = Me.txtCgkdAddLjpd.Text.Trim()
        '判断输入合法性
        If lw = "" Or rw = "" Or qzlj = "" Or qylj = "" Or qzlj1 = "" Or qylj1 = "" Or zzlj = "" Or zylj = "" Or zzlj1 = "" Or zylj1 = "" Or fgd = "" Or ljpd = "" Then
            MsgBox("参数不能为空！", , "注意")
        Else
            ' Equal chainages are rejected too. A start of 1200 with an end of 1200 fails because
            ' qd >= zd.
            If IsNumeric(lw) And IsNumeric(rw) AndAlso qd >= zd Then
                MsgBox("起点里程不能大于或等于终点里程！", , "提示")
            Else
                ' IsNumeric can accept thousands separators such as "1,000". Any comma is
                ' therefore rejected, because it would split one value into two fields of the
                ' record.
                If IsNumeric(lw) And IsNumeric(rw) And IsNumeric(qzlj) And IsNumeric(qylj) And IsNumeric(qzlj1) And IsNumeric(qylj1) And IsNumeric(zzlj) And IsNumeric(zylj) And IsNumeric(zzlj1) And IsNumeric(zylj1) And IsNumeric(fgd) And IsNumeric(ljpd) And InStr(lw & rw & qzlj & qylj & qzlj1 & qylj1 & zzlj & zylj & zzlj1 & zylj1 & fgd & ljpd, ",") = 0 Then
                    System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    If lstIndex < 0 Then
                        ' The second argument True appends to the file. The encoding matches the
                        ' reader in Load, and NewLine keeps the CRLF ending that Load's split
                        ' relies on.
                        Dim sdw As New System.IO.StreamWriter(AppPath & "参数文件\" & openFileName & "\超高宽度参数.txt", True, System.Text.Encoding.Default) With {.NewLine = vbCrLf}
                        Try
                            ' The field order is start, end, median, four start widths, four end
                            ' widths, slope. Load reads fields 1, 2, 7 to 10 and 11 by this
                            ' layout.
                            sdw.WriteLine(lw & "," & rw & "," & fgd & "," & qzlj & "," & qylj & "," & qzlj1 & "," & qylj1 & "," & zzlj & "," & zylj & "," & zzlj1 & "," & zylj1 & "," & ljpd)
                        Catch ex As Exception
                            ' The exception is rethrown unchanged; Finally still closes the writer
                            ' so the file is not left open.
                            Throw
                        Finally
                            sdw.Close()
                        End Try

                        ' The cursor is reset before the dialog so the prompt does not show the
                        ' wait cursor.
                        System.Windows.Forms.Cursor.Current = Cursors.Default
                        If MsgBox("保存成功。点击'是'继续添加，点击'否'关闭本窗口并返回。", 4, "提示") = vbYes Then
                            ' Re-running Load reads the file again, so the record just saved
                            ' supplies the next start chainage and start widths.
                            frmCgkdAdd_Load(sender, e)
                        Else
                            '返回
                            Dim frm As New frmCgkd
                            frm.Show()
                            Me.Dispose()
                        End If

                    Else
                        '插入
                        insertTxt(AppPath & "参数文件\" & openFileName & "\超高宽度参数.txt", lstIndex, lw & "," & rw & "," & fgd & "," & qzlj & "," & qylj & "," & qzlj1 & "," & qylj1 & "," & zzlj & "," & zylj & "," & zzlj1 & "," & zylj1 & "," & ljpd)
                        ' After an insert the list form is reopened and this form is disposed.
                        Dim frm As New frmCgkd
                        frm.Show()
                        Me.Dispose()

                    End If
                    ' This reset also runs after the form has been disposed in the return
                    ' branches.
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                Else
                    MsgBox("参数应为数字！", , "提示")
                End If
            End If
        End If
    End Sub

End Class
