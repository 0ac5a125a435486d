' Stand-in for the Windows Media Player COM library, which is not to be had here. A sound device is
' not rebuilt: no audio is played. The player keeps the URL and loop mode it is given and reports
' wmppsPlaying from play() until stop().
Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

    Public Interface IWMPControls
        Sub play()
        Sub [stop]()
    End Interface

    Public Interface IWMPSettings
        Sub setMode(modeName As String, varfMode As Boolean)
        Function getMode(modeName As String) As Boolean
    End Interface

    Public Interface WindowsMediaPlayer
        Property URL As String
        ReadOnly Property playState As WMPPlayState
        ReadOnly Property controls As IWMPControls
        ReadOnly Property settings As IWMPSettings
    End Interface

    Public Class WindowsMediaPlayerClass
        Implements WindowsMediaPlayer, IWMPControls, IWMPSettings

        Private ReadOnly modes As New Dictionary(Of String, Boolean)
        Private state As WMPPlayState = WMPPlayState.wmppsUndefined

        Public Property URL As String = "" Implements WindowsMediaPlayer.URL

        Public ReadOnly Property playState As WMPPlayState Implements WindowsMediaPlayer.playState
            Get
                Return state
            End Get
        End Property

        Public ReadOnly Property controls As IWMPControls Implements WindowsMediaPlayer.controls
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property settings As IWMPSettings Implements WindowsMediaPlayer.settings
            Get
                Return Me
            End Get
        End Property

        Public Sub play() Implements IWMPControls.play
            state = WMPPlayState.wmppsPlaying
        End Sub

        Public Sub [stop]() Implements IWMPControls.stop
            state = WMPPlayState.wmppsStopped
        End Sub

        Public Sub setMode(modeName As String, varfMode As Boolean) Implements IWMPSettings.setMode
            modes(modeName) = varfMode
        End Sub

        Public Function getMode(modeName As String) As Boolean Implements IWMPSettings.getMode
            Return modes.ContainsKey(modeName) AndAlso modes(modeName)
        End Function
    End Class

End Namespace
