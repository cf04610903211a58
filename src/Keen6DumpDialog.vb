''' <summary>
''' A dialog that appends a quoted %dump line, followed by a blank line, to the main form's text
''' box, then closes as OK; Cancel closes without adding anything.
''' </summary>
Public Class Keen6DumpDialog

	Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
		Dim filename As String = DumpTextBox.Text
		' A name with no dot, or only a leading one, gets ".txt": "map" becomes "map.txt", while
		' "map.dat" stays as it is.
		If filename.LastIndexOfAny(".") <= 0 Then
			filename &= ".txt"
		End If
		Keen6MainForm.MainTextBox.Text &= "%dump """ & filename & """" & vbNewLine & vbNewLine
		DialogResult = Windows.Forms.DialogResult.OK
		Close()
	End Sub

	Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
		DialogResult = Windows.Forms.DialogResult.Cancel
		Close()
	End Sub

End Class
