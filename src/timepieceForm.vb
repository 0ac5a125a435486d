' A three-tab timekeeping form with a stopwatch, a countdown timer and an alarm clock, each driven
' by its own form timer whose Tick handler rewrites label text. The stopwatch and countdown ticks
' share the beep counters, and both check the shared media player's state so beeps never sound
' over a playing sound. The countdown and alarm both play through the one WindowsMediaPlayer, so
' each disables the other's dismiss and snooze controls before taking it over. Load creates the
' per-feature folders in user app data, and Play_Sound later reads custom sounds from them by the
' same folder names. The alarm fires on an exact string match between the alarm label and the
' clock label, which both use the "hh:mm:ss tt" format.
Imports System.IO
Imports WMPLib
Public Class timepieceForm

    Private Sub timepieceForm_Load() Handles MyBase.Load
        ' Play_Sound checks these names to decide that a sound comes from the program's own Sound
        ' Files folder rather than from user app data.
        defaultSounds.AddRange(New String() {"Alarm Clock Sound.wav", "Car Alarm.wav", "London Bomb Alarm.mp3", "Sweet Alert.wav"}) 'Adds the default sounds that is with the program
        ' Play_Sound builds custom sound paths from these same folder names, using its source
        ' argument, so the names here and the strings passed to Play_Sound must stay identical.
        If Directory.Exists(Path.Combine(Application.UserAppDataPath, "Countdown Timer")) = False Then
            Directory.CreateDirectory(Path.Combine(Application.UserAppDataPath, "Countdown Timer"))
        End If
        If Directory.Exists(Path.Combine(Application.UserAppDataPath, "Alarm Clock")) = False Then
            Directory.CreateDirectory(Path.Combine(Application.UserAppDataPath, "Alarm Clock"))
        End If

        ' The settings are tested in order, stopwatch then countdown then alarm, and the first
        ' true one wins; if none is true, the tab control keeps its designer default. The indexes
        ' assume the tabs are in that order.
        If My.Settings.IsStopwatchTabShown = True Then
            timepieceTabControl.SelectedTab = timepieceTabControl.TabPages(0)
        ElseIf My.Settings.IsCountdownTabShown = True Then
            timepieceTabControl.SelectedTab = timepieceTabControl.TabPages(1)
        ElseIf My.Settings.IsAlarmTabShown = True Then
            timepieceTabControl.SelectedTab = timepieceTabControl.TabPages(2)
        End If

        ' Under Mono a click on a spinner's arrows reaches only its inner controls.
        For Each spinner As NumericUpDown In New NumericUpDown() {countdownSecondsNumericUpDown, countdownMinutesNumericUpDown, countdownHoursNumericUpDown}
            ' The handler takes no parameters, so AddressOf binds it to Click through relaxed
            ' delegates; it is also wired to the spinners' own Click, and running it twice only
            ' recomputes the same button state.
            For Each child As Control In spinner.Controls
                AddHandler child.Click, AddressOf Enable_Or_Disable_Countdown_StartStopButton
            Next
        Next

        ' Filled before alarmTimer starts, so the first tick already captures text in the format
        ' the alarm label is compared against, for example "07:05:00 PM".
        currentTimeLabel.Text = TimeOfDay.ToString("hh:mm:ss tt", Globalization.CultureInfo.InvariantCulture)
        alarmTimeLabel.ForeColor = Color.Black
        ' The alarm timer runs for the life of the form and keeps the clock updating whether or
        ' not an alarm is set.
        alarmTimer.Start()
    End Sub

