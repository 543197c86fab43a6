Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Data.OleDb

Public Class SignIn


    ''' <summary>
    ''' Signs in through three HTTP GETs in a fixed order: the first returns an address, the second
    ''' checks the email and key and returns either a status code or the client key, and the third
    ''' uses that key to fetch client details. Only the success path writes the local database and
    ''' config file, sets the shared key and flags, and closes the form without setting quitEvvofen.
    ''' </summary>
    Private Sub signInBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles signInBtn.Click

        Dim request As HttpWebRequest
        Dim response As HttpWebResponse
        Dim reader As StreamReader
        Dim responseStream As Stream

        Dim request2 As HttpWebRequest
        Dim response2 As HttpWebResponse
        Dim reader2 As StreamReader
        Dim address2 As String
        Dim responseStream2 As Stream

        Dim request3 As HttpWebRequest
        Dim response3 As HttpWebResponse
        Dim reader3 As StreamReader
        Dim address3 As String
        Dim responseStream3 As Stream

        Dim httpResult As String
        Dim httpResult2 As String
        Dim httpResult3 As String

        ' Every exit path below resets the cursor to Default before returning or closing, so the
        ' wait cursor never outlives this handler.
        Cursor = Cursors.WaitCursor
        
        Try
            ' The whole response body, read as ASCII, becomes the ip value of the next request
            ' unchanged.
            request = WebRequest.Create("http://www.signin-service.example/quick_admin/getip.php")
            response = request.GetResponse
            responseStream = response.GetResponseStream

            reader = New StreamReader(responseStream, Encoding.ASCII)

            httpResult = reader.ReadToEnd()

            reader.Close()
            responseStream.Close()
            responseStream.Dispose()
            reader.Dispose()

        Catch ex As Exception
            ' A failure at this first step ends the application through CloseEvvofen, whereas a
            ' failure at S02 or S03 only returns and leaves the form open for another try.
            MsgBox("Evvofen is not able to sign in (Error code S01 - GetIp: No Internet connection). Check your Internet connexion and try again.")
            Cursor = Cursors.Default
            CloseEvvofen()
            Exit Sub
        End Try

        Try
            ' Each value is escaped with Uri.EscapeDataString, so an & or = typed in the email or
            ' key stays inside its own parameter instead of starting a new one; the port sent is
            ' always 81.
            address2 = "http://www.signin-service.example/quick_admin/firstUse.php?ip=" & Uri.EscapeDataString(httpResult) & "&login=" & Uri.EscapeDataString(qEmail.Text) & "&passwd=" & Uri.EscapeDataString(qPw.Text) & "&port=81"

            request2 = WebRequest.Create(address2)
            response2 = request2.GetResponse
            responseStream2 = response2.GetResponseStream

            reader2 = New StreamReader(responseStream2, Encoding.ASCII)

            httpResult2 = reader2.ReadToEnd()

            reader2.Close()
            responseStream2.Close()
            responseStream2.Dispose()
            reader2.Dispose()

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox("Evvofen is not able to sign in (Error code S02 - FirstUse: No Internet connection). Check your Internet connexion and try again.")
            Exit Sub
        End Try

        Cursor = Cursors.Default

        ' The body is compared as exact text: "-2" and "-3" offer a renewal page and then quit,
        ' "4" keeps the form open and focuses the email, "5" clears the key field, and any other
        ' text, including an empty body, is treated as the client key.
        If httpResult2 = "-2" Then
            If (MsgBox("The term of your PREMIUM annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                System.Diagnostics.Process.Start("xdg-open", "http://www.product-site.example")
            End If
            Cursor = Cursors.Default
            CloseEvvofen()
        ElseIf httpResult2 = "-3" Then
            If (MsgBox("The term of your PREMIUM PLUS annual subscription is over ! Do you want to renew it now ?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                System.Diagnostics.Process.Start("xdg-open", "http://www.product-site.example")
            End If
            Cursor = Cursors.Default
            CloseEvvofen()
        ElseIf httpResult2 = "4" Then
            MsgBox("Unknown email address! Try again.")
            Cursor = Cursors.Default
            qEmail.Focus()
        ElseIf httpResult2 = "5" Then
            MsgBox("Invalid Key. Copy the key from the email confirmation you received and paste it !")
            Cursor = Cursors.Default
            qPw.Text = ""
            qPw.Focus()
        Else

            Cursor = Cursors.WaitCursor

            Try
                address3 = "http://www.signin-service.example/quick_admin/getclientinfo.php?id=" & Uri.EscapeDataString(httpResult2)

                request3 = WebRequest.Create(address3)
                response3 = request3.GetResponse
                responseStream3 = response3.GetResponseStream

                ' Unlike the two earlier reads, this one decodes with the system default encoding
                ' instead of ASCII.
                reader3 = New StreamReader(responseStream3, Encoding.Default)

                httpResult3 = reader3.ReadToEnd()

                reader3.Close()
                responseStream3.Close()
                responseStream3.Dispose()
                reader3.Dispose()

            Catch ex As Exception
                Cursor = Cursors.Default
                MsgBox("Evvofen is not able to sign in (Error code S03 - GetClientInfo: No internet connection). Check your Internet connexion and try again.")
                Exit Sub
            End Try

            Dim tmpsurname As Object = ""
            Dim tmpname As Object = ""
            Dim tmpcompany As Object = ""

            Dim tmpi As Object

            Try

                ' Expects "name,surname,company" plus one trailing character. For "Ann,Lee,Acme"
                ' plus a newline, the trim gives "Ann,Lee,Acme", IndexOf returns 3, and Mid takes
                ' "Ann". Removing "Ann," leaves "Lee,Acme", giving "Lee", and the rest, "Acme", is
                ' the company.
                httpResult3 = Mid(httpResult3, 1, httpResult3.Length - 1)

                tmpi = httpResult3.IndexOf(",")

                tmpname = Mid(httpResult3, 1, tmpi)

                httpResult3 = Replace(httpResult3, tmpname & ",", "")

                tmpi = httpResult3.IndexOf(",")

                tmpsurname = Mid(httpResult3, 1, tmpi)

                httpResult3 = Replace(httpResult3, tmpsurname & ",", "")

                tmpcompany = httpResult3

            Catch ex As Exception
            End Try

            ' An empty body or a body with no comma makes Mid throw on a negative length. The
            ' empty Catch then leaves the unset fields as "", and here the names become
            ' "<unknown>"; the company keeps its value, which may be empty.
            If tmpsurname = "" Then tmpsurname = "<unknown>"
            If tmpname = "" Then tmpname = "<unknown>"

            Dim myUpdate As OleDbCommand

            Dim sqlUpdate As String
            Dim sqlImport As Object = ""

            Try
                Dim myConnection As New OleDbConnection
                myConnection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"
                myConnection.Open()

                Randomize()

                Dim myNewPort As Object

                ' Rnd returns a value in [0,1), so Int(16023 * Rnd() + 1) ranges from 1 to 16023
                ' and the port falls between 49153 and 65175. Randomize seeds the generator from
                ' the system timer first.
                myNewPort = 49152 + CInt(Int(16023 * Rnd() + 1))

                ' myPort holds the new port for the config rewrite below.
                myPort = myNewPort

                ' OleDb binds "?" placeholders by position, so the AddWithValue calls must stay in
                ' column order; the "?" names are ignored. Only the row with admin_id 0 changes,
                ' and both email columns get the same text.
                sqlUpdate = "UPDATE qAdmin SET admin_key=?, admin_name=?, admin_firstname=?, admin_company=?, admin_email=?, admin_userEmail=?, admin_port=? WHERE admin_id=0;"
                sqlImport = sqlUpdate
                myUpdate = New OleDbCommand(sqlUpdate, myConnection)
                myUpdate.Parameters.AddWithValue("?", httpResult2)
                myUpdate.Parameters.AddWithValue("?", tmpsurname)
                myUpdate.Parameters.AddWithValue("?", tmpname)
                myUpdate.Parameters.AddWithValue("?", tmpcompany)
                myUpdate.Parameters.AddWithValue("?", qEmail.Text)
                myUpdate.Parameters.AddWithValue("?", qEmail.Text)
                myUpdate.Parameters.AddWithValue("?", myNewPort)
                myUpdate.ExecuteNonQuery()
                myConnection.Close()
                myConnection.Dispose()
                myUpdate.Dispose()

                Try
                    Dim myfilename2 As Object
                    Dim myFileContents2 As Object
                    Dim myNewFileContents2 As Object

                    myfilename2 = "/Evvofen/etc/evvofen.conf.txt"
                    ' Reads the template evvofen.conf.txt, appends the port after each
                    ' "server.port=" and overwrites evvofen.conf. Errors here are swallowed, so
                    ' only database failures reach S04.
                    myFileContents2 = My.Computer.FileSystem.ReadAllText("/Evvofen/etc/evvofen.conf.txt", System.Text.Encoding.ASCII)
                    myNewFileContents2 = Replace(myFileContents2, "server.port=", "server.port=" & myPort)
                    My.Computer.FileSystem.WriteAllText("/Evvofen/etc/evvofen.conf", myNewFileContents2, False, System.Text.Encoding.ASCII)
                    If myFileContents2 = myNewFileContents2 Then
                    Else

                    End If
                Catch ex As Exception

                End Try

            Catch ex As Exception
                MsgBox("Evvofen is not able to sign in (Error code S04 - Database is not ready). Re-install Evvofen and try again.")
                Cursor = Cursors.Default                
                CloseEvvofen()
                Exit Sub
            End Try

            ' These shared values are set only after the database update has succeeded, before
            ' GETiP is called.
            myKey = httpResult2

            firstUse = True

            GETiP(1, False)

            QuickMailS2.Enabled = True
            QuickMailS2.Timer1.Enabled = True

            Cursor = Cursors.Default

            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Sets the shared quitEvvofen flag before closing, which marks this close as an abort. The
    ''' successful sign-in path closes the form without setting it.
    ''' </summary>
    Private Sub CloseEvvofen()
        quitEvvofen = True
        Me.Close()
    End Sub

    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
        CloseEvvofen()
    End Sub

    Private Sub registerBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles registerBtn.Click
        Dim p As Process
        p = New Process
        ' Opens the registration page through xdg-open. The handler does not wait for the browser
        ' and disposes the Process object straight after Start.
        p.StartInfo = New ProcessStartInfo("xdg-open", "http://www.product-site.example/component/option,com_facileforms/Itemid,42/")
        p.Start()
        p.Dispose()
    End Sub

    ''' <summary>
    ''' Brings the form to the front on load and puts the cursor in the email field.
    ''' </summary>
    Private Sub SignIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BringToFront()
        qEmail.Focus()
    End Sub

End Class
