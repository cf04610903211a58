''' <summary>
''' A dialog that appends a level-name entry to the main form's text. Picking a combo item sets the
''' stored level number and shows one of three name text boxes. OK reads the visible box and appends
''' a two-line entry to Keen4MainForm.MainTextBox. Cancel closes the dialog and leaves the main text
''' unchanged.
''' </summary>
Public Class Keen4LevelNamesDialog

    ''' <summary>
    ''' Set only by the combo handler. It is 0 until an item is picked, so pressing OK with no
    ''' selection writes an entry for level 0.
    ''' </summary>
    Private levelNumber As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Starts empty so that if none of the three boxes is visible, the entry still gets written
        ' with nothing after the level number and its trailing space.
        Dim levelName As String = String.Empty
        'Check which level name text box is visible.
        If LevelName15TextBox.Visible Then
            ' The boxes are tested in this order. Order only matters if more than one is visible,
            ' because the combo handler always leaves exactly one shown.
            levelName = LevelName15TextBox.Text
        ElseIf LevelName31TextBox.Visible Then
            levelName = LevelName31TextBox.Text
        ElseIf LevelName47TextBox.Visible Then
            levelName = LevelName47TextBox.Text
        End If

        ' Text += rebuilds the whole main text box, so earlier content is kept and the new entry
        ' is added to the end. For level 5 named Foo, this adds "#Level 5 name" plus a line break.
        Keen4MainForm.MainTextBox.Text += "#Level " & levelNumber & " name" & vbCrLf
        ' This adds "%level.name 5 Foo" and then two line breaks, which leaves a blank line before
        ' the next entry.
        Keen4MainForm.MainTextBox.Text += "%level.name " & levelNumber & " " & levelName + vbCrLf + vbCrLf

        ' Setting DialogResult first lets the code that opened the dialog tell OK apart from
        ' Cancel after it closes.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Nothing is written to the main form, so the existing text stays as it was.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


    ''' <summary>
    ''' Each If is checked on its own against the selected item's text. Only one can match, and that
    ''' match sets both the visible box and levelNumber. An item not listed here changes neither, so
    ''' the previous selection's settings remain.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox.SelectedIndexChanged

        ' SelectedItem is an Object compared to a String, so only an item whose text exactly
        ' matches "Level 0" through "Level 18" counts.
        If ComboBox.SelectedItem = "Level 0" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 0
        End If
        If ComboBox.SelectedItem = "Level 1" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 1
        End If
        If ComboBox.SelectedItem = "Level 2" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 2
        End If
        If ComboBox.SelectedItem = "Level 3" Then
            ' Levels 3, 4, 11, 12, 14 and 18 show LevelName31TextBox. Level 13 alone shows
            ' LevelName47TextBox, and every other listed level shows LevelName15TextBox.
            LevelName15TextBox.Visible = False
            LevelName31TextBox.Visible = True
            LevelName47TextBox.Visible = False
            levelNumber = 3
        End If
        If ComboBox.SelectedItem = "Level 4" Then
            LevelName15TextBox.Visible = False
            LevelName31TextBox.Visible = True
            LevelName47TextBox.Visible = False
            levelNumber = 4
        End If
        If ComboBox.SelectedItem = "Level 5" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 5
        End If
        If ComboBox.SelectedItem = "Level 6" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 6
        End If
        If ComboBox.SelectedItem = "Level 7" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 7
        End If
        If ComboBox.SelectedItem = "Level 8" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 8
        End If
        If ComboBox.SelectedItem = "Level 9" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 9
        End If
        If ComboBox.SelectedItem = "Level 10" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 10
        End If
        If ComboBox.SelectedItem = "Level 11" Then
            LevelName15TextBox.Visible = False
            LevelName31TextBox.Visible = True
            LevelName47TextBox.Visible = False
            levelNumber = 11
        End If
        If ComboBox.SelectedItem = "Level 12" Then
            LevelName15TextBox.Visible = False
            LevelName31TextBox.Visible = True
            LevelName47TextBox.Visible = False
            levelNumber = 12
        End If
        If ComboBox.SelectedItem = "Level 13" Then
            LevelName15TextBox.Visible = False
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = True
            levelNumber = 13
        End If
        If ComboBox.SelectedItem = "Level 14" Then
            LevelName15TextBox.Visible = False
            LevelName31TextBox.Visible = True
            LevelName47TextBox.Visible = False
            levelNumber = 14
        End If
        If ComboBox.SelectedItem = "Level 15" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 15
        End If
        If ComboBox.SelectedItem = "Level 16" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 16
        End If
        If ComboBox.SelectedItem = "Level 17" Then
            LevelName15TextBox.Visible = True
            LevelName31TextBox.Visible = False
            LevelName47TextBox.Visible = False
            levelNumber = 17
        End If
        ' Level 18 is the highest level handled here, so no other item can set levelNumber above
        ' 18.
        If ComboBox.SelectedItem = "Level 18" Then
            LevelName15TextBox.Visible = False
            LevelName31TextBox.Visible = True
            LevelName47TextBox.Visible = False
            levelNumber = 18
        End If

    End Sub
End Class
