' Stand-in for the Windows Media Player type library (WMPLib) that AddFilesS2 uses through the
' AxWindowsMediaPlayer control: the play states and the player's controls, settings and media
' objects, with only the members the code calls.
Namespace Global.WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum

    Public Interface IWMPControls
        Sub play()
        Sub pause()
        Sub [stop]()
    End Interface

    Public Interface IWMPSettings
        Property autoStart As Boolean
    End Interface

    Public Interface IWMPMedia
        ReadOnly Property imageSourceWidth As Integer
        ReadOnly Property imageSourceHeight As Integer
    End Interface

End Namespace
