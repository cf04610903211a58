''' <summary>
''' Builds a "%patchfile" line from the offset and file name typed into two text boxes and appends
''' it to the main form's text box on OK, while Cancel closes the dialog without changing anything.
''' </summary>
Public Class Keen1PatchfileDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim offset As String
        Dim filename As String

        offset = Me.OffsetTextBox.Text

        filename = Me.FileTextBox.Text

        ' The offset goes in as typed after a literal "$", so offset "1A2B" with file "x.bin"
        ' gives "%patchfile $1A2B x.bin" followed by a blank line before the next appended entry.
        Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text + _
                                         "%patchfile $" + _
                                         offset + " " + _
                                         filename + _
                                         vbCrLf + vbCrLf

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A caller using ShowDialog gets Cancel back here.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
