''' <summary>
''' Turns the dialog's sixteen status-screen labels into lines of patch text and appends them to the
''' main form's text box. When OK is clicked, each text box value is read, replaced by its built-in
''' default if left blank, and padded on the right with spaces to a fixed width. Each value is then
''' written in double quotes after its own fixed hex offset, under a header line. Cancel closes the
''' dialog and appends nothing.
''' </summary>
Public Class Keen2StatusScreenDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Every value is read before any is changed, so the three passes below (default, pad,
        ' emit) work only on these local copies and never write back to the dialog's text boxes.
        Dim ScoreString As String = ScoreTextBox.Text
        Dim ExtraKeenString As String = ExtraKeenTextBox.Text
        Dim KeensString As String = KeensTextBox.Text
        Dim PistolString As String = PistolTextBox.Text
        Dim TargetsSavedString As String = TargetsSavedTextBox.Text
        Dim LondonString As String = LondonTextBox.Text
        Dim CairoString As String = CairoTextBox.Text
        Dim SydneyString As String = SydneyTextBox.Text
        Dim NewYorkString As String = NewYorkTextBox.Text
        Dim ParisString As String = ParisTextBox.Text
        Dim RomeString As String = RomeTextBox.Text
        Dim MoscowString As String = MoscowTextBox.Text
        Dim WashDCString As String = WashDCTextBox.Text
        Dim KeysString As String = KeysTextBox.Text
        Dim PressKeyString As String = PressKeyTextBox.Text
        Dim KeensLeftString As String = KeensLeftTextBox.Text
        ' A blank box falls back to its default label. A box holding only spaces is not empty, so
        ' it is kept and later padded as typed.
        If String.IsNullOrEmpty(ScoreString) Then
            ScoreString = "SCORE"
        End If
        If String.IsNullOrEmpty(ExtraKeenString) Then
            ExtraKeenString = "EXTRA KEEN AT"
        End If
        If String.IsNullOrEmpty(KeensString) Then
            KeensString = "KEENS"
        End If
        If String.IsNullOrEmpty(PistolString) Then
            PistolString = "PISTOL"
        End If
        If String.IsNullOrEmpty(TargetsSavedString) Then
            TargetsSavedString = "TARGETS SAVED"
        End If
        If String.IsNullOrEmpty(LondonString) Then
            LondonString = "London"
        End If
        If String.IsNullOrEmpty(CairoString) Then
            CairoString = "Cairo"
        End If
        If String.IsNullOrEmpty(SydneyString) Then
            SydneyString = "Sydney"
        End If
        If String.IsNullOrEmpty(NewYorkString) Then
            NewYorkString = "New York"
        End If
        If String.IsNullOrEmpty(ParisString) Then
            ParisString = "Paris"
        End If
        If String.IsNullOrEmpty(RomeString) Then
            RomeString = "Rome"
        End If
        If String.IsNullOrEmpty(MoscowString) Then
            MoscowString = "Moscow"
        End If
        If String.IsNullOrEmpty(WashDCString) Then
            WashDCString = "Wash D.C."
        End If
        If String.IsNullOrEmpty(KeysString) Then
            KeysString = "KEYS"
        End If
        If String.IsNullOrEmpty(PressKeyString) Then
            PressKeyString = "PLEASE PRESS A KEY"
        End If
        If String.IsNullOrEmpty(KeensLeftString) Then
            KeensLeftString = "Keens Left"
        End If
        ' Each default is exactly as long as its pad width, so an untouched field is emitted
        ' unchanged. For example, "Rome" is 4 characters and stays "Rome". PadRight only lengthens
        ' and never cuts: "ROM" becomes "ROM " with one trailing space, while a six-character
        ' "Romano" stays six characters long.
        ScoreString = ScoreString.PadRight(5)
        ExtraKeenString = ExtraKeenString.PadRight(13)
        KeensString = KeensString.PadRight(5)
        PistolString = PistolString.PadRight(6)
        TargetsSavedString = TargetsSavedString.PadRight(13)
        LondonString = LondonString.PadRight(6)
        CairoString = CairoString.PadRight(5)
        SydneyString = SydneyString.PadRight(6)
        NewYorkString = NewYorkString.PadRight(8)
        ParisString = ParisString.PadRight(5)
        RomeString = RomeString.PadRight(4)
        MoscowString = MoscowString.PadRight(6)
        WashDCString = WashDCString.PadRight(9)
        KeysString = KeysString.PadRight(4)
        PressKeyString = PressKeyString.PadRight(18)
        KeensLeftString = KeensLeftString.PadRight(10)
        ' Each line is appended to the existing text, so confirming the dialog twice adds a second
        ' full block rather than replacing the first.
        Keen2MainForm.MainTextBox.Text &= "#Satus Screen" & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $19920 " & Chr(34) & ScoreString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1992A " & Chr(34) & ExtraKeenString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $19941 " & Chr(34) & KeensString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $19952 " & Chr(34) & PistolString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $19967 " & Chr(34) & TargetsSavedString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199AB " & Chr(34) & LondonString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199B2 " & Chr(34) & CairoString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199B8 " & Chr(34) & SydneyString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199BF " & Chr(34) & NewYorkString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199C8 " & Chr(34) & ParisString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199CE " & Chr(34) & RomeString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199D3 " & Chr(34) & MoscowString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $199DA " & Chr(34) & WashDCString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $1997A " & Chr(34) & KeysString & Chr(34) & vbCrLf
        Keen2MainForm.MainTextBox.Text &= "%patch $19993 " & Chr(34) & PressKeyString & Chr(34) & vbCrLf
        ' The block ends with an extra blank line, which separates it from whatever is appended
        ' next.
        Keen2MainForm.MainTextBox.Text &= "%patch $1A6AE " & Chr(34) & KeensLeftString & Chr(34) & vbCrLf & vbCrLf
        ' Setting DialogResult lets a caller using ShowDialog see that the patch lines were added.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' This path skips all the appending above, so the main text box is left exactly as it was.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
