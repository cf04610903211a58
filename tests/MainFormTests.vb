Imports System.IO

''' <summary>
''' Each test hands its body to UI.Run, so the forms are built and clicked on the one STA worker
''' thread that owns the My.Forms default instances; those instances can outlive a test, so a test
''' that needs a fresh one clears it first.
''' </summary>
Public Class MainFormTests

    <Fact>
    Sub NewPatchStartsWithTheEpisodeHeader()
        ' A new form is built here rather than the default instance, so the header checked is what
        ' a fresh Keen5 window shows before any button is pressed.
        UI.Run(Sub()
                   Dim main As New Keen5MainForm()
                   main.Show()
                   Assert.Equal("%ext ck5" & vbCrLf & "%version 1.4" & vbCrLf & vbCrLf, main.MainTextBox.Text)
                   ' The expected ending shows End and Abort each adding their directive line in
                   ' click order; only the ending is checked, not what comes before.
                   main.EndButton.PerformClick()
                   main.AbortButton.PerformClick()
                   Assert.EndsWith(vbCrLf & "%end" & vbCrLf & "%abort" & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Sub EpisodeButtonOpensItsWindowAndClosesTheStartWindow()
        UI.Run(Sub()
                   ' Clearing the default instance makes the next access build a new Keen1 window,
                   ' so Visible below reflects this click and not a window left from an earlier
                   ' test.
                   MyProject.Forms.Keen1MainForm = Nothing
                   Dim start = MyProject.Forms.StartForm
                   start.Show()
                   start.Keen1Button.PerformClick()
                   Assert.True(MyProject.Forms.Keen1MainForm.Visible)
                   ' Choosing an episode disposes the start window rather than just hiding it.
                   Assert.True(start.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub OpenAsksAboutUnsavedTextThenShowsTheFile()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   UI.InTempFolder(Sub(folder)
                                       Dim pat = Path.Combine(folder, "old.pat")
                                       File.WriteAllText(pat, "%ext ck1" & vbCrLf & "%end" & vbCrLf)
                                       ' Press shows the window first, and the End line makes the
                                       ' text differ from a new patch, so Open has unsaved text to
                                       ' ask about.
                                       UI.Press(main, main.EndButton)
                                       Dim unsaved = main.MainTextBox.Text
                                       ' ReplyWhenShown takes queued replies in order on
                                       ' Application.Idle; "Cancel" presses the prompt's Cancel
                                       ' button, so Open must leave the text unchanged.
                                       UI.Reply("Cancel")
                                       main.OpenToolStripMenuItem.PerformClick()
                                       Assert.Equal(unsaved, main.MainTextBox.Text)
                                       ' "No" declines saving; the rooted path is then typed into
                                       ' the open dialog's name box and its accept button pressed,
                                       ' so the file's contents replace the text.
                                       UI.Reply("No", pat)
                                       main.OpenToolStripMenuItem.PerformClick()
                                       Assert.Equal(File.ReadAllText(pat), main.MainTextBox.Text)
                                   End Sub)
               End Sub)
    End Sub

    ''' <summary>On a new patch with unsaved text, New and then Open are answered Yes (save first)
    ''' and the save dialog is cancelled: the text stays, and no file is opened.</summary>
    <Fact>
    Sub NewAndOpenKeepUnsavedTextWhenItsSaveIsCancelled()
        ' The same check runs once for each episode window, each built anew, so no state carries
        ' from one episode to the next.
        For Each make In New Func(Of Form)() {Function() New Keen1MainForm(), Function() New Keen2MainForm(), Function() New Keen3MainForm(),
                                              Function() New Keen4MainForm(), Function() New Keen5MainForm(), Function() New Keen6MainForm()}
            UI.Run(Sub()
                       Dim main = make()
                       ' Controls are found by name because the form is typed only as Form here;
                       ' Find searches nested controls too, and index 0 takes the first match.
                       Dim box = main.Controls.Find("MainTextBox", True)(0)
                       ' The first item of the window's first menu strip is taken as the File
                       ' menu, and its drop-down items are then looked up by name.
                       Dim fileMenu = DirectCast(main.Controls.OfType(Of MenuStrip)().First().Items(0), ToolStripMenuItem).DropDownItems
                       UI.InTempFolder(Sub(folder)
                                           Dim pat = Path.Combine(folder, "old.pat")
                                           File.WriteAllText(pat, "%end" & vbCrLf)
                                           UI.Press(main, main.Controls.Find("EndButton", True)(0))
                                           Dim unsaved = box.Text
                                           ' Yes asks to save first and Cancel closes the save
                                           ' dialog, so New must stop without clearing the text.
                                           UI.Reply("Yes", "Cancel")
                                           fileMenu("NewToolStripMenuItem").PerformClick()
                                           Assert.Equal(unsaved, box.Text)
                                           ' The path is only used if an open dialog appears; a
                                           ' reply left unused is dropped when UI.Run clears the
                                           ' queue before the next body.
                                           UI.Reply("Yes", "Cancel", pat)
                                           fileMenu("OpenToolStripMenuItem").PerformClick()
                                           Assert.Equal(unsaved, box.Text)
                                       End Sub)
                   End Sub)
        Next
    End Sub

    <Fact>
    Sub SaveAsWritesThePatchAndTheBatchFileThenSaveRewritesIt()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   UI.InTempFolder(Sub(folder)
                                       Dim pat = AssertSaveAs(main, main.MainTextBox, main.SaveAsToolStripMenuItem, folder, 1)
                                       ' Abort changes the text after Save As, and no reply is
                                       ' queued, so a save dialog would be cancelled; the file
                                       ' matching the new text shows Save rewrote the same path.
                                       UI.Press(main, main.AbortButton)
                                       main.SaveToolStripMenuItem.PerformClick()
                                       Assert.Equal(main.MainTextBox.Text, File.ReadAllText(pat))
                                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub Keen2SaveAsWritesThePatchAndTheBatchFile()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen2MainForm
                   UI.InTempFolder(Sub(folder) AssertSaveAs(main, main.MainTextBox, main.SaveAsToolStripMenuItem, folder, 2))
               End Sub)
    End Sub

    <Fact>
    Sub Keen3SaveAsWritesThePatchAndTheBatchFile()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen3MainForm
                   UI.InTempFolder(Sub(folder) AssertSaveAs(main, main.MainTextBox, main.SaveAsToolStripMenuItem, folder, 3))
               End Sub)
    End Sub

    <Fact>
    Sub Keen4SaveAsWritesThePatchAndThenNewDoesNotAsk()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm
                   UI.InTempFolder(Sub(folder) AssertSaveAs(main, main.MainTextBox, main.SaveAsToolStripMenuItem, folder, 4))
                   ' After Save As the text counts as saved, so New runs with no reply queued; a
                   ' prompt would be cancelled and the text would not reset to the Keen4 header.
                   main.NewToolStripMenuItem.PerformClick()
                   Assert.Equal("%ext ck4" & vbCrLf & "%version 1.4" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

    ''' <summary>Save As, answering the save dialog with patchN.pat in the working folder, writes
    ''' the text box's text and goN.bat, which patches it. Returns the patch's path.</summary>
    Private Function AssertSaveAs(ByVal main As Form, ByVal box As TextBox, ByVal saveAs As ToolStripItem, ByVal folder As String, ByVal episode As Integer) As String
        ' For episode 4 this gives patch4.pat in the folder that InTempFolder also makes the
        ' working folder.
        Dim pat = Path.Combine(folder, "patch" & episode & ".pat")
        ' A rooted reply is typed into the save dialog's name box by ReplyWhenShown, which then
        ' presses the dialog's accept button.
        UI.Reply(pat)
        UI.Press(main, saveAs)
        Assert.Equal(box.Text, File.ReadAllText(pat))
        ' TrimEnd drops the trailing line break, so the EndsWith check sees the patch name last;
        ' for episode 4 the line must start with "ck4patch " and end with "patch4.pat".
        Dim bat = File.ReadAllText(Path.Combine(folder, "go" & episode & ".bat")).TrimEnd()
        Assert.StartsWith("ck" & episode & "patch ", bat)
        Assert.EndsWith("patch" & episode & ".pat", bat)
        Return pat
    End Function

    <Fact>
    Sub SelectEpisodeWithUnsavedTextCancelKeepsTheWindowAndNoReturnsToTheStart()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   UI.Press(main, main.EndButton)
                   UI.Reply("Cancel")
                   ' Cancel on the unsaved-text prompt keeps the episode window open.
                   main.ReturnToEpisodeSelectionScreenToolStripMenuItem.PerformClick()
                   Assert.True(main.Visible)
                   UI.Reply("No")
                   main.ReturnToEpisodeSelectionScreenToolStripMenuItem.PerformClick()
                   Assert.True(main.IsDisposed)
                   Assert.True(MyProject.Forms.StartForm.Visible)
                   ' Closing the shown start window disposes it, so a later test asking for
                   ' StartForm gets a new instance.
                   MyProject.Forms.StartForm.Close()
               End Sub)
    End Sub

    <Fact>
    Sub ExitWithUnsavedTextCancelKeepsTheWindowAndNoClosesIt()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   UI.Press(main, main.EndButton)
                   UI.Reply("Cancel")
                   main.ExitToolStripMenuItem.PerformClick()
                   Assert.True(main.Visible)
                   UI.Reply("No")
                   ' With "No" the unsaved text is discarded and Exit goes on to close and dispose
                   ' the window.
                   main.ExitToolStripMenuItem.PerformClick()
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub SelectAllCopyAndPasteAppendTheWholeText()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen1MainForm
                   ' Press shows the window first, so Select All acts on a shown text box.
                   UI.Press(main, main.SelectAllToolStripMenuItem)
                   Dim text = main.MainTextBox.Text
                   main.CopyToolStripMenuItem.PerformClick()
                   ' Clipboard calls need an STA thread, which is why UI's worker thread is set to
                   ' STA.
                   Assert.Equal(text, Clipboard.GetText())
                   ' With the caret at the end and nothing selected, Paste inserts after the text
                   ' instead of replacing it, so the result is the text doubled.
                   main.MainTextBox.Select(text.Length, 0)
                   main.PasteToolStripMenuItem.PerformClick()
                   Assert.Equal(text & text, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
