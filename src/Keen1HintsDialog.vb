''' <summary>
''' The message of a Yorp or Garg statue. Each statue level has its own number of usable lines:
''' 4 for level 11, 6 for level 15 and 7 for the others.
''' </summary>
Public Class Keen1HintsDialog

    Private levelNumber As Integer

    Private lineCount As Integer

    Private Sub Keen1HintsDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ComboBox.SelectedIndex < 0 Then
            ComboBox.SelectedIndex = 0
        End If
    End Sub

    Private Function Boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7}
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Keen1MainForm.MainTextBox.Text &= "#Level " & levelNumber & " hint" & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%level.hint " & levelNumber & vbCrLf
        ' CKPatch reads \, # and % inside the message as an escape, a comment and a command.
        Dim lines() As TextBox = Boxes()
        For i As Integer = 0 To lineCount - 1
            Keen1MainForm.MainTextBox.Text &= lines(i).Text.Replace("\", "\\").Replace("#", "\#").Replace("%", "\%") & vbCrLf
        Next
        Keen1MainForm.MainTextBox.Text &= vbCrLf

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox.SelectedIndexChanged
        levelNumber = CInt(ComboBox.SelectedItem.ToString().Substring(6))
        Select Case levelNumber
            Case 11
                lineCount = 4
            Case 15
                lineCount = 6
            Case Else
                lineCount = 7
        End Select
        Dim lines() As TextBox = Boxes()
        For i As Integer = 0 To 6
            lines(i).Enabled = i < lineCount
        Next
    End Sub

End Class
