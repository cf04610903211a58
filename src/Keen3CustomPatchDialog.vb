''' <summary>
''' Builds a patch line from the two text boxes, appends it to the main form's text box and closes
''' with OK.
''' </summary>
Public Class Keen3CustomPatchDialog

	Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
		Dim Offset As String = OffsetTextBox.Text
		Dim Patch As String = PatchTextBox.Text
		' Both texts go in unchanged, so offset 1A2B and patch abc give %patch $1A2B "abc".
		Keen3MainForm.MainTextBox.Text &= "%patch $" & Offset & " """ & Patch & """" & vbCrLf & vbCrLf
		Me.DialogResult = Windows.Forms.DialogResult.OK
		Me.Close()
	End Sub

	Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
		Me.DialogResult = Windows.Forms.DialogResult.Cancel
		Me.Close()
	End Sub

End Class
