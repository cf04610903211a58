''' <summary>
''' Collects eleven lines of text from the dialog and, on OK, appends them to the main form's text
''' box as a "#About ID" block of patch directives, one quoted line per offset. Each line is
''' right-padded with spaces to its own fixed width first. Cancel closes the dialog without changing
''' the main form.
''' </summary>
Public Class Keen3AboutIdDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim textbox_1 As String = Me.TextBox1.Text
        Dim textbox_2 As String = Me.TextBox2.Text
        Dim textbox_3 As String = Me.TextBox3.Text
        Dim textbox_4 As String = Me.TextBox4.Text
        Dim textbox_5 As String = Me.TextBox5.Text
        Dim textbox_6 As String = Me.TextBox6.Text
        Dim textbox_7 As String = Me.TextBox7.Text
        Dim textbox_8 As String = Me.TextBox8.Text
        Dim textbox_9 As String = Me.TextBox9.Text
        Dim textbox_10 As String = Me.TextBox10.Text
        Dim textbox_11 As String = Me.TextBox11.Text

        ' PadRight only adds spaces and never shortens, so longer input is written at full length.
        ' For example, a 10-character entry here becomes 34 characters with 24 trailing spaces.
        textbox_1 = textbox_1.PadRight(34)
        textbox_2 = textbox_2.PadRight(33)
        textbox_3 = textbox_3.PadRight(30)
        textbox_4 = textbox_4.PadRight(20)
        textbox_5 = textbox_5.PadRight(32)
        textbox_6 = textbox_6.PadRight(35)
        textbox_7 = textbox_7.PadRight(26)
        textbox_8 = textbox_8.PadRight(23)
        textbox_9 = textbox_9.PadRight(29)
        textbox_10 = textbox_10.PadRight(33)
        textbox_11 = textbox_11.PadRight(25)

        ' Each append rebuilds the whole Text property. The block adds to whatever the main text
        ' box already holds.
        Keen3MainForm.MainTextBox.Text &= "#About ID" + vbCrLf
        ' Consecutive offsets are $28 (40) apart, e.g. $1C898 - $1C870 = $28. Every padded width
        ' used here is below 40.
        Keen3MainForm.MainTextBox.Text &= "%patch $1C870 " + ControlChars.Quote + textbox_1 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C898 " + ControlChars.Quote + textbox_2 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C8C0 " + ControlChars.Quote + textbox_3 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C8E8 " + ControlChars.Quote + textbox_4 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C910 " + ControlChars.Quote + textbox_5 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C938 " + ControlChars.Quote + textbox_6 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C960 " + ControlChars.Quote + textbox_7 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C988 " + ControlChars.Quote + textbox_8 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C9B0 " + ControlChars.Quote + textbox_9 + ControlChars.Quote + vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C9D8 " + ControlChars.Quote + textbox_10 + ControlChars.Quote + vbCrLf
        ' The extra vbCrLf leaves a blank line so a later block starts separated.
        Keen3MainForm.MainTextBox.Text &= "%patch $1CA00 " + ControlChars.Quote + textbox_11 + ControlChars.Quote + vbCrLf + vbCrLf

        ' DialogResult is set before Close so a ShowDialog caller sees OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is appended on this path.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
