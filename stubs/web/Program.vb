' Stand-in for the blog services, DMM and duga.jp: the outside servers the program talks to, for tries and tests.
' It does their work on its own small data (accounts.txt, dmm.txt, duga.txt beside web.exe) and keeps posts in memory:
'   POST (any path but an Atom one)   XML-RPC metaWeblog.newPost: checks login, keeps the post, answers its id or a fault
'   POST …/blog/LOGIN/article         Atom with X-WSSE: checks the digest, keeps the entry, 201 or 401
'   GET  /posts                       every post it kept, in order (UTF-8 text)
'   GET  www.dmm.co.jp/search/=/searchstr=KEY/…   the search page (EUC-JP)
'   GET  www.dmm.co.jp/mono/dvd/-/detail/=/cid=ID/…   an item page (EUC-JP)
'   GET  duga.jp/products.csv          the product list (duga.txt as Shift_JIS CSV)
' Usage: mono web.exe PORT [PID]   (reach it as http://127.0.0.1:PORT/… or through http_proxy=http://127.0.0.1:PORT;
'        with PID it ends by itself once that process, e.g. a test run, is gone)
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Xml

Module Program

    Private Class Post
        Public Account As String
        Public Title As String
        Public Body As String
    End Class

    Private Class Item
        Public Id As String
        Public Title As String
        Public Image As String
        Public Desc As String
        Public Actor As String
    End Class

    Private ReadOnly Accounts As New Dictionary(Of String, String)
    Private ReadOnly Catalogue As New List(Of Item)
    Private ReadOnly Posts As New List(Of Post)
    Private ReadOnly EucJp As Encoding = Encoding.GetEncoding("euc-jp")
    Private ReadOnly Utf8 As Encoding = New UTF8Encoding(False)

    Function Main(args As String()) As Integer
        If args.Length < 1 OrElse args.Length > 2 Then
            Console.Error.WriteLine("usage: web.exe PORT [PID]")
            Return 2
        End If
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        For Each f In ReadData(Path.Combine(dir, "accounts.txt"))
            Accounts(f(0)) = f(1)
        Next
        For Each f In ReadData(Path.Combine(dir, "dmm.txt"))
            Catalogue.Add(New Item With {.Id = f(0), .Title = f(1), .Image = f(2), .Desc = f(3), .Actor = f(4)})
        Next

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        If args.Length = 2 Then
            Dim watcher As New Threading.Thread(Sub() WaitFor(Integer.Parse(args(1))))
            watcher.IsBackground = True
            watcher.Start()
        End If
        Console.WriteLine("listening on " & args(0))
        Console.Out.Flush()
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Handle(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                Try
                    Answer(ctx, 500, "text/plain; charset=utf-8", Utf8.GetBytes(ex.Message))
                Catch
                End Try
            End Try
        Loop
    End Function

    ' Ends this program once process pid has ended.
    Private Sub WaitFor(pid As Integer)
        Do
            Threading.Thread.Sleep(1000)
            Try
                If Diagnostics.Process.GetProcessById(pid).HasExited Then Exit Do
            Catch ex As ArgumentException
                Exit Do
            End Try
        Loop
        Environment.Exit(0)
    End Sub

    ' Tab-separated lines; blank lines and lines starting with # are skipped.
    Private Function ReadData(file As String) As List(Of String())
        Dim rows As New List(Of String())
        For Each line In System.IO.File.ReadAllLines(file, Utf8)
            If line.Trim() <> "" AndAlso Not line.StartsWith("#") Then rows.Add(line.Split(ControlChars.Tab))
        Next
        Return rows
    End Function

    Private Sub Handle(ctx As HttpListenerContext)
        Dim req As HttpListenerRequest = ctx.Request
        Dim host As String = req.Url.Host.ToLowerInvariant()
        Dim p As String = req.Url.AbsolutePath
        If req.HttpMethod = "POST" Then
            Dim body As String
            Using r As New StreamReader(req.InputStream, Utf8)
                body = r.ReadToEnd()
            End Using
            Dim m As Match = Regex.Match(p, "/blog/([^/]+)/article/?$")
            If m.Success Then
                AtomPost(ctx, HttpUtility.UrlDecode(m.Groups(1).Value, Utf8), body)
            Else
                XmlRpc(ctx, body)
            End If
        ElseIf p = "/posts" Then
            Dim sb As New StringBuilder()
            For i = 0 To Posts.Count - 1
                sb.Append("--- post " & (i + 1) & vbLf)
                sb.Append("account: " & Posts(i).Account & vbLf)
                sb.Append("title: " & Posts(i).Title & vbLf)
                sb.Append(Posts(i).Body & vbLf)
            Next
            Answer(ctx, 200, "text/plain; charset=utf-8", Utf8.GetBytes(sb.ToString()))
        ElseIf host = "www.dmm.co.jp" AndAlso p.StartsWith("/search/=/searchstr=") Then
            Dim key As String = p.Substring("/search/=/searchstr=".Length).Split("/"c)(0)
            DmmSearch(ctx, HttpUtility.UrlDecode(key, Utf8))
        ElseIf host = "www.dmm.co.jp" AndAlso Regex.IsMatch(p, "^/mono/dvd/-/detail/=/cid=[^/]+/") Then
            DmmItem(ctx, Regex.Match(p, "cid=([^/]+)/").Groups(1).Value)
        ElseIf host = "duga.jp" AndAlso p = "/products.csv" Then
            Dim csv As New StringBuilder()
            For Each f In ReadData(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "duga.txt"))
                csv.Append(String.Join(",", Array.ConvertAll(f, Function(v) """" & v.Replace("""", """""") & """")) & vbCrLf)
            Next
            Answer(ctx, 200, "text/csv; charset=Shift_JIS", Encoding.GetEncoding("shift_jis").GetBytes(csv.ToString()))
        Else
            Answer(ctx, 404, "text/plain; charset=utf-8", Utf8.GetBytes("not found"))
        End If
    End Sub

    Private Sub Answer(ctx As HttpListenerContext, status As Integer, type As String, data As Byte())
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = type
        ctx.Response.ContentLength64 = data.Length
        ctx.Response.OutputStream.Write(data, 0, data.Length)
        ctx.Response.OutputStream.Close()
    End Sub

    '---------------- XML-RPC (MetaWeblog) ----------------

    Private Sub XmlRpc(ctx As HttpListenerContext, body As String)
        Dim doc As New XmlDocument()
        Try
            doc.LoadXml(body)
        Catch ex As XmlException
            RpcFault(ctx, -32700, "parse error: " & ex.Message)
            Return
        End Try
        Dim name As String = doc.SelectSingleNode("/methodCall/methodName")?.InnerText
        ' Every method but metaWeblog.newPost gets a fault here, although the MetaWeblog API also
        ' defines editPost, getPost, getRecentPosts, getCategories and newMediaObject.
        If name <> "metaWeblog.newPost" Then
            RpcFault(ctx, -32601, "unknown method: " & name)
            Return
        End If
        Dim args As New List(Of Object)
        For Each v As XmlNode In doc.SelectNodes("/methodCall/params/param/value")
            args.Add(RpcValue(v))
        Next
        If args.Count <> 5 OrElse Not TypeOf args(3) Is Dictionary(Of String, Object) Then
            RpcFault(ctx, -32602, "newPost takes blogid, username, password, struct, publish")
            Return
        End If
        Dim user As String = CStr(args(1)), pass As String = CStr(args(2))
        If Not Accounts.ContainsKey(user) OrElse Accounts(user) <> pass Then
            RpcFault(ctx, 403, "Invalid login: wrong username or password")
            Return
        End If
        ' The blogid (args(0)) and publish (args(4)) values are never read, so every post is kept
        ' the same way, whereas in the MetaWeblog API the publish flag chooses between a draft and
        ' a published post; of the struct only title and description are kept.
        Dim s = CType(args(3), Dictionary(Of String, Object))
        Posts.Add(New Post With {.Account = user, .Title = Member(s, "title"), .Body = Member(s, "description")})
        Dim xml As String = "<?xml version=""1.0""?><methodResponse><params><param><value><string>" & Posts.Count &
            "</string></value></param></params></methodResponse>"
        Answer(ctx, 200, "text/xml; charset=utf-8", Utf8.GetBytes(xml))
    End Sub

    Private Function Member(s As Dictionary(Of String, Object), name As String) As String
        If s.ContainsKey(name) Then Return CStr(s(name))
        Return ""
    End Function

    ' A <value> element as String, Integer, Boolean, Double, Date, struct (Dictionary) or array (List).
    Private Function RpcValue(v As XmlNode) As Object
        Dim t As XmlElement = Nothing
        For Each n As XmlNode In v.ChildNodes
            If n.NodeType = XmlNodeType.Element Then t = n : Exit For
        Next
        If t Is Nothing Then Return v.InnerText
        Select Case t.Name
            Case "string" : Return t.InnerText
            Case "i4", "int" : Return Integer.Parse(t.InnerText.Trim())
            Case "boolean" : Return t.InnerText.Trim() = "1"
            Case "double" : Return Double.Parse(t.InnerText.Trim(), System.Globalization.CultureInfo.InvariantCulture)
            Case "dateTime.iso8601"
                Return Date.ParseExact(t.InnerText.Trim(), New String() {"yyyyMMdd'T'HH:mm:ss", "yyyy-MM-dd'T'HH:mm:ss"},
                                       System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)
            Case "struct"
                Dim d As New Dictionary(Of String, Object)
                For Each m As XmlNode In t.SelectNodes("member")
                    d(m.SelectSingleNode("name").InnerText) = RpcValue(m.SelectSingleNode("value"))
                Next
                Return d
            Case "array"
                Dim l As New List(Of Object)
                For Each x As XmlNode In t.SelectNodes("data/value")
                    l.Add(RpcValue(x))
                Next
                Return l
        End Select
        Throw New FormatException("unknown XML-RPC type " & t.Name)
    End Function

    Private Sub RpcFault(ctx As HttpListenerContext, code As Integer, text As String)
        Dim xml As String = "<?xml version=""1.0""?><methodResponse><fault><value><struct>" &
            "<member><name>faultCode</name><value><int>" & code & "</int></value></member>" &
            "<member><name>faultString</name><value><string>" & System.Security.SecurityElement.Escape(text) & "</string></value></member>" &
            "</struct></value></fault></methodResponse>"
        Answer(ctx, 200, "text/xml; charset=utf-8", Utf8.GetBytes(xml))
    End Sub

    '---------------- Atom with X-WSSE (ライブドア) ----------------

    Private Sub AtomPost(ctx As HttpListenerContext, login As String, body As String)
        Dim wsse As String = ctx.Request.Headers("X-WSSE")
        If wsse Is Nothing OrElse Not WsseOk(wsse, login) Then
            Answer(ctx, 401, "text/plain; charset=utf-8", Utf8.GetBytes("WSSE authentication failed"))
            Return
        End If
        Dim doc As New XmlDocument()
        Try
            doc.LoadXml(body)
        Catch ex As XmlException
            Answer(ctx, 400, "text/plain; charset=utf-8", Utf8.GetBytes("bad entry: " & ex.Message))
            Return
        End Try
        Dim title As XmlNode = doc.SelectSingleNode("/*[local-name()='entry']/*[local-name()='title']")
        Dim content As XmlNode = doc.SelectSingleNode("/*[local-name()='entry']/*[local-name()='content']")
        ' The XML text is the HTML-encoded body; reading it as XML decodes it.
        Posts.Add(New Post With {.Account = login,
                                 .Title = If(title Is Nothing, "", title.InnerText),
                                 .Body = If(content Is Nothing, "", content.InnerText.Trim(ControlChars.Cr, ControlChars.Lf))})
        ctx.Response.AddHeader("Location", ctx.Request.Url.GetLeftPart(UriPartial.Path).TrimEnd("/"c) & "/" & Posts.Count)
        Dim xml As String = "<?xml version=""1.0"" encoding=""utf-8""?><entry xmlns=""http://purl.org/atom/ns#""><id>" &
            Posts.Count & "</id></entry>"
        Answer(ctx, 201, "application/x.atom+xml; charset=utf-8", Utf8.GetBytes(xml))
    End Sub

    ' UsernameToken Username="…", PasswordDigest="…", Nonce="…", Created="…"
    ' Digest = Base64(SHA1(nonce bytes (Base64-decoded Nonce) + UTF8(Created + password))).
    Private Function WsseOk(header As String, login As String) As Boolean
        Dim f As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(header, "(\w+)=""([^""]*)""")
            f(m.Groups(1).Value) = m.Groups(2).Value
        Next
        If Not (f.ContainsKey("Username") AndAlso f.ContainsKey("PasswordDigest") AndAlso f.ContainsKey("Nonce") AndAlso f.ContainsKey("Created")) Then Return False
        If f("Username") <> login OrElse Not Accounts.ContainsKey(login) Then Return False
        Dim nonce As Byte()
        Try
            nonce = Convert.FromBase64String(f("Nonce"))
        Catch ex As FormatException
            Return False
        End Try
        Dim rest As Byte() = Utf8.GetBytes(f("Created") & Accounts(login))
        Dim all(nonce.Length + rest.Length - 1) As Byte
        nonce.CopyTo(all, 0)
        rest.CopyTo(all, nonce.Length)
        Using sha As SHA1 = SHA1.Create()
            Return Convert.ToBase64String(sha.ComputeHash(all)) = f("PasswordDigest")
        End Using
    End Function

    '---------------- DMM ----------------

    Private Const ItemPath As String = "/mono/dvd/-/detail/=/cid="

    Private Function Html(s As String) As String
        Return s.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;").Replace("""", "&quot;")
    End Function

    Private Sub DmmPage(ctx As HttpListenerContext, title As String, body As String)
        Dim page As String = "<!DOCTYPE html>" & vbLf & "<html><head>" & vbLf &
            "<meta http-equiv=""Content-Type"" content=""text/html; charset=EUC-JP"">" & vbLf &
            "<title>" & Html(title) & " - DMM</title></head>" & vbLf & "<body>" & vbLf & body & "</body></html>" & vbLf
        Answer(ctx, 200, "text/html; charset=EUC-JP", EucJp.GetBytes(page))
    End Sub

    ' Items whose title holds every word of the key (words split at half- or full-width spaces).
    Private Sub DmmSearch(ctx As HttpListenerContext, key As String)
        Dim words As String() = key.Split(New Char() {" "c, "　"c}, StringSplitOptions.RemoveEmptyEntries)
        Dim sb As New StringBuilder()
        For Each it In Catalogue
            If words.Length > 0 AndAlso Array.TrueForAll(words, Function(w) it.Title.Contains(w)) Then
                sb.Append("<li><div>" & vbLf)
                sb.Append("<p class=""tmb""><a href=""" & ItemPath & it.Id & "/"">" & vbLf)
                sb.Append("<span class=""img""><img src=""http://pics.dmm.co.jp/mono/movie/" & it.Image & """ alt=""" & Html(it.Title) & """></span>" & vbLf)
                sb.Append(Html(it.Title) & "</a></p>" & vbLf)
                sb.Append("</div></li>" & vbLf)
            End If
        Next
        If sb.Length = 0 Then
            DmmPage(ctx, "検索結果", "<p>「" & Html(key) & "」に一致する商品は見つかりませんでした。</p>" & vbLf)
        Else
            DmmPage(ctx, "検索結果", "<ul id=""list"">" & vbLf & sb.ToString() & "</ul>" & vbLf)
        End If
    End Sub

    Private Sub DmmItem(ctx As HttpListenerContext, id As String)
        Dim it As Item = Catalogue.Find(Function(x) x.Id = id)
        If it Is Nothing Then
            Answer(ctx, 404, "text/html; charset=EUC-JP", EucJp.GetBytes("<html><body>ページが見つかりませんでした。</body></html>"))
            Return
        End If
        Dim actor As String = "mono/dvd/-/list/=/article=actress/name=" & HttpUtility.UrlEncode(it.Actor, Utf8) & "/"
        DmmPage(ctx, it.Title,
            "<h1 id=""title"">" & Html(it.Title) & "</h1>" & vbLf &
            "<div id=""sample-video""><img src=""http://pics.dmm.co.jp/mono/movie/" & it.Image & """ alt=""" & Html(it.Title) & """></div>" & vbLf &
            "<table>" & vbLf &
            "<tr><td>出演者：</td><td><a href=""" & actor & """>" & Html(it.Actor) & "</a></td></tr>" & vbLf &
            "<tr><td>監督：</td><td>----</td></tr>" & vbLf &
            "</table>" & vbLf &
            "<div class=""mg-b20 lh4"">" & vbCrLf & it.Desc & vbCrLf & "</div>" & vbLf)
    End Sub

End Module
