<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Keen2HintsDialog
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
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Level8TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Level8TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Level8TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Level8TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Level8TextBox5 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Level8TextBox6 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Level8TextBox7 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Level8TextBox8 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Level10TextBox1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Level10TextBox2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Level10TextBox3 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Level10TextBox4 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Level10TextBox5 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Level10TextBox6 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Level10TextBox7 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Level10TextBox8 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Level10TextBox9 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Level10TextBox10 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Level10TextBox11 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.FooterTextBox = New System.Windows.Forms.TextBox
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(344, 324)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 42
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
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Level &8:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "&1st Line:"
        '
        'Level8TextBox1
        '
        Me.Level8TextBox1.Location = New System.Drawing.Point(78, 32)
        Me.Level8TextBox1.MaxLength = 22
        Me.Level8TextBox1.Name = "Level8TextBox1"
        Me.Level8TextBox1.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "&2nd Line:"
        '
        'Level8TextBox2
        '
        Me.Level8TextBox2.Location = New System.Drawing.Point(78, 58)
        Me.Level8TextBox2.MaxLength = 22
        Me.Level8TextBox2.Name = "Level8TextBox2"
        Me.Level8TextBox2.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox2.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "&3rd Line:"
        '
        'Level8TextBox3
        '
        Me.Level8TextBox3.Location = New System.Drawing.Point(78, 84)
        Me.Level8TextBox3.MaxLength = 22
        Me.Level8TextBox3.Name = "Level8TextBox3"
        Me.Level8TextBox3.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox3.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "&4th Line:"
        '
        'Level8TextBox4
        '
        Me.Level8TextBox4.Location = New System.Drawing.Point(78, 110)
        Me.Level8TextBox4.MaxLength = 22
        Me.Level8TextBox4.Name = "Level8TextBox4"
        Me.Level8TextBox4.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox4.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "&5th Line:"
        '
        'Level8TextBox5
        '
        Me.Level8TextBox5.Location = New System.Drawing.Point(78, 136)
        Me.Level8TextBox5.MaxLength = 22
        Me.Level8TextBox5.Name = "Level8TextBox5"
        Me.Level8TextBox5.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox5.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "&6th Line:"
        '
        'Level8TextBox6
        '
        Me.Level8TextBox6.Location = New System.Drawing.Point(78, 162)
        Me.Level8TextBox6.MaxLength = 22
        Me.Level8TextBox6.Name = "Level8TextBox6"
        Me.Level8TextBox6.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox6.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 191)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "&7th Line:"
        '
        'Level8TextBox7
        '
        Me.Level8TextBox7.Location = New System.Drawing.Point(78, 188)
        Me.Level8TextBox7.MaxLength = 22
        Me.Level8TextBox7.Name = "Level8TextBox7"
        Me.Level8TextBox7.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox7.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "&8th Line:"
        '
        'Level8TextBox8
        '
        Me.Level8TextBox8.Location = New System.Drawing.Point(78, 214)
        Me.Level8TextBox8.MaxLength = 22
        Me.Level8TextBox8.Name = "Level8TextBox8"
        Me.Level8TextBox8.Size = New System.Drawing.Size(164, 20)
        Me.Level8TextBox8.TabIndex = 16
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(260, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Level 1&0:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(260, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "&1st Line:"
        '
        'Level10TextBox1
        '
        Me.Level10TextBox1.Location = New System.Drawing.Point(326, 32)
        Me.Level10TextBox1.MaxLength = 22
        Me.Level10TextBox1.Name = "Level10TextBox1"
        Me.Level10TextBox1.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox1.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(260, 61)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "&2nd Line:"
        '
        'Level10TextBox2
        '
        Me.Level10TextBox2.Location = New System.Drawing.Point(326, 58)
        Me.Level10TextBox2.MaxLength = 22
        Me.Level10TextBox2.Name = "Level10TextBox2"
        Me.Level10TextBox2.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox2.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(260, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "&3rd Line:"
        '
        'Level10TextBox3
        '
        Me.Level10TextBox3.Location = New System.Drawing.Point(326, 84)
        Me.Level10TextBox3.MaxLength = 22
        Me.Level10TextBox3.Name = "Level10TextBox3"
        Me.Level10TextBox3.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox3.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(260, 113)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "&4th Line:"
        '
        'Level10TextBox4
        '
        Me.Level10TextBox4.Location = New System.Drawing.Point(326, 110)
        Me.Level10TextBox4.MaxLength = 22
        Me.Level10TextBox4.Name = "Level10TextBox4"
        Me.Level10TextBox4.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox4.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(260, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "&5th Line:"
        '
        'Level10TextBox5
        '
        Me.Level10TextBox5.Location = New System.Drawing.Point(326, 136)
        Me.Level10TextBox5.MaxLength = 22
        Me.Level10TextBox5.Name = "Level10TextBox5"
        Me.Level10TextBox5.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox5.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(260, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "&6th Line:"
        '
        'Level10TextBox6
        '
        Me.Level10TextBox6.Location = New System.Drawing.Point(326, 162)
        Me.Level10TextBox6.MaxLength = 22
        Me.Level10TextBox6.Name = "Level10TextBox6"
        Me.Level10TextBox6.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox6.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(260, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "&7th Line:"
        '
        'Level10TextBox7
        '
        Me.Level10TextBox7.Location = New System.Drawing.Point(326, 188)
        Me.Level10TextBox7.MaxLength = 22
        Me.Level10TextBox7.Name = "Level10TextBox7"
        Me.Level10TextBox7.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox7.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(260, 217)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "&8th Line:"
        '
        'Level10TextBox8
        '
        Me.Level10TextBox8.Location = New System.Drawing.Point(326, 214)
        Me.Level10TextBox8.MaxLength = 22
        Me.Level10TextBox8.Name = "Level10TextBox8"
        Me.Level10TextBox8.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox8.TabIndex = 33
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(260, 243)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "&9th Line:"
        '
        'Level10TextBox9
        '
        Me.Level10TextBox9.Location = New System.Drawing.Point(326, 240)
        Me.Level10TextBox9.MaxLength = 22
        Me.Level10TextBox9.Name = "Level10TextBox9"
        Me.Level10TextBox9.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox9.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(260, 269)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "&10th Line:"
        '
        'Level10TextBox10
        '
        Me.Level10TextBox10.Location = New System.Drawing.Point(326, 266)
        Me.Level10TextBox10.MaxLength = 22
        Me.Level10TextBox10.Name = "Level10TextBox10"
        Me.Level10TextBox10.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox10.TabIndex = 37
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(260, 295)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 13)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "&11th Line:"
        '
        'Level10TextBox11
        '
        Me.Level10TextBox11.Location = New System.Drawing.Point(326, 292)
        Me.Level10TextBox11.MaxLength = 22
        Me.Level10TextBox11.Name = "Level10TextBox11"
        Me.Level10TextBox11.Size = New System.Drawing.Size(164, 20)
        Me.Level10TextBox11.TabIndex = 39
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 270)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "&Footer:"
        '
        'FooterTextBox
        '
        Me.FooterTextBox.Location = New System.Drawing.Point(78, 267)
        Me.FooterTextBox.MaxLength = 12
        Me.FooterTextBox.Name = "FooterTextBox"
        Me.FooterTextBox.Size = New System.Drawing.Size(94, 20)
        Me.FooterTextBox.TabIndex = 41
        '
        'Keen2HintsDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(502, 365)
        Me.Controls.Add(Me.FooterTextBox)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Level10TextBox11)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Level10TextBox10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Level10TextBox9)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Level10TextBox8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Level10TextBox7)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Level10TextBox6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Level10TextBox5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Level10TextBox4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Level10TextBox3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Level10TextBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Level10TextBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Level8TextBox8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Level8TextBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Level8TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Level8TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Level8TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Level8TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Level8TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Level8TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen2HintsDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hints"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Level8TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Level10TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents FooterTextBox As System.Windows.Forms.TextBox

End Class
