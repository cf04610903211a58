Imports System.IO
Public Class Keen2MainForm
    ''' <summary>
    ''' hasSaved means file holds a path that Save can write to without asking. hasChanged is set by
    ''' every TextChanged event.
    ''' </summary>
    Dim hasSaved As Boolean
    Dim file As String
    Dim quit As Boolean
    Dim selectEpisode As Boolean
    Dim hasChanged As Boolean
    ''' <summary>
    ''' New patches start with the "%ext ck2" and "%version 1.31" header lines and a blank line.
    ''' </summary>
    Private Sub Keen2Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        MainTextBox.Text = "%ext ck2"
        MainTextBox.Text &= vbNewLine
        MainTextBox.Text &= "%version 1.31"
        MainTextBox.Text &= vbNewLine & vbNewLine 'skip lines
        selectEpisode = False
        ' Must follow the text assignments, since each one raises TextChanged and sets hasChanged
        ' back to True.
        hasChanged = False
        hasSaved = False
        quit = False
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If hasChanged = True Then
            ' Yes saves first, No discards the text, and Cancel leaves everything as it is.
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." _
                        & vbNewLine & "Do you want to save the changes?", "The Neural Stunner", _
                            MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.Yes Then
                If hasSaved = False Then
                    If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    ' The open dialog follows only when the save dialog was confirmed.
                    ' Loading happens in OpenFileDialog_FileOk.
                    OpenFileDialog.ShowDialog()
                Else
                    Dim mainwriter As New StreamWriter(file)
                    mainwriter.Write(MainTextBox.Text)
                    mainwriter.Close()
                    hasSaved = True
                    hasChanged = False
                    OpenFileDialog.ShowDialog()
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                OpenFileDialog.ShowDialog()
            ElseIf result = Windows.Forms.DialogResult.Cancel Then

            End If
        Else : OpenFileDialog.ShowDialog()
        End If
    End Sub
    
    
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub ReturnToEpisodeSelectionScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ReturnToEpisodeSelectionScreenToolStripMenuItem.Click
        If hasChanged = True Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." _
                        & vbNewLine & "Do you want to save the changes?", "The Neural Stunner", _
                            MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.Yes Then
                If hasSaved = False Then
                    ' Nothing is written here. The closing handler sees selectEpisode and asks for
                    ' a file name before StartForm is shown.
                    quit = True
                    selectEpisode = True
                    Close()
                Else
                    Dim mainwriter As New StreamWriter(file)
                    mainwriter.Write(MainTextBox.Text)
                    mainwriter.Close()
                    hasChanged = False
                    hasSaved = True
                    quit = True
                    ' StartForm is shown before Close, because with quit set the closing handler
                    ' does not show it on this path.
                    StartForm.Show()
                    Close()
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                quit = True
                StartForm.Show()
                Close()
            ElseIf result = Windows.Forms.DialogResult.Cancel Then
            End If
        Else
            quit = True
            StartForm.Show()
            Close()
        End If
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        MainTextBox.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        MainTextBox.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        MainTextBox.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        MainTextBox.SelectAll()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If hasSaved = False Then
            SaveFileDialog.ShowDialog()
        Else
            Dim mainwriter As New StreamWriter(file)
            ' Write adds no line break, so the file holds exactly what the text box holds.
            mainwriter.Write(MainTextBox.Text)
            mainwriter.Close()
            hasChanged = False
            hasSaved = True
            End If
    End Sub
    
    ''' <summary>
    ''' Runs only when the user confirms the save dialog. It writes the patch text and then rewrites
    ''' go2.bat beside it, so every Save As replaces that batch file.
    ''' </summary>
    Private Sub SaveFileDialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog.FileOk
        file = SaveFileDialog.FileName
        Dim mainwriter As New StreamWriter(file) 'write main text to main patch file
        mainwriter.Write(MainTextBox.Text)
        mainwriter.Close()


        ' Splits the saved path at its last backslash. For "C:\mods\patch2.pat", last is 8, path is
        ' "C:\mods\" and fileName is "patch2.pat", so "C:\mods\go2.bat" gets the line "ck2patch
        ' patch2.pat". With no backslash, last is 0, path is empty and go2.bat is written relative
        ' to the current directory.
        Dim last = file.LastIndexOfAny("\") + 1 'write the batch file
        Dim path As String = file.Remove(last)
        Dim fileName As String = file.Remove(0, last)
        path &= "go2.bat"
        Dim batWriter As New StreamWriter(path)
        batWriter.WriteLine("ck2patch " + fileName)
        batWriter.Close()
        hasChanged = False
        hasSaved = True
    End Sub

    ''' <summary>
    ''' Fires on typing and also on text appended by the buttons and dialogs, so any insert counts
    ''' as an unsaved change.
    ''' </summary>
    Private Sub MainTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTextBox.TextChanged
        hasChanged = True
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveFileDialog.ShowDialog()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        If hasChanged = True Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." _
                        & vbNewLine & "Do you want to save the changes?", "The Neural Stunner", _
                            MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.Yes Then
                If hasSaved = False Then
                    If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    MainTextBox.Text = "%ext ck2"
                    MainTextBox.Text &= vbNewLine
                    MainTextBox.Text &= "%version 1.31"
                    MainTextBox.Text &= vbNewLine & vbNewLine 'skip lines
                    hasChanged = False
                    ' The saved path is forgotten, so the next Save on the new patch asks for a
                    ' file name again.
                    hasSaved = False
                Else
                    Dim mainwriter As New StreamWriter(file)
                    mainwriter.Write(MainTextBox.Text)
                    mainwriter.Close()
                    MainTextBox.Text = "%ext ck2"
                    MainTextBox.Text &= vbNewLine
                    MainTextBox.Text &= "%version 1.31"
                    MainTextBox.Text &= vbNewLine & vbNewLine 'skip lines
                    hasChanged = False
                    hasSaved = False
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                MainTextBox.Text = "%ext ck2"
                MainTextBox.Text &= vbNewLine
                MainTextBox.Text &= "%version 1.31"
                MainTextBox.Text &= vbNewLine & vbNewLine 'skip lines
                hasChanged = False
                hasSaved = False
            ElseIf result = Windows.Forms.DialogResult.Cancel Then
            End If
        Else
            MainTextBox.Text = "%ext ck2"
            MainTextBox.Text &= vbNewLine
            MainTextBox.Text &= "%version 1.31"
            MainTextBox.Text &= vbNewLine & vbNewLine 'skip lines
            hasChanged = False
            hasSaved = False
        End If
    End Sub

    Private Sub OpenFileDialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
        file = OpenFileDialog.FileName
        MainTextBox.Text = My.Computer.FileSystem.ReadAllText(file)
        ' Must come after the text is loaded, because the assignment raises TextChanged.
        hasChanged = False
        hasSaved = True
    End Sub

    ''' <summary>
    ''' quit is set by the episode-selection handler so this prompt is skipped there. Answering No
    ''' lets the form close without writing anything.
    ''' </summary>
    Private Sub Keen2Main_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If quit = False Then
            If hasChanged = True Then
                Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." _
                            & vbNewLine & "Do you want to save the changes?", "The Neural Stunner", _
                                MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
                If result = Windows.Forms.DialogResult.Yes Then
                    If hasSaved = False Then
                        ' An OK result means SaveFileDialog_FileOk has already written the file,
                        ' so only StartForm is closed here.
                        Dim result2 As DialogResult = SaveFileDialog.ShowDialog()
                        If result2 = Windows.Forms.DialogResult.OK Then StartForm.Close()
                        If result2 = Windows.Forms.DialogResult.Cancel Then e.Cancel = True
                    Else
                        Dim mainwriter As New StreamWriter(file)
                        mainwriter.Write(MainTextBox.Text)
                        mainwriter.Close()
                        hasChanged = False
                        StartForm.Close()
                    End If
                ElseIf result = Windows.Forms.DialogResult.Cancel Then
                    e.Cancel = True
                End If
            End If
        End If
        ' selectEpisode is set only when the user chose to save from Select Episode with no file
        ' yet. The save dialog is shown here instead. Cancel clears both flags and keeps this form
        ' open, and OK brings StartForm back.
        If selectEpisode = True Then
            Dim result As DialogResult = SaveFileDialog.ShowDialog()
            If result = Windows.Forms.DialogResult.Cancel Then
                selectEpisode = False
                quit = False
                e.Cancel = True
            ElseIf result = Windows.Forms.DialogResult.OK Then
                StartForm.Show()
            End If
        End If
    End Sub

    Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton.Click
        Keen2MenuDialog.ShowDialog()
    End Sub

    Private Sub StatusScreenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusScreenButton.Click
        keen2StatusScreenDialog.ShowDialog()
    End Sub

    Private Sub AboutIdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutIdButton.Click
        Keen2AboutIdDialog.ShowDialog()
    End Sub

    Private Sub OrderingInfoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderingInfoButton.Click
        Keen2OrderingInfoDialog.ShowDialog()
    End Sub

    Private Sub HighScoresButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighScoresButton.Click
        Keen2HighScoresDialog.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("readme.txt")
    End Sub

    Private Sub FinaleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinaleButton.Click
        ' The finale dialogs are chained, and each one opens only if the previous one returned OK.
        Dim result As DialogResult = Keen2FinaleDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            result = Keen2FinaleDialog2.ShowDialog()
            If result = Windows.Forms.DialogResult.OK Then
                Keen2FinaleDialog3.ShowDialog()
            End If
        End If
    End Sub

    Private Sub HintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HintButton.Click
        Keen2HintsDialog.ShowDialog()
    End Sub

    Private Sub EndButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndButton.Click
        ' Appended at the end of the text, not at the cursor.
        MainTextBox.Text &= "%end" & vbNewLine
    End Sub

    Private Sub AbortButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbortButton.Click
        MainTextBox.Text &= "%abort" & vbNewLine
    End Sub

    Private Sub DumpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DumpButton.Click
        Keen2DumpDialog.ShowDialog()
    End Sub

    Private Sub FileNamesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileNamesButton.Click
        Keen2FileNamesDialog.ShowDialog()
    End Sub

    Private Sub CustomPatchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomPatchButton.Click
        Keen2CustomPatchDialog.ShowDialog()
    End Sub

    Private Sub PatchfileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatchfileButton.Click
        Keen2PatchfileDialog.ShowDialog()
    End Sub

    Private Sub LevelsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevelsButton.Click
        Keen2LevelsDialog.ShowDialog()
    End Sub

    Private Sub CheatsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheatsButton.Click
        Keen2CheatsDialog.ShowDialog()
    End Sub

    Private Sub CommonPatchesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommonPatchesButton.Click
        Keen2CommonPatchesDialog.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    Private Sub SpritePropertiesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpritePropertiesButton.Click
        Keen2SpritePropertiesDialog.ShowDialog()
    End Sub

    Private Sub SpriteStrengthsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteStrengthsButton.Click
        keen2SpriteStrengthsDialog.ShowDialog()
    End Sub

End Class
