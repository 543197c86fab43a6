' Stand-in for the COM object Shell.Application (Windows shell folders) that
' AddFilesS2.Properties reaches through CreateObject("Shell.Application"):
' NameSpace(folder).ParseName(file), then GetDetailsOf(item, 21), the Duration column, which
' is read here from the file with /usr/bin/ffprobe and given as hh:mm:ss. Other columns are
' empty.
Imports System.Globalization

Namespace Global.Shell32

    <System.Runtime.InteropServices.ProgId("Shell.Application")>
    Public Class Shell
        Public Function [NameSpace](ByVal folder As String) As Folder
            Return New Folder(folder)
        End Function
    End Class

    Public Class Folder
        Private ReadOnly path As String

        Friend Sub New(ByVal path As String)
            Me.path = path
        End Sub

        ' Nothing when the folder has no such file.
        Public Function ParseName(ByVal name As String) As FolderItem
            Dim file As String = IO.Path.Combine(path, name)
            If Not IO.File.Exists(file) Then Return Nothing
            Return New FolderItem(file)
        End Function

        Public Function GetDetailsOf(ByVal item As FolderItem, ByVal column As Integer) As String
            If item Is Nothing OrElse column <> 21 Then Return ""
            Dim info As New ProcessStartInfo("/usr/bin/ffprobe",
                "-v error -show_entries format=duration -of default=nw=1:nk=1 """ & item.Path.Replace("""", "\""") & """")
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            Dim output As String
            Using ffprobe As Process = Process.Start(info)
                output = ffprobe.StandardOutput.ReadToEnd().Trim()
                ffprobe.WaitForExit()
            End Using
            Dim seconds As Double
            If Not Double.TryParse(output, NumberStyles.Float, CultureInfo.InvariantCulture, seconds) Then Return ""
            Dim length As TimeSpan = TimeSpan.FromSeconds(Math.Round(seconds))
            Return String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(length.TotalHours), length.Minutes, length.Seconds)
        End Function
    End Class

    Public Class FolderItem
        Friend ReadOnly Path As String

        Friend Sub New(ByVal path As String)
            Me.Path = path
        End Sub
    End Class

End Namespace
