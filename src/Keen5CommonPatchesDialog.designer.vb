<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keen5CommonPatchesDialog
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
        Me.DemoCheckBox = New System.Windows.Forms.CheckBox()
        Me.PogoHardCheckBox = New System.Windows.Forms.CheckBox()
        Me.PogoEasyCheckBox = New System.Windows.Forms.CheckBox()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(104, 83)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 3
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
        'DemoCheckBox
        '
        Me.DemoCheckBox.AutoSize = True
        Me.DemoCheckBox.Location = New System.Drawing.Point(10, 12)
        Me.DemoCheckBox.Name = "DemoCheckBox"
        Me.DemoCheckBox.Size = New System.Drawing.Size(226, 17)
        Me.DemoCheckBox.TabIndex = 2
        Me.DemoCheckBox.Text = "Disable two-button firing in &demo recording"
        Me.DemoCheckBox.UseVisualStyleBackColor = True
        '
        'PogoHardCheckBox
        '
        Me.PogoHardCheckBox.AutoSize = True
        Me.PogoHardCheckBox.Location = New System.Drawing.Point(10, 58)
        Me.PogoHardCheckBox.Name = "PogoHardCheckBox"
        Me.PogoHardCheckBox.Size = New System.Drawing.Size(334, 17)
        Me.PogoHardCheckBox.TabIndex = 1
        Me.PogoHardCheckBox.Text = "Make Keen pogo the same height in &medium and hard as in easy "
        Me.PogoHardCheckBox.UseVisualStyleBackColor = True
        '
        'PogoEasyCheckBox
        '
        Me.PogoEasyCheckBox.AutoSize = True
        Me.PogoEasyCheckBox.Location = New System.Drawing.Point(10, 35)
        Me.PogoEasyCheckBox.Name = "PogoEasyCheckBox"
        Me.PogoEasyCheckBox.Size = New System.Drawing.Size(331, 17)
        Me.PogoEasyCheckBox.TabIndex = 0
        Me.PogoEasyCheckBox.Text = "Make Keen pogo the same height in &easy as in medium and hard"
        Me.PogoEasyCheckBox.UseVisualStyleBackColor = True
        '
        'Keen5CommonPatchesDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(354, 124)
        Me.Controls.Add(Me.DemoCheckBox)
        Me.Controls.Add(Me.PogoHardCheckBox)
        Me.Controls.Add(Me.PogoEasyCheckBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Keen5CommonPatchesDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Common Patches"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents DemoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PogoHardCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PogoEasyCheckBox As System.Windows.Forms.CheckBox

End Class
