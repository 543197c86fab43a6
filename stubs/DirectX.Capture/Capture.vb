' Stand-in for the DirectX.Capture library (DirectShow camera and microphone capture) that
' ModCap.vb and AddFilesS2.LoadAndCapture.vb use. There are no devices here: Filters lists one test camera
' and one test microphone (Debian ffmpeg's lavfi sources testsrc and sine) and one compressor
' of each kind. A recording between Start and Stop writes, at Stop, an AVI of the elapsed
' length to Filename with /usr/bin/ffmpeg. The preview shows nothing.
Imports System.Collections.ObjectModel
Imports System.Globalization

Namespace Global.DirectX.Capture

    Public Class Filter
        Public ReadOnly Property Name As String
        ' The ffmpeg input (devices) or encoder (compressors) this filter stands for.
        Friend ReadOnly Source As String

        Friend Sub New(ByVal name As String, ByVal source As String)
            Me.Name = name
            Me.Source = source
        End Sub
    End Class

    Public Class FilterCollection
        Inherits Collection(Of Filter)
    End Class

    Public Class Filters
        Public ReadOnly Property VideoInputDevices As New FilterCollection From {New Filter("Test Camera", "testsrc")}
        Public ReadOnly Property AudioInputDevices As New FilterCollection From {New Filter("Test Microphone", "sine")}
        Public ReadOnly Property VideoCompressors As New FilterCollection From {New Filter("MPEG-4 Video Compressor", "mpeg4")}
        Public ReadOnly Property AudioCompressors As New FilterCollection From {New Filter("MPEG Layer-3", "libmp3lame")}
    End Class

    Public Class Capture
        Private ReadOnly videoDevice As Filter
        Private ReadOnly audioDevice As Filter
        Private recording As Stopwatch

        Public Property PreviewWindow As Control
        Public Property VideoCompressor As Filter
        Public Property AudioCompressor As Filter
        Public Property FrameSize As Size
        Public Property FrameRate As Double
        Public Property Filename As String

        Public Sub New(ByVal videoDevice As Filter, ByVal audioDevice As Filter)
            Me.videoDevice = videoDevice
            Me.audioDevice = audioDevice
        End Sub

        Public Sub RenderPreview()
        End Sub

        Public Sub Start()
            recording = Stopwatch.StartNew()
        End Sub

        Public Sub [Stop]()
            If recording Is Nothing Then Exit Sub
            recording.Stop()
            Dim seconds As String = recording.Elapsed.TotalSeconds.ToString("0.000", CultureInfo.InvariantCulture)
            recording = Nothing
            ' Without a compressor the AVI holds what the devices deliver: MJPEG from the camera,
            ' 16-bit PCM from the microphone.
            Dim vCodec As String = If(VideoCompressor Is Nothing, "mjpeg", VideoCompressor.Source)
            Dim aCodec As String = If(AudioCompressor Is Nothing, "pcm_s16le", AudioCompressor.Source)
            Dim info As New ProcessStartInfo("/usr/bin/ffmpeg",
                "-v error -y -f lavfi -i " & videoDevice.Source & "=size=" & FrameSize.Width & "x" & FrameSize.Height &
                ":rate=" & FrameRate.ToString(CultureInfo.InvariantCulture) &
                " -f lavfi -i " & audioDevice.Source & "=sample_rate=44100 -t " & seconds &
                " -c:v " & vCodec & " -c:a " & aCodec & " """ & Filename.Replace("""", "\""") & """")
            info.UseShellExecute = False
            info.RedirectStandardError = True
            Using ffmpeg As Process = Process.Start(info)
                Dim errors As String = ffmpeg.StandardError.ReadToEnd()
                ffmpeg.WaitForExit()
                If ffmpeg.ExitCode <> 0 Then Throw New InvalidOperationException("Recording to " & Filename & " failed: " & errors)
            End Using
        End Sub

        Public Sub Close()
            recording = Nothing
        End Sub

        Public Sub DisposeCapture()
            recording = Nothing
        End Sub

        Public Sub Dispose()
            recording = Nothing
        End Sub
    End Class

End Namespace
