''' <summary>
''' Drives the second episode's main form through its patch dialogs and checks the patch text each
''' accepted dialog adds to MainTextBox. The checks mirror the first episode's tests, with this
''' episode's addresses and field widths. Several tests set only one box, so the expected text shows
''' whether untouched boxes fall back to original text, to spaces, or are skipped. Checks use
''' EndsWith or Contains, because one test can add several blocks to the same text.
''' </summary>
Public Class Keen2Tests

    <Fact>
    Sub MenuSplitsUseTheArrowsAfterEightCharacters()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2MenuDialog
                   UI.Ok(main, main.MenuButton, dialog, Sub() dialog.NewGameTextBox.Text = "Play")
                   ' "Play" is padded to eight characters, as in the first episode, but at this
                   ' episode's own address.
                   Assert.Contains("%patch $1A6BC ""Play    """ & vbCrLf, main.MainTextBox.Text)
                   ' The last menu entry is again split by a $00 byte after the eight characters
                   ' "Use the ".
                   Assert.EndsWith("%patch $1A734 ""Use the "" $00 ""arrows""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub StatusScreenWritesOriginalLabelsForEmptyBoxes()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2StatusScreenDialog
                   UI.Ok(main, main.StatusScreenButton, dialog, Sub() dialog.LondonTextBox.Text = "CAT")
                   ' SCORE, left untouched, is still written with its original label.
                   Assert.Contains("%patch $19920 ""SCORE""" & vbCrLf, main.MainTextBox.Text)
                   ' The London box's "CAT" is padded to six characters.
                   Assert.Contains("%patch $199AB ""CAT   """ & vbCrLf, main.MainTextBox.Text)
                   ' The block ends with the original "Keens Left" label and a blank line.
                   Assert.EndsWith("%patch $1A6AE ""Keens Left""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AboutIdPadsEachLine()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2AboutIdDialog
                   UI.Ok(main, main.AboutIdButton, dialog, Sub() dialog.TextBox1.Text = "Hi")
                   ' TextBox1's "Hi" is padded to 34 characters, and its patch comes right after
                   ' the "#About ID" header.
                   Assert.Contains("#About ID" & vbCrLf & "%patch $1A754 """ & "Hi".PadRight(34) & """" & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub OrderingInfoPadsEachLine()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2OrderingInfoDialog
                   UI.Ok(main, main.OrderingInfoButton, dialog, Sub() dialog.TextBox16.Text = "Call")
                   ' TextBox16 holds the last line of the block, padded to 36 characters.
                   Assert.EndsWith("%patch $1ACD3 """ & "Call".PadRight(36) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HighScoresWritesOriginalNamesForEmptyBoxes()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2HighScoresDialog
                   UI.Ok(main, main.HighScoresButton, dialog, Sub() dialog.Score2TextBox.Text = "Keen")
                   ' Only the second name is set. The first entry keeps its original "Yorpy", and
                   ' "Keen" is padded to seven characters at the next address.
                   Assert.Contains("%patch $1A4D7 ""Yorpy""" & vbCrLf & "%patch $1A4E6 ""Keen   """, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DumpCustomPatchAndPatchfileWriteTheirCommands()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm
                   Dim dump = MyProject.Forms.Keen2DumpDialog, custom = MyProject.Forms.Keen2CustomPatchDialog, patchfile = MyProject.Forms.Keen2PatchfileDialog
                   UI.Ok(main, main.DumpButton, dump, Sub() dump.DumpTextBox.Text = "k2")
                   ' "k2" gains ".txt" and is quoted.
                   Assert.EndsWith("%dump ""k2.txt""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   UI.Ok(main, main.CustomPatchButton, custom, Sub()
                                                                   custom.OffsetTextBox.Text = "1A6BC"
                                                                   custom.PatchTextBox.Text = "Go"
                                                               End Sub)
                   ' The bare hex offset gets a "$" prefix, and the patch text is quoted.
                   Assert.EndsWith("%patch $1A6BC ""Go""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   UI.Ok(main, main.PatchfileButton, patchfile, Sub()
                                                                    patchfile.OffsetTextBox.Text = "200"
                                                                    patchfile.FileTextBox.Text = "b.bin"
                                                                End Sub)
                   ' The offset gets a "$" prefix, while the file name stays unquoted.
                   Assert.EndsWith("%patchfile $200 b.bin" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FileNamesWritesScoresAtBothPlaces()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2FileNamesDialog
                   UI.Ok(main, main.FileNamesButton, dialog, Sub() dialog.ScoresTextBox.Text = "HI")
                   ' "HI" is padded to six characters and written at both score addresses.
                   Assert.EndsWith("#File Names" & vbCrLf & "%patch $1A4CA ""HI    """ & vbCrLf & "%patch $1A515 ""HI    """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CommonPatchesWritesTheTickedPatch()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2CommonPatchesDialog
                   UI.Ok(main, main.CommonPatchesButton, dialog, Sub() dialog.NoScrubCheckBox.Checked = True)
                   ' The no-scrub option writes three $90 bytes at $9EE3 under its own header.
                   Assert.EndsWith("#Get rid of the ordering info scrub" & vbCrLf & "%patch $9EE3 $90 $90 $90" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SpritePropertiesWritesTheSpriteDefaults()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2SpritePropertiesDialog
                   UI.Ok(main, main.SpritePropertiesButton, dialog, Sub() dialog.SpriteComboBox.SelectedItem = "Scrub")
                   ' Choosing Scrub writes two patches. Each carries a trailing comment naming its
                   ' effect.
                   Assert.EndsWith("#Scrub properties" & vbCrLf & "%patch $3D1B $05 $00 #Push Keen, can be stood on (Scrub)" & vbCrLf &
                                   "%patch $3D43 $07 $45 #Create shot Scrub (Scrub)" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' Assigning Nothing disposes the default instance, so the dialog used next is a
                   ' new one that does not hold "Scrub".
                   MyProject.Forms.Keen2SpritePropertiesDialog = Nothing
                   Dim written = main.MainTextBox.Text
                   UI.OkUnchosen(main, main.SpritePropertiesButton, MyProject.Forms.Keen2SpritePropertiesDialog)
                   ' Accepting the new dialog without choosing a sprite must add nothing.
                   Assert.Equal(written, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SpriteStrengthsWritesLowByteFirst()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2SpriteStrengthsDialog
                   UI.Ok(main, main.SpriteStrengthsButton, dialog, Sub()
                                                                       dialog.SpriteComboBox.SelectedItem = "Vorticon Elite"
                                                                       dialog.StrengthNumericUpDown.Value = 300
                                                                   End Sub)
                   ' 300 again comes out as $2B $01, which is 299 (hex 012B) written low byte
                   ' first, the same rule as in the first episode.
                   Assert.EndsWith("#Vorticon Elite strength - 300" & vbCrLf & "%patch $3CE6 $2B $01" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   MyProject.Forms.Keen2SpriteStrengthsDialog = Nothing
                   Dim written = main.MainTextBox.Text
                   UI.OkUnchosen(main, main.SpriteStrengthsButton, MyProject.Forms.Keen2SpriteStrengthsDialog)
                   Assert.Equal(written, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FinaleWritesAllThreePages()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm
                   Dim page1 = MyProject.Forms.Keen2FinaleDialog1, page2 = MyProject.Forms.Keen2FinaleDialog2, page3 = MyProject.Forms.Keen2FinaleDialog3
                   UI.Answer(page2, Sub() page2.TextBox10.Text = "Billy")
                   UI.Answer(page3, Sub() page3.TextBox6.Text = "The End")
                   UI.Ok(main, main.FinaleButton, page1, Sub() page1.TextBox1.Text = "Home")
                   ' Page one's first line is padded to 31 characters.
                   Assert.Contains("#Finale" & vbCrLf & "%patch $1A1A1 """ & "Home".PadRight(31) & """" & vbCrLf, main.MainTextBox.Text)
                   ' "Billy" is padded to ten characters. The untouched box after it is written as
                   ' 18 spaces rather than skipped.
                   Assert.Contains("%patch $1A3BD ""Billy     """ & vbCrLf & vbCrLf & "%patch $1A3C9 """ & New String(" "c, 18) & """", main.MainTextBox.Text)
                   ' An empty ten-character line comes before page three's "The End", which is
                   ' padded to 19 characters and ends the text.
                   Assert.EndsWith("%patch $1A429 """ & New String(" "c, 10) & """" & vbCrLf & vbCrLf &
                                   "%patch $1A434 """ & "The End".PadRight(19) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FinaleCancelledOnPageTwoShowsNoThirdPage()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm
                   Dim page1 = MyProject.Forms.Keen2FinaleDialog1, page2 = MyProject.Forms.Keen2FinaleDialog2, page3 = MyProject.Forms.Keen2FinaleDialog3
                   Dim before = main.MainTextBox.Text, thirdShown = False
                   Dim third = UI.Answer(page3, Sub() thirdShown = True, ok:=False)
                   UI.Answer(page2, Sub() page2.TextBox1.Text = "Mom", ok:=False)
                   ' Page one is accepted and page two cancelled.
                   UI.Ok(main, main.FinaleButton, page1, Sub() page1.TextBox1.Text = "Home")
                   RemoveHandler Application.Idle, third
                   ' Cancelling page two stops the flow before page three.
                   Assert.False(thirdShown)
                   ' The text is unchanged, so page one's "Home" is not written either.
                   Assert.Equal(before, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HintsWritesBothElderMessagesAndTheFooter()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2HintsDialog
                   UI.Ok(main, main.HintButton, dialog, Sub()
                                                            dialog.Level8TextBox1.Text = "Eight"
                                                            dialog.Level10TextBox11.Text = "Ten"
                                                            dialog.FooterTextBox.Text = "Press"
                                                        End Sub)
                   ' "Eight" is padded to 22 characters and follows the "#Hints" header directly.
                   Assert.Contains("#Hints" & vbCrLf & "%patch $19FCC """ & "Eight".PadRight(22) & """" & vbCrLf, main.MainTextBox.Text)
                   ' The untouched box at $1A074 is written as 22 spaces, and a blank line follows
                   ' before the next message starts.
                   Assert.Contains("%patch $1A074 """ & New String(" "c, 22) & """" & vbCrLf & vbCrLf & "%patch $1A08C ", main.MainTextBox.Text)
                   ' "Ten" is padded to 22 characters. The footer "Press" is padded to twelve
                   ' characters and written last.
                   Assert.EndsWith("%patch $1A17C """ & "Ten".PadRight(22) & """" & vbCrLf & vbCrLf &
                                   "%patch $1A194 ""Press       """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub LevelsWritesTheChosenMode()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2LevelsDialog
                   UI.Ok(main, main.LevelsButton, dialog, Sub()
                                                              dialog.DirectoryRadioButton.Checked = True
                                                              dialog.DirectoryTextBox.Text = "maps"
                                                          End Sub)
                   ' Directory mode writes a "#Level Directory" header and a single %level.dir
                   ' line.
                   Assert.EndsWith("#Level Directory" & vbCrLf & "%level.dir maps" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   Dim levelsShown As Boolean
                   ' The variable still refers to the same dialog, whose directory option was
                   ' checked in the first call, so it is cleared before the level-file option is
                   ' checked.
                   UI.Ok(main, main.LevelsButton, dialog, Sub()
                                                              dialog.DirectoryRadioButton.Checked = False
                                                              dialog.LevelsRadioButton.Checked = True
                                                              levelsShown = dialog.LevelsTextBox.Visible And Not dialog.DirectoryTextBox.Visible
                                                              dialog.LevelsTextBox.Text = "level05"
                                                              dialog.NumberTextBox.Text = "5"
                                                          End Sub)
                   ' Number 5 with file "level05" gives "#Level 5", and ".ck2" is appended to the
                   ' file name.
                   Assert.EndsWith("#Level 5" & vbCrLf & "%level.file 5 level05.ck2" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   Assert.True(levelsShown)
               End Sub)
    End Sub

    <Fact>
    Sub CheatsWritesBothTickedCheats()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm, dialog = MyProject.Forms.Keen2CheatsDialog
                   UI.Ok(main, main.CheatsButton, dialog, Sub()
                                                              dialog.GodCheckBox.Checked = True
                                                              dialog.ItemsCheckBox.Checked = True
                                                          End Sub)
                   ' God mode is disabled at $11AA, an address different from the first episode's.
                   ' The items cheat uses the same $DB0.
                   Assert.EndsWith("#Disable God mode cheat" & vbCrLf & "%patch $11AA $C3" & vbCrLf & vbCrLf &
                                   "#Disable items cheat" & vbCrLf & "%patch $DB0 $C3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
