Imports System.IO
Imports Timepiece
Imports WMPLib

Public Class SettingsFormTests

    <Fact>
    Public Sub With_the_countdown_alarm_unchecked_a_countdown_at_zero_plays_nothing()
        ' The default settings form instance is shared, so this checkbox reaches the new main
        ' window; it is set back to True at the end for the other tests.
        Global.Timepiece.My.MyProject.Forms.settingsForm.countdownAlarmCheckBox.Checked = False
        Using form As New timepieceForm
            form.Show()
            ' Index 1 is the countdown tab; with no duration entered, the first tick finds the
            ' countdown at zero.
            form.timepieceTabControl.SelectedIndex = 1
            form.countdownTimer.Start()
            Tick(form.countdownTimer)
            Assert.False(form.countdownTimer.Enabled)
            ' With the alarm unchecked the timer still stops, but the player is not in the playing
            ' state and Dismiss stays off.
            Assert.NotEqual(WMPPlayState.wmppsPlaying, form.WindowsMediaPlayer.playState)
            Assert.False(form.countdownDismissButton.Enabled)
            Assert.True(form.countdownSecondsNumericUpDown.Visible)
        End Using
        Global.Timepiece.My.MyProject.Forms.settingsForm.countdownAlarmCheckBox.Checked = True
    End Sub

    <Fact>
    Public Sub A_start_up_tab_chosen_in_Settings_is_the_one_the_next_main_window_opens_on()
        Dim settingsWindow = Global.Timepiece.My.MyProject.Forms.settingsForm
        settingsWindow.Show()
        ' Checking the radio button and closing the form is all it takes for the next main window
        ' to open on index 1, the countdown tab.
        settingsWindow.countdownTabRadioButton.Checked = True
        settingsWindow.Close()
        Using form As New timepieceForm
            form.Show()
            Assert.Equal(1, form.timepieceTabControl.SelectedIndex)
        End Using

        ' Close disposes the default instance, so this Show gets a fresh form, whose checked
        ' button must come from the stored choice; stopwatch is rechecked afterwards so later
        ' windows open on the first tab.
        Global.Timepiece.My.MyProject.Forms.settingsForm.Show()
        Assert.True(Global.Timepiece.My.MyProject.Forms.settingsForm.countdownTabRadioButton.Checked)
        Assert.False(Global.Timepiece.My.MyProject.Forms.settingsForm.stopwatchTabRadioButton.Checked)
        Global.Timepiece.My.MyProject.Forms.settingsForm.stopwatchTabRadioButton.Checked = True
        Global.Timepiece.My.MyProject.Forms.settingsForm.Close()
    End Sub

    <Fact>
    Public Sub Settings_left_at_their_defaults_hold_them_through_a_save_and_a_reload()
        ' The test's own user.config is the one file that its first save writes: deleting it starts from the defaults.
        Dim localData As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
        localData.Create()
        ' Each user.config is keyed by full path plus write time in ticks, so a file that the save
        ' below creates or rewrites is the only key missing from this list.
        Dim earlier = localData.GetFiles("user.config", SearchOption.AllDirectories).Select(Function(config) config.FullName & config.LastWriteTimeUtc.Ticks).ToList()
        Dim first As New Global.Timepiece.My.MySettings
        ' The self-assignment marks the setting as changed, so the save has a value to write.
        first.snoozeTime = first.snoozeTime
        first.Save()
        ' Single throws unless exactly one file is new or rewritten; deleting it makes the next
        ' MySettings start from the defaults.
        localData.GetFiles("user.config", SearchOption.AllDirectories).Single(Function(config) Not earlier.Contains(config.FullName & config.LastWriteTimeUtc.Ticks)).Delete()

        Dim saved As New Global.Timepiece.My.MySettings
        ' Only snoozeTime changes; the sound setting stays at its default, which the
        ' SettingsSaving handler in MySettings reassigns so the save writes it as it is.
        saved.snoozeTime = 7
        saved.Save()
        Dim reloaded As New Global.Timepiece.My.MySettings
        Assert.Equal(7D, reloaded.snoozeTime)
        ' A default that came back as an empty value would fail here, since the sound name must
        ' reload unchanged.
        Assert.Equal("Alarm Clock Sound.wav", reloaded.setSelectedAlarmClockSound)
    End Sub

End Class
