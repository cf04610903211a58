' Turns the eight high-score text boxes into a block of %patch lines appended to the main form's
' text box, then closes with OK; Cancel closes without writing anything.
Imports System.Windows.Forms

Public Class Keen6HighScoresDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        Dim CurrentScores1 as string = Score1TextBox.Text
        Dim CurrentScores2 as string = Score2TextBox.Text
        Dim CurrentScores3 as string = Score3TextBox.Text
        Dim CurrentScores4 as string = Score4TextBox.Text
        Dim CurrentScores5 as string = Score5TextBox.Text
        Dim CurrentScores6 as string = Score6TextBox.Text
        Dim CurrentScores7 as string = Score7TextBox.Text
        Dim CurrentScores8 as string = Score8TextBox.Text

        ' PadRight(17) adds trailing spaces up to 17 characters, e.g. "KEEN" becomes "KEEN" plus
        ' 13 spaces; text already 17 characters or longer passes through unchanged, not cut.
        CurrentScores1 = CurrentScores1.PadRight(17)
        CurrentScores2 = CurrentScores2.PadRight(17)
        CurrentScores3 = CurrentScores3.PadRight(17)
        CurrentScores4 = CurrentScores4.PadRight(17)
        CurrentScores5 = CurrentScores5.PadRight(17)
        CurrentScores6 = CurrentScores6.PadRight(17)
        CurrentScores7 = CurrentScores7.PadRight(17)
        CurrentScores8 = CurrentScores8.PadRight(17)


            ' Text is appended, not replaced, so each OK press adds another #High Scores block;
            ' the patch offsets step by $40 from one entry to the next.
            Keen6MainForm.MainTextBox.Text += "#High Scores" & ControlChars.NewLine
            Keen6MainForm.MainTextBox.Text += "%patch $34AF4 """ & CurrentScores1 & """" & ControlChars.NewLine
            Keen6MainForm.MainTextBox.Text += "%patch $34B34 """ & CurrentScores2 & """" & ControlChars.NewLine
            Keen6MainForm.MainTextBox.Text += "%patch $34B74 """ & CurrentScores3 & """" & ControlChars.NewLine
            Keen6MainForm.MainTextBox.Text += "%patch $34BB4 """ & CurrentScores4 & """" & ControlChars.NewLine
            Keen6MainForm.MainTextBox.Text += "%patch $34BF4 """ & CurrentScores5 & """" & ControlChars.NewLine
            Keen6MainForm.MainTextBox.Text += "%patch $34C34 """ & CurrentScores6 & """" & ControlChars.NewLine
            Keen6MainForm.MainTextBox.Text += "%patch $34C74 """ & CurrentScores7 & """" & ControlChars.NewLine
            ' The extra newline leaves a blank line between this block and whatever is appended
            ' after it.
            Keen6MainForm.MainTextBox.Text += "%patch $34CB4 """ & CurrentScores8 & """" & ControlChars.NewLine & ControlChars.NewLine


            ' Setting DialogResult lets a ShowDialog caller tell OK from Cancel.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is written to the main form on this path.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
