''' <summary>
''' Lets the user pick a sprite, what it does on touch and how it reacts to being shot, then writes
''' the choice as patch text into Keen2MainForm.MainTextBox. Choosing a sprite fills the two
''' behaviour boxes with that sprite's defaults, which the user can still change before pressing OK.
''' The OK handler turns each of the three selections into fixed strings: the sprite gives two patch
''' offsets, and each behaviour gives a two-byte value. It then appends a header line and two %patch
''' lines to the main text box and closes with OK. Cancel closes without writing anything.
''' </summary>
Public Class Keen2SpritePropertiesDialog
    ''' <summary>
    ''' With no sprite chosen this returns at once, so the dialog stays open and the main text box
    ''' is unchanged.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If SpriteComboBox.SelectedItem Is Nothing Then Exit Sub
        Dim Sprite As String = SpriteComboBox.SelectedItem
        Dim Property_ As String = PropertyComboBox.SelectedItem
        Dim Shot As String = ShotComboBox.SelectedItem
        ' These start empty, and a selection that none of the Select Case branches below matches
        ' leaves its string empty; it is still concatenated as-is.
        Dim PropertyAddress As String = ""
        Dim ShotAddress As String = ""
        Dim PropertySubroutine As String = ""
        Dim ShotSubroutine As String = ""

        ' Only the sprite decides where the patches go, while the two behaviour boxes decide what
        ' is written. So any behaviour can be put on any sprite, for example Guard Robot with
        ' "Stun Keen (Vortikid)" yields "%patch $3D58 $03 $00".
        Select Case Sprite
            Case "Enemy Shot" : PropertyAddress = "$7648" : ShotAddress = "$7677"
            Case "Guard Robot" : PropertyAddress = "$3D58" : ShotAddress = "$3D85"
            Case "Keen's Shot" : PropertyAddress = "$7424" : ShotAddress = "$7452"
            Case "Moving Platform" : PropertyAddress = "$3D9F" : ShotAddress = "$3DCD"
            Case "Scrub" : PropertyAddress = "$3D1B" : ShotAddress = "$3D43"
            Case "Tantalus Ray" : PropertyAddress = "$3DE7" : ShotAddress = "$3E0F"
            Case "Tantalus Zaps" : PropertyAddress = "$4807"
            Case "Vorticon Elite" : PropertyAddress = "$3CB9" : ShotAddress = "$3CE1"
            Case "Vorticon Grunt" : PropertyAddress = "$3BF5" : ShotAddress = "$3C1D"
            Case "Vortikid" : PropertyAddress = "$3C57" : ShotAddress = "$3C7F"
        End Select

        ' Maps the touch behaviour to the value written at PropertyAddress. Several labels differ
        ' only in the sprite named in brackets, yet they give different values.
        Select Case Property_
            'Vorticon Elite also has the ability to shoot enemy bullets.
            Case "Do nothing (Tantalus Ray)" : PropertySubroutine = "$08 $00"
            Case "Do nothing (Zap/Zot)" : PropertySubroutine = "$0D $00"
            Case "Harmless, other sprites pass through it" : PropertySubroutine = "$01 $00"
            Case "Kill enemies (Keen's Shot)" : PropertySubroutine = "$0A $00"
            Case "Kill enemies and Keen (Enemy Shot)" : PropertySubroutine = "$0B $00"
            Case "Kill Keen (Vorticon Grunt)" : PropertySubroutine = "$02 $00"
            Case "Kill Keen, can shoot enemy bullets (Guard Robot)" : PropertySubroutine = "$06 $00"
            Case "Kill Keen, can shoot enemy bullets (Vorticon Elite)" : PropertySubroutine = "$04 $00"
            Case "Push Keen, can be stood on (Moving Platform)" : PropertySubroutine = "$07 $00"
            Case "Push Keen, can be stood on (Scrub)" : PropertySubroutine = "$05 $00"
            Case "Stun Keen (Vortikid)" : PropertySubroutine = "$03 $00"
        End Select

        ' Maps the reaction to being shot to the value written at ShotAddress.
        Select Case Shot
            'These are divided into two categories: The subroutine for being hit, then the shot that we create afterwards.
            Case "Create shot Scrub (Scrub)" : ShotSubroutine = "$07 $45"
            Case "Create shot Vorticon Elite (Vorticon Elite)" : ShotSubroutine = "$83 $42"
            Case "Create shot Vorticon Grunt (Vorticon Grunt)" : ShotSubroutine = "$8C $3F"
            Case "Create shot Vortikid (Vortikid)" : ShotSubroutine = "$93 $40"
            Case "Invincible/Do nothing" : ShotSubroutine = "$A2 $61"
            Case "Shots hit it, it keeps going (Guard Robot)" : ShotSubroutine = "$77 $46"
            Case "Tantalus Ray behavior (Tantalus Ray)" : ShotSubroutine = "$16 $47"
            Case "Zap against walls and bullets (Keen's Shot)" : ShotSubroutine = "$A8 $75"
            Case "Zap against walls, bullets and Keen (Enemy Shot)" : ShotSubroutine = "$5F $77"
        End Select

        ' The text is appended to whatever is already in the main box, so several sprites can be
        ' added one after another. The line starting with "#" heads the block for this sprite.
        Keen2MainForm.MainTextBox.Text = Keen2MainForm.MainTextBox.Text + "#" + Sprite + " properties" + vbNewLine
        ' Each %patch line ends with "#" and the chosen label, so the patch text shows which
        ' option produced the bytes.
        Keen2MainForm.MainTextBox.Text = Keen2MainForm.MainTextBox.Text + "%patch " + PropertyAddress + " " + PropertySubroutine + " #" + Property_ + vbNewLine
        ' The extra vbNewLine leaves a blank line after each block, keeping blocks from repeated
        ' uses of the dialog apart.
        Keen2MainForm.MainTextBox.Text = Keen2MainForm.MainTextBox.Text + "%patch " + ShotAddress + " " + ShotSubroutine + " #" + Shot + vbNewLine + vbNewLine
        ' OK is only reported after the text has been appended, so a caller that sees OK can rely
        ' on the main box already holding the new block.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel skips all writing, so the main text box keeps exactly its previous content.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
    ''' <summary>
    ''' Runs on every sprite change and overwrites the two behaviour selections, so choose the
    ''' sprite first and adjust the behaviours afterwards. Each default string must match an item in
    ''' the combo box list to select anything. A sprite name not listed here leaves both boxes as
    ''' they were.
    ''' </summary>
    Private Sub SpriteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteComboBox.SelectedIndexChanged
        'The following code attempts to guess at what "Property" and "Shot" happen with what sprite by default.
        'Properties are based on what happens when the sprite touches Keen.
        'Shot is based on what happens to the sprite when it gets shot by Keen's weapon.
        If SpriteComboBox.SelectedItem = "Enemy Shot" Then : PropertyComboBox.SelectedItem = "Kill enemies and Keen (Enemy Shot)" : ShotComboBox.SelectedItem = "Zap against walls, bullets and Keen (Enemy Shot)"
        ElseIf SpriteComboBox.SelectedItem = "Guard Robot" Then : PropertyComboBox.SelectedItem = "Kill Keen, can shoot enemy bullets (Guard Robot)" : ShotComboBox.SelectedItem = "Shots hit it, it keeps going (Guard Robot)"
        ElseIf SpriteComboBox.SelectedItem = "Keen's Shot" Then : PropertyComboBox.SelectedItem = "Kill enemies (Keen's Shot)" : ShotComboBox.SelectedItem = "Zap against walls and bullets (Keen's Shot)"
        ElseIf SpriteComboBox.SelectedItem = "Moving Platform" Then : PropertyComboBox.SelectedItem = "Push Keen, can be stood on (Moving Platform)" : ShotComboBox.SelectedItem = "Invincible/Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Scrub" Then : PropertyComboBox.SelectedItem = "Push Keen, can be stood on (Scrub)" : ShotComboBox.SelectedItem = "Create shot Scrub (Scrub)"
        ElseIf SpriteComboBox.SelectedItem = "Tantalus Ray" Then : PropertyComboBox.SelectedItem = "Do nothing (Tantalus Ray)" : ShotComboBox.SelectedItem = "Tantalus Ray behavior (Tantalus Ray)"
        ElseIf SpriteComboBox.SelectedItem = "Tantalus Zaps" Then : PropertyComboBox.SelectedItem = "Do nothing (Zap/Zot)" : ShotComboBox.SelectedItem = "Invincible/Do nothing"
        ElseIf SpriteComboBox.SelectedItem = "Vorticon Elite" Then : PropertyComboBox.SelectedItem = "Kill Keen, can shoot enemy bullets (Vorticon Elite)" : ShotComboBox.SelectedItem = "Create shot Vorticon Elite (Vorticon Elite)"
        ElseIf SpriteComboBox.SelectedItem = "Vorticon Grunt" Then : PropertyComboBox.SelectedItem = "Kill Keen (Vorticon Grunt)" : ShotComboBox.SelectedItem = "Create shot Vorticon Grunt (Vorticon Grunt)"
        ElseIf SpriteComboBox.SelectedItem = "Vortikid" Then : PropertyComboBox.SelectedItem = "Stun Keen (Vortikid)" : ShotComboBox.SelectedItem = "Create shot Vortikid (Vortikid)"
        End If
    End Sub
End Class
