Imports System.IO

Public Class MainFormTests

    <Fact>
    Sub NewPatchStartsWithTheEpisodeHeader()
        UI.Run(Sub()
                   Dim main As New Keen5MainForm()
                   main.Show()
                   Assert.Equal("%ext ck5" & vbCrLf & "%version 1.4" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   main.EndButton.PerformClick()
                   main.AbortButton.PerformClick()
                   Assert.EndsWith(vbCrLf & "%end" & vbCrLf & "%abort" & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SaveWritesThePatchAndTheBatchFileBesideIt()
        UI.Run(Sub()
                   Dim main As New Keen4MainForm()
                   main.Show()
                   main.MainTextBox.Text &= "%end" & vbCrLf
                   UI.SaveInTempFolder(main.SaveFileDialog, "patch4.pat",
                                       Sub(folder)
                                           Assert.StartsWith(main.MainTextBox.Text, File.ReadAllText(Path.Combine(folder, "patch4.pat")))
                                           Assert.Equal("ck4patch patch4.pat", File.ReadAllText(Path.Combine(folder, "go4.bat")).TrimEnd())
                                       End Sub)
                   ' Once saved, New starts a fresh patch without asking.
                   main.NewToolStripMenuItem.PerformClick()
                   Assert.Equal("%ext ck4" & vbCrLf & "%version 1.4" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
