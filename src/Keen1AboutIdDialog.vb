''' <summary>
''' Turns the eleven text boxes into a block of patch lines for the main form. When OK is clicked,
''' each entry is padded with trailing spaces to its own fixed width and wrapped in quotes after a
''' "%patch" address. The lines go under an "#About ID" header and are appended to the main form's
''' text box. Cancel closes the dialog without writing anything.
''' </summary>
Public Class Keen1AboutIdDialog

    ' Ceci correspond à la réponse du dialogue dans OK_Button_Click.
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim s1, s2, s3, s4, s5, s6, s7, s8, s9, s10, s11 As String

        s1 = TextBox1.Text
        s2 = TextBox2.Text
        s3 = TextBox3.Text
        s4 = TextBox4.Text
        s5 = TextBox5.Text
        s6 = TextBox6.Text
        s7 = TextBox7.Text
        s8 = TextBox8.Text
        s9 = TextBox9.Text
        s10 = TextBox10.Text
        s11 = TextBox11.Text

        ' PadRight only adds trailing spaces up to the given width. For example, "Hi" in the first
        ' box becomes 2 letters plus 32 spaces, while text already longer than its width is kept
        ' whole rather than cut.
        s1 = s1.PadRight(34)
        s2 = s2.PadRight(33)
        s3 = s3.PadRight(30)
        s4 = s4.PadRight(20)
        s5 = s5.PadRight(32)
        s6 = s6.PadRight(35)
        s7 = s7.PadRight(26)
        s8 = s8.PadRight(23)
        s9 = s9.PadRight(29)
        s10 = s10.PadRight(33)
        s11 = s11.PadRight(25)

        ' Each OK click appends another block after the existing text and replaces nothing. The
        ' final line ends with two line breaks, so a later block follows after a blank line.
        Keen1MainForm.MainTextBox.Text &= "#About ID" & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $15F80 " & ControlChars.Quote & s1 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $15FA8 " & ControlChars.Quote & s2 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $15FD0 " & ControlChars.Quote & s3 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $15FF8 " & ControlChars.Quote & s4 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $16020 " & ControlChars.Quote & s5 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $16048 " & ControlChars.Quote & s6 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $16070 " & ControlChars.Quote & s7 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $16098 " & ControlChars.Quote & s8 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $160C0 " & ControlChars.Quote & s9 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $160E8 " & ControlChars.Quote & s10 & ControlChars.Quote & vbNewLine
        Keen1MainForm.MainTextBox.Text &= "%patch $16110 " & ControlChars.Quote & s11 & ControlChars.Quote & vbNewLine & vbNewLine

        ' Setting OK before closing lets a caller using ShowDialog tell this outcome apart from
        ' Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ' Ceci correspond à la réponse du dialogue dans Cancel_Button_Click.
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' The main form's text is left unchanged on this path.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
