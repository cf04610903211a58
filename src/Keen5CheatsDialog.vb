''' <summary>
''' Appends patch script text to the main form's text box, based on which check boxes are ticked. On
''' OK, each checked box adds its own block, in the fixed order of the If statements, and then the
''' dialog closes with an OK result. Cancel closes the dialog without writing anything. The only
''' shared state is Keen5MainForm.MainTextBox, reached through the form's default instance.
''' </summary>
Public Class Keen5CheatsDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'Generate assembly

        If AllCheckBox.Checked = True Then
            ' Text is added after whatever the box already holds and is never replaced or cleared;
            ' each block is a "#" label line, one %patch line, and a blank line that separates it
            ' from the next block.
            Keen5MainForm.MainTextBox.Text += "#Disable all cheats" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $7A79 $EB" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $8260 $EB" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $77EE $EB $6D" + vbCrLf + vbCrLf
        End If

        If F10CheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable all F10 cheats" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $7A79 $EB" + vbCrLf + vbCrLf
        End If

        If OptionCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable cheat option" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $77EE $EB $6D" + vbCrLf + vbCrLf
        End If

        If DebugCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable debug keys" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $8260 $EB" + vbCrLf + vbCrLf
        End If

        ' Several of the blocks below write the same byte sequence, and only the starting offset
        ' differs between them.
        If WorkingCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable working cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $71FD $5F $5E $8B $E5 $5D $CB" + vbCrLf + vbCrLf
        End If

        If BorderCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable border color" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $737D $5F $5E $8B $E5 $5D $CB" + vbCrLf + vbCrLf
        End If

        If GodCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable God mode cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $7481 $5F $5E $8B $E5 $5D $CB" + vbCrLf + vbCrLf
        End If

        If ItemsCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable free items cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $74D6 $5F $5E $8B $E5 $5D $CB" + vbCrLf + vbCrLf
        End If

        If JumpCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable jump cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $7538 $6B" + vbCrLf + vbCrLf
        End If

        If ClippingCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable no clipping cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $75A6 $5F $5E $8B $E5 $5D $CB" + vbCrLf + vbCrLf
        End If

        If SlowCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable slow motion cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $7626 $75" + vbCrLf + vbCrLf
        End If

        If VBLsCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable extra VBLs cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $7697 $5F $5E $8B $E5 $5D $CB" + vbCrLf + vbCrLf
        End If

        If WarpCheckBox.Checked = True Then
            Keen5MainForm.MainTextBox.Text += "#Disable level warp cheat" + vbCrLf
            Keen5MainForm.MainTextBox.Text += "%patch $772A $5F $5E $8B $E5 $5D $CB" + vbCrLf + vbCrLf
        End If

        ' By this point all text has been written, so a caller using ShowDialog sees OK only after
        ' the main box has changed.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel writes nothing, so the main text box changes only when OK is pressed.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
