''' <summary>
''' Collects up to eight data file names from text boxes and, on OK, appends a "#File Names" block
''' to the main form's text box, with one "%key name" line for each filled box, in a fixed order.
''' Cancel closes the dialog without writing anything.
''' </summary>
Public Class Keen5FileNamesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim audio As String = Me.AudioTextBox.Text
        Dim audiodct As String = Me.AudiodctTextBox.Text
        Dim audiohed As String = Me.AudiohedTextBox.Text
        Dim egadict As String = Me.EGADictTextBox.Text
        Dim egagraph As String = Me.EGAGraphTextBox.Text
        Dim egahead As String = Me.EGAHeadTextBox.Text
        Dim gamemaps As String = Me.GamemapsTextBox.Text
        Dim maphead As String = Me.MapheadTextBox.Text

        ' The header is written even when every box is empty, which leaves a header followed only
        ' by the blank line.
        Keen5MainForm.MainTextBox.Text &= "#File Names" & vbCrLf

        If audio <> String.Empty Then
            ' LastIndexOf returns -1 when there is no dot and 0 when the only dot is the first
            ' character, so both cases get the default extension: "AUDIO" becomes "AUDIO.ck5",
            ' ".x" becomes ".x.ck5", and "a.b" is kept as is.
            If audio.LastIndexOf(".") <= 0 Then audio &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%audio " & audio & vbCrLf
        End If
        If audiodct <> String.Empty Then
            If audiodct.LastIndexOf(".") <= 0 Then audiodct &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%audiodct " & audiodct & vbCrLf
        End If
        If audiohed <> String.Empty Then
            If audiohed.LastIndexOf(".") <= 0 Then audiohed &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%audiohed " & audiohed & vbCrLf
        End If
        If egadict <> String.Empty Then
            If egadict.LastIndexOf(".") <= 0 Then egadict &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%egadict " & egadict & vbCrLf
        End If
        If egagraph <> String.Empty Then
            If egagraph.LastIndexOf(".") <= 0 Then egagraph &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%egagraph " & egagraph & vbCrLf
        End If
        If egahead <> String.Empty Then
            If egahead.LastIndexOf(".") <= 0 Then egahead &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%egahead " & egahead & vbCrLf
        End If
        If gamemaps <> String.Empty Then
            If gamemaps.LastIndexOf(".") <= 0 Then gamemaps &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%gamemaps " & gamemaps & vbCrLf
        End If
        If maphead <> String.Empty Then
            If maphead.LastIndexOf(".") <= 0 Then maphead &= ".ck5"
            Keen5MainForm.MainTextBox.Text &= "%maphead " & maphead & vbCrLf
        End If

        ' The blank line ends the block, so any text appended afterwards starts separately.
        Keen5MainForm.MainTextBox.Text &= vbCrLf
        ' Setting DialogResult tells a caller of ShowDialog that the text was appended.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
