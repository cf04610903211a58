''' <summary>
''' Gathers 23 lines of text, eight from Keen3MortimerMcMireDialog1, eleven from
''' Keen3MortimerMcMireDialog2 and four from this dialog's own boxes, and pads each to its own fixed
''' width. It then appends them to Keen3MainForm.MainTextBox as a "#Mortimer McMire" header followed
''' by one %patch line per entry, each pairing a fixed address with the quoted padded text. The
''' earlier dialogs are read through their default form instances, so this handler sees whatever
''' those instances hold when OK is clicked. Cancel closes the dialog without writing anything.
''' </summary>
Public Class Keen3MortimerMcMireDialog3

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Raw text of each box, numbered in the same order as the %patch lines written below, so
        ' entry N always lands at the Nth address.
        Dim FromKeen3MortimerMcMireTextBox0001, _
            FromKeen3MortimerMcMireTextBox0002, _
            FromKeen3MortimerMcMireTextBox0003, _
            FromKeen3MortimerMcMireTextBox0004, _
            FromKeen3MortimerMcMireTextBox0005, _
            FromKeen3MortimerMcMireTextBox0006, _
            FromKeen3MortimerMcMireTextBox0007, _
            FromKeen3MortimerMcMireTextBox0008, _
            FromKeen3MortimerMcMireTextBox0009, _
            FromKeen3MortimerMcMireTextBox0010, _
            FromKeen3MortimerMcMireTextBox0011, _
            FromKeen3MortimerMcMireTextBox0012, _
            FromKeen3MortimerMcMireTextBox0013, _
            FromKeen3MortimerMcMireTextBox0014, _
            FromKeen3MortimerMcMireTextBox0015, _
            FromKeen3MortimerMcMireTextBox0016, _
            FromKeen3MortimerMcMireTextBox0017, _
            FromKeen3MortimerMcMireTextBox0018, _
            FromKeen3MortimerMcMireTextBox0019, _
            FromKeen3MortimerMcMireTextBox0020, _
            FromKeen3MortimerMcMireTextBox0021, _
            FromKeen3MortimerMcMireTextBox0022, _
            FromKeen3MortimerMcMireTextBox0023 As String
        ' Padded copies of the raw entries; these, not the raw strings, are what get written into
        ' the patch lines.
        Dim KeenMM0001, _
            KeenMM0002, _
            KeenMM0003, _
            KeenMM0004, _
            KeenMM0005, _
            KeenMM0006, _
            KeenMM0007, _
            KeenMM0008, _
            KeenMM0009, _
            KeenMM0010, _
            KeenMM0011, _
            KeenMM0012, _
            KeenMM0013, _
            KeenMM0014, _
            KeenMM0015, _
            KeenMM0016, _
            KeenMM0017, _
            KeenMM0018, _
            KeenMM0019, _
            KeenMM0020, _
            KeenMM0021, _
            KeenMM0022, _
            KeenMM0023 As String

        'now let's collect all of our text into variables:
        FromKeen3MortimerMcMireTextBox0001 = Keen3MortimerMcMireDialog1.TextBox1.Text
        ' Text is taken exactly as typed, with no trimming, so leading or trailing spaces count
        ' toward the padded width below.
        FromKeen3MortimerMcMireTextBox0002 = Keen3MortimerMcMireDialog1.TextBox2.Text
        FromKeen3MortimerMcMireTextBox0003 = Keen3MortimerMcMireDialog1.TextBox3.Text
        FromKeen3MortimerMcMireTextBox0004 = Keen3MortimerMcMireDialog1.TextBox4.Text
        FromKeen3MortimerMcMireTextBox0005 = Keen3MortimerMcMireDialog1.TextBox5.Text
        FromKeen3MortimerMcMireTextBox0006 = Keen3MortimerMcMireDialog1.TextBox6.Text
        FromKeen3MortimerMcMireTextBox0007 = Keen3MortimerMcMireDialog1.TextBox7.Text
        FromKeen3MortimerMcMireTextBox0008 = Keen3MortimerMcMireDialog1.TextBox8.Text

        ' Entries 9 to 19 come from the second dialog's boxes, whose numbering continues from the
        ' first dialog's.
        FromKeen3MortimerMcMireTextBox0009 = Keen3MortimerMcMireDialog2.TextBox9.Text
        FromKeen3MortimerMcMireTextBox0010 = Keen3MortimerMcMireDialog2.TextBox10.Text
        FromKeen3MortimerMcMireTextBox0011 = Keen3MortimerMcMireDialog2.TextBox11.Text
        FromKeen3MortimerMcMireTextBox0012 = Keen3MortimerMcMireDialog2.TextBox12.Text
        FromKeen3MortimerMcMireTextBox0013 = Keen3MortimerMcMireDialog2.TextBox13.Text
        FromKeen3MortimerMcMireTextBox0014 = Keen3MortimerMcMireDialog2.TextBox14.Text
        FromKeen3MortimerMcMireTextBox0015 = Keen3MortimerMcMireDialog2.TextBox15.Text
        FromKeen3MortimerMcMireTextBox0016 = Keen3MortimerMcMireDialog2.TextBox16.Text
        FromKeen3MortimerMcMireTextBox0017 = Keen3MortimerMcMireDialog2.TextBox17.Text
        FromKeen3MortimerMcMireTextBox0018 = Keen3MortimerMcMireDialog2.TextBox18.Text
        FromKeen3MortimerMcMireTextBox0019 = Keen3MortimerMcMireDialog2.TextBox19.Text

        ' The last four entries come from this dialog's own boxes, read at the moment OK is
        ' pressed.
        FromKeen3MortimerMcMireTextBox0020 = Me.TextBox20.Text
        FromKeen3MortimerMcMireTextBox0021 = Me.TextBox21.Text
        FromKeen3MortimerMcMireTextBox0022 = Me.TextBox22.Text
        FromKeen3MortimerMcMireTextBox0023 = Me.TextBox23.Text


        ' PadRight adds spaces until the string reaches the given width, so "Ab" becomes "Ab" plus
        ' three spaces here. Text already at or past the width is returned unchanged, so nothing
        ' is cut short.
        KeenMM0001 = FromKeen3MortimerMcMireTextBox0001.PadRight(5) '5
        KeenMM0002 = FromKeen3MortimerMcMireTextBox0002.PadRight(12) '12
        KeenMM0003 = FromKeen3MortimerMcMireTextBox0003.PadRight(18) '18
        ' Widths differ per entry and are not derived from anything in the code. Changing one
        ' changes how many characters that %patch line writes at its address.
        KeenMM0004 = FromKeen3MortimerMcMireTextBox0004.PadRight(38) '38
        KeenMM0005 = FromKeen3MortimerMcMireTextBox0005.PadRight(38) '38
        KeenMM0006 = FromKeen3MortimerMcMireTextBox0006.PadRight(37) '37
        KeenMM0007 = FromKeen3MortimerMcMireTextBox0007.PadRight(35) '35
        KeenMM0008 = FromKeen3MortimerMcMireTextBox0008.PadRight(37) '37

        ' The second dialog's entries are padded the same way, each with its own width.
        KeenMM0009 = FromKeen3MortimerMcMireTextBox0009.PadRight(35) '35
        KeenMM0010 = FromKeen3MortimerMcMireTextBox0010.PadRight(34) '34
        KeenMM0011 = FromKeen3MortimerMcMireTextBox0011.PadRight(38) '38
        KeenMM0012 = FromKeen3MortimerMcMireTextBox0012.PadRight(36) '36
        ' Entry 13 is padded to only 11 characters, far shorter than its neighbours, so it gets
        ' less trailing space than the lines around it.
        KeenMM0013 = FromKeen3MortimerMcMireTextBox0013.PadRight(11) '11
        KeenMM0014 = FromKeen3MortimerMcMireTextBox0014.PadRight(31) '31
        KeenMM0015 = FromKeen3MortimerMcMireTextBox0015.PadRight(29) '29
        KeenMM0016 = FromKeen3MortimerMcMireTextBox0016.PadRight(31) '31
        KeenMM0017 = FromKeen3MortimerMcMireTextBox0017.PadRight(33) '33
        KeenMM0018 = FromKeen3MortimerMcMireTextBox0018.PadRight(32) '32
        KeenMM0019 = FromKeen3MortimerMcMireTextBox0019.PadRight(33) '33

        ' This dialog's four entries use the same scheme, the last one with a width of 25.
        KeenMM0020 = FromKeen3MortimerMcMireTextBox0020.PadRight(34) '34
        KeenMM0021 = FromKeen3MortimerMcMireTextBox0021.PadRight(37) '37
        KeenMM0022 = FromKeen3MortimerMcMireTextBox0022.PadRight(37) '37
        KeenMM0023 = FromKeen3MortimerMcMireTextBox0023.PadRight(25) '25


        ' Each step rebuilds MainTextBox.Text by adding to the existing text, so earlier content
        ' stays and each OK click adds one more full block.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "#Mortimer McMire" & vbNewLine

        ' The tripled quotes produce a literal quote before and after the padded text. For example
        ' "Ab" gives the line %patch $1C08D "Ab   ", with its trailing spaces kept inside the
        ' quotes.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C08D """ & _
                                            KeenMM0001 & """" & _
                                            vbNewLine & vbNewLine

        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C093 """ & _
                                            KeenMM0002 & """" & _
                                            vbNewLine & vbNewLine

        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C0A0 """ & _
                                            KeenMM0003 & """" & _
                                            vbNewLine & vbNewLine

        ' Lines ending with a single vbNewLine sit directly under each other. A doubled vbNewLine
        ' leaves a blank line, which splits the output into groups (1, 2, 3, 4 to 8, 9 to 13, 14
        ' to 15, 16 to 19, 20, 21 to 23).
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C0B3 """ & _
                                            KeenMM0004 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C0DB """ & _
                                            KeenMM0005 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C103 """ & _
                                            KeenMM0006 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C12A """ & _
                                            KeenMM0007 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C14F """ & _
                                            KeenMM0008 & """" & _
                                            vbNewLine & vbNewLine

        ' The first second-dialog entry starts a new group right after the blank line that closed
        ' entries 4 to 8.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C176 """ & _
                                            KeenMM0009 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C19B """ & _
                                            KeenMM0010 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C1BF """ & _
                                            KeenMM0011 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C1E7 """ & _
                                            KeenMM0012 & """" & _
                                            vbNewLine
        ' Entry 13 closes its group with a blank line before entries 14 and 15.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C20D """ & _
                                            KeenMM0013 & """" & _
                                            vbNewLine & vbNewLine

        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C21A """ & _
                                            KeenMM0014 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C23B """ & _
                                            KeenMM0015 & """" & _
                                            vbNewLine & vbNewLine

        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C25A """ & _
                                            KeenMM0016 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C27B """ & _
                                            KeenMM0017 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C29E """ & _
                                            KeenMM0018 & """" & _
                                            vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C2C0 """ & _
                                            KeenMM0019 & """" & _
                                            vbNewLine & vbNewLine

        ' Entry 20, the first from this dialog, stands alone between two blank lines.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C2E2 """ & _
                                            KeenMM0020 & """" & _
                                            vbNewLine & vbNewLine

        ' The continuation lines here are indented differently from the others, but the
        ' concatenation works the same as every other step.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C305 """ & _
                                          KeenMM0021 & """" & _
                                          vbNewLine
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C32C """ & _
                                            KeenMM0022 & """" & _
                                            vbNewLine
        ' The final entry ends with a blank line, so a later block appended by another click
        ' starts one line below it.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & _
                                            "%patch $1C353 """ & _
                                            KeenMM0023 & """" & _
                                            vbNewLine & vbNewLine

        ' DialogResult is set before Close so that a caller using ShowDialog receives OK and can
        ' tell the text was appended.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel appends nothing. Only OK writes to the main form.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A caller using ShowDialog gets Cancel and can tell that MainTextBox was left unchanged
        ' by this dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
