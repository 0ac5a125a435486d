<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class timepieceForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(timepieceForm))
        Me.stopwatchTimer = New System.Windows.Forms.Timer(Me.components)
        Me.timepieceTabControl = New System.Windows.Forms.TabControl()
        Me.stopwatchTabPage = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.stopwatchStartStopButton = New System.Windows.Forms.Button()
        Me.stopwatchResetButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblColon2 = New System.Windows.Forms.Label()
        Me.stopwatchHoursLabel = New System.Windows.Forms.Label()
        Me.lblColon1 = New System.Windows.Forms.Label()
        Me.stopwatchMinutesLabel = New System.Windows.Forms.Label()
        Me.stopwatchSecondsLabel = New System.Windows.Forms.Label()
        Me.countdownTabPage = New System.Windows.Forms.TabPage()
        Me.countdownMinutesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.countdownHoursNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.countdownStartStopButton = New System.Windows.Forms.Button()
        Me.countdownResetButton = New System.Windows.Forms.Button()
        Me.countdownDismissButton = New System.Windows.Forms.Button()
        Me.countdownSecondsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.countdownsecondsLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.countdownhoursLabel = New System.Windows.Forms.Label()
        Me.countdownminutesLabel = New System.Windows.Forms.Label()
        Me.alarmClockTabPage = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.alarmSetButton = New System.Windows.Forms.Button()
        Me.alarmSnoozeButton = New System.Windows.Forms.Button()
        Me.alarmDismissButton = New System.Windows.Forms.Button()
        Me.alarmComboBox = New System.Windows.Forms.ComboBox()
        Me.currentTimeLabel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.alarmMinutesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.alarmHoursNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.alarmMinutesLabel = New System.Windows.Forms.Label()
        Me.alarmHoursLabel = New System.Windows.Forms.Label()
        Me.alarmTimeLabel = New System.Windows.Forms.Label()
        Me.countdownTimer = New System.Windows.Forms.Timer(Me.components)
        Me.timepieceToolStrip = New System.Windows.Forms.ToolStrip()
        Me.settingsToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.helpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.aboutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.tsdHelp = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.alarmTimer = New System.Windows.Forms.Timer(Me.components)
        Me.timepieceTabControl.SuspendLayout()
        Me.stopwatchTabPage.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.countdownTabPage.SuspendLayout()
        CType(Me.countdownMinutesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countdownHoursNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.countdownSecondsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.alarmClockTabPage.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.alarmMinutesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.alarmHoursNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.timepieceToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'stopwatchTimer
        '
        Me.stopwatchTimer.Interval = 1000
        '
        'timepieceTabControl
        '
        Me.timepieceTabControl.Controls.Add(Me.stopwatchTabPage)
        Me.timepieceTabControl.Controls.Add(Me.countdownTabPage)
        Me.timepieceTabControl.Controls.Add(Me.alarmClockTabPage)
        Me.timepieceTabControl.Location = New System.Drawing.Point(5, 28)
        Me.timepieceTabControl.Name = "timepieceTabControl"
        Me.timepieceTabControl.SelectedIndex = 0
        Me.timepieceTabControl.Size = New System.Drawing.Size(235, 157)
        Me.timepieceTabControl.TabIndex = 9
        '
        'stopwatchTabPage
        '
        Me.stopwatchTabPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stopwatchTabPage.Controls.Add(Me.FlowLayoutPanel1)
        Me.stopwatchTabPage.Controls.Add(Me.Label4)
        Me.stopwatchTabPage.Controls.Add(Me.Label5)
        Me.stopwatchTabPage.Controls.Add(Me.Label6)
        Me.stopwatchTabPage.Controls.Add(Me.lblColon2)
        Me.stopwatchTabPage.Controls.Add(Me.stopwatchHoursLabel)
        Me.stopwatchTabPage.Controls.Add(Me.lblColon1)
        Me.stopwatchTabPage.Controls.Add(Me.stopwatchMinutesLabel)
        Me.stopwatchTabPage.Controls.Add(Me.stopwatchSecondsLabel)
        Me.stopwatchTabPage.Location = New System.Drawing.Point(4, 22)
        Me.stopwatchTabPage.Margin = New System.Windows.Forms.Padding(0)
        Me.stopwatchTabPage.Name = "stopwatchTabPage"
        Me.stopwatchTabPage.Size = New System.Drawing.Size(227, 131)
        Me.stopwatchTabPage.TabIndex = 0
        Me.stopwatchTabPage.Text = "Stopwatch"
        Me.stopwatchTabPage.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.FlowLayoutPanel1.Controls.Add(Me.stopwatchStartStopButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.stopwatchResetButton)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 92)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(225, 37)
        Me.FlowLayoutPanel1.TabIndex = 30
        '
        'stopwatchStartStopButton
        '
        Me.stopwatchStartStopButton.AutoSize = True
        Me.stopwatchStartStopButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stopwatchStartStopButton.Location = New System.Drawing.Point(147, 8)
        Me.stopwatchStartStopButton.Name = "stopwatchStartStopButton"
        Me.stopwatchStartStopButton.Size = New System.Drawing.Size(75, 23)
        Me.stopwatchStartStopButton.TabIndex = 21
        Me.stopwatchStartStopButton.Text = "Start"
        Me.stopwatchStartStopButton.UseVisualStyleBackColor = True
        '
        'stopwatchResetButton
        '
        Me.stopwatchResetButton.Enabled = False
        Me.stopwatchResetButton.Location = New System.Drawing.Point(66, 8)
        Me.stopwatchResetButton.Name = "stopwatchResetButton"
        Me.stopwatchResetButton.Size = New System.Drawing.Size(75, 23)
        Me.stopwatchResetButton.TabIndex = 20
        Me.stopwatchResetButton.Text = "Reset"
        Me.stopwatchResetButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(151, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Seconds"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(87, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Minutes"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.Location = New System.Drawing.Point(23, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Hours"
        '
        'lblColon2
        '
        Me.lblColon2.AutoSize = True
        Me.lblColon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColon2.Location = New System.Drawing.Point(65, 39)
        Me.lblColon2.Name = "lblColon2"
        Me.lblColon2.Size = New System.Drawing.Size(13, 20)
        Me.lblColon2.TabIndex = 25
        Me.lblColon2.Text = ":"
        Me.lblColon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stopwatchHoursLabel
        '
        Me.stopwatchHoursLabel.AutoSize = True
        Me.stopwatchHoursLabel.Font = New System.Drawing.Font("Palatino Linotype", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stopwatchHoursLabel.Location = New System.Drawing.Point(2, 17)
        Me.stopwatchHoursLabel.Name = "stopwatchHoursLabel"
        Me.stopwatchHoursLabel.Size = New System.Drawing.Size(76, 64)
        Me.stopwatchHoursLabel.TabIndex = 26
        Me.stopwatchHoursLabel.Text = "00"
        Me.stopwatchHoursLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColon1
        '
        Me.lblColon1.AutoSize = True
        Me.lblColon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColon1.Location = New System.Drawing.Point(135, 39)
        Me.lblColon1.Name = "lblColon1"
        Me.lblColon1.Size = New System.Drawing.Size(13, 20)
        Me.lblColon1.TabIndex = 23
        Me.lblColon1.Text = ":"
        Me.lblColon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stopwatchMinutesLabel
        '
        Me.stopwatchMinutesLabel.AutoSize = True
        Me.stopwatchMinutesLabel.Font = New System.Drawing.Font("Palatino Linotype", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stopwatchMinutesLabel.Location = New System.Drawing.Point(71, 17)
        Me.stopwatchMinutesLabel.Name = "stopwatchMinutesLabel"
        Me.stopwatchMinutesLabel.Size = New System.Drawing.Size(76, 64)
        Me.stopwatchMinutesLabel.TabIndex = 24
        Me.stopwatchMinutesLabel.Text = "00"
        Me.stopwatchMinutesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stopwatchSecondsLabel
        '
        Me.stopwatchSecondsLabel.AutoSize = True
        Me.stopwatchSecondsLabel.Font = New System.Drawing.Font("Palatino Linotype", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stopwatchSecondsLabel.Location = New System.Drawing.Point(140, 17)
        Me.stopwatchSecondsLabel.Name = "stopwatchSecondsLabel"
        Me.stopwatchSecondsLabel.Size = New System.Drawing.Size(76, 64)
        Me.stopwatchSecondsLabel.TabIndex = 22
        Me.stopwatchSecondsLabel.Text = "00"
        Me.stopwatchSecondsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'countdownTabPage
        '
        Me.countdownTabPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.countdownTabPage.Controls.Add(Me.countdownMinutesNumericUpDown)
        Me.countdownTabPage.Controls.Add(Me.Label8)
        Me.countdownTabPage.Controls.Add(Me.countdownHoursNumericUpDown)
        Me.countdownTabPage.Controls.Add(Me.FlowLayoutPanel2)
        Me.countdownTabPage.Controls.Add(Me.countdownSecondsNumericUpDown)
        Me.countdownTabPage.Controls.Add(Me.Label3)
        Me.countdownTabPage.Controls.Add(Me.Label2)
        Me.countdownTabPage.Controls.Add(Me.Label1)
        Me.countdownTabPage.Controls.Add(Me.countdownsecondsLabel)
        Me.countdownTabPage.Controls.Add(Me.Label7)
        Me.countdownTabPage.Controls.Add(Me.countdownhoursLabel)
        Me.countdownTabPage.Controls.Add(Me.countdownminutesLabel)
        Me.countdownTabPage.Location = New System.Drawing.Point(4, 22)
        Me.countdownTabPage.Margin = New System.Windows.Forms.Padding(0)
        Me.countdownTabPage.Name = "countdownTabPage"
        Me.countdownTabPage.Size = New System.Drawing.Size(227, 131)
        Me.countdownTabPage.TabIndex = 1
        Me.countdownTabPage.Text = "Countdown Timer"
        Me.countdownTabPage.UseVisualStyleBackColor = True
        '
        'countdownMinutesNumericUpDown
        '
        Me.countdownMinutesNumericUpDown.Location = New System.Drawing.Point(131, 42)
        Me.countdownMinutesNumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.countdownMinutesNumericUpDown.Name = "countdownMinutesNumericUpDown"
        Me.countdownMinutesNumericUpDown.Size = New System.Drawing.Size(18, 20)
        Me.countdownMinutesNumericUpDown.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(135, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 20)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = ":"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'countdownHoursNumericUpDown
        '
        Me.countdownHoursNumericUpDown.Location = New System.Drawing.Point(62, 42)
        Me.countdownHoursNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.countdownHoursNumericUpDown.Name = "countdownHoursNumericUpDown"
        Me.countdownHoursNumericUpDown.Size = New System.Drawing.Size(18, 20)
        Me.countdownHoursNumericUpDown.TabIndex = 29
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.FlowLayoutPanel2.Controls.Add(Me.countdownStartStopButton)
        Me.FlowLayoutPanel2.Controls.Add(Me.countdownResetButton)
        Me.FlowLayoutPanel2.Controls.Add(Me.countdownDismissButton)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 92)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(225, 37)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'countdownStartStopButton
        '
        Me.countdownStartStopButton.Enabled = False
        Me.countdownStartStopButton.Location = New System.Drawing.Point(165, 8)
        Me.countdownStartStopButton.Name = "countdownStartStopButton"
        Me.countdownStartStopButton.Size = New System.Drawing.Size(57, 23)
        Me.countdownStartStopButton.TabIndex = 23
        Me.countdownStartStopButton.Text = "Start"
        Me.countdownStartStopButton.UseVisualStyleBackColor = True
        '
        'countdownResetButton
        '
        Me.countdownResetButton.Enabled = False
        Me.countdownResetButton.Location = New System.Drawing.Point(102, 8)
        Me.countdownResetButton.Name = "countdownResetButton"
        Me.countdownResetButton.Size = New System.Drawing.Size(57, 23)
        Me.countdownResetButton.TabIndex = 24
        Me.countdownResetButton.Text = "Reset"
        Me.countdownResetButton.UseVisualStyleBackColor = True
        '
        'countdownDismissButton
        '
        Me.countdownDismissButton.Enabled = False
        Me.countdownDismissButton.Location = New System.Drawing.Point(39, 8)
        Me.countdownDismissButton.Name = "countdownDismissButton"
        Me.countdownDismissButton.Size = New System.Drawing.Size(57, 23)
        Me.countdownDismissButton.TabIndex = 35
        Me.countdownDismissButton.Text = "Dismiss"
        Me.countdownDismissButton.UseVisualStyleBackColor = True
        '
        'countdownSecondsNumericUpDown
        '
        Me.countdownSecondsNumericUpDown.Location = New System.Drawing.Point(201, 42)
        Me.countdownSecondsNumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.countdownSecondsNumericUpDown.Name = "countdownSecondsNumericUpDown"
        Me.countdownSecondsNumericUpDown.Size = New System.Drawing.Size(18, 20)
        Me.countdownSecondsNumericUpDown.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(151, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Seconds"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(87, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Minutes"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(23, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Hours"
        '
        'countdownsecondsLabel
        '
        Me.countdownsecondsLabel.AutoSize = True
        Me.countdownsecondsLabel.Font = New System.Drawing.Font("Palatino Linotype", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countdownsecondsLabel.Location = New System.Drawing.Point(140, 17)
        Me.countdownsecondsLabel.Name = "countdownsecondsLabel"
        Me.countdownsecondsLabel.Size = New System.Drawing.Size(76, 64)
        Me.countdownsecondsLabel.TabIndex = 25
        Me.countdownsecondsLabel.Text = "00"
        Me.countdownsecondsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(65, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = ":"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'countdownhoursLabel
        '
        Me.countdownhoursLabel.AutoSize = True
        Me.countdownhoursLabel.Font = New System.Drawing.Font("Palatino Linotype", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countdownhoursLabel.Location = New System.Drawing.Point(2, 17)
        Me.countdownhoursLabel.Name = "countdownhoursLabel"
        Me.countdownhoursLabel.Size = New System.Drawing.Size(76, 64)
        Me.countdownhoursLabel.TabIndex = 27
        Me.countdownhoursLabel.Text = "00"
        Me.countdownhoursLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'countdownminutesLabel
        '
        Me.countdownminutesLabel.AutoSize = True
        Me.countdownminutesLabel.Font = New System.Drawing.Font("Palatino Linotype", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countdownminutesLabel.Location = New System.Drawing.Point(71, 17)
        Me.countdownminutesLabel.Name = "countdownminutesLabel"
        Me.countdownminutesLabel.Size = New System.Drawing.Size(76, 64)
        Me.countdownminutesLabel.TabIndex = 26
        Me.countdownminutesLabel.Text = "00"
        Me.countdownminutesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'alarmClockTabPage
        '
        Me.alarmClockTabPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alarmClockTabPage.Controls.Add(Me.FlowLayoutPanel3)
        Me.alarmClockTabPage.Controls.Add(Me.alarmComboBox)
        Me.alarmClockTabPage.Controls.Add(Me.currentTimeLabel)
        Me.alarmClockTabPage.Controls.Add(Me.Label10)
        Me.alarmClockTabPage.Controls.Add(Me.Label9)
        Me.alarmClockTabPage.Controls.Add(Me.alarmMinutesNumericUpDown)
        Me.alarmClockTabPage.Controls.Add(Me.alarmHoursNumericUpDown)
        Me.alarmClockTabPage.Controls.Add(Me.alarmMinutesLabel)
        Me.alarmClockTabPage.Controls.Add(Me.alarmHoursLabel)
        Me.alarmClockTabPage.Controls.Add(Me.alarmTimeLabel)
        Me.alarmClockTabPage.Location = New System.Drawing.Point(4, 22)
        Me.alarmClockTabPage.Margin = New System.Windows.Forms.Padding(0)
        Me.alarmClockTabPage.Name = "alarmClockTabPage"
        Me.alarmClockTabPage.Size = New System.Drawing.Size(227, 131)
        Me.alarmClockTabPage.TabIndex = 2
        Me.alarmClockTabPage.Text = "Alarm Clock"
        Me.alarmClockTabPage.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.FlowLayoutPanel3.Controls.Add(Me.alarmSetButton)
        Me.FlowLayoutPanel3.Controls.Add(Me.alarmSnoozeButton)
        Me.FlowLayoutPanel3.Controls.Add(Me.alarmDismissButton)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 92)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(225, 37)
        Me.FlowLayoutPanel3.TabIndex = 0
        '
        'alarmSetButton
        '
        Me.alarmSetButton.Location = New System.Drawing.Point(165, 8)
        Me.alarmSetButton.Name = "alarmSetButton"
        Me.alarmSetButton.Size = New System.Drawing.Size(57, 23)
        Me.alarmSetButton.TabIndex = 30
        Me.alarmSetButton.Text = "Set"
        Me.alarmSetButton.UseVisualStyleBackColor = True
        '
        'alarmSnoozeButton
        '
        Me.alarmSnoozeButton.Enabled = False
        Me.alarmSnoozeButton.Location = New System.Drawing.Point(102, 8)
        Me.alarmSnoozeButton.Name = "alarmSnoozeButton"
        Me.alarmSnoozeButton.Size = New System.Drawing.Size(57, 23)
        Me.alarmSnoozeButton.TabIndex = 33
        Me.alarmSnoozeButton.Text = "Snooze"
        Me.alarmSnoozeButton.UseVisualStyleBackColor = True
        '
        'alarmDismissButton
        '
        Me.alarmDismissButton.Enabled = False
        Me.alarmDismissButton.Location = New System.Drawing.Point(39, 8)
        Me.alarmDismissButton.Name = "alarmDismissButton"
        Me.alarmDismissButton.Size = New System.Drawing.Size(57, 23)
        Me.alarmDismissButton.TabIndex = 32
        Me.alarmDismissButton.Text = "Dismiss"
        Me.alarmDismissButton.UseVisualStyleBackColor = True
        '
        'alarmComboBox
        '
        Me.alarmComboBox.FormattingEnabled = True
        Me.alarmComboBox.Items.AddRange(New Object() {"AM", "PM"})
        Me.alarmComboBox.Location = New System.Drawing.Point(174, 46)
        Me.alarmComboBox.MaxDropDownItems = 2
        Me.alarmComboBox.Name = "alarmComboBox"
        Me.alarmComboBox.Size = New System.Drawing.Size(39, 21)
        Me.alarmComboBox.TabIndex = 8
        Me.alarmComboBox.Text = "AM"
        '
        'currentTimeLabel
        '
        Me.currentTimeLabel.AutoSize = True
        Me.currentTimeLabel.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentTimeLabel.Location = New System.Drawing.Point(94, 1)
        Me.currentTimeLabel.Name = "currentTimeLabel"
        Me.currentTimeLabel.Size = New System.Drawing.Size(119, 26)
        Me.currentTimeLabel.TabIndex = 4
        Me.currentTimeLabel.Text = "12:00:00 AM"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(0, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 15)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Current Time:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(2, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 15)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Alarm Time:"
        '
        'alarmMinutesNumericUpDown
        '
        Me.alarmMinutesNumericUpDown.Location = New System.Drawing.Point(150, 46)
        Me.alarmMinutesNumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.alarmMinutesNumericUpDown.Name = "alarmMinutesNumericUpDown"
        Me.alarmMinutesNumericUpDown.Size = New System.Drawing.Size(18, 20)
        Me.alarmMinutesNumericUpDown.TabIndex = 1
        Me.alarmMinutesNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'alarmHoursNumericUpDown
        '
        Me.alarmHoursNumericUpDown.Location = New System.Drawing.Point(107, 46)
        Me.alarmHoursNumericUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.alarmHoursNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.alarmHoursNumericUpDown.Name = "alarmHoursNumericUpDown"
        Me.alarmHoursNumericUpDown.Size = New System.Drawing.Size(18, 20)
        Me.alarmHoursNumericUpDown.TabIndex = 0
        Me.alarmHoursNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'alarmMinutesLabel
        '
        Me.alarmMinutesLabel.AutoSize = True
        Me.alarmMinutesLabel.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alarmMinutesLabel.Location = New System.Drawing.Point(125, 45)
        Me.alarmMinutesLabel.Name = "alarmMinutesLabel"
        Me.alarmMinutesLabel.Size = New System.Drawing.Size(26, 22)
        Me.alarmMinutesLabel.TabIndex = 29
        Me.alarmMinutesLabel.Text = "00"
        Me.alarmMinutesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'alarmHoursLabel
        '
        Me.alarmHoursLabel.AutoSize = True
        Me.alarmHoursLabel.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alarmHoursLabel.Location = New System.Drawing.Point(80, 45)
        Me.alarmHoursLabel.Name = "alarmHoursLabel"
        Me.alarmHoursLabel.Size = New System.Drawing.Size(26, 22)
        Me.alarmHoursLabel.TabIndex = 28
        Me.alarmHoursLabel.Text = "01"
        Me.alarmHoursLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'alarmTimeLabel
        '
        Me.alarmTimeLabel.AutoSize = True
        Me.alarmTimeLabel.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alarmTimeLabel.ForeColor = System.Drawing.SystemColors.Control
        Me.alarmTimeLabel.Location = New System.Drawing.Point(94, 43)
        Me.alarmTimeLabel.Name = "alarmTimeLabel"
        Me.alarmTimeLabel.Size = New System.Drawing.Size(119, 26)
        Me.alarmTimeLabel.TabIndex = 31
        Me.alarmTimeLabel.Text = "00:00:00 AM"
        Me.alarmTimeLabel.Visible = False
        '
        'countdownTimer
        '
        Me.countdownTimer.Interval = 1000
        '
        'timepieceToolStrip
        '
        Me.timepieceToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.timepieceToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.settingsToolStripButton, Me.helpToolStripButton, Me.aboutToolStripButton})
        Me.timepieceToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.timepieceToolStrip.Name = "timepieceToolStrip"
        Me.timepieceToolStrip.Size = New System.Drawing.Size(238, 25)
        Me.timepieceToolStrip.TabIndex = 10
        Me.timepieceToolStrip.Text = "ToolStrip1"
        '
        'settingsToolStripButton
        '
        Me.settingsToolStripButton.Image = CType(resources.GetObject("settingsToolStripButton.Image"), System.Drawing.Image)
        Me.settingsToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.settingsToolStripButton.Name = "settingsToolStripButton"
        Me.settingsToolStripButton.Size = New System.Drawing.Size(69, 22)
        Me.settingsToolStripButton.Text = "Settings"
        '
        'helpToolStripButton
        '
        Me.helpToolStripButton.Image = CType(resources.GetObject("helpToolStripButton.Image"), System.Drawing.Image)
        Me.helpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.helpToolStripButton.Name = "helpToolStripButton"
        Me.helpToolStripButton.Size = New System.Drawing.Size(52, 22)
        Me.helpToolStripButton.Text = "Help"
        '
        'aboutToolStripButton
        '
        Me.aboutToolStripButton.Image = CType(resources.GetObject("aboutToolStripButton.Image"), System.Drawing.Image)
        Me.aboutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.aboutToolStripButton.Name = "aboutToolStripButton"
        Me.aboutToolStripButton.Size = New System.Drawing.Size(60, 22)
        Me.aboutToolStripButton.Text = "About"
        '
        'tsdHelp
        '
        Me.tsdHelp.Image = CType(resources.GetObject("tsdHelp.Image"), System.Drawing.Image)
        Me.tsdHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsdHelp.Name = "tsdHelp"
        Me.tsdHelp.Size = New System.Drawing.Size(57, 22)
        Me.tsdHelp.Text = "Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ContentsToolStripMenuItem.Text = "Contents"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'alarmTimer
        '
        Me.alarmTimer.Interval = 1000
        '
        'timepieceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 191)
        Me.Controls.Add(Me.timepieceToolStrip)
        Me.Controls.Add(Me.timepieceTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "timepieceForm"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Timepiece"
        Me.timepieceTabControl.ResumeLayout(False)
        Me.stopwatchTabPage.ResumeLayout(False)
        Me.stopwatchTabPage.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.countdownTabPage.ResumeLayout(False)
        Me.countdownTabPage.PerformLayout()
        CType(Me.countdownMinutesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countdownHoursNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.countdownSecondsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.alarmClockTabPage.ResumeLayout(False)
        Me.alarmClockTabPage.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        CType(Me.alarmMinutesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.alarmHoursNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.timepieceToolStrip.ResumeLayout(False)
        Me.timepieceToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents stopwatchTimer As System.Windows.Forms.Timer
    Friend WithEvents timepieceTabControl As System.Windows.Forms.TabControl
    Friend WithEvents stopwatchTabPage As System.Windows.Forms.TabPage
    Friend WithEvents countdownTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents stopwatchHoursLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblColon2 As System.Windows.Forms.Label
    Friend WithEvents stopwatchSecondsLabel As System.Windows.Forms.Label
    Friend WithEvents stopwatchMinutesLabel As System.Windows.Forms.Label
    Friend WithEvents lblColon1 As System.Windows.Forms.Label
    Friend WithEvents countdownSecondsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents countdownHoursNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents countdownMinutesNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents countdownhoursLabel As System.Windows.Forms.Label
    Friend WithEvents countdownminutesLabel As System.Windows.Forms.Label
    Friend WithEvents countdownsecondsLabel As System.Windows.Forms.Label
    Friend WithEvents countdownTimer As System.Windows.Forms.Timer
    Friend WithEvents timepieceToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents tsdHelp As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents settingsToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents alarmClockTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents alarmMinutesNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents alarmHoursNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents currentTimeLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents alarmTimer As System.Windows.Forms.Timer
    Friend WithEvents alarmComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents helpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents aboutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents alarmMinutesLabel As System.Windows.Forms.Label
    Friend WithEvents alarmHoursLabel As System.Windows.Forms.Label
    Friend WithEvents alarmSetButton As System.Windows.Forms.Button
    Friend WithEvents alarmTimeLabel As System.Windows.Forms.Label
    Friend WithEvents alarmDismissButton As System.Windows.Forms.Button
    Friend WithEvents alarmSnoozeButton As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents stopwatchStartStopButton As System.Windows.Forms.Button
    Friend WithEvents stopwatchResetButton As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents countdownStartStopButton As System.Windows.Forms.Button
    Friend WithEvents countdownResetButton As System.Windows.Forms.Button
    Friend WithEvents countdownDismissButton As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
End Class
