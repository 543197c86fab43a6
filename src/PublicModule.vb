' Runs a local media web server, keeps its public and local addresses registered, and publishes
' album files to an FTP site or an S3 bucket. The public fields hold the program's global state.
' EvvofenState picks the upload route in genXmlGallery and qSynchronize: 1 sends through ftpHost,
' 2 through qdUploadFile, and any other value uploads nothing. myKey identifies the user in every
' remote request and object key. GETiP drives the connection cycle: it reads the public address,
' restarts the server when an address changes, moves the router port mapping, records the
' addresses in qAdmin, reports the local address and port remotely, then calls startQserver, which
' calls pingMyServer to refresh the licence fields. Every database helper opens and closes its own
' Jet connection to the same .mdb file.
Imports System
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Net
Imports System.Web
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Text
Imports System.ComponentModel
Imports Microsoft.Win32

Module PublicModule
    Public myIP = ""
    ''' <summary>
    ''' Local IPv4 address stored together with myIP. A change against the address detected on the
    ''' next GETiP pass also sends that pass into the restart branch.
    ''' </summary>
    Public myLocalIP = ""
    ''' <summary>
    ''' User identifier. It is sent as id to the remote scripts, appears in the state-0 redirect
    ''' prefix of genXmlGallery and becomes the customer folder of every S3 object key.
    ''' </summary>
    Public myKey As Object
    ''' <summary>
    ''' Fallback public address that GETiP uses when the getip request fails.
    ''' </summary>
    Public myLastIP As Object
    Public myLastLocalIP As Object
    ''' <summary>
    ''' Set to True by GETiP when the registration reply starts with -2 or -3, just before the main
    ''' window is closed.
    ''' </summary>
    Public quitEvvofen = False
    Public EncodingProcess = False
    Public tickCounter = 0
    ''' <summary>
    ''' When True, pingMyServer may move EvvofenState according to the licence reply. When False,
    ''' only the expired-trial case changes it.
    ''' </summary>
    Public firstUse = False
    ''' <summary>
    ''' One FTP connection shared by genXmlGallery, ftpCheckValidity, qSynchronize and initFtpConn.
    ''' Each of them overwrites its credentials and connects again, so overlapping calls would
    ''' reconfigure the same connection.
    ''' </summary>
    Public ftpHost As New FtpConnection()
    Public ResulUpload As Boolean = False
    ''' <summary>
    ''' TCP port used as both the external and the internal port of the router mapping, and sent in
    ''' the registration request.
    ''' </summary>
    Public myPort As Integer
    ''' <summary>
    ''' Written into each .qvf file by genXmlGallery, together with myFirstName and myUserEmail.
    ''' mySkype decides whether mySkypeName is written or an empty line takes its place.
    ''' </summary>
    Public myName As Object
    Public myFirstName As Object
    Public myUserEmail As Object
    Public mySkype As Object
    Public mySkypeName As Object
    ''' <summary>
    ''' Matched as a substring of Viewer file names when qSynchronize uploads a single album.
    ''' </summary>
    Public albumID As Object
    Public albumTitle As Object
    ''' <summary>
    ''' Set by pingMyServer: True for licence 1, False for licences 2 and 3.
    ''' </summary>
    Public freeEvvofen As Object
    ''' <summary>
    ''' Number taken from the first character of the licence reply. pingMyServer branches on the
    ''' values 1, 2 and 3.
    ''' </summary>
    Public evvofenLicence As Integer
    ''' <summary>
    ''' Text after the last comma of the licence reply, read only for licence 1. It is reset to 0 on
    ''' every parse that gets past the licence digit.
    ''' </summary>
    Public trialTime = 0
    ''' <summary>
    ''' Besides picking the upload route, the value 0 makes GETiP show the connection panel and use
    ''' the 20-second retry timer, and makes startQserver stop the server when the ping result is
    ''' not 1. The value is also written twice at the end of each .qvf file.
    ''' </summary>
    Public EvvofenState As Object
    ''' <summary>
    ''' Third character of the licence reply as converted by startQserver, or 0 when the request or
    ''' the parse failed.
    ''' </summary>
    Public myLastPing As Object
    Public goSynch = False
    Public start = True
    Public createAlbum As Object
    ''' <summary>
    ''' FTP settings read by genXmlGallery, qSynchronize and initFtpConn. ftpFolder is an optional
    ''' subfolder given without slashes; it is checked by comparing WorkDir with "/" &amp; ftpFolder
    ''' after ChangeWorkDir.
    ''' </summary>
    Public ftpServer As Object
    Public ftpLogin As Object
    Public ftpPw As Object
    Public ftpFolder As Object
    Public ftpLink As Object
    Public ftpPort As Object
    Public ftpPassive As Object
    ''' <summary>
    ''' Set by qSynchronize and initFtpConn once the folder check passes. qSynchronize prefixes
    ''' every remote directory it enters with this value.
    ''' </summary>
    Private myFtpFolder As String
    ''' <summary>
    ''' Base prefix for thumbnail URLs when EvvofenState is 2. genXmlGallery appends a slash to it.
    ''' </summary>
    Public qdLink As Object
    ''' <summary>
    ''' Text log that qSynchronize appends to: up to 25 characters of each title followed by done or
    ''' error, then one line for the album step. Nothing in this module clears it.
    ''' </summary>
    Public workLog As String
    ''' <summary>
    ''' Progress counters for qSynchronize. actualSize grows by one for each local file handled,
    ''' even in state 0 where nothing is uploaded, and is divided by totalSize. Neither counter is
    ''' set or reset elsewhere in this module, so totalSize has to be filled before qSynchronize
    ''' runs.
    ''' </summary>
    Public totalSize As Integer = 0
    Public actualSize As Integer = 0
    ''' <summary>
    ''' Extension-to-MIME map with lower-case keys that have no leading dot. It stays empty until
    ''' mimeDef runs.
    ''' </summary>
    Public MIMETYPE As New System.Collections.Generic.Dictionary(Of String, String)


    ''' <summary>
    ''' Settings object that Save_qSettings and Load_qSettings write and read as XML. Loading
    ''' replaces the whole instance rather than updating its fields.
    ''' </summary>
    Public mySettings As New qSettings

    ''' <summary>
    ''' Serializes mySettings to the same path that Load_qSettings reads. FileMode.Create replaces
    ''' any earlier content of that file.
    ''' </summary>
    Public Sub Save_qSettings()
        Dim x As New XmlSerializer(GetType(qSettings))
        Dim path = "/Evvofen/param.xml"
        Dim wstream As Stream = File.Open("/Evvofen/etc/qSettings.xml", FileMode.Create, FileAccess.Write)
        x.Serialize(wstream, mySettings)
        wstream.Close()
    End Sub


    ''' <summary>
    ''' A missing file is created from the current mySettings values instead of being read. The
    ''' folder /Evvofen/etc must already exist.
    ''' </summary>
    Public Sub Load_qSettings()
        Dim x As New XmlSerializer(GetType(qSettings))
        Dim sFile = "/Evvofen/etc/qSettings.xml"
        If Not File.Exists(sFile) Then
            Save_qSettings()
        Else
            Dim rstream As Stream = File.Open(sFile, FileMode.Open, FileAccess.Read)
            ' Deserialize returns Object, so this assignment relies on late binding. A file that
            ' does not match the qSettings shape throws to the caller.
            mySettings = x.Deserialize(rstream)
            rstream.Close()
        End If
    End Sub


    ''' <summary>
    ''' Starts the server only when no EvvofenServer process exists. If one is already running,
    ''' this returns True without touching the tray icon or the buttons.
    ''' </summary>
    Public Function startQserver()
        Dim proc() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("EvvofenServer")
        If proc.Length = 0 Then
            startQserver = Shell("/Evvofen/sbin/EvvofenServer.exe -f /Evvofen/etc/evvofen.conf -m /Evvofen/lib", vbHide, True)
            QuickMailS2.NotifyIcon1.Text = "Evvofen is ON " & myIP & ":" & myPort & " (" & myLocalIP & ")"
            Dim iconOn As New Icon("/Evvofen/evvofen.ico")
            QuickMailS2.NotifyIcon1.Icon = iconOn
            startQserver = Nothing

            ' Connexion Internet ?
            myLastPing = CInt(pingMyServer())
            ' In state 0 the server is kept only when the ping value is 1. Otherwise stopQserver
            ' disables the window controls and the False result tells GETiP that the server is not
            ' running. In every other state the ping value is ignored and the controls are
            ' enabled.
            If EvvofenState = 0 And myLastPing <> 1 Then
                stopQserver()
                Return False
            Else
                QuickMailS2.sendBtn.Enabled = True
                QuickMailS2.QSkinsDataGridView.Enabled = True
                Return True
            End If
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Kills every process named EvvofenServer, whoever started it, and disables sending in the
    ''' window.
    ''' </summary>
    Public Sub stopQserver()
        Dim i As Integer
        Dim proc() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("EvvofenServer")
        For i = 0 To proc.Length - 1
            If proc(i).ProcessName = "EvvofenServer" Then
                proc(i).Kill()
            End If
        Next
        ' The tray text, icon and buttons are reset even when no matching process was found.
        QuickMailS2.NotifyIcon1.Text = "Evvofen is OFF"
        Dim iconOff As New Icon("/Evvofen/stop-evvofen.ico")
        QuickMailS2.NotifyIcon1.Icon = iconOff
        QuickMailS2.sendBtn.Enabled = False
        QuickMailS2.QSkinsDataGridView.Enabled = False
    End Sub

    ''' <summary>
    ''' Makes up to xTime passes to bring the server in line with the current addresses and returns
    ''' True once a pass leaves it running. If xTime is below 1 the loop never runs and the result
    ''' is False. Each pass reads the public address again, so a pass that finds nothing changed
    ''' ends the loop at once.
    ''' </summary>
    Public Function GETiP(ByVal xTime As Integer, ByVal connDisplay As Boolean)
        Dim dynDnsIp As Object
        Dim ipLocal As Object = "127.0.0.1"
        Try
            ' Array.Find returns Nothing when the host has no IPv4 address. ToString then throws,
            ' and the empty Catch keeps 127.0.0.1.
            Dim localhostIP As IPHostEntry = Dns.GetHostEntry(Dns.GetHostName())
            Dim hostIP = Array.Find(localhostIP.AddressList, Function(a) a.AddressFamily = Sockets.AddressFamily.InterNetwork).ToString()
            ipLocal = hostIP
        Catch ex As Exception

        End Try
        If Not ipLocal Like "*.*.*.*" Then ipLocal = ""

        ' Comparaison IP Locale à la table AdminDb si l'IP publique est différente du ...
        If ipLocal = "" Or ipLocal Is Nothing Then ipLocal = "127.0.0.1"
        ' setLocalIp holds the registration reply, connErr marks a database failure, and
        ' serverRunning holds the result of the current pass. The first two are reset at the end
        ' of every pass.
        Dim setLocalIp As Object = ""
        Dim connErr = False
        Dim serverRunning = False
        ' The loop variable is an Object bounded by xTime. The check at the bottom of each pass
        ' leaves the loop as soon as serverRunning is True.
        For i As Object = 1 To xTime

            ' Connexion Internet ?
            If EvvofenState = 0 Then
                ' In state 0 the connection panel is shown while a pass runs. The block after the
                ' loop either hides it again or keeps it visible.
                QuickMailS2.connPanel.Visible = True
            End If


            ' Lecture de l'ip publique dans la base dynDNS si elle est différente de myLastIP (pas encore trouvée)
            Try
                ' The whole body of the getip reply, read as ASCII, is taken as the public
                ' address. On any failure myLastIP is used instead and compared with myIP below.
                Dim IpRequest As HttpWebRequest = WebRequest.Create("http://service.evvofen.example/quick_admin/getip.php")
                Dim Response As HttpWebResponse = IpRequest.GetResponse()
                Dim Stream As Stream = Response.GetResponseStream
                Dim Reader As New StreamReader(Stream, System.Text.Encoding.ASCII)
                dynDnsIp = Reader.ReadToEnd()
                Reader.Close()
                Stream.Close()
                Stream.Dispose()
                Reader.Dispose()
            Catch ex As Exception
                dynDnsIp = myLastIP
            End Try

            ' IP a jour ?
            Dim proc() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("EvvofenServer")
            If proc.Length = 0 Then myIP = "0.0.0.0"

            ' Appel des NAT-PMP pour Numericable
            Dim natOK

            ' Restart branch, taken when the public address differs from myIP or the detected
            ' local address differs from myLocalIP. Example: the getip script returns a new public
            ' address, so the server is stopped, the port mapping is moved to ipLocal, qAdmin is
            ' updated and the server is started again.
            If dynDnsIp <> myIP Or myLocalIP <> ipLocal Then

                ' Arret Evvofen
                stopQserver()

                ' serverRunning and natOK start as True and are cleared by the port-mapping steps.
                ' Here serverRunning only means the mapping steps may continue; startQserver's
                ' result replaces it later.
                serverRunning = True
                natOK = True
                Dim natPmpOk = False
                Try
                    Dim objPnatPmp
                    ' HNetCfg.NATUPnP is the Windows UPnP NAT COM object, and its
                    ' StaticPortMappingCollection lists the router's static mappings. If the
                    ' object cannot be created, the outer Catch clears serverRunning. If listing
                    ' its mappings fails, natOK is cleared instead. In both cases no new mapping
                    ' is added.
                    objPnatPmp = CreateObject("HNetCfg.NATUPnP")
                    Dim MappingPort
                    MappingPort = objPnatPmp.StaticPortMappingCollection
                    Try
                        For Each pm As Object In MappingPort
                            If pm.ExternalPort = myPort Or pm.internalPort = myPort Then
                                serverRunning = True
                                natPmpOk = True
                            End If
                        Next
                    Catch ex As Exception
                        natOK = False
                    End Try
                    If serverRunning And natOK Then
                        Try
                            ' The removal runs whether or not a mapping on myPort was seen. When
                            ' none exists, its error is swallowed, so the Add below never meets an
                            ' existing mapping left from before.
                            MappingPort.Remove(myPort, "TCP")
                        Catch ex As Exception

                        End Try
                    End If

                Catch ex As Exception
                    serverRunning = False
                End Try

                If serverRunning And natOK Then
                    ' Config du NAT
                    Try
                        Dim natWan
                        Dim objPnatPmp
                        objPnatPmp = CreateObject("HNetCfg.NATUPnP")
                        natWan = objPnatPmp.StaticPortMappingCollection
                        ' Maps TCP myPort on the router to the same port on ipLocal, enabled, with
                        ' the description HTTP. A failure leaves serverRunning False, but the
                        ' database and registration steps below still run.
                        natWan.Add(myPort, "TCP", myPort, ipLocal, True, "HTTP")
                    Catch ex As Exception
                        serverRunning = False
                    End Try
                End If

                ' Lecture de l'IP locale
                Try
                    Dim dbConn As New OleDbConnection
                    Dim dbCmd As OleDbCommand
                    Dim sqlQuery As String
                    ' Uses the Jet 4.0 OLE DB provider on the shared .mdb file. OleDb parameters
                    ' are positional, so the two AddWithValue calls must stay in the same order as
                    ' the ? marks.
                    dbConn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
                    dbConn.Open()
                    ' Only the row with admin_id 0 is updated. If that row is missing, nothing
                    ' changes, no error is raised, and myIP and myLocalIP are still overwritten.
                    sqlQuery = "UPDATE qAdmin" & _
                        " SET admin_ip=?" & _
                        ", admin_localIp=?" & _
                        " WHERE admin_id=0;"
                    dbCmd = New OleDbCommand(sqlQuery, dbConn)
                    dbCmd.Parameters.AddWithValue("@admin_ip", Convert.ToString(dynDnsIp))
                    dbCmd.Parameters.AddWithValue("@admin_localIp", Convert.ToString(ipLocal))
                    dbCmd.ExecuteNonQuery()
                    ' myIP and myLocalIP change only after the row is written. If the update fails
                    ' they keep their old values, so the next call to GETiP sees the same mismatch
                    ' and tries again.
                    myIP = dynDnsIp
                    myLocalIP = ipLocal
                    dbConn.Close()
                    dbConn.Dispose()
                    dbCmd.Dispose()
                Catch ex As Exception
                    ' connErr skips registration and startQserver for this pass. serverRunning
                    ' keeps whatever the mapping steps left, so a True value there still ends the
                    ' loop.
                    connErr = True
                End Try


                ' IP publique != de evvofen.net >> Connexion impossible
                If Not connErr Then
                    Try
                        ' Sends the local address, key and port to the MAJIP script, and only the
                        ' first two characters of its reply are examined. A failed request leaves
                        ' setLocalIp empty, which leads to the startQserver branch.
                        Dim connR As HttpWebRequest = WebRequest.Create("http://service.evvofen.example/quick_admin/MAJIP.php?ip=" & myLocalIP & "&id=" & myKey & "&port=" & myPort)
                        Dim Response As HttpWebResponse = connR.GetResponse()
                        Dim Stream As Stream = Response.GetResponseStream
                        Dim Reader As New StreamReader(Stream, System.Text.Encoding.ASCII)
                        setLocalIp = Reader.ReadToEnd()
                        Reader.Close()
                        Stream.Close()
                        Stream.Dispose()
                        Reader.Dispose()
                    Catch ex As Exception
                        ' Connexion echouée avec evvofen.net
                    End Try
                    ' A reply that starts with -2 or -3 lets the user open the renewal page, sets
                    ' quitEvvofen, closes the main window and leaves the loop with serverRunning
                    ' False. Any other reply starts the server and takes startQserver's result as
                    ' the pass result.
                    If Mid(setLocalIp, 1, 2) = "-2" Then
                        If (MsgBox("The term of your PREMIUM annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                            Process.Start("xdg-open", "http://www.evvofen.example")
                        End If
                        quitEvvofen = True
                        serverRunning = False
                        QuickMailS2.Close()
                        Exit For
                    ElseIf Mid(setLocalIp, 1, 2) = "-3" Then
                        If (MsgBox("The term of your PREMIUM PLUS annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                            Process.Start("xdg-open", "http://www.evvofen.example")
                        End If
                        quitEvvofen = True
                        serverRunning = False
                        QuickMailS2.Close()
                        Exit For
                    Else
                        serverRunning = startQserver()
                    End If
                End If


            Else
                ' The addresses are unchanged, so nothing is restarted and the pass counts as a
                ' success, which ends the loop.
                serverRunning = True
            End If
            ' Reset so that the next pass does not reuse this pass's reply or error.
            setLocalIp = ""
            connErr = False
            ' Sortie lorsque evvofen est à jour et startQSxerver fonctionne
            If serverRunning Then Exit For
        Next

        ' Info de connexion indisponible
        If Not serverRunning And connDisplay Then
        End If

        ' Interaction avec l'interface
        If EvvofenState = 0 Then
            ' 300000 ms is 5 minutes, used when the server is up or EvvofenState is not 0. 20000
            ' ms is 20 seconds, used while the server is down in state 0. Disabling the timer
            ' first restarts the countdown with the new interval.
            If serverRunning Then
                QuickMailS2.connPanel.Visible = False
                QuickMailS2.Timer1.Enabled = False
                QuickMailS2.Timer1.Interval = 300000
                QuickMailS2.Timer1.Enabled = True
            Else
                QuickMailS2.connPanel.Visible = True
                QuickMailS2.Timer1.Enabled = False
                QuickMailS2.Timer1.Interval = 20000
                QuickMailS2.Timer1.Enabled = True
            End If
        Else
            QuickMailS2.connPanel.Visible = False
            QuickMailS2.Timer1.Enabled = False
            QuickMailS2.Timer1.Interval = 300000
            QuickMailS2.Timer1.Enabled = True
        End If

        ' True when the last pass left the server running or found the addresses unchanged.
        GETiP = serverRunning
    End Function

    ''' <summary>
    ''' Fetches the licence reply for myKey and returns its third character, or 0 when the request
    ''' or the parse fails. Example reply 1,1,30: evvofenLicence is 1, the last comma is at
    ''' zero-based index 3 so trialTime is Mid from 5, which gives 30, freeEvvofen becomes True, and
    ''' the function returns "1".
    ''' </summary>
    Public Function pingMyServer()
        Dim lastSate As Object = 0
        Try
            Dim licReq As HttpWebRequest = WebRequest.Create("http://service.evvofen.example/quick_admin/licence.php?id=" & myKey)
            Dim Response As HttpWebResponse = licReq.GetResponse()
            Dim Stream As Stream = Response.GetResponseStream
            Dim Reader As New StreamReader(Stream, System.Text.Encoding.ASCII)
            lastSate = Reader.ReadToEnd()
            Reader.Close()
            Stream.Close()
            Stream.Dispose()
            Reader.Dispose()
        Catch ex As Exception
        End Try

        Try
            ' If the request failed, lastSate is still the Integer 0 and this late-bound call
            ' throws. The Catch then makes the function return 0 and leaves evvofenLicence and
            ' EvvofenState as they were.
            Dim idx = lastSate.LastIndexOf(",")
            ' The first character is converted to Integer on assignment. A first character that is
            ' not a digit throws, and the Catch returns 0 without touching EvvofenState or
            ' trialTime.
            evvofenLicence = Mid(lastSate, 1, 1)

            trialTime = 0
            If evvofenLicence = 1 Then ' Evvofen Free
                ' Takes everything after the last comma. Mid starts at idx + 2 because idx is
                ' zero-based while Mid counts from 1.
                trialTime = Mid(lastSate, idx + 2)
                ' A remaining trial sets state 2, but only on first use. An ended trial forces
                ' state 0 whatever firstUse holds.
                If trialTime > 0 Then
                    freeEvvofen = True
                    If firstUse Then EvvofenState = 2
                Else
                    freeEvvofen = True
                    EvvofenState = 0
                End If
            ElseIf evvofenLicence = 2 Then
                ' Evvofen Premium
                freeEvvofen = False
                If firstUse Then EvvofenState = 0
            ElseIf evvofenLicence = 3 Then
                ' Evvofen Premium Plus
                freeEvvofen = False
                If firstUse Then EvvofenState = 2
            Else ' Evvofen Premium VENCU
                If lastSate = "-2" Then
                    If (MsgBox("The term of your PREMIUM annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                        Process.Start("http://www.evvofen.example/download-evvofen.html")
                    End If
                    freeEvvofen = True
                    EvvofenState = 0
                ElseIf lastSate = "-3" Then
                    If (MsgBox("The term of your PREMIUM PLUS annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                        Process.Start("http://www.evvofen.example/download-evvofen.html")
                    End If
                End If
            End If

            ' Only the third character is returned, and startQserver compares it with 1.
            lastSate = Mid(lastSate, 3, 1)
        Catch ex As Exception
            lastSate = 0
        End Try
        Return lastSate
    End Function
    ''' <summary>
    ''' Looks up the icon file for fileName's extension in qFileExt. When no row matches, it falls
    ''' back to a generic icon chosen by fileType: 1 video, 2 audio, 3 image, 4 office, and any
    ''' other value the plain unknown icon.
    ''' </summary>
    Public Function GetIcon(ByVal fileName, ByVal fileType)
        Dim cmdTest As OleDbCommand
        Dim theConnection As New OleDbConnection
        Dim theQuery As String
        Dim idx
        Dim fileExt
        Dim iconFile
        Dim dataReadertest As OleDbDataReader
        ' The extension is the text after the last dot, so clip.final.mp4 gives mp4. A name
        ' without a dot gives the whole name, because LastIndexOf returns -1 and Substring(0)
        ' keeps everything.
        idx = fileName.LastIndexOf(".")
        fileExt = fileName.Substring(idx + 1)
        theConnection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        theConnection.Open()
        theQuery = "SELECT ext_icon FROM qFileExt WHERE ext_ext=?;"
        cmdTest = New OleDbCommand(theQuery, theConnection)
        cmdTest.Parameters.AddWithValue("@ext_ext", fileExt)
        dataReadertest = cmdTest.ExecuteReader()
        If dataReadertest.HasRows = True Then
            ' If the extension has more than one row, only the first one read is used.
            dataReadertest.Read()
            iconFile = dataReadertest.GetValue(0)
        Else
            If fileType = 1 Then
                iconFile = "icon_unknown_video.gif"
            ElseIf fileType = 2 Then
                iconFile = "icon_unknown_audio.gif"
            ElseIf fileType = 3 Then
                iconFile = "icon_unknown_image.gif"
            ElseIf fileType = 4 Then
                iconFile = "icon_unknown_office.gif"
            Else
                iconFile = "icon_unknown.gif"
            End If

        End If
        dataReadertest.Close()
        dataReadertest = Nothing
        cmdTest.Dispose()
        cmdTest = Nothing
        theConnection.Close()
        theConnection.Dispose()
        theConnection = Nothing
        Return iconFile
    End Function

    ''' <summary>
    ''' Rebuilds the viewer files of category catId under /Evvofen/htdocs/Viewer and mirrors every
    ''' write or removal to FTP or S3 according to EvvofenState. For catId 7 these are v7.xml,
    ''' a7.xml, i7.xml, o7.xml and qv7.qvf. When onlyQVF is True the four lists are left alone, and
    ''' only whether rows exist decides the has-media flags written into the .qvf.
    ''' </summary>
    Public Sub genXmlGallery(ByVal catId, ByVal onlyQVF)
        Dim filegenXML
        Dim xmlResult As Object
        Dim cmd As OleDbCommand
        Dim datareader As OleDbDataReader
        Dim conn As OleDbConnection
        Dim SQL As String
        Dim hasVideo As Object
        Dim hasAudio As Object
        Dim hasImage As Object
        Dim hasOther As Object
        Dim url As Object = ""
        Dim genItem As Object = ""
        Dim dataReader1, dataReader2, dataReader3, dataReader4 As OleDbDataReader
        Dim idx, fileTarget, fileWithoutExt, lastCounter As Object
        Dim ftpBaseFolder As Object

        ' Conversion URL
        If EvvofenState = 0 Then
            ' The url prefix depends on EvvofenState. State 0 goes through the redirect service
            ' with myKey, state 1 uses ftpLink plus /Evvofen/, and state 2 uses qdLink. Any other
            ' state leaves it empty, so thumbnail paths come out relative.
            url = "http://service.evvofen.example/quick_admin/redirect.php?id=" & myKey & "&url=http://" & myKey & "/"
        ElseIf EvvofenState = 1 Then

            ' Check de l'accesibilité du serveur FTP
            url = ftpLink & "/Evvofen/"

            ' State 1 connects before the database is opened. A failed connection or a missing
            ' optional folder exits with a message, and nothing is written.
            ftpHost.Username = ftpLogin
            ftpHost.Password = ftpPw
            ftpHost.Hostname = ftpServer
            ftpHost.Port = ftpPort
            ftpHost.Passive = ftpPassive
            ftpHost.Connect()
            If Not ftpHost.IsConnected Then
                MsgBox("Impossible to connect to your FTP server ! The synchronization is cancelled.")
                Exit Sub
            ElseIf ftpFolder <> "" Then
                ' Check sous repertoire sur FTP
                ftpHost.ChangeWorkDir("/" & ftpFolder)
                If ftpHost.WorkDir <> "/" & ftpFolder Then
                    MsgBox("Error during FTP connection : Optional folder doesn't exist !")
                    Exit Sub
                Else
                    ' ftpBaseFolder ends with a slash, so the following ChangeWorkDir to
                    ' Evvofen/Viewer puts every upload and delete in this method, which use bare
                    ' file names, into the remote Viewer folder.
                    ftpBaseFolder = "/" & ftpFolder & "/"
                End If
            Else
                ftpBaseFolder = "/"
            End If
            ' Repertoire Gallery
            ftpHost.ChangeWorkDir(ftpBaseFolder & "Evvofen/Viewer")

        ElseIf EvvofenState = 2 Then

            url = qdLink & "/"

        End If

        ' The has flags start as the string False, which If converts to Boolean False. The list
        ' branches set the string true and the onlyQVF branch sets Boolean True; both test as True
        ' in the .qvf step.
        hasVideo = "False"
        hasAudio = "False"
        hasImage = "False"
        hasOther = "False"
        conn = New OleDbConnection
        ' One connection serves all of this method's queries and is closed at the end.
        conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        conn.Open()

        ' onlyQVF False writes the four lists. Each list is rebuilt from its query, or deleted
        ' locally and remotely when the query returns no rows.
        If Not onlyQVF Then

            ' Video
            SQL = "SELECT file_target, file_title, file_short, file_duration, file_tags, file_width, file_height FROM qCatList WHERE type_id=1 AND file_isstream=true AND cat_id=? ORDER BY cfiles_order ;"
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            datareader = cmd.ExecuteReader()
            ' Local path of the video list. It is set before the row test because the delete
            ' branch also uses it. Only streamable video rows (type 1, file_isstream true) are
            ' listed, in cfiles_order.
            filegenXML = "/Evvofen/htdocs/Viewer/v" & catId & ".xml"
            If datareader.HasRows Then
                xmlResult = "<?xml version='1.0' encoding='UTF-8'?>" & vbNewLine
                xmlResult = xmlResult & "  <trackList>" & vbNewLine
                genItem = ""
                idx = 0
                Do While datareader.Read() = True
                    fileTarget = datareader.GetValue(0)
                    ' Drops the last extension. LastIndexOf is zero-based, so for clip.avi it
                    ' returns 4, and Mid(clip.avi, 1, 4) gives clip.
                    lastCounter = fileTarget.LastIndexOf(".")
                    fileWithoutExt = Mid(fileTarget, 1, lastCounter)
                    genItem = genItem & "   <track>" & vbNewLine
                    genItem = genItem & "    <title>" & datareader.GetValue(1) & "</title>" & vbNewLine
                    ' location stays relative to the viewer while img-location gets the url
                    ' prefix. With state 2 and a qdLink of Q, the thumbnail becomes
                    ' Q/Video/thumbnail/mini/clip.jpg.
                    genItem = genItem & "    <location>" & "Video/flv/" & fileWithoutExt & ".flv" & "</location>" & vbNewLine
                    genItem = genItem & "    <img-location>" & url & "Video/thumbnail/mini/" & fileWithoutExt & ".jpg" & "</img-location>" & vbNewLine
                    genItem = genItem & "    <comment>" & datareader.GetValue(2) & "</comment>" & vbNewLine
                    genItem = genItem & "    <tag>" & datareader.GetValue(4) & "</tag>" & vbNewLine
                    genItem = genItem & "    <duration>" & datareader.GetValue(3) & "</duration>" & vbNewLine
                    genItem = genItem & "    <width>" & datareader.GetValue(5) & "</width>" & vbNewLine
                    genItem = genItem & "    <height>" & datareader.GetValue(6) & "</height>" & vbNewLine
                    genItem = genItem & "   </track>" & vbNewLine
                    idx += 1
                Loop
                ' In video tracks only, single quotes are written as \' before the closing tag is
                ' added.
                xmlResult = xmlResult & Replace(genItem, "'", "\'")
                xmlResult = xmlResult & "  </trackList>" & vbNewLine
                ' Ampersands are escaped after the whole text is assembled, so an & in a title,
                ' comment or tag becomes &amp; in the file.
                xmlResult = Replace(xmlResult, "&", "&amp;")
                ' WriteAllText with append False replaces the local file. The upload then sends
                ' that copy under its bare name into the Viewer folder chosen earlier.
                My.Computer.FileSystem.WriteAllText(filegenXML, xmlResult, False, System.Text.Encoding.UTF8)
                If EvvofenState = 1 Then
                    ftpHost.UploadFile(filegenXML, "v" & catId & ".xml", FtpConnection.StreamModes.Binary)
                    ftpHost.GetLastResponse()
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "C")
                End If
                hasVideo = "true"
            Else
                ' No rows: the local list is deleted and the remote copy is removed, so a category
                ' that lost all its videos no longer offers a video list.
                filegenXML = "/Evvofen/htdocs/Viewer/v" & catId & ".xml"
                System.IO.File.Delete(filegenXML)
                If EvvofenState = 1 Then
                    ftpHost.Delete("v" & catId & ".xml")
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "D")
                End If
            End If

            datareader.Close()
            datareader = Nothing

            ' Audio
            SQL = "SELECT file_target, file_title, file_short, file_duration, file_tags FROM qCatList WHERE type_id=2 AND file_isstream=true AND cat_id=? ORDER BY cfiles_order ;"
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            dataReader2 = cmd.ExecuteReader()
            ' Audio tracks carry no width or height. Otherwise they follow the same location and
            ' thumbnail pattern as video, under Audio/.
            filegenXML = "/Evvofen/htdocs/Viewer/a" & catId & ".xml"
            If dataReader2.HasRows Then
                xmlResult = "<?xml version='1.0' encoding='UTF-8'?>" & vbNewLine
                xmlResult = xmlResult & "  <trackList>" & vbNewLine
                Do While dataReader2.Read() = True
                    fileTarget = dataReader2.GetValue(0)
                    lastCounter = fileTarget.LastIndexOf(".")
                    fileWithoutExt = Mid(fileTarget, 1, lastCounter)
                    xmlResult = xmlResult & "   <track>" & vbNewLine
                    xmlResult = xmlResult & "    <title>" & dataReader2.GetValue(1) & "</title>" & vbNewLine
                    xmlResult = xmlResult & "    <location>" & "Audio/flv/" & fileWithoutExt & ".flv" & "</location>" & vbNewLine
                    xmlResult = xmlResult & "    <img-location>" & url & "Audio/thumbnail/mini/" & fileWithoutExt & ".jpg" & "</img-location>" & vbNewLine
                    xmlResult = xmlResult & "    <comment>" & dataReader2.GetValue(2) & "</comment>" & vbNewLine
                    xmlResult = xmlResult & "    <tag>" & dataReader2.GetValue(4) & "</tag>" & vbNewLine
                    xmlResult = xmlResult & "    <duration>" & dataReader2.GetValue(3) & "</duration>" & vbNewLine
                    xmlResult = xmlResult & "   </track>" & vbNewLine
                Loop
                xmlResult = xmlResult & "  </trackList>" & vbNewLine
                xmlResult = Replace(xmlResult, "&", "&amp;")
                My.Computer.FileSystem.WriteAllText(filegenXML, xmlResult, False, System.Text.Encoding.UTF8)
                If EvvofenState = 1 Then
                    ftpHost.UploadFile(filegenXML, "a" & catId & ".xml", FtpConnection.StreamModes.Binary)
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "C")
                End If
                hasAudio = "true"
            Else
                System.IO.File.Delete("/Evvofen/htdocs/Viewer/a" & catId & ".xml")
                If EvvofenState = 1 Then
                    ftpHost.Delete("a" & catId & ".xml")
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "D")
                End If

            End If
            dataReader2.Close()
            dataReader2 = Nothing

            ' Images
            SQL = "SELECT file_target, file_title, file_short, file_tags FROM qCatList WHERE type_id=3 AND cat_id=? ORDER BY cfiles_order ;"
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            dataReader3 = cmd.ExecuteReader()
            filegenXML = "/Evvofen/htdocs/Viewer/i" & catId & ".xml"
            ' Image entries have no file_isstream filter. The large thumbnail is used as img-path,
            ' the plain Image/ folder as big-img-path, and the full stored name with its extension
            ' as name, inside a gallery root.
            If dataReader3.HasRows Then
                xmlResult = "<?xml version='1.0' encoding='UTF-8'?>" & vbNewLine
                xmlResult = xmlResult & " <gallery>" & vbNewLine
                idx = 0
                Do While dataReader3.Read() = True
                    fileTarget = dataReader3.GetValue(0)
                    lastCounter = fileTarget.LastIndexOf(".")
                    fileWithoutExt = Mid(fileTarget, 1, lastCounter)
                    xmlResult = xmlResult & "  <image>" & vbNewLine
                    xmlResult = xmlResult & "   <img-path>" & url & "Image/thumbnail/large/" & fileWithoutExt & ".jpg" & "</img-path>" & vbNewLine
                    xmlResult = xmlResult & "   <big-img-path>" & url & "Image/" & "</big-img-path>" & vbNewLine
                    xmlResult = xmlResult & "   <thumb-path>" & url & "Image/thumbnail/mini/" & fileWithoutExt & ".jpg" & "</thumb-path>" & vbNewLine
                    xmlResult = xmlResult & "   <name>" & dataReader3.GetValue(0) & "</name>" & vbNewLine
                    xmlResult = xmlResult & "   <title>" & dataReader3.GetValue(1) & "</title>" & vbNewLine
                    xmlResult = xmlResult & "   <comment>" & dataReader3.GetValue(2) & "</comment>" & vbNewLine
                    xmlResult = xmlResult & "   <tag>" & dataReader3.GetValue(3) & "</tag>" & vbNewLine
                    xmlResult = xmlResult & "  </image>" & vbNewLine
                    idx += 1
                Loop
                xmlResult = xmlResult & "</gallery>" & vbNewLine
                xmlResult = Replace(xmlResult, "&", "&amp;")
                My.Computer.FileSystem.WriteAllText(filegenXML, xmlResult, False, System.Text.Encoding.UTF8)
                If EvvofenState = 1 Then
                    ftpHost.UploadFile(filegenXML, "i" & catId & ".xml", FtpConnection.StreamModes.Binary)
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "C")
                End If
                hasImage = "true"
            Else
                System.IO.File.Delete("/Evvofen/htdocs/Viewer/i" & catId & ".xml")
                If EvvofenState = 1 Then
                    ftpHost.Delete("i" & catId & ".xml")
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "D")
                End If
            End If
            dataReader3.Close()
            dataReader3 = Nothing

            ' Other files
            SQL = "SELECT file_target, file_title, file_short, file_size, file_tags FROM qCatList WHERE type_id=4 AND cat_id=? ORDER BY cfiles_order ;"
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            dataReader4 = cmd.ExecuteReader()
            filegenXML = "/Evvofen/htdocs/Viewer/o" & catId & ".xml"
            ' Other files form an XSPF-style playlist. location keeps the full stored name with
            ' its extension, and size takes the place of duration.
            If dataReader4.HasRows Then
                xmlResult = "<?xml version='1.0' encoding='UTF-8'?>" & vbNewLine
                xmlResult = xmlResult & " <playlist version='1' xmlns='http://xspf.org/ns/0/'>" & vbNewLine
                xmlResult = xmlResult & "  <trackList>" & vbNewLine

                Do While dataReader4.Read() = True
                    fileTarget = dataReader4.GetValue(0)
                    lastCounter = fileTarget.LastIndexOf(".")
                    fileWithoutExt = Mid(fileTarget, 1, lastCounter)
                    xmlResult = xmlResult & "   <track>" & vbNewLine
                    xmlResult = xmlResult & "    <title>" & dataReader4.GetValue(1) & "</title>" & vbNewLine
                    xmlResult = xmlResult & "    <location>" & "Other/" & dataReader4.GetValue(0) & "</location>" & vbNewLine
                    xmlResult = xmlResult & "    <img-location>" & url & "Other/thumbnail/mini/" & fileWithoutExt & ".jpg" & "</img-location>" & vbNewLine
                    xmlResult = xmlResult & "    <comment>" & dataReader4.GetValue(2) & "</comment>" & vbNewLine
                    xmlResult = xmlResult & "    <tag>" & dataReader4.GetValue(4) & "</tag>" & vbNewLine
                    xmlResult = xmlResult & "    <size>" & dataReader4.GetValue(3) & "</size>" & vbNewLine
                    xmlResult = xmlResult & "   </track>" & vbNewLine
                Loop
                xmlResult = xmlResult & "  </trackList>" & vbNewLine
                xmlResult = xmlResult & " </playlist>" & vbNewLine
                xmlResult = Replace(xmlResult, "&", "&amp;")
                My.Computer.FileSystem.WriteAllText(filegenXML, xmlResult, False, System.Text.Encoding.UTF8)
                If EvvofenState = 1 Then
                    ftpHost.UploadFile(filegenXML, "o" & catId & ".xml", FtpConnection.StreamModes.Binary)
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "C")
                End If
                hasOther = "true"
            Else
                System.IO.File.Delete("/Evvofen/htdocs/Viewer/o" & catId & ".xml")
                If EvvofenState = 1 Then
                    ftpHost.Delete("o" & catId & ".xml")
                ElseIf EvvofenState = 2 Then
                    qdUploadFile(filegenXML, "D")
                End If

            End If
            dataReader4.Close()
            dataReader4 = Nothing
        Else

            ' Video
            SQL = "SELECT cfiles_id FROM qCatList WHERE type_id=1 AND file_isstream=true AND cat_id=?;"
            ' Only whether rows exist matters here, so the queries select cfiles_id without
            ' ordering, and no list file is written or deleted.
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            dataReader1 = cmd.ExecuteReader()
            If dataReader1.HasRows = True Then
                hasVideo = True
            End If
            dataReader1.Close()
            dataReader1 = Nothing

            ' Audio
            SQL = "SELECT cfiles_id FROM qCatList WHERE type_id=2 AND file_isstream=true AND cat_id=?;"
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            dataReader2 = cmd.ExecuteReader()
            If dataReader2.HasRows = True Then
                hasAudio = True
            End If
            dataReader2.Close()
            dataReader2 = Nothing

            ' Images
            SQL = "SELECT cfiles_id FROM qCatList WHERE type_id=3 AND cat_id=?;"
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            dataReader3 = cmd.ExecuteReader()
            If dataReader3.HasRows = True Then
                hasImage = True
            End If
            dataReader3.Close()
            dataReader3 = Nothing

            ' Other files
            SQL = "SELECT cfiles_id FROM qCatList WHERE type_id=4 AND cat_id=?;"
            cmd = New OleDbCommand(SQL, conn)
            cmd.Parameters.AddWithValue("@cat_id", catId)
            dataReader4 = cmd.ExecuteReader()
            If dataReader4.HasRows = True Then
                hasOther = True
            End If
            dataReader4.Close()
            dataReader4 = Nothing

        End If

        ' QVF ALBUM FILE GENERATION
        SQL = "SELECT cat_title, cat_short, cat_tags, cat_protected, cat_question, cat_answer, cat_audioInImage, cat_audioInOther, cat_autoPlayViewer FROM qCats WHERE cat_id=?;"
        ' If the category row is missing, no .qvf file is written, but the connection is still
        ' closed below.
        cmd = New OleDbCommand(SQL, conn)
        cmd.Parameters.AddWithValue("@cat_id", catId)
        datareader = cmd.ExecuteReader()
        If datareader.HasRows = True Then
            datareader.Read()
            ' The .qvf file is positional, one value per line: title, short text, tags, name,
            ' first name, email, Skype flag, Skype name, protected flag, question, answer, the
            ' cat_audioInImage, cat_audioInOther and cat_autoPlayViewer flags, the four has-media
            ' flags, then EvvofenState twice. Disabled options still write empty lines so that
            ' later positions do not shift.
            xmlResult = """" & datareader.GetValue(0) & """" & vbNewLine
            xmlResult = xmlResult & """" & datareader.GetValue(1) & """" & vbNewLine
            xmlResult = xmlResult & """" & datareader.GetValue(2) & """" & vbNewLine
            xmlResult = xmlResult & """" & myName & """" & vbNewLine
            xmlResult = xmlResult & """" & myFirstName & """" & vbNewLine
            xmlResult = xmlResult & """" & myUserEmail & """" & vbNewLine
            ' mySkype is tested as a Boolean through late binding.
            If mySkype Then
                xmlResult = xmlResult & "true" & vbNewLine
                xmlResult = xmlResult & """" & mySkypeName & """" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
                xmlResult = xmlResult & "" & vbNewLine
            End If
            If datareader.GetValue(3) Then
                xmlResult = xmlResult & "true" & vbNewLine
                xmlResult = xmlResult & """" & datareader.GetValue(4) & """" & vbNewLine
                xmlResult = xmlResult & """" & datareader.GetValue(5) & """" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
                xmlResult = xmlResult & "" & vbNewLine
                xmlResult = xmlResult & "" & vbNewLine
            End If
            If datareader.GetValue(6) Then
                xmlResult = xmlResult & "true" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
            End If
            If datareader.GetValue(7) Then
                xmlResult = xmlResult & "true" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
            End If
            If datareader.GetValue(8) Then
                xmlResult = xmlResult & "true" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
            End If
            If hasVideo Then
                xmlResult = xmlResult & "true" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
            End If
            If hasAudio Then
                xmlResult = xmlResult & "true" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
            End If
            If hasImage Then
                xmlResult = xmlResult & "true" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
            End If
            If hasOther Then
                xmlResult = xmlResult & "true" & vbNewLine
            Else
                xmlResult = xmlResult & "false" & vbNewLine
            End If
            xmlResult = xmlResult & EvvofenState & vbNewLine
            xmlResult = xmlResult & EvvofenState & vbNewLine
            ' Applies to every quoted line, so a title Q&A is stored as Q&amp;A in the .qvf.
            xmlResult = Replace(xmlResult, "&", "&amp;")
            filegenXML = "/Evvofen/htdocs/Viewer/qv" & catId & ".qvf"
            My.Computer.FileSystem.WriteAllText(filegenXML, xmlResult, False, System.Text.Encoding.UTF8)
            If EvvofenState = 1 Then
                ftpHost.UploadFile(filegenXML, "qv" & catId & ".qvf", FtpConnection.StreamModes.Binary)
            ElseIf EvvofenState = 2 Then
                qdUploadFile(filegenXML, "C")
            End If
        End If
        datareader.Close()
        datareader = Nothing

        ' Only state 1 keeps a connection open for the length of this method, so only that state
        ' closes one here.
        If EvvofenState = 1 Then
            ftpHost.Disconnect()
        ElseIf EvvofenState = 2 Then
        End If

        cmd.Dispose()
        cmd = Nothing
        conn.Close()
        conn.Dispose()
        conn = Nothing

    End Sub

    ''' <summary>
    ''' Runs mySQL as a non-query on the shared database. It returns True when the statement
    ''' completes without an exception and False otherwise. Only the execution is guarded, so a
    ''' failure to open the database throws to the caller, and the text is run exactly as given.
    ''' </summary>
    Public Function checkSQL(mySQL)
        Dim dbConn As New OleDbConnection
        Dim dbCmd As OleDbCommand
        Dim checkR = False
        dbConn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        dbConn.Open()
        dbCmd = New OleDbCommand(mySQL, dbConn)
        Try
            dbCmd.ExecuteNonQuery()
            checkR = True
        Catch ex As Exception
            checkR = False
        End Try
        dbCmd.Dispose()
        dbCmd = Nothing
        dbConn.Close()
        dbConn.Dispose()
        dbConn = Nothing
        checkSQL = checkR
    End Function

    ''' <summary>
    ''' Tests FTP settings passed as arguments, which shadow the module fields of the same names, on
    ''' the shared ftpHost. When the connection and the optional folder check succeed, it creates
    ''' the remote folder tree that qSynchronize and genXmlGallery write into. It returns True only
    ''' when connected and the folder check passed.
    ''' </summary>
    Public Function ftpCheckValidity(ByVal ftpServer As String, ByVal ftpLogin As String, ByVal ftpPw As String, ByVal ftpPort As Integer, ByVal ftpFolder As String, ByVal ftpPassive As Boolean) As Boolean

        Dim ftpError = ""

        ' Check de l'accesibilité du serveur FTP
        ftpHost.Username = ftpLogin
        ftpHost.Password = ftpPw
        ftpHost.Hostname = ftpServer
        ftpHost.Port = ftpPort
        ftpHost.Passive = ftpPassive
        Try
            ' A connection exception is swallowed, and the IsConnected test below decides the
            ' result.
            ftpHost.Connect()
        Catch ex As Exception

        End Try
        If ftpHost.IsConnected Then

            ' Check sous repertoire sur FTP
            If ftpFolder <> "" Then
                ftpHost.ChangeWorkDir("/" & ftpFolder)
                If ftpHost.WorkDir <> "/" & ftpFolder Then
                    ftpError = "Error during FTP connection : Optional folder doesn't exist !"
                Else
                    ' From here ftpFolder holds the base path with a slash on both sides, so site
                    ' becomes /site/, or / when no folder was given.
                    ftpFolder = "/" & ftpFolder & "/"
                End If
            Else
                ftpFolder = "/"

            End If


            ' Création Structure si besoin
            Try
                ' Each parent folder is created before its children. A MakeDir that throws stops
                ' the remaining calls, and the return value still depends only on the folder
                ' check.
                If ftpError = "" Then
                    ftpHost.MakeDir(ftpFolder & "Evvofen")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Audio")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Audio/flv")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Audio/thumbnail")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Audio/thumbnail/mini")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Image")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Image/thumbnail")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Image/thumbnail/large")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Image/thumbnail/mini")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Image/voice")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Other")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Other/thumbnail")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Other/thumbnail/mini")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Video")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Video/flv")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Video/thumbnail")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Video/thumbnail/mini")
                    ftpHost.MakeDir(ftpFolder & "Evvofen/Viewer")
                End If
            Catch ex As Exception

            End Try

            ftpCheckValidity = (ftpError = "")
            ' Disconnects only on the connected path; a failed connection needs no cleanup.
            ftpHost.Disconnect()

        Else
            ftpCheckValidity = False
        End If

    End Function

    ''' <summary>
    ''' Uploads the local files behind each qFiles row that whereCondition selects, then the Viewer
    ''' files when albumProcess is True. State 0 walks the rows and only counts them. Progress is
    ''' reported through worker from actualSize and totalSize, and cancellation is checked before
    ''' each row and each album file. initializeFiles True limits each row to the three video files
    ''' and the image thumbnail and mini thumbnail; audio and other rows then upload nothing.
    ''' </summary>
    Public Function qSynchronize(ByVal showMessages As Boolean, ByVal whereCondition As String, ByVal albumProcess As Boolean, ByVal allAlbums As Boolean, ByVal initializeFiles As Boolean, ByVal worker As System.ComponentModel.BackgroundWorker, ByVal e As System.ComponentModel.DoWorkEventArgs) As Long
        ' Foncion de synchronisation des alimentations Video, Image, Audio et Autres
        Dim filename As String = ""
        Dim sourceFile As String
        Dim fileWithoutExt As String
        Dim sourceFileSize As Object
        Dim idx As Integer
        Dim type As Integer
        Dim cmd As OleDbCommand
        Dim conn As New OleDbConnection
        Dim SQL As String
        Dim datareader As OleDbDataReader
        Dim percent As Integer

        ' Init Ftp
        If EvvofenState = 1 Then
            ' In state 1 the connection and base folder are set up before the database is opened.
            ' A failure shows a message and leaves the function early.
            ftpHost.Username = ftpLogin
            ftpHost.Password = ftpPw
            ftpHost.Hostname = ftpServer
            ftpHost.Port = ftpPort
            ftpHost.Passive = ftpPassive
            ftpHost.Connect()
            If Not ftpHost.IsConnected Then
                MsgBox("Impossible to connect to your FTP server ! The synchronization is cancelled.")
                Exit Function
            Else
                If ftpFolder <> "" Then
                    ' Check sous repertoire sur FTP
                    ftpHost.ChangeWorkDir("/" & ftpFolder)
                    If ftpHost.WorkDir <> "/" & ftpFolder Then
                        MsgBox("Error during FTP connection : Optional folder doesn't exist !")
                        Exit Function
                    Else
                        myFtpFolder = "/" & ftpFolder & "/"
                    End If
                Else
                    myFtpFolder = "/"
                End If
            End If

        ElseIf EvvofenState = 2 Then
        End If

        ' Ouvre Ma Connection
        conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        conn.Open()

        ' Récupération des fichiers à synchroniser
        SQL = "SELECT type_id, file_target, file_title, file_size FROM qFiles " & whereCondition & ";"
        ' whereCondition is appended as text after FROM qFiles, so it has to carry its own WHERE
        ' keyword, or be empty to take every row.
        cmd = New OleDbCommand(SQL, conn)
        datareader = cmd.ExecuteReader()


        ' Cancellation does not stop the reader. Once CancellationPending is True, every remaining
        ' row is still read, skipped, and marked with e.Cancel.
        Do While datareader.Read() = True
            sourceFileSize = 0
            If worker.CancellationPending Then
                e.Cancel = True
            Else
                Try
                    type = datareader.GetValue(0)
                    filename = datareader.GetValue(1)
                    ' The log line starts with up to 25 characters of the title followed by ...,
                    ' and is finished below with done or error.
                    workLog = workLog & Mid(datareader.GetValue(2), 1, 25) & "..."
                    sourceFileSize = datareader.GetValue(3)
                    ' The extension is cut as in genXmlGallery. A name without a dot gives idx -1,
                    ' Mid rejects the negative length, and the row is logged as error.
                    fileWithoutExt = filename
                    idx = fileWithoutExt.LastIndexOf(".")
                    fileWithoutExt = Mid(fileWithoutExt, 1, idx)

                    ' Check si fichiers existant
                    If type = 1 Then
                        ' VIDEO
                        ' ----------------------------
                        ' FLV
                        sourceFile = fileWithoutExt & ".flv"
                        ' Each upload first changes to the matching remote folder under
                        ' myFtpFolder and sends the file by its bare name, so the remote layout
                        ' mirrors /Evvofen/htdocs. State 2 passes the full local path instead, and
                        ' GetObjectName turns it into the object key.
                        filename = "/Evvofen/htdocs/Video/flv/" & sourceFile
                        If EvvofenState = 1 Then
                            ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Video/flv")
                            ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                        ElseIf EvvofenState = 2 Then
                            qdUploadFile(filename, "C")
                        End If

                        ' actualSize counts files handled, not bytes. A video row adds 3 in every
                        ' state.
                        actualSize += 1

                        ' Miniature
                        ' ----------------------------
                        sourceFile = fileWithoutExt & ".jpg"
                        filename = "/Evvofen/htdocs/Video/thumbnail/" & sourceFile
                        If EvvofenState = 1 Then
                            ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Video/thumbnail")
                            ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                        ElseIf EvvofenState = 2 Then
                            qdUploadFile(filename, "C")
                        End If
                        actualSize += 1

                        ' Mini Miniature
                        ' ----------------------------
                        sourceFile = fileWithoutExt & ".jpg"
                        filename = "/Evvofen/htdocs/Video/thumbnail/mini/" & sourceFile
                        If EvvofenState = 1 Then
                            ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Video/thumbnail/mini")
                            ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                        ElseIf EvvofenState = 2 Then
                            qdUploadFile(filename, "C")
                        End If
                        actualSize += 1

                    ElseIf type = 2 Then
                        ' AUDIO
                        ' ----------------------------
                        ' FLV
                        If Not initializeFiles Then
                            sourceFile = fileWithoutExt & ".flv"
                            filename = "/Evvofen/htdocs/Audio/flv/" & sourceFile
                            If EvvofenState = 1 Then
                                ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Audio/flv")
                                ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                            ElseIf EvvofenState = 2 Then
                                qdUploadFile(filename, "C")
                            End If
                            actualSize += 1

                            ' Miniature
                            ' ----------------------------
                            sourceFile = fileWithoutExt & ".jpg"
                            filename = "/Evvofen/htdocs/Audio/thumbnail/mini/" & sourceFile
                            If EvvofenState = 1 Then
                                ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Audio/thumbnail/mini")
                                ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                            ElseIf EvvofenState = 2 Then
                                qdUploadFile(filename, "C")
                            End If
                            actualSize += 1
                        End If

                    ElseIf type = 3 Then
                        ' IMAGE
                        ' ----------------------------
                        ' IMAGE
                        If Not initializeFiles Then
                            ' Images and other files are sent under their full stored name with
                            ' the extension, while their thumbnails use the name with .jpg.
                            sourceFile = filename
                            filename = "/Evvofen/htdocs/Image/" & sourceFile
                            If EvvofenState = 1 Then
                                ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Image")
                                ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                            ElseIf EvvofenState = 2 Then
                                qdUploadFile(filename, "C")
                            End If
                            actualSize += 1
                        End If

                        ' MIniature
                        ' --------------------------
                        sourceFile = fileWithoutExt & ".jpg"
                        filename = "/Evvofen/htdocs/Image/thumbnail/" & sourceFile
                        If EvvofenState = 1 Then
                            ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Image/thumbnail")
                            ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                        ElseIf EvvofenState = 2 Then
                            qdUploadFile(filename, "C")
                        End If
                        actualSize += 1

                        If Not initializeFiles Then
                            ' GrandeMiniature
                            ' --------------------------
                            sourceFile = fileWithoutExt & ".jpg"
                            filename = "/Evvofen/htdocs/Image/thumbnail/large/" & sourceFile
                            If EvvofenState = 1 Then
                                ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Image/thumbnail/large")
                                ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                            ElseIf EvvofenState = 2 Then
                                qdUploadFile(filename, "C")
                            End If
                            actualSize += 1
                        End If

                        ' Mini Miniature
                        ' --------------------------
                        sourceFile = fileWithoutExt & ".jpg"
                        filename = "/Evvofen/htdocs/Image/thumbnail/mini/" & sourceFile
                        If EvvofenState = 1 Then
                            ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Image/thumbnail/mini")
                            ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                        ElseIf EvvofenState = 2 Then
                            qdUploadFile(filename, "C")
                        End If
                        actualSize += 1


                    ElseIf type = 4 Then
                        ' AUTRES
                        ' ----------------------------
                        If Not initializeFiles Then
                            ' Fichier
                            sourceFile = filename

                            filename = "/Evvofen/htdocs/Other/" & sourceFile
                            If EvvofenState = 1 Then
                                ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Other")
                                ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                            ElseIf EvvofenState = 2 Then
                                qdUploadFile(filename, "C")
                            End If
                            actualSize += 1

                            ' Miniature
                            ' ----------------------------
                            sourceFile = fileWithoutExt & ".jpg"
                            filename = "/Evvofen/htdocs/Other/thumbnail/mini/" & sourceFile
                            If EvvofenState = 1 Then
                                ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Other/thumbnail/mini")
                                ftpHost.UploadFile(filename, sourceFile, FtpConnection.StreamModes.Binary)
                            ElseIf EvvofenState = 2 Then
                                qdUploadFile(filename, "C")
                            End If
                            actualSize += 1
                        End If
                    End If
                    ' Fin du traitement du fichier courant
                    workLog = workLog & "done" & vbNewLine
                Catch ex As Exception
                    ' Erreur pendant le traitement du fichier
                    workLog = workLog & "error" & vbNewLine
                End Try
                ' Progress is actualSize as a percentage of totalSize, so 30 of 40 files gives 75.
                ' A result of 100 is held back to 99, so 100 is reported only at the end, when
                ' showMessages is True and no cancellation is pending.
                percent = CInt(actualSize / totalSize * 100)
                If percent = 100 Then percent = 99
                worker.ReportProgress(percent)
            End If

        Loop


        ' Album Thumbs if Asked
        If albumProcess = True Then

            ' Get All pcr Files in /Viewer dir
            Dim dir As New IO.DirectoryInfo("/Evvofen/htdocs/Viewer")
            ' Every file in the local Viewer folder is a candidate, list files and .qvf files
            ' alike, and each is sent to the remote Viewer folder.
            workLog = workLog & "Synchronizing albums..."
            If EvvofenState = 1 Then
                ftpHost.ChangeWorkDir(myFtpFolder & "Evvofen/Viewer")
            ElseIf EvvofenState = 2 Then
            End If
            Dim fileList() As IO.FileInfo = dir.GetFiles()
            Dim fileInfo As IO.FileInfo
            For Each fileInfo In fileList
                If worker.CancellationPending Then
                    e.Cancel = True
                Else
                    Try
                        If Not allAlbums Then
                            ' When allAlbums is False, only files whose name contains albumID are
                            ' sent, and Exit Try moves on to the next file. For albumID 7, v7.xml
                            ' and qv7.qvf match, and so do v17.xml and i27.xml.
                            If fileInfo.Name.IndexOf(albumID) < 0 Then Exit Try
                        End If
                        If EvvofenState = 1 Then
                            ftpHost.UploadFile(fileInfo.FullName, fileInfo.Name, FtpConnection.StreamModes.Binary)
                        ElseIf EvvofenState = 2 Then
                            qdUploadFile(fileInfo.FullName, "C")
                            ' In state 2 each album file reports 99, which keeps the bar just
                            ' short of complete.
                            worker.ReportProgress(99)
                        End If
                    Catch ex As Exception
                        ' Message d'echec du téléchargement de l'album !
                        MsgBox("Impossible to synchronize album " & fileInfo.Name & " !")
                    End Try
                End If
            Next
            workLog = workLog & "done" & vbNewLine

        End If

        ' Fermeture FTP
        If EvvofenState = 1 Then
            ftpHost.Disconnect()
        ElseIf EvvofenState = 2 Then
        End If

        ' Fermeture Connection
        datareader.Close()
        cmd.Dispose()
        cmd = Nothing
        conn.Close()
        conn.Dispose()
        conn = Nothing

        ' The final 100 is reported only when showMessages is True and no cancellation is pending.
        If showMessages = True Then
            If worker.CancellationPending Then
                e.Cancel = True
            Else
                worker.ReportProgress(100)
            End If
            MsgBox("Your files  have been synchronized with success !")
        End If

    End Function

    ''' <summary>
    ''' Connects the shared ftpHost with the module's FTP settings and sets myFtpFolder. It returns
    ''' True when connected and the optional folder exists, and False after a message otherwise. On
    ''' success the connection is left open.
    ''' </summary>
    Public Function initFtpConn()
        ' Init Connexion et check FTP
        ftpHost.Username = ftpLogin
        ftpHost.Password = ftpPw
        ftpHost.Hostname = ftpServer
        ftpHost.Port = ftpPort
        ftpHost.Passive = ftpPassive
        ftpHost.Connect()
        If Not ftpHost.IsConnected Then
            MsgBox("Impossible to connect to your FTP server ! The synchronization is cancelled.")
            initFtpConn = False
        Else
            If ftpFolder <> "" Then
                ' Check sous repertoire sur FTP
                ftpHost.ChangeWorkDir("/" & ftpFolder)
                If ftpHost.WorkDir <> "/" & ftpFolder Then
                    MsgBox("Error during FTP connection : Optional folder doesn't exist !")
                    initFtpConn = False
                Else
                    ' myFtpFolder always begins and ends with "/": "site" gives "/site/" and an
                    ' empty folder gives "/". Paths are then built as myFtpFolder &
                    ' "Evvofen/...".
                    myFtpFolder = "/" & ftpFolder & "/"
                    initFtpConn = True
                End If
            Else
                myFtpFolder = "/"
                initFtpConn = True
            End If
        End If

    End Function

    ''' <summary>
    ''' Uploads or removes one local file under /Evvofen/htdocs in the qdrive bucket, under the
    ''' myKey folder. Action C uploads the file, D deletes the object with the same key, and any
    ''' other action does nothing. The results of both calls are discarded.
    ''' </summary>
    Public Sub qdUploadFile(ByVal filePath As Object, ByVal action As Object)

        Dim objBucket As String
        Dim strMyaccountid As String
        Dim strDestinationPath As String
        Dim qResult As S3Controller.S3TransactionResult
        Dim myExt As String
        Dim mimeCode As String

        objBucket = "qdrive"
        strMyaccountid = myKey
        strDestinationPath = ""
        ' Takes the text after the last dot. InStrRev gives the one-based position of the dot,
        ' which as a zero-based Substring start is the first character after it, so a.flv gives 2
        ' and then flv.
        myExt = filePath.Substring(InStrRev(filePath, "."))
        mimeCode = "image/jpeg"

        If action = "C" Then
            qResult = CreateEvvofenObject(objBucket, filePath, strMyaccountid, mimeCode)
            qResult = Nothing
        ElseIf action = "D" Then
            Dim result2 As S3Controller.S3TransactionResult = DeleteEvvofenObject(objBucket, filePath, strMyaccountid, mimeCode)
        End If
    End Sub

    '============================================================
    '== S3 part to create and delete objects on your S3 acount
    '============================================================
    Private Function GetObjectName(ByVal bucketname As String, ByVal filename As String, ByVal id_customer As String) As String
        Dim str As String
        str = "/" & bucketname & "/" & id_customer & "/"
        Dim minpath As String = "/Evvofen/htdocs/"
        ' The local root is stripped by length only. "/Evvofen/htdocs/" is 16 characters, so
        ' Mid starts at character 17 whatever the prefix actually says. For
        ' /Evvofen/htdocs/Video/flv/a.flv, bucket qdrive and customer K the result is
        ' /qdrive/K/Video/flv/a.flv. Callers must pass paths under that root.
        str &= Mid(filename, minpath.Length + 1, filename.Length - minpath.Length)
        str = str.Replace("\", "/")
        Return str
    End Function
    ''' <summary>
    ''' Reads the whole local file into memory and passes it to S3Controller.CreateS3Object under
    ''' the key built by GetObjectName. Opening a missing file throws to the caller before anything
    ''' is sent.
    ''' </summary>
    Private Function CreateEvvofenObject(ByVal bucketname As String, ByVal filename As String, ByVal id_customer As String, ByVal mtype As String) As S3Controller.S3TransactionResult
        Dim strFullname As String = GetObjectName(bucketname, filename, id_customer)
        Dim objstream As New IO.FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)
        If objstream.Name.Length Then
            Dim br As New IO.BinaryReader(objstream)
            ' The stream length is converted to Integer so that ReadBytes reads the full file in
            ' one call.
            Dim buffer As Byte() = br.ReadBytes(CInt(objstream.Length))

            objstream.Close()
            objstream.Dispose()
            Return S3Controller.CreateS3Object(strFullname, buffer, mtype)
        Else
            Dim qResult As S3Controller.S3TransactionResult
            Return qResult
        End If

    End Function
    ''' <summary>
    ''' Deletes the object at the same key CreateEvvofenObject would use. The local file is not
    ''' opened, so it does not have to exist.
    ''' </summary>
    Private Function DeleteEvvofenObject(ByVal bucketname As String, ByVal filename As String, ByVal id_customer As String, ByVal mtype As String) As S3Controller.S3TransactionResult
        Dim strFullname As String = GetObjectName(bucketname, filename, id_customer)
        Return S3Controller.DeleteObject(strFullname, mtype)
    End Function

    ''' <summary>
    ''' Fills MIMETYPE with 55 extension mappings. Dictionary.Add throws on a key that already
    ''' exists, so calling this a second time without clearing MIMETYPE fails at the first entry.
    ''' The default comparer is case-sensitive, so lookups need lower-case extensions.
    ''' </summary>
    Public Sub mimeDef()
        MIMETYPE.Add("jpg", "image/jpeg")
        MIMETYPE.Add("jpeg", "image/jpeg")
        MIMETYPE.Add("gif", "image/gif")
        MIMETYPE.Add("png", "image/png")
        MIMETYPE.Add("txt", "text/plain")
        MIMETYPE.Add("asp", "text/asp")
        MIMETYPE.Add("htm", "text/html")
        MIMETYPE.Add("html", "text/html")
        MIMETYPE.Add("xml", "text/xml")
        MIMETYPE.Add("log", "text/plain")
        MIMETYPE.Add("doc", "application/msword")
        MIMETYPE.Add("rtf", "application/rich")
        MIMETYPE.Add("xls", "application/vnd.ms-excel")
        MIMETYPE.Add("ppt", "application/vnd.ms-powerpoint")
        MIMETYPE.Add("csv", "application/ms-excel")
        MIMETYPE.Add("pdf", "application/pdf")
        MIMETYPE.Add("exe", "application/x-msdownload")
        MIMETYPE.Add("zip", "multipart/x-zip")
        MIMETYPE.Add("rar", "application/x-rar-compressed")
        MIMETYPE.Add("mp2", "audio/mpeg")
        MIMETYPE.Add("mp3", "audio/mpeg")
        MIMETYPE.Add("mp4", "application/mp4")
        MIMETYPE.Add("wav", "audio/x-wav")
        MIMETYPE.Add("mpg", "video/mpeg")
        MIMETYPE.Add("mpeg", "video/mpeg")
        MIMETYPE.Add("avi", "video/avi")
        MIMETYPE.Add("swf", "animation flash")
        MIMETYPE.Add("mov", "video/quicktime")
        MIMETYPE.Add("aif", "audio/aiff")
        MIMETYPE.Add("aifc", "audio/aiff")
        MIMETYPE.Add("aiff", "audio/aiff")
        MIMETYPE.Add("arc", "application/winzip")
        MIMETYPE.Add("arj", "application/winzip")
        MIMETYPE.Add("asf", "audio-video/ms-windows media")
        MIMETYPE.Add("au", "audio/au")
        MIMETYPE.Add("chm", "application/compiled html help")
        MIMETYPE.Add("db", "paradox table")
        MIMETYPE.Add("dbf", "dbase table")
        MIMETYPE.Add("lzh", "application/winzip file")
        MIMETYPE.Add("wma", "video/ms-windows media")
        MIMETYPE.Add("mdb", "application/msaccess")
        MIMETYPE.Add("mde", "application/msaccess")
        MIMETYPE.Add("pub", "application/ms-publisher")
        MIMETYPE.Add("@", "application/unknown")
        MIMETYPE.Add("mpe", "video/mpeg")
        MIMETYPE.Add("asx", "audio-video/ms-windows media")
        MIMETYPE.Add("php", "text/php")
        MIMETYPE.Add("shtml", "text/shtml")
        MIMETYPE.Add("xhtml", "text/xhtml")
        MIMETYPE.Add("cgi", "text/cgi")
        MIMETYPE.Add("js", "text/js")
        MIMETYPE.Add("css", "text/css")
        MIMETYPE.Add("jsp", "text/jsp")
        MIMETYPE.Add("aspx", "text/asp.net")
        MIMETYPE.Add("flv", "video/flash")
    End Sub

    ''' <summary>
    ''' Turns a title into a lower-case name. Spaces, ( ) [ ] ' / \ ° # % &amp; and ? become _, :
    ''' becomes -, and the listed accented letters lose their accents. Lowering runs first, so É is
    ''' caught by the é rule, and characters not listed pass through unchanged. Example: Été (1)
    ''' gives ete__1_.
    ''' </summary>
    Public Function titleFormat(ByVal title)
        title = LCase(title)
        title = Replace(title, " ", "_")
        title = LCase(title)
        title = Replace(title, "&", "_")
        title = LCase(title)
        title = Replace(title, "?", "_")
        title = LCase(title)
        title = Replace(title, "é", "e")
        title = LCase(title)
        title = Replace(title, "è", "e")
        title = LCase(title)
        title = Replace(title, "ç", "c")
        title = LCase(title)
        title = Replace(title, "à", "a")
        title = LCase(title)
        title = Replace(title, "ù", "u")
        title = LCase(title)
        title = Replace(title, "ä", "a")
        title = LCase(title)
        title = Replace(title, "ü", "u")
        title = LCase(title)
        title = Replace(title, "ö", "o")
        title = LCase(title)
        title = Replace(title, "ë", "e")
        title = LCase(title)
        title = Replace(title, "ï", "i")
        title = LCase(title)
        title = Replace(title, "ÿ", "y")
        title = LCase(title)
        title = Replace(title, "â", "a")
        title = LCase(title)
        title = Replace(title, "û", "u")
        title = LCase(title)
        title = Replace(title, "ô", "o")
        title = LCase(title)
        title = Replace(title, "ê", "e")
        title = LCase(title)
        title = Replace(title, "(", "_")
        title = LCase(title)
        title = Replace(title, ")", "_")
        title = LCase(title)
        title = Replace(title, "[", "_")
        title = LCase(title)
        title = Replace(title, "]", "_")
        title = LCase(title)
        title = Replace(title, "'", "_")
        title = LCase(title)
        title = Replace(title, "/", "_")
        title = LCase(title)
        title = Replace(title, "\", "_")
        title = LCase(title)
        title = Replace(title, ":", "-")
        title = LCase(title)
        title = Replace(title, "°", "_")
        title = LCase(title)
        title = Replace(title, "#", "_")
        title = LCase(title)
        title = Replace(title, "%", "_")

        titleFormat = title

    End Function

    ''' <summary>
    ''' Looks for an SMTP host name in the prefs.js of a mail client profile under the roaming
    ''' application data folder. It returns the name, or &lt;unknown&gt; when no profile or key is
    ''' found or any error occurs.
    ''' </summary>
    Public Function smtpDetect()
        ' Default Declaration
        smtpDetect = "<unknown>"
        Try

            ' Varibale Declaration
            Dim namePath
            Dim loopProf
            Dim loopLine
            Dim smtpLine As Object

            ' Initialise Path
            Dim profilePath As String

            Dim profilesList
            Dim srchResult = False

            profilePath = ""
            ' Walks every SpecialFolder value and takes the first path that contains Application
            ' Data but neither Local Settings nor All Users, then appends the profiles folder.
            For Each specialFolder As Environment.SpecialFolder In [Enum].GetValues(GetType(Environment.SpecialFolder))
                profilePath = Environment.GetFolderPath(specialFolder)
                If ((profilePath.IndexOf("Application Data") <> -1) And (profilePath.IndexOf("Local Settings") = -1) And (profilePath.IndexOf("All Users") = -1)) Then
                    profilePath = profilePath & "/Thunderbird/Profiles/"
                    Exit For
                End If
            Next

            If profilePath <> "" Then

                profilesList = Directory.GetFileSystemEntries(profilePath)
                srchResult = False
                For loopProf = 0 To profilesList.GetUpperBound(0)
                    profilePath = profilesList(loopProf)
                    ' Each profile entry whose path contains default is read. The key has to
                    ' appear in its prefs.js for the search to count as found.
                    If profilePath.IndexOf("default") <> -1 Then

                        ' Valid Profile Found
                        profilePath = profilePath & "/prefs.js"
                        Try

                            ' Search SMTP
                            smtpLine = My.Computer.FileSystem.ReadAllText(profilePath, System.Text.Encoding.ASCII)
                            namePath = smtpLine.indexof("mail.smtpserver.smtp1.hostname")
                            If namePath <> -1 Then
                                ' Mid is one-based, so a start of namePath + 35 is zero-based
                                ' offset namePath + 34, four characters past the 30-character key.
                                ' Characters are copied until the next double quote or the end of
                                ' the text.
                                For loopLine = namePath + 35 To Len(smtpLine)
                                    If Mid(smtpLine, loopLine, 1) = """" Then
                                        Exit For
                                    Else
                                        ' <unknown> is cleared only when the first character is
                                        ' copied, so an empty value leaves the default in place.
                                        If smtpDetect = "<unknown>" Then smtpDetect = ""
                                        smtpDetect = smtpDetect & Mid(smtpLine, loopLine, 1)
                                    End If
                                Next
                                srchResult = True
                            End If

                        Catch
                        End Try

                    End If
                Next

                ' Default Profile Error
                If Not srchResult Then smtpDetect = "<unknown>"

            End If
        Catch
        End Try
    End Function

    ' Renvoi le serveur SMTP sortant d'Outlook
    Public Function GetDefaultSmtpServer()
        ' Returns the SMTP Server registry value of the first account found. It tries the default
        ' account named under Internet Account Manager, then account 00000001 there, then account
        ' 00000001 under the Office OMI Account Manager, and returns Nothing when none of them has
        ' the value.
        Dim sAccountsRegKey As String = ""
        Dim x As String = ""

        ' *** Recupere clef de registre du compte par defaut ***
        ' "SMTP Email Address", et "SMTP Server" sont à la
        '  meme entree de registre pour TOUS les comptes.
        ' Necessite l'acces à l'entree du registre du compte par defaut.
        Try
            sAccountsRegKey = _
            "HKEY_CURRENT_USER\Software\Microsoft\Internet Account Manager"
            x = My.Computer.Registry.GetValue(sAccountsRegKey, "Default Mail Account", Nothing)
            ' Registry.GetValue gives Nothing when the key is missing. Comparing a String with
            ' Nothing in VB also matches the empty string, so an empty value counts as absent too.
            If Not x = Nothing Then
                sAccountsRegKey = sAccountsRegKey & "\Accounts\" & x
                x = My.Computer.Registry.GetValue(sAccountsRegKey, "SMTP Server", Nothing)
                If Not x = Nothing Then
                    Return (x)
                Else
                    ' Either branch reaches the next lookup with x still Nothing. An exception
                    ' during a lookup also clears x, so the next location is tried.
                    GoTo OutlookExpress6
                End If
            End If

        Catch exp As Exception
            x = Nothing
        End Try

        ' outlook express 6 -> windows xp sp2
OutlookExpress6:
        If Not x = Nothing Then
            Return (x)
        Else
            Try
                sAccountsRegKey = "HKEY_CURRENT_USER\Software\Microsoft\" & _
                      "Internet Account Manager\Accounts\00000001"
                x = My.Computer.Registry.GetValue(sAccountsRegKey, "SMTP Server", Nothing)
                If Not x = Nothing Then
                    Return (x)
                Else
                    GoTo OutlookExpress5
                End If
            Catch exp As Exception
                x = Nothing
            End Try
        End If

        ' MICROSOFT OUTLOOK 2007 -> WIN XP SP2
        ' HKEY_CURRENT_USER\Software\Microsoft\Office\Outlook\OMI Account Manager\Accounts\00000001
OutlookExpress5:
        If Not x = Nothing Then
            Return (x)
        Else
            Try
                sAccountsRegKey = _
                    "HKEY_CURRENT_USER\Software\Microsoft\Office\Outlook\OMI Account Manager\Accounts\00000001"
                x = My.Computer.Registry.GetValue(sAccountsRegKey, "SMTP Server", Nothing)
                If Not x = Nothing Then
                    Return (x)
                End If
            Catch exp As Exception
            End Try
            ' After the third lookup, x is returned as found, which can be Nothing.
            Return x
        End If

    End Function

    ''' <summary>
    ''' Asks the setstorage script to record newState for myKey. It returns True when the first
    ''' character of the reply equals newState, so newState 2 with the reply 2 gives True.
    ''' </summary>
    Function updateState(ByVal newState) As Object
        Dim responseText As Object = ""
        Try
            Dim licReq As HttpWebRequest = WebRequest.Create("http://service.evvofen.example/quick_admin/setstorage.php?id=" & myKey & "&storage=" & newState & ";")
            Dim Response As HttpWebResponse = licReq.GetResponse()
            Dim Stream As Stream = Response.GetResponseStream
            Dim Reader As New StreamReader(Stream, System.Text.Encoding.ASCII)
            responseText = Reader.ReadToEnd()
            Reader.Close()
            Stream.Close()
            Stream.Dispose()
            Reader.Dispose()
        Catch ex As Exception
        End Try

        If Mid(responseText, 1, 1) = newState Then
            Return True
        Else
            Return False
        End If

    End Function


    ''' <summary>
    ''' Registers the running executable under TitleText in the current user's Run key, so Windows
    ''' starts it at logon. It returns True on success. It returns False when opening or writing the
    ''' key fails, including a missing key, where OpenSubKey returns Nothing and SetValue throws.
    ''' </summary>
    Function RunOnStart(ByVal TitleText As String) As Object
        Dim FileLocation As String
        RunOnStart = True
        FileLocation = Application.ExecutablePath
        Try
            Dim key As RegistryKey
            key = Registry.CurrentUser.OpenSubKey _
            ("SOFTWARE\\Microsoft\\Windows\\CurrentVersion\\Run", True)
            key.SetValue(TitleText, FileLocation)
            key.Close()
            key = Nothing
        Catch exp As Exception
            RunOnStart = False
        End Try
    End Function
    ''' <summary>
    ''' Removes the TitleText entry from the same Run key when it is present. Unlike RunOnStart it
    ''' has no Try, so a missing key or denied access throws to the caller.
    ''' </summary>
    Sub NotRunOnStart(ByVal TitleText As String)
        Dim key As RegistryKey
        Dim value As Object
        key = Registry.CurrentUser.OpenSubKey _
        ("SOFTWARE\\Microsoft\\Windows\\CurrentVersion\\Run", True)
        value = key.GetValue(TitleText)
        ' DeleteValue is called only for a value that exists, because it throws for a missing
        ' name.
        If Not value = Nothing Then
            key.DeleteValue(TitleText)
        End If
        key.Close()
        key = Nothing
    End Sub

End Module
