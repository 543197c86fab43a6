' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer) on
' AddFilesS2. A plain Control that shows nothing: it opens the file at URL with /usr/bin/ffprobe
' (picture width and height, duration) and keeps the play state, which goes back to stopped
' when the media's duration has been played.
Imports System.ComponentModel
Imports System.Globalization
Imports WMPLib

Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private mediaUrl As String = ""
        Private media As PlayerMedia
        Private state As WMPPlayState = WMPPlayState.wmppsUndefined
        Private ReadOnly clock As New Stopwatch
        Private ReadOnly transport As New PlayerControls(Me)
        Private ReadOnly prefs As New PlayerSettings

        Public Property OcxState As AxHost.State
        Public Property uiMode As String

        Public Property URL As String
            Get
                Return mediaUrl
            End Get
            Set(ByVal value As String)
                mediaUrl = value
                ' Setting the URL probes the file at once by running ffprobe and blocking until it
                ' exits, then at once reports stopped. The real control opens the URL
                ' asynchronously and goes through transitioning states before it reports stopped
                ' or playing.
                media = If(String.IsNullOrEmpty(value), Nothing, New PlayerMedia(value))
                clock.Reset()
                state = WMPPlayState.wmppsStopped
                If prefs.autoStart Then transport.play()
            End Set
        End Property

        Public ReadOnly Property playState As WMPPlayState
            Get
                ' The end of playback is noticed only when this property is read. The state then
                ' drops straight to stopped, whereas the real player first reports a media-ended
                ' state, which this stub's enum lacks.
                If state = WMPPlayState.wmppsPlaying AndAlso clock.Elapsed.TotalSeconds >= media.Duration Then
                    clock.Reset()
                    state = WMPPlayState.wmppsStopped
                End If
                Return state
            End Get
        End Property

        Public ReadOnly Property Ctlcontrols As IWMPControls
            Get
                Return transport
            End Get
        End Property

        Public ReadOnly Property settings As IWMPSettings
            Get
                Return prefs
            End Get
        End Property

        Public ReadOnly Property currentMedia As IWMPMedia
            Get
                Return media
            End Get
        End Property

        Public Sub close()
            mediaUrl = ""
            media = Nothing
            clock.Reset()
            state = WMPPlayState.wmppsUndefined
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Class PlayerControls
            Implements IWMPControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Public Sub New(ByVal player As AxWindowsMediaPlayer)
                Me.player = player
            End Sub

            Public Sub play() Implements IWMPControls.play
                If player.media Is Nothing Then Exit Sub
                player.clock.Start()
                player.state = WMPPlayState.wmppsPlaying
            End Sub

            Public Sub pause() Implements IWMPControls.pause
                If player.playState <> WMPPlayState.wmppsPlaying Then Exit Sub
                player.clock.Stop()
                player.state = WMPPlayState.wmppsPaused
            End Sub

            Public Sub [stop]() Implements IWMPControls.stop
                If player.media Is Nothing Then Exit Sub
                player.clock.Reset()
                player.state = WMPPlayState.wmppsStopped
            End Sub
        End Class

        Private Class PlayerSettings
            Implements IWMPSettings
            Public Property autoStart As Boolean = True Implements IWMPSettings.autoStart
        End Class

        Private Class PlayerMedia
            Implements IWMPMedia
            Private ReadOnly width As Integer
            Private ReadOnly height As Integer
            Public ReadOnly Duration As Double

            ' ffprobe prints "width=…", "height=…" for the first video stream (none for audio) and
            ' "duration=…" for the file.
            Public Sub New(ByVal file As String)
                Dim info As New ProcessStartInfo("/usr/bin/ffprobe",
                    "-v error -select_streams v:0 -show_entries stream=width,height:format=duration -of default=nw=1 """ &
                    file.Replace("""", "\""") & """")
                info.UseShellExecute = False
                info.RedirectStandardOutput = True
                Using ffprobe As Process = Process.Start(info)
                    For Each line As String In ffprobe.StandardOutput.ReadToEnd().Split(ControlChars.Lf)
                        Dim pair() As String = line.Trim().Split("="c)
                        If pair.Length <> 2 Then Continue For
                        Select Case pair(0)
                            Case "width" : Integer.TryParse(pair(1), width)
                            Case "height" : Integer.TryParse(pair(1), height)
                            Case "duration" : Double.TryParse(pair(1), NumberStyles.Float, CultureInfo.InvariantCulture, Duration)
                        End Select
                    Next
                    ffprobe.WaitForExit()
                End Using
            End Sub

            Public ReadOnly Property imageSourceWidth As Integer Implements IWMPMedia.imageSourceWidth
                Get
                    Return width
                End Get
            End Property

            Public ReadOnly Property imageSourceHeight As Integer Implements IWMPMedia.imageSourceHeight
                Get
                    Return height
                End Get
            End Property
        End Class

    End Class

End Namespace
