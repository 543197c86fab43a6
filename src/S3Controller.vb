Imports System.Net
Imports System.Text
Imports System.Security.Cryptography
Imports System.Web
Public Class S3Controller
    ''' <summary>
    ''' Sends the string to sign as the URL-encoded "data" query parameter of a GET request and
    ''' returns the whole response body, read as ASCII, as the signature. Any exception, from a
    ''' network failure to an HTTP error status, yields an empty string. The callers pass that empty
    ''' string on to S3Action unchanged.
    ''' </summary>
    Public Shared Function GenerateSigniture(ByVal InBoundString As String) As String
        Try
            Dim URL As String = "http://www.videoservice.example/quick_admin/gskey.php?data=" & HttpUtility.UrlEncode(InBoundString)
            Dim req As HttpWebRequest = HttpWebRequest.Create(URL)
            Dim resp As HttpWebResponse = req.GetResponse

            Dim ResponseStream As System.IO.Stream = resp.GetResponseStream
            Dim ReceiveStreamReader As New System.IO.StreamReader(ResponseStream, Encoding.ASCII)
            Dim ResultString = ReceiveStreamReader.ReadToEnd

            ReceiveStreamReader.Close()
            ResponseStream.Close()
            ResponseStream.Dispose()
            ReceiveStreamReader.Dispose()

            Return ResultString
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Returns the Base64 form of the 16-byte MD5 digest, which is the form the Content-Md5 header
    ''' takes. CreateS3Object uses the same value in both the header and the signed string.
    ''' </summary>
    Public Shared Function GenerateMd5(ByVal Input() As Byte) As String
        Dim md5Provider As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim results() As Byte = md5Provider.ComputeHash(Input)
        Return Convert.ToBase64String(results)
    End Function

    Public Shared Function StringToByteArray(ByVal str As String) As Byte()
        Dim enc As System.Text.UTF8Encoding = New System.Text.UTF8Encoding()
        Return enc.GetBytes(str)
    End Function

    ''' <summary>
    ''' Returns an empty string for a Nothing array, so a result whose ResponseStream was never
    ''' filled can still be passed here.
    ''' </summary>
    Public Shared Function ByteArrayToString(ByVal Bytes() As Byte) As String
        If Bytes Is Nothing Then Return ""
        Dim enc As System.Text.UTF8Encoding = New System.Text.UTF8Encoding()
        Return enc.GetString(Bytes)
    End Function

    ''' <summary>
    ''' Called once per request, so the same value is both signed and sent as x-amz-date. The local
    ''' clock is converted to UTC before formatting.
    ''' </summary>
    Public Shared Function GetTimeStamp() As String

        Dim ldtNow As DateTime = Now.ToUniversalTime

        Dim RFCTime As RSSDate = New RSSDate()
        Dim RFCDate As String = RFCTime.GetRFC822Date(ldtNow)
        Return RFCDate
    End Function


    ''' <summary>
    ''' ContentLength is only used when Content is Nothing, because a non-null body replaces it with
    ''' the body's length. Non-WebException errors are not caught and reach the caller.
    ''' </summary>
    Public Shared Function S3Action(ByVal VERB As String, ByVal Action As String, ByVal TimeStamp As String, ByVal ContentType As String, ByVal ContentMD5 As String, ByVal ContentLength As Integer, ByVal Signiture As String, ByVal Content() As Byte, Optional ByVal CannedAccessPolicy As String = "") As S3TransactionResult
        Dim URL As String = "http://s3.amazonaws.com" & Action
        Dim req As HttpWebRequest = HttpWebRequest.Create(URL)
        ' A Nothing string compares equal to "" in Visual Basic, so either empty form skips the
        ' header.
        If ContentMD5 = "" Or ContentMD5 Is Nothing Then
        Else
            req.Headers.Add("Content-Md5", ContentMD5)
        End If
        If ContentType = "" Or ContentType Is Nothing Then
        Else
            req.ContentType = ContentType
        End If
        If CannedAccessPolicy <> "" Then req.Headers.Add("x-amz-acl", CannedAccessPolicy)
        req.Headers.Add("Authorization", "AWS YOUR_ACCESS_KEY_ID:" & Signiture)
        req.Headers.Add("x-amz-date", TimeStamp)
        req.ContentLength = ContentLength
        req.Method = VERB
        req.KeepAlive = False
        ' This is a process-wide setting on ServicePointManager, so it affects every later
        ' HttpWebRequest in the application, not just this one.
        System.Net.ServicePointManager.Expect100Continue = False

        Try
            If Not Content Is Nothing Then
                req.ContentLength = Content.Length
                Dim st As System.IO.Stream = req.GetRequestStream
                st.Write(Content, 0, Content.Length)
                st.Close()
            End If

            Dim resp As HttpWebResponse = req.GetResponse
            Dim Result As S3TransactionResult

            Result.Headers = resp.Headers

            ' An XML body is read as text and re-encoded as UTF-8 bytes. Any other body is read
            ' raw, but only when the length is known and positive. A length of -1 (unknown) or 0
            ' leaves ResponseStream as Nothing.
            If resp.ContentType = "application/xml" Then
                Dim r As System.IO.StreamReader = New System.IO.StreamReader(resp.GetResponseStream)
                Dim input = r.ReadToEnd
                r.Close()
                Result.ResponseStream = StringToByteArray(input)
            Else
                Dim ContentLen As Integer = resp.ContentLength
                If ContentLen > 0 Then
                    Dim b As System.IO.BinaryReader = New System.IO.BinaryReader(resp.GetResponseStream)
                    Result.ResponseStream = b.ReadBytes(resp.ContentLength)
                End If
            End If

            resp.Close()

            Result.HTTPStatusCode = resp.StatusCode
            Result.Result = True
            Result.ErrorMessage = ""

            Return Result

        Catch ex As System.Net.WebException
            Dim Result As S3TransactionResult
            Dim errResp As HttpWebResponse = TryCast(ex.Response, HttpWebResponse)
            If errResp IsNot Nothing Then Result.HTTPStatusCode = errResp.StatusCode
            Result.Result = False
            Result.ErrorMessage = ex.Message
            If ex.Response Is Nothing Then Return Result
            Dim r1 As New System.IO.StreamReader(ex.Response.GetResponseStream, System.Text.Encoding.UTF8)
            Dim resText As String = r1.ReadToEnd()
            r1.Close()
            Result.ResponseStream = StringToByteArray(resText)
            Result.Headers = ex.Response.Headers
            Return Result
        End Try
    End Function
    ''' <summary>
    ''' The string to sign has the form VERB, MD5, type, empty date field, amz headers and resource,
    ''' joined by line feeds. The date field is empty because the time travels in x-amz-date, which
    ''' is signed among the amz header lines. The "x-amz-acl:public-read" line must match the
    ''' "public-read" passed to S3Action, or the signed string and the sent headers disagree.
    ''' </summary>
    Public Shared Function CreateS3Object(ByVal ObjectName As String, ByVal ObjectData As Byte(), ByVal ObjectDataType As String) As S3TransactionResult
        Dim VERB As String = "PUT"
        Dim ResouceName As String = ObjectName
        Dim s3md5 As String = GenerateMd5(ObjectData)
        Dim timestamp As String = GetTimeStamp()
        Dim ContentLength As Integer = ObjectData.Length
        Dim stringToSign As String = VERB & vbLf & s3md5 & vbLf & ObjectDataType & vbLf & vbLf & "x-amz-acl:public-read" & vbLf & "x-amz-date:" & timestamp & vbLf & ResouceName
        Dim Response As S3TransactionResult = S3Action(VERB, ResouceName, timestamp, ObjectDataType, s3md5, ContentLength, GenerateSigniture(stringToSign), ObjectData, "public-read")
        Return Response
    End Function

    ''' <summary>
    ''' ObjectDataType is both signed and sent as the Content-Type header, so the value the caller
    ''' gives must be the one used in both places.
    ''' </summary>
    Public Shared Function GetObject(ByVal ObjectName As String, ByVal ObjectDataType As String) As S3TransactionResult
        Dim VERB As String = "GET"
        Dim ResouceName As String = ObjectName
        Dim s3md5 As String = ""
        Dim timestamp As String = GetTimeStamp()
        Dim stringToSign As String = VERB & vbLf & s3md5 & vbLf & ObjectDataType & vbLf & vbLf & "x-amz-date:" & timestamp & vbLf & ResouceName
        Dim Response As S3TransactionResult = S3Action(VERB, ResouceName, timestamp, ObjectDataType, s3md5, 0, GenerateSigniture(stringToSign), Nothing)
        Return Response

    End Function

    Public Shared Function DeleteObject(ByVal ObjectName As String, ByVal ObjectDataType As String) As S3TransactionResult
        Dim VERB As String = "DELETE"
        Dim ResouceName As String = ObjectName
        Dim s3md5 As String = ""
        Dim timestamp As String = GetTimeStamp()
        Dim stringToSign As String = VERB & vbLf & s3md5 & vbLf & ObjectDataType & vbLf & vbLf & "x-amz-date:" & timestamp & vbLf & ResouceName
        Dim Response As S3TransactionResult = S3Action(VERB, ResouceName, timestamp, ObjectDataType, s3md5, 0, GenerateSigniture(stringToSign), Nothing)
        Return Response

    End Function

    ''' <summary>
    ''' Builds and sends its request exactly as GetObject does, with only the verb changed to HEAD.
    ''' </summary>
    Public Shared Function HeadObject(ByVal ObjectName As String, ByVal ObjectDataType As String) As S3TransactionResult
        Dim VERB As String = "HEAD"
        Dim ResouceName As String = ObjectName
        Dim s3md5 As String = ""
        Dim timestamp As String = GetTimeStamp()
        Dim stringToSign As String = VERB & vbLf & s3md5 & vbLf & ObjectDataType & vbLf & vbLf & "x-amz-date:" & timestamp & vbLf & ResouceName
        Dim Response As S3TransactionResult = S3Action(VERB, ResouceName, timestamp, ObjectDataType, s3md5, 0, GenerateSigniture(stringToSign), Nothing)
        Return Response

    End Function

    'HTML params
    ' prefix - optional - returned items must start with 'prefix'
    ' marker - optional - return items continuing from 'key'
    ' max-keys - optional - max number of items
    Public Shared Function GetBucket(ByVal BucketName As String, Optional ByVal prefix As String = "", Optional ByVal Marker As String = "", Optional ByVal NumKeys As Integer = 0) As S3TransactionResult
        Dim VERB As String = "GET"
        Dim ResouceName As String = BucketName
        Dim s3md5 As String = ""
        Dim timestamp As String = GetTimeStamp()
        Dim contentType As String = ""
        ' The string is signed over the bare bucket name before any query parameters are added, so
        ' prefix, marker and max-keys are not covered by the signature.
        Dim stringToSign As String = VERB & vbLf & s3md5 & vbLf & contentType & vbLf & vbLf & "x-amz-date:" & timestamp & vbLf & ResouceName
        ResouceName = ResouceName & "?"
        If prefix <> "" Then ResouceName = ResouceName & "&prefix=" & Uri.EscapeDataString(prefix)
        If Marker <> "" Then ResouceName = ResouceName & "&marker=" & Uri.EscapeDataString(Marker)
        ' Comparing an Integer with Nothing compares it with 0, so the default NumKeys of 0 leaves
        ' out max-keys.
        If NumKeys <> Nothing Then ResouceName = ResouceName & "&max-keys=" & NumKeys.ToString
        ' Example: for bucket "/b" and prefix "a b", the name becomes "/b?&prefix=a%20b" and then
        ' "/b?prefix=a%20b". With no parameters, "/b?" is cut back to "/b" by the next check.
        ResouceName = ResouceName.Replace("?&", "?")
        If ResouceName.LastIndexOf("?") = ResouceName.Length - 1 Then
            ResouceName = ResouceName.Substring(0, ResouceName.Length - 1)
        End If

        Dim Response As S3TransactionResult = S3Action(VERB, ResouceName, timestamp, contentType, s3md5, 0, GenerateSigniture(stringToSign), Nothing)
        Return Response
    End Function


    ''' <summary>
    ''' Result is True only when a response was received without an exception. ResponseStream holds
    ''' the body bytes, not a stream.
    ''' </summary>
    Public Structure S3TransactionResult
        Dim HTTPStatusCode As Integer
        Dim Result As Boolean
        Dim ErrorMessage As String
        Dim Headers As System.Net.WebHeaderCollection
        Dim ResponseStream() As Byte
    End Structure

End Class
