''' <summary>
''' The Vorticon Elder messages of levels 8 and 10 and the footer they share.
''' </summary>
Public Class Keen2HintsDialog

    ''' <summary>
    ''' All twenty lines are written on every OK, empty boxes included, so an empty box becomes 22
    ''' spaces. Eight lines belong to level 8, eleven to level 10 and one to the footer.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Each line is padded to its slot; the boxes' MaxLength keeps it from running longer.
        Keen2MainForm.MainTextBox.Text &= "#Hints" & vbCrLf
        ' Every offset in the block is $18 (24) past the one before, e.g. $19FCC to $19FE4, which
        ' is two more than the 22-character pad.
        Keen2MainForm.MainTextBox.Text &= "%patch $19FCC " & Chr(34) & Level8TextBox1.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $19FE4 " & Chr(34) & Level8TextBox2.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $19FFC " & Chr(34) & Level8TextBox3.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A014 " & Chr(34) & Level8TextBox4.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A02C " & Chr(34) & Level8TextBox5.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A044 " & Chr(34) & Level8TextBox6.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A05C " & Chr(34) & Level8TextBox7.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A074 " & Chr(34) & Level8TextBox8.Text.PadRight(22) & Chr(34) & vbCrLf & vbCrLf
        ' Level 10 starts right after level 8's last slot, since $1A074 plus $18 is $1A08C. The
        ' blank line before it only groups the output.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A08C " & Chr(34) & Level10TextBox1.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A0A4 " & Chr(34) & Level10TextBox2.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A0BC " & Chr(34) & Level10TextBox3.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A0D4 " & Chr(34) & Level10TextBox4.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A0EC " & Chr(34) & Level10TextBox5.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A104 " & Chr(34) & Level10TextBox6.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A11C " & Chr(34) & Level10TextBox7.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A134 " & Chr(34) & Level10TextBox8.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A14C " & Chr(34) & Level10TextBox9.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A164 " & Chr(34) & Level10TextBox10.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A17C " & Chr(34) & Level10TextBox11.Text.PadRight(22) & Chr(34) & vbCrLf & vbCrLf
        ' The footer keeps the same stride ($1A17C plus $18 is $1A194) but pads to only 12
        ' characters, so "Bye" is written as "Bye" plus nine spaces.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A194 " & Chr(34) & FooterTextBox.Text.PadRight(12) & Chr(34) & vbCrLf & vbCrLf

        ' OK tells the caller the block was appended, and Cancel leaves the main text as it was.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
