''' <summary>
''' Second page of the ordering-info editor: it writes the lines of both pages as one block.
''' </summary>
Public Class Keen3OrderingInfoDialog2

    ''' <summary>
    ''' Eight lines come from the first page's default instance, Keen3OrderingInfoDialog1, and six
    ''' from this page's TextBox9 to TextBox14, so the box numbers run on across both pages. All
    ''' fourteen are written every time, with no blank line between them until the end.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Each line is padded to its slot; the boxes' MaxLength keeps it from running longer.
        Keen3MainForm.MainTextBox.Text &= "#Ordering Info" & vbCrLf
        ' Here the next offset lies 2 past the pad width: $1CBEE plus 35 plus 2 is $1CC13, and
        ' $1CC13 plus 37 plus 2 is $1CC3A.
        Keen3MainForm.MainTextBox.Text &= "%patch $1CBEE " & Chr(34) & Keen3OrderingInfoDialog1.TextBox1.Text.PadRight(35) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CC13 " & Chr(34) & Keen3OrderingInfoDialog1.TextBox2.Text.PadRight(37) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CC3A " & Chr(34) & Keen3OrderingInfoDialog1.TextBox3.Text.PadRight(33) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CC5E " & Chr(34) & Keen3OrderingInfoDialog1.TextBox4.Text.PadRight(37) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CC85 " & Chr(34) & Keen3OrderingInfoDialog1.TextBox5.Text.PadRight(37) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CCAC " & Chr(34) & Keen3OrderingInfoDialog1.TextBox6.Text.PadRight(37) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CCD3 " & Chr(34) & Keen3OrderingInfoDialog1.TextBox7.Text.PadRight(35) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CCF8 " & Chr(34) & Keen3OrderingInfoDialog1.TextBox8.Text.PadRight(29) & Chr(34) & vbCrLf
        ' From here the text comes from this form's own boxes, and an empty one still writes its
        ' full pad of spaces, e.g. 36 at $1CD18.
        Keen3MainForm.MainTextBox.Text &= "%patch $1CD18 " & Chr(34) & Me.TextBox9.Text.PadRight(36) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CD3E " & Chr(34) & Me.TextBox10.Text.PadRight(37) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CD65 " & Chr(34) & Me.TextBox11.Text.PadRight(39) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CD8E " & Chr(34) & Me.TextBox12.Text.PadRight(34) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CDB3 " & Chr(34) & Me.TextBox13.Text.PadRight(40) & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1CDDD " & Chr(34) & Me.TextBox14.Text.PadRight(38) & Chr(34) & vbCrLf & vbCrLf

        ' OK tells the caller the block was appended, and Cancel here appends nothing from either
        ' page.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
