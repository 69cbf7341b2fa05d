Imports System.IO

Public Class frmWfy

    Public Sub New()
        MyBase.New()

        '该调用是 Windows Form 设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    Private Sub frmWfy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Dim m_file As FileStream
        ' Reads the whole right-side excavation parameter file for the currently open project
        ' under the application folder, decoding it with the system default encoding; the file
        ' must already exist, since FileMode.Open does not create it.
        m_file = New FileStream(Calc.AppPath & "参数文件\" & Calc.openFileName & "\右幅挖方参数.txt", FileMode.Open)
        Dim i As Integer
        Dim content As String
        Dim sr As StreamReader = New StreamReader(m_file, System.Text.Encoding.Default)
        lstWfy.Items.Clear()
        content = sr.ReadToEnd.ToString
        sr.Close()
        m_file.Close()
        Dim c() As String
        c = Split(content, vbCrLf)
        If content <> "" Then
            ' Stops one short of the last piece, so the empty text after a trailing CRLF is not
            ' added: "a" CRLF "b" CRLF splits into {"a","b",""}, UBound is 2, and only "a" and "b"
            ' are listed.
            For i = 0 To UBound(c) - 1
                lstWfy.Items.Add(c(i))
            Next i
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' A list index of -1 is handed to frmwfyAdd, whereas MenuItem6 opens the same form with
        ' the selected index.
        Calc.lstIndex = -1
        Dim frm As New frmwfyAdd
        frm.Show()
        ' This form is disposed once the next form is shown, so each menu action leaves only one
        ' of these screens open.
        Me.Dispose()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        If lstWfy.SelectedIndex < 0 Then
            MsgBox("请选择一段参数！", MsgBoxStyle.ApplicationModal, "注意")
        Else
            Calc.lstIndex = lstWfy.SelectedIndex
            Dim k As Integer
            k = MsgBox("确认删除当前参数吗？", MsgBoxStyle.YesNo, "提示")
            If k = vbYes Then
                ' Removes the entry at the selected list position from the file, then reruns the
                ' load handler so the list matches the file again.
                Calc.delTxt(Calc.AppPath & "参数文件\" & Calc.openFileName & "\右幅挖方参数.txt", Calc.lstIndex)
                Me.frmWfy_Load(sender, e)
            End If
        End If
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Cursor.Current = Cursors.WaitCursor
        ' Calc.getData runs before this form is disposed, with the wait cursor shown while it
        ' works.
        Calc.getData()
        Cursor.Current = Cursors.Default
        Me.Dispose()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim li As String
        ' Selection is checked through the list's text here rather than through SelectedIndex,
        ' which the other menu handlers use.
        li = lstWfy.Text
        Calc.lstIndex = lstWfy.SelectedIndex
        If li <> "" Then
            Dim frm As New frmWfyEdit
            frm.Show()
            Me.Dispose()
        Else
            MsgBox("请先选择一段！", MsgBoxStyle.ApplicationModal, "注意")
        End If
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        If lstWfy.SelectedIndex < 0 Then
            MsgBox("请选择一段参数!", MsgBoxStyle.ApplicationModal, "注意")
        Else
            Calc.lstIndex = lstWfy.SelectedIndex
            Dim frm As New frmwfyAdd
            frm.Show()
            Me.Dispose()
        End If
    End Sub
End Class
