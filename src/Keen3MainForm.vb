Public Class Keen3MainForm
    Dim hasSaved As Boolean
    Dim file As String
    Dim quit As Boolean
    Dim selectEpisode As Boolean
    Dim hasChanged As Boolean

    Private Sub Keen3Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainTextBox.Text = "%ext ck3"
        MainTextBox.Text &= vbCrLf
        MainTextBox.Text &= "%version 1.31"
        MainTextBox.Text &= vbCrLf & vbCrLf
        selectEpisode = False
        hasChanged = False
        hasSaved = False
        quit = False
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If hasChanged Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbCrLf & "Do you want to save the changes?", "The Neural Stunner", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If result = Windows.Forms.DialogResult.Yes Then
                If Not hasSaved Then
                    If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    OpenFileDialog.ShowDialog()
                Else
                    Dim writer As New System.IO.StreamWriter(file)
                    writer.Write(MainTextBox.Text)
                    writer.Close()
                    hasSaved = True
                    hasChanged = False
                    OpenFileDialog.ShowDialog()
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                OpenFileDialog.ShowDialog()
            End If
        Else
            OpenFileDialog.ShowDialog()
        End If
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub ReturnToEpisodeSelectionScreenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnToEpisodeSelectionScreenToolStripMenuItem.Click
        If hasChanged Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbCrLf & "Do you want to save the changes?", "The Neural Stunner", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If result = Windows.Forms.DialogResult.Yes Then
                If Not hasSaved Then
                    quit = True
                    selectEpisode = True
                    Close()
                Else
                    Dim writer As New System.IO.StreamWriter(file)
                    writer.Write(MainTextBox.Text)
                    writer.Close()
                    hasChanged = False
                    hasSaved = True
                    quit = True
                    StartForm.Show()
                    Close()
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                quit = True
                StartForm.Show()
                Close()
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
        If Not hasSaved Then
            SaveFileDialog.ShowDialog()
        Else
            Dim writer As New System.IO.StreamWriter(file)
            writer.Write(MainTextBox.Text)
            writer.Close()
            hasChanged = False
            hasSaved = True
        End If
    End Sub

    Private Sub SaveFileDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog.FileOk
        file = SaveFileDialog.FileName
        Dim writer As New System.IO.StreamWriter(file)
        writer.Write(MainTextBox.Text)
        writer.Close()
        Dim index As Integer = file.LastIndexOfAny("\") + 1
        Dim directory As String = file.Remove(index)
        Dim name As String = file.Remove(0, index)
        directory &= "go3.bat"
        Dim batWriter As New System.IO.StreamWriter(directory)
        batWriter.WriteLine("ck3patch " & name)
        batWriter.Close()
        hasChanged = False
        hasSaved = True
    End Sub

    Private Sub MainTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTextBox.TextChanged
        hasChanged = True
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveFileDialog.ShowDialog()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        If hasChanged Then
            Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbCrLf & "Do you want to save the changes?", "The Neural Stunner", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If result = Windows.Forms.DialogResult.Yes Then
                If Not hasSaved Then
                    If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    MainTextBox.Text = "%ext ck3"
                    MainTextBox.Text &= vbCrLf
                    MainTextBox.Text &= "%version 1.31"
                    MainTextBox.Text &= vbCrLf & vbCrLf
                    hasChanged = False
                    hasSaved = False
                Else
                    Dim writer As New System.IO.StreamWriter(file)
                    writer.Write(MainTextBox.Text)
                    writer.Close()
                    MainTextBox.Text = "%ext ck3"
                    MainTextBox.Text &= vbCrLf
                    MainTextBox.Text &= "%version 1.31"
                    MainTextBox.Text &= vbCrLf & vbCrLf
                    hasChanged = False
                    hasSaved = False
                End If
            ElseIf result = Windows.Forms.DialogResult.No Then
                MainTextBox.Text = "%ext ck3"
                MainTextBox.Text &= vbCrLf
                MainTextBox.Text &= "%version 1.31"
                MainTextBox.Text &= vbCrLf & vbCrLf
                hasChanged = False
                hasSaved = False
            End If
        Else
            MainTextBox.Text = "%ext ck3"
            MainTextBox.Text &= vbCrLf
            MainTextBox.Text &= "%version 1.31"
            MainTextBox.Text &= vbCrLf & vbCrLf
            hasChanged = False
            hasSaved = False
        End If
    End Sub

    Private Sub OpenFileDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
        file = OpenFileDialog.FileName
        MainTextBox.Text = My.Computer.FileSystem.ReadAllText(file)
        hasChanged = False
        hasSaved = True
    End Sub


    Private Sub Keen3Main_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If quit = False Then
            If hasChanged Then
                Dim result As DialogResult = MessageBox.Show("The text in your patch file has changed." & vbCrLf & "Do you want to save the changes?", "The Neural Stunner", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
                If result = Windows.Forms.DialogResult.Yes Then
                    If Not hasSaved Then
                        Dim result2 As DialogResult = SaveFileDialog.ShowDialog()
                        If result2 = DialogResult.OK Then
                            StartForm.Close()
                        End If
                        If result2 = DialogResult.Cancel Then
                            e.Cancel = True
                        End If
                    Else
                        Dim writer As New System.IO.StreamWriter(file)
                        writer.Write(MainTextBox.Text)
                        writer.Close()
                        hasChanged = False
                        StartForm.Close()
                    End If
                ElseIf result = Windows.Forms.DialogResult.Cancel Then
                    e.Cancel = True
                End If
            End If
        End If
        If selectEpisode Then
            Dim result As DialogResult = SaveFileDialog.ShowDialog()
            If result = vbCancel Then
                selectEpisode = False
                quit = False
                e.Cancel = True
            ElseIf result = vbOK Then
                StartForm.Show()
            End If
        End If
    End Sub

    Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton.Click
        Keen3MenuDialog.ShowDialog()
    End Sub

    Private Sub StatusScreenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusScreenButton.Click
        Keen3StatusScreenDialog.ShowDialog()
    End Sub

    Private Sub AboutIdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutIdButton.Click
        Keen3AboutIdDialog.ShowDialog()
    End Sub

    Private Sub OrderingInfoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderingInfoButton.Click
        Dim result As DialogResult = Keen3OrderingInfoDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            Keen3OrderingInfoDialog2.ShowDialog()
        End If
    End Sub

    Private Sub HighScoresButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighScoresButton.Click
        Keen3HighScoresDialog.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("readme.txt")
    End Sub

    Private Sub FinaleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinaleButton.Click
        Dim result As DialogResult = Keen3FinaleDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            result = Keen3FinaleDialog2.ShowDialog()
        End If
    End Sub

    Private Sub MortimerMcMireButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MortimerMcMireButton.Click
        Dim result As DialogResult = Keen3MortimerMcMireDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            result = Keen3MortimerMcMireDialog2.ShowDialog()
            If result = Windows.Forms.DialogResult.OK Then
                Keen3MortimerMcMireDialog3.ShowDialog()
            End If
        End If
    End Sub

    Private Sub EndButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndButton.Click
        MainTextBox.Text &= "%end" & vbCrLf
    End Sub

    Private Sub AbortButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbortButton.Click
        MainTextBox.Text &= "%abort" & vbCrLf
    End Sub

    Private Sub DumpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DumpButton.Click
        Keen3DumpDialog.ShowDialog()
    End Sub

    Private Sub FileNamesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileNamesButton.Click
        Keen3FileNamesDialog.ShowDialog()
    End Sub

    Private Sub CustomPatchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomPatchButton.Click
        Keen3CustomPatchDialog.ShowDialog()
    End Sub

    Private Sub PatchfileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatchfileButton.Click
        Keen3PatchfileDialog.ShowDialog()
    End Sub

    Private Sub LevelsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevelsButton.Click
        Keen3LevelsDialog.ShowDialog()
    End Sub

    Private Sub ShipMessageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShipMessageButton.Click
        Dim result As DialogResult = Keen3ShipMessagesDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            result = Keen3ShipMessagesDialog2.ShowDialog()
        End If
    End Sub

    Private Sub CheatsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheatsButton.Click
        Keen3CheatsDialog.ShowDialog()
    End Sub

    Private Sub CommonPatchesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommonPatchesButton.Click
        Keen3CommonPatchesDialog.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    Private Sub SpritePropertiesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpritePropertiesButton.Click
        Keen3SpritePropertiesDialog.ShowDialog()
    End Sub

    Private Sub SpriteStrengthsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteStrengthsButton.Click
        Keen3SpriteStrengthsDialog.ShowDialog()
    End Sub

End Class
