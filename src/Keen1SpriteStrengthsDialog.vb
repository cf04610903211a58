Public Class Keen1SpriteStrengthsDialog

    ' ========================
    ' SKELETON OF THIS FORM
    ' ========================
    ' This code belongs to The Neural Stunner.
    ' Based on this great article:
    ' http://www.keenwiki.net/index.php/Sprite_Signatures
    '
    ' Though, the article explains how to change stuff in the
    ' Special Visibility Flags it changes the Custom Difficulty 
    ' Flags instead. This might work in Commander Keen 1 (v1.00b). 

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If SpriteComboBox.SelectedItem Is Nothing Then Exit Sub
        ' For Keen I, the strength could be editted by:
        ' making it more dangerous, accurate, or faster.

        Dim Sprite As String = SpriteComboBox.SelectedItem
        ' The spin box allows 1 to 65535, so after subtracting one the value always fits four hex
        ' digits and the Remove calls below always act on four characters.
        Dim Strength As Integer = StrengthNumericUpDown.Value
        Dim tmp As String = "" 'LITTLE ENDIAN CHANGE
        Dim LittleEndian As String = "" 'LITTLE ENDIAN CHANGE
        Dim RamPosition As String = ""
        Dim BigEndian As String 'LITTLE ENDIAN CHANGE

        ' These names must match the combo box items exactly.
        If Sprite = "Vorticon Commander" Then
            RamPosition = "$1819" 'should be "$1805 + $13 + $01" but this it too risky.
        ElseIf Sprite = "Vorticon Guard" Then
            RamPosition = "$180D"
        End If

        'The hitpoint system work as follow: if you have 0 hitpoint you have 1 life left, if you have 1 hitpoint you already lost a life but have another chance.
        Strength = Strength - 1  '20090206 MAJOR CODE (because we decrement strength from the start we can add strength = Strength -1 here instead of having to do it in each of the below cases)

        'Just like Ranger X, the value translated in game is in little endian! (20080722 bug corrected) LITTLE ENDIAN CHANGE
        tmp = Hex(Strength) 'LITTLE ENDIAN CHANGE
        ' The hex was taken from the decremented value, so adding one back makes the comment line
        ' show the number the user entered.
        Strength = Strength + 1 'SECOND LITTLE ENDIAN CHANGE

        'Pad with zero
        tmp = tmp.PadLeft(4, "0"c)

        ' Example: strength 300 is stored as 299, giving "012B". LittleEndian keeps "2B" (low
        ' byte) and tmp keeps "01" (high byte), so the patch writes "$2B $01" with the low byte
        ' first.
        LittleEndian = tmp
        tmp = tmp.Remove(2, 2)
        LittleEndian = LittleEndian.Remove(0, 2)
        BigEndian = tmp

        Keen1MainForm.MainTextBox.Text &= "#" & Sprite & " strength - " & Strength & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch " & RamPosition & " $" & LittleEndian & " $" & BigEndian & vbCrLf & vbCrLf 'LITTLE ENDIAN CHANGE
        'These Patches work just fine even if a save game is loaded because the program check for strength match

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Picking a sprite loads its default strength and overwrites any value typed before.
    ''' </summary>
    Private Sub SpriteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteComboBox.SelectedIndexChanged

        If SpriteComboBox.SelectedItem = "Vorticon Commander" Then
            StrengthNumericUpDown.Value = 105
        ElseIf SpriteComboBox.SelectedItem = "Vorticon Guard" Then
            StrengthNumericUpDown.Value = 4
        End If

    End Sub

End Class
