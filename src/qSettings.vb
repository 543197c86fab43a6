''' <summary>
''' Public settings fields with defaults: both codec integers zero, the flag true, the album ID
''' Nothing.
''' </summary>
Public Class qSettings
    Public aCodec As Integer = 0
    Public vCodec As Integer = 0
    Public lastAlbumID As String
    Public evvofenOnStart As Boolean = True
End Class
