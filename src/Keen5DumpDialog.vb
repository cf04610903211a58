''' <summary>
''' Dialog that turns a typed file name into a quoted %dump line appended to the main form's text
''' box, or closes with Cancel leaving it unchanged.
''' </summary>
Public Class Keen5DumpDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim file As String
        file = DumpTextBox.Text
        ' A last dot at -1 (none) or 0 (leading only) gets ".txt" appended, so "map" becomes
        ' "map.txt" and ".x" becomes ".x.txt", while "a.b" stays as it is.
        If file.LastIndexOfAny(".") <= 0 Then
            file = file & ".txt"
        End If
        With Keen5MainForm.MainTextBox
            .Text = .Text & "%dump """ & file & """" & vbCrLf & vbCrLf
        End With
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

End Class
