''' <summary>
''' Builds the text of a block of patch directives for nine menu labels and appends it to the main
''' form's text box. The OK handler reads each label from its text box and substitutes a default
''' when the box is empty. It then pads each label with spaces to a fixed width and writes one
''' "%patch" line per label, each with a hex offset. The arrows label is split into two parts. The
''' Cancel handler closes the dialog without writing anything.
''' </summary>
Public Class Keen1MenuDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim NewGame As String = NewGameTextBox.Text
        Dim ContinueGame As String = ContinueGameTextBox.Text
        Dim Story As String = StoryTextBox.Text
        Dim AboutID As String = AboutIdTextBox.Text
        Dim HighScores As String = HighScoresTextBox.Text
        Dim OrderingInfo As String = OrderingInfoTextBox.Text
        Dim Previews As String = PreviewsTextBox.Text
        Dim RestartDemo As String = RestartDemoTextBox.Text
        Dim Arrows As String = ArrowsTextBox.Text
        Dim ArrowsExtension As String = String.Empty

        If String.IsNullOrEmpty(NewGame) Then NewGame = "New Game"
        If String.IsNullOrEmpty(ContinueGame) Then ContinueGame = "Continue Game"
        If String.IsNullOrEmpty(Story) Then Story = "Story"
        If String.IsNullOrEmpty(AboutID) Then AboutID = "About ID..."
        If String.IsNullOrEmpty(HighScores) Then HighScores = "High Scores"
        If String.IsNullOrEmpty(OrderingInfo) Then OrderingInfo = "Ordering Info"
        If String.IsNullOrEmpty(Previews) Then Previews = "Previews"
        If String.IsNullOrEmpty(RestartDemo) Then RestartDemo = "Restart Demo"
        If String.IsNullOrEmpty(Arrows) Then Arrows = "Use the arrows"

        ' Keeps the first eight characters and moves the rest, padded to six, into the second
        ' part; for example, the default "Use the arrows" (14 characters) becomes "Use the " and
        ' "arrows".
        If Arrows.Length > 8 Then
            ArrowsExtension = Arrows.Remove(0, 8)
            ArrowsExtension = ArrowsExtension.PadRight(6)
            Arrows = Arrows.Remove(8)
        End If

        ' PadRight fills with spaces up to each width, but text already that long or longer is
        ' returned whole and is not cut.
        NewGame = NewGame.PadRight(8)
        ContinueGame = ContinueGame.PadRight(13)
        Story = Story.PadRight(5)
        AboutID = AboutID.PadRight(11)
        HighScores = HighScores.PadRight(11)
        OrderingInfo = OrderingInfo.PadRight(13)
        Previews = Previews.PadRight(9)
        RestartDemo = RestartDemo.PadRight(12)

        ' After the split, Arrows is exactly eight characters long, so this only pads input that
        ' was short.
        If Arrows.Length < 8 Then
            Arrows = Arrows.PadRight(8)
        End If

        ' Appends to the existing text through the main form's default instance rather than
        ' replacing it.
        Keen1MainForm.MainTextBox.Text += "#Menu" & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15EE9 " & Chr(34) & NewGame & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15EF6 " & Chr(34) & ContinueGame & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15F08 " & Chr(34) & Story & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15F12 " & Chr(34) & AboutID & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15F22 " & Chr(34) & HighScores & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15F32 " & Chr(34) & OrderingInfo & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15F44 " & Chr(34) & Previews & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text += "%patch $15F52 " & Chr(34) & RestartDemo & Chr(34) & vbCrLf
        If ArrowsExtension <> String.Empty Then
            ' Writes both arrow parts with a $00 byte between them.
            Keen1MainForm.MainTextBox.Text += "%patch $15F61 " & Chr(34) & Arrows & Chr(34) & " $00 " & Chr(34) & ArrowsExtension & Chr(34) & vbCrLf & vbCrLf
        Else
            ' Six spaces fill the second part when nothing spilled past eight characters.
            Keen1MainForm.MainTextBox.Text += "%patch $15F61 " & Chr(34) & Arrows & Chr(34) & " $00 " & Chr(34) & "      " & Chr(34) & vbCrLf & vbCrLf

        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is appended, so the main text stays unchanged.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
