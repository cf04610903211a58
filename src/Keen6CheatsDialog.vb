''' <summary>
''' Appends patch-script text to the main form's text box according to which cheat-disabling boxes
''' are ticked, then closes the dialog. The OK handler tests every box on its own in a fixed order,
''' and each checked box adds a "#" label line followed by its "%patch" lines. The only shared state
''' is the main form's text box. The Cancel handler closes the dialog without touching that text.
''' </summary>
Public Class Keen6CheatsDialog

    ''' <summary>
    ''' Nothing is cleared first, so each OK press adds more text to whatever the box already holds,
    ''' and the blocks appear in this code order regardless of the order the boxes were ticked.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If AllCheckBox.Checked = True Then

            ' Keen6MainForm is used through the VB default form instance, so the text goes to that
            ' form's box even though this dialog holds no reference to it.
            Keen6MainForm.MainTextBox.Text &= "#Disable all cheats" & vbCrLf

            ' These three lines are the same ones the F10, Debug and Option boxes write, so
            ' ticking one of those as well as All appends its patch line a second time.
            Keen6MainForm.MainTextBox.Text &= "%patch $7852 $EB" & vbCrLf
            Keen6MainForm.MainTextBox.Text &= "%patch $808B $EB" & vbCrLf
            ' Each block ends with two line breaks, which leaves a blank line between blocks.
            Keen6MainForm.MainTextBox.Text &= "%patch $760E $EB $6D" & vbCrLf & vbCrLf

        End If

        If F10CheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable all F10 cheats" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $7852 $EB" & vbCrLf & vbCrLf

        End If

        If OptionCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable cheat option" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $760E $EB $6D" & vbCrLf & vbCrLf

        End If

        If DebugCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable debug keys" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $808B $EB" & vbCrLf & vbCrLf

        End If

        If WorkingCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable working cheat" & vbCrLf

            ' Several boxes write this same byte run and differ only in the offset after "$".
            Keen6MainForm.MainTextBox.Text &= "%patch $7017 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf

        End If

        If BorderCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable border color" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $7197 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf

        End If

        If GodCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable God mode cheat" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $729B $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf

        End If

        If ItemsCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable free items cheat" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $72F0 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf

        End If

        If JumpCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable jump cheat" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $7358 $6B" & vbCrLf & vbCrLf

        End If

        If ClippingCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable no clipping cheat" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $73C6 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf

        End If

        If SlowCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable slow motion cheat" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $7446 $75" & vbCrLf & vbCrLf

        End If

        If VBLsCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable extra VBLs cheat" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $74B7 $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf

        End If

        If WarpCheckBox.Checked = True Then

            Keen6MainForm.MainTextBox.Text &= "#Disable level warp cheat" & vbCrLf

            Keen6MainForm.MainTextBox.Text &= "%patch $754A $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf

        End If

        ' Setting DialogResult lets a ShowDialog caller tell OK from Cancel after Close returns.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
