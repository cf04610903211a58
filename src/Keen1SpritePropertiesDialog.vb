''' <summary>
''' Turns three combo-box choices (a sprite, a contact property and a shot reaction) into patch text
''' that is appended to the main form's text box. The OK handler maps each chosen string to fixed
''' hex fragments through parallel If/ElseIf chains, then writes a commented block of two %patch
''' lines. Cancel closes without writing anything. Choosing a sprite pre-selects that sprite's own
''' property and shot entries, so the usual path is to pick a sprite, optionally swap either
''' behaviour, then press OK. Every lookup matches the exact display text, so renaming a combo-box
''' item without changing the matching string here leaves that choice unmapped.
''' </summary>
Public Class Keen1SpritePropertiesDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Without a sprite there is no address pair to patch, so nothing is written and the dialog
        ' stays open.
        If SpriteComboBox.SelectedItem Is Nothing Then Exit Sub
        Dim sprite As String
        Dim property_ As String
        Dim shot As String

        Dim spriteAddr1 As String
        Dim spriteAddr2 As String

        Dim propertyCode As String
        Dim shotCode As String

        ' SelectedItem is an Object, so assigning it to a String relies on late-bound conversion.
        ' An empty property or shot box yields Nothing, which matches none of the branches below.
        sprite = SpriteComboBox.SelectedItem
        property_ = PropertyComboBox.SelectedItem
        shot = ShotComboBox.SelectedItem

        ' These empty defaults let an unmatched selection still concatenate without error; the
        ' emitted patch line then has no value between the address and the # comment.
        spriteAddr1 = ""
        spriteAddr2 = ""

        propertyCode = ""
        shotCode = ""

        ' Each sprite owns two addresses. The first receives the property code and the second
        ' receives the shot code, as the output lines below show. For example, Garg gives $184E
        ' and $1876.
        If sprite = "Butler Robot" Then
            spriteAddr1 = "$1782"
            spriteAddr2 = "$17CB"

        ElseIf sprite = "Chain" Then
            spriteAddr1 = "$18EE"
            spriteAddr2 = "$1916"

        ElseIf sprite = "Garg" Then
            spriteAddr1 = "$184E"
            spriteAddr2 = "$1876"

        ElseIf sprite = "Ice Cube" Then
            spriteAddr1 = "$20D6"
            spriteAddr2 = "$213E"

        ElseIf sprite = "Ice Cubette (Up/Right)" Then
            spriteAddr1 = "$21EC"
            spriteAddr2 = "$21F6"

        ElseIf sprite = "Ice Cubette (Up/Left)" Then
            spriteAddr1 = "$2264"
            spriteAddr2 = "$226E"

        ElseIf sprite = "Ice Cubette (Down/Right)" Then
            spriteAddr1 = "$21B0"
            spriteAddr2 = "$21BA"

        ElseIf sprite = "Ice Cubette (Down/Left)" Then
            spriteAddr1 = "$2228"
            spriteAddr2 = "$2232"

        ElseIf sprite = "Keen's Shot" Then
            spriteAddr1 = "$46C5"
            spriteAddr2 = "$471A"

        ElseIf sprite = "Tank Robot" Then
            spriteAddr1 = "$171E"
            spriteAddr2 = "$176D"

        ElseIf sprite = "Vorticon" Then
            spriteAddr1 = "$17E0"
            spriteAddr2 = "$1808"

        ElseIf sprite = "Yorp" Then
            spriteAddr1 = "$188B"
            spriteAddr2 = "$18D9"

        End If

        ' Property codes are two hex bytes, and the second byte is $00 for every entry. The option
        ' list does not depend on the chosen sprite, so any sprite can be given another sprite's
        ' contact behaviour.
        If property_ = "Push Keen, make a stomped Yorp when stomped (Yorp)" Then
            propertyCode = "$02 $00"

        ElseIf property_ = "Kill Keen on contact (Garg)" Then
            propertyCode = "$03 $00"

        ElseIf property_ = "Kill Keen on contact, die when chain is shot (Vorticon)" Then
            propertyCode = "$04 $00"

        ElseIf property_ = "Push Keen (Butler Robot)" Then
            propertyCode = "$05 $00"

        ElseIf property_ = "Push Keen (Tank Robot)" Then
            propertyCode = "$06 $00"

        ElseIf property_ = "Shots zap/zot against it (Chain)" Then
            propertyCode = "$08 $00"

        ElseIf property_ = "Kill other sprites (Keen's shot)" Then
            propertyCode = "$0A $00"

        ElseIf property_ = "Kill Keen and other sprites (Tank Robot's Bullets)" Then
            propertyCode = "$0B $00"

        ElseIf property_ = "Do nothing (Ice Cubette)" Then
            propertyCode = "$0C $00"

        ElseIf property_ = "Shots zap/zot against it (Zap/Zot)" Then
            propertyCode = "$0D $00"

        ElseIf property_ = "Freezes Keen (Ice Cube)" Then
            propertyCode = "$0F $00"

        ElseIf property_ = "Dead sprite (Shot Yorp/Garg/Vorticon)" Then
            propertyCode = "$2A $00"

        ElseIf property_ = "Harmless, other sprites pass through it" Then
            propertyCode = "$01 $00"

        End If

        ' Shot codes are also two-byte pairs, but both bytes vary. As with properties, the choice
        ' does not depend on the sprite, so any pairing is allowed.
        If shot = "Create shot Yorp (Yorp)" Then
            shotCode = "$68 $1A"

        ElseIf shot = "Create shot Garg (Garg)" Then
            shotCode = "$CE $1B"

        ElseIf shot = "Create shot Vorticon (Vorticon)" Then
            shotCode = "$6E $1D"

        ElseIf shot = "Shots hit it, it keeps going (Butler Robot)" Then
            shotCode = "$94 $1E"

        ElseIf shot = "Shots hit it, it keeps going (Tank Robot)" Then
            shotCode = "$45 $20"

        ElseIf shot = "Create a falling block and transform into Zap/Zot (Chain)" Then
            shotCode = "$BB $22"

        ElseIf shot = "Hits Keen and is destroyed, shots hit (Ice Cube)" Then
            shotCode = "$A6 $22"

        ElseIf shot = "Zap against sprites but not Keen (Keen's shot)" Then
            shotCode = "$49 $48"

        ElseIf shot = "Invincible/Do nothing" Then
            shotCode = "$60 $33"

        End If

        ' Text is appended, never replaced, so repeated OKs build up successive blocks. For Garg
        ' with its default choices, the block is "#Garg properties", then "%patch $184E $03 $00
        ' #Kill Keen on contact (Garg)", then "%patch $1876 $CE $1B #Create shot Garg (Garg)",
        ' followed by a blank line.
        Keen1MainForm.MainTextBox.Text &= "#" & sprite & " properties" & ControlChars.NewLine
        Keen1MainForm.MainTextBox.Text &= "%patch " & spriteAddr1 & " " & propertyCode _
            & " #" & property_ & ControlChars.NewLine
        ' The extra trailing newline leaves a blank line that separates this block from the next
        ' one.
        Keen1MainForm.MainTextBox.Text &= "%patch " & spriteAddr2 & " " & shotCode _
            & " #" & shot & ControlChars.NewLine & ControlChars.NewLine

        ' Setting DialogResult lets a ShowDialog caller see OK; Close is then called explicitly.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves the main text box untouched.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SpriteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteComboBox.SelectedIndexChanged
        ' Pre-fills both behaviour boxes with the entries that match the chosen sprite, so
        ' pressing OK with no further changes reproduces that sprite's own pairing. The user can
        ' still pick other entries afterwards. A sprite string with no branch leaves both boxes as
        ' they were.
        If SpriteComboBox.SelectedItem = "Butler Robot" Then
            PropertyComboBox.SelectedItem = "Push Keen (Butler Robot)"
            ShotComboBox.SelectedItem = "Shots hit it, it keeps going (Butler Robot)"

        ElseIf SpriteComboBox.SelectedItem = "Chain" Then
            PropertyComboBox.SelectedItem = "Shots zap/zot against it (Chain)"
            ShotComboBox.SelectedItem = "Create a falling block and transform into Zap/Zot (Chain)"

        ElseIf SpriteComboBox.SelectedItem = "Garg" Then
            PropertyComboBox.SelectedItem = "Kill Keen on contact (Garg)"
            ShotComboBox.SelectedItem = "Create shot Garg (Garg)"

        ElseIf SpriteComboBox.SelectedItem = "Ice Cube" Then
            PropertyComboBox.SelectedItem = "Freezes Keen (Ice Cube)"
            ShotComboBox.SelectedItem = "Hits Keen and is destroyed, shots hit (Ice Cube)"

        ElseIf SpriteComboBox.SelectedItem = "Ice Cubette (Up/Right)" Then
            ' All four Ice Cubette directions share the same defaults; only their addresses differ
            ' in the OK handler.
            PropertyComboBox.SelectedItem = "Do nothing (Ice Cubette)"
            ShotComboBox.SelectedItem = "Invincible/Do nothing"

        ElseIf SpriteComboBox.SelectedItem = "Ice Cubette (Up/Left)" Then
            PropertyComboBox.SelectedItem = "Do nothing (Ice Cubette)"
            ShotComboBox.SelectedItem = "Invincible/Do nothing"

        ElseIf SpriteComboBox.SelectedItem = "Ice Cubette (Down/Right)" Then
            PropertyComboBox.SelectedItem = "Do nothing (Ice Cubette)"
            ShotComboBox.SelectedItem = "Invincible/Do nothing"

        ElseIf SpriteComboBox.SelectedItem = "Ice Cubette (Down/Left)" Then
            PropertyComboBox.SelectedItem = "Do nothing (Ice Cubette)"
            ShotComboBox.SelectedItem = "Invincible/Do nothing"

        ElseIf SpriteComboBox.SelectedItem = "Keen's Shot" Then
            PropertyComboBox.SelectedItem = "Kill other sprites (Keen's shot)"
            ShotComboBox.SelectedItem = "Zap against sprites but not Keen (Keen's shot)"

        ElseIf SpriteComboBox.SelectedItem = "Tank Robot" Then
            PropertyComboBox.SelectedItem = "Push Keen (Tank Robot)"
            ShotComboBox.SelectedItem = "Shots hit it, it keeps going (Tank Robot)"

        ElseIf SpriteComboBox.SelectedItem = "Vorticon" Then
            PropertyComboBox.SelectedItem = "Kill Keen on contact, die when chain is shot (Vorticon)"
            ShotComboBox.SelectedItem = "Create shot Vorticon (Vorticon)"

        ElseIf SpriteComboBox.SelectedItem = "Yorp" Then
            PropertyComboBox.SelectedItem = "Push Keen, make a stomped Yorp when stomped (Yorp)"
            ShotComboBox.SelectedItem = "Create shot Yorp (Yorp)"

        End If
    End Sub
End Class
