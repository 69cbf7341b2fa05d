' Lists each line of a parameter text file under AppPath and openFileName and lets the user add,
' edit, insert, delete or finish. Choices pass to frmTfzAdd or frmTfzEdit through the shared
' lstIndex (-1 from the first add item), and this form disposes itself after opening the next one.
Imports System.IO.File
Imports System.IO
Public Class frmTfz

	Private Sub frmTfz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Cursor.Current = Cursors.WaitCursor
		Dim i As Integer
		Dim sName As String
		Dim fsA As FileStream
		Dim ntxt As String
		Dim strA() As String
		sName = AppPath & "参数文件\" & openFileName & "\左幅填方参数.txt"
		fsA = New FileStream(sName, FileMode.Open)

		lstTfz.Items.Clear()
		Dim sr As StreamReader = New StreamReader(fsA, System.Text.Encoding.Default)
		ntxt = sr.ReadToEnd.ToString '直接读取到文本尾
		sr.Close()
		fsA.Close()

		strA = Split(ntxt, vbCrLf) '转换为数组
		If ntxt <> "" Then
			' The part after the final vbCrLf is skipped: "a" & vbCrLf & "b" & vbCrLf splits into
			' three parts, UBound 2, so only a and b are listed, and a last line without vbCrLf is
			' not shown.
			For i = 0 To UBound(strA) - 1
				lstTfz.Items.Add(strA(i))
			Next
		End If
		Cursor.Current = Cursors.Default
	End Sub

	Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
		lstIndex = -1 '加入
		Dim frmTfzAddForm As New frmTfzAdd
		frmTfzAddForm.Show()
		Me.Dispose()
	End Sub

	Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

		If lstTfz.SelectedIndex < 0 Then
			MsgBox("请选择一段参数！", , "注意")
		Else
			lstIndex = lstTfz.SelectedIndex
			If MsgBox("确认删除当前参数吗？", vbYesNo, "提示") = vbYes Then
				Call delTxt(AppPath & "参数文件\" & openFileName & "\左幅填方参数.txt", lstIndex)
				' Rereads the file so the list matches after delTxt removes the line at lstIndex.
				frmTfz_Load(sender, e)
			End If
		End If
	End Sub

	Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
		Cursor.Current = Cursors.WaitCursor
		Call getData()
		Cursor.Current = Cursors.Default
		Me.Dispose()
	End Sub

	Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
		Dim ntxt As String
		ntxt = lstTfz.Text
		lstIndex = lstTfz.SelectedIndex
		If ntxt <> "" Then
            Dim frmTfzEditForm As New frmTfzEdit
			frmTfzEditForm.Show()
			Me.Dispose()
		Else
			MsgBox("请先选择一段！", , "注意")
		End If
	End Sub

	Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
		If lstTfz.SelectedIndex < 0 Then
			MsgBox("请选择一段参数!", , "注意")
		Else
			' Unlike the first add item, this passes the selected index instead of -1 to
			' frmTfzAdd.
			lstIndex = lstTfz.SelectedIndex
			Dim frmTfzAddForm As New frmTfzAdd
			frmTfzAddForm.Show()
			Me.Dispose()
		End If
	End Sub
End Class
