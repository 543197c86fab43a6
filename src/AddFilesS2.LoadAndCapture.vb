' Sets up a form for adding files: it loads categories and types, preselects the current album,
' labels the title with the edition, and records clips from a camera and microphone, then plays
' them back. Loading clears qFiles rows with status 0, fills the lookup tables and the typeFolder
' map, and selects the album row. Capture runs on a state machine shared through
' CaptureInformation: initializeCam fills the device lists, TimerCap builds the capture through
' Valider, and Buttonstart and stopCapture switch between recording and preview. Valider reports
' success only through Buttonstart.Enabled, which its callers check after each rebuild.
Imports System.IO
Imports System.data.OleDb
Partial Public Class AddFilesS2
    Inherits System.Windows.Forms.Form

#Region "GENERAL"
    ''Save Files Data in qFilesTable
    Private Sub QFilesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Saving is handed to updategrid.
        updategrid()
    End Sub
#End Region

#Region "FORM LOAD"
    ''' <summary>
    ''' The shared Conn must be closed again before initializeTypes runs, because that method opens
    ''' the same connection and an OleDbConnection that is already open throws when opened.
    ''' </summary>
    Private Sub AddFilesS2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''''Obtain Stored Cats & Types 
        Me.QCatsTableAdapter.Fill(Me.EvvofenDbDataSet.qCats)
        Me.QTypesTableAdapter.Fill(Me.EvvofenDbDataSet.qTypes)
        '' clean files table
        Conn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
        Conn.Open()
        ' Rows with file_status 0 are deleted from the database before qFiles is filled, so the
        ' grid never shows them.
        Sql = "DELETE * FROM qFiles WHERE file_status=0;"
        Cmd = New OleDb.OleDbCommand(Sql, Conn)
        Cmd.ExecuteNonQuery()
        Conn.Close()
        Me.QFilesTableAdapter.Fill(Me.EvvofenDbDataSet.qFiles)
        initializeTypes()
        InitializeOpenFileDialog()
        AxWindowsMediaPlayer1.BringToFront()

        ' Selects the cell in column 1 of the first row whose column 0 equals albumID. With no
        ' match nothing is selected, and any error is ignored, so a load never fails at this step.
        Try
            qCatsDataGridView.ClearSelection()
            Dim i As Integer
            Dim val As Object
            val = 0

            For i = 0 To qCatsDataGridView.RowCount - 1
                val = qCatsDataGridView.Item(0, i).Value
                If val = (albumID.ToString) Then
                    qCatsDataGridView.Item(1, i).Selected = True
                    Exit For
                End If
            Next
        Catch myException As System.Exception
        End Try

        If freeEvvofen Then
            If trialTime > 0 Then
                Dim myTrialDays As Integer
                myTrialDays = 0
                ' trialTime is divided by the number of seconds in a day, and assigning the result
                ' to an Integer rounds to the nearest value. For example, 172800 gives 2 days, and
                ' 129600 (1.5) also gives 2.
                myTrialDays = trialTime / (24 * 60 * 60)
                Me.Text = Me.Text + " - Premium Plus Trial Version: " & myTrialDays & " days left."
            Else
                Me.Text = Me.Text + " - Free version."
            End If
        Else
            ' EvvofenState 2 marks the storage edition; any other paid state shows as Premium.
            If EvvofenState = 2 Then
                Me.Text = Me.Text & " - Premium Plus version with Evvofen Storage."
            Else
                Me.Text = Me.Text + " - Premium version."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps each type_id to its type_text in typeFolder. Each type_id must be a valid index into
    ''' typeFolder, because an index error here is not caught.
    ''' </summary>
    Private Sub initializeTypes()
        Conn.Open()
        Sql = "SELECT type_id, type_text FROM qTypes;"
        Cmd = New OleDb.OleDbCommand(Sql, Conn)
        Dim dr As OleDbDataReader = Cmd.ExecuteReader()
        While dr.Read()
            typeFolder(CInt(dr.GetValue(0))) = (dr.GetValue(1))
        End While
        dr.Close() : dr = Nothing
        Conn.Close()
    End Sub
#End Region

#Region "CAM CAPTURE"

    ''' <summary>
    ''' Builds a capture object from the current combo selections and starts its preview.
    ''' Buttonstart.Enabled ends as True only if every step succeeds, and any exception leaves it
    ''' False.
    ''' </summary>
    Private Sub Valider()
        Try

            Buttonstart.Enabled = False
            CaptureInformation.Camera = Dispositivos.VideoInputDevices(ComboVideo.SelectedIndex)
            CaptureInformation.CaptureInfo = New DirectX.Capture.Capture(CaptureInformation.Camera, Dispositivos.AudioInputDevices(ComboAudio.SelectedIndex))
            CaptureInformation.CaptureInfo.PreviewWindow = Panel1
            CaptureInformation.Counter = 1
            CaptureInformation.CounterFrames = 1

            ' Codec index 0 is "none", so later items are shifted down by one. For example,
            ' ComboVideoCodecs index 3 uses VideoCompressors(2).
            If ComboVideoCodecs.SelectedIndex = 0 Then
                CaptureInformation.CaptureInfo.VideoCompressor = Nothing
            Else
                CaptureInformation.VideoCompressIndex = ComboVideoCodecs.SelectedIndex - 1
                CaptureInformation.CaptureInfo.VideoCompressor = Dispositivos.VideoCompressors(CaptureInformation.VideoCompressIndex)
            End If

            If ComboAudioCodecs.SelectedIndex = 0 Then
                CaptureInformation.CaptureInfo.AudioCompressor = Nothing
            Else
                CaptureInformation.AudioCompressIndex = ComboAudioCodecs.SelectedIndex - 1
                CaptureInformation.CaptureInfo.AudioCompressor = Dispositivos.AudioCompressors(CaptureInformation.AudioCompressIndex)
            End If

            CaptureInformation.CaptureInfo.FrameSize = New Size(320, 240)
            CaptureInformation.CaptureInfo.FrameRate = 30

            ' The capture file name is built from the current date and time passed through
            ' titleFormat, and the file is placed under /Evvofen/tmp/.
            myMovieName = titleFormat("myCapture" & Now & ".avi")
            myMoviePath = "/Evvofen/tmp/" & myMovieName
            CaptureInformation.CaptureInfo.Filename = myMoviePath

            ' This replaces the Panel1 preview set earlier, so the preview is shown in PanelCam.
            CaptureInformation.CaptureInfo.PreviewWindow = PanelCam

            PanelCam.Visible = True
            CaptureInformation.CaptureInfo.RenderPreview()

            Buttonstart.Enabled = True
        Catch myException As System.Exception
            Buttonstart.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' While no clip is playing, CapState 0 means that no capture exists yet. The timer stops and
    ''' Valider builds one. If that fails, the timer stays off until something enables it again. In
    ''' CapState 1, each tick adds one to RecCounter.
    ''' </summary>
    Private Sub TimerCap_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCap.Tick
        If Not playerPlaying Then ' no reproduciendo
            If CaptureInformation.CapState = 0 Then
                TimerCap.Enabled = False


                CaptureInformation.CapState = 1
                Valider()
                If Not Buttonstart.Enabled Then
                    MsgBox("The selected option is not available ! Select an other one and try again !")
                    applySettings.Enabled = True
                    Exit Sub
                End If
            End If
            If CaptureInformation.CapState = 1 Then
                CaptureInformation.RecCounter += 1
                Dim Strtmp As String = CStr(CaptureInformation.RecCounter)
            End If
        Else
            ' During playback, a player that has stopped is started and paused at once, so it is
            ' left paused.
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                AxWindowsMediaPlayer1.Ctlcontrols.pause()

            End If
        End If
    End Sub


#End Region

#Region "BUTTONS CAPTURE"
    Private Sub capBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capBtn.Click
        setCam()
        initializeCam()
    End Sub
    ''' <summary>
    ''' Resets the controls to camera mode, with every recording and playback button off until a
    ''' capture exists.
    ''' </summary>
    Private Sub setCam()
        capBtn.Enabled = False
        onlyAudio = False
        filesPreview("", "", "", "", True)
        playerPlaying = False
        ButtonPlay.Enabled = False
        buttonPause.Enabled = False
        buttonStop.Enabled = False
        Buttonstart.Enabled = False
        saveCapBtn.Enabled = False
        PanelCapture.Visible = True
        ctrlCamPanel.Visible = True
        AxWindowsMediaPlayer1.SendToBack()
        ctrlCamPanel.BringToFront()
        panelDevices.Visible = True
        panelDevices.BringToFront()
        PanelCapture.Visible = True
    End Sub
    ''' <summary>
    ''' Fills the device lists and the codec lists (index 0 is no compression, as Valider expects)
    ''' and selects the saved choices. The indices are stored before SelectedIndex is set, so the
    ''' SelectedIndexChanged handlers see no change. A first set-up lets the next TimerCap tick
    ''' build the capture; a retry (camera already initialised) leaves that to its caller.
    ''' </summary>
    Private Sub initializeCam()
        Dim i As Integer
        Dim videoIndex As Integer = 0
        Dim audioIndex As Integer = 0
        Dim theConnection As New OleDbConnection
        Dim myReader As OleDbDataReader

        ComboVideo.Items.Clear()
        ComboAudio.Items.Clear()
        ComboVideoCodecs.Items.Clear()
        ComboAudioCodecs.Items.Clear()
        For i = 0 To Dispositivos.VideoInputDevices.Count - 1
            ComboVideo.Items.Add(Dispositivos.VideoInputDevices(i).Name)
        Next
        For i = 0 To Dispositivos.AudioInputDevices.Count - 1
            ComboAudio.Items.Add(Dispositivos.AudioInputDevices(i).Name)
        Next
        ComboVideoCodecs.Items.Add("none")
        For i = 0 To Dispositivos.VideoCompressors.Count - 1
            ComboVideoCodecs.Items.Add(Dispositivos.VideoCompressors(i).Name)
        Next
        ComboAudioCodecs.Items.Add("none")
        For i = 0 To Dispositivos.AudioCompressors.Count - 1
            ComboAudioCodecs.Items.Add(Dispositivos.AudioCompressors(i).Name)
        Next
        ' Both tests always run, so a missing video device or a missing audio device aborts and
        ' re-enables capBtn.
        If ComboVideo.Items.Count = 0 Or ComboAudio.Items.Count = 0 Then
            MsgBox("No capture device found !")
            capBtn.Enabled = True
            Exit Sub
        End If

        Try
            theConnection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
            theConnection.Open()
            ' The saved device indices come from the qAdmin row with admin_id 0. If there is no
            ' row or the read fails, both indices stay at 0.
            myReader = New OleDbCommand("SELECT admin_captureVideoIndex, admin_captureAudioIndex FROM qAdmin WHERE admin_id=0;", theConnection).ExecuteReader()
            If myReader.Read() Then
                videoIndex = myReader.GetValue(0)
                audioIndex = myReader.GetValue(1)
            End If
            myReader.Close()
        Catch ex As Exception
        End Try
        theConnection.Close()
        ' Saved indices outside the current lists fall back to the first device. For example, a
        ' saved 4 with two devices becomes 0.
        If videoIndex < 0 Or videoIndex >= ComboVideo.Items.Count Then videoIndex = 0
        If audioIndex < 0 Or audioIndex >= ComboAudio.Items.Count Then audioIndex = 0
        CaptureInformation.InputVideoIndex = videoIndex
        CaptureInformation.InputAudioIndex = audioIndex
        ' The codec counts include the "none" item. With three items, a saved vCodec of 5 becomes
        ' 0, which means no compression.
        CaptureInformation.VideoCompressIndex = If(mySettings.vCodec < ComboVideoCodecs.Items.Count, mySettings.vCodec, 0)
        CaptureInformation.AudioCompressIndex = If(mySettings.aCodec < ComboAudioCodecs.Items.Count, mySettings.aCodec, 0)
        ComboVideo.SelectedIndex = videoIndex
        ComboAudio.SelectedIndex = audioIndex
        ComboVideoCodecs.SelectedIndex = CaptureInformation.VideoCompressIndex
        ComboAudioCodecs.SelectedIndex = CaptureInformation.AudioCompressIndex

        If Not camInitialized Then
            CaptureInformation.CapState = 0
            TimerCap.Enabled = True
        End If
        ' Stays True until captureCancelled clears it. After that, the next set-up starts the
        ' timer again.
        camInitialized = True
    End Sub

    ''' <summary>
    ''' The microphone uses the same device lists; microBtn has set onlyAudio.
    ''' </summary>
    Private Sub initializeMicro()
        initializeCam()
    End Sub

    ''' <summary>
    ''' BackgroundImageLayout serves as the recording flag: Tile means idle and Center means
    ''' recording.
    ''' </summary>
    Private Sub Buttonstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonstart.Click
        If Buttonstart.BackgroundImageLayout = ImageLayout.Tile Then
            ' Any earlier clip at myMoviePath is deleted before a new recording starts.
            If File.Exists(myMoviePath) Then
                File.Delete(myMoviePath)
            End If
            playerPlaying = False
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
            AxWindowsMediaPlayer1.Visible = False
            AxWindowsMediaPlayer1.settings.autoStart = False
            AxWindowsMediaPlayer1.close()

            ' If Start fails, the capture is torn down and rebuilt with initializeCam and Valider.
            ' Start is then retried once. A failed rebuild or a second failed Start cancels the
            ' capture.
            Try
                CaptureInformation.CaptureInfo.Start()
            Catch myException As System.Exception
                CaptureInformation.CaptureInfo.Close()
                CaptureInformation.CaptureInfo.DisposeCapture()
                CaptureInformation.CaptureInfo.Dispose()
                initializeCam()
                Valider()
                If Not Buttonstart.Enabled Then
                    MsgBox("The selected device is not available ! Select an other one and try again !")
                    CaptureInformation.CaptureInfo.DisposeCapture()
                    applySettings.Enabled = True
                    captureCancelled()
                    Exit Sub
                Else
                    ' Check AGAIN camera is not handling by an other Program ! Camerapreview works properly ! btn star doesn't work !
                    Try
                        CaptureInformation.CaptureInfo.Start()
                    Catch myException2 As System.Exception
                        MsgBox("Your camera is already used by another application !")
                        captureCancelled()
                        Exit Sub
                    End Try
                End If
            End Try
            ' The timer runs again while recording, so RecCounter counts ticks, because CapState
            ' is already 1.
            Buttonstart.BackgroundImageLayout = ImageLayout.Center
            TimerCap.Enabled = True
            buttonStop.Enabled = True
            ButtonPlay.Enabled = False
            buttonPause.Enabled = False
            saveCapBtn.Enabled = False
            Buttonstart.SendToBack()
            ButtonRecording.BringToFront()
        Else
        End If
    End Sub

    Private Sub ButtonRecording_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecording.Click
        stopCapture()
        Buttonstart.BringToFront()
        ButtonRecording.SendToBack()
    End Sub
    ''' <summary>
    ''' Stops recording, loads the new file into the player and plays it. Setting playerPlaying
    ''' makes TimerCap take its playback branch.
    ''' </summary>
    Private Sub stopCapture()
        Buttonstart.BackgroundImageLayout = ImageLayout.Tile
        CaptureInformation.CaptureInfo.Stop()
        captureStop()
        AxWindowsMediaPlayer1.uiMode = "none"
        AxWindowsMediaPlayer1.URL = CaptureInformation.CaptureInfo.Filename
        AxWindowsMediaPlayer1.Height = 222
        AxWindowsMediaPlayer1.Visible = True
        ctrlCamPanel.BringToFront()
        AxWindowsMediaPlayer1.BringToFront()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        playerPlaying = True
        ButtonPlay.Enabled = True
        buttonPause.Enabled = True
        buttonStop.Enabled = True
        saveCapBtn.Enabled = True
    End Sub

    Private Sub ButtonPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        TimerCap.Enabled = True
    End Sub

    Private Sub buttonPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonPause.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
    End Sub

    ''' <summary>
    ''' While recording, Stop ends the capture in the same way as ButtonRecording. Otherwise it
    ''' stops playback and the timer.
    ''' </summary>
    Private Sub buttonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonStop.Click
        If Buttonstart.BackgroundImageLayout = ImageLayout.Center Then
            stopCapture()
            Buttonstart.BringToFront()
            ButtonRecording.SendToBack()
        Else
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
            TimerCap.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The capture is torn down only if it was initialised and exists. Errors during teardown are
    ''' ignored, and capBtn is always re-enabled.
    ''' </summary>
    Private Sub captureCancelled()
        If camInitialized And Not CaptureInformation.CaptureInfo Is Nothing Then
            Try
                CaptureInformation.CaptureInfo.Close()
                CaptureInformation.CaptureInfo.DisposeCapture()
                CaptureInformation.CaptureInfo.Dispose()
                captureStop()
                AxWindowsMediaPlayer1.close()
                AxWindowsMediaPlayer1.Height = 260
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.BringToFront()
                PanelCapture.Visible = False
                saveCapBtn.Enabled = False
                panelDevices.Visible = False
                Panel1.Height = 602
                ' Clearing this flag lets the next initializeCam reset CapState and start the
                ' timer.
                camInitialized = False
            Catch e As Exception
            End Try

        End If
        capBtn.Enabled = True
    End Sub
    ''' <summary>
    ''' Restores the full player controls that stopCapture hid.
    ''' </summary>
    Private Sub captureStop()
        AxWindowsMediaPlayer1.uiMode = "Full"
    End Sub
    Private Sub ComboAudio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboAudio.SelectedIndexChanged
        ' The stored index is compared first, so the equal value set during initializeCam does
        ' nothing. A real change disposes the capture and rebuilds it. If the rebuild fails, a
        ' message is shown and one more rebuild is tried.
        If CaptureInformation.InputAudioIndex <> ComboAudio.SelectedIndex Then
            CaptureInformation.InputAudioIndex = ComboAudio.SelectedIndex

            CaptureInformation.CaptureInfo.DisposeCapture()
            applySettings.Enabled = True
            Valider()

            If Not Buttonstart.Enabled Then
                MsgBox("This audio device is not available !")
                CaptureInformation.CaptureInfo.DisposeCapture()
                applySettings.Enabled = True
                Valider()
            End If
        End If
    End Sub
    Private Sub ComboVideo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboVideo.SelectedIndexChanged
        ' Works in the same way as the audio handler: a real change rebuilds the capture, and a
        ' failure shows a message and tries one more rebuild.
        If CaptureInformation.InputVideoIndex <> ComboVideo.SelectedIndex Then
            CaptureInformation.InputVideoIndex = ComboVideo.SelectedIndex

            CaptureInformation.CaptureInfo.DisposeCapture()
            applySettings.Enabled = True
            Valider()

            If Not Buttonstart.Enabled Then
                MsgBox("This video device is not available !")
                CaptureInformation.CaptureInfo.DisposeCapture()
                applySettings.Enabled = True
                Valider()
            End If
        End If
    End Sub
#End Region

End Class
