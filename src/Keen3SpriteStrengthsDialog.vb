Public Class Keen3SpriteStrengthsDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If SpriteComboBox.SelectedItem Is Nothing Then Exit Sub
        Dim selected As String = SpriteComboBox.SelectedItem
        ' The 1–65535 range of the up-down keeps Hex at no more than four digits, so the padding
        ' and two Remove calls always split exactly two bytes.
        Dim value As Integer = StrengthNumericUpDown.Value
        Dim s1 As String = ""
        Dim s2 As String = ""
        Dim address As String = ""

        ' Select address based on sprite in combo box
        If selected = "Meep" Then
            address = "$3D84"
        ElseIf selected = "Vorticon Grunt" Then
            address = "$3C58"
        ElseIf selected = "Vortimom" Then
            address = "$3D1C"
        ElseIf selected = "Vortininja" Then
            address = "$3DE6"
        End If

        ' Deal with Vortininja special case (it behaves 1 unit "stronger" for some reason)
        If selected = "Vortininja" Then
            ' The patch gets one less than entered, while the label line below shows the entered
            ' value.
            value -= 1
            s1 = Hex(value)
            value += 1
        Else
            s1 = Hex(value)
        End If

        ' Pad result on left with zeroes if less than 4 digits long
        s1 = s1.PadLeft(4, "0"c)
        s2 = s1

        ' Swap bytes in s1:
        s1 = s1.Remove(2, 2)
        ' s1 keeps the high byte and s2 the low byte; the patch writes the low byte first. E.g.
        ' 300 gives "012C", written as "$2C $01".
        s2 = s2.Remove(0, 2)

        ' Add result to main textbox
        My.Forms.Keen3MainForm.MainTextBox.Text = My.Forms.Keen3MainForm.MainTextBox.Text & "#" & _
                                    selected & " strength - " & value & vbCrLf
        My.Forms.Keen3MainForm.MainTextBox.Text = My.Forms.Keen3MainForm.MainTextBox.Text & "%patch " & address & " $" & s2 & " $" & s1 & vbCrLf & vbCrLf

        ' Set before Close so the caller of ShowDialog receives OK.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub SpriteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteComboBox.SelectedIndexChanged
        ' Set a default strength value (from KeenWiki) based on sprite selected
        If SpriteComboBox.SelectedItem = "Meep" Then
            StrengthNumericUpDown.Value = 1
        ElseIf SpriteComboBox.SelectedItem = "Vorticon Grunt" Then
            StrengthNumericUpDown.Value = 1
        ElseIf SpriteComboBox.SelectedItem = "Vortimom" Then
            StrengthNumericUpDown.Value = 5
        ElseIf SpriteComboBox.SelectedItem = "Vortininja" Then
            StrengthNumericUpDown.Value = 4
        End If
    End Sub
End Class
