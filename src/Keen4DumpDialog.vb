''' <summary>
''' Appends a "%dump" line naming an output file to the main form's text box, and adds nothing on
''' Cancel.
''' </summary>
Public Class Keen4DumpDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim dumpFile As String = DumpTextBox.Text

        ' The result is -1 with no dot and 0 with only a leading dot, so "keen" becomes
        ' "keen.txt", ".cfg" becomes ".cfg.txt", and "out.dat" stays unchanged.
        If dumpFile.LastIndexOfAny(".") <= 0 Then
            dumpFile += ".txt"
        End If

        With Keen4MainForm.MainTextBox
            .Text = .Text & "%dump """ & dumpFile & """" & vbCrLf & vbCrLf
        End With

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
