''' <summary>
''' Turns three lines typed into this dialog into a commented group of three %patch commands,
''' appends them to the main form's text box, and closes with OK, while Cancel closes without
''' appending anything.
''' </summary>
Public Class Keen1ShipMessageDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim line1 As String
        Dim line2 As String
        Dim line3 As String

        line1 = Me.TextBox1.Text
        line2 = Me.TextBox2.Text
        line3 = Me.TextBox3.Text

        ' PadRight only adds trailing spaces up to 20 or 12 characters, so "HI" becomes "HI" plus
        ' 18 spaces; longer input is kept whole, not cut.
        line1 = line1.PadRight(20)
        line2 = line2.PadRight(12)
        line3 = line3.PadRight(12)

        Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text + "#Ship Message" + vbCrLf
        Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text + "%patch $1659B """ + line1 + """" + vbCrLf
        Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text + "%patch $165B0 """ + line2 + """" + vbCrLf
        ' Ends with a blank line before the next command.
        Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text + "%patch $165C6 """ + line3 + """" + vbCrLf + vbCrLf

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


    ''' <summary>
    ''' Leaves the main text box unchanged.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
