''' <summary>
''' Collects nine menu labels from text boxes, fills in a default for any left blank, pads each to a
''' fixed width and appends a "#Menu" block of %patch lines to the main form's text box. OK writes
''' the block and closes with an OK result. Cancel closes without writing anything. The arrows label
''' is the only one split: its first eight characters go before a $00 byte and the rest after it.
''' </summary>
Public Class Keen3MenuDialog


    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Dim NewGame As String = Me.NewGameTextBox.Text
        Dim ContinueGame As String = Me.ContinueGameTextBox.Text
        Dim Story As String = Me.StoryTextBox.Text
        Dim AboutId As String = Me.AboutIdTextBox.Text
        Dim HighScores As String = Me.HighScoresTextBox.Text
        Dim OrderingInfo As String = Me.OrderingInfoTextBox.Text
        Dim Previews As String = Me.PreviewsTextBox.Text
        Dim RestartDemo As String = Me.RestartDemoTextBox.Text
        Dim Arrows As String = Me.ArrowsTextBox.Text
        Dim RestOfArrows As String = String.Empty

        If String.IsNullOrEmpty(NewGame) Then
            NewGame = "New Game"
        End If
        If String.IsNullOrEmpty(ContinueGame) Then
            ContinueGame = "Continue Game"
        End If
        If String.IsNullOrEmpty(Story) Then
            Story = "Story"
        End If
        If String.IsNullOrEmpty(AboutId) Then
            AboutId = "About ID..."
        End If
        If String.IsNullOrEmpty(HighScores) Then
            HighScores = "High Scores"
        End If
        If String.IsNullOrEmpty(OrderingInfo) Then
            OrderingInfo = "Ordering Info"
        End If
        If String.IsNullOrEmpty(Previews) Then
            Previews = "Previews"
        End If
        If String.IsNullOrEmpty(RestartDemo) Then
            RestartDemo = "Restart Demo"
        End If
        If String.IsNullOrEmpty(Arrows) Then
            Arrows = "Use the arrows"
        End If

        ' A label longer than 8 characters is split after the eighth. For example, "Use the
        ' arrows" (14 characters) gives "Use the " and "arrows". The remainder is padded to at
        ' least 6 characters but never trimmed.
        If Arrows.Length > 8 Then
            RestOfArrows = Arrows.Remove(0, 8)
            RestOfArrows = RestOfArrows.PadRight(6)
            Arrows = Arrows.Remove(8)
        End If

        ' PadRight only widens, so each width is a minimum and longer labels are written in full.
        ' For example, "Play" becomes "Play    " (8 characters).
        NewGame = NewGame.PadRight(8)
        ContinueGame = ContinueGame.PadRight(13)
        Story = Story.PadRight(5)
        AboutId = AboutId.PadRight(11)
        HighScores = HighScores.PadRight(11)
        OrderingInfo = OrderingInfo.PadRight(13)
        Previews = Previews.PadRight(9)
        RestartDemo = RestartDemo.PadRight(12)
        ' After a split, Arrows is already exactly 8 characters, so only inputs shorter than 8 are
        ' padded here.
        If Arrows.Length < 8 Then
            Arrows = Arrows.PadRight(8)
        End If

        ' The &= operator appends to what the text box already holds, so each OK press adds a
        ' further block.
        Keen3MainForm.MainTextBox.Text &= "#Menu" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C7D8 """ & NewGame & """" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C7E5 """ & ContinueGame & """" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C7F7 """ & Story & """" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C801 """ & AboutId & """" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C811 """ & HighScores & """" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C821 """ & OrderingInfo & """" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C833 """ & Previews & """" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1C841 """ & RestartDemo & """" & vbNewLine
        If RestOfArrows <> String.Empty Then
            Keen3MainForm.MainTextBox.Text &= "%patch $1C850 """ & Arrows & """ $00 """ & RestOfArrows & """" & vbNewLine & vbNewLine
        Else
            Keen3MainForm.MainTextBox.Text &= "%patch $1C850 """ & Arrows & """ $00 ""      """ & vbNewLine & vbNewLine
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    ''' <summary>
    ''' Leaves the main text box unchanged.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
