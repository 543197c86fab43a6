Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.EventArgs
Imports System.net
Imports System.Text


''' <summary>
''' Settings form over the qAdmin row of the local database. Its save routine runs the tabs in a
''' fixed order (startup, email, messaging, data storage, public link, connection port). Any failed
''' check leaves with Exit Sub before the dataset is written back, so nothing reaches the database
''' unless every step passes. Global values assigned in earlier steps stay changed even when a later
''' step exits.
''' </summary>
Public Class Options

    ''' <summary>
    ''' Every early exit skips the QAdminTableAdapter.Update and Me.Close at the end, so the form
    ''' stays open for the user to correct the field that was focused.
    ''' </summary>
    Private Sub saveData()
        ' port starts as the current myPort, so when the port text is unchanged the assignment
        ' myPort = port near the end keeps the same value.
        Dim port As Object = myPort

        ' Validate and EndEdit commit pending control edits into the bound qAdmin row before any
        ' values are read from the controls.
        Me.Validate()
        Me.QAdminBindingSource.EndEdit()

        ' Each section selects its tab before reading or focusing controls, so a MsgBox or Focus
        ' call refers to the page being shown.
        TabControl1.SelectTab(0)
		myName = Admin_nameTextBox.Text
		myFirstName = Admin_firstnameTextBox.Text

		TabControl1.SelectTab(0)

        'Startup
        If startEvvofen_CB.Checked Then
            ' The checkbox value is kept both in mySettings, which Options_Load reads back, and in
            ' the run-at-start registration.
            mySettings.evvofenOnStart = True
            RunOnStart("Evvofen")
        Else
            mySettings.evvofenOnStart = False
            NotRunOnStart("Evvofen")
        End If

        'Email
        TabControl1.SelectTab(2)

        If Admin_userEmailTextBox.Text = "" Then Admin_userEmailTextBox.Text = Admin_emailTextBox.Text
        myUserEmail = Admin_userEmailTextBox.Text

        ' The placeholder "<unknown>" written here is treated as empty by Options_Load, which then
        ' tries detection again on the next open.
        If Admin_smtpTextBox.Text = "" Then
            MsgBox("You must input your SMTP server, or you will not able to send Evvofen E-mails !")
            TabControl1.SelectTab(2)
            Admin_smtpTextBox.Text = "<unknown>"
            Admin_smtpTextBox.Focus()
            Exit Sub
        End If

        'Skype
        TabControl1.SelectTab(3)

        Dim OLEcmd As OleDbCommand
        Dim OLEreader As OleDbDataReader
        ' myBool records whether either messaging setting changed. Each field is compared before
        ' the global is overwritten.
        Dim myBool As Object = False

        If mySkype <> Admin_skypeCheckBox.Checked Then
            mySkype = Admin_skypeCheckBox.Checked
            myBool = True
        End If

        If mySkypeName <> Admin_skypeNameTextBox.Text Then
            mySkypeName = Admin_skypeNameTextBox.Text
            myBool = True
        End If

        ' When a messaging setting changed, the gallery XML is regenerated once for every category
        ' id returned by qCats, with the flag True.
        If myBool Then

            Dim dbConn As New OleDb.OleDbConnection
            ' The Jet 4.0 OLE DB provider opens the database file at the rooted path
            ' /Evvofen/etc/EvvofenDb.mdb.
            dbConn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"

            dbConn.Open()
            Dim Sql As String = "SELECT cat_id FROM qCats;"
            OLEcmd = New OleDb.OleDbCommand(Sql, dbConn)
            OLEreader = OLEcmd.ExecuteReader
            Do While OLEreader.Read = True
                'Generate the xml file
                genXmlGallery(OLEreader.GetValue(0), True)
            Loop
            OLEreader.Close()
            OLEcmd.Dispose()
            OLEcmd = Nothing
            dbConn.Close()
            dbConn.Dispose()
            dbConn = Nothing
        End If

        'Data Storage
        TabControl1.SelectTab(4)

        ' The state text holds the combobox index: 0 is the own server, 1 is FTP and 2 is the
        ' storage service. Other values fall through without changing the state.
        If EvvofenState <> Admin_stateTextBox.Text Then
            ' Switching back to state 0 is confirmed only when the current state is above 0.
            If CInt(Admin_stateTextBox.Text) = 0 Then
                'User want to go back to use hid own PC as Evvofen Server
				If EvvofenState > 0 Then
					' On Cancel, the combobox and text box are reset to the current state and
					' pushed into the bound row again, so the dataset does not keep the rejected
					' value.
					If MsgBox("Are you sure you want to use your own PC as a Evvofen Server to host your files from now ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
						'reset State to values in database
						admin_state_cb.SelectedIndex = EvvofenState
						Admin_stateTextBox.Text = EvvofenState
                        Me.Validate()
                        Me.QAdminBindingSource.EndEdit()
                        admin_state_cb.Focus()
                        Exit Sub
                    Else

                        'If everything is OK
                        EvvofenState = admin_state_cb.SelectedIndex
                        Admin_stateTextBox.Text = EvvofenState
                        Me.Validate()
                        Me.QAdminBindingSource.EndEdit()

                        ' After updateState(0), the galleries are regenerated for every category
                        ' with the flag False, unlike the True used by the messaging step.
                        updateState(0)

                        Dim dbConn As New OleDb.OleDbConnection
                        dbConn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"

                        dbConn.Open()
                        Dim Sql As String = "SELECT cat_id FROM qCats;"
                        OLEcmd = New OleDb.OleDbCommand(Sql, dbConn)
                        OLEreader = OLEcmd.ExecuteReader
                        Do While OLEreader.Read = True
                            'Generate the xml file
                            genXmlGallery(OLEreader.GetValue(0), False)
                        Loop
                        OLEreader.Close()
                        OLEcmd.Dispose()
                        OLEcmd = Nothing
                        dbConn.Close()
                        dbConn.Dispose()
                        dbConn = Nothing
                    End If
                End If

            ElseIf CInt(Admin_stateTextBox.Text) = 1 Then
                'User want to change hid data server : FTP
                If MsgBox("Are you sure you want to use Hosting Service (FTP) to host your files from now ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
					'reset State to values in database
					admin_state_cb.SelectedIndex = EvvofenState
                    Admin_stateTextBox.Text = EvvofenState
                    admin_state_cb.Focus()
                    Me.Validate()
                    Me.QAdminBindingSource.EndEdit()
                    Exit Sub
                Else
                    'If everything is OK
                    ftpServer = Admin_ftpUrlTextBox.Text
                    ftpLogin = Admin_ftpLoginTextBox.Text
                    ftpPw = Admin_ftpPwTextBox.Text
                    ftpFolder = Admin_ftpFolderTextBox.Text
                    ftpLink = Admin_ftpLinkTextBox.Text
                    ftpPort = Admin_ftpPortTextBox.Text
                    ftpPassive = Admin_ftpPassiveModeCheckBox.CheckState

                    'check is the Public FTP Link Web Spce can be reached !
                    If ftpCheckValidity(ftpServer, ftpLogin, ftpPw, ftpPort, ftpFolder, ftpPassive) Then

                        ' retour starts as 0. If the request throws, the empty Catch leaves it at
                        ' 0, and "0" is handled like a refusal.
                        Dim retour As Object = 0
                        Try
                            ' EscapeDataString encodes the link so characters such as & or ?
                            ' inside it do not split the query string.
                            Dim Request As System.Net.HttpWebRequest = WebRequest.Create("http://www.vendor.example/quick_admin/seturl.php?id=" & myKey & "&url=" & System.Uri.EscapeDataString(ftpLink))
                            Dim Response As System.Net.HttpWebResponse = CType(Request.GetResponse(), System.Net.HttpWebResponse)
                            Dim myStream As Stream = Response.GetResponseStream()
                            Dim myStreamReader As StreamReader = New StreamReader(myStream, System.Text.Encoding.Ascii)
                            retour = myStreamReader.ReadToEnd()
                            myStreamReader.Close()
                            myStream.Close()
                            myStream.Dispose()
                            myStreamReader.Dispose()
                        Catch ex As Exception
                        End Try

                        ' Trim lets an answer such as "1" followed by a newline count as success.
                        If CStr(retour).Trim() = "1" Then
                            'If FTP synch will be OK
                            updateState(1)
                            EvvofenState = Admin_stateTextBox.Text
                            ' goSynch flags that a storage change was accepted. Options_Load
                            ' resets it to False each time the form opens.
                            goSynch = True

                        Else
                            'If FTP link is unreachable
                            MsgBox("Impossible to valid your FTP configuration ! Your are not registred in Evvofen or you are not connectd to the Internet.")
                            admin_state_cb.SelectedIndex = EvvofenState
                            Admin_stateTextBox.Text = EvvofenState
                            Admin_ftpUrlTextBox.Focus()
                            Me.Validate()
                            Me.QAdminBindingSource.EndEdit()
                            Exit Sub
                        End If
                    Else
                        'If FTP Configuration is unreachable
                        MsgBox("Evvofen cannot connect your distant FTP server ! Please check your connect information and try again.")
                        admin_state_cb.SelectedIndex = EvvofenState
                        Admin_stateTextBox.Text = EvvofenState
                        Admin_ftpUrlTextBox.Focus()
                        Me.Validate()
                        Me.QAdminBindingSource.EndEdit()
                        Exit Sub
                    End If
                End If

            ElseIf CInt(Admin_stateTextBox.Text) = 2 Then
                'User go to Evvofen Storage
                If MsgBox("Are you sure you want to use Evvofen Storage to host your files from now ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
					'reset State to values in database
					admin_state_cb.SelectedIndex = EvvofenState
                    Admin_stateTextBox.Text = EvvofenState
                    Me.Validate()
                    Me.QAdminBindingSource.EndEdit()
                    admin_state_cb.Focus()
                    Exit Sub
                Else
                    'If everything is OK
                    Dim retour As Object = 0
                    Try
                        ' The licence endpoint answers with text whose first character and last
                        ' comma-separated field are parsed below.
                        Dim Request As System.Net.HttpWebRequest = WebRequest.Create("http://www.vendor.example/quick_admin/licence.php?id=" & myKey)
                        Dim Response As System.Net.HttpWebResponse = CType(Request.GetResponse(), System.Net.HttpWebResponse)
                        Dim myStream As Stream = Response.GetResponseStream()
                        Dim myStreamReader As StreamReader = New StreamReader(myStream, System.Text.Encoding.Ascii)
                        retour = myStreamReader.ReadToEnd()
                        myStreamReader.Close()
                        myStream.Close()
                        myStream.Dispose()
                        myStreamReader.Dispose()
                    Catch ex As Exception
                    End Try

                    ' LastIndexOf is zero-based and Mid is one-based, so posLG + 2 starts just
                    ' after the last comma. For "3,a,12", posLG is 3, so evvofenLicence is "3" and
                    ' trialTime is "12". If the request failed, "0" gives posLG of -1, and neither
                    ' the licence nor the trial test passes.
                    Dim posLG As Object = CStr(retour).LastIndexOf(",")
                    evvofenLicence = Mid(retour, 1, 1)
                    trialTime = Mid(retour, posLG + 2)

                    ' Access is granted for licence 3, or for licence 1 while trialTime is above
                    ' 0.
                    If (evvofenLicence = 3) Or ((evvofenLicence = 1) And (trialTime > 0)) Then

                        'If he is registred to use Evvofen Storage
                        updateState(2)
                        EvvofenState = Admin_stateTextBox.Text
                        ' The storage link is a fixed base URL followed by myKey.
                        qdLink = "http://s3.amazonaws.com/qdrive/" & myKey
                        goSynch = True
                    Else
                    	'If not
						If MsgBox("To use Evvofen Drive, you must suscribe to this service. Do you want to suscribe right now ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
							' xdg-open hands the URL to the desktop's default handler.
							System.Diagnostics.Process.Start("xdg-open", "http://www.vendor-site.example/content/view/14/39/")
						End If
                        admin_state_cb.SelectedIndex = EvvofenState
                        Admin_stateTextBox.Text = EvvofenState
                        admin_state_cb.Focus()
                        Me.Validate()
                        Me.QAdminBindingSource.EndEdit()
                        Exit Sub
                    End If
				End If
			End If
		End If


		' This link check runs whenever the link text differs from ftpLink, whatever the state.
		' After a successful switch to FTP, ftpLink already equals the text, so the check is
		' skipped.
		If ftpLink <> Admin_ftpLinkTextBox.Text Then
			'Check validity of the FTP public Link
            Dim retour As Object = 0
            Try
                ' Same seturl call as in the FTP switch. A failed request leaves retour at 0,
                ' which counts as a refusal.
                Dim Request As System.Net.HttpWebRequest = WebRequest.Create("http://www.vendor.example/quick_admin/seturl.php?id=" & myKey & "&url=" & System.Uri.EscapeDataString(Admin_ftpLinkTextBox.Text))
                Dim Response As System.Net.HttpWebResponse = CType(Request.GetResponse(), System.Net.HttpWebResponse)
                Dim myStream As Stream = Response.GetResponseStream()
                Dim myStreamReader As StreamReader = New StreamReader(myStream, System.Text.Encoding.Ascii)
                retour = myStreamReader.ReadToEnd()
                myStreamReader.Close()
                myStream.Close()
                myStream.Dispose()
                myStreamReader.Dispose()
            Catch ex As Exception
            End Try

            If CStr(retour).Trim() = "1" Then
                ftpLink = Admin_ftpLinkTextBox.Text
            Else
                MsgBox("Impossible to valid your FTP configuration ! Your are not registred in Evvofen or you are not connectd to the Internet.")
                Admin_ftpLinkTextBox.Focus()
                Exit Sub
            End If
        End If

        ' Connection tab, which holds the local server port.
        TabControl1.SelectTab(1)

        'Connexion
        If IsDBNull(Admin_portTextBox.Text) Or Admin_portTextBox.Text = "" Or IsNumeric(Admin_portTextBox.Text) = False Then
            portAlert()
            Exit Sub
        Else
            Try
                ' Valid ports are 1 to 65535, so 0 or 70000 calls portAlert. A numeric value too
                ' large for Integer throws, and the outer Catch shows the exception message.
                If CInt(Admin_portTextBox.Text) <= 0 Or CInt(Admin_portTextBox.Text) > 65535 Then
                    portAlert()
                    Exit Sub
                Else

                    ' Update forces connPanel to paint now, because the COM and network work below
                    ' blocks the UI thread.
                    connPanel.Visible = True
                    connPanel.Update()

                    ' The UPnP and config-file work runs only when the entered port differs from
                    ' myPort.
                    If Not CInt(Admin_portTextBox.Text) = myPort Then

                        ' oldPort is kept so the previous port can be restored if the new one is
                        ' rejected.
                        Dim oldPort As Object = myPort
                        port = CInt(Admin_portTextBox.Text)
                        stopQserver()

                        ' bCanBeInUse means the new port can be used. Upnp_exist means the mapping
                        ' list could be read. OK_upnp_self records that an existing mapping
                        ' already uses the port, and it selects the message shown later.
                        Dim bCanBeInUse As Object = True
                        Dim Upnp_exist As Object = True
                        Dim OK_upnp_self As Object = False

                        'Scanning the router to found an UPnP compliant one
                        'Using this Object "NAT Traversal Manager Object" helped to stream you perso Server to Internet
                        'This version is compatible with all Windows version from XP.
                        Try
                            ' CreateObject binds late to the NAT UPnP COM object. If creation or
                            ' reading the collection fails, the outer Catch rejects the port.
                            Dim NatCOM As Object = CreateObject("HNetCfg.NATUPnP")
                            Dim mappings As Object = NatCOM.StaticPortMappingCollection

                            'Check if another router already use this port for another sofware
                            Try
                                For Each element As Object In mappings
                                    ' Any existing mapping whose external or internal port equals
                                    ' the new port blocks it.
                                    If element.ExternalPort = port Or element.internalPort = port Then
                                        bCanBeInUse = False
                                        OK_upnp_self = True
                                    End If
                                Next
                            Catch ex As Exception
                                ' If enumeration fails, UPnP is treated as absent. Mapping removal
                                ' and creation are then skipped, but the config file is still
                                ' rewritten.
                                Upnp_exist = False
                            End Try

                            'Remove old port registration when its being changing
                            If bCanBeInUse And Upnp_exist Then
                                Try
                                    ' The old mapping is removed by the previous port and
                                    ' protocol. Errors are ignored, for example when no such
                                    ' mapping exists.
                                    mappings.Remove(myPort, "TCP")
                                Catch ex As Exception
                                End Try
                            End If

                            'If bCanBeIuse = Yes then create new linkt redirection Windows TCP/IP Stack->Network card->Modem->ISP Gateway->Internet
                            If bCanBeInUse Then

                                'if UPnP nor enable
                                Dim myQattacheNew As Object = "/Evvofen/etc/evvofen.conf.txt"
                                Try
                                    ' The template evvofen.conf.txt is read, "server.port="
                                    ' becomes "server.port=" followed by the port, and the result
                                    ' is written to evvofen.conf. With port 8080 the line reads
                                    ' server.port=8080. If the template lacks the key, the text is
                                    ' unchanged and the port is rejected.
                                    Dim withUpnpNew As Object = My.Computer.FileSystem.ReadAllText("/Evvofen/etc/evvofen.conf.txt", Encoding.Ascii)
                                    Dim withoutUpnpNew As Object = Replace(withUpnpNew, "server.port=", "server.port=" & port)
                                    My.Computer.FileSystem.WriteAllText("/Evvofen/etc/evvofen.conf", withoutUpnpNew, False, Encoding.Ascii)
                                    If withUpnpNew = withoutUpnpNew Then bCanBeInUse = False
                                    ' myPort is set before the report below so the request carries
                                    ' the new port.
                                    myPort = port

                                    'Update data into Database : Server HTTP port and file link : port & SERVER_NAME

                                    Dim retour As Object
                                    Try
                                        ' Reports the local IP, key and port to the remote
                                        ' service. Its answer is not used, and failures are
                                        ' ignored.
                                        Dim Request As System.Net.HttpWebRequest = WebRequest.Create("http://www.vendor.example/quick_admin/MAJIP.php?ip=" & myLocalIP & "&id=" & myKey & "&port=" & myPort)
                                        Dim Response As System.Net.HttpWebResponse = CType(Request.GetResponse(), System.Net.HttpWebResponse)
                                        Dim myStream As Stream = Response.GetResponseStream()
                                        Dim myStreamReader As StreamReader = New StreamReader(myStream, System.Text.Encoding.Ascii)
                                        retour = myStreamReader.ReadToEnd()
                                        myStreamReader.Close()
                                        myStream.Close()
                                        myStream.Dispose()
                                        myStreamReader.Dispose()
                                    Catch ex As Exception
                                    End Try


                                Catch ex As Exception
                                    ' A failure reading or writing the config files rejects the
                                    ' port.
                                    bCanBeInUse = False
                                End Try

                            End If
                        Catch ex As Exception
                            bCanBeInUse = False
                        End Try

                        ' The mapping forwards TCP on the same external and internal port to
                        ' myLocalIP, enabled, with the description "HTTP".
                        If bCanBeInUse And Upnp_exist Then

                            Try
                                Dim NatCOM As Object = CreateObject("HNetCfg.NATUPnP")
                                Dim mappings As Object = NatCOM.StaticPortMappingCollection
                                mappings.Add(port, "TCP", port, myLocalIP, True, "HTTP")
                            Catch ex As Exception
                                bCanBeInUse = False
                            End Try
                        End If

                        If bCanBeInUse Then
                            myPort = port
                        Else
                            ' The message depends on whether the port was found in an existing
                            ' mapping or could not be set up.
                            If OK_upnp_self Then
                                MsgBox("Port n° " & port & " is already open by an other software installed in your computer ! Please, choose a new one.")
                            Else
                                MsgBox("Evvofen is not able to set port n° " & port & ". Try another one.")
                            End If
                            ' On rejection, the config file is rebuilt from the template with the
                            ' old port and the server is restarted before exiting, so the previous
                            ' setup is restored.
                            myPort = oldPort
                            Try
                                My.Computer.FileSystem.WriteAllText("/Evvofen/etc/evvofen.conf", Replace(My.Computer.FileSystem.ReadAllText("/Evvofen/etc/evvofen.conf.txt", Encoding.Ascii), "server.port=", "server.port=" & myPort), False, Encoding.Ascii)
                            Catch ex As Exception
                            End Try
                            startQserver()
                            Exit Sub
                        End If
                    End If

                    'Test port acessibility
                    If EvvofenState = 0 Then
                        If Not GETiP(2, False) Then
                            connPanel.Visible = False
                            If MsgBox("Warning : Your evvofen Server is not on line. Change to an opened port or check your firewall (Windows, router, etc) to allow port n°" & myPort & " to accept TCP request from the Internet ! Do you need help ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then System.Diagnostics.Process.Start("xdg-open", "http://www.vendor-site.example/faq/help.htm")
                        End If
                    Else
                        ' With another storage state, the server is started again here.
                        startQserver()
                    End If

                    ' port is either the unchanged original value or the accepted new port.
                    myPort = port
                    Me.ValidateChildren(ValidationConstraints.None)
                    ' The qAdmin table of the dataset is written back to the database. Closing the
                    ' form then runs Options_FormClosed, which re-enables the timer.
                    Me.QAdminTableAdapter.Update(Me.EvvofenDbDataSet.qAdmin)

                    Me.Close()

                End If
            Catch ex As Exception
                ' Any exception in the connection section is shown as a message, and the form
                ' stays open without saving.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    'Sub appelée en cas d'erreur concernant le port
    Public Sub portAlert()
        ' Setting the text to "0" makes the next save fail the 1 to 65535 range check until a
        ' valid port is typed.
        MsgBox("You must input an available port number, or you will not able to share your files with your communitee !")
        Admin_portTextBox.Text = "0"
        Admin_portTextBox.Focus()
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' goSynch is cleared each time the form opens, so only a storage change accepted in this
        ' session sets it.
        goSynch = False

        ' QuickMailS2's timer stays disabled while this form is open. Options_FormClosed enables
        ' it again.
        QuickMailS2.Timer1.Enabled = False

        ' The skins table is filled first, then the admin row that the controls bind to.
        Me.QSkinsTableAdapter.Fill(Me.EvvofenDbDataSet.qSkins)
		Me.QAdminTableAdapter.Fill(Me.EvvofenDbDataSet.qAdmin)

		TabControl1.SelectTab(2)

		' An empty SMTP field, or the "<unknown>" placeholder written by saveData, triggers
		' detection. GetDefaultSmtpServer is tried first and smtpDetect is used if it returns "".
		If Admin_smtpTextBox Is DBNull.Value Or Admin_smtpTextBox.Text = "" Or Admin_smtpTextBox.Text = "<unknown>" Then
			connPanel.Visible = False

			Dim smtpGuess As String = GetDefaultSmtpServer()

			If smtpGuess = "" Then
				smtpGuess = smtpDetect()
			End If

			Admin_smtpTextBox.Text = smtpGuess
		End If
		Admin_smtpTextBox.Update()

		' SMTP_Auth sets the enabled state of the credential fields to match the loaded checkbox.
		SMTP_Auth()

		TabControl1.SelectTab(4)
		'handling state combobox
		admin_state_cb.Items.Clear()
		' The item order must match the state numbers 0, 1 and 2 used by saveData and checkState.
		admin_state_cb.Items.Add("my Hard Disk (Evvofen Server)")
		admin_state_cb.Items.Add("a Distant Hosting Service (FTP)")
		admin_state_cb.Items.Add("Evvofen Storage")

        Try
            ' An empty or non-numeric state text makes the conversion throw. The empty Catch then
            ' also skips the FTP port defaults below.
            checkState(Admin_stateTextBox.Text)
            ' A blank or 0 FTP port falls back to 21, the standard FTP control port.
            If Admin_ftpPortTextBox.Text = "" Then Admin_ftpPortTextBox.Text = 21
            If Admin_ftpPortTextBox.Text = 0 Then Admin_ftpPortTextBox.Text = 21
        Catch ex As Exception
        End Try

		' On first use, myPort becomes 0, so any valid port entered differs from it and goes
		' through the mapping steps in saveData.
		If firstUse Then myPort = 0

		If mySettings.evvofenOnStart = True Then
			startEvvofen_CB.Checked = True
		Else
			startEvvofen_CB.Checked = False
		End If

		'Set focus to first TabPage
		TabControl1.SelectTab(0)
    End Sub

    Private Sub SMTP_Auth()
        ' The SMTP user name and password can be edited only while authentication is checked.
        If Admin_smtpAuthCheckBox.Checked = True Then
            Admin_smtpUserNameTextBox.Enabled = True
            Admin_smtpUserPwTextBox.Enabled = True
        Else
            Admin_smtpUserNameTextBox.Enabled = False
            Admin_smtpUserPwTextBox.Enabled = False
        End If
    End Sub

	Private Sub Options_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Turns QuickMailS2's timer back on, which Options_Load had disabled.
		QuickMailS2.Timer1.Enabled = True
	End Sub

    Private Sub Admin_smtpAuthCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Admin_smtpAuthCheckBox.CheckedChanged
        SMTP_Auth()
    End Sub

    Private Sub LinkSkype_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSkype.LinkClicked
        System.Diagnostics.Process.Start("xdg-open", "http://www.skype.com/download/skype/windows/helloagain.html")
    End Sub

    Private Sub checkState(ByVal myState As Integer)
        ' Setting SelectedIndex can raise SelectedIndexChanged, which calls this method again with
        ' the same index; setting the same index again raises no further event. An index outside 0
        ' to 2 throws.
        admin_state_cb.SelectedIndex = myState

        ' The FTP group is enabled only for state 1, the FTP hosting choice.
        If admin_state_cb.SelectedIndex = 0 Then
            ftpGroup.Enabled = False
        ElseIf admin_state_cb.SelectedIndex = 1 Then
            ftpGroup.Enabled = True
		ElseIf admin_state_cb.SelectedIndex = 2 Then
			ftpGroup.Enabled = False
		End If
	End Sub
	Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
		Me.Close()
	End Sub
	Private Sub updateAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateAlbum.Click
		' The save button runs the whole checked save sequence. The form closes only if it
		' completes.
		saveData()
	End Sub
    Private Sub admin_state_cb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles admin_state_cb.SelectedIndexChanged
        ' The text box bound to the state column follows the combobox, which is what saveData
        ' compares against EvvofenState.
        checkState(admin_state_cb.SelectedIndex)
        Admin_stateTextBox.Text = admin_state_cb.SelectedIndex
    End Sub

End Class
