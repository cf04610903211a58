''' <summary>
''' Appends patch-script text to the main form's text box for each option ticked when OK is pressed,
''' then closes with an OK result; Cancel closes without touching the text box. Each selected block
''' is a '#' heading line, then its '%patch' lines, then a blank line. Blocks are written in the
''' fixed order of the checks below, whatever order the boxes were ticked in.
''' </summary>
Public Class Keen1CommonPatchesDialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Each line reassigns the whole Text by concatenation, so existing content is kept and new
        ' lines always go at the end.
        If ControlsCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "#Change Controls" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $1251  $48" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $7FA3  $48" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $3B23  $90 $90 $90 $90 $90 $90 $90 $80 $3E $65 $50 $00" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $3C4E  $90 $90 $90 $90 $90 $90 $90 $80 $3E $65 $50 $00" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $3DB9  $90 $90 $90 $90 $90 $90 $90 $80 $3E $65 $50 $00" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $3DCC  $90 $90" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $3E6D  $90 $90 $90 $90 $90 $90 $90 $80 $3E $65 $50 $00" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $3FFC  $90 $90 $90 $90 $90 $90 $90 $80 $3E $65 $50 $00" & vbCrLf
            ' The extra vbCrLf leaves a blank line that separates this block from whatever is
            ' appended next.
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $40AA  $90 $90 $90 $90 $90 $90 $90 $80 $3E $65 $50 $00" & vbCrLf & vbCrLf
        End If

        If GodModeCheatCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "#Disable God Mode Cheat" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $11F0 $C3" & vbCrLf & vbCrLf
        End If

        If ItemsCheatCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "#Disable Items Cheat" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $DB0 $C3" & vbCrLf & vbCrLf
        End If

        If PogoCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "#Keen Always has a Pogo" & vbCrLf
            Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $900E $01 $00" & vbCrLf & vbCrLf
        End If

        ' ShowDialog returns OK even if no box was checked, in which case nothing was appended.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The main text box is left unchanged.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
