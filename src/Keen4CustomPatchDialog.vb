''' <summary>
''' Appends a "%patch" line built from the offset and patch text boxes to the main form's text box
''' when the user clicks OK, and adds nothing on Cancel.
''' </summary>
Public Class Keen4CustomPatchDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim offset As String = OffsetTextBox.Text
        Dim patch As String = PatchTextBox.Text

        With Keen4MainForm.MainTextBox
            ' Both values go in unchecked, so offset "1234" and patch "abc" append %patch $1234
            ' "abc" followed by a blank line.
            .Text = .Text & "%patch $" & offset & " """ & patch & """" & vbCrLf & vbCrLf
        End With

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
