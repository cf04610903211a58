''' <summary>
''' Checks the text that the fourth game's main form appends to MainTextBox from its dialogs, using
''' the same pattern as the other game tests. Each test fills a dialog in a callback while it is
''' open and then asserts on the end of MainTextBox. The cases pin down extension handling for dump
''' and file names, skipping of empty boxes, name padding and the bytes written for ticked patches.
''' </summary>
Public Class Keen4Tests

    <Fact>
    Sub DumpAddsTxtOnlyToANameWithoutExtension()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm, dialog = MyProject.Forms.Keen4DumpDialog
                   UI.Ok(main, main.DumpButton, dialog, Sub() dialog.DumpTextBox.Text = "level")
                   ' A name with no extension gets .txt.
                   Assert.EndsWith("%dump ""level.txt""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   UI.Ok(main, main.DumpButton, dialog, Sub() dialog.DumpTextBox.Text = "level.dat")
                   ' "level.dat" already has an extension, so it is written as typed.
                   Assert.EndsWith("%dump ""level.dat""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CheatsWritesEachTickedBox()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm, dialog = MyProject.Forms.Keen4CheatsDialog
                   UI.Ok(main, main.CheatsButton, dialog, Sub() dialog.GodCheckBox.Checked = True)
                   ' Ticking the god mode box writes six bytes at $74CC under its heading.
                   Assert.EndsWith("#Disable God mode cheat" & vbCrLf & "%patch $74CC $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CommonPatchesWritesTheTickedPatch()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm, dialog = MyProject.Forms.Keen4CommonPatchesDialog
                   UI.Ok(main, main.CommonPatchesButton, dialog, Sub() dialog.PogoEasyCheckBox.Checked = True)
                   ' Only the patch line for the pogo box is pinned, so any heading before it is
                   ' left unchecked.
                   Assert.EndsWith("%patch $8D7D $EB" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CustomPatchWritesOffsetAndText()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm, dialog = MyProject.Forms.Keen4CustomPatchDialog
                   UI.Ok(main, main.CustomPatchButton, dialog, Sub()
                                                                   dialog.OffsetTextBox.Text = "1234"
                                                                   dialog.PatchTextBox.Text = "Hi"
                                                               End Sub)
                   ' The four hex digits become the offset $1234, and the text is quoted without
                   ' padding.
                   Assert.EndsWith("%patch $1234 ""Hi""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FileNamesGivesExtensionAndSkipsEmptyBoxes()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm, dialog = MyProject.Forms.Keen4FileNamesDialog
                   UI.Ok(main, main.FileNamesButton, dialog, Sub()
                                                                 dialog.AudioTextBox.Text = "SOUNDS"
                                                                 dialog.MapheadTextBox.Text = "MAP.DAT"
                                                             End Sub)
                   ' Empty boxes write no line. "SOUNDS" gets .ck4, while "MAP.DAT" keeps its own
                   ' extension, and the audio line comes before the maphead line.
                   Assert.EndsWith("#File Names" & vbCrLf & "%audio SOUNDS.ck4" & vbCrLf & "%maphead MAP.DAT" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HighScoresPadsEachName()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm, dialog = MyProject.Forms.Keen4HighScoresDialog
                   UI.Ok(main, main.HighScoresButton, dialog, Sub() dialog.Score8TextBox.Text = "Keen")
                   ' "Keen" is padded with thirteen spaces to seventeen characters at $333F4.
                   ' Score8's patch is the last entry written.
                   Assert.EndsWith("%patch $333F4 ""Keen             """ & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub LevelNamesWritesTheChosenLevel()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm, dialog = MyProject.Forms.Keen4LevelNamesDialog
                   UI.Ok(main, main.LevelNamesButton, dialog, Sub()
                                                                  dialog.ComboBox.SelectedItem = "Level 3"
                                                                  dialog.LevelName31TextBox.Text = "Cave"
                                                              End Sub)
                   ' The combo choice picks the level number. The text from LevelName31TextBox is
                   ' written unquoted and unpadded after %level.name 3.
                   Assert.EndsWith("#Level 3 name" & vbCrLf & "%level.name 3 Cave" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
