''' <summary>
''' Drives the first episode's main form through its patch dialogs and checks the exact patch text
''' each accepted dialog adds to MainTextBox. Each test sets a dialog's controls inside a lambda and
''' then inspects the main text. One test can write several blocks into the same text, so most
''' checks look at the tail with EndsWith or at a fragment with Contains. Only the freshly built
''' form in the last test is compared whole. The expected strings pin down the rules under test:
''' padding to fixed widths, original text for boxes left empty, escaping, and the byte order of
''' numbers.
''' </summary>
Public Class Keen1Tests

    <Fact>
    Sub MenuSplitsUseTheArrowsAfterEightCharacters()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1MenuDialog
                   UI.Ok(main, main.MenuButton, dialog, Sub() dialog.NewGameTextBox.Text = "Play")
                   ' Only the first menu box is set. "Play" is padded with spaces to eight
                   ' characters, and the next entry is still written, with its original text
                   ' "Continue Game".
                   Assert.Contains("%patch $15EE9 ""Play    """ & vbCrLf & "%patch $15EF6 ""Continue Game""", main.MainTextBox.Text)
                   ' The last entry is expected as two quoted pieces joined by a $00 byte. "Use
                   ' the " fills exactly eight characters before the split, and a blank line
                   ' closes the block.
                   Assert.EndsWith("%patch $15F61 ""Use the "" $00 ""arrows""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub StatusScreenWritesOriginalLabelsForEmptyBoxes()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1StatusScreenDialog
                   UI.Ok(main, main.StatusScreenButton, dialog, Sub() dialog.ScoreTextBox.Text = "PTS")
                   ' Only ScoreTextBox is set, so "PTS" is padded to five characters. The
                   ' following label, left blank, comes out as its original "EXTRA KEEN AT".
                   Assert.Contains("#Satus Screen" & vbCrLf & "%patch $14E56 ""PTS  """ & vbCrLf & "%patch $14E60 ""EXTRA KEEN AT""", main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AboutIdPadsEachLine()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1AboutIdDialog
                   UI.Ok(main, main.AboutIdButton, dialog, Sub() dialog.TextBox11.Text = "Bye")
                   ' TextBox11 holds the last line of the block. It is padded to 25 characters and
                   ' followed by a blank line.
                   Assert.EndsWith("%patch $16110 """ & "Bye".PadRight(25) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub OrderingInfoWritesBothPages()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   Dim page1 = MyProject.Forms.Keen1OrderingInfoDialog1, page2 = MyProject.Forms.Keen1OrderingInfoDialog2
                   ' Page two is reached only after page one is accepted, so its text is arranged
                   ' before the button is pressed.
                   UI.Answer(page2, Sub() page2.TextBox21.Text = "End")
                   UI.Ok(main, main.OrderingInfoButton, page1, Sub() page1.TextBox1.Text = "Buy")
                   ' Page one's first line is padded to 24 characters.
                   Assert.Contains("#Ordering Info" & vbCrLf & "%patch $1632C """ & "Buy".PadRight(24) & """", main.MainTextBox.Text)
                   ' Page two's last line is padded to 34 characters and ends the whole block, so
                   ' both pages go into one ordering-info section.
                   Assert.EndsWith("%patch $16573 """ & "End".PadRight(34) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HighScoresWritesOriginalNamesForEmptyBoxes()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1HighScoresDialog
                   UI.Ok(main, main.HighScoresButton, dialog, Sub() dialog.Score1TextBox.Text = "Keen")
                   ' Only the first name is set. "Keen" is padded to five characters, and the
                   ' later entries keep their original names "Gargile" and "Zzapp!".
                   Assert.EndsWith("%patch $1593F ""Keen """ & vbCrLf & "%patch $1594E ""Gargile""" & vbCrLf & "%patch $1595D ""Zzapp!""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DumpCustomPatchAndPatchfileWriteTheirCommands()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   Dim dump = MyProject.Forms.Keen1DumpDialog, custom = MyProject.Forms.Keen1CustomPatchDialog, patchfile = MyProject.Forms.Keen1PatchfileDialog
                   UI.Ok(main, main.DumpButton, dump, Sub() dump.DumpTextBox.Text = "k1")
                   ' The name "k1" gains a ".txt" extension and is quoted in the %dump line.
                   Assert.EndsWith("%dump ""k1.txt""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' The offset is typed as bare hex digits. The written line adds the "$" prefix
                   ' and quotes the patch text.
                   UI.Ok(main, main.CustomPatchButton, custom, Sub()
                                                                   custom.OffsetTextBox.Text = "15EE9"
                                                                   custom.PatchTextBox.Text = "Go"
                                                               End Sub)
                   Assert.EndsWith("%patch $15EE9 ""Go""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   UI.Ok(main, main.PatchfileButton, patchfile, Sub()
                                                                    patchfile.OffsetTextBox.Text = "100"
                                                                    patchfile.FileTextBox.Text = "a.bin"
                                                                End Sub)
                   ' The patchfile line puts "$" before the offset but leaves the file name
                   ' unquoted.
                   Assert.EndsWith("%patchfile $100 a.bin" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub LevelsWritesTheChosenMode()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1LevelsDialog
                   Dim levelsShown As Boolean
                   UI.Ok(main, main.LevelsButton, dialog, Sub()
                                                              dialog.DirectoryRadioButton.Checked = False
                                                              dialog.LevelsRadioButton.Checked = True
                                                              ' This is read inside the lambda, where the dialog's
                                                              ' controls are live. It records that switching to
                                                              ' the level-file mode shows LevelsTextBox and hides
                                                              ' DirectoryTextBox. "And" here evaluates both sides.
                                                              levelsShown = dialog.LevelsTextBox.Visible And Not dialog.DirectoryTextBox.Visible
                                                              dialog.LevelsTextBox.Text = "level02"
                                                              dialog.NumberTextBox.Text = "2"
                                                          End Sub)
                   ' Number 2 with file "level02" gives a "#Level 2" header, and ".ck1" is
                   ' appended to the file name.
                   Assert.EndsWith("#Level 2" & vbCrLf & "%level.file 2 level02.ck1" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   Assert.True(levelsShown)
               End Sub)
    End Sub

    <Fact>
    Sub ShipMessagePadsEachLine()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1ShipMessageDialog
                   UI.Ok(main, main.ShipMessageButton, dialog, Sub() dialog.TextBox3.Text = "Home")
                   ' "Home" in TextBox3 is padded to twelve characters.
                   Assert.EndsWith("%patch $165C6 ""Home        """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CommonPatchesWritesTheTickedPatch()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1CommonPatchesDialog
                   UI.Ok(main, main.CommonPatchesButton, dialog, Sub() dialog.GodModeCheatCheckBox.Checked = True)
                   ' Ticking the god-mode option writes a single $C3 byte at $11F0, the same patch
                   ' the cheats dialog writes for its god-mode box.
                   Assert.EndsWith("%patch $11F0 $C3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SpritePropertiesPatchesEachCubetteAtItsOwnAddresses()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1SpritePropertiesDialog
                   UI.Ok(main, main.SpritePropertiesButton, dialog, Sub() dialog.SpriteComboBox.SelectedItem = "Ice Cubette (Down/Left)")
                   ' The assertion stops right after "$2232 ", so it pins the second patch's
                   ' address but not its bytes.
                   Assert.Contains("#Ice Cubette (Down/Left) properties" & vbCrLf & "%patch $2228 $0C $00 #Do nothing (Ice Cubette)" & vbCrLf & "%patch $2232 ", main.MainTextBox.Text)
                   UI.Ok(main, main.SpritePropertiesButton, dialog, Sub() dialog.SpriteComboBox.SelectedItem = "Ice Cubette (Up/Left)")
                   ' The Up/Left cubette uses its own addresses, distinct from the Down/Left one
                   ' above.
                   Assert.Contains("#Ice Cubette (Up/Left) properties" & vbCrLf & "%patch $2264 $0C $00 #Do nothing (Ice Cubette)" & vbCrLf & "%patch $226E ", main.MainTextBox.Text)
                   ' Assigning Nothing to a My.Forms default instance disposes it, and the next
                   ' read creates a new one. The dialog passed below therefore no longer holds the
                   ' sprite chosen above.
                   MyProject.Forms.Keen1SpritePropertiesDialog = Nothing
                   Dim written = main.MainTextBox.Text
                   UI.OkUnchosen(main, main.SpritePropertiesButton, MyProject.Forms.Keen1SpritePropertiesDialog)
                   ' Accepting the new dialog without choosing a sprite must leave the text
                   ' exactly as captured.
                   Assert.Equal(written, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SpriteStrengthsWritesStrengthLessOneLowByteFirst()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1SpriteStrengthsDialog
                   UI.Ok(main, main.SpriteStrengthsButton, dialog, Sub()
                                                                       dialog.SpriteComboBox.SelectedItem = "Vorticon Guard"
                                                                       dialog.StrengthNumericUpDown.Value = 300
                                                                   End Sub)
                   ' 300 is written as $2B $01. That is 300 less one, 299, which is hex 012B,
                   ' written low byte first.
                   Assert.EndsWith("#Vorticon Guard strength - 300" & vbCrLf & "%patch $180D $2B $01" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   MyProject.Forms.Keen1SpriteStrengthsDialog = Nothing
                   Dim written = main.MainTextBox.Text
                   UI.OkUnchosen(main, main.SpriteStrengthsButton, MyProject.Forms.Keen1SpriteStrengthsDialog)
                   Assert.Equal(written, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FinaleWritesAllThreePages()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   Dim page1 = MyProject.Forms.Keen1FinaleDialog1, page2 = MyProject.Forms.Keen1FinaleDialog2, page3 = MyProject.Forms.Keen1FinaleDialog3
                   UI.Answer(page2, Sub() page2.TextBox9.Text = "Two")
                   UI.Answer(page3, Sub() page3.TextBox8.Text = "Three")
                   ' Pages two and three are answered before page one is accepted.
                   UI.Ok(main, main.FinaleButton, page1, Sub() page1.TextBox1.Text = "One")
                   ' Page one's first line is padded to 35 characters.
                   Assert.Contains("#Finale" & vbCrLf & "%patch $15C24 """ & "One".PadRight(35) & """" & vbCrLf, main.MainTextBox.Text)
                   ' Page two's box is padded to 23 characters and closes its page's block with a
                   ' blank line.
                   Assert.Contains("%patch $15DCA """ & "Two".PadRight(23) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' Page three's box is padded to 19 characters and ends the text.
                   Assert.EndsWith("%patch $15E72 """ & "Three".PadRight(19) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FinaleCancelledOnThePageOneShowsNoOtherPage()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   Dim page1 = MyProject.Forms.Keen1FinaleDialog1, page2 = MyProject.Forms.Keen1FinaleDialog2
                   Dim before = main.MainTextBox.Text, secondShown = False
                   Dim second = UI.Answer(page2, Sub() secondShown = True, ok:=False)
                   UI.Answer(page1, Sub() page1.TextBox1.Text = "One", ok:=False)
                   UI.Press(main, main.FinaleButton)
                   ' Page two is expected never to open, so its handler is detached from
                   ' Application.Idle here. Otherwise it would stay attached after the test.
                   RemoveHandler Application.Idle, second
                   Assert.False(secondShown)
                   ' A cancelled page one adds nothing, not even the "One" typed into it.
                   Assert.Equal(before, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FileNamesWritesFilledBoxesOnly()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1FileNamesDialog
                   UI.Ok(main, main.FileNamesButton, dialog, Sub()
                                                                 dialog.EGAHeadTextBox.Text = "HEAD"
                                                                 dialog.EGALatchTextBox.Text = "LATCH.DAT"
                                                                 dialog.SavedTextBox.Text = "GAME"
                                                             End Sub)
                   ' "HEAD" gains ".ck1" while "LATCH.DAT" is written as typed. "GAME" is padded
                   ' to five characters and written at two addresses. No other boxes appear, so
                   ' empty ones produce no lines.
                   Assert.EndsWith("#File Names" & vbCrLf & "%egahead HEAD.ck1" & vbCrLf & "%egalatch LATCH.DAT" & vbCrLf &
                                   "%patch $16138 ""GAME """ & vbCrLf & "%patch $16145 ""GAME """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HintForLevelElevenWritesItsFourLinesEscaped()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1HintsDialog
                   UI.Ok(main, main.HintButton, dialog, Sub()
                                                            dialog.ComboBox.SelectedItem = "Level 11"
                                                            Dim boxes = {dialog.TextBox1, dialog.TextBox2, dialog.TextBox3, dialog.TextBox4, dialog.TextBox5, dialog.TextBox6, dialog.TextBox7}
                                                            For i = 0 To 6
                                                                ' TextBox1 to TextBox7 get "line0" to "line6" in
                                                                ' order. TextBox1 is then overwritten below.
                                                                boxes(i).Text = "line" & i
                                                            Next
                                                            dialog.TextBox1.Text = "#1 100%"
                                                        End Sub)
                   ' Level 11 takes four lines, from TextBox1 to TextBox4, so "line4" to "line6"
                   ' never appear. "#" and "%" in the first line each get a backslash.
                   Assert.EndsWith("#Level 11 hint" & vbCrLf & "%level.hint 11" & vbCrLf & "\#1 100\%" & vbCrLf &
                                   "line1" & vbCrLf & "line2" & vbCrLf & "line3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub EndConditionsWritesEachPartNotNeeded()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1EndConditionsDialog
                   UI.Ok(main, main.EndConditionsButton, dialog, Sub()
                                                                     dialog.BatteryCheckBox.Checked = True
                                                                     dialog.EverclearCheckBox.Checked = True
                                                                 End Sub)
                   ' Each ticked condition gets its own comment header, its patch line and a blank
                   ' line, battery first.
                   Assert.EndsWith("#Battery not needed to win" & vbCrLf & "%patch $8029 $AA9CW $00 $90 $90" & vbCrLf & vbCrLf &
                                   "#Whiskey/Everclear not needed to win" & vbCrLf & "%patch $8037 $AA98W $00 $90 $90" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CheatsWritesBothTickedCheats()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm, dialog = MyProject.Forms.Keen1CheatsDialog
                   UI.Ok(main, main.CheatsButton, dialog, Sub()
                                                              dialog.GodCheckBox.Checked = True
                                                              dialog.ItemsCheckBox.Checked = True
                                                          End Sub)
                   ' Both ticked cheats are written, god mode before items. Each is a single $C3
                   ' byte at its own address.
                   Assert.EndsWith("#Disable God mode cheat" & vbCrLf & "%patch $11F0 $C3" & vbCrLf & vbCrLf &
                                   "#Disable items cheat" & vbCrLf & "%patch $DB0 $C3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub NewPatchEndAndAbort()
        UI.Run(Sub()
                   ' A new form is built instead of the default instance, so the full-text
                   ' comparison does not depend on text other code has added.
                   Dim main As New Keen1MainForm()
                   main.Show()
                   ' A new patch holds exactly the two header lines and a blank line.
                   Assert.Equal("%ext ck1" & vbCrLf & "%version 1.31" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   main.EndButton.PerformClick()
                   main.AbortButton.PerformClick()
                   ' End and Abort each add one line with a trailing newline, in click order,
                   ' directly after the header.
                   Assert.EndsWith(vbCrLf & "%end" & vbCrLf & "%abort" & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
