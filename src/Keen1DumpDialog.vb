''' <summary>
''' Lets the user name a dump file; on OK it appends a quoted %dump command to the main form's text
''' box, while Cancel changes nothing.
''' </summary>
Public Class Keen1DumpDialog

    ' OK button pressed
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Dump to text file
        Dim OutputFile As String = Me.DumpTextBox.Text
        ' A dot after the first character counts as an extension, so "map" becomes "map.txt" but
        ' ".map" becomes ".map.txt".
        If OutputFile.LastIndexOfAny(".") <= 0 Then
            OutputFile = OutputFile + ".txt"
        End If
        ' Chr(34) puts double quotes around the file name.
        Keen1MainForm.MainTextBox.Text += "%dump " + Chr(34) + OutputFile + Chr(34) + vbCrLf + vbCrLf

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ' Cancel button pressed
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
