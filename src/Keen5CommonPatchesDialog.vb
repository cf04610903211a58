' Appends the ticked patch blocks to the main form's text box when OK is pressed, each as a
' heading comment, a patch line and a blank line. Then it closes the dialog with an OK result,
' while Cancel closes it without touching the text.
Imports System.Windows.Forms

Public Class Keen5CommonPatchesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Me.PogoEasyCheckBox.Checked = True Then
            With Keen5MainForm.MainTextBox
                ' Text is only appended, so existing script content stays in place.
                .Text = .Text + "#Make Keen pogo the same height in easy as in medium and hard" + vbNewLine
                .Text = .Text + "%patch $B97D $EB" + vbNewLine + vbNewLine
            End With
        End If
        ' Both pogo options patch the same offset, so ticking both appends both blocks, easy
        ' first.
        If Me.PogoHardCheckBox.Checked = True Then
            With Keen5MainForm.MainTextBox
                .Text = .Text + "#Make Keen pogo the same height in medium and hard as in easy" + vbNewLine
                .Text = .Text + "%patch $B97D $90 $90" + vbNewLine + vbNewLine
            End With
        End If
        If Me.DemoCheckBox.Checked = True Then
            With Keen5MainForm.MainTextBox
                .Text = .Text + "#Disable two-button firing in demo recording" + vbNewLine
                .Text = .Text + "%patch $8B07 $90 $90 $90 $90 $90 $90 $90" + vbNewLine + vbNewLine
            End With
        End If
        'CommonPatches
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets Cancel so the caller can tell nothing was added.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


End Class
