''' <summary>
''' Collects three high-score names, substitutes a default for any blank one, pads each to a fixed
''' width and appends them as %patch lines to the main form's text; Cancel closes without writing.
''' </summary>
Public Class Keen3HighScoresDialog

    ' OK_Button_Click

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim Score1 As String = Score1TextBox.Text
        Dim Score2 As String = Score2TextBox.Text
        Dim Score3 As String = Score3TextBox.Text

        ' An empty box falls back to the default name for that slot.
        If String.IsNullOrEmpty(Score1) Then
            Score1 = "Yorpy"
        End If

        If String.IsNullOrEmpty(Score2) Then
            Score2 = "Gargile"
        End If

        If String.IsNullOrEmpty(Score3) Then
            Score3 = "Zzapp!"
        End If

        ' PadRight only lengthens, so "Bob" becomes "Bob  " while longer names stay untruncated.
        Score1 = Score1.PadRight(5)
        Score2 = Score2.PadRight(7)
        Score3 = Score3.PadRight(6)

        ' output code

        Keen3MainForm.MainTextBox.Text &= "#High Scores" & vbCrLf
        ' Doubled quotes in the literal put one quote on each side of the name.
        Keen3MainForm.MainTextBox.Text &= "%patch $1C5B1 """ & Score1 & """" & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C5C0 """ & Score2 & """" & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1C5CF """ & Score3 & """" & vbCrLf & vbCrLf

        DialogResult = Windows.Forms.DialogResult.OK

        Close()

    End Sub


    ' Cancel_Button_Click

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        DialogResult = Windows.Forms.DialogResult.Cancel

        Close()

    End Sub


End Class
