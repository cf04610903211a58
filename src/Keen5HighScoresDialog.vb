' Turns eight high-score text boxes into a "#High Scores" block of patch lines appended to the
' main form's text box, then closes with OK. Each entry becomes a quoted string at its own
' address. Cancel closes without writing anything.
Imports System.Windows.Forms
Public Class Keen5HighScoresDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim ScoreOne, ScoreTwo, ScoreThree, ScoreFour, ScoreFive, ScoreSix, ScoreSeven, ScoreEight As String
        ScoreOne = Score1TextBox.Text : ScoreTwo = Score2TextBox.Text : ScoreThree = Score3TextBox.Text : ScoreFour = Score4TextBox.Text : ScoreFive = Score5TextBox.Text : ScoreSix = Score6TextBox.Text : ScoreSeven = Score7TextBox.Text : ScoreEight = Score8TextBox.Text
        ' PadRight(17) fills each entry with spaces up to 17 characters but never shortens longer
        ' text; "KEEN" becomes "KEEN" plus 13 spaces.
        ScoreOne = ScoreOne.PadRight(17) : ScoreTwo = ScoreTwo.PadRight(17) : ScoreThree = ScoreThree.PadRight(17) : ScoreFour = ScoreFour.PadRight(17) : ScoreFive = ScoreFive.PadRight(17) : ScoreSix = ScoreSix.PadRight(17) : ScoreSeven = ScoreSeven.PadRight(17) : ScoreEight = ScoreEight.PadRight(17)
        ' Uses += so the block is added after any existing text rather than replacing it.
        Keen5MainForm.MainTextBox.Text += "#High Scores" & vbCrLf
        ' Addresses rise by $40 per entry, from $33D56 to $33F16.
        Keen5MainForm.MainTextBox.Text += "%patch $33D56 " & """" & ScoreOne & """" & vbCrLf
        Keen5MainForm.MainTextBox.Text += "%patch $33D96 " & """" & ScoreTwo & """" & vbCrLf
        Keen5MainForm.MainTextBox.Text += "%patch $33DD6 " & """" & ScoreThree & """" & vbCrLf
        Keen5MainForm.MainTextBox.Text += "%patch $33E16 " & """" & ScoreFour & """" & vbCrLf
        Keen5MainForm.MainTextBox.Text += "%patch $33E56 " & """" & ScoreFive & """" & vbCrLf
        Keen5MainForm.MainTextBox.Text += "%patch $33E96 " & """" & ScoreSix & """" & vbCrLf
        Keen5MainForm.MainTextBox.Text += "%patch $33ED6 " & """" & ScoreSeven & """" & vbCrLf
        ' The extra line break leaves a blank line after this block.
        Keen5MainForm.MainTextBox.Text += "%patch $33F16 " & """" & ScoreEight & """" & vbCrLf & vbCrLf
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Leaves the main text box unchanged.
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
