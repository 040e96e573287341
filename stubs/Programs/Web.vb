' Stand-in for every web site the tool names, as one HTTP server on 127.0.0.1 that the program
' reaches through http_proxy. Called as: web <port> <data folder>. From the data folder it answers:
'   api.twitter.com /1/statuses/user_timeline/<user>.xml   from tweets/<user>.txt, one tweet a line
'   <any host>/yourls-api.php?action=shorturl&url=..[&keyword=..]   shortens for real, kept in
'       short/<host>.txt; a GET of http://<host>/<code> then redirects to the long link
'   an upload (POST) to any host   stored as <host>/uploads/<file>, answered with its link
'   anything else   the static file <host>/<path> (index.html for a folder)
Module Web
    Private Data As String

    Function Run(ByVal Args As String()) As Integer
        Dim Port As Integer = CInt(Args(0))
        Data = Path.GetFullPath(Args(1))
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, Port)
        Listener.Start()
        Say("Listening on 127.0.0.1:" & Port)
        Do
            Dim Client As Net.Sockets.TcpClient = Listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(Client))
        Loop
    End Function

    Private Function ReadLine(ByVal Stream As Stream) As String
        Dim Bytes As New List(Of Byte)
        Do
            Dim b As Integer = Stream.ReadByte()
            If b < 0 OrElse b = 10 Then Exit Do
            If b <> 13 Then Bytes.Add(CByte(b))
        Loop
        Return Text.Encoding.UTF8.GetString(Bytes.ToArray())
    End Function

    Private Sub Serve(ByVal Client As Net.Sockets.TcpClient)
        Using Client
            Dim Stream As Net.Sockets.NetworkStream = Client.GetStream()
            Try
                Dim Request As String() = ReadLine(Stream).Split(" "c)
                Dim Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Do
                    Dim Header As String = ReadLine(Stream)
                    If Header = "" Then Exit Do
                    Dim At As Integer = Header.IndexOf(":"c)
                    If At > 0 Then Headers(Header.Substring(0, At).Trim()) = Header.Substring(At + 1).Trim()
                Loop
                Dim Body(If(Headers.ContainsKey("Content-Length"), CInt(Headers("Content-Length")), 0) - 1) As Byte
                Dim Got As Integer = 0
                While Got < Body.Length
                    Dim n As Integer = Stream.Read(Body, Got, Body.Length - Got)
                    If n <= 0 Then Exit While
                    Got += n
                End While
                Dim Target As New Uri(If(Request(1).StartsWith("/"), "http://" & Headers("Host") & Request(1), Request(1)))
                Answer(Stream, Request(0), Target, Headers, Body)
            Catch ex As Exception
                Reply(Stream, 500, "text/plain", Text.Encoding.UTF8.GetBytes(ex.Message))
            End Try
        End Using
    End Sub

    Private Sub Reply(ByVal Stream As Stream, ByVal Status As Integer, ByVal Type As String, ByVal Content As Byte(), Optional ByVal Location As String = Nothing)
        ' Statuses other than 200 and 301 all carry the reason phrase Error, and 301 carries
        ' Moved, instead of the standard phrases such as Not Found or Moved Permanently.
        Dim Head As String = "HTTP/1.1 " & Status & " " & If(Status = 200, "OK", If(Status = 301, "Moved", "Error")) & vbCrLf & "Content-Type: " & Type & vbCrLf & "Content-Length: " & Content.Length & vbCrLf & "Connection: close" & vbCrLf
        If Location IsNot Nothing Then Head &= "Location: " & Location & vbCrLf
        Dim HeadBytes As Byte() = Text.Encoding.UTF8.GetBytes(Head & vbCrLf)
        Stream.Write(HeadBytes, 0, HeadBytes.Length)
        Stream.Write(Content, 0, Content.Length)
    End Sub

    Private Sub ReplyText(ByVal Stream As Stream, ByVal Status As Integer, ByVal Content As String)
        Reply(Stream, Status, "text/plain", Text.Encoding.UTF8.GetBytes(Content))
    End Sub

    Private Function Query(ByVal Target As Uri) As Dictionary(Of String, String)
        Dim Values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each Pair As String In Target.Query.TrimStart("?"c).Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim Parts As String() = Pair.Split({"="c}, 2)
            Values(Uri.UnescapeDataString(Parts(0))) = If(Parts.Length > 1, Uri.UnescapeDataString(Parts(1).Replace("+", " ")), "")
        Next
        Return Values
    End Function

    Private Sub Answer(ByVal Stream As Stream, ByVal Method As String, ByVal Target As Uri, ByVal Headers As Dictionary(Of String, String), ByVal Body As Byte())
        Dim Host As String = Target.Host
        Dim LocalPath As String = Uri.UnescapeDataString(Target.AbsolutePath)
        Dim ShortFile As String = Path.Combine(Data, "short", Host & ".txt")
        If Host = "api.twitter.com" AndAlso LocalPath.StartsWith("/1/statuses/user_timeline/") Then
            Dim TweetFile As String = Path.Combine(Data, "tweets", Path.GetFileNameWithoutExtension(LocalPath) & ".txt")
            If Not File.Exists(TweetFile) Then
                ReplyText(Stream, 404, "Not found")
                Return
            End If
            Dim Xml As New Text.StringBuilder("<?xml version=""1.0"" encoding=""UTF-8""?>" & vbLf & "<statuses type=""array"">" & vbLf)
            For Each Line As String In File.ReadAllLines(TweetFile).Where(Function(l) l <> "")
                ' Each status holds only its text element, without the id, creation date or user
                ' fields that Twitter's XML timeline gave with every status.
                Xml.Append("<status>" & vbLf & "  <text>" & Net.WebUtility.HtmlEncode(Line).Replace("&#39;", "'") & "</text>" & vbLf & "</status>" & vbLf)
            Next
            Reply(Stream, 200, "text/xml", Text.Encoding.UTF8.GetBytes(Xml.Append("</statuses>" & vbLf).ToString()))
        ElseIf LocalPath = "/yourls-api.php" Then
            Dim Values As Dictionary(Of String, String) = Query(Target)
            If Not Values.ContainsKey("url") OrElse Values("url") = "" Then
                ReplyText(Stream, 400, "Error: missing url")
                Return
            End If
            SyncLock Data
                Directory.CreateDirectory(Path.GetDirectoryName(ShortFile))
                Dim Known As String() = If(File.Exists(ShortFile), File.ReadAllLines(ShortFile), New String() {})
                Dim Code As String = If(Values.ContainsKey("keyword"), Values("keyword"), "")
                If Code = "" Then Code = Convert.ToString(Known.Length + 1, 16) & "x"
                If Known.Any(Function(l) l.Split(vbTab(0))(0) = Code) Then
                    ReplyText(Stream, 400, "Error: short URL " & Code & " already exists")
                    Return
                End If
                File.AppendAllText(ShortFile, Code & vbTab & Values("url") & vbLf)
                ReplyText(Stream, 200, "http://" & Host & "/" & Code)
            End SyncLock
        ElseIf Method = "POST" OrElse Method = "PUT" Then
            Dim Name As String = "upload.bin"
            Dim Content As Byte() = Body
            Dim Raw As String = Text.Encoding.GetEncoding(28591).GetString(Body)
            Dim NameAt As Integer = Raw.IndexOf("filename=""")
            If NameAt >= 0 Then
                Name = Path.GetFileName(Raw.Substring(NameAt + 10, Raw.IndexOf(""""c, NameAt + 10) - NameAt - 10))
                Dim Start As Integer = Raw.IndexOf(vbCrLf & vbCrLf, NameAt) + 4
                Dim Boundary As String = Raw.Substring(0, Raw.IndexOf(vbCrLf))
                Dim Finish As Integer = Raw.IndexOf(vbCrLf & Boundary, Start)
                Content = Body.Skip(Start).Take(Finish - Start).ToArray()
            End If
            Directory.CreateDirectory(Path.Combine(Data, Host, "uploads"))
            File.WriteAllBytes(Path.Combine(Data, Host, "uploads", Name), Content)
            ReplyText(Stream, 200, "http://" & Host & "/uploads/" & Name)
        Else
            Dim Code As String = LocalPath.TrimStart("/"c)
            If File.Exists(ShortFile) Then
                For Each Line As String In File.ReadAllLines(ShortFile)
                    If Line.Split(vbTab(0))(0) = Code Then
                        Reply(Stream, 301, "text/plain", New Byte() {}, Line.Split(vbTab(0))(1))
                        Return
                    End If
                Next
            End If
            Dim Local As String = Path.Combine(Data, Host, Code)
            If Directory.Exists(Local) Then Local = Path.Combine(Local, "index.html")
            If File.Exists(Local) Then
                Reply(Stream, 200, "application/octet-stream", File.ReadAllBytes(Local))
            Else
                ReplyText(Stream, 404, "Not found")
            End If
        End If
    End Sub
End Module
