<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadiozSettings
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
        Me.CloseButton = New System.Windows.Forms.Button
        Me.TopMostCheckBox = New System.Windows.Forms.CheckBox
        Me.SwitchViewCheckBox = New System.Windows.Forms.CheckBox
        Me.OptionTwoCheckBox = New System.Windows.Forms.CheckBox
        Me.AutoStartCheckBox = New System.Windows.Forms.CheckBox
        Me.Divider = New Radioz.Separator
        Me.BringToFrontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartsMinimizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdjustVolumeAutomaticallyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowEqualizerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CloseButton.Location = New System.Drawing.Point(87, 112)
        Me.CloseButton.Name = "Button1"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.Text = "بستن"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'TopMostCheckBox
        '
        Me.TopMostCheckBox.AutoSize = True
        Me.TopMostCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.TopMostCheckBox.Location = New System.Drawing.Point(12, 79)
        Me.TopMostCheckBox.Name = "CheckBox4"
        Me.TopMostCheckBox.Size = New System.Drawing.Size(94, 18)
        Me.TopMostCheckBox.TabIndex = 5
        Me.TopMostCheckBox.Text = "نمایش همیشه روها"
        Me.TopMostCheckBox.UseVisualStyleBackColor = True
        '
        'SwitchViewCheckBox
        '
        Me.SwitchViewCheckBox.AutoSize = True
        Me.SwitchViewCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SwitchViewCheckBox.Location = New System.Drawing.Point(12, 56)
        Me.SwitchViewCheckBox.Name = "CheckBox3"
        Me.SwitchViewCheckBox.Size = New System.Drawing.Size(146, 18)
        Me.SwitchViewCheckBox.TabIndex = 4
        Me.SwitchViewCheckBox.Text = "نمایش به صورت شیشه‌ای"
        Me.SwitchViewCheckBox.UseVisualStyleBackColor = True
        '
        'OptionTwoCheckBox
        '
        Me.OptionTwoCheckBox.AutoSize = True
        Me.OptionTwoCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OptionTwoCheckBox.Location = New System.Drawing.Point(12, 33)
        Me.OptionTwoCheckBox.Name = "CheckBox2"
        Me.OptionTwoCheckBox.Size = New System.Drawing.Size(139, 18)
        Me.OptionTwoCheckBox.TabIndex = 1
        Me.OptionTwoCheckBox.Text = "نمایش نوار پیشرفت زیر"
        Me.OptionTwoCheckBox.UseVisualStyleBackColor = True
        '
        'AutoStartCheckBox
        '
        Me.AutoStartCheckBox.AutoSize = True
        Me.AutoStartCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.AutoStartCheckBox.Location = New System.Drawing.Point(12, 9)
        Me.AutoStartCheckBox.Name = "CheckBox1"
        Me.AutoStartCheckBox.Size = New System.Drawing.Size(140, 18)
        Me.AutoStartCheckBox.TabIndex = 0
        Me.AutoStartCheckBox.Text = "شروع بعد از اجرای ویندوز"
        Me.AutoStartCheckBox.UseVisualStyleBackColor = True
        '
        'Divider
        '
        Me.Divider.Location = New System.Drawing.Point(12, 104)
        Me.Divider.Name = "Separator1"
        Me.Divider.Size = New System.Drawing.Size(150, 2)
        Me.Divider.TabIndex = 3
        '
        'RadiozSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(175, 144)
        Me.Controls.Add(Me.TopMostCheckBox)
        Me.Controls.Add(Me.SwitchViewCheckBox)
        Me.Controls.Add(Me.Divider)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.OptionTwoCheckBox)
        Me.Controls.Add(Me.AutoStartCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RadiozSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AutoStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionTwoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents Divider As Radioz.Separator
    Friend WithEvents SwitchViewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TopMostCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BringToFrontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartsMinimizedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustVolumeAutomaticallyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowEqualizerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
