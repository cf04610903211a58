Imports System.ComponentModel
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
                   Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                   Directory.CreateDirectory(folder)
                   Dim before = Environment.CurrentDirectory
                   Environment.CurrentDirectory = folder
                   Try
                       Dim main As New Keen4MainForm()
                       main.Show()
                       main.MainTextBox.Text &= "%end" & vbCrLf
                       main.SaveFileDialog.FileName = "patch4.pat"
                       ' What the save dialog does when the user confirms it.
                       GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.SaveFileDialog, {New CancelEventArgs()})
                       Assert.StartsWith(main.MainTextBox.Text, File.ReadAllText(Path.Combine(folder, "patch4.pat")))
                       Assert.Equal("ck4patch patch4.pat", File.ReadAllText(Path.Combine(folder, "go4.bat")).TrimEnd())
                       ' Once saved, New starts a fresh patch without asking.
                       main.NewToolStripMenuItem.PerformClick()
                       Assert.Equal("%ext ck4" & vbCrLf & "%version 1.4" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   Finally
                       Environment.CurrentDirectory = before
                       Directory.Delete(folder, True)
                   End Try
               End Sub)
    End Sub

End Class
