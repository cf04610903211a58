Public Class Keen2HighScoresDialog


    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Copy high scores into the text form
        Dim n1 As String = Score1TextBox.Text
        Dim n2 As String = Score2TextBox.Text
        Dim n3 As String = Score3TextBox.Text

        ' Check for set of null strings and set defaults
        If (String.IsNullOrEmpty(n1) = True) Then
            ' Each default fills its slot exactly: "Yorpy" is 5 characters, "Gargile" 7, "Zzapp!"
            ' 6. Only empty text is replaced; spaces alone are kept.
            n1 = "Yorpy"
        End If
        If (String.IsNullOrEmpty(n2) = True) Then
            n2 = "Gargile"
        End If
        If (String.IsNullOrEmpty(n3) = True) Then
            n3 = "Zzapp!"
        End If

        ' Pad each string with spaces to the appropiate length
        n1 = n1.PadRight(5)
        ' Widths match each box's MaxLength (5, 7, 6), so typed names come out exactly that long.
        n2 = n2.PadRight(7)
        n3 = n3.PadRight(6)

        ' Appends to the existing patch text, so each OK adds another block.
        Keen2MainForm.MainTextBox.Text += "#High Scores" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1A4D7 """ + n1 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1A4E6 """ + n2 + """" + vbNewLine
        Keen2MainForm.MainTextBox.Text += "%patch $1A4F5 """ + n3 + """" + vbNewLine + vbNewLine

        ' Set dialog result to OK and close form
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
