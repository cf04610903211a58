<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keen5CheatsDialog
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.WarpCheckBox = New System.Windows.Forms.CheckBox
        Me.VBLsCheckBox = New System.Windows.Forms.CheckBox
        Me.SlowCheckBox = New System.Windows.Forms.CheckBox
        Me.ClippingCheckBox = New System.Windows.Forms.CheckBox
        Me.JumpCheckBox = New System.Windows.Forms.CheckBox
        Me.ItemsCheckBox = New System.Windows.Forms.CheckBox
        Me.GodCheckBox = New System.Windows.Forms.CheckBox
        Me.BorderCheckBox = New System.Windows.Forms.CheckBox
        Me.WorkingCheckBox = New System.Windows.Forms.CheckBox
        Me.DebugCheckBox = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox = New System.Windows.Forms.CheckBox
        Me.F10CheckBox = New System.Windows.Forms.CheckBox
        Me.AllCheckBox = New System.Windows.Forms.CheckBox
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(34, 314)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 14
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
        'WarpCheckBox
        '
        Me.WarpCheckBox.AutoSize = True
        Me.WarpCheckBox.Location = New System.Drawing.Point(12, 265)
        Me.WarpCheckBox.Name = "WarpCheckBox"
        Me.WarpCheckBox.Size = New System.Drawing.Size(186, 17)
        Me.WarpCheckBox.TabIndex = 12
        Me.WarpCheckBox.Text = "Disable level warp cheat (F10+&W)"
        Me.WarpCheckBox.UseVisualStyleBackColor = True
        '
        'VBLsCheckBox
        '
        Me.VBLsCheckBox.AutoSize = True
        Me.VBLsCheckBox.Location = New System.Drawing.Point(12, 242)
        Me.VBLsCheckBox.Name = "VBLsCheckBox"
        Me.VBLsCheckBox.Size = New System.Drawing.Size(185, 17)
        Me.VBLsCheckBox.TabIndex = 11
        Me.VBLsCheckBox.Text = "Disable extra VBLs cheat (F10+&V)"
        Me.VBLsCheckBox.UseVisualStyleBackColor = True
        '
        'SlowCheckBox
        '
        Me.SlowCheckBox.AutoSize = True
        Me.SlowCheckBox.Location = New System.Drawing.Point(12, 219)
        Me.SlowCheckBox.Name = "SlowCheckBox"
        Me.SlowCheckBox.Size = New System.Drawing.Size(189, 17)
        Me.SlowCheckBox.TabIndex = 10
        Me.SlowCheckBox.Text = "Disable slow motion cheat (F10+&S)"
        Me.SlowCheckBox.UseVisualStyleBackColor = True
        '
        'ClippingCheckBox
        '
        Me.ClippingCheckBox.AutoSize = True
        Me.ClippingCheckBox.Location = New System.Drawing.Point(12, 196)
        Me.ClippingCheckBox.Name = "ClippingCheckBox"
        Me.ClippingCheckBox.Size = New System.Drawing.Size(186, 17)
        Me.ClippingCheckBox.TabIndex = 9
        Me.ClippingCheckBox.Text = "Disable no clipping cheat (F10+&N)"
        Me.ClippingCheckBox.UseVisualStyleBackColor = True
        '
        'JumpCheckBox
        '
        Me.JumpCheckBox.AutoSize = True
        Me.JumpCheckBox.Location = New System.Drawing.Point(12, 173)
        Me.JumpCheckBox.Name = "JumpCheckBox"
        Me.JumpCheckBox.Size = New System.Drawing.Size(154, 17)
        Me.JumpCheckBox.TabIndex = 8
        Me.JumpCheckBox.Text = "Disable jump cheat (F10+&J)"
        Me.JumpCheckBox.UseVisualStyleBackColor = True
        '
        'ItemsCheckBox
        '
        Me.ItemsCheckBox.AutoSize = True
        Me.ItemsCheckBox.Location = New System.Drawing.Point(12, 150)
        Me.ItemsCheckBox.Name = "ItemsCheckBox"
        Me.ItemsCheckBox.Size = New System.Drawing.Size(175, 17)
        Me.ItemsCheckBox.TabIndex = 7
        Me.ItemsCheckBox.Text = "Disable free items cheat (F10+&I)"
        Me.ItemsCheckBox.UseVisualStyleBackColor = True
        '
        'GodCheckBox
        '
        Me.GodCheckBox.AutoSize = True
        Me.GodCheckBox.Location = New System.Drawing.Point(12, 127)
        Me.GodCheckBox.Name = "GodCheckBox"
        Me.GodCheckBox.Size = New System.Drawing.Size(184, 17)
        Me.GodCheckBox.TabIndex = 6
        Me.GodCheckBox.Text = "Disable God mode cheat (F10+&G)"
        Me.GodCheckBox.UseVisualStyleBackColor = True
        '
        'BorderCheckBox
        '
        Me.BorderCheckBox.AutoSize = True
        Me.BorderCheckBox.Location = New System.Drawing.Point(12, 104)
        Me.BorderCheckBox.Name = "BorderCheckBox"
        Me.BorderCheckBox.Size = New System.Drawing.Size(190, 17)
        Me.BorderCheckBox.TabIndex = 4
        Me.BorderCheckBox.Text = "Disable border color cheat (F10+&B)"
        Me.BorderCheckBox.UseVisualStyleBackColor = True
        '
        'WorkingCheckBox
        '
        Me.WorkingCheckBox.AutoSize = True
        Me.WorkingCheckBox.Location = New System.Drawing.Point(12, 288)
        Me.WorkingCheckBox.Name = "WorkingCheckBox"
        Me.WorkingCheckBox.Size = New System.Drawing.Size(171, 17)
        Me.WorkingCheckBox.TabIndex = 13
        Me.WorkingCheckBox.Text = "Disable working cheat (F10+&Y)"
        Me.WorkingCheckBox.UseVisualStyleBackColor = True
        '
        'DebugCheckBox
        '
        Me.DebugCheckBox.AutoSize = True
        Me.DebugCheckBox.Location = New System.Drawing.Point(12, 58)
        Me.DebugCheckBox.Name = "DebugCheckBox"
        Me.DebugCheckBox.Size = New System.Drawing.Size(178, 17)
        Me.DebugCheckBox.TabIndex = 2
        Me.DebugCheckBox.Text = "Disable debug &keys (A+2+Enter)"
        Me.DebugCheckBox.UseVisualStyleBackColor = True
        '
        'OptionCheckBox
        '
        Me.OptionCheckBox.AutoSize = True
        Me.OptionCheckBox.Location = New System.Drawing.Point(12, 81)
        Me.OptionCheckBox.Name = "OptionCheckBox"
        Me.OptionCheckBox.Size = New System.Drawing.Size(165, 17)
        Me.OptionCheckBox.TabIndex = 3
        Me.OptionCheckBox.Text = "Disable cheat &option (B+A+T)"
        Me.OptionCheckBox.UseVisualStyleBackColor = True
        '
        'F10CheckBox
        '
        Me.F10CheckBox.AutoSize = True
        Me.F10CheckBox.Location = New System.Drawing.Point(12, 35)
        Me.F10CheckBox.Name = "F10CheckBox"
        Me.F10CheckBox.Size = New System.Drawing.Size(130, 17)
        Me.F10CheckBox.TabIndex = 1
        Me.F10CheckBox.Text = "Disable all &F10 cheats"
        Me.F10CheckBox.UseVisualStyleBackColor = True
        '
        'AllCheckBox
        '
        Me.AllCheckBox.AutoSize = True
        Me.AllCheckBox.Location = New System.Drawing.Point(12, 12)
        Me.AllCheckBox.Name = "AllCheckBox"
        Me.AllCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.AllCheckBox.TabIndex = 0
        Me.AllCheckBox.Text = "Disable &all cheats"
        Me.AllCheckBox.UseVisualStyleBackColor = True
        '
        'Keen5CheatsDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(214, 355)
        Me.Controls.Add(Me.WarpCheckBox)
        Me.Controls.Add(Me.VBLsCheckBox)
        Me.Controls.Add(Me.SlowCheckBox)
        Me.Controls.Add(Me.ClippingCheckBox)
        Me.Controls.Add(Me.JumpCheckBox)
        Me.Controls.Add(Me.ItemsCheckBox)
        Me.Controls.Add(Me.GodCheckBox)
        Me.Controls.Add(Me.BorderCheckBox)
        Me.Controls.Add(Me.WorkingCheckBox)
        Me.Controls.Add(Me.DebugCheckBox)
        Me.Controls.Add(Me.OptionCheckBox)
        Me.Controls.Add(Me.F10CheckBox)
        Me.Controls.Add(Me.AllCheckBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen5CheatsDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cheats"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents WarpCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents VBLsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SlowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClippingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents JumpCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GodCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BorderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WorkingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DebugCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AllCheckBox As System.Windows.Forms.CheckBox
End Class
