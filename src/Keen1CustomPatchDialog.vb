''' <summary>
''' On OK, builds one '%patch' line from the typed offset and patch text, appends it to the main
''' form's text box and closes; Cancel closes without changes.
''' </summary>
Public Class Keen1CustomPatchDialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim Offset As String
        Dim Patch As String

        Offset = Me.OffsetTextBox.Text
        Patch = Me.PatchTextBox.Text

        ' Both inputs go in as typed: a '$' goes before the offset and the patch is put in quotes,
        ' e.g. offset 1A0 and text ABC give %patch $1A0 "ABC" plus a blank line.
        Keen1MainForm.MainTextBox.Text = Keen1MainForm.MainTextBox.Text & "%patch $" + Offset + " " + Chr(34) + Patch + Chr(34) & vbCrLf & vbCrLf

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
