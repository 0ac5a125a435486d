<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settingsForm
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
        Me.beepGroupBox = New System.Windows.Forms.GroupBox()
        Me.beepCheckBox = New System.Windows.Forms.CheckBox()
        Me.hourBeepIntervalRadioButton = New System.Windows.Forms.RadioButton()
        Me.minuteBeepIntervalRadioButton = New System.Windows.Forms.RadioButton()
        Me.secondBeepIntervalRadioButton = New System.Windows.Forms.RadioButton()
        Me.countdownGroupBox = New System.Windows.Forms.GroupBox()
        Me.countdownAlarmCheckBox = New System.Windows.Forms.CheckBox()
        Me.countdownSoundLabel = New System.Windows.Forms.Label()
        Me.countdownSoundComboBox = New System.Windows.Forms.ComboBox()
        Me.repeatCountdownSoundCheckBox = New System.Windows.Forms.CheckBox()
        Me.alarmGroupBox = New System.Windows.Forms.GroupBox()
        Me.alarmSoundLabel = New System.Windows.Forms.Label()
        Me.alarmSoundComboBox = New System.Windows.Forms.ComboBox()
        Me.repeatAlarmSoundCheckBox = New System.Windows.Forms.CheckBox()
        Me.snoozeTimeLabel = New System.Windows.Forms.Label()
        Me.snoozeTimeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.snoozeMinutesLabel = New System.Windows.Forms.Label()
        Me.startupTabGroupBox = New System.Windows.Forms.GroupBox()
        Me.stopwatchTabRadioButton = New System.Windows.Forms.RadioButton()
        Me.countdownTabRadioButton = New System.Windows.Forms.RadioButton()
        Me.alarmTabRadioButton = New System.Windows.Forms.RadioButton()
        Me.beepGroupBox.SuspendLayout()
        Me.countdownGroupBox.SuspendLayout()
        Me.alarmGroupBox.SuspendLayout()
        Me.startupTabGroupBox.SuspendLayout()
        CType(Me.snoozeTimeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'beepGroupBox
        '
        Me.beepGroupBox.Controls.Add(Me.beepCheckBox)
        Me.beepGroupBox.Controls.Add(Me.hourBeepIntervalRadioButton)
        Me.beepGroupBox.Controls.Add(Me.minuteBeepIntervalRadioButton)
        Me.beepGroupBox.Controls.Add(Me.secondBeepIntervalRadioButton)
        Me.beepGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.beepGroupBox.Name = "beepGroupBox"
        Me.beepGroupBox.Size = New System.Drawing.Size(336, 68)
        Me.beepGroupBox.TabIndex = 0
        Me.beepGroupBox.TabStop = False
        Me.beepGroupBox.Text = "Beep"
        '
        'beepCheckBox
        '
        Me.beepCheckBox.AutoSize = True
        Me.beepCheckBox.Checked = Global.Timepiece.My.MySettings.Default.beep
        Me.beepCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "beep", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.beepCheckBox.Location = New System.Drawing.Point(6, 19)
        Me.beepCheckBox.Name = "beepCheckBox"
        Me.beepCheckBox.Size = New System.Drawing.Size(51, 17)
        Me.beepCheckBox.TabIndex = 0
        Me.beepCheckBox.Text = "Beep"
        Me.beepCheckBox.UseVisualStyleBackColor = True
        '
        'hourBeepIntervalRadioButton
        '
        Me.hourBeepIntervalRadioButton.AutoSize = True
        Me.hourBeepIntervalRadioButton.Checked = Global.Timepiece.My.MySettings.Default.hourBeepInterval
        Me.hourBeepIntervalRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "hourBeepInterval", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.hourBeepIntervalRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.hourBeepIntervalRadioButton.Name = "hourBeepIntervalRadioButton"
        Me.hourBeepIntervalRadioButton.Size = New System.Drawing.Size(77, 17)
        Me.hourBeepIntervalRadioButton.TabIndex = 1
        Me.hourBeepIntervalRadioButton.Text = "Every hour"
        Me.hourBeepIntervalRadioButton.UseVisualStyleBackColor = True
        '
        'minuteBeepIntervalRadioButton
        '
        Me.minuteBeepIntervalRadioButton.AutoSize = True
        Me.minuteBeepIntervalRadioButton.Checked = Global.Timepiece.My.MySettings.Default.minuteBeepInterval
        Me.minuteBeepIntervalRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "minuteBeepInterval", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.minuteBeepIntervalRadioButton.Location = New System.Drawing.Point(110, 42)
        Me.minuteBeepIntervalRadioButton.Name = "minuteBeepIntervalRadioButton"
        Me.minuteBeepIntervalRadioButton.Size = New System.Drawing.Size(87, 17)
        Me.minuteBeepIntervalRadioButton.TabIndex = 2
        Me.minuteBeepIntervalRadioButton.Text = "Every minute"
        Me.minuteBeepIntervalRadioButton.UseVisualStyleBackColor = True
        '
        'secondBeepIntervalRadioButton
        '
        Me.secondBeepIntervalRadioButton.AutoSize = True
        Me.secondBeepIntervalRadioButton.Checked = Global.Timepiece.My.MySettings.Default.secondBeepInterval
        Me.secondBeepIntervalRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "secondBeepInterval", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.secondBeepIntervalRadioButton.Location = New System.Drawing.Point(225, 42)
        Me.secondBeepIntervalRadioButton.Name = "secondBeepIntervalRadioButton"
        Me.secondBeepIntervalRadioButton.Size = New System.Drawing.Size(91, 17)
        Me.secondBeepIntervalRadioButton.TabIndex = 3
        Me.secondBeepIntervalRadioButton.Text = "Every second"
        Me.secondBeepIntervalRadioButton.UseVisualStyleBackColor = True
        '
        'countdownGroupBox
        '
        Me.countdownGroupBox.Controls.Add(Me.countdownAlarmCheckBox)
        Me.countdownGroupBox.Controls.Add(Me.countdownSoundLabel)
        Me.countdownGroupBox.Controls.Add(Me.countdownSoundComboBox)
        Me.countdownGroupBox.Controls.Add(Me.repeatCountdownSoundCheckBox)
        Me.countdownGroupBox.Location = New System.Drawing.Point(12, 86)
        Me.countdownGroupBox.Name = "countdownGroupBox"
        Me.countdownGroupBox.Size = New System.Drawing.Size(336, 75)
        Me.countdownGroupBox.TabIndex = 1
        Me.countdownGroupBox.TabStop = False
        Me.countdownGroupBox.Text = "Countdown Timer"
        '
        'countdownAlarmCheckBox
        '
        Me.countdownAlarmCheckBox.AutoSize = True
        Me.countdownAlarmCheckBox.Checked = Global.Timepiece.My.MySettings.Default.IsCountdownAlarmOn
        Me.countdownAlarmCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "IsCountdownAlarmOn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.countdownAlarmCheckBox.Location = New System.Drawing.Point(6, 19)
        Me.countdownAlarmCheckBox.Name = "countdownAlarmCheckBox"
        Me.countdownAlarmCheckBox.Size = New System.Drawing.Size(212, 17)
        Me.countdownAlarmCheckBox.TabIndex = 0
        Me.countdownAlarmCheckBox.Text = "Play a sound when the countdown ends"
        Me.countdownAlarmCheckBox.UseVisualStyleBackColor = True
        '
        'countdownSoundLabel
        '
        Me.countdownSoundLabel.AutoSize = True
        Me.countdownSoundLabel.Location = New System.Drawing.Point(6, 46)
        Me.countdownSoundLabel.Name = "countdownSoundLabel"
        Me.countdownSoundLabel.Size = New System.Drawing.Size(41, 13)
        Me.countdownSoundLabel.TabIndex = 1
        Me.countdownSoundLabel.Text = "Sound:"
        '
        'countdownSoundComboBox
        '
        Me.countdownSoundComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Timepiece.My.MySettings.Default, "setSelectedCountdownSound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.countdownSoundComboBox.FormattingEnabled = True
        Me.countdownSoundComboBox.Location = New System.Drawing.Point(53, 43)
        Me.countdownSoundComboBox.Name = "countdownSoundComboBox"
        Me.countdownSoundComboBox.Size = New System.Drawing.Size(160, 21)
        Me.countdownSoundComboBox.TabIndex = 2
        Me.countdownSoundComboBox.Text = Global.Timepiece.My.MySettings.Default.setSelectedCountdownSound
        '
        'repeatCountdownSoundCheckBox
        '
        Me.repeatCountdownSoundCheckBox.AutoSize = True
        Me.repeatCountdownSoundCheckBox.Checked = Global.Timepiece.My.MySettings.Default.IsRepeatCountdownSound
        Me.repeatCountdownSoundCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "IsRepeatCountdownSound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.repeatCountdownSoundCheckBox.Location = New System.Drawing.Point(235, 45)
        Me.repeatCountdownSoundCheckBox.Name = "repeatCountdownSoundCheckBox"
        Me.repeatCountdownSoundCheckBox.Size = New System.Drawing.Size(61, 17)
        Me.repeatCountdownSoundCheckBox.TabIndex = 3
        Me.repeatCountdownSoundCheckBox.Text = "Repeat"
        Me.repeatCountdownSoundCheckBox.UseVisualStyleBackColor = True
        '
        'alarmGroupBox
        '
        Me.alarmGroupBox.Controls.Add(Me.alarmSoundLabel)
        Me.alarmGroupBox.Controls.Add(Me.alarmSoundComboBox)
        Me.alarmGroupBox.Controls.Add(Me.repeatAlarmSoundCheckBox)
        Me.alarmGroupBox.Controls.Add(Me.snoozeTimeLabel)
        Me.alarmGroupBox.Controls.Add(Me.snoozeTimeNumericUpDown)
        Me.alarmGroupBox.Controls.Add(Me.snoozeMinutesLabel)
        Me.alarmGroupBox.Location = New System.Drawing.Point(12, 167)
        Me.alarmGroupBox.Name = "alarmGroupBox"
        Me.alarmGroupBox.Size = New System.Drawing.Size(336, 75)
        Me.alarmGroupBox.TabIndex = 2
        Me.alarmGroupBox.TabStop = False
        Me.alarmGroupBox.Text = "Alarm Clock"
        '
        'alarmSoundLabel
        '
        Me.alarmSoundLabel.AutoSize = True
        Me.alarmSoundLabel.Location = New System.Drawing.Point(6, 22)
        Me.alarmSoundLabel.Name = "alarmSoundLabel"
        Me.alarmSoundLabel.Size = New System.Drawing.Size(41, 13)
        Me.alarmSoundLabel.TabIndex = 0
        Me.alarmSoundLabel.Text = "Sound:"
        '
        'alarmSoundComboBox
        '
        Me.alarmSoundComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Timepiece.My.MySettings.Default, "setSelectedAlarmClockSound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.alarmSoundComboBox.FormattingEnabled = True
        Me.alarmSoundComboBox.Location = New System.Drawing.Point(53, 19)
        Me.alarmSoundComboBox.Name = "alarmSoundComboBox"
        Me.alarmSoundComboBox.Size = New System.Drawing.Size(160, 21)
        Me.alarmSoundComboBox.TabIndex = 1
        Me.alarmSoundComboBox.Text = Global.Timepiece.My.MySettings.Default.setSelectedAlarmClockSound
        '
        'repeatAlarmSoundCheckBox
        '
        Me.repeatAlarmSoundCheckBox.AutoSize = True
        Me.repeatAlarmSoundCheckBox.Checked = Global.Timepiece.My.MySettings.Default.IsRepeatAlarmSound
        Me.repeatAlarmSoundCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "IsRepeatAlarmSound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.repeatAlarmSoundCheckBox.Location = New System.Drawing.Point(235, 21)
        Me.repeatAlarmSoundCheckBox.Name = "repeatAlarmSoundCheckBox"
        Me.repeatAlarmSoundCheckBox.Size = New System.Drawing.Size(61, 17)
        Me.repeatAlarmSoundCheckBox.TabIndex = 2
        Me.repeatAlarmSoundCheckBox.Text = "Repeat"
        Me.repeatAlarmSoundCheckBox.UseVisualStyleBackColor = True
        '
        'snoozeTimeLabel
        '
        Me.snoozeTimeLabel.AutoSize = True
        Me.snoozeTimeLabel.Location = New System.Drawing.Point(6, 49)
        Me.snoozeTimeLabel.Name = "snoozeTimeLabel"
        Me.snoozeTimeLabel.Size = New System.Drawing.Size(45, 13)
        Me.snoozeTimeLabel.TabIndex = 3
        Me.snoozeTimeLabel.Text = "Snooze:"
        '
        'snoozeTimeNumericUpDown
        '
        Me.snoozeTimeNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.Timepiece.My.MySettings.Default, "snoozeTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.snoozeTimeNumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.snoozeTimeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.snoozeTimeNumericUpDown.Location = New System.Drawing.Point(53, 47)
        Me.snoozeTimeNumericUpDown.Name = "snoozeTimeNumericUpDown"
        Me.snoozeTimeNumericUpDown.Size = New System.Drawing.Size(45, 20)
        Me.snoozeTimeNumericUpDown.TabIndex = 4
        Me.snoozeTimeNumericUpDown.Value = Global.Timepiece.My.MySettings.Default.snoozeTime
        '
        'snoozeMinutesLabel
        '
        Me.snoozeMinutesLabel.AutoSize = True
        Me.snoozeMinutesLabel.Location = New System.Drawing.Point(104, 49)
        Me.snoozeMinutesLabel.Name = "snoozeMinutesLabel"
        Me.snoozeMinutesLabel.Size = New System.Drawing.Size(43, 13)
        Me.snoozeMinutesLabel.TabIndex = 5
        Me.snoozeMinutesLabel.Text = "minutes"
        '
        'startupTabGroupBox
        '
        Me.startupTabGroupBox.Controls.Add(Me.stopwatchTabRadioButton)
        Me.startupTabGroupBox.Controls.Add(Me.countdownTabRadioButton)
        Me.startupTabGroupBox.Controls.Add(Me.alarmTabRadioButton)
        Me.startupTabGroupBox.Location = New System.Drawing.Point(12, 248)
        Me.startupTabGroupBox.Name = "startupTabGroupBox"
        Me.startupTabGroupBox.Size = New System.Drawing.Size(336, 46)
        Me.startupTabGroupBox.TabIndex = 3
        Me.startupTabGroupBox.TabStop = False
        Me.startupTabGroupBox.Text = "Tab shown at start-up"
        '
        'stopwatchTabRadioButton
        '
        Me.stopwatchTabRadioButton.AutoSize = True
        Me.stopwatchTabRadioButton.Checked = Global.Timepiece.My.MySettings.Default.IsStopwatchTabShown
        Me.stopwatchTabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "IsStopwatchTabShown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.stopwatchTabRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.stopwatchTabRadioButton.Name = "stopwatchTabRadioButton"
        Me.stopwatchTabRadioButton.Size = New System.Drawing.Size(72, 17)
        Me.stopwatchTabRadioButton.TabIndex = 0
        Me.stopwatchTabRadioButton.Text = "Stopwatch"
        Me.stopwatchTabRadioButton.UseVisualStyleBackColor = True
        '
        'countdownTabRadioButton
        '
        Me.countdownTabRadioButton.AutoSize = True
        Me.countdownTabRadioButton.Checked = Global.Timepiece.My.MySettings.Default.IsCountdownTabShown
        Me.countdownTabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "IsCountdownTabShown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.countdownTabRadioButton.Location = New System.Drawing.Point(100, 19)
        Me.countdownTabRadioButton.Name = "countdownTabRadioButton"
        Me.countdownTabRadioButton.Size = New System.Drawing.Size(105, 17)
        Me.countdownTabRadioButton.TabIndex = 1
        Me.countdownTabRadioButton.Text = "Countdown Timer"
        Me.countdownTabRadioButton.UseVisualStyleBackColor = True
        '
        'alarmTabRadioButton
        '
        Me.alarmTabRadioButton.AutoSize = True
        Me.alarmTabRadioButton.Checked = Global.Timepiece.My.MySettings.Default.IsAlarmTabShown
        Me.alarmTabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Timepiece.My.MySettings.Default, "IsAlarmTabShown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.alarmTabRadioButton.Location = New System.Drawing.Point(235, 19)
        Me.alarmTabRadioButton.Name = "alarmTabRadioButton"
        Me.alarmTabRadioButton.Size = New System.Drawing.Size(79, 17)
        Me.alarmTabRadioButton.TabIndex = 2
        Me.alarmTabRadioButton.Text = "Alarm Clock"
        Me.alarmTabRadioButton.UseVisualStyleBackColor = True
        '
        'settingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 306)
        Me.Controls.Add(Me.beepGroupBox)
        Me.Controls.Add(Me.countdownGroupBox)
        Me.Controls.Add(Me.alarmGroupBox)
        Me.Controls.Add(Me.startupTabGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings - Timepiece"
        Me.beepGroupBox.ResumeLayout(False)
        Me.beepGroupBox.PerformLayout()
        Me.countdownGroupBox.ResumeLayout(False)
        Me.countdownGroupBox.PerformLayout()
        Me.alarmGroupBox.ResumeLayout(False)
        Me.alarmGroupBox.PerformLayout()
        Me.startupTabGroupBox.ResumeLayout(False)
        Me.startupTabGroupBox.PerformLayout()
        CType(Me.snoozeTimeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents beepGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents beepCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents hourBeepIntervalRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents minuteBeepIntervalRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents secondBeepIntervalRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents countdownGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents countdownAlarmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents countdownSoundLabel As System.Windows.Forms.Label
    Friend WithEvents countdownSoundComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents repeatCountdownSoundCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents alarmGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents alarmSoundLabel As System.Windows.Forms.Label
    Friend WithEvents alarmSoundComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents repeatAlarmSoundCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents snoozeTimeLabel As System.Windows.Forms.Label
    Friend WithEvents snoozeTimeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents snoozeMinutesLabel As System.Windows.Forms.Label
    Friend WithEvents startupTabGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents stopwatchTabRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents countdownTabRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents alarmTabRadioButton As System.Windows.Forms.RadioButton
End Class
