Public Class Keen3LevelsDialog

    ' This code is called by the OK button
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Intialise temporary variables
        Dim directory As String, filename As String, Level_Number As String
        ' Retrieve variables
        directory = DirectoryTextBox.Text
        filename = LevelsTextBox.Text
        Level_Number = NumberTextBox.Text
        ' Set the directory
        If DirectoryRadioButton.Checked Then
            ' With neither option checked, nothing is appended but OK is still returned.
            Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text + "#Level Directory" + ControlChars.NewLine
            Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text + "%level.dir " + directory + ControlChars.NewLine + ControlChars.NewLine
        End If
        ' Add extension to levels
        If LevelsRadioButton.Checked Then
            ' Adds .ck3 when the name has no dot, or only a leading one: "level01" becomes
            ' "level01.ck3", ".x" becomes ".x.ck3", "a.b" stays as it is.
            If filename.LastIndexOf(".") <= 0 Then filename += ".ck3"
            ' Add a level
            Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text + "#Level " + Level_Number + ControlChars.NewLine
            ' The number goes in as typed, at most two characters.
            Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text + "%level.file " + Level_Number + " " + filename + ControlChars.NewLine + ControlChars.NewLine
        End If

        '- Close the dialog box -'
        ' Close the dialog
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ' This code will be called by the cancel button
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Close the dialog
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ' This code is called when either selection radiobutton is changed
    Private Sub DirectoryRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectoryRadioButton.CheckedChanged, LevelsRadioButton.CheckedChanged
        ' Generate directory interface
        If DirectoryRadioButton.Checked Then
            ' The directory and file name boxes and labels share one spot, so only one set is
            ' shown at a time.
            Label1.Visible = True
            Label2.Visible = False
            Label3.Visible = False
            DirectoryTextBox.Visible = True
            LevelsTextBox.Visible = False
            NumberTextBox.Visible = False
        End If
        ' Generate levels interface
        If LevelsRadioButton.Checked Then
            ' Choosing Level raises this same event too, so the level layout
            ' is set here too.
            Label1.Visible = False
            Label2.Visible = True
            Label3.Visible = True
            DirectoryTextBox.Visible = False
            LevelsTextBox.Visible = True
            NumberTextBox.Visible = True
        End If
    End Sub

End Class
