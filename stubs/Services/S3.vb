' Stand-in for Amazon S3 (http://s3.amazonaws.com, path style, signature version 2) as
' S3Controller.vb uses it: bucket qdrive; PUT (Content-MD5 checked when given), GET, HEAD,
' DELETE and the bucket listing (prefix). Objects are kept in <state>/s3/qdrive/<key>, their
' Content-Type and x-amz-acl in <state>/s3meta/qdrive/<key>. A signed request must carry
' "AWS YOUR_ACCESS_KEY_ID:<signature>" made with the secret in Services.vb (403 otherwise);
' without Authorization only GET/HEAD of a public-read object are allowed.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web
Imports <xmlns="http://s3.amazonaws.com/doc/2006-03-01/">

Module S3
    Function Handle(rq As Request) As Response
        Dim resource = Uri.UnescapeDataString(rq.UrlPath)
        Dim rest = resource.Substring(1)
        Dim slash = rest.IndexOf("/"c)
        Dim bucket = If(slash < 0, rest, rest.Substring(0, slash))
        Dim key = If(slash < 0, "", rest.Substring(slash + 1))
        If bucket <> "qdrive" Then Return S3Error(404, "NoSuchBucket", "The specified bucket does not exist")
        Dim objFile = Path.Combine(StateDir, "s3", bucket, key)
        Dim metaFile = Path.Combine(StateDir, "s3meta", bucket, key)

        If rq.Headers.ContainsKey("Authorization") Then
            Dim sts = StringToSign(rq, resource)
            ' Any mismatch, including an unknown access key id, gives SignatureDoesNotMatch, and
            ' Date is never compared with the clock, whereas real S3 answers InvalidAccessKeyId
            ' for an unknown key and RequestTimeTooSkewed for a stale date.
            If rq.Headers("Authorization") <> "AWS " & AccessKeyId & ":" & Sign(sts) Then
                Return S3Error(403, "SignatureDoesNotMatch", "The request signature we calculated does not match the signature you provided.", "<StringToSign>" & System.Security.SecurityElement.Escape(sts) & "</StringToSign>")
            End If
        ElseIf Not ((rq.Method = "GET" OrElse rq.Method = "HEAD") AndAlso key <> "" AndAlso File.Exists(metaFile) AndAlso Meta(metaFile, "x-amz-acl").StartsWith("public-read")) Then
            Return S3Error(403, "AccessDenied", "Access Denied")
        End If

        If key = "" Then
            If rq.Method <> "GET" Then Return S3Error(405, "MethodNotAllowed", "The specified method is not allowed against this resource.")
            Return List(bucket, If(HttpUtility.ParseQueryString(rq.Query)("prefix"), ""))
        End If

        Dim rs As New Response
        Select Case rq.Method
            Case "PUT"
                Dim digest = Convert.ToBase64String(MD5.Create().ComputeHash(rq.Body))
                If rq.Headers.ContainsKey("Content-MD5") AndAlso rq.Headers("Content-MD5") <> digest Then
                    Return S3Error(400, "BadDigest", "The Content-MD5 you specified did not match what was received.")
                End If
                Directory.CreateDirectory(Path.GetDirectoryName(objFile))
                File.WriteAllBytes(objFile, rq.Body)
                Directory.CreateDirectory(Path.GetDirectoryName(metaFile))
                File.WriteAllLines(metaFile, {"Content-Type: " & If(rq.Headers.ContainsKey("Content-Type"), rq.Headers("Content-Type"), "binary/octet-stream"),
                                              "x-amz-acl: " & If(rq.Headers.ContainsKey("x-amz-acl"), rq.Headers("x-amz-acl"), "private")})
                rs.ContentType = ""
                rs.Headers.Add("ETag: " & ETag(objFile))
            Case "GET", "HEAD"
                If Not File.Exists(objFile) Then Return S3Error(404, "NoSuchKey", "The specified key does not exist.")
                rs.Body = File.ReadAllBytes(objFile)
                rs.ContentType = Meta(metaFile, "Content-Type")
                rs.Headers.Add("ETag: " & ETag(objFile))
                rs.Headers.Add("Last-Modified: " & File.GetLastWriteTimeUtc(objFile).ToString("r"))
            Case "DELETE"
                If File.Exists(objFile) Then File.Delete(objFile)
                If File.Exists(metaFile) Then File.Delete(metaFile)
                rs.Status = 204
                rs.Reason = "No Content"
            Case Else
                Return S3Error(405, "MethodNotAllowed", "The specified method is not allowed against this resource.")
        End Select
        Return rs
    End Function

    ' Signature version 2: VERB, Content-MD5, Content-Type, Date (empty when x-amz-date is sent),
    ' the x-amz-* headers sorted by name as "name:value" lines, then the resource /bucket/key
    ' (without the query), as S3Controller.vb builds it.
    Function StringToSign(rq As Request, resource As String) As String
        Dim h = Function(n As String) If(rq.Headers.ContainsKey(n), rq.Headers(n), "")
        Dim amz = rq.Headers.Keys.Where(Function(k) k.ToLowerInvariant().StartsWith("x-amz-")) _
            .OrderBy(Function(k) k.ToLowerInvariant(), StringComparer.Ordinal) _
            .Select(Function(k) k.ToLowerInvariant() & ":" & rq.Headers(k) & vbLf)
        Return rq.Method & vbLf & h("Content-MD5") & vbLf & h("Content-Type") & vbLf &
            If(rq.Headers.ContainsKey("x-amz-date"), "", h("Date")) & vbLf & String.Concat(amz) & resource
    End Function

    Function List(bucket As String, prefix As String) As Response
        Dim root = Path.Combine(StateDir, "s3", bucket)
        Dim keys = Directory.GetFiles(root, "*", SearchOption.AllDirectories) _
            .Select(Function(f) f.Substring(root.Length + 1).Replace(Path.DirectorySeparatorChar, "/"c)) _
            .Where(Function(k) k.StartsWith(prefix, StringComparison.Ordinal)) _
            .OrderBy(Function(k) k, StringComparer.Ordinal)
        ' Every key under the prefix comes back in one reply with IsTruncated false, and marker,
        ' max-keys and delimiter are ignored, whereas real S3 pages at MaxKeys and honours those
        ' parameters.
        Dim doc = <?xml version="1.0" encoding="UTF-8"?>
                  <ListBucketResult>
                      <Name><%= bucket %></Name>
                      <Prefix><%= prefix %></Prefix>
                      <Marker></Marker>
                      <MaxKeys>1000</MaxKeys>
                      <IsTruncated>false</IsTruncated>
                      <%= From k In keys Let f = Path.Combine(root, k) Select
                          <Contents>
                              <Key><%= k %></Key>
                              <LastModified><%= File.GetLastWriteTimeUtc(f).ToString("yyyy-MM-dd'T'HH:mm:ss.fff'Z'") %></LastModified>
                              <ETag><%= ETag(f) %></ETag>
                              <Size><%= New FileInfo(f).Length %></Size>
                              <StorageClass>STANDARD</StorageClass>
                          </Contents> %>
                  </ListBucketResult>
        Return New Response With {.ContentType = "application/xml", .Body = Encoding.UTF8.GetBytes(doc.Declaration.ToString() & vbLf & doc.ToString())}
    End Function

    Function S3Error(status As Integer, code As String, message As String, Optional extra As String = "") As Response
        Dim reasons As New Dictionary(Of Integer, String) From {{400, "Bad Request"}, {403, "Forbidden"}, {404, "Not Found"}, {405, "Method Not Allowed"}}
        Dim xml = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbLf & "<Error><Code>" & code & "</Code><Message>" & message & "</Message>" & extra & "</Error>"
        Return New Response With {.Status = status, .Reason = reasons(status), .ContentType = "application/xml", .Body = Encoding.UTF8.GetBytes(xml)}
    End Function

    Function ETag(file As String) As String
        Return """" & BitConverter.ToString(MD5.Create().ComputeHash(IO.File.ReadAllBytes(file))).Replace("-", "").ToLowerInvariant() & """"
    End Function

    Function Meta(metaFile As String, name As String) As String
        If Not File.Exists(metaFile) Then Return ""
        Return If(File.ReadAllLines(metaFile).Where(Function(l) l.StartsWith(name & ": ")).Select(Function(l) l.Substring(name.Length + 2)).FirstOrDefault(), "")
    End Function
End Module
