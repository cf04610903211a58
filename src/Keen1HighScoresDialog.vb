''' <summary>
''' On OK, appends a High Scores block of three quoted %patch lines, built from the text boxes, to
''' the main form's text box; Cancel writes nothing.
''' </summary>
Public Class Keen1HighScoresDialog
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Dim score1, score2, score3 As String
        score1 = Score1TextBox.Text
        score2 = Score2TextBox.Text
        score3 = Score3TextBox.Text

        ' An empty box gets a default name, so every patch line has text to write.
        If String.IsNullOrEmpty(score1) Then score1 = "Yorpy"
        If String.IsNullOrEmpty(score2) Then score2 = "Gargile"
        If String.IsNullOrEmpty(score3) Then score3 = "Zzapp!"

        ' PadRight never truncates: "Bob" becomes "Bob  " at width 5, but longer names pass
        ' through unchanged.
        score1 = score1.PadRight(5)
        score2 = score2.PadRight(7)
        score3 = score3.PadRight(6)

        ' Appends rather than replaces, so any existing text stays above the block.
        Keen1MainForm.MainTextBox.Text += "#High Scores" + vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $1593F " + Chr(34) + score1 + Chr(34) + vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $1594E " + Chr(34) + score2 + Chr(34) + vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $1595D " + Chr(34) + score3 + Chr(34) + vbCrLf + vbCrLf

        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
