''' <summary>
''' Dialog that, on OK, appends a %patchfile line built from the offset and file boxes to the end of
''' the main form's text box; Cancel closes it without changing anything.
''' </summary>
Public Class Keen3PatchfileDialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim offset As String = OffsetTextBox.Text
        Dim file As String = FileTextBox.Text
        With My.Forms.Keen3MainForm.MainTextBox
            ' Offset 1A and file x.bin append "%patchfile $1A x.bin" and then a blank line.
            .Text &= "%patchfile $" & offset & " " & file & vbNewLine & vbNewLine
        End With
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
