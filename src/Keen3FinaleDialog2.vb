''' <summary>
''' Last page of the finale editor: it writes the lines of both pages as one block.
''' </summary>
Public Class Keen3FinaleDialog2

    ''' <summary>
    ''' The first page's eleven lines are read through the default instance Keen3FinaleDialog1, so
    ''' they hold whatever that instance has at this click, and this page adds two lines of its own.
    ''' All thirteen are written even when empty.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Each line is padded to its slot; the boxes' MaxLength keeps it from running longer.
        Keen3MainForm.MainTextBox.Text &= "#Finale" & vbCrLf
        ' Here the next offset lies 2 past the pad width: $1C36D plus 38 plus 2 is $1C395, and
        ' $1C395 plus 36 plus 2 is $1C3BB.
        Keen3MainForm.MainTextBox.Text &= "%patch $1C36D " & Chr(34) & Keen3FinaleDialog1.TextBox1.Text.PadRight(38) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C395 " & Chr(34) & Keen3FinaleDialog1.TextBox2.Text.PadRight(36) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C3BB " & Chr(34) & Keen3FinaleDialog1.TextBox3.Text.PadRight(38) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C3E3 " & Chr(34) & Keen3FinaleDialog1.TextBox4.Text.PadRight(38) & Chr(34) & vbCrLf & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C40B " & Chr(34) & Keen3FinaleDialog1.TextBox5.Text.PadRight(38) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C433 " & Chr(34) & Keen3FinaleDialog1.TextBox6.Text.PadRight(38) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C45B " & Chr(34) & Keen3FinaleDialog1.TextBox7.Text.PadRight(37) & Chr(34) & vbCrLf & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C482 " & Chr(34) & Keen3FinaleDialog1.TextBox8.Text.PadRight(38) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C4AA " & Chr(34) & Keen3FinaleDialog1.TextBox9.Text.PadRight(38) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C4D2 " & Chr(34) & Keen3FinaleDialog1.TextBox10.Text.PadRight(26) & Chr(34) & vbCrLf & vbCrLf
        ' TextBox11's shorter 12-character pad and its own blank line set it apart as a group of
        ' one.
        Keen3MainForm.MainTextBox.Text &= "%patch $1C4EE " & Chr(34) & Keen3FinaleDialog1.TextBox11.Text.PadRight(12) & Chr(34) & vbCrLf & vbCrLf
        ' The last two lines come from this page, padded to 10 and 9 characters.
        Keen3MainForm.MainTextBox.Text &= "%patch $1C507 " & Chr(34) & Me.TextBox1.Text.PadRight(10) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C512 " & Chr(34) & Me.TextBox2.Text.PadRight(9) & Chr(34) & vbCrLf & vbCrLf

        ' OK tells the caller the block was appended, and Cancel writes nothing from either page.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
