Imports System.IO
Imports System.Reflection
Imports Timepiece
Imports WMPLib

Public Class TimepieceFormTests

    ''' <summary>
    ''' Every test shares this one instance, so a value set through it carries into later tests
    ''' unless it is set back.
    ''' </summary>
    Private Shared Function Settings() As Global.Timepiece.My.MySettings
        Return Global.Timepiece.My.MySettings.Default
    End Function

    ''' <summary>
    ''' Show raises Load, so the form's load handling has run before the tests drive its controls.
    ''' </summary>
    Private Shared Function ShownForm() As timepieceForm
        Dim form As New timepieceForm
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Start_opens_the_main_window_on_the_tab_the_settings_name()
        ' Only the alarm flag is True, so the window is expected to open on index 2, the alarm
        ' tab.
        Settings.IsStopwatchTabShown = False
        Settings.IsCountdownTabShown = False
        Settings.IsAlarmTabShown = True
        Dim program As New Global.Timepiece.My.MyApplication
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are non-public, hence reflection; invoking it runs the
        ' start-up step that assigns MainForm without starting a message loop.
        GetType(Global.Timepiece.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(program, Nothing)
        Dim mainForm = CType(program.GetType().GetProperty("MainForm", flags).GetValue(program), Form)
        ' Assert.Same shows the main window is the My.Forms default instance and not a separate
        ' form.
        Assert.Same(Global.Timepiece.My.MyProject.Forms.timepieceForm, mainForm)

        mainForm.Show()
        Assert.Equal(2, CType(mainForm, timepieceForm).timepieceTabControl.SelectedIndex)
        ' The main window must have created both per-user sound folders, which settingsForm lists
        ' with Directory.GetFiles, a call that throws when the folder is missing.
        Assert.True(Directory.Exists(Path.Combine(Application.UserAppDataPath, "Countdown Timer")))
        Assert.True(Directory.Exists(Path.Combine(Application.UserAppDataPath, "Alarm Clock")))
        mainForm.Dispose()
    End Sub

    <Fact>
    Public Sub Stopwatch_counts_with_carry_and_Reset_returns_it_to_zero()
        Using form = ShownForm()
            Click(form.stopwatchStartStopButton)
            ' Reset stays off while the stopwatch runs and comes on once it is stopped.
            Assert.True(form.stopwatchTimer.Enabled)
            Assert.False(form.stopwatchResetButton.Enabled)

            ' The labels hold the count, so writing them sets it: 00:00:59 plus one tick carries
            ' into the minutes, giving 00:01:00.
            form.stopwatchSecondsLabel.Text = "59"
            Tick(form.stopwatchTimer)
            Assert.Equal("00:01:00", form.stopwatchHoursLabel.Text & ":" & form.stopwatchMinutesLabel.Text & ":" & form.stopwatchSecondsLabel.Text)

            ' 00:59:59 plus one tick carries twice, through minutes into hours: 01:00:00.
            form.stopwatchMinutesLabel.Text = "59"
            form.stopwatchSecondsLabel.Text = "59"
            Tick(form.stopwatchTimer)
            Assert.Equal("01:00:00", form.stopwatchHoursLabel.Text & ":" & form.stopwatchMinutesLabel.Text & ":" & form.stopwatchSecondsLabel.Text)

            Click(form.stopwatchStartStopButton)
            Assert.False(form.stopwatchTimer.Enabled)
            Assert.True(form.stopwatchResetButton.Enabled)
            Click(form.stopwatchResetButton)
            Assert.Equal("00:00:00", form.stopwatchHoursLabel.Text & ":" & form.stopwatchMinutesLabel.Text & ":" & form.stopwatchSecondsLabel.Text)
            Assert.False(form.stopwatchResetButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub The_hourly_beep_counts_a_minute_in_sixty_ticks_of_either_timer()
        ' With both flags on, the form counts minutes toward the hourly beep in its private
        ' elapsedMinutes field, read here by reflection.
        Settings.beep = True
        Settings.hourBeepInterval = True
        Dim minutesCounted = GetType(timepieceForm).GetField("elapsedMinutes", BindingFlags.Instance Or BindingFlags.NonPublic)
        Using form = ShownForm()
            ' A one-hour countdown, so its 3600 ticks run exactly to zero.
            form.countdownHoursNumericUpDown.Value = 1
            For Each timer In {form.stopwatchTimer, form.countdownTimer}
                timer.Start()
                For ticks As Integer = 1 To 3600
                    Tick(timer)
                    ' The count reads 2 after 60 ticks and 1 after 3600, so it rises once a minute
                    ' and is back at 1 when the hour ends; the stopwatch loop leaves it at 1, so
                    ' the countdown loop must show the same 2 and 1.
                    If ticks = 60 Then Assert.Equal(2, CInt(minutesCounted.GetValue(form)))
                Next
                Assert.Equal(1, CInt(minutesCounted.GetValue(form)))
                timer.Stop()
            Next
        End Using
        Settings.beep = False
        Settings.hourBeepInterval = False
    End Sub

    <Fact>
    Public Sub A_click_on_a_countdown_spinner_arrow_enables_Start_and_Reset_for_a_nonzero_duration()
        Using form = ShownForm()
            form.countdownSecondsNumericUpDown.Value = 3
            ' Clicking every child of the spinner, its arrow buttons among them, stands in for a
            ' click on an arrow.
            For Each child As Control In form.countdownSecondsNumericUpDown.Controls
                Click(child)
            Next
            Assert.True(form.countdownStartStopButton.Enabled)
            Assert.True(form.countdownResetButton.Enabled)

            ' With the seconds back at 0 the whole duration is zero, so a click on the hours
            ' spinner is expected to turn both buttons off.
            form.countdownSecondsNumericUpDown.Value = 0
            For Each child As Control In form.countdownHoursNumericUpDown.Controls
                Click(child)
            Next
            Assert.False(form.countdownStartStopButton.Enabled)
            Assert.False(form.countdownResetButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Countdown_at_zero_stops_and_plays_the_chosen_sound_until_Dismiss()
        Settings.setSelectedCountdownSound = "Car Alarm.wav"
        Settings.IsRepeatCountdownSound = True
        Global.Timepiece.My.MyProject.Forms.settingsForm.countdownAlarmCheckBox.Checked = True
        Using form = ShownForm()
            form.countdownSecondsNumericUpDown.Value = 2
            form.countdownStartStopButton.Enabled = True
            Click(form.countdownStartStopButton)
            ' Two ticks bring 2 seconds down to 00 while the timer keeps running; the zero is
            ' acted on by the third tick.
            Tick(form.countdownTimer)
            Tick(form.countdownTimer)
            Assert.Equal("00", form.countdownsecondsLabel.Text)
            Assert.True(form.countdownTimer.Enabled)

            Tick(form.countdownTimer)
            Assert.False(form.countdownTimer.Enabled)
            Assert.False(form.countdownStartStopButton.Enabled)
            ' A default sound name is taken from the Sound Files folder beside the executable.
            Assert.Equal(Path.Combine(Application.StartupPath, "Sound Files", "Car Alarm.wav"), form.WindowsMediaPlayer.URL)
            ' IsRepeatCountdownSound set to True shows up as the player's loop mode.
            Assert.True(form.WindowsMediaPlayer.settings.getMode("loop"))
            Assert.Equal(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
            Assert.True(form.countdownDismissButton.Enabled)

            Click(form.countdownDismissButton)
            ' NotEqual to playing rather than Equal to a given state, so any state other than
            ' playing passes after Dismiss.
            Assert.NotEqual(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
            Assert.False(form.countdownDismissButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub A_sound_that_is_not_a_default_one_is_taken_from_the_per_user_folder()
        ' A name that is not one of the defaults is looked up in the Countdown Timer folder under
        ' the per-user data path.
        Dim ownSound = Path.Combine(Application.UserAppDataPath, "Countdown Timer", "Own Sound.wav")
        Settings.setSelectedCountdownSound = "Own Sound.wav"
        Global.Timepiece.My.MyProject.Forms.settingsForm.countdownAlarmCheckBox.Checked = True
        Using form = ShownForm()
            ' One byte is enough: only the path handed to the player is checked.
            File.WriteAllBytes(ownSound, New Byte() {0})
            ' No duration is set, so the first tick ends the countdown and starts the sound.
            form.countdownTimer.Start()
            Tick(form.countdownTimer)
            Assert.Equal(ownSound, form.WindowsMediaPlayer.URL)
            Assert.Equal(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
        End Using
        ' Removed so later runs do not find this file in the folder.
        File.Delete(ownSound)
    End Sub

    <Fact>
    Public Sub Countdown_borrows_and_Reset_zeroes()
        Using form = ShownForm()
            form.countdownHoursNumericUpDown.Value = 1
            form.countdownTimer.Start()
            Tick(form.countdownTimer)
            ' 01:00:00 less one second borrows through minutes and hours: 00:59:59.
            Assert.Equal("00:59:59", form.countdownhoursLabel.Text & ":" & form.countdownminutesLabel.Text & ":" & form.countdownsecondsLabel.Text)

            Click(form.countdownStartStopButton)
            Assert.True(form.countdownResetButton.Enabled)
            Click(form.countdownResetButton)
            Assert.Equal("00:00:00", form.countdownhoursLabel.Text & ":" & form.countdownminutesLabel.Text & ":" & form.countdownsecondsLabel.Text)
            ' With the duration zeroed, Start and Reset are both off again.
            Assert.False(form.countdownStartStopButton.Enabled)
            Assert.False(form.countdownResetButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub The_clock_text_has_the_alarm_layout_in_any_culture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Using form = ShownForm()
            ' en-US and the invariant culture, named by the empty string, must both give the same
            ' 12-hour text.
            For Each name In {"en-US", ""}
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
                Tick(form.alarmTimer)
                ' Two-digit hours from 01 to 12, minutes and seconds from 00 to 59, a space, then
                ' AM or PM, and nothing else.
                Assert.Matches("^(0[1-9]|1[0-2]):[0-5][0-9]:[0-5][0-9] (AM|PM)$", form.currentTimeLabel.Text)
            Next
        End Using
        ' Restored so the culture set here does not carry into later tests on this thread.
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>
    ''' Fills hours, minutes and AM/PM, then clicks Set; the button reads Reset while an alarm is
    ''' set.
    ''' </summary>
    Private Shared Sub Set_Alarm(form As timepieceForm, hours As Integer, minutes As Integer, amPm As String)
        form.alarmHoursNumericUpDown.Value = hours
        form.alarmMinutesNumericUpDown.Value = minutes
        form.alarmComboBox.Text = amPm
        Click(form.alarmSetButton)
    End Sub

    <Fact>
    Public Sub The_alarm_plays_at_its_time_until_Dismiss()
        Settings.setSelectedAlarmClockSound = "London Bomb Alarm.mp3"
        Settings.IsRepeatAlarmSound = False
        Using form = ShownForm()
            Set_Alarm(form, 9, 5, "AM")
            Assert.Equal("Reset", form.alarmSetButton.Text)
            ' The clock label is set to the alarm time just before the tick, which is expected to
            ' start the alarm.
            form.currentTimeLabel.Text = "09:05:00 AM"
            Tick(form.alarmTimer)
            Assert.Equal(Path.Combine(Application.StartupPath, "Sound Files", "London Bomb Alarm.mp3"), form.WindowsMediaPlayer.URL)
            ' IsRepeatAlarmSound set to False leaves loop mode off.
            Assert.False(form.WindowsMediaPlayer.settings.getMode("loop"))
            Assert.Equal(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
            ' Snooze and Dismiss come on while the alarm plays; Dismiss stops it and turns both
            ' off.
            Assert.True(form.alarmSnoozeButton.Enabled)
            Assert.True(form.alarmDismissButton.Enabled)

            Click(form.alarmDismissButton)
            Assert.NotEqual(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
            Assert.False(form.alarmSnoozeButton.Enabled)
            Assert.False(form.alarmDismissButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub An_alarm_that_is_Reset_does_not_play()
        Using form = ShownForm()
            Set_Alarm(form, 9, 5, "AM")
            ' The second click, on the button now reading Reset, cancels the alarm and brings back
            ' Set.
            Click(form.alarmSetButton)
            Assert.Equal("Set", form.alarmSetButton.Text)
            form.currentTimeLabel.Text = "09:05:00 AM"
            ' The clock matches the old alarm time, yet nothing plays because no alarm is set.
            Tick(form.alarmTimer)
            Assert.NotEqual(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
            Assert.False(form.alarmDismissButton.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives the alarm time and the expected time after a 10-minute snooze: 11:55 AM
    ''' crosses noon to 12:05 PM, 12:55 PM rolls over to 01:05 PM, 8:50 PM carries into 09:00 PM,
    ''' and 7:35 AM simply becomes 07:45 AM.
    ''' </summary>
    <Theory>
    <InlineData(10, 55, "AM", "11:05:00 AM")>
    <InlineData(11, 55, "AM", "12:05:00 PM")>
    <InlineData(12, 55, "PM", "01:05:00 PM")>
    <InlineData(8, 50, "PM", "09:00:00 PM")>
    <InlineData(7, 35, "AM", "07:45:00 AM")>
    Public Sub Snooze_moves_the_alarm_by_the_settings_minutes_past_the_current_time(hours As Integer, minutes As Integer, amPm As String, snoozed As String)
        ' The snooze length is read from the shared settings form's spinner, here 10 minutes.
        Global.Timepiece.My.MyProject.Forms.settingsForm.snoozeTimeNumericUpDown.Value = 10
        Using form = ShownForm()
            Set_Alarm(form, hours, minutes, amPm)
            form.currentTimeLabel.Text = form.alarmTimeLabel.Text
            Tick(form.alarmTimer)
            ' Snooze counts from the current time, so the clock label is set to the alarm time
            ' again, making each expected value follow from its alarm time alone.
            form.currentTimeLabel.Text = form.alarmTimeLabel.Text
            Click(form.alarmSnoozeButton)
            Assert.Equal(snoozed, form.alarmTimeLabel.Text)
            ' Snoozing stops the sound and turns Snooze off.
            Assert.NotEqual(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
            Assert.False(form.alarmSnoozeButton.Enabled)
        End Using
    End Sub

End Class
