''' <summary>
''' Builds a two-line patch for one sprite from three drop-down choices and appends it to the main
''' editor's text box. Picking a sprite makes SpriteComboBox_SelectedIndexChanged preset the
''' behavior and shot boxes to that sprite's usual values, which the user may then change.
''' OK_Button_Click maps the current three selections, by exact text match, to literal address and
''' byte strings. It then writes a "#" heading line and two "%patch" lines to
''' Keen3MainForm.MainTextBox before closing with DialogResult.OK. Cancel closes without writing
''' anything, so the output text is only ever extended from the OK path.
''' </summary>
Public Class Keen3SpritePropertiesDialog

    ' This form is not as programmer-friendly as it could be.

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Only an empty sprite box stops the write; empty behavior or shot boxes do not, and those
        ' fields are simply left blank in the output.
        If SpriteComboBox.SelectedItem Is Nothing Then Exit Sub
        Dim sprite As String
        Dim properties As String
        Dim propertycode As String
        Dim shot As String
        Dim address As String
        Dim addresstwo As String
        Dim addresscode As String

        ' SelectedItem is an Object and is converted to String implicitly. With no sprite chosen,
        ' OK has already returned above and nothing is written.
        sprite = SpriteComboBox.SelectedItem
        properties = PropertyComboBox.SelectedItem
        shot = ShotComboBox.SelectedItem
        ' Starting every field at "" means any selection that matches no branch below still
        ' produces a patch line, just with that field empty, instead of concatenating Nothing.
        address = ""
        addresstwo = ""
        propertycode = ""
        addresscode = ""

        ' Each sprite has two addresses: address receives the behavior bytes and addresstwo
        ' receives the shot bytes. For example, "Ball" leads to patches at $3E7D and $3EA5. The
        ' names compared here must equal the combo box items character for character.
        If sprite = "Ball" Then
            address = "$3E7D"
            addresstwo = "$3EA5"
        ElseIf sprite = "Foob" Then
            address = "$3E1B"
            addresstwo = "$3E43"
        ElseIf sprite = "Gun Shot (Horizontal)" Then
            address = "$4D95"
            addresstwo = "$4D91"
        ElseIf sprite = "Gun Shot (Vertical)" Then
            address = "$4DFC"
            addresstwo = "$4DF8"
        ElseIf sprite = "Heart" Then
            address = "$40AE"
            addresstwo = "$40D6"
        ElseIf sprite = "Jack" Then
            address = "$3EFF"
            addresstwo = "$3F27"
        ElseIf sprite = "Keen's Shot" Then
            address = "$7CE3"
            addresstwo = "$7D11"
        ElseIf sprite = "Meep" Then
            address = "$3D51"
            addresstwo = "$3D7F"
        ElseIf sprite = "Meep's Shot" Then
            address = "$4880"
            addresstwo = "$487C"
        ElseIf sprite = "Moving Platform (Horizontal)" Then
            address = "$3F81"
            addresstwo = "$3FAF"
        ElseIf sprite = "Moving Platform (Vertical)" Then
            address = "$3FC9"
            addresstwo = "$3FF1"
        ElseIf sprite = "Purple Spark" Then
            address = "$4071"
            addresstwo = "$4099"
        ElseIf sprite = "Vorticon Grunt" Then
            address = "$3C2B"
            addresstwo = "$3C53"
        ElseIf sprite = "Vortikid" Then
            address = "$3C8D"
            addresstwo = "$3CB5"
        ElseIf sprite = "Vortimom" Then
            address = "$3CEF"
            addresstwo = "$3D17"
        ElseIf sprite = "Vortimom's Shot" Then
            address = "$4549"
            addresstwo = "$4578"
        ElseIf sprite = "Vortininja" Then
            address = "$3DB9"
            addresstwo = "$3DE1"
        End If

        ' Behavior text maps to a two-byte string. In every case of this table the second byte is
        ' $00, and the pair is written at the sprite's first address.
        If properties = "Do nothing" Then
            propertycode = "$13 $00"
        ElseIf properties = "Harmless" Then
            propertycode = "$12 $00"
        ElseIf properties = "Harmless, other sprites pass through it" Then
            propertycode = "$01 $00"
        ElseIf properties = "Harmless to Keen and Foobs (Foob)" Then
            propertycode = "$07 $00"
        ElseIf properties = "Keen can stand on it, moves when offscreen (Platform)" Then
            propertycode = "$0A $00"
        ElseIf properties = "Kill Keen (Jack)" Then
            propertycode = "$09 $00"
        ElseIf properties = "Kill Keen (Meep's shot)" Then
            propertycode = "$11 $00"
        ElseIf properties = "Kill Keen (Vorticon)" Then
            propertycode = "$02 $00"
        ElseIf properties = "Kill Keen (Vortininja)" Then
            propertycode = "$06 $00"
        ElseIf properties = "Kill enemies (Keen's shot)" Then
            propertycode = "$0F $00"
        ElseIf properties = "Kill enemies and Keen (Enemy's shot)" Then
            propertycode = "$10 $00"
        ElseIf properties = "Push Keen (Meep)" Then
            propertycode = "$05 $00"
        ElseIf properties = "Push Keen (Vortimom)" Then
            propertycode = "$04 $00"
        ElseIf properties = "Push Keen, he can stand on it (Ball)" Then
            propertycode = "$08 $00"
        ElseIf properties = "Stun Keen (Vortikid)" Then
            propertycode = "$03 $00"
        End If

        ' Shot text maps to a two-byte string written at the sprite's second address. Unlike the
        ' behavior table, both bytes vary here, so each pair must be kept whole.
        If shot = "Disappear, kill six to stop Machine arms (Purple Spark)" Then
            addresscode = "$19 $4E"
        ElseIf shot = "Do nothing" Then
            addresscode = "$00 $6A"
        ElseIf shot = "Mangling Machine destroyed, exits level (Heart)" Then
            addresscode = "$BE $4E"
        ElseIf shot = "Spawn dead Foob, die if touched (Foob)" Then
            addresscode = "$7E $4B"
        ElseIf shot = "Spawn dead Meep (Meep)" Then
            addresscode = "$98 $48"
        ElseIf shot = "Spawn dead Vorticon (Vorticon)" Then
            addresscode = "$D0 $42"
        ElseIf shot = "Spawn dead Vortikid (Vortikid)" Then
            addresscode = "$D9 $43"
        ElseIf shot = "Spawn dead Vortimom (Vortimom)" Then
            addresscode = "$0C $47"
        ElseIf shot = "Spawn dead Vortininja (Vortininja)" Then
            addresscode = "$CD $49"
        ElseIf shot = "Zap against sprites but not Vortimom (Vortimom's shot)" Then
            addresscode = "$C6 $46"
        ElseIf shot = "Zap against sprites but not Keen (Keen's shot)" Then
            addresscode = "$6B $7E"
        End If

        ' Each line is appended by rereading and reassigning the whole Text, so earlier content is
        ' kept and the three lines come out in this order. With Ball and its presets the block is
        ' "#Ball properties", "%patch $3E7D $08 $00 #Push Keen, he can stand on it (Ball)",
        ' "%patch $3EA5 $00 $6A #Do nothing", then a blank line.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & "#" & sprite & " properties" & vbCrLf
        ' The selected behavior text follows a "#" as a trailing comment on the patch line, so
        ' that text ends up in the output verbatim.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & "%patch " & address & " " & propertycode & " #" & properties & vbCrLf
        ' The extra vbCrLf leaves a blank line after the block, which separates it from the next
        ' sprite's block when OK is used again.
        Keen3MainForm.MainTextBox.Text = Keen3MainForm.MainTextBox.Text & "%patch " & addresstwo & " " & addresscode & " #" & shot & vbCrLf & vbCrLf

        ' DialogResult is set before Close so a caller using ShowDialog receives OK. Only this
        ' path reports OK, and it is reached only after the text box has been written.
        Me.DialogResult = DialogResult.OK

        Me.Close()

    End Sub

    ''' <summary>
    ''' Cancel leaves MainTextBox exactly as it was and reports Cancel to the caller.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' These presets are only starting values. OK reads whatever the two boxes hold at click time,
    ''' so any change the user makes afterwards wins. A sprite with no branch here leaves both boxes
    ''' on their previous selections.
    ''' </summary>
    Private Sub SpriteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteComboBox.SelectedIndexChanged

        ' SelectedItem is an Object, so each test compares it against a string literal. The preset
        ' texts must match both the items in the other boxes and the strings OK_Button_Click tests
        ' for; otherwise a preset either fails to select or writes an empty field.
        If SpriteComboBox.SelectedItem = "Ball" Then
            PropertyComboBox.SelectedItem = "Push Keen, he can stand on it (Ball)"
            ShotComboBox.SelectedItem = "Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Foob" Then
            PropertyComboBox.SelectedItem = "Harmless to Keen and Foobs (Foob)"
            ShotComboBox.SelectedItem = "Spawn dead Foob, die if touched (Foob)"
        ElseIf SpriteComboBox.SelectedItem = "Gun Shot (Horizontal)" Then
            ' Both gun shot sprites share the same behavior and shot preset. They still write to
            ' different addresses because OK looks those up by sprite name.
            PropertyComboBox.SelectedItem = "Kill enemies and Keen (Enemy's shot)"
            ShotComboBox.SelectedItem = "Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Gun Shot (Vertical)" Then
            PropertyComboBox.SelectedItem = "Kill enemies and Keen (Enemy's shot)"
            ShotComboBox.SelectedItem = "Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Heart" Then
            PropertyComboBox.SelectedItem = "Harmless"
            ShotComboBox.SelectedItem = "Mangling Machine destroyed, exits level (Heart)"
        ElseIf SpriteComboBox.SelectedItem = "Jack" Then
            PropertyComboBox.SelectedItem = "Kill Keen (Jack)"
            ShotComboBox.SelectedItem = "Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Keen's Shot" Then
            PropertyComboBox.SelectedItem = "Kill enemies (Keen's shot)"
            ShotComboBox.SelectedItem = "Zap against sprites but not Keen (Keen's shot)"
        ElseIf SpriteComboBox.SelectedItem = "Meep" Then
            PropertyComboBox.SelectedItem = "Push Keen (Meep)"
            ShotComboBox.SelectedItem = "Spawn dead Meep (Meep)"
        ElseIf SpriteComboBox.SelectedItem = "Meep's Shot" Then
            PropertyComboBox.SelectedItem = "Kill Keen (Meep's shot)"
            ShotComboBox.SelectedItem = "Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Moving Platform (Horizontal)" Then
            PropertyComboBox.SelectedItem = "Keen can stand on it, moves when offscreen (Platform)"
            ShotComboBox.SelectedItem = "Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Moving Platform (Vertical)" Then
            PropertyComboBox.SelectedItem = "Keen can stand on it, moves when offscreen (Platform)"
            ShotComboBox.SelectedItem = "Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Purple Spark" Then
            ' Purple Spark and Heart both preset "Harmless" behavior. They differ only in the shot
            ' reaction, which decides the bytes written at their second address.
            PropertyComboBox.SelectedItem = "Harmless"
            ShotComboBox.SelectedItem = "Disappear, kill six to stop Machine arms (Purple Spark)"
        ElseIf SpriteComboBox.SelectedItem = "Vorticon Grunt" Then
            PropertyComboBox.SelectedItem = "Kill Keen (Vorticon)"
            ShotComboBox.SelectedItem = "Spawn dead Vorticon (Vorticon)"
        ElseIf SpriteComboBox.SelectedItem = "Vortikid" Then
            PropertyComboBox.SelectedItem = "Stun Keen (Vortikid)"
            ShotComboBox.SelectedItem = "Spawn dead Vortikid (Vortikid)"
        ElseIf SpriteComboBox.SelectedItem = "Vortimom" Then
            PropertyComboBox.SelectedItem = "Push Keen (Vortimom)"
            ShotComboBox.SelectedItem = "Spawn dead Vortimom (Vortimom)"
        ElseIf SpriteComboBox.SelectedItem = "Vortimom's Shot" Then
            ' Vortimom's Shot presets the same behavior as the gun shots but a shot reaction of
            ' its own.
            PropertyComboBox.SelectedItem = "Kill enemies and Keen (Enemy's shot)"
            ShotComboBox.SelectedItem = "Zap against sprites but not Vortimom (Vortimom's shot)"
        ElseIf SpriteComboBox.SelectedItem = "Vortininja" Then
            PropertyComboBox.SelectedItem = "Kill Keen (Vortininja)"
            ShotComboBox.SelectedItem = "Spawn dead Vortininja (Vortininja)"
        End If

    End Sub

End Class