#Region "Stopwatch"

    ''' <summary>
    ''' Reset is enabled only while stopped, so the labels can't be cleared mid-run.
    ''' </summary>
    Private Sub Start_Or_Stop_Stopwatch() Handles stopwatchStartStopButton.Click
        If stopwatchTimer.Enabled Then
            stopwatchTimer.Stop()
            stopwatchStartStopButton.Text = "Start"
            stopwatchResetButton.Enabled = True
        Else
            stopwatchTimer.Start()
            stopwatchStartStopButton.Text = "Stop"
            stopwatchResetButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only the labels are cleared; the beep counters keep their values, so the next interval beep
    ''' continues from where they stood.
    ''' </summary>
    Private Sub Reset_Stopwatch() Handles stopwatchResetButton.Click
        stopwatchSecondsLabel.Text = "00"
        stopwatchMinutesLabel.Text = "00"
        stopwatchHoursLabel.Text = "00"
        stopwatchResetButton.Enabled = False
    End Sub

    ''' <summary>
    ''' These counters are shared by the stopwatch and countdown tick handlers. Each handler skips
    ''' beeping while the other timer runs, so only one of them advances the counters in a given
    ''' second. Starting at 1 and resetting to 1 at 60 means a beep on every 60th qualifying tick, or
    ''' for the hourly beep a minute counted on every 60th tick and a beep on every 60th minute.
    ''' </summary>
    Dim elapsedSeconds As Integer = 1
    Dim elapsedMinutes As Integer = 1
    ''' <summary>
    ''' The stopwatch keeps no numeric state: each tick parses the label text, adds one second and
    ''' writes it back, carrying into minutes and hours.
    ''' </summary>
    Private Sub stopwatchTimer_Tick() Handles stopwatchTimer.Tick
        'Updates the labels in the stopwatch
        Select Case CInt(stopwatchSecondsLabel.Text)

            ' Because + binds tighter than &, "0" & x + 1 gives "0" followed by x+1, so 0 to 8
            ' become "01" to "09", 9 to 58 become 10 to 59 unpadded, and 59 becomes "00" with a
            ' carry.
            Case Is < 9
                stopwatchSecondsLabel.Text = "0" & CInt(stopwatchSecondsLabel.Text) + 1

            Case Is < 59
                stopwatchSecondsLabel.Text = CInt(stopwatchSecondsLabel.Text) + 1

            Case Else
                stopwatchSecondsLabel.Text = "00"

                Select Case CInt(stopwatchMinutesLabel.Text)

                    Case Is < 9
                        stopwatchMinutesLabel.Text = "0" & CInt(stopwatchMinutesLabel.Text) + 1

                    Case Is < 59
                        stopwatchMinutesLabel.Text = CInt(stopwatchMinutesLabel.Text) + 1

                    Case Else
                        stopwatchMinutesLabel.Text = "00"

                        ' Hours have no cap: past 9 they just grow unpadded, so 99 becomes 100.
                        Select Case CInt(stopwatchHoursLabel.Text)

                            Case Is < 9
                                stopwatchHoursLabel.Text = "0" & CInt(stopwatchHoursLabel.Text) + 1

                            Case Else
                                stopwatchHoursLabel.Text = CInt(stopwatchHoursLabel.Text) + 1

                        End Select
                End Select
        End Select

        'Checks if the check box beep is checked and if it is, checks which beep interval is checked and handles it accordingly
        If My.Settings.beep = True AndAlso countdownTimer.Enabled = False AndAlso WindowsMediaPlayer.playState <> WMPPlayState.wmppsPlaying Then
            If My.Settings.hourBeepInterval = True Then
                ' From the starting state (1,1), the counters reach 60 seconds after 59 ticks,
                ' each minute cycle takes 60 ticks, and minutes reach 60 after 59 cycles; one more
                ' 60-tick cycle then beeps, so a beep falls on exactly tick 3600. The minute mode
                ' beeps on tick 60.
                If elapsedSeconds < 60 Then
                    elapsedSeconds = elapsedSeconds + 1
                ElseIf elapsedMinutes = 60 Then
                    Console.Beep(2000, 20)
                    elapsedMinutes = 1
                    elapsedSeconds = 1
                Else : elapsedMinutes = elapsedMinutes + 1
                    elapsedSeconds = 1
                End If
            ElseIf My.Settings.minuteBeepInterval = True Then
                If elapsedSeconds = 60 Then
                    Console.Beep(2000, 20)
                    elapsedSeconds = 1
                Else : elapsedSeconds = elapsedSeconds + 1
                End If
            ElseIf My.Settings.secondBeepInterval = True Then
                Console.Beep(2000, 20)
            End If
        End If
    End Sub

#End Region

#Region "Countdown Timer"

    ''' <summary>
    ''' Starting doesn't hide the spinners; the first tick hides them. Stopping shows them again so
    ''' the remaining time can be edited.
    ''' </summary>
    Private Sub Start_Or_Stop_Countdown_Timer() Handles countdownStartStopButton.Click
        If countdownTimer.Enabled Then
            countdownTimer.Stop()
            countdownStartStopButton.Text = "Start"
            countdownResetButton.Enabled = True
            countdownSecondsNumericUpDown.Visible = True
            countdownMinutesNumericUpDown.Visible = True
            countdownHoursNumericUpDown.Visible = True
        Else
            countdownTimer.Start()
            countdownStartStopButton.Text = "Stop"
            countdownResetButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Setting each Value to 0 raises the ValueChanged handlers, which rewrite the labels to "00".
    ''' Start stays disabled until a click makes a value nonzero.
    ''' </summary>
    Private Sub Reset_Countdown_Timer() Handles countdownResetButton.Click
        countdownSecondsNumericUpDown.Value = 0
        countdownMinutesNumericUpDown.Value = 0
        countdownHoursNumericUpDown.Value = 0
        countdownResetButton.Enabled = False
        countdownStartStopButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Stops the shared player whatever started it, then gives the spinners back for a new
    ''' countdown.
    ''' </summary>
    Private Sub Dismiss_Countdown_Sound() Handles countdownDismissButton.Click
        WindowsMediaPlayer.controls.stop()
        countdownSecondsNumericUpDown.Visible = True
        countdownMinutesNumericUpDown.Visible = True
        countdownHoursNumericUpDown.Visible = True
        countdownDismissButton.Enabled = False
    End Sub

    ''' <summary>
    ''' The spinners are hidden on every tick so they can't be edited while counting, and only the
    ''' labels show the time.
    ''' </summary>
    Private Sub countdownTimer_Tick() Handles countdownTimer.Tick
        countdownSecondsNumericUpDown.Visible = False
        countdownMinutesNumericUpDown.Visible = False
        countdownHoursNumericUpDown.Visible = False

        ' Each tick borrows from the next unit up, so 1:00:00 becomes 0:59:59 in one tick. At
        ' 0:00:01 one tick shows 00:00:00, and the sound starts on the following tick.
        If countdownSecondsNumericUpDown.Value > 0 Then
            countdownSecondsNumericUpDown.Value -= 1

        ElseIf countdownSecondsNumericUpDown.Value = 0 Then
            If countdownMinutesNumericUpDown.Value > 0 Then
                countdownSecondsNumericUpDown.Value = 59
                countdownMinutesNumericUpDown.Value -= 1

            ElseIf countdownMinutesNumericUpDown.Value = 0 Then
                If countdownHoursNumericUpDown.Value > 0 Then
                    countdownMinutesNumericUpDown.Value = 59
                    countdownSecondsNumericUpDown.Value = 59
                    countdownHoursNumericUpDown.Value -= 1

                ElseIf countdownHoursNumericUpDown.Value = 0 Then
                    countdownTimer.Stop()
                    countdownStartStopButton.Enabled = False
                    countdownStartStopButton.Text = "Start"

                    ' The checkbox is read straight from the settings form, so its current state
                    ' decides whether the countdown plays a sound when it ends.
                    If settingsForm.countdownAlarmCheckBox.Checked = True Then
                        'Disables the alarm's snooze and dismiss button before playing the sound so that the alarm's snooze and dismiss buttons can't interfere with the countdown timer conflicting with the countdown timer's dismiss button
                        If alarmDismissButton.Enabled = True Then
                            alarmSnoozeButton.Enabled = False
                            alarmDismissButton.Enabled = False
                        End If
                        ' The repeat setting is passed as the player's loop mode, so a repeating
                        ' sound plays until dismissed.
                        Play_Sound(My.Settings.setSelectedCountdownSound, "Countdown Timer", My.Settings.IsRepeatCountdownSound)
                        countdownDismissButton.Enabled = True
                    Else
                        countdownSecondsNumericUpDown.Visible = True
                        countdownMinutesNumericUpDown.Visible = True
                        countdownHoursNumericUpDown.Visible = True
                    End If
                End If
            End If
        End If

        'Checks if the check box beep is checked and if it is, checks which beep interval is checked and handles it accordingly
        If My.Settings.beep = True AndAlso stopwatchTimer.Enabled = False AndAlso WindowsMediaPlayer.playState <> WMPPlayState.wmppsPlaying Then
            If My.Settings.hourBeepInterval = True Then
                If elapsedSeconds < 60 Then
                    elapsedSeconds = elapsedSeconds + 1
                ElseIf elapsedMinutes = 60 Then
                    Console.Beep(2000, 20)
                    elapsedMinutes = 1
                    elapsedSeconds = 1
                Else : elapsedMinutes = elapsedMinutes + 1
                    elapsedSeconds = 1
                End If
            ElseIf My.Settings.minuteBeepInterval = True Then
                If elapsedSeconds = 60 Then
                    Console.Beep(2000, 20)
                    elapsedSeconds = 1
                Else : elapsedSeconds = elapsedSeconds + 1
                End If
            ElseIf My.Settings.secondBeepInterval = True Then
                Console.Beep(2000, 20)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Start and reset are enabled only when at least one spinner is nonzero. Only clicks call
    ''' this, so the buttons reflect the values at the moment of the last click.
    ''' </summary>
    Private Sub Enable_Or_Disable_Countdown_StartStopButton() Handles countdownSecondsNumericUpDown.Click, countdownHoursNumericUpDown.Click, countdownMinutesNumericUpDown.Click
        If countdownSecondsNumericUpDown.Value = 0 AndAlso countdownMinutesNumericUpDown.Value = 0 AndAlso countdownHoursNumericUpDown.Value = 0 Then
            countdownStartStopButton.Enabled = False
            countdownResetButton.Enabled = False
        Else
            countdownStartStopButton.Enabled = True
            countdownResetButton.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value is a Decimal, so "0" &amp; 5 gives "05"; 10 and above are shown unpadded.
    ''' </summary>
    Private Sub countdownsecondsNumericUpDown_ValueChanged() Handles countdownSecondsNumericUpDown.ValueChanged
        'Updates the label for seconds in the countdown timer
        If countdownSecondsNumericUpDown.Value < 10 Then
            countdownsecondsLabel.Text = "0" & countdownSecondsNumericUpDown.Value
        Else
            countdownsecondsLabel.Text = countdownSecondsNumericUpDown.Value.ToString
        End If
    End Sub

    Private Sub countdownminutesNumericUpDown_ValueChanged() Handles countdownMinutesNumericUpDown.ValueChanged
        'Updates the label for minutes in the countdown timer
        If countdownMinutesNumericUpDown.Value < 10 Then
            countdownminutesLabel.Text = "0" & countdownMinutesNumericUpDown.Value
        Else : countdownminutesLabel.Text = countdownMinutesNumericUpDown.Value.ToString
        End If
    End Sub

    Private Sub countdownhoursNumericUpDown_ValueChanged() Handles countdownHoursNumericUpDown.ValueChanged
        'Updates the label for hours in the countdown timer
        If countdownHoursNumericUpDown.Value < 10 Then
            countdownhoursLabel.Text = "0" & countdownHoursNumericUpDown.Value
        Else : countdownhoursLabel.Text = countdownHoursNumericUpDown.Value.ToString
        End If
    End Sub

