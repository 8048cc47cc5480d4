<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetTimerDialog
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TimeGroupBox = New System.Windows.Forms.GroupBox
        Me.MinutesLabel = New System.Windows.Forms.Label
        Me.MinutesNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.HoursLabel = New System.Windows.Forms.Label
        Me.HoursNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.AfterRadioButton = New System.Windows.Forms.RadioButton
        Me.AtTimeRadioButton = New System.Windows.Forms.RadioButton
        Me.DateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TypeGroupBox = New System.Windows.Forms.GroupBox
        Me.StandbyRadioButton = New System.Windows.Forms.RadioButton
        Me.HibernateRadioButton = New System.Windows.Forms.RadioButton
        Me.LogOffRadioButton = New System.Windows.Forms.RadioButton
        Me.RestartRadioButton = New System.Windows.Forms.RadioButton
        Me.ShutDownRadioButton = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TimeGroupBox.SuspendLayout()
        CType(Me.MinutesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoursNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TypeGroupBox.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(150, 185)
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
        'TimeGroupBox
        '
        Me.TimeGroupBox.Controls.Add(Me.MinutesLabel)
        Me.TimeGroupBox.Controls.Add(Me.MinutesNumericUpDown)
        Me.TimeGroupBox.Controls.Add(Me.HoursLabel)
        Me.TimeGroupBox.Controls.Add(Me.HoursNumericUpDown)
        Me.TimeGroupBox.Controls.Add(Me.AfterRadioButton)
        Me.TimeGroupBox.Controls.Add(Me.AtTimeRadioButton)
        Me.TimeGroupBox.Controls.Add(Me.DateTimePicker)
        Me.TimeGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.TimeGroupBox.Name = "TimeGroupBox"
        Me.TimeGroupBox.Size = New System.Drawing.Size(284, 71)
        Me.TimeGroupBox.TabIndex = 1
        Me.TimeGroupBox.TabStop = False
        Me.TimeGroupBox.Text = "Shut down..."
        '
        'MinutesLabel
        '
        Me.MinutesLabel.AutoSize = True
        Me.MinutesLabel.Location = New System.Drawing.Point(185, 47)
        Me.MinutesLabel.Name = "MinutesLabel"
        Me.MinutesLabel.Size = New System.Drawing.Size(43, 13)
        Me.MinutesLabel.TabIndex = 8
        Me.MinutesLabel.Text = "minutes"
        '
        'MinutesNumericUpDown
        '
        Me.MinutesNumericUpDown.Enabled = False
        Me.MinutesNumericUpDown.Location = New System.Drawing.Point(143, 45)
        Me.MinutesNumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.MinutesNumericUpDown.Name = "MinutesNumericUpDown"
        Me.MinutesNumericUpDown.Size = New System.Drawing.Size(36, 20)
        Me.MinutesNumericUpDown.TabIndex = 7
        '
        'HoursLabel
        '
        Me.HoursLabel.AutoSize = True
        Me.HoursLabel.Location = New System.Drawing.Point(101, 47)
        Me.HoursLabel.Name = "HoursLabel"
        Me.HoursLabel.Size = New System.Drawing.Size(36, 13)
        Me.HoursLabel.TabIndex = 6
        Me.HoursLabel.Text = "hours,"
        '
        'HoursNumericUpDown
        '
        Me.HoursNumericUpDown.Enabled = False
        Me.HoursNumericUpDown.Location = New System.Drawing.Point(59, 45)
        Me.HoursNumericUpDown.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.HoursNumericUpDown.Name = "HoursNumericUpDown"
        Me.HoursNumericUpDown.Size = New System.Drawing.Size(36, 20)
        Me.HoursNumericUpDown.TabIndex = 5
        '
        'AfterRadioButton
        '
        Me.AfterRadioButton.AutoSize = True
        Me.AfterRadioButton.Location = New System.Drawing.Point(6, 45)
        Me.AfterRadioButton.Name = "AfterRadioButton"
        Me.AfterRadioButton.Size = New System.Drawing.Size(47, 17)
        Me.AfterRadioButton.TabIndex = 4
        Me.AfterRadioButton.TabStop = True
        Me.AfterRadioButton.Text = "After"
        Me.AfterRadioButton.UseVisualStyleBackColor = True
        '
        'AtTimeRadioButton
        '
        Me.AtTimeRadioButton.AutoSize = True
        Me.AtTimeRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.AtTimeRadioButton.Name = "AtTimeRadioButton"
        Me.AtTimeRadioButton.Size = New System.Drawing.Size(78, 17)
        Me.AtTimeRadioButton.TabIndex = 3
        Me.AtTimeRadioButton.TabStop = True
        Me.AtTimeRadioButton.Text = "At the time:"
        Me.AtTimeRadioButton.UseVisualStyleBackColor = True
        '
        'DateTimePicker
        '
        Me.DateTimePicker.CustomFormat = "h:mm:ss tt ddd, MMM d, yyyy"
        Me.DateTimePicker.Enabled = False
        Me.DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker.Location = New System.Drawing.Point(90, 19)
        Me.DateTimePicker.Name = "DateTimePicker"
        Me.DateTimePicker.ShowUpDown = True
        Me.DateTimePicker.Size = New System.Drawing.Size(188, 20)
        Me.DateTimePicker.TabIndex = 2
        '
        'TypeGroupBox
        '
        Me.TypeGroupBox.Controls.Add(Me.StandbyRadioButton)
        Me.TypeGroupBox.Controls.Add(Me.HibernateRadioButton)
        Me.TypeGroupBox.Controls.Add(Me.LogOffRadioButton)
        Me.TypeGroupBox.Controls.Add(Me.RestartRadioButton)
        Me.TypeGroupBox.Controls.Add(Me.ShutDownRadioButton)
        Me.TypeGroupBox.Location = New System.Drawing.Point(12, 89)
        Me.TypeGroupBox.Name = "TypeGroupBox"
        Me.TypeGroupBox.Size = New System.Drawing.Size(284, 89)
        Me.TypeGroupBox.TabIndex = 2
        Me.TypeGroupBox.TabStop = False
        Me.TypeGroupBox.Text = "Do the following..."
        '
        'StandbyRadioButton
        '
        Me.StandbyRadioButton.AutoSize = True
        Me.StandbyRadioButton.Location = New System.Drawing.Point(127, 42)
        Me.StandbyRadioButton.Name = "StandbyRadioButton"
        Me.StandbyRadioButton.Size = New System.Drawing.Size(64, 17)
        Me.StandbyRadioButton.TabIndex = 6
        Me.StandbyRadioButton.TabStop = True
        Me.StandbyRadioButton.Text = "Standby"
        Me.StandbyRadioButton.UseVisualStyleBackColor = True
        '
        'HibernateRadioButton
        '
        Me.HibernateRadioButton.AutoSize = True
        Me.HibernateRadioButton.Location = New System.Drawing.Point(127, 19)
        Me.HibernateRadioButton.Name = "HibernateRadioButton"
        Me.HibernateRadioButton.Size = New System.Drawing.Size(71, 17)
        Me.HibernateRadioButton.TabIndex = 3
        Me.HibernateRadioButton.TabStop = True
        Me.HibernateRadioButton.Text = "Hibernate"
        Me.HibernateRadioButton.UseVisualStyleBackColor = True
        '
        'LogOffRadioButton
        '
        Me.LogOffRadioButton.AutoSize = True
        Me.LogOffRadioButton.Location = New System.Drawing.Point(6, 65)
        Me.LogOffRadioButton.Name = "LogOffRadioButton"
        Me.LogOffRadioButton.Size = New System.Drawing.Size(58, 17)
        Me.LogOffRadioButton.TabIndex = 5
        Me.LogOffRadioButton.TabStop = True
        Me.LogOffRadioButton.Text = "Log off"
        Me.LogOffRadioButton.UseVisualStyleBackColor = True
        '
        'RestartRadioButton
        '
        Me.RestartRadioButton.AutoSize = True
        Me.RestartRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.RestartRadioButton.Name = "RestartRadioButton"
        Me.RestartRadioButton.Size = New System.Drawing.Size(59, 17)
        Me.RestartRadioButton.TabIndex = 4
        Me.RestartRadioButton.TabStop = True
        Me.RestartRadioButton.Text = "Restart"
        Me.RestartRadioButton.UseVisualStyleBackColor = True
        '
        'ShutDownRadioButton
        '
        Me.ShutDownRadioButton.AutoSize = True
        Me.ShutDownRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.ShutDownRadioButton.Name = "ShutDownRadioButton"
        Me.ShutDownRadioButton.Size = New System.Drawing.Size(76, 17)
        Me.ShutDownRadioButton.TabIndex = 3
        Me.ShutDownRadioButton.TabStop = True
        Me.ShutDownRadioButton.Text = "Shut down"
        Me.ShutDownRadioButton.UseVisualStyleBackColor = True
        '
        'SetTimerDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(308, 226)
        Me.Controls.Add(Me.TypeGroupBox)
        Me.Controls.Add(Me.TimeGroupBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetTimerDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set timer"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TimeGroupBox.ResumeLayout(False)
        Me.TimeGroupBox.PerformLayout()
        CType(Me.MinutesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoursNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TypeGroupBox.ResumeLayout(False)
        Me.TypeGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TimeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents HoursLabel As System.Windows.Forms.Label
    Friend WithEvents HoursNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents AfterRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AtTimeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MinutesLabel As System.Windows.Forms.Label
    Friend WithEvents MinutesNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TypeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ShutDownRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StandbyRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents HibernateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LogOffRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RestartRadioButton As System.Windows.Forms.RadioButton

End Class
