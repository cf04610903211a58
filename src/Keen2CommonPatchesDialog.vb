''' <summary>
''' Adds a commented %patch block to the main form's text box for each ticked checkbox, then closes
''' the dialog with OK. Cancel closes it without changing the text.
''' </summary>
Public Class Keen2CommonPatchesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The blocks are added in a fixed order, and each ends with a blank line, so several
        ' ticked options become separate entries.
        If NoScrubCheckBox.Checked Then
            Keen2MainForm.MainTextBox.Text &= "#Get rid of the ordering info scrub" & vbCrLf
            Keen2MainForm.MainTextBox.Text &= "%patch $9EE3 $90 $90 $90" & vbCrLf & vbCrLf
        End If
        If GodModeCheatCheckBox.Checked Then
            Keen2MainForm.MainTextBox.Text &= "#Disable God mode cheat" & vbCrLf
            Keen2MainForm.MainTextBox.Text &= "%patch $11AA $C3" & vbCrLf & vbCrLf
        End If
        If ItemsCheatCheckBox.Checked Then
            Keen2MainForm.MainTextBox.Text &= "#Disable items cheat" & vbCrLf
            Keen2MainForm.MainTextBox.Text &= "%patch $DB0 $C3" & vbCrLf & vbCrLf
        End If
        ' OK is returned even when no box is ticked, and then the text stays as it was.
        Me.DialogResult = Global.System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Global.System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
