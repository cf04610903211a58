''' <summary>
''' Reads eight score entries from the dialog's text boxes and, on OK, appends them to the main
''' form's text box as a "#High Scores" block of "%patch" lines, one per entry at its own fixed
''' offset. Cancel closes the dialog without touching the main text.
''' </summary>
Public Class Keen4HighScoresDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim s1, s2, s3, s4, s5, s6, s7, s8 As String

        'Store the scores
        s1 = Score1TextBox.Text
        s2 = Score2TextBox.Text
        s3 = Score3TextBox.Text
        s4 = Score4TextBox.Text
        s5 = Score5TextBox.Text
        s6 = Score6TextBox.Text
        s7 = Score7TextBox.Text
        s8 = Score8TextBox.Text

        'Deal with odd strings
        s1 = s1.PadRight(17)
        s2 = s2.PadRight(17)
        s3 = s3.PadRight(17)
        s4 = s4.PadRight(17)
        s5 = s5.PadRight(17)
        s6 = s6.PadRight(17)
        s7 = s7.PadRight(17)
        s8 = s8.PadRight(17)

        'Add on the right text
        Keen4MainForm.MainTextBox.Text &= "#High Scores" & vbNewLine
        Keen4MainForm.MainTextBox.Text &= "%patch $33234 """ & s1 & """" & vbNewLine
        Keen4MainForm.MainTextBox.Text &= "%patch $33274 """ & s2 & """" & vbNewLine
        Keen4MainForm.MainTextBox.Text &= "%patch $332B4 """ & s3 & """" & vbNewLine
        Keen4MainForm.MainTextBox.Text &= "%patch $332F4 """ & s4 & """" & vbNewLine
        Keen4MainForm.MainTextBox.Text &= "%patch $33334 """ & s5 & """" & vbNewLine
        Keen4MainForm.MainTextBox.Text &= "%patch $33374 """ & s6 & """" & vbNewLine
        Keen4MainForm.MainTextBox.Text &= "%patch $333B4 """ & s7 & """" & vbNewLine
        ' The extra blank line separates this block from whatever is appended next.
        Keen4MainForm.MainTextBox.Text &= "%patch $333F4 """ & s8 & """" & vbNewLine & vbNewLine

        'Return dialog result and close dialog
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The main text is left unchanged on cancel.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
