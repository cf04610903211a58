''' <summary>
''' Adds one %patch line, built from the offset and patch text boxes, to the main form's text and
''' then closes with OK. Cancel leaves the text as it was.
''' </summary>
Public Class Keen2CustomPatchDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim myOffset As String = OffsetTextBox.Text
        Dim myPatch As String = PatchTextBox.Text
        ' Neither input is checked. For example, offset 1A2B and patch hi give %patch $1A2B "hi",
        ' followed by a blank line.
        Keen2MainForm.MainTextBox.Text &= "%patch $" & myOffset & " """ & myPatch & """" & vbCrLf & vbCrLf
        Me.DialogResult = Global.System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Global.System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
