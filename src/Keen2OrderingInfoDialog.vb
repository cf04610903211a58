''' <summary>
''' Turns the sixteen text box entries into patch lines appended to the main form's text box, under
''' an "#Ordering Info" header. Each entry is padded with spaces to its own width and written as a
''' quoted string after a "%patch" directive with a fixed hex offset. OK appends the block and
''' closes with an OK result. Cancel closes with a Cancel result and leaves the main text untouched.
''' </summary>
Public Class Keen2OrderingInfoDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim oinfo1 As String = TextBox1.Text
        Dim oinfo2 As String = TextBox2.Text
        Dim oinfo3 As String = TextBox3.Text
        Dim oinfo4 As String = TextBox4.Text
        Dim oinfo5 As String = TextBox5.Text
        Dim oinfo6 As String = TextBox6.Text
        Dim oinfo7 As String = TextBox7.Text
        Dim oinfo8 As String = TextBox8.Text
        Dim oinfo9 As String = TextBox9.Text
        Dim oinfo10 As String = TextBox10.Text
        Dim oinfo11 As String = TextBox11.Text
        Dim oinfo12 As String = TextBox12.Text
        Dim oinfo13 As String = TextBox13.Text
        Dim oinfo14 As String = TextBox14.Text
        Dim oinfo15 As String = TextBox15.Text
        Dim oinfo16 As String = TextBox16.Text

        ' PadRight only adds trailing spaces up to the width and never truncates. "ABC" padded to
        ' 36 becomes "ABC" plus 33 spaces, but text longer than the width passes through at full
        ' length.
        oinfo1 = oinfo1.PadRight(36)
        oinfo2 = oinfo2.PadRight(36)
        oinfo3 = oinfo3.PadRight(31)
        oinfo4 = oinfo4.PadRight(35)
        oinfo5 = oinfo5.PadRight(35)
        oinfo6 = oinfo6.PadRight(35)
        oinfo7 = oinfo7.PadRight(33)
        oinfo8 = oinfo8.PadRight(27)
        oinfo9 = oinfo9.PadRight(25)
        oinfo10 = oinfo10.PadRight(25)
        oinfo11 = oinfo11.PadRight(25)
        oinfo12 = oinfo12.PadRight(27)
        oinfo13 = oinfo13.PadRight(34)
        oinfo14 = oinfo14.PadRight(32)
        oinfo15 = oinfo15.PadRight(36)
        oinfo16 = oinfo16.PadRight(36)

        ' Each += appends to whatever the main text box already holds, so earlier content is kept
        ' and this block is added after it.
        Keen2MainForm.MainTextBox.Text += "#Ordering Info" + vbNewLine

        ' The doubled quotes in the literal produce single quote characters, so the output line is
        ' %patch $1AADA "ABC" with the padding spaces inside the quotes.
        Keen2MainForm.MainTextBox.Text += "%patch $1AADA """ + oinfo1 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AB00 """ + oinfo2 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AB26 """ + oinfo3 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AB48 """ + oinfo4 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AB6D """ + oinfo5 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AB92 """ + oinfo6 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1ABB7 """ + oinfo7 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1ABDA """ + oinfo8 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1ABF8 """ + oinfo9 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AC13 """ + oinfo10 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AC2E """ + oinfo11 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AC49 """ + oinfo12 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AC67 """ + oinfo13 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1AC8B """ + oinfo14 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1ACAD """ + oinfo15 + """" + vbNewLine
        ' An extra blank line after the last patch separates this block from any text appended
        ' later.
        Keen2MainForm.MainTextBox.Text += "%patch $1ACD3 """ + oinfo16 + """" + vbNewLine + vbNewLine

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel closes the dialog without writing anything to the main text box.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
