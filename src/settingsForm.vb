Imports System.IO

Public Class settingsForm

    ''' <summary>
    ''' Each sound list holds the default sounds and then the files in that source's per-user
    ''' folder, where Play_Sound looks up the names that are not default ones.
    ''' </summary>
    Private Sub settingsForm_Load() Handles MyBase.Load
        Fill_Sound_List(countdownSoundComboBox, "Countdown Timer")
        Fill_Sound_List(alarmSoundComboBox, "Alarm Clock")
    End Sub

    Private Sub Fill_Sound_List(soundComboBox As ComboBox, source As String)
        soundComboBox.Items.AddRange(timepieceForm.defaultSounds.ToArray())
        For Each soundFile In Directory.GetFiles(Path.Combine(Application.UserAppDataPath, source))
            soundComboBox.Items.Add(Path.GetFileName(soundFile))
        Next
    End Sub

End Class
