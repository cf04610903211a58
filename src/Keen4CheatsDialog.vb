''' <summary>
''' Appends patch-script text to the main text box on Keen4MainForm for each ticked checkbox when OK
''' is pressed, then closes the dialog with an OK result, while Cancel closes it with nothing
''' appended. Each ticked option adds a "#" comment line, one or more "%patch" lines giving an
''' address and byte values, and a blank line separating it from the next block. Blocks are added
''' after any text already in the box, in the fixed order of the If statements below rather than the
''' order the boxes were ticked.
''' </summary>
Public Class Keen4CheatsDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' This block writes the same three patches as the F10, debug and option blocks combined,
        ' so ticking it together with any of those appends that patch twice.
        If AllCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable all cheats" & vbCrLf
            ' The same seven-byte sequence is written by the working, border, God, items,
            ' clipping, VBLs and warp blocks, each at its own address.
            Keen4MainForm.MainTextBox.Text &= "%patch $749E $5F $5E $8B $E5 $5D $CB" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $82D9 $5F $5E $5D $C3" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $7840 $30" & vbCrLf & vbCrLf
        End If

        If F10CheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable all F10 cheats" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $749E $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        If OptionCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable cheat option" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $7840 $30" & vbCrLf & vbCrLf
        End If

        If DebugCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable debug keys" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $82D9 $5F $5E $5D $C3" & vbCrLf & vbCrLf
        End If

        If WorkingCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable working cheat" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $7248 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        If BorderCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable border color" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $73C8 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        If GodCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable God mode cheat" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $74CC $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        If ItemsCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable free items cheat" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $7521 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        If JumpCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable jump cheat" & vbCrLf
            ' Unlike most blocks, this one and the slow motion block change a single byte.
            Keen4MainForm.MainTextBox.Text &= "%patch $7583 $6B" & vbCrLf & vbCrLf
        End If

        If ClippingCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable no clipping cheat" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $75F1 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        If SlowCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable slow motion cheat" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $7671 $75" & vbCrLf & vbCrLf
        End If

        If VBLsCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable extra VBLs cheat" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $76E2 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        If WarpCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= "#Disable level warp cheat" & vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $7775 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf
        End If

        ' Setting DialogResult before Close lets a caller that used ShowDialog tell OK from
        ' Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
