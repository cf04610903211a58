<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartForm))
        Me.Keen1Button = New System.Windows.Forms.Button()
        Me.Keen2Button = New System.Windows.Forms.Button()
        Me.Keen3Button = New System.Windows.Forms.Button()
        Me.Keen4Button = New System.Windows.Forms.Button()
        Me.Keen5Button = New System.Windows.Forms.Button()
        Me.Keen6Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Keen1Button
        '
        Me.Keen1Button.Location = New System.Drawing.Point(12, 82)
        Me.Keen1Button.Name = "Keen1Button"
        Me.Keen1Button.Size = New System.Drawing.Size(100, 36)
        Me.Keen1Button.TabIndex = 0
        Me.Keen1Button.Text = "Commander Keen Episode &1"
        Me.Keen1Button.UseVisualStyleBackColor = True
        '
        'Keen2Button
        '
        Me.Keen2Button.Location = New System.Drawing.Point(118, 82)
        Me.Keen2Button.Name = "Keen2Button"
        Me.Keen2Button.Size = New System.Drawing.Size(100, 36)
        Me.Keen2Button.TabIndex = 1
        Me.Keen2Button.Text = "Commander Keen Episode &2"
        Me.Keen2Button.UseVisualStyleBackColor = True
        '
        'Keen3Button
        '
        Me.Keen3Button.Location = New System.Drawing.Point(224, 82)
        Me.Keen3Button.Name = "Keen3Button"
        Me.Keen3Button.Size = New System.Drawing.Size(100, 36)
        Me.Keen3Button.TabIndex = 2
        Me.Keen3Button.Text = "Commander Keen Episode &3"
        Me.Keen3Button.UseVisualStyleBackColor = True
        '
        'Keen4Button
        '
        Me.Keen4Button.Location = New System.Drawing.Point(330, 82)
        Me.Keen4Button.Name = "Keen4Button"
        Me.Keen4Button.Size = New System.Drawing.Size(100, 36)
        Me.Keen4Button.TabIndex = 3
        Me.Keen4Button.Text = "Commander Keen Episode &4"
        Me.Keen4Button.UseVisualStyleBackColor = True
        '
        'Keen5Button
        '
        Me.Keen5Button.Location = New System.Drawing.Point(436, 82)
        Me.Keen5Button.Name = "Keen5Button"
        Me.Keen5Button.Size = New System.Drawing.Size(100, 36)
        Me.Keen5Button.TabIndex = 4
        Me.Keen5Button.Text = "Commander Keen Episode &5"
        Me.Keen5Button.UseVisualStyleBackColor = True
        '
        'Keen6Button
        '
        Me.Keen6Button.Location = New System.Drawing.Point(542, 82)
        Me.Keen6Button.Name = "Keen6Button"
        Me.Keen6Button.Size = New System.Drawing.Size(100, 36)
        Me.Keen6Button.TabIndex = 5
        Me.Keen6Button.Text = "Commander Keen Episode &6"
        Me.Keen6Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(179, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Welcome to The Neural Stunner!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(143, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(370, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Which episode would you like to create a patch for?"
        '
        'StartForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 130)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Keen6Button)
        Me.Controls.Add(Me.Keen5Button)
        Me.Controls.Add(Me.Keen4Button)
        Me.Controls.Add(Me.Keen3Button)
        Me.Controls.Add(Me.Keen2Button)
        Me.Controls.Add(Me.Keen1Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StartForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The Neural Stunner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Keen1Button As System.Windows.Forms.Button
    Friend WithEvents Keen2Button As System.Windows.Forms.Button
    Friend WithEvents Keen3Button As System.Windows.Forms.Button
    Friend WithEvents Keen4Button As System.Windows.Forms.Button
    Friend WithEvents Keen5Button As System.Windows.Forms.Button
    Friend WithEvents Keen6Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
