' Lets the user append a level entry to the main form's text box, either as a level directory or
' as a numbered level file. A single checked-changed handler shows only the labels and text boxes
' for the selected mode. OK writes the entry as a heading line plus a setting line and a blank
' line, then closes. Cancel closes without writing anything.
Option Explicit On
Option Strict On

Public Class Keen1LevelsDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim directory As String = DirectoryTextBox.Text
        Dim levels As String = LevelsTextBox.Text
        Dim number As String = NumberTextBox.Text
        If DirectoryRadioButton.Checked Then
            Keen1MainForm.MainTextBox.Text &= "#Level Directory" & vbCrLf
            Keen1MainForm.MainTextBox.Text &= "%level.dir " & directory & vbCrLf & vbCrLf
        End If
        If LevelsRadioButton.Checked Then
            ' LastIndexOf gives -1 with no dot and 0 for only a leading dot, so "e1" becomes
            ' "e1.ck1" and ".x" becomes ".x.ck1", while "lvl.dat" stays unchanged.
            If levels.LastIndexOf(".") <= 0 Then
                levels &= ".ck1"
            End If
            ' The number text is used as given, unchecked, in both the heading and the setting
            ' line.
            Keen1MainForm.MainTextBox.Text &= "#Level " & number & vbCrLf
            Keen1MainForm.MainTextBox.Text &= "%level.file " & number & " " & levels & vbCrLf & vbCrLf
        End If
        ' Setting DialogResult before Close makes ShowDialog report OK to the caller.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' Checking either radio button fires this event, so this one handler
    ''' sets visibility for both modes.
    ''' </summary>
    Private Sub DirectoryRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectoryRadioButton.CheckedChanged, LevelsRadioButton.CheckedChanged
        If DirectoryRadioButton.Checked Then
            Label1.Visible = True
            Label2.Visible = False
            Label3.Visible = False
            DirectoryTextBox.Visible = True
            LevelsTextBox.Visible = False
            NumberTextBox.Visible = False
        End If
        If LevelsRadioButton.Checked Then
            Label1.Visible = False
            Label2.Visible = True
            Label3.Visible = True
            DirectoryTextBox.Visible = False
            LevelsTextBox.Visible = True
            NumberTextBox.Visible = True
        End If
    End Sub
End Class
