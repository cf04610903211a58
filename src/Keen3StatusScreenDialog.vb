''' <summary>
''' Dialog that turns the entered status-screen texts into %patch lines on the main form's script.
''' </summary>
Public Class Keen3StatusScreenDialog

    ''' <summary>
    ''' Reads the eight label fields, fills blanks with defaults, pads each to a fixed width with
    ''' spaces, and appends one quoted %patch line per label to the main form's script before
    ''' closing with OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The fields are read once into locals, so the defaults and padding below never change the
        ' text boxes themselves.
        Dim ScoreString As String = ScoreTextBox.Text
        Dim ExtraKeenString As String = ExtraKeenTextBox.Text
        Dim KeensString As String = KeensTextBox.Text
        Dim PistolString As String = PistolTextBox.Text
        Dim AnkhTimeString As String = AnkhTimeTextBox.Text
        Dim KeyCardsString As String = KeyCardsTextBox.Text
        Dim PressKeyString As String = PressKeyTextBox.Text
        Dim KeensLeftString As String = KeensLeftTextBox.Text
        ' An empty field writes the original label.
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
        If String.IsNullOrEmpty(AnkhTimeString) Then
            AnkhTimeString = "ANKH TIME"
        End If
        If String.IsNullOrEmpty(KeyCardsString) Then
            KeyCardsString = "KEY CARDS"
        End If
        If String.IsNullOrEmpty(PressKeyString) Then
            PressKeyString = "PLEASE PRESS A KEY"
        End If
        If String.IsNullOrEmpty(KeensLeftString) Then
            KeensLeftString = "Keens Left"
        End If
        ' Each width equals the MaxLength of its text box.
        ScoreString = ScoreString.PadRight(5)
        ' PadRight only adds trailing spaces and never truncates, so "HI" in the score box becomes
        ' "HI" followed by three spaces, while a five-character entry is left unchanged.
        ExtraKeenString = ExtraKeenString.PadRight(13)
        KeensString = KeensString.PadRight(5)
        PistolString = PistolString.PadRight(6)
        AnkhTimeString = AnkhTimeString.PadRight(9)
        KeyCardsString = KeyCardsString.PadRight(9)
        PressKeyString = PressKeyString.PadRight(18)
        KeensLeftString = KeensLeftString.PadRight(10)
        ' The block is appended rather than replacing the script, so pressing OK again adds a
        ' second block that writes the same offsets.
        Keen3MainForm.MainTextBox.Text &= "#Satus Screen" & vbCrLf
        ' Chr(34) is the double quote, so with an empty score box this line reads %patch $1BAF8
        ' "SCORE".
        Keen3MainForm.MainTextBox.Text &= "%patch $1BAF8 " & Chr(34) & ScoreString & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1BB02 " & Chr(34) & ExtraKeenString & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1BB19 " & Chr(34) & KeensString & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1BB2A " & Chr(34) & PistolString & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1BB3D " & Chr(34) & AnkhTimeString & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1BB4C " & Chr(34) & KeyCardsString & Chr(34) & vbCrLf
        Keen3MainForm.MainTextBox.Text &= "%patch $1BB68 " & Chr(34) & PressKeyString & Chr(34) & vbCrLf
        ' The second vbCrLf leaves a blank line between this block and any text appended later.
        Keen3MainForm.MainTextBox.Text &= "%patch $1C7CA " & Chr(34) & KeensLeftString & Chr(34) & vbCrLf & vbCrLf
        ' Setting DialogResult makes the caller's ShowDialog return OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Cancel leaves the main form's script untouched.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
