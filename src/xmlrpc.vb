''' <summary>
''' Posts an article to the blog targets stored in the IT_0600_投稿先 table. HC_BlogPost takes the
''' title and body from the main form. HC_BlogPost2 posts each due automatic target, writes a log
''' row and reschedules it. HC_BlogPost3 posts the shared AV_autoTitle/AV_autoKiji text to one
''' target. Each routine picks a path by the ブログサービス column: "ライブドア" targets go through Atompost,
''' which sends an Atom entry signed with an X-WSSE header, and every other service goes through a
''' generated XML-RPC proxy.
''' </summary>
Module xmlrpc

    ''' <summary>
    ''' Title used by HC_BlogPost2 and HC_BlogPost3 for their posts. Neither routine assigns it, so
    ''' it must be filled before they run.
    ''' </summary>
    Public AV_autoTitle As String
    ''' <summary>
    ''' Body text that is paired with AV_autoTitle and is read the same way by both routines.
    ''' </summary>
    Public AV_autoKiji As String
    ''' <summary>
    ''' Set to True for the whole run of HC_BlogPost2 and reset to False only after its cleanup at
    ''' the end.
    ''' </summary>
    Public AV_sfg As Boolean = False

    ''================================================
    ''AutoBlog-POST
    ''================================================
    Public Sub HC_BlogPost()
        Dim cn As System.Data.OleDb.OleDbConnection
        Dim da As System.Data.OleDb.OleDbDataAdapter
        Dim ds As System.Data.DataSet

        Dim SecError() As String
        Dim postOK As Long = 0
        Dim errnum As Long = 0
        ' This is a provisional size. The array is resized to the row count once the targets are
        ' loaded.
        ReDim SecError(100)

        cn = New System.Data.OleDb.OleDbConnection()
        ' The connection is never opened here. DataAdapter.Fill opens a closed connection itself
        ' and closes it again when it finishes.
        cn.ConnectionString = My.Settings.deeps_dataConnectionString

        ' Global setting that stops HttpWebRequest from sending "Expect: 100-continue". The
        ' request body then goes out with the headers, for the Atom POST and for the XML-RPC calls
        ' alike.
        System.Net.ServicePointManager.Expect100Continue = False

        ' With the "all" radio checked, every target whose 区分 matches the cmb_kubun text is
        ' chosen. Otherwise only the single target whose ID is cmb_blog.SelectedValue is chosen.
        If main.RadioButton1.Checked = True Then
            'ALLなら
            '戦略をSelect
            strSQL = "Select * From IT_0600_投稿先 Where 区分=?"
        Else
            '選択
            strSQL = "Select * From IT_0600_投稿先 Where ID=?"
        End If

        da = New System.Data.OleDb.OleDbDataAdapter(strSQL, cn)
        If main.RadioButton1.Checked = True Then
            ' OleDb binds "?" parameters by position, so this single AddWithValue fills the one
            ' placeholder in whichever query was built above.
            da.SelectCommand.Parameters.AddWithValue("?", main.cmb_kubun.Text)
        Else
            da.SelectCommand.Parameters.AddWithValue("?", main.cmb_blog.SelectedValue)
        End If

        ds = New System.Data.DataSet
        da.Fill(ds, "IT_0600_投稿先")

        Dim endnum As Long = ds.Tables("IT_0600_投稿先").Rows.Count
        ' One slot for each blog that may fail.
        ReDim SecError(endnum)
        Dim tensaki As Long = 1
        Dim hosoku As String
        Dim i As Long
        ret = KC_LWait("投稿処理中。", 1, 1, 0)
        COM_F_0100_お待ちください.ProgressBar1.Minimum = 1
        ' tensaki starts at 1 and is passed before it is incremented, so it runs from 1 to endnum.
        ' That matches this Minimum/Maximum range.
        COM_F_0100_お待ちください.ProgressBar1.Maximum = endnum

        For i = 0 To endnum - 1
            Try
                ' Cancellation is checked once per target, before that target's post. Exiting here
                ' also skips the cleanup and the result messages below.
                If AV_cancel = True Then
                    ret = KC_LWait("", 0, 0, 0)
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    Exit Sub
                End If
                ret = KC_LWait(ds.Tables("IT_0600_投稿先").Rows(i)("名称"), 1, 1, tensaki)

                tensaki = tensaki + 1
                My.Application.DoEvents()

                If ds.Tables("IT_0600_投稿先").Rows(i)("ブログサービス") = "ライブドア" Then
                    ' CRLF becomes <BR> before the body is sent. Atompost returns 0 unless its
                    ' response step throws, and a failed request-stream step throws into the Catch
                    ' below.
                    If Atompost(ds.Tables("IT_0600_投稿先").Rows(i)("エンドポイント"), ds.Tables("IT_0600_投稿先").Rows(i)("ログインID"), ds.Tables("IT_0600_投稿先").Rows(i)("パスワード"), "", main.txt_title.Text, Replace(main.txt_kiji.Text, vbCrLf, "<BR>"), 1) = 0 Then
                        postOK = postOK + 1
                    Else
                        SecError(errnum) = ds.Tables("IT_0600_投稿先").Rows(i)("名称")
                        errnum = errnum + 1
                    End If
                Else
                    Dim client As Proxtnomal
                    ' XmlRpcProxyGen builds a new object implementing the Proxtnomal interface,
                    ' and its Url is pointed at this row's endpoint.
                    client = CookComputing.XmlRpc.XmlRpcProxyGen.Create(GetType(Proxtnomal))
                    client.Url = ds.Tables("IT_0600_投稿先").Rows(i)("エンドポイント")
                    Dim publication As content
                    publication.dateCreated = Now
                    publication.description = Replace(main.txt_kiji.Text, vbCrLf, "<BR>")
                    publication.title = main.txt_title.Text
                    ' Any exception from the call, such as a network or XML-RPC fault, lands in
                    ' the Catch. The target is then recorded as failed, and postOK is incremented
                    ' only when no exception occurs.
                    hosoku = client.newPost(ntos(ds.Tables("IT_0600_投稿先").Rows(i)("ブログID")), ds.Tables("IT_0600_投稿先").Rows(i)("ログインID"), ds.Tables("IT_0600_投稿先").Rows(i)("パスワード"), publication, True).ToString
                    postOK = postOK + 1
                End If
            Catch
                ' errnum is both the failure count and the next free slot index. The list printed
                ' below therefore reads SecError(0) through SecError(errnum-1).
                SecError(errnum) = ds.Tables("IT_0600_投稿先").Rows(i)("名称")
                errnum = errnum + 1
            End Try
        Next

        cn.Close()
        cn.Dispose()
        da.Dispose()
        ds.Dispose()

        ret = KC_LWait("", 0, 0, 0)

        MsgBox("投稿完了しました。" & "成功：" & postOK & "件" & "　失敗：" & errnum & "件", MsgBoxStyle.Information)

        If errnum > 0 Then
            Dim errlist As String = ""
            For i = 0 To errnum - 1
                errlist = errlist & vbCrLf & SecError(i)
            Next
            MsgBox("失敗したブログ " & errlist, MsgBoxStyle.Information)
        End If

    End Sub

    ''================================================
    ''AutoBlog-POST
    ''================================================
    Public Sub HC_BlogPost2()
        Dim cm As System.Data.OleDb.OleDbCommand
        Dim cn As System.Data.OleDb.OleDbConnection
        Dim da As System.Data.OleDb.OleDbDataAdapter
        Dim ds As System.Data.DataSet

        Dim SecError() As String
        Dim errnum As Long = 0
        ReDim SecError(100)
        Dim secStatus As String
        AV_sfg = True
        System.Net.ServicePointManager.Expect100Continue = False

        ''DB接続
        cn = New System.Data.OleDb.OleDbConnection()
        cn.ConnectionString = My.Settings.deeps_dataConnectionString

        cm = New System.Data.OleDb.OleDbCommand()
        cm.Connection = cn
        ' The connection is opened explicitly because cm executes the log INSERT and the schedule
        ' UPDATE for each row. Fill leaves an already-open connection open.
        cn.Open()

        'SQL設定
        strSQL = "Select * From IT_0600_投稿先 WHERE 予定日時 Is Not Null And 自動投稿=true And 予定日時<=#" & Now & "#"

        da = New System.Data.OleDb.OleDbDataAdapter(strSQL, cn)

        ds = New System.Data.DataSet
        da.Fill(ds, "IT_0600_投稿先")

        Dim endnum As Long = ds.Tables("IT_0600_投稿先").Rows.Count                 '件数
        Dim hosoku As String

        Dim i As Long
        Dim vRet As Long  'リターン値
        Dim tilename As String
        Dim postOK As Long
        Dim idx As Integer
        '-----オートブログ記事タイトル
        tilename = ""

        postOK = 0
        errnum = 0
        For i = 0 To endnum - 1
            Try
                System.Windows.Forms.Application.DoEvents()
                secStatus = ""
                ' A return of -1 skips the post but still goes to HC_Next, so the skip is logged
                ' and the row is rescheduled. The post below reads AV_autoTitle/AV_autoKiji, which
                ' this loop never assigns itself.
                vRet = HC_MakeKiji(ds.Tables("IT_0600_投稿先").Rows(i)("ID"))
                If vRet = -1 Then
                    secStatus = "キーワード設定無しのためスキップ"
                    GoTo HC_Next
                End If

                ' This branch has no Else, so both outcomes GoTo HC_Next to avoid falling into the
                ' XML-RPC code. A failed Atompost is counted but does not call MC_UpdateErrnum,
                ' which only the Catch calls.
                If ds.Tables("IT_0600_投稿先").Rows(i)("ブログサービス") = "ライブドア" Then
                    If Atompost(ds.Tables("IT_0600_投稿先").Rows(i)("エンドポイント"), ds.Tables("IT_0600_投稿先").Rows(i)("ログインID"), ds.Tables("IT_0600_投稿先").Rows(i)("パスワード"), "", AV_autoTitle, AV_autoKiji, 1) = 0 Then
                        postOK = postOK + 1
                        GoTo HC_Next
                    Else
                        errnum = errnum + 1
                        GoTo HC_Next
                    End If
                End If

                Dim client As Proxtnomal
                client = CookComputing.XmlRpc.XmlRpcProxyGen.Create(GetType(Proxtnomal))
                client.Url = ds.Tables("IT_0600_投稿先").Rows(i)("エンドポイント")
                Dim publication As content
                publication.dateCreated = Now
                publication.description = AV_autoKiji
                publication.title = AV_autoTitle
                hosoku = client.newPost(ntos(ds.Tables("IT_0600_投稿先").Rows(i)("ブログID")), ds.Tables("IT_0600_投稿先").Rows(i)("ログインID"), ds.Tables("IT_0600_投稿先").Rows(i)("パスワード"), publication, True).ToString
                postOK = postOK + 1
            Catch
                Call MC_UpdateErrnum(ds.Tables("IT_0600_投稿先").Rows(i)("ID"))
                errnum = errnum + 1
            End Try
HC_Next:
            ' A failure here, such as an empty 投稿間隔 that leaves the row unscheduled, is counted on
            ' the target like a failed post, and the round goes on to the next row.
            Try
                ''予定日時の更新
                strSQL = ""
                ' postOK is reset to 0 after each row, so "成功"/"失敗" reflects only the current row.
                ' A skip status set earlier is kept.
                If secStatus = "" Then
                    If postOK > 0 Then
                        secStatus = "成功"
                    Else
                        secStatus = "失敗"
                    End If
                End If

                '投稿ログを更新
                strSQL = strSQL & "Insert Into IT_1000_投稿ログ (投稿先ID, 投稿日時, 投稿状態) Values (" & ds.Tables("IT_0600_投稿先").Rows(i)("ID") & ", '" & Format(Now, "yyyy/MM/dd HH:mm:ss") & "', '" & secStatus & "')"
                cm.Connection = cn
                cm.CommandText = strSQL
                cm.ExecuteNonQuery()

                '投稿時間をずらす rundoの設定分をずらす。
                Randomize()
                Dim killtime As Integer
                ' Int(60*Rnd()) yields 0..59. Values 0..28 are negated to 0..-28, and 29..59
                ' become 0..30, so the offset spans -28..+30 minutes. For example, a roll of 10
                ' gives -10 and a roll of 45 gives +16.
                killtime = Int(60 * Rnd())
                If killtime < 29 Then
                    killtime = killtime * (-1)
                Else
                    killtime = killtime - 29
                End If


                ' 投稿間隔 is multiplied by 60 and added as minutes, so it is treated as hours. For
                ' example, 3 with a roll of 45 gives 180+16 = 196 minutes after now.
                idx = (ds.Tables("IT_0600_投稿先").Rows(i)("投稿間隔") * 60) + killtime
                Dim x As Date
                x = DateAdd(DateInterval.Minute, idx, Now)
                strSQL = "UPDATE IT_0600_投稿先 SET IT_0600_投稿先.予定日時='" & Format(x, "yyyy/MM/dd HH:mm:ss") & "'"
                strSQL = strSQL & " WHERE ID=" & ds.Tables("IT_0600_投稿先").Rows(i)("ID")
                cm.Connection = cn
                cm.CommandText = strSQL
                cm.ExecuteNonQuery()
            Catch
                Call MC_UpdateErrnum(ds.Tables("IT_0600_投稿先").Rows(i)("ID"))
            End Try

            ' The per-row reset that lets secStatus and the counters describe one target at a
            ' time.
            postOK = 0
            errnum = 0
        Next

        cn.Close()
        cn.Dispose()
        da.Dispose()
        ds.Dispose()

        cm.Dispose()

        AV_sfg = False

    End Sub

    ''================================================
    ''まちりわけポスト
    ''================================================
    Public Sub HC_BlogPost3(ByVal sID As Long)

        System.Net.ServicePointManager.Expect100Continue = False
        Dim cn As System.Data.OleDb.OleDbConnection

        cn = New System.Data.OleDb.OleDbConnection()
        cn.ConnectionString = My.Settings.deeps_dataConnectionString

        'SQL設定
        strSQL = "Select * From IT_0600_投稿先 Where ID=" & sID
        Dim da As System.Data.OleDb.OleDbDataAdapter

        da = New System.Data.OleDb.OleDbDataAdapter(strSQL, cn)

        Dim ds As System.Data.DataSet
        ds = New System.Data.DataSet
        da.Fill(ds, "IT_0600_投稿先")

        Dim hosoku As String = ""
        Try
            My.Application.DoEvents()

            ' Rows(0) is inside the Try, so an sID matching no row raises an exception that the
            ' Catch reports as an error message.
            If ds.Tables("IT_0600_投稿先").Rows(0)("ブログサービス") = "ライブドア" Then
                If Atompost(ds.Tables("IT_0600_投稿先").Rows(0)("エンドポイント"), ds.Tables("IT_0600_投稿先").Rows(0)("ログインID"), ds.Tables("IT_0600_投稿先").Rows(0)("パスワード"), "", AV_autoTitle, AV_autoKiji, 1) <> 0 Then
                    cn.Close()
                    cn.Dispose()
                    da.Dispose()
                    ds.Dispose()
                    Exit Sub
                End If
            Else
                Dim client As Proxtnomal
                client = CookComputing.XmlRpc.XmlRpcProxyGen.Create(GetType(Proxtnomal))
                client.Url = ds.Tables("IT_0600_投稿先").Rows(0)("エンドポイント")
                Dim publication As content
                publication.dateCreated = Now
                publication.description = AV_autoKiji
                publication.title = AV_autoTitle
                hosoku = client.newPost(ntos(ds.Tables("IT_0600_投稿先").Rows(0)("ブログID")), ds.Tables("IT_0600_投稿先").Rows(0)("ログインID"), ds.Tables("IT_0600_投稿先").Rows(0)("パスワード"), publication, True).ToString
            End If
        Catch ex As Exception
            cn.Close()
            cn.Dispose()
            da.Dispose()
            ds.Dispose()
            MsgBox("エラー:" & ex.Message, MsgBoxStyle.Information)
            Exit Sub
        End Try

        cn.Close()
        cn.Dispose()
        da.Dispose()
        ds.Dispose()
        MsgBox("投稿完了しました。", MsgBoxStyle.Information)

    End Sub
    ''' <summary>
    ''' Builds an Atom entry with the title inserted unescaped and the body inside a CDATA section,
    ''' so the body may contain raw HTML as long as it has no "]]&gt;". Without an As clause, the
    ''' result is returned as Object.
    ''' </summary>
    Function AtomXML(ByVal Title As String, ByVal Body As String)
        Dim strXml As String = "<?xml version=""1.0"" encoding=""UTF-8""?>"
        ' Here is a sample entry xml used to post to LiveDoor blog 
        strXml = strXml & "<entry xmlns=""http://purl.org/atom/ns#"" xmlns:dc=""http://purl.org/dc/elements/1.1/"">"
        strXml = strXml & "<title>" & Title & "</title>"
        strXml = strXml & "<content type=""text/html"" mode=""escaped"">"
        strXml = strXml & "<![CDATA[" & Body & "]]>"
        strXml = strXml & "</content>"
        strXml = strXml & "</entry>"
        AtomXML = strXml
    End Function

    ''' <summary>
    ''' lmode 0 signs with GetWsseHeader and posts to endpnt/BlogID. Any other lmode signs with
    ''' GetWsseHeader2 and posts to endpnt/blog/{username}/article, ignoring BlogID. Returns -1 when
    ''' GetResponse throws, which includes HTTP error statuses. Otherwise the unassigned Long return
    ''' keeps its default of 0.
    ''' </summary>
    Function Atompost(ByVal endpnt As String, ByVal username As String, ByVal password As String, ByVal BlogID As String, ByVal stitle As String, ByVal sdesc As String, ByVal lmode As Long) As Long
        Dim wsseheader As String
        If lmode = 0 Then
            wsseheader = GetWsseHeader(username, password)
        Else
            wsseheader = GetWsseHeader2(username, password)
        End If

        ' Title and body are HTML-encoded, so any markup in sdesc, including <BR> added by
        ' callers, arrives as escaped text inside the content element.
        Dim strXml As String = "<?xml version=""1.0"" encoding=""utf-8""?>" + vbCrLf _
        + "<entry xmlns=""http://purl.org/atom/ns#"" xmlns:app=""http://www.w3.org/2007/app#"" xmlns:mt=""http://www.movabletype.org/atom/ns#"">" + vbCrLf _
        + "<title>" + System.Web.HttpUtility.HtmlEncode(stitle) + "</title>" + vbCrLf _
        + "<content type=""application/xhtml+xml"">" & vbCrLf + System.Web.HttpUtility.HtmlEncode(sdesc) _
        + "</content>" + vbCrLf _
        + "</entry>"
        Dim postData As Byte() = System.Text.Encoding.UTF8.GetBytes(strXml)
        Dim url As String
        If lmode = 0 Then
            url = endpnt & "/" & BlogID
        Else
            ' Ensures exactly one slash before "blog/". For example, "X/atom" and "X/atom/" both
            ' become "X/atom/blog/user/article".
            If Right(endpnt, 1) <> "/" Then
                endpnt = endpnt & "/"
            End If
            url = endpnt & "blog/" & username & "/article"
        End If

        Dim wreq As System.Net.HttpWebRequest
        wreq = CType(System.Net.WebRequest.Create(url), System.Net.HttpWebRequest)
        With wreq
            .Headers.Add("X-WSSE", wsseheader)
            .Method = "POST"
            .ContentType = "application/x.atom+xml"
            ' ContentLength is the UTF-8 byte count rather than the character count, so multibyte
            ' text is measured correctly.
            .ContentLength = postData.Length
        End With
        ' Only GetResponse is guarded. Failures opening or writing the request stream propagate to
        ' the caller, whose Try then handles them.
        Dim stream As System.IO.Stream = wreq.GetRequestStream()
        stream.Write(postData, 0, postData.Length)
        stream.Close()
        Dim wres As System.Net.HttpWebResponse = Nothing
        Try
            wres = CType(wreq.GetResponse(), System.Net.HttpWebResponse)
        Catch ex As Exception
            Atompost = -1
        Finally
            If Not wres Is Nothing Then
                wres.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' The digest hashes the lowercase hex MD5 of the password rather than the password itself,
    ''' through getPasswordDigest. The Nonce field is Base64 of the same hex string that went into
    ''' the digest.
    ''' </summary>
    Function GetWsseHeader(ByVal strID As String, ByVal strPw As String) As String
        Dim strResult As String = ""
        Dim randstr As String
        Dim enc_nounce As String
        randstr = MakeNonce()
        ' Created is a UTC timestamp. The identical string is used in both the digest and the
        ' header, so the two stay consistent.
        Dim created As String = System.DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ")
        enc_nounce = Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(randstr))
        strResult = String.Format("UsernameToken Username=""{0}"", " + _
                   "PasswordDigest=""{1}"", " + _
                   "Nonce=""{2}"", " + _
                   "Created=""{3}""", strID, getPasswordDigest(randstr, created, strPw), enc_nounce, created)
        Return strResult
    End Function

    ''' <summary>
    ''' Standard WSSE form: PasswordDigest = Base64(SHA1(nonce + created + password)). The password
    ''' is encoded as UTF-8 here, while the nonce is Base64-encoded from its ASCII bytes.
    ''' </summary>
    Function GetWsseHeader2(ByVal strID As String, ByVal strPw As String) As String
        Dim strResult As String
        Dim randstr As String
        Dim enc_nounce As String
        Dim dig As String

        Dim sha1 As New System.Security.Cryptography.SHA1CryptoServiceProvider()
        Dim created As String = DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ")
        ' ランダム文字列（nonceの生成に利用） 
        randstr = MakeNonce()
        ' WSSE Digestを生成 
        dig = Convert.ToBase64String(sha1.ComputeHash( _
          System.Text.Encoding.UTF8.GetBytes(randstr + created + strPw)))
        ' Nonce を生成 
        enc_nounce = Convert.ToBase64String( _
          System.Text.Encoding.ASCII.GetBytes(randstr))
        ' ヘッダ生成 
        strResult = "UsernameToken Username=""" + strID + """, " _
          + "PasswordDigest=""" + dig + """, " _
          + "Nonce=""" + enc_nounce + """, Created=""" + created + """"
        Return strResult
    End Function

    ''' <summary>
    ''' 16 random bytes become 32 lowercase hex characters. Because these are pure ASCII, the ASCII
    ''' and UTF-8 encodings used by the callers give identical bytes.
    ''' </summary>
    Private Function MakeNonce() As String
        Dim bytes(15) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return System.BitConverter.ToString(bytes).Replace("-", "").ToLower()
    End Function

    ''' <summary>
    ''' ASCII decoding turns any byte above 127 into '?', so only ASCII payloads round-trip.
    ''' </summary>
    Function base64toString(ByVal base64 As String)
        Dim s_from_b64 As String = System.Text.Encoding.ASCII.GetString( _
            System.Convert.FromBase64String(base64))
        Return s_from_b64
    End Function

    ''' <summary>
    ''' Password bytes are taken as ASCII, so non-ASCII characters hash as '?'. The MD5 hex string
    ''' is then appended to nonce and created before SHA1.
    ''' </summary>
    Function getPasswordDigest(ByVal nonce As String, ByVal created As String, ByVal pass As String)
        Dim s As String = pass
        Dim bytes As Byte() = System.Text.Encoding.ASCII.GetBytes(s)
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim result As Byte() = md5.ComputeHash(bytes)
        s = System.BitConverter.ToString(result).ToLower().Replace("-", "")

        Dim data As Byte() = System.Text.Encoding.ASCII.GetBytes(nonce + created + s)
        Dim crypto As New System.Security.Cryptography.SHA1Managed
        Dim hash As Byte() = crypto.ComputeHash(data)
        Return System.Convert.ToBase64String(hash)
    End Function

    ''' <summary>
    ''' Posts prebuilt XML to endpnt/blog_id={BlogID} with an inline WSSE header built like
    ''' GetWsseHeader2. Because the return type is String, the results are "0" on success and "-1"
    ''' after an error message.
    ''' </summary>
    Function LiveDoorPost(ByVal endpnt As String, ByVal username As String, ByVal password As String, ByVal BlogID As String, ByVal XMLString As String) As String
        Dim postData As Byte() = System.Text.Encoding.UTF8.GetBytes(XMLString)
        Dim url As String = endpnt & "/blog_id=" & BlogID

        Dim wreq As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(url)

        wreq.Method = "POST"
        wreq.UserAgent = "Blogposter"
        wreq.ContentType = "text/xml"
        wreq.ContentLength = postData.Length

        'Wsse認証用
        Dim dig As String
        Dim randstr As String
        Dim enc_nounce As String
        Dim created As String
        Dim sha1 As New System.Security.Cryptography.SHA1CryptoServiceProvider

        'ランダム文字列（nonceの生成に利用） 
        created = DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ")
        randstr = MakeNonce()

        ' WSSE Digestを生成 
        dig = Convert.ToBase64String(sha1.ComputeHash( _
          System.Text.Encoding.UTF8.GetBytes(randstr + created + password)))
        ' Nonce を生成 
        enc_nounce = Convert.ToBase64String( _
          System.Text.Encoding.ASCII.GetBytes(randstr))


        Dim wsseheader As String
        wsseheader = "UsernameToken Username=""" + username + """, " _
          + "PasswordDigest=""" + dig + """, " _
          + "Nonce=""" + enc_nounce + """, Created=""" + created + """"

        wreq.Headers.Add("X-WSSE", wsseheader)
        Dim stream As System.IO.Stream = wreq.GetRequestStream()
        stream.Write(postData, 0, postData.Length)
        stream.Close()
        Dim wres As System.Net.HttpWebResponse = Nothing
        Try
            wres = CType(wreq.GetResponse(), System.Net.HttpWebResponse)
        Catch ex As Exception
            MsgBox("エラー:" & ex.Message, MsgBoxStyle.Information)
            Return -1
        Finally
            If Not wres Is Nothing Then
                wres.Close()
            End If
        End Try
        Return 0
    End Function


End Module
