' Edits a ck4 patch held in MainTextBox, which starts with the '%ext ck4' and '%version 1.4'
' header, while buttons open helper dialogs or append '%end' and '%abort'. hasChanged rises on
' every text change and is lowered after each load, save or reset. hasSaved says whether the file
' field holds a path that direct saves can overwrite. Every save made through the save dialog ends
' in SaveFileDialog_FileOk, which also writes go4.bat. quit and selectEpisode tell the closing
' handler which save prompt has already run.
Imports System.IO

Public Class Keen4MainForm

#Region "Declarations"

    ''' <summary>
    ''' True once the patch has a path on disk, from a dialog save or from opening a file; New
    ''' clears it so a fresh patch asks for its own path.
    ''' </summary>
    Dim hasSaved As Boolean

    ''' <summary>
    ''' Full path of the current patch, set by both FileOk handlers; direct saves overwrite it, so
    ''' it is only used while hasSaved is True.
    ''' </summary>
    Dim file As String

    ''' <summary>
    ''' When True, the closing handler skips its own save prompt because Return to episode selection
    ''' has already dealt with unsaved changes.
    ''' </summary>
    Dim quit As Boolean

    ''' <summary>
    ''' Set only by Return to episode selection when the patch has no path yet, so the closing
    ''' handler asks for one before showing StartForm again.
    ''' </summary>
    Dim selectEpisode As Boolean

    ''' <summary>
    ''' Decides whether Open, New, Return and closing ask to save first.
    ''' </summary>
    Dim hasChanged As Boolean

#End Region

#Region "Form Load"

    ''' <summary>
    ''' The header assignments raise TextChanged, so the flags have to be reset after them, or a
    ''' fresh form would already ask to save.
    ''' </summary>
    Private Sub Keen4Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainTextBox.Text = "%ext ck4"
        MainTextBox.Text &= vbNewLine
        MainTextBox.Text &= "%version 1.4"
        MainTextBox.Text &= vbNewLine & vbNewLine

        ' With quit and selectEpisode False, closing the form by Exit or the close box runs the
        ' normal save prompt.
        selectEpisode = False
        hasChanged = False
        hasSaved = False
        quit = False

    End Sub

#End Region

#Region "Menu"

    ''' <summary>
    ''' On the prompt, Yes saves first, through the dialog or straight to the known path; No opens
    ''' without saving; Cancel does nothing.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If hasChanged = True Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbNewLine & "Do you want to save the changes?", _
                                                         "The Neural Stunner", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.Yes Then
                If hasSaved = False Then
                    ' A confirmed save dialog has already written the patch in FileOk before
                    ' ShowDialog returns; cancelling it abandons the open as well.
                    If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    OpenFileDialog.ShowDialog()
                Else
                    Dim writer As StreamWriter
                    writer = New StreamWriter(Me.file)
                    writer.Write(MainTextBox.Text)
                    writer.Close()
                    hasSaved = True
                    hasChanged = False
                    OpenFileDialog.ShowDialog()
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                OpenFileDialog.ShowDialog()
            End If
        Else : OpenFileDialog.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' The close goes through Keen4Main_Closing, which can ask about unsaved changes and cancel it.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each path that leaves the form sets quit first so the closing handler does not ask again;
    ''' Cancel on the prompt keeps the form open.
    ''' </summary>
    Private Sub ReturnToEpisodeSelectionScreenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReturnToEpisodeSelectionScreenToolStripMenuItem.Click
        'Close this current form.
        If hasChanged = True Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbNewLine & "Do you want to save the changes?", _
                                                         "The Neural Stunner", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.Yes Then
                If hasSaved = False Then
                    ' The save dialog is left to the closing handler, which shows StartForm only
                    ' after the save is confirmed.
                    quit = True
                    selectEpisode = True
                    Me.Close()
                Else
                    Dim writer As StreamWriter
                    writer = New StreamWriter(Me.file)
                    writer.Write(MainTextBox.Text)
                    writer.Close()
                    hasChanged = False
                    hasSaved = True
                    quit = True
                    ' StartForm is shown here because the closing handler shows it only on the
                    ' selectEpisode path.
                    StartForm.Show()
                    Me.Close()
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                quit = True
                StartForm.Show()
                Me.Close()
            End If
        Else : quit = True : StartForm.Show()
            Me.Close()
        End If
    End Sub


    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem.Click
        MainTextBox.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
        MainTextBox.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem.Click
        MainTextBox.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        MainTextBox.SelectAll()
    End Sub

    ''' <summary>
    ''' A known path is overwritten directly and go4.bat is not rewritten; otherwise the save dialog
    ''' runs and its FileOk does the writing.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If hasSaved = False Then
            SaveFileDialog.ShowDialog()
        Else
            Dim writer As StreamWriter
            writer = New StreamWriter(Me.file)
            writer.Write(MainTextBox.Text)
            writer.Close()
            hasChanged = False
            hasSaved = True
        End If
    End Sub

    ''' <summary>
    ''' Every save that goes through the dialog ends here. It stores the chosen path in Me.file so
    ''' later saves reuse it, writes the patch, and then writes go4.bat next to it.
    ''' </summary>
    Private Sub SaveFileDialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog.FileOk
        Me.file = SaveFileDialog.FileName
        Dim writer As StreamWriter
        ' StreamWriter replaces any existing file, which then holds exactly the text box's text.
        writer = New StreamWriter(Me.file)
        writer.Write(MainTextBox.Text)
        writer.Close()
        Dim path As String
        Dim fileName As String
        Dim batWriter As StreamWriter
        Dim location As Integer
        ' LastIndexOfAny takes the string as a character array, so this finds the last backslash.
        ' Adding 1 makes location the index just after it, or 0 when there is none. For
        ' "C:\keen\patch4.pat", location is 8, path is "C:\keen\" and fileName is "patch4.pat".
        location = Me.file.LastIndexOfAny("\") + 1
        path = Me.file.Remove(location)
        fileName = Me.file.Remove(0, location)
        ' The batch file always goes in the patch's folder and is replaced on every dialog save;
        ' with no backslash in the path it is the relative name go4.bat.
        path += "go4.bat"
        batWriter = New StreamWriter(path)
        ' For the example above, go4.bat holds the single line "ck4patch patch4.pat".
        batWriter.WriteLine("ck4patch " + fileName)
        batWriter.Close()
        hasChanged = False
        hasSaved = True
    End Sub

    ''' <summary>
    ''' Assigning Text in code raises this event as well, so each handler that sets the text lowers
    ''' hasChanged afterwards.
    ''' </summary>
    Private Sub MainTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MainTextBox.TextChanged
        hasChanged = True
    End Sub

    ''' <summary>
    ''' Always asks for a path, even when one is known; a confirmed choice replaces Me.file and
    ''' writes go4.bat beside the new file.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveFileDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Resets the text to the header the form starts with; Cancel on the prompt or on the save
    ''' dialog keeps the current text.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        If hasChanged = True Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbNewLine & "Do you want to save the changes?", _
                                                         "The Neural Stunner", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.Yes Then
                If hasSaved = False Then
                    If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    ' The header is written once the save dialog is confirmed, so the old text is saved
                    ' first. hasSaved goes back to False so the new patch asks for its own path.
                    MainTextBox.Text = "%ext ck4"
                    MainTextBox.Text &= vbNewLine
                    MainTextBox.Text &= "%version 1.4"
                    MainTextBox.Text &= vbNewLine & vbNewLine
                    hasChanged = False
                    hasSaved = False
                Else
                    Dim writer As StreamWriter
                    writer = New StreamWriter(Me.file)
                    writer.Write(MainTextBox.Text)
                    writer.Close()
                    MainTextBox.Text = "%ext ck4"
                    MainTextBox.Text &= vbNewLine
                    MainTextBox.Text &= "%version 1.4"
                    MainTextBox.Text &= vbNewLine & vbNewLine
                    hasChanged = False
                    hasSaved = False
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                MainTextBox.Text = "%ext ck4"
                MainTextBox.Text &= vbNewLine
                MainTextBox.Text &= "%version 1.4"
                MainTextBox.Text &= vbNewLine & vbNewLine
                hasChanged = False
                hasSaved = False
            End If

        Else
            MainTextBox.Text = "%ext ck4"
            MainTextBox.Text &= vbNewLine
            MainTextBox.Text &= "%version 1.4"
            MainTextBox.Text &= vbNewLine & vbNewLine
            hasChanged = False
            hasSaved = False
        End If
    End Sub

    ''' <summary>
    ''' Replaces the whole text with the file's contents and records its path, so Save later writes
    ''' back to this file without asking.
    ''' </summary>
    Private Sub OpenFileDialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
        file = OpenFileDialog.FileName
        MainTextBox.Text = My.Computer.FileSystem.ReadAllText(file)
        hasChanged = False
        hasSaved = True
    End Sub

    ''' <summary>
    ''' quit skips the prompt when Return to episode selection has already handled the changes, and
    ''' with no changes the form closes without asking.
    ''' </summary>
    Private Sub Keen4Main_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If quit = False Then
            If hasChanged = True Then
                Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbNewLine & _
                                                             "Do you want to save the changes?", "The Neural Stunner", _
                                                             MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
                If result = Windows.Forms.DialogResult.Yes Then
                    If hasSaved = False Then
                        Dim result2 As DialogResult = SaveFileDialog.ShowDialog()
                        If result2 = Windows.Forms.DialogResult.OK Then
                            ' FileOk has written the patch by now, so the close goes ahead and
                            ' StartForm is closed with it.
                            StartForm.Close()
                        End If
                        If result2 = Windows.Forms.DialogResult.Cancel Then
                            e.Cancel = True ' Prevents application from closing.
                        End If
                    Else
                        Dim writer As StreamWriter
                        writer = New StreamWriter(Me.file)
                        writer.Write(MainTextBox.Text)
                        writer.Close()
                        hasChanged = False
                        StartForm.Close()
                    End If
                ElseIf result = Windows.Forms.DialogResult.Cancel Then
                    e.Cancel = True ' Prevents application from closing.
                End If
            End If
        End If
        ' selectEpisode is only set together with quit, so the two prompts never both appear for
        ' one close; cancelling here keeps the form open and clears both flags so a later close
        ' prompts normally.
        If selectEpisode = True Then
            Dim result As System.Windows.Forms.DialogResult = SaveFileDialog.ShowDialog()
            If result = Windows.Forms.DialogResult.Cancel Then
                selectEpisode = False
                quit = False
                e.Cancel = True
            ElseIf result = Windows.Forms.DialogResult.OK Then
                StartForm.Show()
            End If
        End If
    End Sub

#End Region

#Region "Dialogs"

    ''' <summary>
    ''' ShowDialog blocks until the dialog closes, and its result is not checked here.
    ''' </summary>
    Private Sub CheatsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CheatsButton.Click
        Keen4CheatsDialog.ShowDialog()
    End Sub

    Private Sub CommonPatchesButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommonPatchesButton.Click
        Keen4CommonPatchesDialog.ShowDialog()
    End Sub

    Private Sub CustomPatchButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CustomPatchButton.Click
        Keen4CustomPatchDialog.ShowDialog()
    End Sub

    Private Sub DumpButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DumpButton.Click
        Keen4DumpDialog.ShowDialog()
    End Sub

    Private Sub FileNamesButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FileNamesButton.Click
        Keen4FileNamesDialog.ShowDialog()
    End Sub

    Private Sub HighScoresButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HighScoresButton.Click
        Keen4HighScoresDialog.ShowDialog()
    End Sub

    Private Sub LevelNamesButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LevelNamesButton.Click
        Keen4LevelNamesDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Appends an '%end' line at the end of the text, wherever the caret is.
    ''' </summary>
    Private Sub EndButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndButton.Click
        MainTextBox.Text &= "%end" & vbNewLine
    End Sub

    Private Sub AbortButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbortButton.Click
        MainTextBox.Text &= "%abort" & vbNewLine
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

#End Region

End Class
