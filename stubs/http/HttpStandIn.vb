' Stands in for the web servers the code calls: the update server (files under CMS/, HTTP Basic) and the message-board scripts cmsscripts/upload.php and updatedb.php.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

Module HttpStandIn
    Const User As String = "update_user"
    Const Password As String = "YOUR_PASSWORD"
    ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

    ' Arguments: served folder, uploads folder, optional listener prefix (default http://*:80/).
    Sub Main(args As String())
        Dim www = Path.GetFullPath(args(0)), uploads = Path.GetFullPath(args(1))
        Directory.CreateDirectory(uploads)
        Dim listener As New HttpListener
        listener.Prefixes.Add(If(args.Length > 2, args(2), "http://*:80/"))
        listener.Start()
        Do
            Dim ctx = listener.GetContext()
            Try
                Answer(ctx.Request, ctx.Response, www, uploads)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Sub Answer(req As HttpListenerRequest, res As HttpListenerResponse, www As String, uploads As String)
        Dim urlPath = Uri.UnescapeDataString(req.Url.AbsolutePath)
        Select Case urlPath.ToLowerInvariant()
            Case "/cmsscripts/upload.php"
                ' WebClient.UploadFile: a multipart/form-data POST holding one file.
                Dim body = Latin1.GetString(ReadAll(req.InputStream))
                Dim boundary = vbCrLf & "--" & req.ContentType.Substring(req.ContentType.IndexOf("boundary=") + 9).Trim(""""c)
                Dim headEnd = body.IndexOf(vbCrLf & vbCrLf)
                Dim name = Regex.Match(body.Substring(0, headEnd), "filename=""([^""]*)""").Groups(1).Value
                Dim start = headEnd + 4
                File.WriteAllBytes(Path.Combine(uploads, Path.GetFileName(Encoding.UTF8.GetString(Latin1.GetBytes(name)))),
                                   Latin1.GetBytes(body.Substring(start, body.IndexOf(boundary, start) - start)))
                Reply(res, 200, "OK")
            Case "/cmsscripts/updatedb.php"
                Dim posted = Encoding.UTF8.GetString(ReadAll(req.InputStream))
                File.AppendAllText(Path.Combine(uploads, "updatedb.log"),
                                   String.Format("{0:s} topicid={1} filename={2} body={3}{4}", Now, req.QueryString("topicid"), req.QueryString("filename"), posted, vbLf))
                Reply(res, 200, "OK")
            Case Else
                If Not Authorized(req.Headers("Authorization")) Then
                    res.AddHeader("WWW-Authenticate", "Basic realm=""updates""")
                    Reply(res, 401, "Unauthorized")
                    Return
                End If
                Dim f = Path.Combine(www, urlPath.TrimStart("/"c))
                If File.Exists(f) Then
                    Dim bytes = File.ReadAllBytes(f)
                    res.ContentType = "application/octet-stream"
                    res.ContentLength64 = bytes.Length
                    res.OutputStream.Write(bytes, 0, bytes.Length)
                Else
                    Reply(res, 404, "Not Found")
                End If
        End Select
    End Sub

    Function Authorized(header As String) As Boolean
        If header Is Nothing OrElse Not header.StartsWith("Basic ") Then Return False
        Try
            Return Encoding.UTF8.GetString(Convert.FromBase64String(header.Substring(6).Trim())) = User & ":" & Password
        Catch ex As FormatException
            Return False
        End Try
    End Function

    Function ReadAll(s As Stream) As Byte()
        Dim ms As New MemoryStream
        s.CopyTo(ms)
        Return ms.ToArray()
    End Function

    Sub Reply(res As HttpListenerResponse, code As Integer, text As String)
        Dim b = Encoding.UTF8.GetBytes(text)
        res.StatusCode = code
        res.ContentType = "text/plain"
        res.OutputStream.Write(b, 0, b.Length)
    End Sub
End Module
