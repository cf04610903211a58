<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Keen3StatusScreenDialog
    Inherits System.Windows.Forms.Form

    ' Clean up any resources being used.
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

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.ScoreTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ExtraKeenTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.KeensTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PistolTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.AnkhTimeTextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.KeyCardsTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PressKeyTextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.KeensLeftTextBox = New System.Windows.Forms.TextBox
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(126, 226)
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&SCORE:"
        '
        'ScoreTextBox
        '
        Me.ScoreTextBox.Location = New System.Drawing.Point(136, 12)
        Me.ScoreTextBox.MaxLength = 5
        Me.ScoreTextBox.Name = "ScoreTextBox"
        Me.ScoreTextBox.Size = New System.Drawing.Size(60, 20)
        Me.ScoreTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "E&XTRA KEEN AT:"
        '
        'ExtraKeenTextBox
        '
        Me.ExtraKeenTextBox.Location = New System.Drawing.Point(136, 38)
        Me.ExtraKeenTextBox.MaxLength = 13
        Me.ExtraKeenTextBox.Name = "ExtraKeenTextBox"
        Me.ExtraKeenTextBox.Size = New System.Drawing.Size(101, 20)
        Me.ExtraKeenTextBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "&KEENS:"
        '
        'KeensTextBox
        '
        Me.KeensTextBox.Location = New System.Drawing.Point(136, 64)
        Me.KeensTextBox.MaxLength = 5
        Me.KeensTextBox.Name = "KeensTextBox"
        Me.KeensTextBox.Size = New System.Drawing.Size(60, 20)
        Me.KeensTextBox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "P&ISTOL:"
        '
        'PistolTextBox
        '
        Me.PistolTextBox.Location = New System.Drawing.Point(136, 90)
        Me.PistolTextBox.MaxLength = 6
        Me.PistolTextBox.Name = "PistolTextBox"
        Me.PistolTextBox.Size = New System.Drawing.Size(60, 20)
        Me.PistolTextBox.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "&ANKH TIME:"
        '
        'AnkhTimeTextBox
        '
        Me.AnkhTimeTextBox.Location = New System.Drawing.Point(136, 116)
        Me.AnkhTimeTextBox.MaxLength = 9
        Me.AnkhTimeTextBox.Name = "AnkhTimeTextBox"
        Me.AnkhTimeTextBox.Size = New System.Drawing.Size(73, 20)
        Me.AnkhTimeTextBox.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "KE&Y CARDS:"
        '
        'KeyCardsTextBox
        '
        Me.KeyCardsTextBox.Location = New System.Drawing.Point(136, 142)
        Me.KeyCardsTextBox.MaxLength = 9
        Me.KeyCardsTextBox.Name = "KeyCardsTextBox"
        Me.KeyCardsTextBox.Size = New System.Drawing.Size(73, 20)
        Me.KeyCardsTextBox.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "PLEASE &PRESS A KEY:"
        '
        'PressKeyTextBox
        '
        Me.PressKeyTextBox.Location = New System.Drawing.Point(136, 168)
        Me.PressKeyTextBox.MaxLength = 18
        Me.PressKeyTextBox.Name = "PressKeyTextBox"
        Me.PressKeyTextBox.Size = New System.Drawing.Size(136, 20)
        Me.PressKeyTextBox.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Keens &Left:"
        '
        'KeensLeftTextBox
        '
        Me.KeensLeftTextBox.Location = New System.Drawing.Point(136, 194)
        Me.KeensLeftTextBox.MaxLength = 10
        Me.KeensLeftTextBox.Name = "KeensLeftTextBox"
        Me.KeensLeftTextBox.Size = New System.Drawing.Size(80, 20)
        Me.KeensLeftTextBox.TabIndex = 15
        '
        'Keen3StatusScreenDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(284, 267)
        Me.Controls.Add(Me.KeensLeftTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PressKeyTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.KeyCardsTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AnkhTimeTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PistolTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KeensTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ExtraKeenTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ScoreTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen3StatusScreenDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Status Screen"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ScoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ExtraKeenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents KeensTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PistolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AnkhTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents KeyCardsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PressKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KeensLeftTextBox As System.Windows.Forms.TextBox

End Class
