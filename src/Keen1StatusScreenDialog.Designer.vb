<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keen1StatusScreenDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Keen1StatusScreenDialog))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ChargeTextBox = New System.Windows.Forms.TextBox()
        Me.KeycardsTextBox = New System.Windows.Forms.TextBox()
        Me.PogoTextBox = New System.Windows.Forms.TextBox()
        Me.RaygunTextBox = New System.Windows.Forms.TextBox()
        Me.ShipPartsTextBox = New System.Windows.Forms.TextBox()
        Me.KeensTextBox = New System.Windows.Forms.TextBox()
        Me.ExtraKeenTextBox = New System.Windows.Forms.TextBox()
        Me.ScoreTextBox = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KeensLeftTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PressKeyTextBox = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(241, 121)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 38
        Me.PictureBox2.TabStop = False
        '
        'ChargeTextBox
        '
        Me.ChargeTextBox.Location = New System.Drawing.Point(153, 382)
        Me.ChargeTextBox.MaxLength = 6
        Me.ChargeTextBox.Name = "ChargeTextBox"
        Me.ChargeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChargeTextBox.TabIndex = 15
        '
        'KeycardsTextBox
        '
        Me.KeycardsTextBox.Location = New System.Drawing.Point(153, 355)
        Me.KeycardsTextBox.MaxLength = 8
        Me.KeycardsTextBox.Name = "KeycardsTextBox"
        Me.KeycardsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KeycardsTextBox.TabIndex = 13
        '
        'PogoTextBox
        '
        Me.PogoTextBox.Location = New System.Drawing.Point(153, 328)
        Me.PogoTextBox.MaxLength = 4
        Me.PogoTextBox.Name = "PogoTextBox"
        Me.PogoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PogoTextBox.TabIndex = 11
        '
        'RaygunTextBox
        '
        Me.RaygunTextBox.Location = New System.Drawing.Point(153, 301)
        Me.RaygunTextBox.MaxLength = 6
        Me.RaygunTextBox.Name = "RaygunTextBox"
        Me.RaygunTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RaygunTextBox.TabIndex = 9
        '
        'ShipPartsTextBox
        '
        Me.ShipPartsTextBox.Location = New System.Drawing.Point(153, 274)
        Me.ShipPartsTextBox.MaxLength = 10
        Me.ShipPartsTextBox.Name = "ShipPartsTextBox"
        Me.ShipPartsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ShipPartsTextBox.TabIndex = 7
        '
        'KeensTextBox
        '
        Me.KeensTextBox.Location = New System.Drawing.Point(153, 247)
        Me.KeensTextBox.MaxLength = 5
        Me.KeensTextBox.Name = "KeensTextBox"
        Me.KeensTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KeensTextBox.TabIndex = 5
        '
        'ExtraKeenTextBox
        '
        Me.ExtraKeenTextBox.Location = New System.Drawing.Point(153, 220)
        Me.ExtraKeenTextBox.MaxLength = 13
        Me.ExtraKeenTextBox.Name = "ExtraKeenTextBox"
        Me.ExtraKeenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ExtraKeenTextBox.TabIndex = 3
        '
        'ScoreTextBox
        '
        Me.ScoreTextBox.Location = New System.Drawing.Point(153, 193)
        Me.ScoreTextBox.MaxLength = 5
        Me.ScoreTextBox.Name = "ScoreTextBox"
        Me.ScoreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ScoreTextBox.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(59, 465)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 20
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
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 381)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 19)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "&CHARGE:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 354)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "KE&YCARDS:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 327)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "&POGO:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 300)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "&RAYGUN:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 273)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "S&HIP PARTS:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 246)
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
        Me.Label2.Location = New System.Drawing.Point(11, 219)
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
        Me.Label1.Location = New System.Drawing.Point(11, 192)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&SCORE:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(60, 139)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 436)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 15)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Keens &Left:"
        '
        'KeensLeftTextBox
        '
        Me.KeensLeftTextBox.Location = New System.Drawing.Point(153, 435)
        Me.KeensLeftTextBox.MaxLength = 10
        Me.KeensLeftTextBox.Name = "KeensLeftTextBox"
        Me.KeensLeftTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KeensLeftTextBox.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(11, 410)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 15)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "PL&EASE PRESS A KEY:"
        '
        'PressKeyTextBox
        '
        Me.PressKeyTextBox.Location = New System.Drawing.Point(153, 409)
        Me.PressKeyTextBox.MaxLength = 18
        Me.PressKeyTextBox.Name = "PressKeyTextBox"
        Me.PressKeyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PressKeyTextBox.TabIndex = 17
        '
        'Keen1StatusScreenDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(264, 506)
        Me.Controls.Add(Me.PressKeyTextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.KeensLeftTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ChargeTextBox)
        Me.Controls.Add(Me.KeycardsTextBox)
        Me.Controls.Add(Me.PogoTextBox)
        Me.Controls.Add(Me.RaygunTextBox)
        Me.Controls.Add(Me.ShipPartsTextBox)
        Me.Controls.Add(Me.KeensTextBox)
        Me.Controls.Add(Me.ExtraKeenTextBox)
        Me.Controls.Add(Me.ScoreTextBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen1StatusScreenDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Status Screen"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ChargeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeycardsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PogoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RaygunTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipPartsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeensTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraKeenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KeensLeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PressKeyTextBox As System.Windows.Forms.TextBox

End Class
