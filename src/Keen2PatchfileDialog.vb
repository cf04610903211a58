''' <summary>
''' Appends a patch-file directive built from the offset and file name boxes to the main form's
''' text, then closes with OK; Cancel closes without changing it.
''' </summary>
Public Class Keen2PatchfileDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim OffsetString As String = OffsetTextBox.Text
        Dim FileNameString As String = FileTextBox.Text

        ' Text is inserted unchecked: offset 1A2B and file map.bin give "%patchfile $1A2B map.bin"
        ' plus a blank line.
        Keen2MainForm.MainTextBox.Text &= "%patchfile $" & OffsetString & " " & FileNameString & vbCrLf & vbCrLf

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
