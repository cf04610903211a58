<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keen4MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Keen4MainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ReturnToEpisodeSelectionScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.MainTextBox = New System.Windows.Forms.TextBox
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.CheatsButton = New System.Windows.Forms.Button
        Me.CommonPatchesButton = New System.Windows.Forms.Button
        Me.CustomPatchButton = New System.Windows.Forms.Button
        Me.DumpButton = New System.Windows.Forms.Button
        Me.FileNamesButton = New System.Windows.Forms.Button
        Me.HighScoresButton = New System.Windows.Forms.Button
        Me.LevelNamesButton = New System.Windows.Forms.Button
        Me.AbortButton = New System.Windows.Forms.Button
        Me.EndButton = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(641, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator1, Me.ReturnToEpisodeSelectionScreenToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(189, 6)
        '
        'ReturnToEpisodeSelectionScreenToolStripMenuItem
        '
        Me.ReturnToEpisodeSelectionScreenToolStripMenuItem.Name = "ReturnToEpisodeSelectionScreenToolStripMenuItem"
        Me.ReturnToEpisodeSelectionScreenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ReturnToEpisodeSelectionScreenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ReturnToEpisodeSelectionScreenToolStripMenuItem.Text = "Select &Episode"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator3, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(164, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "pat"
        Me.SaveFileDialog.FileName = "patch4.pat"
        Me.SaveFileDialog.Filter = "Patch files (*.pat)|*.pat|All files (*.*)|*.*"
        Me.SaveFileDialog.InitialDirectory = "Desktop"
        '
        'MainTextBox
        '
        Me.MainTextBox.AcceptsReturn = True
        Me.MainTextBox.AcceptsTab = True
        Me.MainTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MainTextBox.Location = New System.Drawing.Point(11, 27)
        Me.MainTextBox.Multiline = True
        Me.MainTextBox.Name = "MainTextBox"
        Me.MainTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MainTextBox.Size = New System.Drawing.Size(618, 328)
        Me.MainTextBox.TabIndex = 9
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "pat"
        Me.OpenFileDialog.Filter = "Patch files (*.pat)|*.pat|All files (*.*)|*.*"
        '
        'CheatsButton
        '
        Me.CheatsButton.Location = New System.Drawing.Point(11, 362)
        Me.CheatsButton.Name = "CheatsButton"
        Me.CheatsButton.Size = New System.Drawing.Size(98, 23)
        Me.CheatsButton.TabIndex = 0
        Me.CheatsButton.Text = "Chea&ts"
        Me.CheatsButton.UseVisualStyleBackColor = True
        '
        'CommonPatchesButton
        '
        Me.CommonPatchesButton.Location = New System.Drawing.Point(115, 362)
        Me.CommonPatchesButton.Name = "CommonPatchesButton"
        Me.CommonPatchesButton.Size = New System.Drawing.Size(98, 23)
        Me.CommonPatchesButton.TabIndex = 1
        Me.CommonPatchesButton.Text = "C&ommon Patches"
        Me.CommonPatchesButton.UseVisualStyleBackColor = True
        '
        'CustomPatchButton
        '
        Me.CustomPatchButton.Location = New System.Drawing.Point(219, 362)
        Me.CustomPatchButton.Name = "CustomPatchButton"
        Me.CustomPatchButton.Size = New System.Drawing.Size(98, 23)
        Me.CustomPatchButton.TabIndex = 2
        Me.CustomPatchButton.Text = "&Custom Patch"
        Me.CustomPatchButton.UseVisualStyleBackColor = True
        '
        'DumpButton
        '
        Me.DumpButton.Location = New System.Drawing.Point(323, 362)
        Me.DumpButton.Name = "DumpButton"
        Me.DumpButton.Size = New System.Drawing.Size(98, 23)
        Me.DumpButton.TabIndex = 3
        Me.DumpButton.Text = "&Dump"
        Me.DumpButton.UseVisualStyleBackColor = True
        '
        'FileNamesButton
        '
        Me.FileNamesButton.Location = New System.Drawing.Point(427, 362)
        Me.FileNamesButton.Name = "FileNamesButton"
        Me.FileNamesButton.Size = New System.Drawing.Size(98, 23)
        Me.FileNamesButton.TabIndex = 4
        Me.FileNamesButton.Text = "F&ile Names"
        Me.FileNamesButton.UseVisualStyleBackColor = True
        '
        'HighScoresButton
        '
        Me.HighScoresButton.Location = New System.Drawing.Point(531, 362)
        Me.HighScoresButton.Name = "HighScoresButton"
        Me.HighScoresButton.Size = New System.Drawing.Size(98, 23)
        Me.HighScoresButton.TabIndex = 5
        Me.HighScoresButton.Text = "&High Scores"
        Me.HighScoresButton.UseVisualStyleBackColor = True
        '
        'LevelNamesButton
        '
        Me.LevelNamesButton.Location = New System.Drawing.Point(11, 391)
        Me.LevelNamesButton.Name = "LevelNamesButton"
        Me.LevelNamesButton.Size = New System.Drawing.Size(98, 23)
        Me.LevelNamesButton.TabIndex = 6
        Me.LevelNamesButton.Text = "&Level Names"
        Me.LevelNamesButton.UseVisualStyleBackColor = True
        '
        'AbortButton
        '
        Me.AbortButton.Location = New System.Drawing.Point(115, 391)
        Me.AbortButton.Name = "AbortButton"
        Me.AbortButton.Size = New System.Drawing.Size(98, 23)
        Me.AbortButton.TabIndex = 7
        Me.AbortButton.Text = "A&bort"
        Me.AbortButton.UseVisualStyleBackColor = True
        '
        'EndButton
        '
        Me.EndButton.Location = New System.Drawing.Point(219, 391)
        Me.EndButton.Name = "EndButton"
        Me.EndButton.Size = New System.Drawing.Size(98, 23)
        Me.EndButton.TabIndex = 8
        Me.EndButton.Text = "E&nd"
        Me.EndButton.UseVisualStyleBackColor = True
        '
        'Keen4MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(641, 426)
        Me.Controls.Add(Me.EndButton)
        Me.Controls.Add(Me.AbortButton)
        Me.Controls.Add(Me.LevelNamesButton)
        Me.Controls.Add(Me.HighScoresButton)
        Me.Controls.Add(Me.FileNamesButton)
        Me.Controls.Add(Me.DumpButton)
        Me.Controls.Add(Me.CustomPatchButton)
        Me.Controls.Add(Me.CommonPatchesButton)
        Me.Controls.Add(Me.CheatsButton)
        Me.Controls.Add(Me.MainTextBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Keen4MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The Neural Stunner - Episode 4: Secret of the Oracle"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnToEpisodeSelectionScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheatsButton As System.Windows.Forms.Button
    Friend WithEvents CommonPatchesButton As System.Windows.Forms.Button
    Friend WithEvents CustomPatchButton As System.Windows.Forms.Button
    Friend WithEvents DumpButton As System.Windows.Forms.Button
    Friend WithEvents FileNamesButton As System.Windows.Forms.Button
    Friend WithEvents HighScoresButton As System.Windows.Forms.Button
    Friend WithEvents LevelNamesButton As System.Windows.Forms.Button
    Friend WithEvents AbortButton As System.Windows.Forms.Button
    Friend WithEvents EndButton As System.Windows.Forms.Button
End Class
