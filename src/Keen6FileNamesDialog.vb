''' <summary>
''' Appends a "#File Names" block to the main form's text box when OK is pressed, and Cancel closes
''' without writing anything. Each non-empty box becomes one "%key name" line, in a fixed order from
''' audio to maphead. ".ck6" is added when a name lacks an extension, and the block ends with a
''' blank line.
''' </summary>
Public Class Keen6FileNamesDialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim AudioString As String = Me.AudioTextBox.Text
        Dim AudiodctString As String = Me.AudiodctTextBox.Text
        Dim AudiohedString As String = Me.AudiohedTextBox.Text
        Dim EGADictString As String = Me.EGADictTextBox.Text
        Dim EGAGraphString As String = Me.EGAGraphTextBox.Text
        Dim EGAHeadString As String = Me.EGAHeadTextBox.Text
        Dim GamemapsString As String = Me.GamemapsTextBox.Text
        Dim MapheadString As String = Me.MapheadTextBox.Text

        With My.Forms.Keen6MainForm.MainTextBox
            ' The header is written even when every box is empty, so OK on a blank dialog still
            ' adds the header and a trailing blank line.
            .Text = .Text + "#File Names" + Microsoft.VisualBasic.vbNewLine
            If AudioString <> String.Empty Then
                ' LastIndexOf returns -1 when there is no dot and 0 for a leading dot, so both
                ' cases get ".ck6". For example, "AUDIO" becomes "AUDIO.ck6" and ".x" becomes
                ' ".x.ck6", while "maps.dat" is kept as typed. The same rule repeats for every key
                ' below.
                If AudioString.LastIndexOf(".") <= 0 Then
                    AudioString += ".ck6"
                End If
                .Text = .Text + "%audio " + AudioString + Microsoft.VisualBasic.vbNewLine
            End If
            If AudiodctString <> String.Empty Then
                If AudiodctString.LastIndexOf(".") <= 0 Then
                    AudiodctString += ".ck6"
                End If
                .Text = .Text + "%audiodct " + AudiodctString + Microsoft.VisualBasic.vbNewLine
            End If
            If AudiohedString <> String.Empty Then
                If AudiohedString.LastIndexOf(".") <= 0 Then
                    AudiohedString += ".ck6"
                End If
                .Text = .Text + "%audiohed " + AudiohedString + Microsoft.VisualBasic.vbNewLine
            End If
            If EGADictString <> String.Empty Then
                If EGADictString.LastIndexOf(".") <= 0 Then
                    EGADictString += ".ck6"
                End If
                .Text = .Text + "%egadict " + EGADictString + Microsoft.VisualBasic.vbNewLine
            End If
            If EGAGraphString <> String.Empty Then
                If EGAGraphString.LastIndexOf(".") <= 0 Then
                    EGAGraphString += ".ck6"
                End If
                .Text = .Text + "%egagraph " + EGAGraphString + Microsoft.VisualBasic.vbNewLine
            End If
            If EGAHeadString <> String.Empty Then
                If EGAHeadString.LastIndexOf(".") <= 0 Then
                    EGAHeadString += ".ck6"
                End If
                .Text = .Text + "%egahead " + EGAHeadString + Microsoft.VisualBasic.vbNewLine
            End If
            If GamemapsString <> String.Empty Then
                If GamemapsString.LastIndexOf(".") <= 0 Then
                    GamemapsString += ".ck6"
                End If
                .Text = .Text + "%gamemaps " + GamemapsString + Microsoft.VisualBasic.vbNewLine
            End If
            If MapheadString <> String.Empty Then
                If MapheadString.LastIndexOf(".") <= 0 Then
                    MapheadString += ".ck6"
                End If
                .Text = .Text + "%maphead " + MapheadString + Microsoft.VisualBasic.vbNewLine
            End If
            ' The blank line separates this block from whatever is appended to the main text next.
            .Text = .Text + Microsoft.VisualBasic.vbNewLine
        End With

        ' Setting DialogResult before closing lets a ShowDialog caller tell OK from Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel leaves the main text box untouched.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
