Public Class Keen4CommonPatchesDialog

    ' This code was designed with a particular Keen 4-6 version in mind.
    ' The user may not even necessarily want to monkey with sections
    ' they've already changed, but that's his problem.

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Ticked entries are appended in this fixed order (easy, hard, demo); existing text is
        ' never checked, so OK again repeats them.
        If PogoEasyCheckBox.Checked Then
            '$8D7D:EB         inc pogobuttonframe.
            Keen4MainForm.MainTextBox.Text &= _
                "#Make Keen pogo the same height in easy as in medium and hard" + vbCrLf
            ' The trailing blank line keeps each entry apart from the next header.
            Keen4MainForm.MainTextBox.Text &= "%patch $8D7D $EB" + vbCrLf + vbCrLf
        End If

        ' Not exclusive with the easy option; both entries can be appended.
        If PogoHardCheckBox.Checked Then
            '$C55F:90 90      Don't pogo any higher
            Keen4MainForm.MainTextBox.Text &= _
                "#Make Keen pogo the same height in medium and hard as in easy" + vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $C55F $90 $90" + vbCrLf + vbCrLf
        End If

        If DemoCheckBox.Checked Then
            Keen4MainForm.MainTextBox.Text &= _
                "#Disable two-button firing in demo recording" + vbCrLf
            Keen4MainForm.MainTextBox.Text &= "%patch $8B8B $90 $90 $90 $90 $90 $90 $90" + vbCrLf + vbCrLf
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
