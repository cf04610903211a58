''' <summary>
''' Checks the text that the third game's main form appends to MainTextBox when each of its dialogs
''' is filled in and accepted. Each test runs inside UI.Run, sets dialog controls in a callback
''' passed with the button that opens the dialog, and then asserts on MainTextBox. Earlier entries
''' may already be in the box, so most checks use EndsWith or Contains, and each expected entry ends
''' with the blank line that separates entries. For dialogs with several pages, the later pages are
''' set up before the page-one button is pressed. Some tests compare the whole text before and after
''' a step to show that cancelling, or leaving a required choice unmade, appends nothing.
''' </summary>
Public Class Keen3Tests

    <Fact>
    Sub MenuSplitsUseTheArrowsAfterEightCharacters()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3MenuDialog
                   UI.Ok(main, main.MenuButton, dialog, Sub() dialog.NewGameTextBox.Text = "Play")
                   ' "Play" has four letters, so four spaces pad it to eight characters, which
                   ' fills the field at $1C7D8.
                   Assert.Contains("%patch $1C7D8 ""Play    """ & vbCrLf, main.MainTextBox.Text)
                   ' The entry closes with a fixed patch at $1C850 that writes "Use the", a $00
                   ' byte and then "arrows", after the typed eight characters.
                   Assert.EndsWith("%patch $1C850 ""Use the "" $00 ""arrows""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AboutIdPadsEachLine()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3AboutIdDialog
                   UI.Ok(main, main.AboutIdButton, dialog, Sub() dialog.TextBox1.Text = "Hi")
                   ' Only the start of the padding is pinned: "Hi" must be followed by at least
                   ' two spaces, and the full pad length is left unchecked.
                   Assert.Contains("#About ID" & vbCrLf & "%patch $1C870 ""Hi  ", main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HighScoresWritesOriginalNamesForEmptyBoxes()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3HighScoresDialog
                   UI.Ok(main, main.HighScoresButton, dialog, Sub() dialog.Score3TextBox.Text = "Keen")
                   ' Only Score3 is filled in, so the boxes left empty write their original names
                   ' unpadded. "Keen" is padded with two spaces to six characters, and the patches
                   ' follow in offset order.
                   Assert.EndsWith("%patch $1C5B1 ""Yorpy""" & vbCrLf & "%patch $1C5C0 ""Gargile""" & vbCrLf & "%patch $1C5CF ""Keen  """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DumpCustomPatchPatchfileAndLevelsWriteTheirCommands()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm
                   Dim dump = MyProject.Forms.Keen3DumpDialog, custom = MyProject.Forms.Keen3CustomPatchDialog
                   Dim patchfile = MyProject.Forms.Keen3PatchfileDialog, levels = MyProject.Forms.Keen3LevelsDialog
                   UI.Ok(main, main.DumpButton, dump, Sub() dump.DumpTextBox.Text = "k3")
                   ' A dump name with no extension gets .txt and is written inside quotes.
                   Assert.EndsWith("%dump ""k3.txt""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   UI.Ok(main, main.CustomPatchButton, custom, Sub()
                                                                   custom.OffsetTextBox.Text = "1C7D8"
                                                                   custom.PatchTextBox.Text = "Go"
                                                               End Sub)
                   ' The offset is typed as bare hex digits and gets a $ prefix. The patch text is
                   ' quoted and not padded.
                   Assert.EndsWith("%patch $1C7D8 ""Go""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   UI.Ok(main, main.PatchfileButton, patchfile, Sub()
                                                                    patchfile.OffsetTextBox.Text = "300"
                                                                    patchfile.FileTextBox.Text = "c.bin"
                                                                End Sub)
                   ' Unlike %dump, %patchfile writes its file name without quotes.
                   Assert.EndsWith("%patchfile $300 c.bin" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   Dim levelsShown As Boolean
                   UI.Ok(main, main.LevelsButton, levels, Sub()
                                                              ' The directory radio button is cleared before the
                                                              ' levels one is ticked. levelsShown records, while
                                                              ' the dialog is still open, that only the levels box
                                                              ' is visible.
                                                              levels.DirectoryRadioButton.Checked = False
                                                              levels.LevelsRadioButton.Checked = True
                                                              levelsShown = levels.LevelsTextBox.Visible And Not levels.DirectoryTextBox.Visible
                                                              levels.LevelsTextBox.Text = "level07"
                                                              levels.NumberTextBox.Text = "7"
                                                          End Sub)
                   ' The number 7 appears in both the heading and the command, and the file name
                   ' gets .ck3.
                   Assert.EndsWith("#Level 7" & vbCrLf & "%level.file 7 level07.ck3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   Assert.True(levelsShown)
               End Sub)
    End Sub

    <Fact>
    Sub FileNamesGivesCk3Extension()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3FileNamesDialog
                   UI.Ok(main, main.FileNamesButton, dialog, Sub() dialog.EGAHeadTextBox.Text = "HEAD")
                   ' A bare name in the EGA head box gets the .ck3 extension under a File Names
                   ' heading.
                   Assert.EndsWith("#File Names" & vbCrLf & "%egahead HEAD.ck3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CommonPatchesWritesTheTickedPatch()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3CommonPatchesDialog
                   UI.Ok(main, main.CommonPatchesButton, dialog, Sub() dialog.ItemsCheatCheckBox.Checked = True)
                   ' This is the same patch that the Cheats dialog writes when its items box is
                   ' ticked.
                   Assert.EndsWith("#Disable items cheat" & vbCrLf & "%patch $E1D $C3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SpritePropertiesWritesTheSpriteDefaults()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3SpritePropertiesDialog
                   UI.Ok(main, main.SpritePropertiesButton, dialog, Sub() dialog.SpriteComboBox.SelectedItem = "Meep")
                   ' The sprite name is used in the heading. The checks stop at the patch offsets,
                   ' so the written values are not pinned.
                   Assert.Contains("#Meep properties" & vbCrLf & "%patch $3D51 ", main.MainTextBox.Text)
                   Assert.Contains(" #Push Keen (Meep)" & vbCrLf & "%patch $3D7F ", main.MainTextBox.Text)
                   ' The Meep entry ends with a spawn line tagged with the sprite name.
                   Assert.EndsWith(" #Spawn dead Meep (Meep)" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' Assigning Nothing to a My.Forms default instance disposes it, and the next
                   ' access creates a new dialog. The new dialog no longer has Meep selected.
                   MyProject.Forms.Keen3SpritePropertiesDialog = Nothing
                   Dim written = main.MainTextBox.Text
                   UI.OkUnchosen(main, main.SpritePropertiesButton, MyProject.Forms.Keen3SpritePropertiesDialog)
                   ' Accepting the dialog with no sprite chosen leaves MainTextBox exactly as it
                   ' was.
                   Assert.Equal(written, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SpriteStrengthsWritesLowByteFirst()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3SpriteStrengthsDialog
                   UI.Ok(main, main.SpriteStrengthsButton, dialog, Sub()
                                                                       dialog.SpriteComboBox.SelectedItem = "Meep"
                                                                       dialog.StrengthNumericUpDown.Value = 300
                                                                   End Sub)
                   ' 300 is $012C, so the low byte $2C is written before the high byte $01, and
                   ' the heading repeats the decimal value.
                   Assert.EndsWith("#Meep strength - 300" & vbCrLf & "%patch $3D84 $2C $01" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' The dialog is reset in the same way so that the strength entry is tried with
                   ' no sprite selected.
                   MyProject.Forms.Keen3SpriteStrengthsDialog = Nothing
                   Dim written = main.MainTextBox.Text
                   UI.OkUnchosen(main, main.SpriteStrengthsButton, MyProject.Forms.Keen3SpriteStrengthsDialog)
                   Assert.Equal(written, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub MortimerMcMireWritesAllThreePages()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm
                   Dim page1 = MyProject.Forms.Keen3MortimerMcMireDialog1, page2 = MyProject.Forms.Keen3MortimerMcMireDialog2, page3 = MyProject.Forms.Keen3MortimerMcMireDialog3
                   ' Pages two and three are set up before the button is pressed, because those
                   ' pages open only after page one is accepted.
                   UI.Answer(page2, Sub() page2.TextBox13.Text = "Eleven")
                   UI.Answer(page3, Sub() page3.TextBox23.Text = "Last")
                   UI.Ok(main, main.MortimerMcMireButton, page1, Sub() page1.TextBox1.Text = "Hey")
                   ' "Hey" is padded to five characters, and page one's entry ends with a blank
                   ' line.
                   Assert.Contains("#Mortimer McMire" & vbCrLf & "%patch $1C08D ""Hey  """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' "Eleven" is padded with five spaces to eleven characters.
                   Assert.Contains("""Eleven     """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' Page three's last box, at $1C353, gives the final entry, with "Last" padded
                   ' to 25 characters.
                   Assert.EndsWith("%patch $1C353 """ & "Last".PadRight(25) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub MortimerMcMireCancelledOnPageOneAppendsNothing()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, page1 = MyProject.Forms.Keen3MortimerMcMireDialog1
                   Dim page2 = MyProject.Forms.Keen3MortimerMcMireDialog2
                   ' before holds the text to compare against, and secondShown becomes True only
                   ' if page two is ever set up.
                   Dim before = main.MainTextBox.Text, secondShown = False
                   Dim second = UI.Answer(page2, Sub() secondShown = True, ok:=False)
                   UI.Answer(page1, Sub() page1.TextBox1.Text = "Hey", ok:=False)
                   UI.Press(main, main.MortimerMcMireButton)
                   ' Page two is expected never to show, so the value returned for it is detached
                   ' from Application.Idle here.
                   RemoveHandler Application.Idle, second
                   Assert.False(secondShown)
                   ' Cancelling page one stops the sequence: page two never runs and MainTextBox
                   ' is unchanged.
                   Assert.Equal(before, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ShipMessagesWritesBothPages()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm
                   Dim page1 = MyProject.Forms.Keen3ShipMessagesDialog1, page2 = MyProject.Forms.Keen3ShipMessagesDialog2
                   UI.Answer(page2, Sub() page2.TextBox8.Text = "Three")
                   UI.Ok(main, main.ShipMessageButton, page1, Sub() page1.TextBox1.Text = "One")
                   ' "One" is padded to 31 characters at $1CE04, directly under the heading.
                   Assert.Contains("#Ship Messages" & vbCrLf & "%patch $1CE04 """ & "One".PadRight(31) & """" & vbCrLf, main.MainTextBox.Text)
                   ' Only one trailing space is pinned for page two's text.
                   Assert.Contains("""Three ", main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FinaleWritesBothPages()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm
                   Dim page1 = MyProject.Forms.Keen3FinaleDialog1, page2 = MyProject.Forms.Keen3FinaleDialog2
                   UI.Answer(page2, Sub() page2.TextBox2.Text = " END")
                   UI.Ok(main, main.FinaleButton, page1, Sub() page1.TextBox11.Text = "Thanks")
                   ' Page one's first box is left empty, and it writes 38 spaces rather than any
                   ' original text.
                   Assert.Contains("#Finale" & vbCrLf & "%patch $1C36D """ & New String(" "c, 38) & """" & vbCrLf, main.MainTextBox.Text)
                   ' "Thanks" is padded to twelve characters. The empty page-two box writes ten
                   ' spaces, and " END" keeps its leading space and is padded to nine characters.
                   ' A blank line separates the two pages.
                   Assert.EndsWith("%patch $1C4EE ""Thanks      """ & vbCrLf & vbCrLf & "%patch $1C507 """ & New String(" "c, 10) & """" & vbCrLf &
                                   "%patch $1C512 "" END     """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub OrderingInfoWritesBothPagesOrNothingOnCancel()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm
                   Dim page1 = MyProject.Forms.Keen3OrderingInfoDialog1, page2 = MyProject.Forms.Keen3OrderingInfoDialog2
                   Dim before = main.MainTextBox.Text
                   ' Page one is cancelled first, so nothing should be appended.
                   UI.Answer(page1, Sub() page1.TextBox1.Text = "Order", ok:=False)
                   UI.Press(main, main.OrderingInfoButton)
                   Assert.Equal(before, main.MainTextBox.Text)
                   UI.Answer(page2, Sub() page2.TextBox14.Text = "Call")
                   UI.Ok(main, main.OrderingInfoButton, page1, Sub() page1.TextBox1.Text = "Order")
                   ' Remove cuts the text at the next patch, $1CC13, so EndsWith can check that
                   ' "Order", padded to 35 characters, is the first line after the heading.
                   Assert.EndsWith("#Ordering Info" & vbCrLf & "%patch $1CBEE """ & "Order".PadRight(35) & """" & vbCrLf, main.MainTextBox.Text.Remove(main.MainTextBox.Text.IndexOf("%patch $1CC13")))
                   ' "Call" is padded to 38 characters in the last entry, at $1CDDD.
                   Assert.EndsWith("%patch $1CDDD """ & "Call".PadRight(38) & """" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub StatusScreenWritesOriginalLabelsForEmptyBoxes()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3StatusScreenDialog
                   UI.Ok(main, main.StatusScreenButton, dialog, Sub() dialog.AnkhTimeTextBox.Text = "SHIELD")
                   ' Only AnkhTimeTextBox is filled, so "SHIELD" is padded to nine characters at
                   ' $1BB3D. Every other box writes its original label unpadded, in offset order,
                   ' ending at $1C7CA.
                   Assert.EndsWith("#Satus Screen" & vbCrLf & "%patch $1BAF8 ""SCORE""" & vbCrLf & "%patch $1BB02 ""EXTRA KEEN AT""" & vbCrLf &
                                   "%patch $1BB19 ""KEENS""" & vbCrLf & "%patch $1BB2A ""PISTOL""" & vbCrLf & "%patch $1BB3D ""SHIELD   """ & vbCrLf &
                                   "%patch $1BB4C ""KEY CARDS""" & vbCrLf & "%patch $1BB68 ""PLEASE PRESS A KEY""" & vbCrLf &
                                   "%patch $1C7CA ""Keens Left""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CheatsWritesBothTickedCheats()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm, dialog = MyProject.Forms.Keen3CheatsDialog
                   UI.Ok(main, main.CheatsButton, dialog, Sub()
                                                              dialog.GodCheckBox.Checked = True
                                                              dialog.ItemsCheckBox.Checked = True
                                                          End Sub)
                   ' Two ticked boxes give two separate entries, each with its own heading and
                   ' blank line, with god mode first.
                   Assert.EndsWith("#Disable God mode cheat" & vbCrLf & "%patch $114B $C3" & vbCrLf & vbCrLf &
                                   "#Disable items cheat" & vbCrLf & "%patch $E1D $C3" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
