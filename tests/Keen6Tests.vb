''' <summary>
''' Checks the text that the sixth game's main form appends to MainTextBox from its cheats, dump,
''' file names and high scores dialogs. Each test sets controls while the dialog is open and then
''' asserts on the end or contents of MainTextBox.
''' </summary>
Public Class Keen6Tests

    <Fact>
    Sub CheatsWritesEachTickedBox()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen6MainForm, dialog = MyProject.Forms.Keen6CheatsDialog
                   UI.Ok(main, main.CheatsButton, dialog, Sub() dialog.WarpCheckBox.Checked = True)
                   ' Ticking the warp box writes the six-byte sequence at $754A under its own
                   ' heading.
                   Assert.EndsWith("#Disable level warp cheat" & vbCrLf & "%patch $754A $5F $5E $8B $E5 $5D $CB" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DumpWritesTheName()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen6MainForm, dialog = MyProject.Forms.Keen6DumpDialog
                   UI.Ok(main, main.DumpButton, dialog, Sub() dialog.DumpTextBox.Text = "out")
                   ' A name with no extension gets .txt and is quoted.
                   Assert.EndsWith("%dump ""out.txt""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FileNamesGivesCk6Extension()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen6MainForm, dialog = MyProject.Forms.Keen6FileNamesDialog
                   UI.Ok(main, main.FileNamesButton, dialog, Sub() dialog.GamemapsTextBox.Text = "MAPS")
                   ' The bare name "MAPS" gets .ck6 under the File Names heading.
                   Assert.EndsWith("#File Names" & vbCrLf & "%gamemaps MAPS.ck6" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HighScoresPadsEachName()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen6MainForm, dialog = MyProject.Forms.Keen6HighScoresDialog
                   UI.Ok(main, main.HighScoresButton, dialog, Sub() dialog.Score2TextBox.Text = "Keen")
                   ' Score2's name is padded to seventeen characters at $34B34, and later entries
                   ' may follow it.
                   Assert.Contains("%patch $34B34 ""Keen             """ & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
