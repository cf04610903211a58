<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keen3MenuDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Keen3MenuDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ArrowsTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RestartDemoTextBox = New System.Windows.Forms.TextBox()
        Me.PreviewsTextBox = New System.Windows.Forms.TextBox()
        Me.OrderingInfoTextBox = New System.Windows.Forms.TextBox()
        Me.HighScoresTextBox = New System.Windows.Forms.TextBox()
        Me.AboutIdTextBox = New System.Windows.Forms.TextBox()
        Me.StoryTextBox = New System.Windows.Forms.TextBox()
        Me.ContinueGameTextBox = New System.Windows.Forms.TextBox()
        Me.NewGameTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(100, 465)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(72, 433)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 15)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "&Use the arrows:"
        '
        'ArrowsTextBox
        '
        Me.ArrowsTextBox.Location = New System.Drawing.Point(175, 432)
        Me.ArrowsTextBox.MaxLength = 14
        Me.ArrowsTextBox.Name = "ArrowsTextBox"
        Me.ArrowsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ArrowsTextBox.TabIndex = 56
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(320, 200)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 57
        Me.PictureBox2.TabStop = False
        '
        'RestartDemoTextBox
        '
        Me.RestartDemoTextBox.Location = New System.Drawing.Point(175, 406)
        Me.RestartDemoTextBox.MaxLength = 12
        Me.RestartDemoTextBox.Name = "RestartDemoTextBox"
        Me.RestartDemoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RestartDemoTextBox.TabIndex = 54
        '
        'PreviewsTextBox
        '
        Me.PreviewsTextBox.Location = New System.Drawing.Point(175, 380)
        Me.PreviewsTextBox.MaxLength = 9
        Me.PreviewsTextBox.Name = "PreviewsTextBox"
        Me.PreviewsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PreviewsTextBox.TabIndex = 52
        '
        'OrderingInfoTextBox
        '
        Me.OrderingInfoTextBox.Location = New System.Drawing.Point(175, 353)
        Me.OrderingInfoTextBox.MaxLength = 13
        Me.OrderingInfoTextBox.Name = "OrderingInfoTextBox"
        Me.OrderingInfoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OrderingInfoTextBox.TabIndex = 50
        '
        'HighScoresTextBox
        '
        Me.HighScoresTextBox.Location = New System.Drawing.Point(175, 326)
        Me.HighScoresTextBox.MaxLength = 11
        Me.HighScoresTextBox.Name = "HighScoresTextBox"
        Me.HighScoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HighScoresTextBox.TabIndex = 48
        '
        'AboutIdTextBox
        '
        Me.AboutIdTextBox.Location = New System.Drawing.Point(175, 299)
        Me.AboutIdTextBox.MaxLength = 11
        Me.AboutIdTextBox.Name = "AboutIdTextBox"
        Me.AboutIdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AboutIdTextBox.TabIndex = 46
        '
        'StoryTextBox
        '
        Me.StoryTextBox.Location = New System.Drawing.Point(175, 272)
        Me.StoryTextBox.MaxLength = 5
        Me.StoryTextBox.Name = "StoryTextBox"
        Me.StoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StoryTextBox.TabIndex = 44
        '
        'ContinueGameTextBox
        '
        Me.ContinueGameTextBox.Location = New System.Drawing.Point(175, 245)
        Me.ContinueGameTextBox.MaxLength = 13
        Me.ContinueGameTextBox.Name = "ContinueGameTextBox"
        Me.ContinueGameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ContinueGameTextBox.TabIndex = 42
        '
        'NewGameTextBox
        '
        Me.NewGameTextBox.Location = New System.Drawing.Point(175, 218)
        Me.NewGameTextBox.MaxLength = 8
        Me.NewGameTextBox.Name = "NewGameTextBox"
        Me.NewGameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewGameTextBox.TabIndex = 40
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(72, 407)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 19)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "&Restart Demo:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(72, 381)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 15)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "&Previews!:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(72, 354)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 15)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "&Ordering Info:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(72, 327)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 15)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "&High Scores:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(72, 300)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 15)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "&About ID...:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(72, 273)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "&Story:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(72, 246)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 15)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "&Continue Game:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(72, 219)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 15)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "&New Game:"
        '
        'Keen3MenuDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(347, 506)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ArrowsTextBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.RestartDemoTextBox)
        Me.Controls.Add(Me.PreviewsTextBox)
        Me.Controls.Add(Me.OrderingInfoTextBox)
        Me.Controls.Add(Me.HighScoresTextBox)
        Me.Controls.Add(Me.AboutIdTextBox)
        Me.Controls.Add(Me.StoryTextBox)
        Me.Controls.Add(Me.ContinueGameTextBox)
        Me.Controls.Add(Me.NewGameTextBox)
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
        Me.Name = "Keen3MenuDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Menu"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ArrowsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RestartDemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PreviewsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderingInfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HighScoresTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AboutIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContinueGameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewGameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
