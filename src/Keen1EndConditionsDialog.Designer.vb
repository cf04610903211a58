<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Keen1EndConditionsDialog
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
        Me.JoystickCheckBox = New System.Windows.Forms.CheckBox
        Me.BatteryCheckBox = New System.Windows.Forms.CheckBox
        Me.VacuumCheckBox = New System.Windows.Forms.CheckBox
        Me.EverclearCheckBox = New System.Windows.Forms.CheckBox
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(82, 110)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 4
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
        'JoystickCheckBox
        '
        Me.JoystickCheckBox.AutoSize = True
        Me.JoystickCheckBox.Location = New System.Drawing.Point(12, 12)
        Me.JoystickCheckBox.Name = "JoystickCheckBox"
        Me.JoystickCheckBox.Size = New System.Drawing.Size(180, 17)
        Me.JoystickCheckBox.TabIndex = 0
        Me.JoystickCheckBox.Text = "&Joystick not needed to win"
        Me.JoystickCheckBox.UseVisualStyleBackColor = True
        '
        'BatteryCheckBox
        '
        Me.BatteryCheckBox.AutoSize = True
        Me.BatteryCheckBox.Location = New System.Drawing.Point(12, 35)
        Me.BatteryCheckBox.Name = "BatteryCheckBox"
        Me.BatteryCheckBox.Size = New System.Drawing.Size(174, 17)
        Me.BatteryCheckBox.TabIndex = 1
        Me.BatteryCheckBox.Text = "&Battery not needed to win"
        Me.BatteryCheckBox.UseVisualStyleBackColor = True
        '
        'VacuumCheckBox
        '
        Me.VacuumCheckBox.AutoSize = True
        Me.VacuumCheckBox.Location = New System.Drawing.Point(12, 58)
        Me.VacuumCheckBox.Name = "VacuumCheckBox"
        Me.VacuumCheckBox.Size = New System.Drawing.Size(216, 17)
        Me.VacuumCheckBox.TabIndex = 2
        Me.VacuumCheckBox.Text = "&Vacuum cleaner not needed to win"
        Me.VacuumCheckBox.UseVisualStyleBackColor = True
        '
        'EverclearCheckBox
        '
        Me.EverclearCheckBox.AutoSize = True
        Me.EverclearCheckBox.Location = New System.Drawing.Point(12, 81)
        Me.EverclearCheckBox.Name = "EverclearCheckBox"
        Me.EverclearCheckBox.Size = New System.Drawing.Size(186, 17)
        Me.EverclearCheckBox.TabIndex = 3
        Me.EverclearCheckBox.Text = "&Everclear not needed to win"
        Me.EverclearCheckBox.UseVisualStyleBackColor = True
        '
        'Keen1EndConditionsDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(240, 151)
        Me.Controls.Add(Me.EverclearCheckBox)
        Me.Controls.Add(Me.VacuumCheckBox)
        Me.Controls.Add(Me.BatteryCheckBox)
        Me.Controls.Add(Me.JoystickCheckBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen1EndConditionsDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "End Conditions"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents JoystickCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BatteryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents VacuumCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EverclearCheckBox As System.Windows.Forms.CheckBox

End Class