#End Region

#Region "Alarm Clock"

    Dim IsAlarmSet As Boolean = False
    ''' <summary>
    ''' The clock text is captured before it is updated, so the comparison uses the time shown since
    ''' the previous tick, and the alarm matches one tick after the clock reaches the alarm time.
    ''' </summary>
    Private Sub alarmTimer_Tick() Handles alarmTimer.Tick
        Dim localAlarmTime = alarmTimeLabel.Text
        Dim localCurrentTime = currentTimeLabel.Text

        'Updates the time
        currentTimeLabel.Text = TimeOfDay.ToString("hh:mm:ss tt", Globalization.CultureInfo.InvariantCulture)

        'Checks if the alarm is set and if the current time matched the time set by the alarm
        If IsAlarmSet AndAlso localAlarmTime = localCurrentTime Then
            Play_Sound(My.Settings.setSelectedAlarmClockSound, "Alarm Clock", My.Settings.IsRepeatAlarmSound)
            alarmDismissButton.Enabled = True
            alarmSnoozeButton.Enabled = True

            'Disables the countdown timer's dismiss button and enables its numeric up down
            If countdownDismissButton.Enabled = True Then
                countdownDismissButton.Enabled = False
                countdownSecondsNumericUpDown.Visible = True
                countdownMinutesNumericUpDown.Visible = True
                countdownHoursNumericUpDown.Visible = True
            End If
        End If
    End Sub

    Private Sub alarmHoursNumericUpDown_ValueChanged() Handles alarmHoursNumericUpDown.ValueChanged
        'Updates the label for hours in the alarm clock
        If alarmHoursNumericUpDown.Value < 10 Then
            alarmHoursLabel.Text = "0" & alarmHoursNumericUpDown.Value
        Else : alarmHoursLabel.Text = alarmHoursNumericUpDown.Value.ToString
        End If
    End Sub

    Private Sub alarmMinutesNumericUpDown_ValueChanged() Handles alarmMinutesNumericUpDown.ValueChanged
        'Updates the label for minutes in the alarm clock
        If alarmMinutesNumericUpDown.Value < 10 Then
            alarmMinutesLabel.Text = "0" & alarmMinutesNumericUpDown.Value
        Else : alarmMinutesLabel.Text = alarmMinutesNumericUpDown.Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Toggles between editing and armed. Arming builds the alarm text in the clock's format, so
    ''' "07", "05" and "PM" give "07:05:00 PM".
    ''' </summary>
    Private Sub Set_Alarm() Handles alarmSetButton.Click
        If IsAlarmSet = True Then
            IsAlarmSet = False
            alarmSetButton.Text = "Set"
            alarmHoursLabel.Visible = True
            alarmMinutesLabel.Visible = True
            alarmHoursNumericUpDown.Visible = True
            alarmMinutesNumericUpDown.Visible = True
            alarmComboBox.Visible = True
            alarmTimeLabel.Visible = False
        Else
            IsAlarmSet = True
            alarmSetButton.Text = "Reset"
            alarmHoursLabel.Visible = False
            alarmMinutesLabel.Visible = False
            alarmHoursNumericUpDown.Visible = False
            alarmMinutesNumericUpDown.Visible = False
            alarmComboBox.Visible = False
            alarmTimeLabel.Text = alarmHoursLabel.Text & ":" & alarmMinutesLabel.Text & ":" & "00" & " " & alarmComboBox.Text

            alarmTimeLabel.Visible = True
        End If
    End Sub

    Private Sub Dismiss_Alarm_Sound() Handles alarmDismissButton.Click
        WindowsMediaPlayer.controls.stop()
        alarmDismissButton.Enabled = False
        alarmSnoozeButton.Enabled = False
    End Sub

    ''' <summary>
    ''' The new minutes come from the current clock time, but the hour carry comes from the alarm's
    ''' hour label.
    ''' </summary>
    Private Sub Snooze() Handles alarmSnoozeButton.Click
        Dim snoozeTime As Integer = Convert.ToInt32(settingsForm.snoozeTimeNumericUpDown.Value)

        ' Characters 4 and 5 are the minutes, as in "07:55:12 AM".
        Dim minutes = CInt(Microsoft.VisualBasic.Mid(currentTimeLabel.Text, 4, 2))

        'Updates the alarm time by increasing it by a number of minutes which is the number of minutes for the snooze
        Select Case minutes + snoozeTime
            ' Example: at "07:55:12 AM" with a 10-minute snooze, 65 falls in Case Is > 60, giving
            ' minutes "05", and Adjust_Alarm_Hours moves 07 to 08.
            Case 60
                alarmMinutesLabel.Text = "00"
                alarmMinutesNumericUpDown.Value = 0
                Adjust_Alarm_Hours()

            Case Is > 60
                If minutes + snoozeTime - 60 < 10 Then
                    alarmMinutesLabel.Text = "0" & minutes + snoozeTime - 60
                    alarmMinutesNumericUpDown.Value = CInt(alarmMinutesLabel.Text)
                Else : alarmMinutesLabel.Text = minutes + snoozeTime - 60
                    alarmMinutesNumericUpDown.Value = CInt(alarmMinutesLabel.Text)

                End If
                Adjust_Alarm_Hours()

            Case Else
                If minutes + snoozeTime < 10 Then
                    alarmMinutesLabel.Text = "0" & minutes + snoozeTime
                Else : alarmMinutesLabel.Text = minutes + snoozeTime
                End If
                alarmMinutesNumericUpDown.Value = CInt(alarmMinutesLabel.Text)

        End Select
        ' IsAlarmSet stays true, so the rebuilt alarm label is matched again on a later tick.
        WindowsMediaPlayer.controls.stop()
        alarmTimeLabel.Text = alarmHoursLabel.Text & ":" & alarmMinutesLabel.Text & ":" & "00" & " " & alarmComboBox.Text

        alarmSnoozeButton.Enabled = False
        alarmDismissButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Moves the alarm hour forward by one on a 12-hour dial. 0 to 8 give "01" to "09", 9 and 10
    ''' give 10 and 11, 12 gives "01", and 11 gives "12" with AM and PM swapped, so 11 PM becomes 12
    ''' AM.
    ''' </summary>
    Private Sub Adjust_Alarm_Hours()
        Select Case CInt(alarmHoursLabel.Text)

            Case Is < 9
                alarmHoursLabel.Text = "0" & CInt(alarmHoursLabel.Text) + 1
                alarmHoursNumericUpDown.Value = CInt(alarmHoursLabel.Text)

            Case Is = 11
                alarmHoursLabel.Text = "12"
                alarmHoursNumericUpDown.Value = CInt(alarmHoursLabel.Text)

                Select Case alarmComboBox.Text
                    Case "AM"
                        alarmComboBox.Text = "PM"

                    Case "PM"
                        alarmComboBox.Text = "AM"
                End Select

            Case Is = 12
                alarmHoursLabel.Text = "01"
                alarmHoursNumericUpDown.Value = 1

            Case Else
                alarmHoursLabel.Text = CInt(alarmHoursLabel.Text) + 1
                alarmHoursNumericUpDown.Value = CInt(alarmHoursLabel.Text)

        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Filled in Load and read only by Play_Sound.
    ''' </summary>
    Public defaultSounds As New ArrayList
    ''' <summary>
    ''' One player serves both the countdown and the alarm, so any dismiss or snooze stops whichever
    ''' sound is playing.
    ''' </summary>
    Friend WithEvents WindowsMediaPlayer As WMPLib.WindowsMediaPlayer = New WindowsMediaPlayerClass
    ''' <summary>
    ''' An empty name, or a source other than the two folder names, leaves localSource empty, so
    ''' File.Exists fails and nothing plays. A custom sound that shares a default sound's name
    ''' resolves to the default folder.
    ''' </summary>
    Public Sub Play_Sound(soundFile As String, source As String, IsLoop As Boolean) 'Plays Sounds
        Dim localSource = ""

        If soundFile = "" Then
        ElseIf defaultSounds.Contains(soundFile) = True Then
            localSource = Path.Combine(Application.StartupPath, "Sound Files", soundFile)

        ElseIf source = "Countdown Timer" Then
            localSource = Path.Combine(Application.UserAppDataPath, "Countdown Timer", soundFile)

        ElseIf source = "Alarm Clock" Then
            localSource = Path.Combine(Application.UserAppDataPath, "Alarm Clock", soundFile)
        End If
        If File.Exists(localSource) = True Then
            With WindowsMediaPlayer
                .URL = localSource
                .settings.setMode("loop", IsLoop)
                .controls.play()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Show opens these forms modelessly, so the timers keep ticking while they are open.
    ''' </summary>
    Private Sub ShowSettingsForm() Handles settingsToolStripButton.Click
        settingsForm.Show()
    End Sub

    Private Sub helpToolStripButton_Click() Handles helpToolStripButton.Click
        helpForm.Show()
    End Sub

    Private Sub ShowAboutForm() Handles aboutToolStripButton.Click
        aboutForm.Show()
    End Sub

End Class
