<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keen2StatusScreenDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Keen2StatusScreenDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.PressKeyTextBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.KeensLeftTextBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.KeysTextBox = New System.Windows.Forms.TextBox
        Me.CairoTextBox = New System.Windows.Forms.TextBox
        Me.LondonTextBox = New System.Windows.Forms.TextBox
        Me.TargetsSavedTextBox = New System.Windows.Forms.TextBox
        Me.PistolTextBox = New System.Windows.Forms.TextBox
        Me.KeensTextBox = New System.Windows.Forms.TextBox
        Me.ExtraKeenTextBox = New System.Windows.Forms.TextBox
        Me.ScoreTextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SydneyTextBox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.NewYorkTextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ParisTextBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.RomeTextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.MoscowTextBox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.WashDCTextBox = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(115, 527)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 32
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
        'PressKeyTextBox
        '
        Me.PressKeyTextBox.Location = New System.Drawing.Point(209, 473)
        Me.PressKeyTextBox.MaxLength = 18
        Me.PressKeyTextBox.Name = "PressKeyTextBox"
        Me.PressKeyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PressKeyTextBox.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(67, 474)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 15)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "PLE&ASE PRESS A KEY:"
        '
        'KeensLeftTextBox
        '
        Me.KeensLeftTextBox.Location = New System.Drawing.Point(209, 499)
        Me.KeensLeftTextBox.MaxLength = 10
        Me.KeensLeftTextBox.Name = "KeensLeftTextBox"
        Me.KeensLeftTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KeensLeftTextBox.TabIndex = 31
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(67, 500)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 15)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Keens &Left:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(116, 130)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 61
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(68, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 112)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 60
        Me.PictureBox2.TabStop = False
        '
        'KeysTextBox
        '
        Me.KeysTextBox.Location = New System.Drawing.Point(209, 446)
        Me.KeysTextBox.MaxLength = 4
        Me.KeysTextBox.Name = "KeysTextBox"
        Me.KeysTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KeysTextBox.TabIndex = 27
        '
        'CairoTextBox
        '
        Me.CairoTextBox.Location = New System.Drawing.Point(83, 357)
        Me.CairoTextBox.MaxLength = 5
        Me.CairoTextBox.Name = "CairoTextBox"
        Me.CairoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CairoTextBox.TabIndex = 13
        '
        'LondonTextBox
        '
        Me.LondonTextBox.Location = New System.Drawing.Point(83, 330)
        Me.LondonTextBox.MaxLength = 6
        Me.LondonTextBox.Name = "LondonTextBox"
        Me.LondonTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LondonTextBox.TabIndex = 11
        '
        'TargetsSavedTextBox
        '
        Me.TargetsSavedTextBox.Location = New System.Drawing.Point(209, 301)
        Me.TargetsSavedTextBox.MaxLength = 13
        Me.TargetsSavedTextBox.Name = "TargetsSavedTextBox"
        Me.TargetsSavedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TargetsSavedTextBox.TabIndex = 9
        '
        'PistolTextBox
        '
        Me.PistolTextBox.Location = New System.Drawing.Point(209, 274)
        Me.PistolTextBox.MaxLength = 6
        Me.PistolTextBox.Name = "PistolTextBox"
        Me.PistolTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PistolTextBox.TabIndex = 7
        '
        'KeensTextBox
        '
        Me.KeensTextBox.Location = New System.Drawing.Point(209, 247)
        Me.KeensTextBox.MaxLength = 5
        Me.KeensTextBox.Name = "KeensTextBox"
        Me.KeensTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KeensTextBox.TabIndex = 5
        '
        'ExtraKeenTextBox
        '
        Me.ExtraKeenTextBox.Location = New System.Drawing.Point(209, 220)
        Me.ExtraKeenTextBox.MaxLength = 13
        Me.ExtraKeenTextBox.Name = "ExtraKeenTextBox"
        Me.ExtraKeenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ExtraKeenTextBox.TabIndex = 3
        '
        'ScoreTextBox
        '
        Me.ScoreTextBox.Location = New System.Drawing.Point(209, 193)
        Me.ScoreTextBox.MaxLength = 5
        Me.ScoreTextBox.Name = "ScoreTextBox"
        Me.ScoreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ScoreTextBox.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(67, 445)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 19)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "K&EYS:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 358)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "&Cairo:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 331)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "L&ondon:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(67, 300)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "&TARGETS SAVED:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(67, 273)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "P&ISTOL:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(67, 246)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "&KEENS:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(67, 219)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "E&XTRA KEEN AT:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(67, 192)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&SCORE:"
        '
        'SydneyTextBox
        '
        Me.SydneyTextBox.Location = New System.Drawing.Point(82, 383)
        Me.SydneyTextBox.MaxLength = 6
        Me.SydneyTextBox.Name = "SydneyTextBox"
        Me.SydneyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SydneyTextBox.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 384)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 15)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "S&ydney:"
        '
        'NewYorkTextBox
        '
        Me.NewYorkTextBox.Location = New System.Drawing.Point(82, 409)
        Me.NewYorkTextBox.MaxLength = 8
        Me.NewYorkTextBox.Name = "NewYorkTextBox"
        Me.NewYorkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewYorkTextBox.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 410)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 15)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "&New York:"
        '
        'ParisTextBox
        '
        Me.ParisTextBox.Location = New System.Drawing.Point(262, 330)
        Me.ParisTextBox.MaxLength = 5
        Me.ParisTextBox.Name = "ParisTextBox"
        Me.ParisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ParisTextBox.TabIndex = 19
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(189, 331)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 15)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "&Paris:"
        '
        'RomeTextBox
        '
        Me.RomeTextBox.Location = New System.Drawing.Point(262, 356)
        Me.RomeTextBox.MaxLength = 4
        Me.RomeTextBox.Name = "RomeTextBox"
        Me.RomeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RomeTextBox.TabIndex = 21
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(189, 357)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 15)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "&Rome:"
        '
        'MoscowTextBox
        '
        Me.MoscowTextBox.Location = New System.Drawing.Point(262, 382)
        Me.MoscowTextBox.MaxLength = 6
        Me.MoscowTextBox.Name = "MoscowTextBox"
        Me.MoscowTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MoscowTextBox.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(189, 383)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 15)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "&Moscow:"
        '
        'WashDCTextBox
        '
        Me.WashDCTextBox.Location = New System.Drawing.Point(262, 408)
        Me.WashDCTextBox.MaxLength = 9
        Me.WashDCTextBox.Name = "WashDCTextBox"
        Me.WashDCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WashDCTextBox.TabIndex = 25
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(189, 409)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 15)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "&Wash D.C.:"
        '
        'Keen2StatusScreenDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(377, 568)
        Me.Controls.Add(Me.WashDCTextBox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.MoscowTextBox)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.RomeTextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ParisTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.NewYorkTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.SydneyTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PressKeyTextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.KeensLeftTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.KeysTextBox)
        Me.Controls.Add(Me.CairoTextBox)
        Me.Controls.Add(Me.LondonTextBox)
        Me.Controls.Add(Me.TargetsSavedTextBox)
        Me.Controls.Add(Me.PistolTextBox)
        Me.Controls.Add(Me.KeensTextBox)
        Me.Controls.Add(Me.ExtraKeenTextBox)
        Me.Controls.Add(Me.ScoreTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen2StatusScreenDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Status Screen"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PressKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents KeensLeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents KeysTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CairoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LondonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetsSavedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PistolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeensTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraKeenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SydneyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NewYorkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ParisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MoscowTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents WashDCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
