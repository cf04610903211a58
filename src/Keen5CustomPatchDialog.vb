' Appends one patch line built from the offset and patch text boxes to the main form's text box,
' then closes with OK; Cancel closes unchanged.
Imports System.Windows.Forms

Public Class Keen5CustomPatchDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'CustomPatch
        Dim offset As String = Me.OffsetTextBox.Text
        Dim patch As String = Me.PatchTextBox.Text
        With Keen5MainForm.MainTextBox
            ' Both values are inserted as typed; for example, offset 1A2B and patch abc give
            ' %patch $1A2B "abc", followed by a blank line.
            .Text = .Text + "%patch $" + offset + " """ + patch + """" + vbNewLine + vbNewLine
        End With
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
