' Stand-in for the FTP client library class FtpConnection that PublicModule.vb uses (ftpHost).
' Real FTP through System.Net.FtpWebRequest; only the members PublicModule calls. Each request
' logs in on its own connection, so Connect, IsConnected, WorkDir and Disconnect are kept here.
Imports System.IO
Imports System.Net

Public Class FtpConnection

    Public Enum StreamModes
        Binary
    End Enum

    Public Property Hostname As String
    Public Property Username As String
    Public Property Password As String
    Public Property Port As Integer = 21
    Public Property Passive As Boolean

    Private connected As Boolean
    Private currentDir As String
    Private lastResponse As String

    Public ReadOnly Property IsConnected As Boolean
        Get
            Return connected
        End Get
    End Property

    ' The path of the last successful ChangeWorkDir, as the caller gave it (the login folder
    ' after Connect). A failed ChangeWorkDir leaves it unchanged.
    Public ReadOnly Property WorkDir As String
        Get
            Return currentDir
        End Get
    End Property

    ' Logs in once (PWD) to prove host and account. Failure leaves IsConnected False, no exception.
    Public Sub Connect()
        connected = False
        Try
            Dim reply As String = Send("/", WebRequestMethods.Ftp.PrintWorkingDirectory)
            currentDir = reply.Substring(reply.IndexOf(""""c) + 1, reply.LastIndexOf(""""c) - reply.IndexOf(""""c) - 1)
            connected = True
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Disconnect()
        connected = False
    End Sub

    ' A missing folder does not throw: WorkDir then keeps its old value.
    Public Sub ChangeWorkDir(ByVal path As String)
        If DirExists(path) Then currentDir = path
    End Sub

    ' MKD of one level; a folder that is already there is no error.
    Public Sub MakeDir(ByVal path As String)
        Try
            Send(path, WebRequestMethods.Ftp.MakeDirectory)
        Catch ex As WebException When DirExists(path)
        End Try
    End Sub

    ' STOR of the local file as remote (a name in WorkDir), overwriting; failures throw.
    Public Sub UploadFile(ByVal local As String, ByVal remote As String, ByVal mode As StreamModes)
        Dim data As Byte() = File.ReadAllBytes(local)
        Dim req As FtpWebRequest = NewRequest(InWorkDir(remote), WebRequestMethods.Ftp.UploadFile)
        req.UseBinary = (mode = StreamModes.Binary)
        req.ContentLength = data.Length
        Using s As Stream = req.GetRequestStream()
            s.Write(data, 0, data.Length)
        End Using
        Using resp As FtpWebResponse = CType(req.GetResponse(), FtpWebResponse)
            lastResponse = resp.StatusDescription
        End Using
    End Sub

    Public Function GetLastResponse() As String
        Return lastResponse
    End Function

    ' DELE of a name in WorkDir; a file that is not there (550) is no error.
    Public Sub Delete(ByVal remote As String)
        Try
            Send(InWorkDir(remote), WebRequestMethods.Ftp.DeleteFile)
        Catch ex As WebException When TypeOf ex.Response Is FtpWebResponse AndAlso CType(ex.Response, FtpWebResponse).StatusCode = FtpStatusCode.ActionNotTakenFileUnavailable
        End Try
    End Sub

    Private Function InWorkDir(ByVal name As String) As String
        Return currentDir.TrimEnd("/"c) & "/" & name
    End Function

    ' CWD into the folder (Mono's ListDirectory does CWD, then NLST); 550 when it is missing.
    Private Function DirExists(ByVal path As String) As Boolean
        Try
            Send(path.TrimEnd("/"c) & "/", WebRequestMethods.Ftp.ListDirectory)
            Return True
        Catch ex As WebException
            Return False
        End Try
    End Function

    Private Function Send(ByVal path As String, ByVal method As String) As String
        Using resp As FtpWebResponse = CType(NewRequest(path, method).GetResponse(), FtpWebResponse)
            If method = WebRequestMethods.Ftp.ListDirectory Then
                Using r As New StreamReader(resp.GetResponseStream())
                    r.ReadToEnd()
                End Using
            End If
            lastResponse = resp.StatusDescription
            Return lastResponse
        End Using
    End Function

    ' Absolute paths: "%2f" makes Mono send "/folder/name" instead of a name relative to the login folder.
    Private Function NewRequest(ByVal path As String, ByVal method As String) As FtpWebRequest
        Dim parts As String() = path.TrimStart("/"c).Split("/"c)
        For i As Integer = 0 To parts.Length - 1
            parts(i) = Uri.EscapeDataString(parts(i))
        Next
        Dim req As FtpWebRequest = CType(WebRequest.Create("ftp://" & Hostname & ":" & Port & "/%2f" & String.Join("/", parts)), FtpWebRequest)
        req.Method = method
        req.Credentials = New NetworkCredential(Username, Password)
        req.UsePassive = Passive
        req.KeepAlive = False
        req.Proxy = Nothing
        Return req
    End Function

End Class
