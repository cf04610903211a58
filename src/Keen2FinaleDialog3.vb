''' <summary>
''' Last page of the finale editor: it writes the lines of all three pages as one block.
''' </summary>
Public Class Keen2FinaleDialog3

    ''' <summary>
    ''' The first two pages' text is read through the default instances Keen2FinaleDialog1 and
    ''' Keen2FinaleDialog2, so it is whatever those instances hold at this click. All 27 lines are
    ''' written every time, and an empty box becomes a slot of spaces, e.g. 31 spaces at $1A1A1.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Each line is padded to its slot; the boxes' MaxLength keeps it from running longer.
        Keen2MainForm.MainTextBox.Text &= "#Finale" & vbCrLf
        ' Here the next offset lies 2 past the pad width: $1A1A1 plus 31 plus 2 is $1A1C2, and
        ' $1A1C2 plus 30 plus 2 is $1A1E2.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A1A1 " & Chr(34) & Keen2FinaleDialog1.TextBox1.Text.PadRight(31) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A1C2 " & Chr(34) & Keen2FinaleDialog1.TextBox2.Text.PadRight(30) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A1E2 " & Chr(34) & Keen2FinaleDialog1.TextBox3.Text.PadRight(28) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A200 " & Chr(34) & Keen2FinaleDialog1.TextBox4.Text.PadRight(29) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A21F " & Chr(34) & Keen2FinaleDialog1.TextBox5.Text.PadRight(25) & Chr(34) & vbCrLf
        ' The extra vbCrLf after some lines just puts a blank line into the output between groups
        ' of lines, while the offsets run on without a break.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A23A " & Chr(34) & Keen2FinaleDialog1.TextBox6.Text.PadRight(24) & Chr(34) & vbCrLf & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A253 " & Chr(34) & Keen2FinaleDialog1.TextBox7.Text.PadRight(28) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A271 " & Chr(34) & Keen2FinaleDialog1.TextBox8.Text.PadRight(31) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A292 " & Chr(34) & Keen2FinaleDialog1.TextBox9.Text.PadRight(28) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A2B0 " & Chr(34) & Keen2FinaleDialog1.TextBox10.Text.PadRight(26) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A2CC " & Chr(34) & Keen2FinaleDialog1.TextBox11.Text.PadRight(30) & Chr(34) & vbCrLf & vbCrLf
        ' Page two's ten boxes continue the sequence at $1A2F7 with shorter pads, from 10 to 24
        ' characters.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A2F7 " & Chr(34) & Keen2FinaleDialog2.TextBox1.Text.PadRight(19) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A30C " & Chr(34) & Keen2FinaleDialog2.TextBox2.Text.PadRight(18) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A320 " & Chr(34) & Keen2FinaleDialog2.TextBox3.Text.PadRight(18) & Chr(34) & vbCrLf & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A333 " & Chr(34) & Keen2FinaleDialog2.TextBox4.Text.PadRight(24) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A34D " & Chr(34) & Keen2FinaleDialog2.TextBox5.Text.PadRight(24) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A367 " & Chr(34) & Keen2FinaleDialog2.TextBox6.Text.PadRight(17) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A37A " & Chr(34) & Keen2FinaleDialog2.TextBox7.Text.PadRight(19) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A38F " & Chr(34) & Keen2FinaleDialog2.TextBox8.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A3A7 " & Chr(34) & Keen2FinaleDialog2.TextBox9.Text.PadRight(20) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A3BD " & Chr(34) & Keen2FinaleDialog2.TextBox10.Text.PadRight(10) & Chr(34) & vbCrLf & vbCrLf
        ' The last six lines come from this form's own boxes, and TextBox4, TextBox5 and TextBox6
        ' each end with a blank line.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A3C9 " & Chr(34) & Me.TextBox1.Text.PadRight(18) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A3DD " & Chr(34) & Me.TextBox2.Text.PadRight(24) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A3F7 " & Chr(34) & Me.TextBox3.Text.PadRight(22) & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A40F " & Chr(34) & Me.TextBox4.Text.PadRight(24) & Chr(34) & vbCrLf & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A429 " & Chr(34) & Me.TextBox5.Text.PadRight(10) & Chr(34) & vbCrLf & vbCrLf
        ' The final blank line separates the whole block from whatever is appended next to the
        ' main text.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A434 " & Chr(34) & Me.TextBox6.Text.PadRight(19) & Chr(34) & vbCrLf & vbCrLf

        ' OK tells the caller's ShowDialog that the block was written, and Cancel here appends
        ' nothing from any of the three pages.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
