''' <summary>
''' Turns the dialog's text boxes into a "#File Names" block of patch-script text and appends it to
''' Keen3MainForm.MainTextBox when OK is clicked. Three boxes become %egahead, %egalatch and
''' %egasprit lines. The rest become quoted %patch lines at fixed offsets, each right-padded with
''' spaces when shorter than its set width. Empty boxes are skipped. Cancel closes the dialog
''' without touching the main form.
''' </summary>
Public Class Keen3FileNamesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim EGAHead As String = EGAHeadTextBox.Text
        Dim EGALatch As String = EGALatchTextBox.Text
        Dim EGASprite As String = EGASpritTextBox.Text
        Dim CTLPanel As String
        Dim HelpText As String = HelpTextBox.Text
        Dim EndText As String = EndTextBox.Text
        Dim Scores As String
        Dim Story As String
        Dim Finale As String
        Dim Saved As String
        Dim Previews As String

        Story = StoryTextBox.Text
        Scores = ScoresTextBox.Text
        CTLPanel = CTLPanelTextBox.Text
        Saved = SavedTextBox.Text
        Finale = FinaleTextBox.Text
        Previews = PreviewsTextBox.Text
        ' The header is written even when every box is empty, so OK always adds at least this line
        ' and the closing blank line.
        Keen3MainForm.MainTextBox.Text += "#File Names" & vbNewLine
        If EGAHead <> String.Empty Then
            ' LastIndexOf returns -1 when there is no dot and 0 when the only dot is the first
            ' character, so "HEAD" becomes "HEAD.ck3" and ".x" becomes ".x.ck3", while "HEAD.dat"
            ' is kept as typed.
            If EGAHead.LastIndexOf(".") <= 0 Then
                EGAHead &= ".ck3"
            End If
            Keen3MainForm.MainTextBox.Text += "%egahead " & EGAHead & vbNewLine
        End If
        If EGALatch <> String.Empty Then
            If EGALatch.LastIndexOf(".") <= 0 Then
                EGALatch &= ".ck3"
            End If
            Keen3MainForm.MainTextBox.Text += "%egalatch " & EGALatch & vbNewLine
        End If
        If EGASprite <> String.Empty Then
            If EGASprite.LastIndexOf(".") <= 0 Then
                EGASprite &= ".ck3"
            End If
            Keen3MainForm.MainTextBox.Text += "%egasprit " & EGASprite & vbNewLine
        End If
        If HelpText <> String.Empty Then
            ' Short names are widened with trailing spaces, so "HELP" becomes "HELP    " (8
            ' characters). Names of 8 or more characters pass through unchanged.
            If HelpText.Length < 8 Then HelpText = HelpText.PadRight(8)
            Keen3MainForm.MainTextBox.Text += "%patch $1C570 """ & HelpText & """" & vbNewLine
        End If
        If EndText <> String.Empty Then
            If EndText.Length < 7 Then EndText = EndText.PadRight(7)
            Keen3MainForm.MainTextBox.Text += "%patch $1C57D """ & EndText & """" & vbNewLine
        End If
        If Story <> String.Empty Then
            If Story.Length < 8 Then Story = Story.PadRight(8)
            Keen3MainForm.MainTextBox.Text += "%patch $1C58A """ & Story & """" & vbNewLine
        End If
        If Scores <> String.Empty Then
            If Scores.Length < 6 Then Scores = Scores.PadRight(6)
            ' The same padded name is written at two offsets, so both places receive identical
            ' text.
            Keen3MainForm.MainTextBox.Text += "%patch $1C5A4 """ & Scores & """" & vbNewLine
            Keen3MainForm.MainTextBox.Text += "%patch $1C657 """ & Scores & """" & vbNewLine
        End If
        If CTLPanel <> String.Empty Then
            If CTLPanel.Length < 8 Then CTLPanel = CTLPanel.PadRight(8)
            Keen3MainForm.MainTextBox.Text += "%patch $1C040 """ & CTLPanel & """" & vbNewLine
            Keen3MainForm.MainTextBox.Text += "%patch $1C04A """ & CTLPanel & """" & vbNewLine
        End If
        If Saved <> String.Empty Then
            If Saved.Length < 5 Then Saved = Saved.PadRight(5)
            Keen3MainForm.MainTextBox.Text += "%patch $1CA28 """ & Saved & """" & vbNewLine
            Keen3MainForm.MainTextBox.Text += "%patch $1CA35 """ & Saved & """" & vbNewLine
        End If
        If Finale <> String.Empty Then
            If Finale.Length < 6 Then Finale = Finale.PadRight(6)
            Keen3MainForm.MainTextBox.Text += "%patch $1C4FC """ & Finale & """" & vbNewLine
        End If
        If Previews <> String.Empty Then
            If Previews.Length < 8 Then Previews = Previews.PadRight(8)
            Keen3MainForm.MainTextBox.Text += "%patch $1C597 """ & Previews & """" & vbNewLine
        End If
        ' A blank line ends the block, keeping it apart from text appended later.
        Keen3MainForm.MainTextBox.Text += vbNewLine
        ' Setting DialogResult lets a caller using ShowDialog see that OK was chosen.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
