''' <summary>
''' Appends a comment line and a "%patch" line for the chosen sprite's strength to
''' Keen2MainForm.MainTextBox, then closes with OK. The strength is written as a four-digit hex
''' word, low byte first, after the sprite's patch address.
''' </summary>
Public Class Keen2SpriteStrengthsDialog

	Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
		' With no sprite selected, nothing is written and the dialog stays open.
		If SpriteComboBox.SelectedItem Is Nothing Then Exit Sub
		Dim Sprite As String = SpriteComboBox.SelectedItem
		Dim Strength As Integer = StrengthNumericUpDown.Value
		Dim ConvStrength As String = ""
		Dim TrimmedStrength As String = ""
		Dim PatchInitValue As String = ""
		Select Case Sprite
			Case "Vorticon Elite"
				PatchInitValue = "$3CE6"
				' The Elite value is stored one lower, so 5 is patched as 4, but the comment line
				' still shows 5.
				Strength = Strength - 1
				ConvStrength = Hex(Strength)
				Strength = Strength + 1
			Case "Vorticon Grunt"
				PatchInitValue = "$3C22"
				ConvStrength = Hex(Strength)
		End Select
		' For example, 300 gives "12C", padded to "012C", so the patch reads "$2C $01".
		ConvStrength = ConvStrength.PadLeft(4, "0"c)
		TrimmedStrength = ConvStrength
		ConvStrength = ConvStrength.Remove(2, 2)
		TrimmedStrength = TrimmedStrength.Remove(0, 2)
		With Keen2MainForm.MainTextBox
			.Text = .Text & "#" & Sprite & " strength - " & Strength & ControlChars.NewLine
			.Text = .Text & "%patch " & PatchInitValue & " $" & TrimmedStrength & " $" & ConvStrength & ControlChars.NewLine & ControlChars.NewLine
		End With
		Me.DialogResult = Windows.Forms.DialogResult.OK
		Me.Close()
	End Sub

	Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
		Me.DialogResult = Windows.Forms.DialogResult.Cancel
		Me.Close()
	End Sub

End Class
