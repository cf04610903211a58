''' <summary>
''' A dialog that turns ten status-screen labels into a block of "%patch" lines and appends that
''' block to the main form's text box. The OK handler takes each label from its text box,
''' substitutes a default label for any that are blank, pads each one with spaces to a set width,
''' and then writes one patch line per label after a header comment. Cancel closes the dialog
''' without touching the main form.
''' </summary>
Public Class Keen1StatusScreenDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim score_text As String
        Dim extra_keen_text As String
        Dim keens_text As String
        Dim ship_parts_text As String
        Dim raygun_text As String
        Dim pogo_text As String
        Dim keycards_text As String
        Dim charge_text As String
        Dim key_text As String
        Dim keens_left_text As String

        ' Each value is read as typed, without trimming, so text that is only spaces is not blank
        ' and will not be replaced by a default.
        score_text = Me.ScoreTextBox.Text
        extra_keen_text = Me.ExtraKeenTextBox.Text
        keens_text = Me.KeensTextBox.Text
        ship_parts_text = Me.ShipPartsTextBox.Text
        raygun_text = Me.RaygunTextBox.Text
        pogo_text = Me.PogoTextBox.Text
        keycards_text = Me.KeycardsTextBox.Text
        charge_text = Me.ChargeTextBox.Text
        key_text = Me.PressKeyTextBox.Text
        keens_left_text = Me.KeensLeftTextBox.Text

        ' A blank or empty field falls back to its default label. The ten checks are independent
        ' of one another, so any mix of custom and default labels can be used.
        If String.IsNullOrEmpty(score_text) Then
            score_text = "SCORE"
        End If

        If String.IsNullOrEmpty(extra_keen_text) Then
            extra_keen_text = "EXTRA KEEN AT"
        End If

        If String.IsNullOrEmpty(keens_text) Then
            keens_text = "KEENS"
        End If

        If String.IsNullOrEmpty(ship_parts_text) Then
            ship_parts_text = "SHIP PARTS"
        End If

        If String.IsNullOrEmpty(raygun_text) Then
            raygun_text = "RAYGUN"
        End If

        If String.IsNullOrEmpty(pogo_text) Then
            pogo_text = "POGO"
        End If


        If String.IsNullOrEmpty(keycards_text) Then
            keycards_text = "KEYCARDS"
        End If

        If String.IsNullOrEmpty(charge_text) Then
            charge_text = "CHARGE"
        End If

        If String.IsNullOrEmpty(key_text) Then
            key_text = "PLEASE PRESS A KEY"
        End If

        If String.IsNullOrEmpty(keens_left_text) Then
            keens_left_text = "Keens Left"
        End If

        ' Each width equals the length of that field's default label, so a shorter entry is padded
        ' with trailing spaces to fill it. For example, "ZAP" for the raygun becomes "ZAP   " (6
        ' characters). PadRight never truncates, so a longer entry is passed through at its full
        ' length.
        score_text = score_text.PadRight(5)
        extra_keen_text = extra_keen_text.PadRight(13)
        keens_text = keens_text.PadRight(5)
        ship_parts_text = ship_parts_text.PadRight(10)
        raygun_text = raygun_text.PadRight(6)
        pogo_text = pogo_text.PadRight(4)
        keycards_text = keycards_text.PadRight(8)
        charge_text = charge_text.PadRight(6)
        key_text = key_text.PadRight(18)
        keens_left_text = keens_left_text.PadRight(10)

        ' Appending with &= keeps whatever is already in the main text box. The final patch line
        ' ends with a blank line so that the next block appended starts apart.
        Keen1MainForm.MainTextBox.Text &= "#Satus Screen" + vbNewLine
        'score
        Keen1MainForm.MainTextBox.Text &= "%patch $14E56 """ + score_text + """" + vbNewLine
        'extra keen at
        Keen1MainForm.MainTextBox.Text &= "%patch $14E60 """ + extra_keen_text + """" + vbNewLine
        'keens
        Keen1MainForm.MainTextBox.Text &= "%patch $14E77 """ + keens_text + """" + vbNewLine
        'ship parts
        Keen1MainForm.MainTextBox.Text &= "%patch $14E83 """ + ship_parts_text + """" + vbNewLine
        'raygun
        Keen1MainForm.MainTextBox.Text &= "%patch $14E9B """ + raygun_text + """" + vbNewLine
        'pogo
        Keen1MainForm.MainTextBox.Text &= "%patch $14EA4 """ + pogo_text + """" + vbNewLine
        'keycards
        Keen1MainForm.MainTextBox.Text &= "%patch $14EAC """ + keycards_text + """" + vbNewLine
        'charge
        Keen1MainForm.MainTextBox.Text &= "%patch $14EC8 """ + charge_text + """" + vbNewLine
        'press key
        Keen1MainForm.MainTextBox.Text &= "%patch $14EDE """ + key_text + """" + vbNewLine
        'Keens left
        Keen1MainForm.MainTextBox.Text &= "%patch $15EDB """ + keens_left_text + """" + vbNewLine + vbNewLine

        ' The dialog reports OK only after the whole block has been appended.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
