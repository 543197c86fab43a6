' Test form that binds the qFiles table for editing and saving, and tries out several unrelated
' features from buttons: adding and removing a UPnP port mapping on the router, closing top-level
' windows by title text, making thumbnails, and playing Flash content inside a panel. The Load
' handler sizes panel1 and adds it to the form, and loadAnim later places its Flash control inside
' that panel.
Partial Public Class test

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Validate commits the edit in the focused control, EndEdit moves the pending row into the
    ''' dataset, and Update then writes the changed rows to the database, in that order.
    ''' </summary>
    Private Sub QFilesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QFilesBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.QFilesBindingSource.EndEdit()
        Me.QFilesTableAdapter.Update(Me.EvvofenDbDataSet.qFiles)

    End Sub


    Private Sub test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.QFilesTableAdapter.Fill(Me.EvvofenDbDataSet.qFiles)
        Dim src As Object
        Try
            ' Any error from the refresh is swallowed so that loading continues.
            WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)
        Catch ex As Exception
            Exit Try
        End Try
        src = "http://127.0.0.1:82/qmPlayer.html"
        panel1.Width = 320
        panel1.Height = 261
        Me.Controls.Add(panel1)

    End Sub
    Dim panel1 As New Panel
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ports, p As Object

        ' The NAT object is late-bound through COM, and its mapping collection comes back Nothing
        ' when no UPnP router answers, hence the early exit.
        ports = CreateObject("HNetCfg.NATUPnP").StaticPortMappingCollection
        If ports Is Nothing Then Exit Sub

        ' The arguments are external port, protocol, internal port, internal host, enabled flag
        ' and description.
        ports.Add(1024, "TCP", 1024, "192.168.1.101", True, "IRC")

        For Each p In ports
            MsgBox(p.Description & " " & p.ExternalPort & " " & p.Protocol & " " & p.InternalPort)
        Next

        ports.Add(1024, "TCP", 1024, "192.168.1.101", True, "IRC")

        MsgBox("Total number of ports after add is " & ports.Count & _
         ". Hit OK when you're done transfering")

        ' A mapping is removed by its external port and protocol alone.
        ports.Remove(1024, "TCP")
        MsgBox("We're done and the total number of ports is " & ports.Count)

    End Sub
    Private AppCible As String
    Public Declare Function EnumWindows Lib "user32" _
    (ByVal wndenmprc As IntPtr, ByVal lParam As IntPtr) As Integer

    Public Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" _
            (ByVal hwnd As IntPtr, ByVal lpString As String, _
            ByVal cch As Integer) As Integer


    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" _
          (ByVal hwnd As IntPtr, _
           ByVal wMsg As Integer, _
           ByVal wParam As IntPtr, _
           ByVal lParam As IntPtr) As IntPtr


    Public Function EnumCallback(ByVal app_hWnd As IntPtr, ByVal param As IntPtr) As Integer
        Dim app_Title As String
        Dim StrLen As Long
        Dim AppWindow As String

        app_Title = Space(256)

        ' GetWindowText fills the 256-space buffer and returns the number of characters copied, so
        ' Mid keeps only the real title.
        StrLen = GetWindowText(app_hWnd, app_Title, Len(app_Title))

        AppWindow = Mid(app_Title, 1, StrLen)

        If InStr(AppWindow, AppCible) > 0 Then
            SendMessage(app_hWnd, WM_CLOSE, IntPtr.Zero, IntPtr.Zero)
        End If

        ' Returning nonzero tells EnumWindows to go on to the next window, so every top-level
        ' window whose title contains AppCible is sent WM_CLOSE.
        EnumCallback = 1
    End Function

    Public Sub KillApp(ByVal App_Cherchee As String)
        ' The callback takes no target argument, so the search text is passed to it through this
        ' field.
        AppCible = App_Cherchee
        Dim cb As New EnumCallbackProc(AddressOf EnumCallback)
        EnumWindows(System.Runtime.InteropServices.Marshal.GetFunctionPointerForDelegate(cb), New IntPtr(1))
        ' Native code holds only a function pointer, so the delegate must stay alive until
        ' EnumWindows returns.
        GC.KeepAlive(cb)
    End Sub
    Private Delegate Function EnumCallbackProc(ByVal app_hWnd As IntPtr, ByVal param As IntPtr) As Integer
    Public Const WM_CLOSE As Integer = 16

    Private Sub imgResize(ByVal imgFile, ByVal tnImgFile)
        Dim fullImg = System.Drawing.Image.FromFile(imgFile)
        Try
        Dim imgWidth = fullImg.Width
        Dim imgHeight = fullImg.Height
        ' The scale factor is the larger side divided by 120, and it applies only to images larger
        ' than 120 by 90. For example, 640x480 gives 5.33 and a 120x90 thumbnail, while 200 wide
        ' by 300 high gives 2.5 and an 80x120 thumbnail.
        If (imgHeight > 90 Or imgWidth > 120) Then
            Dim tnView
            If (imgHeight > imgWidth) Then
                tnView = imgHeight / 120
            Else
                tnView = imgWidth / 120
            End If
            imgWidth = Int(imgWidth / tnView)
            imgHeight = Int(imgHeight / tnView)
        End If
        Dim myImg As System.Drawing.Image = fullImg.GetThumbnailImage(imgWidth, imgHeight, Nothing, Nothing)
        ' Both Finally blocks release the image handles even when loading the thumbnail or saving
        ' it fails.
        Try
            myImg.Save(tnImgFile)
        Finally
            myImg.Dispose()
        End Try
        Finally
            fullImg.dispose()
        End Try
    End Sub
    Private Sub SNIPPETS()

    End Sub
    Dim fla As AxShockwaveFlashObjects.AxShockwaveFlash, fla1 As Object
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If fla IsNot Nothing Then
            fla.Dispose()
        End If
    End Sub

    Public Function loadAnim(ByVal file)
        ' Only one Flash control is kept at a time, so any earlier one is disposed before the new
        ' one is made.
        If fla IsNot Nothing Then
            fla.Dispose()
        End If
        fla = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.Controls.Add(fla)
        fla.Show()
        ' Port 63980 is used when myPort has not been set.
        If (myPort = 0) Then
            myPort = 63980
        End If
        fla.FlashVars = "file=http://127.0.0.1:" & myPort & "/Video/flv/mycapture23_01_2007_18-08-40.flv&width=320&height=261&displayheight=241&autostart=false&bufferlength=1&repeat=false&showdigits=true&showfsbutton=false&shuffle=false&enablejs=false"
        fla.LoadMovie(0, file)
        fla.Width = 320
        fla.Height = 261
        ' The control is added to the form first and then moved into panel1.
        fla.Parent = panel1
        fla.BringToFront()
        fla.Play()
        fla1 = fla
        loadAnim = True
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        loadAnim("/Evvofen/sbin/evvofenPlayer.swf")
    End Sub
End Class
