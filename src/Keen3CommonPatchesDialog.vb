''' <summary>
''' Appends a commented patch block to the main form's text box for each ticked cheat option, God
''' mode first, then closes with OK.
''' </summary>
Public Class Keen3CommonPatchesDialog

	Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

		' Each block is a label line plus a patch line, followed by a blank line.
		If GodModeCheatCheckBox.Checked Then
			Keen3MainForm.MainTextBox.Text &= "#Disable God mode cheat" & vbCrLf
			Keen3MainForm.MainTextBox.Text &= "%patch $114B $C3" & vbCrLf & vbCrLf
		End If

		If ItemsCheatCheckBox.Checked Then
			Keen3MainForm.MainTextBox.Text &= "#Disable items cheat" & vbCrLf
			Keen3MainForm.MainTextBox.Text &= "%patch $E1D $C3" & vbCrLf & vbCrLf
		End If

		Me.DialogResult = Windows.Forms.DialogResult.OK
		Me.Close()
	End Sub

	Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
		Me.DialogResult = Windows.Forms.DialogResult.Cancel
		Me.Close()
	End Sub

End Class
