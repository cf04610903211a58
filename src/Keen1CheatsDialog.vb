Public Class Keen1CheatsDialog

    ''' <summary>
    ''' Each ticked box appends a '#' comment line, then its '%patch' line, then a blank line. These
    ''' are the same patches Keen1CommonPatchesDialog writes for the two cheats.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If GodCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text &= "#Disable God mode cheat" & vbCrLf
            Keen1MainForm.MainTextBox.Text &= "%patch $11F0 $C3" & vbCrLf & vbCrLf
        End If

        If ItemsCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text &= "#Disable items cheat" & vbCrLf
            Keen1MainForm.MainTextBox.Text &= "%patch $DB0 $C3" & vbCrLf & vbCrLf
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
