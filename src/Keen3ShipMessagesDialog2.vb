''' <summary>
''' Collects fifteen lines of text and appends them to the main form's text box as a "#Ship
''' Messages" block of %patch lines. The first seven come from the text boxes of the
''' Keen3ShipMessagesDialog1 form and the last eight from this dialog's own boxes. Each line is
''' padded to a fixed width before it is appended. OK does the append and closes with an OK result,
''' while Cancel closes with a Cancel result.
''' </summary>
Public Class Keen3ShipMessagesDialog2

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim in1 As String
        Dim in2 As String
        Dim in3 As String
        Dim in4 As String
        Dim in5 As String
        Dim in6 As String
        Dim in7 As String
        Dim in8 As String
        Dim in9 As String
        Dim in10 As String
        Dim in11 As String
        Dim in12 As String
        Dim in13 As String
        Dim in14 As String
        Dim in15 As String

        ' These seven values are read through the other form's default instance, so they are
        ' whatever its boxes hold at the moment OK is pressed here.
        in1 = Keen3ShipMessagesDialog1.TextBox1.Text
        in2 = Keen3ShipMessagesDialog1.TextBox2.Text
        in3 = Keen3ShipMessagesDialog1.TextBox3.Text
        in4 = Keen3ShipMessagesDialog1.TextBox4.Text
        in5 = Keen3ShipMessagesDialog1.TextBox5.Text
        in6 = Keen3ShipMessagesDialog1.TextBox6.Text
        in7 = Keen3ShipMessagesDialog1.TextBox7.Text

        in8 = TextBox8.Text
        in9 = TextBox9.Text
        in10 = TextBox10.Text
        in11 = TextBox11.Text
        in12 = TextBox12.Text
        in13 = TextBox13.Text
        in14 = TextBox14.Text
        in15 = TextBox15.Text

        in1 = in1.PadRight(31)
        in2 = in2.PadRight(28)
        in3 = in3.PadRight(30)
        in4 = in4.PadRight(20)
        in5 = in5.PadRight(30)
        in6 = in6.PadRight(29)
        in7 = in7.PadRight(30)
        in8 = in8.PadRight(31)
        in9 = in9.PadRight(26)
        in10 = in10.PadRight(32)
        in11 = in11.PadRight(27)
        in12 = in12.PadRight(28)
        in13 = in13.PadRight(31)
        in14 = in14.PadRight(26)
        in15 = in15.PadRight(27)

        ' Each line is a %patch offset followed by the padded text in double quotes (Chr(34)).
        ' Blank lines split the block into groups of 4, 3, 4 and 4 entries, added after any text
        ' already present.
        Keen3MainForm.MainTextBox.Text &= "#Ship Messages" & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CE04 " & Chr(34) & in1 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CE25 " & Chr(34) & in2 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CE43 " & Chr(34) & in3 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CE63 " & Chr(34) & in4 & Chr(34) & vbNewLine & vbNewLine

        Keen3MainForm.MainTextBox.Text &= "%patch $1CE78 " & Chr(34) & in5 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CE98 " & Chr(34) & in6 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CEB7 " & Chr(34) & in7 & Chr(34) & vbNewLine & vbNewLine

        Keen3MainForm.MainTextBox.Text &= "%patch $1CED6 " & Chr(34) & in8 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CEF7 " & Chr(34) & in9 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CF13 " & Chr(34) & in10 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CF35 " & Chr(34) & in11 & Chr(34) & vbNewLine & vbNewLine

        Keen3MainForm.MainTextBox.Text &= "%patch $1CF51 " & Chr(34) & in12 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CF6F " & Chr(34) & in13 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CF90 " & Chr(34) & in14 & Chr(34) & vbNewLine
        Keen3MainForm.MainTextBox.Text &= "%patch $1CFAC " & Chr(34) & in15 & Chr(34) & vbNewLine & vbNewLine

        ' A caller using ShowDialog receives OK as the result.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel leaves the main text box unchanged.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


End Class
