''' <summary>
''' Collects twenty-one lines of ordering text and writes them into the main form's text box as a
''' "#Ordering Info" block of %patch lines. The first twelve values are read from the text boxes of
''' Keen1OrderingInfoDialog1 through its default instance, and the last nine from this dialog's own
''' boxes. That earlier dialog therefore has to hold its entries before OK is pressed here. Each
''' value is padded to its own fixed width and paired with a fixed hex address. Cancel closes
''' without writing anything.
''' </summary>
Public Class Keen1OrderingInfoDialog2

#Region " Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click "

    ''' <summary>
    ''' Builds the whole block in three passes: read every field, pad each to its width, then append
    ''' one quoted %patch line per field in address order.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim OrderText1 As String
        Dim OrderText2 As String
        Dim OrderText3 As String
        Dim OrderText4 As String
        Dim OrderText5 As String
        Dim OrderText6 As String
        Dim OrderText7 As String

        ' These reads go through the default instance of Keen1OrderingInfoDialog1, so they return
        ' whatever text that form currently holds. If it was never filled in, they return its
        ' design-time contents.
        OrderText1 = Keen1OrderingInfoDialog1.TextBox1.Text
        OrderText2 = Keen1OrderingInfoDialog1.TextBox2.Text
        OrderText3 = Keen1OrderingInfoDialog1.TextBox3.Text
        OrderText4 = Keen1OrderingInfoDialog1.TextBox4.Text
        OrderText5 = Keen1OrderingInfoDialog1.TextBox5.Text
        OrderText6 = Keen1OrderingInfoDialog1.TextBox6.Text
        OrderText7 = Keen1OrderingInfoDialog1.TextBox7.Text
        Dim OrderText8 As String = Keen1OrderingInfoDialog1.TextBox8.Text
        Dim OrderText9 As String = Keen1OrderingInfoDialog1.TextBox9.Text
        Dim OrderText10 As String = Keen1OrderingInfoDialog1.TextBox10.Text
        Dim OrderText11 As String = Keen1OrderingInfoDialog1.TextBox11.Text
        Dim OrderText12 As String = Keen1OrderingInfoDialog1.TextBox12.Text
        Dim OrderText13 As String = TextBox13.Text
        Dim OrderText14 As String = TextBox14.Text
        Dim OrderText15 As String = TextBox15.Text
        Dim OrderText16 As String = TextBox16.Text
        Dim OrderText17 As String = TextBox17.Text
        Dim OrderText18 As String = TextBox18.Text
        Dim OrderText19 As String = TextBox19.Text
        Dim OrderText20 As String = TextBox20.Text
        Dim OrderText21 As String = TextBox21.Text

        ' PadRight only adds trailing spaces up to the given width. For example, "Hi".PadRight(24)
        ' gives "Hi" followed by 22 spaces, 24 characters in all. Text already at or past the
        ' width comes back unchanged rather than cut, so these widths are minimum lengths, not
        ' limits.
        OrderText1 = OrderText1.PadRight(24)
        OrderText2 = OrderText2.PadRight(25)
        OrderText3 = OrderText3.PadRight(19)
        OrderText4 = OrderText4.PadRight(21)
        OrderText5 = OrderText5.PadRight(25)
        OrderText6 = OrderText6.PadRight(25)
        OrderText7 = OrderText7.PadRight(25)
        OrderText8 = OrderText8.PadRight(37)
        OrderText9 = OrderText9.PadRight(35)
        OrderText10 = OrderText10.PadRight(35)
        OrderText11 = OrderText11.PadRight(33)
        OrderText12 = OrderText12.PadRight(27)
        OrderText13 = OrderText13.PadRight(15)
        OrderText14 = OrderText14.PadRight(16)
        OrderText15 = OrderText15.PadRight(15)
        OrderText16 = OrderText16.PadRight(15)
        OrderText17 = OrderText17.PadRight(15)
        OrderText18 = OrderText18.PadRight(15)
        OrderText19 = OrderText19.PadRight(17)
        OrderText20 = OrderText20.PadRight(40)
        OrderText21 = OrderText21.PadRight(34)

        ' Every line is appended with &= to whatever the main text box already contains. Pressing
        ' OK on a second visit adds another full block instead of replacing the first one.
        Keen1MainForm.MainTextBox.Text &= "#Ordering Info" & vbCrLf
        ' Each line is "%patch", a hex address, then the padded text wrapped in Chr(34) double
        ' quotes. Inside the quotes, the text is written exactly as typed, with its padding spaces
        ' included.
        Keen1MainForm.MainTextBox.Text &= "%patch $1632C " & Chr(34) & OrderText1 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16346 " & Chr(34) & OrderText2 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16364 " & Chr(34) & OrderText3 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1637B " & Chr(34) & OrderText4 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16392 " & Chr(34) & OrderText5 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $163AD " & Chr(34) & OrderText6 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $163C8 " & Chr(34) & OrderText7 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $163E4 " & Chr(34) & OrderText8 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1640D " & Chr(34) & OrderText9 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16434 " & Chr(34) & OrderText10 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1645B " & Chr(34) & OrderText11 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16480 " & Chr(34) & OrderText12 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164B5 " & Chr(34) & OrderText13 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164C6 " & Chr(34) & OrderText14 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164DD " & Chr(34) & OrderText15 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164EE " & Chr(34) & OrderText16 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16505 " & Chr(34) & OrderText17 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16516 " & Chr(34) & OrderText18 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1652D " & Chr(34) & OrderText19 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16542 " & Chr(34) & OrderText20 & Chr(34) & vbCrLf
        ' The extra vbCrLf after the last entry leaves a blank line between this block and any
        ' text appended after it.
        Keen1MainForm.MainTextBox.Text &= "%patch $16573 " & Chr(34) & OrderText21 & Chr(34) & vbCrLf & vbCrLf

        ' Setting DialogResult lets a caller using ShowDialog see that OK was chosen before the
        ' form closes.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

#End Region

#Region " Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click "

    ''' <summary>
    ''' This handler leaves the main text box untouched and only reports Cancel to the caller.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

End Class
