''' <summary>
''' Checks the text that the fifth game's main form appends to MainTextBox from its dialogs. As in
''' the other game tests, controls are set while each dialog is open, and the end or contents of
''' MainTextBox are then compared with the expected commands. The cases cover a box that expands
''' into several patches, hex offsets, dump-name extension rules, the .ck5 extension and name
''' padding.
''' </summary>
Public Class Keen5Tests

    <Fact>
    Sub CheatsAllWritesTheThreePatches()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen5MainForm, dialog = MyProject.Forms.Keen5CheatsDialog
                   UI.Ok(main, main.CheatsButton, dialog, Sub() dialog.AllCheckBox.Checked = True)
                   ' A single All box produces three patches in this fixed order, and no heading
                   ' is pinned.
                   Assert.EndsWith("%patch $7A79 $EB" & vbCrLf & "%patch $8260 $EB" & vbCrLf & "%patch $77EE $EB $6D" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CommonPatchesWritesTheTickedPatch()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen5MainForm, dialog = MyProject.Forms.Keen5CommonPatchesDialog
                   UI.Ok(main, main.CommonPatchesButton, dialog, Sub() dialog.DemoCheckBox.Checked = True)
                   ' Ticking the demo box writes seven $90 bytes starting at $8B07.
                   Assert.EndsWith("%patch $8B07 $90 $90 $90 $90 $90 $90 $90" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CustomPatchWritesOffsetAndText()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen5MainForm, dialog = MyProject.Forms.Keen5CustomPatchDialog
                   UI.Ok(main, main.CustomPatchButton, dialog, Sub()
                                                                   dialog.OffsetTextBox.Text = "ABCD"
                                                                   dialog.PatchTextBox.Text = "Hi"
                                                               End Sub)
                   ' Hex letters in the offset are written as typed after the $ prefix.
                   Assert.EndsWith("%patch $ABCD ""Hi""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DumpGivesTxtToANameWithALeadingDotOnly()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen5MainForm, dialog = MyProject.Forms.Keen5DumpDialog
                   UI.Ok(main, main.DumpButton, dialog, Sub() dialog.DumpTextBox.Text = ".cfg")
                   ' A name whose only dot is the leading one is treated as having no extension,
                   ' so ".cfg" becomes ".cfg.txt".
                   Assert.EndsWith("%dump "".cfg.txt""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FileNamesGivesCk5Extension()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen5MainForm, dialog = MyProject.Forms.Keen5FileNamesDialog
                   UI.Ok(main, main.FileNamesButton, dialog, Sub() dialog.EGAGraphTextBox.Text = "GRAPH")
                   ' The bare name "GRAPH" gets the .ck5 extension.
                   Assert.EndsWith("%egagraph GRAPH.ck5" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HighScoresPadsEachName()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen5MainForm, dialog = MyProject.Forms.Keen5HighScoresDialog
                   UI.Ok(main, main.HighScoresButton, dialog, Sub() dialog.Score1TextBox.Text = "Keen")
                   ' Contains is used because Score1's patch at $33D56 is not the last entry.
                   ' "Keen" is padded to seventeen characters.
                   Assert.Contains("%patch $33D56 ""Keen             """ & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub PatchfileWritesOffsetAndFile()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen5MainForm, dialog = MyProject.Forms.Keen5PatchfileDialog
                   UI.Ok(main, main.PatchfileButton, dialog, Sub()
                                                                 dialog.OffsetTextBox.Text = "100"
                                                                 dialog.FileTextBox.Text = "a.bin"
                                                             End Sub)
                   ' The offset gets a $ prefix, and the file name stays unquoted.
                   Assert.EndsWith("%patchfile $100 a.bin" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
