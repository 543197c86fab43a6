' Prepares the form's environment and help text. checkApp first empties the temporary and video
' folders through clearFiles, registers a DLL, and puts the player file in its working folder. It
' then upgrades the qAdmin table one column at a time: it probes each FTP column with a SELECT,
' and if that fails it adds the column and fills existing rows with a default. A failed ALTER
' closes the form and stops the remaining upgrades. loadHelp assembles one help string per tab and
' attaches it through HelpProvider1.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

    Private a() As Integer

    ''' <summary>
    ''' Runs each step in its own Try block with an empty Catch, so an exception in one step is
    ''' swallowed and the next step still runs.
    ''' </summary>
    Private Sub checkApp()
        Dim temp As Object
        Dim fI As IO.FileInfo
        Dim regs As Object
        clearFiles()

        ' regsvr32 /s registers the DLL without dialogs. Shell does not wait by default, so
        ' registration may still be running when the following steps execute.
        regs = Shell("regsvr32 /s  /Evvofen/sbin/WABACCESS.dll", AppWinStyle.MinimizedFocus)

        Try
            ' The leading slash makes the path relative to the root of the current drive. The copy
            ' and the htdocs deletion happen only when the sbin copy is absent.
            If Not (System.IO.File.Exists("/Evvofen/sbin/evvofenPlayer.swf")) Then

                ' The source is taken from the current working directory, so it is found only when
                ' the process was started from the application folder.
                temp = Environment.CurrentDirectory & "/Resources/evvofenPlayer.swf"
                If (System.IO.File.Exists(temp)) Then
                    fI = New IO.FileInfo(temp)
                    ' Passing True lets CopyTo overwrite an existing target.
                    fI.CopyTo("/Evvofen/sbin/evvofenPlayer.swf", True)
                End If

                If System.IO.File.Exists("/Evvofen/htdocs/evvofenPlayer.swf") Then
                    System.IO.File.Delete("/Evvofen/htdocs/evvofenPlayer.swf")
                End If

            End If
        Catch ex As Exception
        End Try

        Try
            ' checkSQL is used as a success flag. A failing SELECT is taken to mean the column
            ' does not exist yet, so an existing column is never altered twice.
            If Not (checkSQL("SELECT admin_ftpLink FROM qAdmin")) Then
                If Not (checkSQL("ALTER TABLE qAdmin ADD admin_ftpLink VARCHAR(255) NOT NULL;")) Then
                    MsgBox("An error occurs during database update (admin_ftpLink) : Evvofen cannot continue; check your database or re-install Evvofen !")
                    ' Return after Close keeps the later columns from being added to a database
                    ' that is already in an unexpected state.
                    Me.Close()
                    Return
                End If
                ' Because the new column is NOT NULL, existing rows are then set to an empty
                ' string as their starting value.
                checkSQL("UPDATE qAdmin SET admin_ftpLink='' ;")
            End If
        Catch ex As Exception

        End Try

        Try
            If Not (checkSQL("SELECT admin_ftpFolder FROM qAdmin")) Then
                If Not (checkSQL("ALTER TABLE qAdmin ADD admin_ftpFolder VARCHAR(50) NOT NULL;")) Then
                    MsgBox("An error occurs during database update (admin_ftpFolder): Evvofen cannot continue; check your database or re-install Evvofen !")
                    Me.Close()
                    Return
                End If
                ' Same pattern as admin_ftpLink: the folder also starts empty in all existing
                ' rows.
                checkSQL("UPDATE qAdmin SET admin_ftpFolder='' ;")
            End If
        Catch ex As Exception

        End Try
        Try
            If Not (checkSQL("SELECT admin_ftpPort FROM qAdmin")) Then
                If Not (checkSQL("ALTER TABLE qAdmin ADD admin_ftpPort SMALLINT NOT NULL; ")) Then
                    MsgBox("An error occurs during database update (admin_ftppORT): Evvofen cannot continue; check your database or re-install Evvofen !")
                    Me.Close()
                    Return
                End If
                ' New rows of existing installs default to port 21, the standard FTP control port.
                checkSQL("UPDATE qAdmin SET admin_ftpPort=21 ;")
            End If
        Catch ex As Exception

        End Try

        Try
            If Not (checkSQL("SELECT admin_ftpPassiveMode FROM qAdmin")) Then
                ' Unlike the other three columns, this one gets no follow-up UPDATE after it is
                ' added.
                If Not (checkSQL("ALTER TABLE qAdmin ADD admin_ftpPassiveMode BIT NOT NULL;")) Then
                    MsgBox("An error occurs during database update (admin_ftpPassiveMode): Evvofen cannot continue; check your database or re-install Evvofen !")
                    Me.Close()
                    Return
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clears only files. Subdirectories in either folder are left untouched.
    ''' </summary>
    Private Sub clearFiles()
        Dim files() As String
        Dim file As Object
        Dim path As String
        Try
            path = "/Evvofen/tmp/"
            ' A failure anywhere in this block, including a locked file, ends the tmp cleanup for
            ' all remaining files.
            files = System.IO.Directory.GetFiles(path)
            For Each file In files
                ' GetFiles returns paths prefixed with the path given, so this exact comparison
                ' keeps "/Evvofen/tmp/README.txt". It is case-sensitive, so "readme.txt" would
                ' still be deleted.
                If (file <> path & "README.txt") Then
                    System.IO.File.Delete(file)
                End If
            Next
        Catch ex As Exception

        End Try

        Try
            path = "/Evvofen/htdocs/Video/"
            files = System.IO.Directory.GetFiles(path)
            For Each file In files
                ' The per-file Try lets one undeletable video be skipped while the rest are still
                ' removed.
                Try
                    System.IO.File.Delete(file)
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each block builds a multi-line string with vbCrLf and hands it to SetHelpString before tmp
    ''' is reset. The order of building and assigning must stay paired per tab.
    ''' </summary>
    Private Sub loadHelp()
        Dim tmp As Object
        tmp = "List of existing Evvofen albums." & vbCrLf
        tmp = tmp & " - The selected album is included in the Evvofenmail being prepared." & vbCrLf
        tmp = tmp & " - Click on an item in the list to select another album for the Evvofenmail." & vbCrLf
        tmp = tmp & "NEW ALBUM button: Create new album, to appear in list of albums." & vbCrLf
        tmp = tmp & "EDIT button: Edit selected album. (Same effect as double-clicking on name of album in list.)" & vbCrLf
        HelpProvider1.SetHelpString(tabAlbums, tmp)
        ' The email tab's text covers both the recipient fields and the preview, separated by a
        ' dashed line.
        tmp = "Evvofenmail recipients list." & vbCrLf
        tmp = tmp & " - TO, CC and BCC buttons: Open Microsoft Outlook addressbook to select recipients of Evvofenmail being prepared." & vbCrLf
        tmp = tmp & "   (Add main Evvofenmail recipients using TO, copied-in recipients using CC, and blind recipients (who do not see the names of the other recipients) using BCC.)" & vbCrLf
        tmp = tmp & "   If your email client is not Microsoft Outlook, you should enter your Evvofenmail recipients directly in the address fields to the right of these buttons." & vbCrLf
        tmp = tmp & "   MY COMMUNITY list: Select/double-click item from list to add recipient’s address directly in current address field." & vbCrLf
        tmp = tmp & " - SUBJECT: Enter subject, and description in next field." & vbCrLf
        tmp = tmp & "-----------------------------------------------------------------------------------------------" & vbCrLf
        tmp = tmp & "Current Evvofenmail view." & vbCrLf
        tmp = tmp & "This view shows the Evvofenmail exactly as it will be seen by your contacts." & vbCrLf
        tmp = tmp & " - The subject and description you enter from the keyboard will be added automatically to the Evvofenmail header." & vbCrLf
        tmp = tmp & " - The album selected in —My Album(s)— is added to the Evvofenmail automatically." & vbCrLf
        tmp = tmp & "   You can change the album in the Evvofenmail by just clicking on a different album in the list." & vbCrLf
        tmp = tmp & "   Multi select option is available: You can select several albums in one Evvofenmail by just clicking on each album with the CTRL key pressed." & vbCrLf
        tmp = tmp & " - The Evvofenmail shows the album title and a thumbnail for the first video (if the album contains videos) or the first photo." & vbCrLf
        tmp = tmp & "   If the album has no videos or photos, only icons will appear." & vbCrLf
        tmp = tmp & " - The Evvofenmail header and footer are determined by the skin selected in ‘My skin(s)’." & vbCrLf
        tmp = tmp & " - SEND button: Send Evvofenmail." & vbCrLf
        tmp = tmp & " - The Evvofenmail will be added automatically to the log of Evvofenmails sent, accessible from the SENT BOX button." & vbCrLf
        HelpProvider1.SetHelpString(TabEmail, tmp)
        ' The community tab's text describes how addresses enter the list and how they are copied
        ' back into the current address field.
        tmp = "My community." & vbCrLf
        tmp = tmp & "When you send a Evvofenmail, the recipients’ email addresses are automatically added to the ‘My community’ list." & vbCrLf
        tmp = tmp & "(in alphabetical order)" & vbCrLf
        tmp = tmp & " - SELECT button: Copy selected address from list into current field in My Email." & vbCrLf
        tmp = tmp & "   (Same effect as double-clicking on address.)" & vbCrLf
        tmp = tmp & " - EDIT button: Edit selected name and email address in list." & vbCrLf
        HelpProvider1.SetHelpString(tabCommunity, tmp)
        ' The last string goes to tabSkins. Any new tab needs its own build-and-assign pair added
        ' here.
        tmp = "My Skin(s)." & vbCrLf
        tmp = tmp & " - You can change the appearance of your Evvofen application by selecting different skins." & vbCrLf
        tmp = tmp & " - Evvofen offers a choice of three standard skins." & vbCrLf
        tmp = tmp & " - EDIT button: You can edit all skins." & vbCrLf
        tmp = tmp & " - NEW button: Design new skins to produce fully customized Evvofenmails." & vbCrLf
        HelpProvider1.SetHelpString(tabSkins, tmp)
    End Sub

End Class
