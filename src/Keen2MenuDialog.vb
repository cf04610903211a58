''' <summary>
''' Gathers nine menu captions from the dialog's text boxes, replaces blank ones with default
''' captions, pads each to a fixed width, and appends a "#Menu" block of %patch lines to
''' Keen2MainForm's MainTextBox. OK does all of this and then closes with an OK result. Cancel
''' closes without writing anything. The Arrows caption is the one field split across two slots
''' separated by a $00 byte.
''' </summary>
Public Class Keen2MenuDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        Dim NewGame, ContinueGame, Story, _
            AboutID, HighScores, OrderingInfo, _
            Previews, RestartDemo, Arrows As String

        NewGame = NewGameTextBox.Text
        ContinueGame = ContinueGameTextBox.Text
        Story = StoryTextBox.Text
        AboutID = AboutIdTextBox.Text
        HighScores = HighScoresTextBox.Text
        OrderingInfo = OrderingInfoTextBox.Text
        Previews = PreviewsTextBox.Text
        RestartDemo = RestartDemoTextBox.Text
        Arrows = ArrowsTextBox.Text

        Dim ArrowsExtension As String = String.Empty


        ' Blank fields take their default captions, so every later Remove and PadRight call works
        ' on a non-empty string.
        If String.IsNullOrEmpty(NewGame) Then
            NewGame = "New Game"
        End If
        If String.IsNullOrEmpty(ContinueGame) Then
            ContinueGame = "Continue Game"
        End If
        If String.IsNullOrEmpty(Story) Then
            Story = "Story"
        End If
        If String.IsNullOrEmpty(AboutID) Then
            AboutID = "About ID..."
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

        ' Text longer than 8 characters is split: the first 8 stay in Arrows and the rest moves to
        ' ArrowsExtension, padded to at least 6. For example, "Use the arrows" (14 characters)
        ' becomes "Use the " and "arrows".
        If Arrows.Length > 8 Then
            ArrowsExtension = Arrows.Remove(0, 8)
            ArrowsExtension = ArrowsExtension.PadRight(6)
            Arrows = Arrows.Remove(8)
        End If

        ' PadRight only lengthens a string. A caption longer than its width is written at full
        ' length, not cut short.
        NewGame = NewGame.PadRight(8)
        ContinueGame = ContinueGame.PadRight(13)
        Story = Story.PadRight(5)
        AboutID = AboutID.PadRight(11)
        HighScores = HighScores.PadRight(11)
        OrderingInfo = OrderingInfo.PadRight(13)
        Previews = Previews.PadRight(9)
        RestartDemo = RestartDemo.PadRight(12)
        ' After the split above, Arrows has at most 8 characters, so this makes it exactly 8.
        If Arrows.Length < 8 Then
            Arrows = Arrows.PadRight(8)
        End If

        ' Using &= keeps whatever MainTextBox already holds. Each added line is %patch, a hex
        ' offset and the quoted caption.
        Keen2MainForm.MainTextBox.Text &= "#Menu" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A6BC """ & NewGame & """" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A6C9 """ & ContinueGame & """" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A6DB """ & Story & """" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A6E5 """ & AboutID & """" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A6F5 """ & HighScores & """" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A705 """ & OrderingInfo & """" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A717 """ & Previews & """" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1A725 """ & RestartDemo & """" & vbCrLf
        ' With no extension, six spaces fill the second slot, matching the extension's minimum
        ' width.
        If ArrowsExtension <> String.Empty Then
            Keen2MainForm.MainTextBox.Text &= "%patch $1A734 """ & Arrows & """ $00 """ & ArrowsExtension & """" & vbCrLf & vbCrLf
        Else
            Keen2MainForm.MainTextBox.Text &= "%patch $1A734 """ & Arrows & """ $00 ""      """ & vbCrLf & vbCrLf
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without touching MainTextBox.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
