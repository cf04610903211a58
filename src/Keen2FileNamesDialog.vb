''' <summary>
''' Appends lines to the main form's text box when OK is clicked, under a "#File Names" header and
''' built from the dialog's text boxes. The first three names get a ".ck2" extension when they lack
''' one. The rest are padded with spaces to a minimum length and written in quotes after %patch and
''' a hex address. Empty boxes are skipped, and Cancel closes the dialog without writing anything.
''' </summary>
Public Class Keen2FileNamesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' All fields are read into locals first, so the extension and padding steps below change
        ' only these copies and the text boxes keep what was typed.
        Dim Head As String = Me.EGAHeadTextBox.Text
        Dim Latch As String = Me.EGALatchTextBox.Text
        Dim Sprit As String = Me.EGASpritTextBox.Text
        Dim Help As String = Me.HelpTextBox.Text
        Dim EndText As String = Me.EndTextBox.Text
        Dim Story As String = Me.StoryTextBox.Text
        Dim Scores As String = Me.ScoresTextBox.Text
        Dim CTL As String = Me.CTLPanelTextBox.Text
        Dim Saved As String = Me.SavedTextBox.Text
        Dim Finale As String = Me.FinaleTextBox.Text
        Dim Previews As String = Me.PreviewsTextBox.Text

        With Keen2MainForm.MainTextBox
            ' The header and the closing blank line are written on every OK click, even when every
            ' box is empty, so each click appends another section.
            .Text += "#File Names" + vbCrLf

            If Not Head = String.Empty Then
                ' LastIndexOf gives -1 when there is no dot and 0 when the only dot starts the
                ' name, so "EGAHEAD" becomes "EGAHEAD.ck2" and ".x" becomes ".x.ck2", while
                ' "a.ck1" is kept as typed.
                If Head.LastIndexOf(".") <= 0 Then
                    'income filename did not have an extension, so we'll give it one
                    Head += ".ck2"
                End If
                .Text += "%egahead " + Head + vbCrLf
            End If

            If Not Latch = String.Empty Then
                If Latch.LastIndexOf(".") <= 0 Then
                    'income filename did not have an extension, so we'll give it one
                    Latch += ".ck2"
                End If
                .Text += "%egalatch " + Latch + vbCrLf
            End If

            If Not Sprit = String.Empty Then
                If Sprit.LastIndexOf(".") <= 0 Then
                    'income filename did not have an extension, so we'll give it one
                    Sprit += ".ck2"
                End If
                .Text += "%egasprit " + Sprit + vbCrLf
            End If

            If Not Help = String.Empty Then
                ' PadRight only adds trailing spaces, so "HELP" becomes "HELP    " (8 characters),
                ' while a name of 8 or more characters is written at its own length.
                If Help.Length() < 8 Then
                    Help = Help.PadRight(8)
                End If
                .Text += "%patch $1A496" + " """ + Help + """" + vbCrLf
            End If

            If Not EndText = String.Empty Then
                ' Each patch has its own minimum width: 7 here, with 8, 6 and 5 for the others.
                If EndText.Length() < 7 Then
                    EndText = EndText.PadRight(7)
                End If
                .Text += "%patch $1A4A3" + " """ + EndText + """" + vbCrLf
            End If

            If Not Story = String.Empty Then
                If Story.Length() < 8 Then
                    Story = Story.PadRight(8)
                End If

                .Text += "%patch $1A4B0" + " """ + Story + """" + vbCrLf
            End If

            If Not Scores = String.Empty Then
                If Scores.Length() < 6 Then
                    Scores = Scores.PadRight(6)
                End If

                ' The same padded scores name is written at two addresses, as are the CTL and
                ' saved names below.
                .Text += "%patch $1A4CA" + " """ + Scores + """" + vbCrLf

                .Text += "%patch $1A515" + " """ + Scores + """" + vbCrLf
            End If

            If Not CTL = String.Empty Then
                If CTL.Length() < 8 Then
                    CTL = CTL.PadRight(8)
                End If

                .Text += "%patch $19EA4" + " """ + CTL + """" + vbCrLf

                .Text += "%patch $19EAE" + " """ + CTL + """" + vbCrLf
            End If

            If Not Saved = String.Empty Then
                If Saved.Length() < 5 Then
                    Saved = Saved.PadRight(5)
                End If

                .Text += "%patch $1A90C" + " """ + Saved + """" + vbCrLf

                .Text += "%patch $1A919" + " """ + Saved + """" + vbCrLf
            End If

            If Not Finale = String.Empty Then
                If Finale.Length() < 6 Then
                    Finale = Finale.PadRight(6)
                End If

                .Text += "%patch $1A2EC" + " """ + Finale + """" + vbCrLf
            End If

            If Not Previews = String.Empty Then
                If Previews.Length() < 8 Then
                    Previews = Previews.PadRight(8)
                End If

                .Text += "%patch $1A4BD" + " """ + Previews + """" + vbCrLf
            End If

            .Text += vbCrLf
        End With

        ' Setting DialogResult before Close lets a caller that opened the dialog with ShowDialog
        ' see OK.
        Me.DialogResult() = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is written to the main form on Cancel.
        Me.DialogResult() = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
