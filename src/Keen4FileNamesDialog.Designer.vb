<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keen4FileNamesDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.MapheadTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GamemapsTextBox = New System.Windows.Forms.TextBox()
        Me.EGAHeadTextBox = New System.Windows.Forms.TextBox()
        Me.EGAGraphTextBox = New System.Windows.Forms.TextBox()
        Me.EGADictTextBox = New System.Windows.Forms.TextBox()
        Me.AudiohedTextBox = New System.Windows.Forms.TextBox()
        Me.AudiodctTextBox = New System.Windows.Forms.TextBox()
        Me.AudioTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(31, 221)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 16
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'MapheadTextBox
        '
        Me.MapheadTextBox.Location = New System.Drawing.Point(93, 191)
        Me.MapheadTextBox.Name = "MapheadTextBox"
        Me.MapheadTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MapheadTextBox.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "EGAD&ICT:"
        '
        'GamemapsTextBox
        '
        Me.GamemapsTextBox.Location = New System.Drawing.Point(93, 165)
        Me.GamemapsTextBox.Name = "GamemapsTextBox"
        Me.GamemapsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GamemapsTextBox.TabIndex = 13
        '
        'EGAHeadTextBox
        '
        Me.EGAHeadTextBox.Location = New System.Drawing.Point(93, 139)
        Me.EGAHeadTextBox.Name = "EGAHeadTextBox"
        Me.EGAHeadTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EGAHeadTextBox.TabIndex = 11
        '
        'EGAGraphTextBox
        '
        Me.EGAGraphTextBox.Location = New System.Drawing.Point(93, 113)
        Me.EGAGraphTextBox.Name = "EGAGraphTextBox"
        Me.EGAGraphTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EGAGraphTextBox.TabIndex = 9
        '
        'EGADictTextBox
        '
        Me.EGADictTextBox.Location = New System.Drawing.Point(93, 87)
        Me.EGADictTextBox.Name = "EGADictTextBox"
        Me.EGADictTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EGADictTextBox.TabIndex = 7
        '
        'AudiohedTextBox
        '
        Me.AudiohedTextBox.Location = New System.Drawing.Point(93, 61)
        Me.AudiohedTextBox.Name = "AudiohedTextBox"
        Me.AudiohedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AudiohedTextBox.TabIndex = 5
        '
        'AudiodctTextBox
        '
        Me.AudiodctTextBox.Location = New System.Drawing.Point(93, 35)
        Me.AudiodctTextBox.Name = "AudiodctTextBox"
        Me.AudiodctTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AudiodctTextBox.TabIndex = 3
        '
        'AudioTextBox
        '
        Me.AudioTextBox.Location = New System.Drawing.Point(93, 12)
        Me.AudioTextBox.Name = "AudioTextBox"
        Me.AudioTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AudioTextBox.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "AUDIOD&CT:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "MA&PHEAD:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "&EGAHEAD:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "AUDIO&HED:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "&AUDIO:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "EGA&GRAPH:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "GAME&MAPS:"
        '
        'Keen4FileNamesDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(208, 262)
        Me.Controls.Add(Me.MapheadTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GamemapsTextBox)
        Me.Controls.Add(Me.EGAHeadTextBox)
        Me.Controls.Add(Me.EGAGraphTextBox)
        Me.Controls.Add(Me.EGADictTextBox)
        Me.Controls.Add(Me.AudiohedTextBox)
        Me.Controls.Add(Me.AudiodctTextBox)
        Me.Controls.Add(Me.AudioTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen4FileNamesDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "File Names"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents MapheadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GamemapsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EGAHeadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EGAGraphTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EGADictTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AudiohedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AudiodctTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AudioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
