''' <summary>
''' Takes eleven lines of text from the dialog's text boxes, pads each one to its own fixed width,
''' and appends them to the main form's text box as quoted %patch lines under an "#About ID" header.
''' OK writes the block and closes with an OK result; Cancel closes without writing anything.
''' </summary>
Public Class Keen2AboutIdDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim ln1, ln2, ln3, ln4, ln5, ln6, ln7, ln8, ln9, ln10, ln11 As String


        'initialise the return variables by grabbing their values from the form

        ln1 = TextBox1.Text
        ln2 = TextBox2.Text
        ln3 = TextBox3.Text
        ln4 = TextBox4.Text
        ln5 = TextBox5.Text
        ln6 = TextBox6.Text
        ln7 = TextBox7.Text
        ln8 = TextBox8.Text
        ln9 = TextBox9.Text
        ln10 = TextBox10.Text
        ln11 = TextBox11.Text

        'pad every string to the max length that 
        'will fit in the game
        ln1 = ln1.PadRight(34)
        ' PadRight only lengthens, so text longer than its width passes through unchanged; for
        ' example "Hi" padded to 34 becomes 2 letters plus 32 spaces.
        ln2 = ln2.PadRight(33)
        ln3 = ln3.PadRight(30)
        ln4 = ln4.PadRight(20)
        ln5 = ln5.PadRight(32)
        ln6 = ln6.PadRight(35)
        ln7 = ln7.PadRight(26)
        ln8 = ln8.PadRight(23)
        ln9 = ln9.PadRight(29)
        ln10 = ln10.PadRight(33)
        ln11 = ln11.PadRight(25)


        'send back all 11 values to the main form
        Keen2MainForm.MainTextBox.Text += "#About ID" & vbCrLf
        ' Chr(34) wraps each value in double quotes, and the offsets step by $28 (40), e.g. $1A77C
        ' - $1A754 = $28.
        Keen2MainForm.MainTextBox.Text += "%patch $1A754 " & Chr(34) & ln1 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A77C " & Chr(34) & ln2 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A7A4 " & Chr(34) & ln3 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A7CC " & Chr(34) & ln4 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A7F4 " & Chr(34) & ln5 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A81C " & Chr(34) & ln6 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A844 " & Chr(34) & ln7 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A86C " & Chr(34) & ln8 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A894 " & Chr(34) & ln9 & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text += "%patch $1A8BC " & Chr(34) & ln10 & Chr(34) & vbCrLf
        ' The extra vbCrLf leaves a blank line after the block, so it stays apart from any text
        ' appended later.
        Keen2MainForm.MainTextBox.Text += "%patch $1A8E4 " & Chr(34) & ln11 & Chr(34) & vbCrLf & vbCrLf

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Cancel_Button.Click

        ' The main text box is left as it was.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
