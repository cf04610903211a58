''' <summary>
''' Appends a dump line for the typed file name to the main form's text box.
''' </summary>
Public Class Keen3DumpDialog

	Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
		Dim FileName As String = DumpTextBox.Text
		' No dot, or a last dot at index 0, adds .txt: levels becomes levels.txt, .cfg becomes
		' .cfg.txt.
		If FileName.LastIndexOfAny(".") <= 0 Then
			FileName = FileName & ".txt"
		End If
		Keen3MainForm.MainTextBox.Text &= "%dump """ & FileName & """" & vbCrLf & vbCrLf
		Me.DialogResult = Windows.Forms.DialogResult.OK
		Me.Close()
	End Sub

	Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
		Me.DialogResult = Windows.Forms.DialogResult.Cancel
		Me.Close()
	End Sub

End Class
