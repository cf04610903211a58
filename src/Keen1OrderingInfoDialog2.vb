''' <summary>
''' Second page of the ordering-info editor. OK writes all 21 lines, pages one and two, as one patch
''' block into the main editor's script.
''' </summary>
Public Class Keen1OrderingInfoDialog2

#Region " Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click "

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim ORDERTEXT11 As String
        Dim ORDERTEXT12 As String
        Dim ORDERTEXT13 As String
        Dim ORDERTEXT14 As String
        Dim ORDERTEXT15 As String
        Dim ORDERTEXT16 As String
        Dim ORDERTEXT17 As String

        ' Reads the first page through its default form instance, so that page's boxes must still
        ' hold the user's text when OK is pressed here.
        ORDERTEXT11 = Keen1OrderingInfoDialog1.TextBox1.Text
        ORDERTEXT12 = Keen1OrderingInfoDialog1.TextBox2.Text
        ORDERTEXT13 = Keen1OrderingInfoDialog1.TextBox3.Text
        ORDERTEXT14 = Keen1OrderingInfoDialog1.TextBox4.Text
        ORDERTEXT15 = Keen1OrderingInfoDialog1.TextBox5.Text
        ORDERTEXT16 = Keen1OrderingInfoDialog1.TextBox6.Text
        ORDERTEXT17 = Keen1OrderingInfoDialog1.TextBox7.Text
        Dim ORDERTEXT18 As String = Keen1OrderingInfoDialog1.TextBox8.Text
        Dim ORDERTEXT19 As String = Keen1OrderingInfoDialog1.TextBox9.Text
        Dim ORDERTEXT10 As String = Keen1OrderingInfoDialog1.TextBox10.Text
        Dim ORDERTEXT9 As String = Keen1OrderingInfoDialog1.TextBox11.Text
        Dim ORDERTEXT8 As String = Keen1OrderingInfoDialog1.TextBox12.Text
        Dim ORDERTEXT7 As String = TextBox13.Text
        Dim ORDERTEXT6 As String = TextBox14.Text
        Dim ORDERTEXT5 As String = TextBox15.Text
        Dim ORDERTEXT4 As String = TextBox16.Text
        Dim ORDERTEXT3 As String = TextBox17.Text
        Dim ORDERTEXT2 As String = TextBox18.Text
        Dim ORDERTEXT1 As String = TextBox19.Text
        Dim ORDERTEXT01 As String = TextBox20.Text
        Dim ORDERTEXT00 As String = TextBox21.Text

        ' PadRight only lengthens. Each width is the fixed slot length, and longer text passes
        ' through unchanged. On this page the widths equal the boxes' MaxLength values (15, 16,
        ' 15, 15, 15, 15, 17, 40, 34). An empty box becomes a full slot of spaces.
        ORDERTEXT11 = ORDERTEXT11.PadRight(24)
        ORDERTEXT12 = ORDERTEXT12.PadRight(25)
        ORDERTEXT13 = ORDERTEXT13.PadRight(19)
        ORDERTEXT14 = ORDERTEXT14.PadRight(21)
        ORDERTEXT15 = ORDERTEXT15.PadRight(25)
        ORDERTEXT16 = ORDERTEXT16.PadRight(25)
        ORDERTEXT17 = ORDERTEXT17.PadRight(25)
        ORDERTEXT18 = ORDERTEXT18.PadRight(37)
        ORDERTEXT19 = ORDERTEXT19.PadRight(35)
        ORDERTEXT10 = ORDERTEXT10.PadRight(35)
        ORDERTEXT9 = ORDERTEXT9.PadRight(33)
        ORDERTEXT8 = ORDERTEXT8.PadRight(27)
        ORDERTEXT7 = ORDERTEXT7.PadRight(15)
        ORDERTEXT6 = ORDERTEXT6.PadRight(16)
        ORDERTEXT5 = ORDERTEXT5.PadRight(15)
        ORDERTEXT4 = ORDERTEXT4.PadRight(15)
        ORDERTEXT3 = ORDERTEXT3.PadRight(15)
        ORDERTEXT2 = ORDERTEXT2.PadRight(15)
        ORDERTEXT1 = ORDERTEXT1.PadRight(17)
        ORDERTEXT01 = ORDERTEXT01.PadRight(40)
        ORDERTEXT00 = ORDERTEXT00.PadRight(34)

        ' Offsets rise in step with the text order. Each width must end before the next offset,
        ' e.g. $1632C + 24 = $16344, before $16346. Changing a width or offset means rechecking
        ' its neighbour.
        Keen1MainForm.MainTextBox.Text &= "#Ordering Info" & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1632C " & Chr(34) & ORDERTEXT11 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16346 " & Chr(34) & ORDERTEXT12 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16364 " & Chr(34) & ORDERTEXT13 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1637B " & Chr(34) & ORDERTEXT14 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16392 " & Chr(34) & ORDERTEXT15 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $163AD " & Chr(34) & ORDERTEXT16 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $163C8 " & Chr(34) & ORDERTEXT17 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $163E4 " & Chr(34) & ORDERTEXT18 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1640D " & Chr(34) & ORDERTEXT19 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16434 " & Chr(34) & ORDERTEXT10 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1645B " & Chr(34) & ORDERTEXT9 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16480 " & Chr(34) & ORDERTEXT8 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164B5 " & Chr(34) & ORDERTEXT7 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164C6 " & Chr(34) & ORDERTEXT6 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164DD " & Chr(34) & ORDERTEXT5 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $164EE " & Chr(34) & ORDERTEXT4 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16505 " & Chr(34) & ORDERTEXT3 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16516 " & Chr(34) & ORDERTEXT2 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $1652D " & Chr(34) & ORDERTEXT1 & Chr(34) & vbCrLf
        Keen1MainForm.MainTextBox.Text &= "%patch $16542 " & Chr(34) & ORDERTEXT01 & Chr(34) & vbCrLf
        ' The extra blank line separates this block from whatever is appended to the script next.
        Keen1MainForm.MainTextBox.Text &= "%patch $16573 " & Chr(34) & ORDERTEXT00 & Chr(34) & vbCrLf & vbCrLf

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

#End Region

#Region " Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click "

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

End Class
