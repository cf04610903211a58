''' <summary>
''' The ship parts Keen must hold to win. A ticked box turns off that part's check, so the game
''' can be won without it.
''' </summary>
Public Class Keen1EndConditionsDialog

    ''' <summary>
    ''' Each ticked box appends a '#' line, its '%patch' line and a blank line, always in the order
    ''' joystick, battery, vacuum, Everclear. The ticks are independent, and with none ticked
    ''' nothing is appended but OK is still returned.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If JoystickCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text &= "#Joystick not needed to win" & vbCrLf
            ' The four patches differ only in their offset, which steps by 7 from $8022 to $8037,
            ' and in their 'W' value; the trailing bytes are the same for every part.
            Keen1MainForm.MainTextBox.Text &= "%patch $8022 $AA94W $00 $90 $90" & vbCrLf & vbCrLf
        End If

        If BatteryCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text &= "#Battery not needed to win" & vbCrLf
            Keen1MainForm.MainTextBox.Text &= "%patch $8029 $AA9CW $00 $90 $90" & vbCrLf & vbCrLf
        End If

        If VacuumCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text &= "#Vacuum not needed to win" & vbCrLf
            Keen1MainForm.MainTextBox.Text &= "%patch $8030 $AA96W $00 $90 $90" & vbCrLf & vbCrLf
        End If

        If EverclearCheckBox.Checked Then
            Keen1MainForm.MainTextBox.Text &= "#Whiskey/Everclear not needed to win" & vbCrLf
            Keen1MainForm.MainTextBox.Text &= "%patch $8037 $AA98W $00 $90 $90" & vbCrLf & vbCrLf
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
