''' <summary>
''' Collects a file name in a dialog, appends a quoted %dump line with two trailing line breaks to
''' the main form's text box, and closes with OK; Cancel closes without changing anything.
''' </summary>
Public Class Keen2DumpDialog

    ' This code appends a dump command to the main form's text at runtime.
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim dumpfilename As String = DumpTextBox.Text
        ' A name with no dot, or a dot only at index 0, gets ".txt": "log" becomes "log.txt",
        ' ".cfg" becomes ".cfg.txt", while "a.b" stays unchanged.
        If dumpfilename.LastIndexOfAny(".") <= 0 Then
            dumpfilename = dumpfilename + ".txt"
        End If
        Keen2MainForm.MainTextBox.Text += "%dump """ + dumpfilename + """" + vbCrLf + vbCrLf
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
