''' <summary>
''' Builds a block of patch directives for the finale text and appends it to the main form's text
''' box. When OK is clicked, it gathers the text from two other finale dialogs and from this one. It
''' pads each string with trailing spaces to a fixed width and writes one quoted "%patch" line per
''' string under a "#Finale" heading. The other dialogs are read through their default form
''' instances, so whatever those forms currently hold is what gets written. Cancel closes the dialog
''' without writing anything.
''' </summary>
Public Class Keen1FinaleDialog3

    ''' <summary>
    ''' All 27 fields are read first, then padded, then appended, so the order of lines in the
    ''' output is set by the offset list below.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim textf1dialog1 As String = Keen1FinaleDialog1.textbox1.Text
        Dim textf1dialog2 As String = Keen1FinaleDialog1.textbox2.Text
        Dim textf1dialog3 As String = Keen1FinaleDialog1.textbox3.Text
        Dim textf1dialog4 As String = Keen1FinaleDialog1.textbox4.Text
        Dim textf1dialog5 As String = Keen1FinaleDialog1.textbox5.Text
        Dim textf1dialog6 As String = Keen1FinaleDialog1.textbox6.Text
        Dim textf1dialog7 As String = Keen1FinaleDialog1.textbox7.Text
        Dim textf1dialog8 As String = Keen1FinaleDialog1.textbox8.Text
        Dim textf1dialog9 As String = Keen1FinaleDialog1.textbox9.Text
        Dim textf1dialog10 As String = Keen1FinaleDialog1.textbox10.Text
        Dim textf2dialog1 As String = Keen1FinaleDialog2.textbox1.Text
        Dim textf2dialog2 As String = Keen1FinaleDialog2.textbox2.Text
        Dim textf2dialog3 As String = Keen1FinaleDialog2.textbox3.Text
        Dim textf2dialog4 As String = Keen1FinaleDialog2.textbox4.Text
        Dim textf2dialog5 As String = Keen1FinaleDialog2.textbox5.Text
        Dim textf2dialog6 As String = Keen1FinaleDialog2.textbox6.Text
        Dim textf2dialog7 As String = Keen1FinaleDialog2.textbox7.Text
        Dim textf2dialog8 As String = Keen1FinaleDialog2.textbox8.Text
        Dim textf2dialog9 As String = Keen1FinaleDialog2.textbox9.Text
        Dim textdialog1 As String = Me.TextBox1.Text
        Dim textdialog2 As String = Me.TextBox2.Text
        Dim textdialog3 As String = Me.TextBox3.Text
        Dim textdialog4 As String = Me.TextBox4.Text
        Dim textdialog5 As String = Me.TextBox5.Text
        Dim textdialog6 As String = Me.TextBox6.Text
        Dim textdialog7 As String = Me.TextBox7.Text
        Dim textdialog8 As String = Me.TextBox8.Text

        ' Each width is the fixed length given to that entry, and PadRight adds spaces up to it.
        ' For example, "Hi" padded to 35 becomes "Hi" followed by 33 spaces. PadRight never
        ' shortens, so text already at or past the width is written whole and the quoted string
        ' runs longer than the width.
        textf1dialog1 = textf1dialog1.PadRight(35)
        textf1dialog2 = textf1dialog2.PadRight(33)
        textf1dialog3 = textf1dialog3.PadRight(35)
        textf1dialog4 = textf1dialog4.PadRight(31)
        textf1dialog5 = textf1dialog5.PadRight(22)
        textf1dialog6 = textf1dialog6.PadRight(18)
        textf1dialog7 = textf1dialog7.PadRight(17)
        textf1dialog8 = textf1dialog8.PadRight(19)
        textf1dialog9 = textf1dialog9.PadRight(19)
        textf1dialog10 = textf1dialog10.PadRight(10)
        textf2dialog1 = textf2dialog1.PadRight(21)
        textf2dialog2 = textf2dialog2.PadRight(21)
        textf2dialog3 = textf2dialog3.PadRight(19)
        textf2dialog4 = textf2dialog4.PadRight(11)
        textf2dialog5 = textf2dialog5.PadRight(16)
        textf2dialog6 = textf2dialog6.PadRight(9)
        textf2dialog7 = textf2dialog7.PadRight(22)
        textf2dialog8 = textf2dialog8.PadRight(20)
        textf2dialog9 = textf2dialog9.PadRight(23)
        textdialog1 = textdialog1.PadRight(19)
        textdialog2 = textdialog2.PadRight(16)
        textdialog3 = textdialog3.PadRight(21)
        textdialog4 = textdialog4.PadRight(23)
        textdialog5 = textdialog5.PadRight(19)
        textdialog6 = textdialog6.PadRight(21)
        textdialog7 = textdialog7.PadRight(14)
        textdialog8 = textdialog8.PadRight(19)

        ' Each &= reassigns the whole Text property and appends to what is already there, so
        ' pressing OK again on a reopened dialog adds a second copy of the block.
        Keen1MainForm.MainTextBox.Text &= "#Finale" & vbCrLf
        ' Chr(34) wraps the padded text in double quotes, so its trailing spaces stay part of the
        ' string. Each line pairs one offset with one field, and that pairing must stay in step
        ' with the widths above.
        Keen1MainForm.MainTextBox.Text &= "%patch $15C24 " & Chr(34) & textf1dialog1 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15C49 " & Chr(34) & textf1dialog2 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15C6C " & Chr(34) & textf1dialog3 & Chr(34) & vbCrLf
        ' The extra vbCrLf leaves a blank line, which splits the output into groups; this one
        ' closes the first four fields of the first dialog.
        Keen1MainForm.MainTextBox.Text &= "%patch $15C91 " & Chr(34) & textf1dialog4 & Chr(34) & vbCrLf & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15CBD " & Chr(34) & textf1dialog5 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15CD5 " & Chr(34) & textf1dialog6 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15CE9 " & Chr(34) & textf1dialog7 & Chr(34) & vbCrLf & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15CFB " & Chr(34) & textf1dialog8 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D10 " & Chr(34) & textf1dialog9 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D25 " & Chr(34) & textf1dialog10 & Chr(34) & vbCrLf & vbCrLf
        ' From here the fields come from the second dialog, still in textbox order, with blank
        ' lines after its fourth, sixth and ninth entries.
        Keen1MainForm.MainTextBox.Text &= "%patch $15D30 " & Chr(34) & textf2dialog1 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D47 " & Chr(34) & textf2dialog2 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D5E " & Chr(34) & textf2dialog3 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D73 " & Chr(34) & textf2dialog4 & Chr(34) & vbCrLf & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D80 " & Chr(34) & textf2dialog5 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D92 " & Chr(34) & textf2dialog6 & Chr(34) & vbCrLf & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15D9C " & Chr(34) & textf2dialog7 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15DB4 " & Chr(34) & textf2dialog8 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15DCA " & Chr(34) & textf2dialog9 & Chr(34) & vbCrLf & vbCrLf
        ' The third dialog's fields start here, and its first two entries each form a group of
        ' their own.
        Keen1MainForm.MainTextBox.Text &= "%patch $15DE2 " & Chr(34) & textdialog1 & Chr(34) & vbCrLf & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15DF6 " & Chr(34) & textdialog2 & Chr(34) & vbCrLf & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15E07 " & Chr(34) & textdialog3 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15E1E " & Chr(34) & textdialog4 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15E37 " & Chr(34) & textdialog5 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15E4C " & Chr(34) & textdialog6 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15E63 " & Chr(34) & textdialog7 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $15E72 " & Chr(34) & textdialog8 & Chr(34) & vbCrLf & vbCrLf

        ' Setting DialogResult to OK lets a caller using ShowDialog tell confirmation apart from
        ' cancel, and Close then dismisses the form.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' Returns Cancel with the main text box untouched, since nothing is appended on this path.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
