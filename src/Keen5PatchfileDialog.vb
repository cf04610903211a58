''' <summary>
''' Takes an offset and a file name; OK appends a matching patch line to the main form's text box,
''' and Cancel closes without changing it.
''' </summary>
Public Class Keen5PatchfileDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim theOffset As String = OffsetTextBox.Text
        Dim theFile As String = FileTextBox.Text
        ' Offset "1A2B" and file "x.bin" append "%patchfile $1A2B x.bin" and then a blank line;
        ' both boxes are used exactly as typed.
        Keen5MainForm.MainTextBox.Text += "%patchfile $" + theOffset + " " + theFile + vbCrLf + vbCrLf
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

End Class
