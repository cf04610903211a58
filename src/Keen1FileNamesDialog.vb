''' <summary>
''' Turns the names typed for the game's data files into a '#File Names' block appended to
''' Keen1MainForm's text. The three EGA names become '%egahead', '%egalatch' and '%egasprit' lines,
''' and the other names become quoted '%patch' strings at fixed offsets. Only OK writes anything,
''' and Cancel leaves the main text untouched. Each box is read into a local first, so an added
''' extension or padding changes only the written line, never what the box shows.
''' </summary>
Public Class Keen1FileNamesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim Head As String = Me.EGAHeadTextBox.Text
        Dim Latch As String = Me.EGALatchTextBox.Text
        Dim Sprit As String = Me.EGASpritTextBox.Text
        Dim Help As String = Me.HelpTextBox.Text
        Dim EndText As String = Me.EndTextBox.Text
        Dim Story As String = Me.StoryTextBox.Text
        Dim Saved As String = Me.SavedTextBox.Text
        Dim Finale As String = Me.FinaleTextBox.Text
        Dim Previews As String = Me.PreviewsTextBox.Text

        With Keen1MainForm.MainTextBox
            ' The header is written even when every box is empty.
            .Text += "#File Names" + vbCrLf

            ' An empty box writes no line. A name with no dot after its first character gets ".ck1".
            If Not Head = String.Empty Then
                ' For example "level" gives -1 and becomes "level.ck1", ".ega" gives 0 and becomes
                ' ".ega.ck1", while "head.ck1" gives 4 and stays as typed.
                If Head.LastIndexOf(".") <= 0 Then
                    Head += ".ck1"
                End If
                .Text += "%egahead " + Head + vbCrLf
            End If

            If Not Latch = String.Empty Then
                If Latch.LastIndexOf(".") <= 0 Then
                    Latch += ".ck1"
                End If
                .Text += "%egalatch " + Latch + vbCrLf
            End If

            If Not Sprit = String.Empty Then
                If Sprit.LastIndexOf(".") <= 0 Then
                    Sprit += ".ck1"
                End If
                .Text += "%egasprit " + Sprit + vbCrLf
            End If

            ' Each box's MaxLength equals its pad width, so the quoted value fills its slot exactly.
            If Not Help = String.Empty Then
                ' PadRight adds trailing spaces, so "HELP" is written as "HELP" plus four spaces
                ' and fills all 8 places.
                .Text += "%patch $158FE" + " """ + Help.PadRight(8) + """" + vbCrLf
            End If

            If Not EndText = String.Empty Then
                .Text += "%patch $1590B" + " """ + EndText.PadRight(7) + """" + vbCrLf
            End If

            If Not Story = String.Empty Then
                .Text += "%patch $15918" + " """ + Story.PadRight(8) + """" + vbCrLf
            End If

            If Not Saved = String.Empty Then
                ' The game loads and saves through two copies of the name.
                .Text += "%patch $16138" + " """ + Saved.PadRight(5) + """" + vbCrLf
                ' Both copies get the same padded text, so changing one line without the other
                ' would make them differ.
                .Text += "%patch $16145" + " """ + Saved.PadRight(5) + """" + vbCrLf
            End If

            If Not Finale = String.Empty Then
                .Text += "%patch $15CB2" + " """ + Finale.PadRight(6) + """" + vbCrLf
            End If

            If Not Previews = String.Empty Then
                .Text += "%patch $15925" + " """ + Previews.PadRight(8) + """" + vbCrLf
            End If

            ' The closing blank line separates this block from whatever is appended next.
            .Text += vbCrLf
        End With

        Me.DialogResult() = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult() = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
