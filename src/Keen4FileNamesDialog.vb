''' <summary>
''' Writes the dialog's file names into the main form's text box as a "#File Names" block, with one
''' "%key name" line for each non-empty box. Names are given a ".ck4" extension when they have none.
''' OK writes the block and closes; Cancel closes without writing.
''' </summary>
Public Class Keen4FileNamesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim audioName As String = AudioTextBox.Text
        Dim audiodctName As String = AudiodctTextBox.Text
        Dim audiohedName As String = AudiohedTextBox.Text
        Dim egadictName As String = EGADictTextBox.Text
        Dim egagraphName As String = EGAGraphTextBox.Text
        Dim egaheadName As String = EGAHeadTextBox.Text
        Dim gamemapsName As String = GamemapsTextBox.Text
        Dim mapheadName As String = MapheadTextBox.Text
        ' Text is only appended, so each OK adds another block after existing content. The header
        ' and trailing blank line are written even when every box is empty.
        With Keen4MainForm.MainTextBox
            .Text &= "#File Names" & vbCrLf
            If audioName <> String.Empty Then
                ' LastIndexOf gives -1 when there is no dot and 0 when the only dot is leading,
                ' and both cases get ".ck4": "maps" becomes "maps.ck4" and ".x" becomes ".x.ck4",
                ' while "maps.dat" is kept.
                If audioName.LastIndexOf(".") <= 0 Then
                    audioName &= ".ck4"
                End If
                .Text &= "%audio " & audioName & vbCrLf
            End If
            If audiodctName <> String.Empty Then
                If audiodctName.LastIndexOf(".") <= 0 Then
                    audiodctName &= ".ck4"
                End If
                .Text &= "%audiodct " & audiodctName & vbCrLf
            End If
            If audiohedName <> String.Empty Then
                If audiohedName.LastIndexOf(".") <= 0 Then
                    audiohedName &= ".ck4"
                End If
                .Text &= "%audiohed " & audiohedName & vbCrLf
            End If
            If egadictName <> String.Empty Then
                If egadictName.LastIndexOf(".") <= 0 Then
                    egadictName &= ".ck4"
                End If
                .Text &= "%egadict " & egadictName & vbCrLf
            End If
            If egagraphName <> String.Empty Then
                If egagraphName.LastIndexOf(".") <= 0 Then
                    egagraphName &= ".ck4"
                End If
                .Text &= "%egagraph " & egagraphName & vbCrLf
            End If
            If egaheadName <> String.Empty Then
                If egaheadName.LastIndexOf(".") <= 0 Then
                    egaheadName &= ".ck4"
                End If
                .Text &= "%egahead " & egaheadName & vbCrLf
            End If
            If gamemapsName <> String.Empty Then
                If gamemapsName.LastIndexOf(".") <= 0 Then
                    gamemapsName &= ".ck4"
                End If
                .Text &= "%gamemaps " & gamemapsName & vbCrLf
            End If
            If mapheadName <> String.Empty Then
                If mapheadName.LastIndexOf(".") <= 0 Then
                    mapheadName &= ".ck4"
                End If
                .Text &= "%maphead " & mapheadName & vbCrLf
            End If
            ' The blank line separates this block from whatever is appended to the text box next.
            .Text &= vbCrLf
        End With
        ' Setting DialogResult before Close lets a ShowDialog caller tell OK from Cancel.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The main form's text is left unchanged on this path.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

End Class
