''' <summary>
''' Acts as a chooser: each of the six buttons opens its matching main form through the form's
''' default instance, clears any text selection in that form's MainTextBox, and then closes this
''' start form.
''' </summary>
Public Class StartForm

    Private Sub Keen1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Keen1Button.Click
        Keen1MainForm.Show()
        ' DeselectAll follows Show so it acts on the text box of the form as displayed, not before
        ' the form appears.
        Keen1MainForm.MainTextBox.DeselectAll()
        ' Closing comes last, after the chosen form is already on screen.
        Me.Close()
    End Sub

    Private Sub Keen2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Keen2Button.Click
        Keen2MainForm.Show()
        Keen2MainForm.MainTextBox.DeselectAll()
        Me.Close()
    End Sub

    Private Sub Keen3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Keen3Button.Click
        Keen3MainForm.Show()
        Keen3MainForm.MainTextBox.DeselectAll()
        Me.Close()
    End Sub

    Private Sub Keen4Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Keen4Button.Click
        Keen4MainForm.Show()
        Keen4MainForm.MainTextBox.DeselectAll()
        Me.Close()
    End Sub

    Private Sub Keen5Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Keen5Button.Click
        Keen5MainForm.Show()
        Keen5MainForm.MainTextBox.DeselectAll()
        Me.Close()
    End Sub

    Private Sub Keen6Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Keen6Button.Click
        Keen6MainForm.Show()
        Keen6MainForm.MainTextBox.DeselectAll()
        ' Same show, deselect and close order as the other five handlers.
        Me.Close()
    End Sub
End Class
