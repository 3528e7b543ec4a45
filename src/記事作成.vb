Imports System.Data.OleDb
Imports System.Xml
Imports System.Text
Imports CookComputing.XmlRpc
Imports System.Net
Imports System.Net.Mail
Imports System.IO

Module 記事作成

    Public AV_editor As String
    Public AV_browser As String

    ''' <summary>
    ''' Output buffer shared by every HC_ fetch function: each one clears it and, on success, leaves
    ''' the joined HTML fragment here. HC_MakeKiji copies it into the article right after each call,
    ''' before the next call replaces it.
    ''' </summary>
    Public AV_sorce_str As String
    Public AV_sinario As String

    ''' <summary>
    ''' Length limits kept as strings. The Rakuten and Amazon parsers convert them with CDbl, CInt
    ''' or implicit conversion when cutting titles and descriptions, so a non-numeric value raises
    ''' an error that sends those functions to their error handlers.
    ''' </summary>
    Public AV_titlemax As String
    Public AV_setumeimax As String

    Public raku_str As String
    Public ama_str As String
    Public AV_Linkstr As String
    Public AV_LinkTarget As Long
    Public AV_Imgstr As String
    Public AV_ImgTarget As Long
    ''' <summary>
    ''' Scratch string holding one rendered item; several fetch functions reuse it while building
    ''' AV_sorce_str.
    ''' </summary>
    Public c_str As String
    Public rss_str As String
    ''' <summary>
    ''' Status of the last HC_GetRmoji or HC_GetDMM call made by HC_MakeKiji; -1 means no content
    ''' was produced and the tag is replaced by an empty string.
    ''' </summary>
    Public ret As Long
    Public AV_ChieStart As Long
    ''' <summary>
    ''' Folder into which HC_KijiSet writes kiji.htm.
    ''' </summary>
    Public stCurrentDir As String
    ''' <summary>
    ''' Shared SQL text. Every function overwrites it before each query, so it carries nothing from
    ''' one call to the next.
    ''' </summary>
    Public strSQL As String

    ''' <summary>
    ''' HTML templates read from the first row of IT_0500_オプション. Each one contains full-width
    ''' placeholders such as ＜タイトル＞ or ＜ＵＲＬ＞ that the matching fetch function replaces per item.
    ''' AV_RSSStyle is shared by HC_GetOsiete, HC_GetBlog, HC_GetBlog_US and HC_GetOnacle.
    ''' </summary>
    Public AV_ChieStyle As String
    Public AV_RSSStyle As String
    Public AV_YoutubeStyle As String
    Public AV_WikiStyle As String
    Public AV_RakuStyle As String
    Public AV_AmaStyle As String
    Public AV_LinkStyle As String
    Public AV_ApexStyle As String
    Public AV_FujiStyle As String
    Public AV_AsgStyle As String

    ''' <summary>
    ''' AV_DMMID is loaded by HC_GetDMM from the account table. It is appended to every page and
    ''' performer link built in HC_GetDMM and HC_GetDMMDesc, so HC_GetDMMDesc depends on HC_GetDMM
    ''' having set it first.
    ''' </summary>
    Public AV_DMMStyle As String
    Public AV_DMMID As String


    ''' <summary>
    ''' Per-service result arrays. With an upper bound of 100 each holds 101 slots, but every fetch
    ''' clears only slots 0 to 99. Slot i of every array in one group describes the same item.
    ''' </summary>
    Public raku_name(100) As String
    Public raku_caption(100) As String
    Public raku_url(100) As String
    Public raku_img(100) As String
    Public raku_price(100) As String
    Public raku_review(100) As String
    Public raku_rcnt(100) As String

    ''' <summary>
    ''' Filled by HC_GetDMM (title and url) and by HC_GetDMMDesc (image, description, performer name
    ''' and link), always at the same slot index.
    ''' </summary>
    Public dmm_title(100) As String
    Public dmm_url(100) As String
    Public dmm_img(100) As String
    Public dmm_act(100) As String
    Public dmm_aurl(100) As String
    Public dmm_desc(100) As String

    ''' <summary>
    ''' Google News items parsed by HC_GetNews; the description element completes each slot.
    ''' </summary>
    Public news_title(100) As String
    Public news_link(100) As String
    Public news_desc(100) As String

    ''' <summary>
    ''' Filled by HC_SetAsg at the index chosen by HC_GetAsg: asg_mid holds the id used in the
    ''' player script, asg_title the link title.
    ''' </summary>
    Public asg_title(100) As String
    Public asg_mid(100) As String

    ''' <summary>
    ''' Products from HC_FujisanGet; fuji_scode is passed to HC_FujisanDesc to fetch each listed
    ''' item's description.
    ''' </summary>
    Public fuji_title(100) As String
    Public fuji_url(100) As String
    Public fuji_desc(100) As String
    Public fuji_img(100) As String
    Public fuji_price(100) As String
    Public fuji_scode(100) As String

    ''' <summary>
    ''' Shared by HC_SrcAmazon and HC_SrcAmazonUS. amazon_ereview, amazon_creview and amazon_siyou
    ''' are merged into amazon_review when an Item element closes, so only amazon_review is
    ''' rendered.
    ''' </summary>
    Public amazon_title(100) As String
    Public amazon_url(100) As String
    Public amazon_img(100) As String
    Public amazon_review(100) As String
    Public amazon_ereview(100) As String
    Public amazon_creview(100) As String
    Public amazon_rpnt(100) As String
    Public amazon_price(100) As String
    Public amazon_rcnt(100) As String
    Public amazon_siyou(100) As String


    ''' <summary>
    ''' Declared without a type, so these hold Object values; HC_GetOsiete stores the RSS item
    ''' strings in them.
    ''' </summary>
    Public rsstitle(100)
    Public rsslink(100)
    Public rssdescript(100)

    Public map_title(100) As String
    Public map_adr(100) As String
    Public map_lat(100) As String
    Public map_lon(100) As String

    Public key_str(100) As String

    ''' <summary>
    ''' Question and best-answer pairs from HC_ChieGet; slot i of c_ans answers the question in slot
    ''' i of c_quest.
    ''' </summary>
    Public c_quest(100) As String
    Public c_ans(100) As String

    ''' <summary>
    ''' YouTube entries from HC_GetYoutube: you_id keeps only the last path segment of the entry id,
    ''' and you_url is the watch URL built from it.
    ''' </summary>
    Public you_title(100) As String
    Public you_url(100) As String
    Public you_id(100) As String


    ''' <summary>
    ''' Shared by HC_GetBlog, HC_GetBlog_US and HC_GetOnacle. Each clears them before filling, so
    ''' results from one call do not survive into the next.
    ''' </summary>
    Public yg_title(100) As String
    Public yg_link(100) As String
    Public yg_desc(100) As String


    ''' <summary>
    ''' One Random instance for the shuffle in HC_GetDMM, so repeated calls continue one sequence
    ''' instead of creating new generators; the other functions use Randomize and Rnd instead.
    ''' </summary>
    Private cRandom As New Random()

    ''' <summary>
    ''' Fetches up to 30 solved questions for skey from the Yahoo question search API and renders up
    ''' to ikensu question-and-answer pairs with the ＜質問＞ and ＜回答＞ template. Returns 0 with the HTML
    ''' in AV_sorce_str. Returns -1 when no application ID is stored, nothing is found or the feed
    ''' fails. It has no declared return type, so the 0 or -1 comes back as an Object.
    ''' </summary>
    Public Function HC_ChieGet(ByVal skey As String, ByVal ikensu As Integer)
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        ' Like without wildcards acts as an exact name match here; only the first matching row is
        ' read.
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'yahooアプリケーションID'"
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        Dim wReader As OleDbDataReader
        Dim accountID As String
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        ' An empty account ends the call before any network request is made.
        If ntos(wReader("アカウント")) <> "" Then
            accountID = wReader("アカウント")
        Else
            wconn.Close()
            HC_ChieGet = -1
            Exit Function
        End If

        Dim wcmd2 As New OleDbCommand()
        wcmd2.Connection = wconn
        ' Only the first row of IT_0500_オプション is read; every template column lives in that single
        ' row.
        strSQL = "Select * From IT_0500_オプション"
        wcmd2.CommandText = strSQL
        Dim wReader2 As OleDbDataReader

        wReader2 = wcmd2.ExecuteReader()
        wReader2.Read()
        AV_ChieStyle = ntos(wReader2("知恵袋スタイル"))
        wconn.Close()

        Dim utf8 As Encoding = Encoding.GetEncoding("utf-8")

        Dim i As Integer
        Dim ChieCnt As Long
        Dim ListStart As Integer
        Dim ListCnt As Integer

        Dim reader As XmlTextReader
        Dim url As String

        ' The query asks for solved questions only and caps the results at 30, which bounds how
        ' many pairs can be parsed.
        url = "http://chiebukuro.yahooapis.jp/Chiebukuro/V1/questionSearch?"
        url = url & "appid=" & accountID
        url = url & "&query=" & System.Web.HttpUtility.UrlEncode(skey, utf8)
        url = url & "&condition=solved&results=30"
        url = url & "&type=all&start=1"
        reader = New XmlTextReader(url)
        ' The handler is armed only after the reader is constructed. XmlTextReader does not
        ' contact the URL until the first Read, so network and parse errors raised inside the loop
        ' reach ERR_HC_ChieGet.
        On Error GoTo ERR_HC_ChieGet

        '配列初期化
        ChieCnt = 0
        ' Slots 0 to 99 are cleared so entries from an earlier search cannot show up in this one.
        Do
            c_quest(ChieCnt) = ""
            c_ans(ChieCnt) = ""
            ChieCnt = ChieCnt + 1
        Loop Until ChieCnt > 99

        ChieCnt = 0

        ' A Content element starts a pair in slot ChieCnt, and the following BestAnswer completes
        ' it and advances the index, so the two must alternate in that order. A StatusCode other
        ' than "0" ends parsing with whatever was already read.
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then
                If reader.Name = "StatusCode" Then
                    If reader.ReadString <> "0" Then
                        Exit Do
                    End If
                End If
                If reader.Name = "Content" Then
                    c_quest(ChieCnt) = reader.ReadString()
                End If
                If reader.Name = "BestAnswer" Then
                    c_ans(ChieCnt) = reader.ReadString()
                    ChieCnt = ChieCnt + 1
                End If
            End If
        Loop
        reader.Close()
        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        ' Choosing a window: when more pairs exist than ikensu, ChieCnt is reduced by ikensu so
        ' that the random start leaves room for the whole window. Example: 30 found and ikensu 5
        ' gives ChieCnt 25, ListStart in 0..24, and a last index of at most 28.
        If ChieCnt = 0 Then
            HC_ChieGet = -1
            Exit Function
        ElseIf ChieCnt > ikensu Then
            ChieCnt = ChieCnt - ikensu
            ListCnt = ikensu
        Else
            ListCnt = ChieCnt
        End If

        ' Randomize reseeds Rnd from the timer. Int(ChieCnt * Rnd()) yields 0 to ChieCnt−1 because
        ' Rnd is always below 1.
        Randomize()
        ListStart = Int(ChieCnt * Rnd())

        ' Line breaks in the filled template are removed, and items are joined with <br />, with
        ' none after the last one.
        For i = 0 To ListCnt - 1
            c_str = Replace(AV_ChieStyle, "＜質問＞", c_quest(ListStart + i))
            c_str = Replace(c_str, "＜回答＞", c_ans(ListStart + i))
            c_str = Replace(c_str, vbCrLf, "")
            If i <> ListCnt - 1 Then
                c_str = c_str & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & c_str
        Next i
        HC_ChieGet = 0
        Exit Function
' Any runtime error after the handler is armed lands here, and the caller sees -1.
ERR_HC_ChieGet:
        reader.Close()
        HC_ChieGet = -1
    End Function

    ''' <summary>
    ''' Searches the Fujisan.co.jp product web service for skey and renders up to ikensu products
    ''' with the AV_FujiStyle template, fetching each listed product's description through
    ''' HC_FujisanDesc. Returns 0 with the HTML in AV_sorce_str. Returns -1 when the partner code is
    ''' missing, nothing is found or an error occurs.
    ''' </summary>
    Public Function HC_FujisanGet(ByVal skey As String, ByVal ikensu As Integer)
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Fujisan.co.jpパートナーコード'"
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        Dim wReader As OleDbDataReader
        Dim ap As String
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        If ntos(wReader("アカウント")) <> "" Then
            ap = wReader("アカウント")
        Else
            wconn.Close()
            HC_FujisanGet = -1
            Exit Function
        End If


        Dim wcmd2 As New OleDbCommand()
        wcmd2.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd2.CommandText = strSQL
        Dim wReader2 As OleDbDataReader

        wReader2 = wcmd2.ExecuteReader()
        wReader2.Read()
        ' The Fujisan template takes ＜タイトル＞, ＜説明＞, ＜ＵＲＬ＞, ＜価格＞ and ＜ＩＭＧ＞.
        AV_FujiStyle = ntos(wReader2("Fujisanスタイル"))
        wconn.Close()

        Dim utf8 As Encoding = Encoding.GetEncoding("utf-8")

        Dim i As Integer
        Dim ListCnt As Long
        Dim ListStart As Integer
        Dim ListCnt2 As Integer

        Dim reader As XmlTextReader
        Dim url As String

        url = "http://ws.fujisan.co.jp/search/keyword?"
        url = url & "&query=" & System.Web.HttpUtility.UrlEncode(skey, utf8)
        url = url & "&category=3023"
        url = url & "&ap=" & ap
        reader = New XmlTextReader(url)
        On Error GoTo ERR_HC_FujisanGet

        ListCnt = 0
        ' Clears all six product arrays for slots 0 to 99 before parsing.
        Do
            fuji_scode(ListCnt) = ""
            fuji_title(ListCnt) = ""
            fuji_url(ListCnt) = ""
            fuji_img(ListCnt) = ""
            fuji_price(ListCnt) = ""
            fuji_desc(ListCnt) = ""
            ListCnt = ListCnt + 1
        Loop Until ListCnt > 99
        ListCnt = 0
        ' Fields can arrive in any order within a product and go into slot ListCnt. The Content
        ' element closes a product and advances the index, so fields that come after it belong to
        ' the next product.
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then
                If reader.Name = "ProductId" Then
                    fuji_scode(ListCnt) = reader.ReadString()
                End If
                If reader.Name = "ProductName" Then
                    fuji_title(ListCnt) = reader.ReadString()
                End If
                If reader.Name = "ProductUrl" Then
                    fuji_url(ListCnt) = reader.ReadString()
                End If
                If reader.Name = "ProductPrice" Then
                    fuji_price(ListCnt) = reader.ReadString()
                End If
                If reader.Name = "LargeImageUrl" Then
                    fuji_img(ListCnt) = reader.ReadString()
                End If
                If reader.Name = "Content" Then
                    ListCnt = ListCnt + 1
                End If
            End If
        Loop
        reader.Close()
        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        ' Same window rule as HC_ChieGet. Example: 12 found and ikensu 4 makes ListCnt 8, so
        ' ListStart falls in 0..7 and the highest index used is at most 10.
        If ListCnt = 0 Then
            HC_FujisanGet = -1
            Exit Function
        ElseIf ListCnt > ikensu Then
            ListCnt = ListCnt - ikensu
            ListCnt2 = ikensu
        Else
            ListCnt2 = ListCnt
        End If

        Randomize()
        ListStart = Int(ListCnt * Rnd())

        For i = 0 To ListCnt2 - 1
            c_str = Replace(AV_FujiStyle, "＜タイトル＞", fuji_title(ListStart + i))
            ' Each rendered item costs one more HTTP request to the product endpoint. An error
            ' raised there is caught by this function's handler, and the whole call returns -1.
            c_str = Replace(c_str, "＜説明＞", HC_FujisanDesc(fuji_scode(ListStart + i)))
            c_str = Replace(c_str, "＜ＵＲＬ＞", fuji_url(ListStart + i))
            ' Int drops any fraction before Format groups the thousands, so "1980" is shown with a
            ' thousands separator. A non-numeric price raises an error and sends the call to the
            ' handler.
            c_str = Replace(c_str, "＜価格＞", _
                Format(Int(fuji_price(ListStart + i)), "#,0."))
            c_str = Replace(c_str, "＜ＩＭＧ＞", fuji_img(ListStart + i))

            c_str = Replace(c_str, vbCrLf, "")

            If i <> ListCnt2 - 1 Then
                c_str = c_str & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & c_str
        Next i

        HC_FujisanGet = 0
        Exit Function
ERR_HC_FujisanGet:
        reader.Close()
        HC_FujisanGet = -1
    End Function

    ''' <summary>
    ''' Returns the text of the first Description element for product code scode, read from the
    ''' product web-service URL. If no such element appears, the initial value 0 is returned. No
    ''' handler is armed here, so a failed request is raised into the caller.
    ''' </summary>
    Public Function HC_FujisanDesc(ByVal scode As String)
        Dim ldesc As Object
        ldesc = 0

        Dim reader As XmlTextReader
        Dim url As String

        url = "http://ws.fujisan.co.jp/web-service-application/product/"
        url = url & scode
        reader = New XmlTextReader(url)

        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then
                If reader.Name = "Description" Then
                    ldesc = reader.ReadString()
                    Exit Do
                End If
            End If
        Loop
        reader.Close()
        HC_FujisanDesc = ldesc
    End Function

    ''' <summary>
    ''' Renders up to ikensu Google News RSS items for skey as linked titles followed by their
    ''' descriptions. lang 1 selects the Japanese interface, and any other value the English one.
    ''' Returns 0 with the HTML in AV_sorce_str, or -1 when no item is found or the feed fails.
    ''' </summary>
    Public Function HC_GetNews(ByVal skey As String, ByVal ikensu As Integer, ByVal lang As Integer) As Long
        Dim i As Integer

        Dim j As Long
        ' j starts at its default 0. The arrays are cleared before the handler is armed and before
        ' any request, so a failing call still leaves them empty.
        Do
            news_title(j) = ""
            news_link(j) = ""
            news_desc(j) = ""
            j = j + 1
        Loop Until j > 99

        On Error GoTo ERR_HC_GetNews
        Dim utf8 As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")

        Dim ListStart As Integer
        Dim ListCnt As Integer
        Dim reader As System.Xml.XmlTextReader
        Dim url As String
        If lang = 1 Then
            '日本語ニュース
            url = "http://news.google.com/news?hl=ja&ned=us&q="
        Else
            '英語ニュース
            url = "http://news.google.com/news?hl=en&ned=us&q="
        End If

        url = url & System.Web.HttpUtility.UrlEncode(skey, utf8)
        ' output=rss makes the service return an RSS document that XmlTextReader can walk.
        url = url & "&ie=UTF-8&output=rss&as_scoring=n&nolr=1"
        reader = New System.Xml.XmlTextReader(url)

        'テンプレート保存用変数
        Dim tstr As String

        j = 0
        ' contents stays False until the first item element, so the channel's own title, link and
        ' description are skipped. Within an item, description completes the entry and advances j,
        ' so title and link must come before it.
        Dim contents As Boolean = False
        Do While reader.Read()
            If reader.NodeType = System.Xml.XmlNodeType.Element Then

                If reader.Name = "item" Then
                    contents = True
                End If
                'titleタグ検索
                If reader.Name = "title" And contents = True Then
                    news_title(j) = reader.ReadString()
                End If
                'linkタグ検索
                If reader.Name = "link" And contents = True Then
                    news_link(j) = reader.ReadString()
                End If
                'descriptionタグ検索
                If reader.Name = "description" And contents = True Then
                    news_desc(j) = reader.ReadString()
                    j = j + 1

                End If
            End If
            ' At most 100 items are kept, matching the cleared slots 0 to 99.
            If j > 99 Then
                Exit Do
            End If

        Loop
        reader.Close()

        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        ' Window rule as in HC_ChieGet: with 40 items and ikensu 3, j becomes 37 and ListStart
        ' lies in 0..36.
        If j = 0 Then
            Return -1
        ElseIf j > ikensu Then
            j = j - ikensu
            ListCnt = ikensu
        Else
            ListCnt = j
        End If
        Randomize()
        ListStart = Int(j * Rnd())

        For i = 0 To ListCnt - 1
            ' Chr(34) supplies the double quotes around attribute values, so each item reads <a
            ' href="link" target="_self">title</a><br />description.
            tstr = "<a href=" & Chr(34) & news_link(ListStart + i)
            tstr = tstr & Chr(34) & " target=" & Chr(34) & "_self" & Chr(34) & ">"
            tstr = tstr & news_title(ListStart + i) & "</a><br />"
            tstr = tstr & news_desc(ListStart + i)
            If i <> ListCnt - 1 Then
                tstr = tstr & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & tstr
        Next

        Return 0
ERR_HC_GetNews:
        ' reader is tested for Nothing because this handler is armed before the reader is created,
        ' so an early error can arrive while it is still unset.
        If Not reader Is Nothing Then reader.Close()
        Return -1
    End Function

    ''' <summary>
    ''' Picks one random row from IT_0900_自動挿入文章 and places its 挿入文 in AV_sorce_str with ＜キーワード＞
    ''' replaced by skey. lmode 1 limits the rows to those whose 邦洋区分 is true, and any other value
    ''' to the rest. Returns -1 with an empty AV_sorce_str when no row matches. No handler is armed,
    ''' so database errors reach the caller.
    ''' </summary>
    Public Function HC_GetRmoji(ByVal skey As String, ByVal lmode As Long) As Long
        Dim wcnn As OleDbConnection
        wcnn = New OleDbConnection()
        wcnn.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wstr As String
        wstr = ""
        If lmode = 1 Then
            wstr = " Where 邦洋区分=true"
        Else
            wstr = " Where 邦洋区分<>true"
        End If

        strSQL = "Select * From IT_0900_自動挿入文章" & wstr
        ' Fill opens and closes the connection itself, which is why no explicit Open appears in
        ' this function.
        Dim dataAdapter As New OleDbDataAdapter(strSQL, wcnn)
        Dim data As New DataSet()
        dataAdapter.Fill(data, "IT_0900_自動挿入文章")
        Dim cnt As Integer
        Dim rndno As Integer
        cnt = data.Tables("IT_0900_自動挿入文章").Rows.Count
        AV_sorce_str = ""

        If cnt = 0 Then
            Return -1
        Else
            Randomize()
            ' Example: 4 matching rows give rndno 0 to 3, each equally likely.
            rndno = Int(cnt * Rnd())
            AV_sorce_str = Replace(data.Tables("IT_0900_自動挿入文章").Rows(rndno)("挿入文"), "＜キーワード＞", skey)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Reads an RSS search feed for skey and renders up to ikensu items with the shared AV_RSSStyle
    ''' template. lmode 0 uses the goo question search with the query encoded as EUC-JP, and lmode 1
    ''' uses the Hatena keyword search encoded as UTF-8. Any other lmode leaves the URL empty.
    ''' Returns 0 with the HTML in AV_sorce_str, or -1.
    ''' </summary>
    Public Function HC_GetOsiete(ByVal lmode As Long, ByVal skey As String, ByVal ikensu As Integer)
        Dim i As Integer
        Dim j As Long
        Dim url As String
        url = ""
        '===============================================
        'RSS変換形式取得
        '===============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd.CommandText = strSQL
        Dim wReader As OleDbDataReader
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        AV_RSSStyle = ntos(wReader("ブログRSSスタイル"))
        wconn.Close()

        If lmode = 0 Then
            'OKWave
            url = "http://oshiete.goo.ne.jp/search/search.php?status=select&MT="
            Dim enc_euc As Encoding = Encoding.GetEncoding("euc-jp")
            url = url + System.Web.HttpUtility.UrlEncode(skey, enc_euc)
            url = url + "&mt_opt=a&qatype=qa&sr=date&ct_select=0&ct0=&ct1=&ct2=&st=all&tf=all&dc=30&fr=1&rss=1"
        ElseIf lmode = 1 Then
            Dim enc_utf8 As Encoding = Encoding.GetEncoding("utf-8")
            url = "http://search.hatena.ne.jp/keyword?word="
            url = url + System.Web.HttpUtility.UrlEncode(skey, enc_utf8)
            url = url + "&mode=rss&page=1&ie=utf8"
        End If
        ' The rss arrays are cleared for slots 0 to 99 before the feed is read.
        j = 0
        Do
            rsstitle(j) = ""
            rsslink(j) = ""
            rssdescript(j) = ""
            j = j + 1
        Loop Until j > 99

        Dim reader As XmlTextReader
        Dim ListCnt As Integer
        Dim ListStart As Integer
        ' Armed before the reader is created, so the handler below checks reader for Nothing.
        On Error GoTo ERR_HC_GetOsiete
        reader = New XmlTextReader(url)
        j = 0
        Dim contents As Boolean = False
        ' The same item-flag parsing as HC_GetNews: nothing before the first item is stored, and
        ' description closes each entry.
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then

                If reader.Name = "item" Then
                    contents = True
                End If
                'titleタグ検索
                If reader.Name = "title" And contents = True Then
                    rsstitle(j) = reader.ReadString()
                End If
                'linkタグ検索
                If reader.Name = "link" And contents = True Then
                    rsslink(j) = reader.ReadString()
                End If
                'descriptionタグ検索
                If reader.Name = "description" And contents = True Then
                    rssdescript(j) = reader.ReadString()
                    j = j + 1
                End If
            End If
        Loop
        reader.Close()
        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""


        ' Window rule: with 20 entries and ikensu 6, j becomes 14, so ListStart is 0..13 and the
        ' last index is at most 18.
        If j = 0 Then
            HC_GetOsiete = -1
            Exit Function
        ElseIf j > ikensu Then
            j = j - ikensu
            ListCnt = ikensu
        Else
            ListCnt = j
        End If


        Randomize()
        ListStart = Int(j * Rnd())

        For i = 0 To ListCnt - 1
            ' The RSS template takes ＜ＵＲＬ＞, ＜タイトル＞ and ＜本文＞, filled from link, title and
            ' description.
            c_str = Replace(AV_RSSStyle, "＜ＵＲＬ＞", rsslink(ListStart + i))
            c_str = Replace(c_str, "＜タイトル＞", rsstitle(ListStart + i))
            c_str = Replace(c_str, "＜本文＞", rssdescript(ListStart + i))

            c_str = Replace(c_str, vbCrLf, "")

            If i <> ListCnt - 1 Then
                c_str = c_str & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & c_str
        Next i
        HC_GetOsiete = 0
        Exit Function
ERR_HC_GetOsiete:
        If Not reader Is Nothing Then reader.Close()
        HC_GetOsiete = -1
    End Function

    ''' <summary>
    ''' Collects blog search results for skey and renders up to ikensu of them with the shared RSS
    ''' template. lmode 0 uses Google blog search and lmode 1 uses Yahoo blog search. wfg picks the
    ''' parsing path: 1 downloads the feed as Shift-JIS text and cuts the tags out by position, and
    ''' 0 streams it through XmlTextReader. wfg is reused afterwards as the render loop counter.
    ''' </summary>
    Public Function HC_GetBlog(ByVal lmode As Long, ByVal skey As String, ByVal ikensu As Integer) As Long
        Dim j As Long
        Dim url As String
        url = ""
        '===============================================
        'RSSスタイル取得
        '===============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd.CommandText = strSQL
        Dim wReader As OleDbDataReader
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        ' Loads the shared RSS template that the render loop fills.
        AV_RSSStyle = ntos(wReader("ブログRSSスタイル"))
        wconn.Close()

        '配列初期化
        Dim lCnt As Long
        Dim wfg As Long
        lCnt = 0
        Do
            yg_title(lCnt) = ""
            yg_link(lCnt) = ""
            yg_desc(lCnt) = ""

            lCnt = lCnt + 1

        Loop Until lCnt > 99
        lCnt = 0
        Dim utf8 As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
        ' The Google URL requests newest-first results (tbs=sbd:1), 30 per page and RSS output.
        ' Only this branch sets wfg to 1.
        If lmode = 0 Then
            'GoogleBlog
            url = "http://www.google.co.jp/search?hl=ja&q="
            url = url + System.Web.HttpUtility.UrlEncode(skey, utf8)
            url = url + "&lr=lang_ja&ie=UTF-8&tbm=blg&tbs=sbd:1&num=30&output=rss"
            wfg = 1
        ElseIf lmode = 1 Then
            'YahooBlog
            url = "http://blog-search.yahoo.co.jp/rss?p="
            url = url + System.Web.HttpUtility.UrlEncode(skey, utf8)
            url = url + "&ei=UTF-8&from=ybs"
            wfg = 0
        End If

        'XmlTextReaderタグ抽出の方法だと正常取得できない
        'のでダウンロード後の抽出方式に変更(Googleだけ)
        If wfg = 1 Then
            On Error GoTo ERR_HC_GetBlog
            Dim senddata As String
            ' Mode 0 of HC_Getxml decodes the response as Shift-JIS and turns &lt;, &gt; and &amp;
            ' back into characters, so the tags searched for below are literal text.
            senddata = HC_Getxml(url, 0)
            Dim li1 As Integer
            li1 = 1
            lCnt = 0
            ' Each pass finds the next <item>, then the first <title>, <link> and <description>
            ' after it. li1 ends on the description, so the next search starts beyond the current
            ' item. The loop stops when no further <item> occurs.
            Do
                li1 = InStr(li1, senddata, "<item>")
                If li1 = 0 Then
                    Exit Do
                End If
                li1 = InStr(li1, senddata, "<title>")

                ' Mid starts just after the 7-character <title> tag and takes everything up to
                ' </title>. Example: with <title> at position 1 and </title> at 10, Mid(senddata,
                ' 8, 2) returns the two characters between them. <link> and <description> use
                ' their own tag lengths, 6 and 13.
                yg_title(lCnt) = Mid(senddata, li1 + 7, InStr(li1 + 7, senddata, "</title>") - li1 - 7)
                li1 = InStr(li1, senddata, "<link>")
                yg_link(lCnt) = Mid(senddata, li1 + 6, InStr(li1 + 6, senddata, "</link>") - li1 - 6)
                li1 = InStr(li1, senddata, "<description>")
                yg_desc(lCnt) = Mid(senddata, li1 + 13, InStr(li1 + 13, senddata, "</description>") - li1 - 13)

                lCnt = lCnt + 1
            Loop
        Else
            Dim reader As XmlTextReader
            reader = New XmlTextReader(url)
            On Error GoTo ERR_HC_GetBlog
            lCnt = 0
            Dim contents As Boolean = False
            ' The streaming branch keeps the item flag and the 100-item cap used by HC_GetNews.
            Do While reader.Read()
                If reader.NodeType = XmlNodeType.Element Then

                    If reader.Name = "item" Then
                        contents = True
                    End If
                    'titleタグ検索
                    If reader.Name = "title" And contents = True Then
                        yg_title(lCnt) = reader.ReadString()
                    End If
                    'linkタグ検索
                    If reader.Name = "link" And contents = True Then
                        yg_link(lCnt) = reader.ReadString()
                    End If
                    'descriptionタグ検索
                    If reader.Name = "description" And contents = True Then
                        yg_desc(lCnt) = reader.ReadString()
                        lCnt = lCnt + 1

                    End If
                End If
                If lCnt > 99 Then
                    Exit Do
                End If
            Loop
            reader.Close()

        End If

        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        ' Window rule: with 15 results and ikensu 5, lCnt becomes 10, so rns lies in 0..9 and
        ' indexes stay at most 13.
        If lCnt = 0 Then
            HC_GetBlog = -1
            Exit Function
        ElseIf lCnt > ikensu Then
            lCnt = lCnt - ikensu
            j = ikensu
        Else
            j = lCnt
        End If
        Dim rns As Integer
        Randomize()
        rns = Int(lCnt * Rnd())

        ' wfg is reused as the loop index, and j holds the number of items to emit.
        For wfg = 0 To j - 1
            c_str = Replace(AV_RSSStyle, "＜ＵＲＬ＞", yg_link(rns + wfg))
            c_str = Replace(c_str, "＜タイトル＞", yg_title(rns + wfg))
            c_str = Replace(c_str, "＜本文＞", yg_desc(rns + wfg))
            c_str = Replace(c_str, vbCrLf, "")
            If wfg <> j - 1 Then
                c_str = c_str & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & c_str
        Next wfg
        HC_GetBlog = 0
        Exit Function
ERR_HC_GetBlog:
        HC_GetBlog = -1
    End Function

    ''' <summary>
    ''' Downloads surl and returns the body as a string. lmode 0 decodes it as Shift-JIS, 1 as
    ''' EUC-JP and 2 as UTF-8, and five common HTML entities are turned back into characters. With
    ''' On Error Resume Next a failing step is skipped rather than raised, so callers get an empty
    ''' or missing string instead of an exception.
    ''' </summary>
    Public Function HC_Getxml(ByVal surl As String, ByVal lmode As Integer) As String
        On Error Resume Next

        ' DoEvents lets the form repaint and handle input before the blocking request.
        Application.DoEvents()
        Dim senddata As String, enc As System.Text.Encoding
        Dim myHttpWebRequest As System.Net.HttpWebRequest = CType(WebRequest.Create(surl), HttpWebRequest)
        ' GetResponse performs the request; an HTTP or network error here is skipped by Resume
        ' Next.
        Dim myHttpWebResponse As System.Net.HttpWebResponse = CType(myHttpWebRequest.GetResponse(), HttpWebResponse)
        If lmode = 0 Then
            enc = System.Text.Encoding.GetEncoding("shift-jis")
        ElseIf lmode = 1 Then
            enc = System.Text.Encoding.GetEncoding("euc-jp")
        ElseIf lmode = 2 Then
            enc = System.Text.Encoding.GetEncoding("utf-8")
        End If
        Dim myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
        Dim myStreamReader As New IO.StreamReader(myStream, enc)
        senddata = myStreamReader.ReadToEnd()
        ' A single decoding pass with &amp; done after &lt;, so "&amp;lt;" ends as "&lt;", not
        ' "<". Escaped markup in the page becomes live markup in the result.
        senddata = Replace(senddata, "&lt;", "<")
        senddata = Replace(senddata, "&gt;", ">")
        senddata = Replace(senddata, "&amp;", "&")
        senddata = Replace(senddata, "&nbsp;", " ")
        senddata = Replace(senddata, "&quot;", Chr(34))

        ' Closing the StreamReader also closes the underlying response stream.
        myStreamReader.Close()
        Return senddata
    End Function

    ''' <summary>
    ''' Reads a fixed podcast RSS feed whose query carries the stored affiliate ID and renders up to
    ''' ikensu items with the shared RSS template. Every item link is rewritten so that it carries
    ''' that ID. Returns 0 with the HTML in AV_sorce_str, or -1 when the ID is missing, nothing is
    ''' parsed or an error occurs.
    ''' </summary>
    Public Function HC_GetOnacle(ByVal ikensu As Integer) As Long
        Dim i As Integer
        Dim ListCnt As Integer
        Dim ListStart As Integer
        Dim j As Long
        Dim url As String
        url = ""
        Dim onAid As String
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wcmd As OleDbCommand
        Dim wReader As OleDbDataReader
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'グローバルキャッシュ'"
        wcmd = New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        If ntos(wReader("アカウント")) <> "" Then
            onAid = wReader("アカウント")
        Else
            wconn.Close()
            HC_GetOnacle = -1
            Exit Function
        End If
        ' This function closes the account connection and uses a separate connection for the
        ' options row.
        wconn.Close()

        '===============================================
        'RSS変換形式取得
        '===============================================
        Dim wconn2 As OleDbConnection
        wconn2 = New OleDbConnection()
        wconn2.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wcmd2 As OleDbCommand
        Dim wReader2 As OleDbDataReader
        wcmd2 = New OleDbCommand()
        wcmd2.Connection = wconn2
        strSQL = "Select * From IT_0500_オプション"
        wcmd2.CommandText = strSQL
        wconn2.Open()
        wReader2 = wcmd2.ExecuteReader()
        wReader2.Read()
        AV_RSSStyle = ntos(wReader2("ブログRSSスタイル"))
        wconn2.Close()
        '配列初期化

        j = 0
        Do
            yg_title(j) = ""
            yg_link(j) = ""
            yg_desc(j) = ""
            j = j + 1
        Loop Until j > 99
        Dim jwork As Integer

        Dim i1 As Integer
        url = "http://www.onacle.tv/podcast/rss.rdf"
        url = url & "?a_aid=" & onAid
        url = url & "&a_bid=229"
        Dim reader As XmlTextReader
        reader = New XmlTextReader(url)
        On Error GoTo ERR_HC_GetOnacle
        j = 0
        Dim contents As Boolean = False
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then

                If reader.Name = "item" Then
                    contents = True
                End If
                'titleタグ検索
                If reader.Name = "title" And contents = True Then
                    yg_title(j) = reader.ReadString()
                End If
                'linkタグ検索
                If reader.Name = "link" And contents = True Then
                    'リンク文字列にIDが埋込済なので作成しなおし
                    yg_link(j) = reader.ReadString()
                    ' The a_aid value in each link is replaced by the stored ID, keeping
                    ' everything from &a_bid= on. Example: for x?a_aid=OLD&a_bid=229, a_aid= is
                    ' found at 3, so i1 is 8 and the prefix is x?a_aid=. &a_bid= is at 12, so the
                    ' result is x?a_aid= plus the ID plus &a_bid=229.
                    i1 = InStr(yg_link(j), "a_aid=") + 5
                    Dim lstr As String = Mid(yg_link(j), 1, i1)
                    jwork = InStr(i1, yg_link(j), "&a_bid=")
                    lstr = lstr & onAid & Mid(yg_link(j), jwork)
                    yg_link(j) = lstr
                End If
                'descriptionタグ検索
                If reader.Name = "description" And contents = True Then
                    yg_desc(j) = reader.ReadString()
                    j = j + 1
                End If
            End If
            ' At most 100 items are parsed, matching the cleared slots.
            If j > 99 Then
                Exit Do
            End If
        Loop
        reader.Close()

        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        ' Nested window rule: when more than ikensu items exist, j becomes found−ikensu and the
        ' listed count is the smaller of ikensu and that remainder. Example: 8 found and ikensu 5
        ' give j 3, ListCnt 3 and ListStart 0..2, so the highest index is 4.
        If j = 0 Then
            Return -1
        ElseIf j > ikensu Then
            j = j - ikensu
            If j > ikensu Then
                ListCnt = ikensu
            Else
                ListCnt = j
            End If
        Else
            ListCnt = j
        End If
        Randomize()
        ListStart = Int(j * Rnd())

        For i = 0 To ListCnt - 1
            c_str = Replace(AV_RSSStyle, "＜ＵＲＬ＞", yg_link(ListStart + i))
            c_str = Replace(c_str, "＜タイトル＞", yg_title(ListStart + i))
            c_str = Replace(c_str, "＜本文＞", yg_desc(ListStart + i))
            c_str = Replace(c_str, vbCrLf, "")
            If i <> ListCnt - 1 Then
                c_str = c_str & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & c_str
        Next i
        Return 0
ERR_HC_GetOnacle:
        ' On error the reader is closed and -1 returned.
        reader.Close()
        Return -1
    End Function

    ''' <summary>
    ''' Scrapes the search.asg.to result page for skey line by line, taking each line that contains
    ''' &lt;h3&gt; as one hit. Up to ikensu hits are rendered as an embedded player script plus a
    ''' title through the AV_AsgStyle template. No error handler is armed, so network and parsing
    ''' errors reach the caller. Returns 0 with the HTML in AV_sorce_str, or -1 when no hit is
    ''' found.
    ''' </summary>
    Public Function HC_GetAsg(ByVal skey As String, ByVal ikensu As Integer) As Long
        Dim i1, i3, i4 As Integer
        Dim lp As Long
        Dim ListCnt2 As Long
        Dim listStart As Integer
        Dim listCnt3 As Integer

        Dim url As String
        Dim [cStr] As String
        Dim jsStr As String
        Dim objStr As String
        url = ""

        '===============================================
        'asgスタイル取得
        '===============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd.CommandText = strSQL
        Dim wReader As OleDbDataReader
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        ' The template takes ＜オブジェクト＞ for the player script and ＜タイトル＞ for the title.
        AV_AsgStyle = ntos(wReader("アゲサゲスタイル"))
        wconn.Close()

        '配列初期化

        lp = 0
        Do
            asg_title(lp) = ""
            asg_mid(lp) = ""
            lp = lp + 1
        Loop Until lp > 99

        ' The query is encoded and the page decoded as EUC-JP.
        Dim enc_euc As Encoding = Encoding.GetEncoding("euc-jp")
        url = "http://search.asg.to/search?q="
        url = url + System.Web.HttpUtility.UrlEncode(skey, enc_euc)

        Dim mywebrequest As System.Net.HttpWebRequest

        ' WebRequest.Create returns the base type, and the assignment narrows it to
        ' HttpWebRequest, which matches because the URL uses http.
        mywebrequest = WebRequest.Create(url)

        Dim myHttpWebResponse As System.Net.HttpWebResponse = mywebrequest.GetResponse()

        Dim myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
        ' The page is decoded with the same EUC-JP encoding used for the query.
        Dim mySr As New IO.StreamReader(myStream, enc_euc)
        Dim resdata As String
        resdata = ""
        lp = 0
        ' Peek below zero marks the end of the stream. Because lines are read one at a time, a hit
        ' is only recognised when <h3> and its </a> share a line.
        Do While mySr.Peek() >= 0
            [cStr] = mySr.ReadLine()
            i1 = InStr([cStr], "<h3>")
            If i1 > 0 Then
                ' Skip the 4 characters of <h3>. The fragment handed on runs from there to just
                ' before the first </a> of the line. Example: a line starting <h3><a
                ' href=...>T</a> gives i1 5, and the fragment is <a href=...>T.
                i1 = i1 + 4
                i3 = InStr([cStr], "</a>")
                i4 = i3 - i1
                resdata = Mid([cStr], i1, i4)
                ' lp advances even when HC_SetAsg finds no mcd value, in which case that slot
                ' keeps its empty id and title.
                HC_SetAsg(lp, resdata)
                lp = lp + 1
            End If
        Loop
        mySr.Close()
        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        ' Nested window rule as in HC_GetOnacle: with 7 hits and ikensu 3, lp becomes 4, 3 items
        ' are listed and listStart is 0..3.
        If lp = 0 Then
            HC_GetAsg = -1
            Exit Function
        ElseIf lp > ikensu Then
            lp = lp - ikensu
            If lp > ikensu Then
                ListCnt2 = ikensu
            Else
                ListCnt2 = lp
            End If
        Else
            ListCnt2 = lp
        End If

        Randomize()
        listStart = Int(lp * Rnd())
        ' Player script template: ＜ＩＤ＞ is replaced per item by the extracted id, and the filled
        ' script then goes into the style's ＜オブジェクト＞ slot.
        jsStr = "<script type=""text/javascript"" src=""http://asg.to/js/past_uraui.js""></script>" & _
            "<script type=""text/javascript"">" & _
            "Purauifla(""mcd=＜ＩＤ＞"", 450, 372);" & _
            "</script>"
        For listCnt3 = 0 To ListCnt2 - 1

            objStr = Replace(jsStr, "＜ＩＤ＞", asg_mid(listStart + listCnt3))
            [cStr] = Replace(AV_AsgStyle, "＜オブジェクト＞", objStr)
            [cStr] = Replace([cStr], "＜タイトル＞", asg_title(listStart + listCnt3))
            [cStr] = Replace([cStr], vbCrLf, "")
            If listCnt3 <> ListCnt2 - 1 Then
                [cStr] = [cStr] + "<br />"
            End If
            AV_sorce_str = AV_sorce_str & [cStr]
        Next listCnt3
        HC_GetAsg = (0)

    End Function

    ''' <summary>
    ''' Extracts the mcd id and the title attribute from one result fragment into slot ino of
    ''' asg_mid and asg_title. Returns -1 without touching the slot when ?mcd= is absent, otherwise
    ''' 0.
    ''' </summary>
    Public Function HC_SetAsg(ByVal ino As Long, ByVal sstr As String) As Long

        Dim i1, i2 As Integer
        Dim i3 As Long
        i1 = InStr(sstr, "?mcd=")
        If i1 = 0 Then
            HC_SetAsg = -1
            Exit Function
        End If
        ' The id runs from just after the 5-character ?mcd= to the next double quote. Example: in
        ' x?mcd=ab", ?mcd= is at 2 and the quote at 9, so Mid takes 9−2−5 = 2 characters starting
        ' at 7, giving ab.
        i2 = InStr(i1 + 1, sstr, Chr(34))
        i3 = i2 - i1 - 5
        asg_mid(ino) = Mid(sstr, i1 + 5, i3)

        ' +7 skips title= and its opening quote. The title then ends at the next double quote.
        i1 = InStr(i2 + 1, sstr, "title=") + 7
        i2 = InStr(i1, sstr, Chr(34))
        i3 = i2 - i1
        asg_title(ino) = Mid(sstr, i1, i3)

        HC_SetAsg = (0)
    End Function

    ''' <summary>
    ''' Queries the local IT_4000_アペックス作品 table for works that contain every space-separated word of
    ''' skey in title, description or category, and none of the words of jkey. Up to ikensu rows are
    ''' rendered with the AV_ApexStyle template, with affiliate links built from the stored ID.
    ''' Returns 0, or -1 when the ID is missing or no row matches. No error handler is armed.
    ''' </summary>
    Public Function HC_GetApex(ByVal skey As String, ByVal jkey As String, ByVal ikensu As Integer) As Long
        Dim i As Integer
        Dim ListStart As Integer
        Dim listCnt As Integer
        Dim linkurl As String
        Dim [cStr] As String
        [cStr] = ""

        ' Word list shared by the include and exclude passes; slots 0 to 99 are cleared before
        ' each pass.
        Dim keywd(100) As String

        Dim i1 As Integer
        Dim i2 As Integer
        i1 = 1
        i2 = 1

        Dim j As Long

        '===============================================
        'DB接続
        '===============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString

        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'アペックスID'"
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL

        Dim accountID As String
        wconn.Open()
        Dim wReader As OleDbDataReader
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        If ntos(wReader("アカウント")) <> "" Then
            accountID = wReader("アカウント")
        Else
            wconn.Close()
            HC_GetApex = -1
            Exit Function
        End If

        '===============================================
        'スタイルを取得
        '===============================================
        wconn.Close()

        ' The connection was closed after the account lookup and is reopened for the options
        ' query. The data adapter later uses the same connection and opens it as needed.
        Dim wcmd2 As New OleDbCommand()
        wcmd2.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd2.CommandText = strSQL
        Dim wReader2 As OleDbDataReader
        wconn.Open()
        wReader2 = wcmd2.ExecuteReader()
        wReader2.Read()
        AV_ApexStyle = ntos(wReader2("アペックススタイル"))
        wconn.Close()
        '配列初期化

        j = 0
        Do
            keywd(j) = ""
            j = j + 1
        Loop Until j > 99

        ' Full-width spaces are folded to ASCII spaces so that either kind of space separates
        ' words.
        skey = Trim(skey)
        skey = Replace(skey, "　", " ")
        j = 0
        ' Split on single spaces: i1 finds the next space, the word runs from i2 to just before
        ' it, and both then move past it. The text after the last space is the final word.
        ' Example: a bc d gives a, bc and d. Two spaces in a row produce an empty word, which ends
        ' the AND chain built below.
        Do
            i1 = InStr(i1, skey, " ")
            If i1 = 0 Then
                keywd(j) = Mid(skey, i2)
                Exit Do
            Else
                keywd(j) = Mid(skey, i2, i1 - i2)
                i2 = i1 + 1
                i1 = i1 + 1
            End If
            j = j + 1
        Loop Until j > 99

        Dim wstr As String
        Dim wParams As New List(Of String)
        ' OLE DB binds ? placeholders by position, so wParams must be added in exactly the order
        ' the ? marks appear. Each group of three Likes takes three copies of %word%.
        wstr = "(タイトル Like ?"
        wstr = wstr & " Or 紹介文 Like ?"
        wstr = wstr & " Or カテゴリ Like ?)"
        For i = 1 To 3
            ' An empty skey leaves keywd(0) empty, so the pattern becomes %% and the first group
            ' matches any row with a non-null field.
            wParams.Add("%" & keywd(0) & "%")
        Next i
        j = 1
        Do
            If keywd(j) = "" Then
                Exit Do
            End If
            wstr = wstr & " And (タイトル Like ?"
            wstr = wstr & " Or 紹介文 Like ?"
            wstr = wstr & " Or カテゴリ Like ?)"
            For i = 1 To 3
                wParams.Add("%" & keywd(j) & "%")
            Next i
            j = j + 1
        Loop Until j > 99

        '除外KW（複数対応）処理
        If jkey <> "" Then


            j = 0
            Do
                keywd(j) = ""
                j = j + 1
            Loop Until j > 99

            i1 = 1
            i2 = 1

            jkey = Trim(jkey)
            jkey = Replace(jkey, "　", " ")
            j = 0
            Do
                i1 = InStr(i1, jkey, " ")
                If i1 = 0 Then
                    keywd(j) = Mid(jkey, i2)
                    Exit Do
                Else
                    keywd(j) = Mid(jkey, i2, i1 - i2)
                    i2 = i1 + 1
                    i1 = i1 + 1
                End If
                j = j + 1
            Loop Until j > 99

            wstr = wstr & " And (タイトル Not Like ?"
            wstr = wstr & " And 紹介文 Not Like ?"
            wstr = wstr & " And カテゴリ Not Like ?)"
            For i = 1 To 3
                wParams.Add("%" & keywd(0) & "%")
            Next i
            j = 1
            Do
                If keywd(j) = "" Then
                    Exit Do
                End If
                wstr = wstr & " And (タイトル Not Like ?"
                wstr = wstr & " And 紹介文 Not Like ?"
                wstr = wstr & " And カテゴリ Not Like ?)"
                For i = 1 To 3
                    wParams.Add("%" & keywd(j) & "%")
                Next i
                j = j + 1
            Loop Until j > 99

        End If

        strSQL = "Select * From IT_4000_アペックス作品 Where " & wstr

        Dim wDataAdapter As New OleDbDataAdapter(strSQL, wconn)
        For i = 0 To wParams.Count - 1
            ' The names p0, p1 and so on are labels only; the values bind in list order.
            wDataAdapter.SelectCommand.Parameters.AddWithValue("p" & i, wParams(i))
        Next i
        Dim wData As New DataSet()
        wDataAdapter.Fill(wData, "IT_4000_アペックス作品")

        ' Fill opens the connection, runs the filtered SELECT and closes it again.
        listCnt = wData.Tables("IT_4000_アペックス作品").Rows.Count
        '取得件数が0件のとき
        If listCnt = 0 Then
            HC_GetApex = -1
            Exit Function
        End If


        Dim utf8 As Encoding = Encoding.GetEncoding("utf-8")

        Dim clistCnt As Integer
        Dim listCnt2 As Integer
        AV_sorce_str = ""

        ' Nested window rule: with 10 rows and ikensu 4, listCnt becomes 6, so 4 rows are listed
        ' and ListStart is 0..5.
        If listCnt > ikensu Then
            listCnt = listCnt - ikensu
            If listCnt > ikensu Then
                clistCnt = ikensu
            Else
                clistCnt = listCnt
            End If
        Else
            clistCnt = listCnt
        End If

        Randomize()
        ListStart = Int(listCnt * Rnd())
        Dim pageurl As String

        For listCnt2 = 0 To clistCnt - 1

            ''2009-04-27 以下３行変更
            pageurl = Replace(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("商品URL"), "http://", "http://click.") & accountID & "-01"
            linkurl = Replace(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("商品URL"), "http://", "http://ad.") & "1/" & accountID & "-01"
            linkurl = Replace(linkurl, "/ppv/", "/affimage/")
            linkurl = Replace(linkurl, "/month/", "/affimage/")
            linkurl = Replace(linkurl, "/soft/", "/affimage/")
            [cStr] = Replace(AV_ApexStyle, "＜ＵＲＬ＞", pageurl)
            [cStr] = Replace([cStr], "＜タイトル＞", wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("タイトル"))
            [cStr] = Replace([cStr], "＜ＩＭＧ＞", linkurl)
            ''''2009-04-26 修正完了
            [cStr] = Replace([cStr], "＜説明＞", wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("紹介文"))
            ' Int drops any fraction before Format adds thousands separators; an empty or
            ' non-numeric 価格 raises an error.
            [cStr] = Replace([cStr], "＜価格＞", _
                Format(Int(ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("価格"))), "#,0."))

            Dim linkstr As String
            ' Performer, maker, label and category each get a keyword link with the UTF-8-encoded
            ' value and the same ID plus -01 suffix. An empty field gives an empty keyword
            ' segment.
            linkstr = "http://click.duga.jp/keyword/" & System.Web.HttpUtility.UrlEncode(ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("出演者")), utf8) & "/" & accountID & "-01"
            [cStr] = Replace([cStr], "＜出演者リンク＞", linkstr)
            [cStr] = Replace([cStr], "＜出演者＞", ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("出演者")))

            linkstr = "http://click.duga.jp/keyword/" & System.Web.HttpUtility.UrlEncode(ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("メーカー名")), utf8) & "/" & accountID & "-01"
            [cStr] = Replace([cStr], "＜メーカーリンク＞", linkstr)
            [cStr] = Replace([cStr], "＜メーカー＞", ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("メーカー名")))

            linkstr = "http://click.duga.jp/keyword/" & System.Web.HttpUtility.UrlEncode(ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("レーベル名")), utf8) & "/" & accountID & "-01"
            [cStr] = Replace([cStr], "＜レーベルリンク＞", linkstr)
            [cStr] = Replace([cStr], "＜レーベル＞", ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("レーベル名")))

            linkstr = "http://click.duga.jp/keyword/" & System.Web.HttpUtility.UrlEncode(ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("カテゴリ")), utf8) & "/" & accountID & "-01"
            [cStr] = Replace([cStr], "＜カテゴリリンク＞", linkstr)
            [cStr] = Replace([cStr], "＜カテゴリ＞", ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("カテゴリ")))

            [cStr] = Replace([cStr], "＜作品番号＞", ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("商品ID")))
            [cStr] = Replace([cStr], "＜配信開始日＞", ntos(wData.Tables("IT_4000_アペックス作品").Rows(ListStart + listCnt2)("公開開始日")))
            ' Line breaks are removed, and rows are joined with <br />, none after the last.
            [cStr] = Replace([cStr], vbCrLf, "")
            If listCnt2 <> clistCnt - 1 Then
                [cStr] = [cStr] & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & [cStr]

        Next listCnt2

        HC_GetApex = 0
        ' Clearing and disposing releases the filled table and the adapter; wconn is disposed
        ' last.
        wData.Tables("IT_4000_アペックス作品").Clear()
        wDataAdapter.Dispose()
        wData.Dispose()
        wcmd2.Dispose()
        wconn.Dispose()


    End Function

    ''' <summary>
    ''' Downloads a page as Shift-JIS and returns the first image URL ending in 240x180.jpg, or an
    ''' empty string if no line contains it. No error handler is armed.
    ''' </summary>
    Public Function HC_GetApeximg(ByVal surl As String) As String
        Dim i1, i2 As Integer
        Dim [cStr] As String
        Dim cnt As Integer
        Dim str As String

        Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("shift_jis")

        Dim mywebrequest As System.Net.HttpWebRequest

        mywebrequest = WebRequest.Create(surl)

        Dim myHttpWebResponse As System.Net.HttpWebResponse = mywebrequest.GetResponse()

        Dim myStream As IO.Stream = myHttpWebResponse.GetResponseStream()
        Dim mySr As New IO.StreamReader(myStream, sjis)
        Dim resdata As String
        resdata = ""
        Do While mySr.Peek() >= 0
            str = mySr.ReadLine()
            i1 = InStr(str, "240x180.jpg")
            If i1 > 0 Then
                i2 = InStr(str, "http://")
                cnt = i1 + 11 - i2

                [cStr] = Mid(str, i2, cnt)
                resdata = [cStr]
                Exit Do
            End If
        Loop
        mySr.Close()

        Return resdata
    End Function

    ''' <summary>
    ''' English-language blog search: lmode 0 reads the Google blog search feed in English and lmode
    ''' 1 the Yahoo blog feed, both through XmlTextReader. Up to ikensu items are rendered with the
    ''' shared RSS template. Returns 0 with the HTML in AV_sorce_str, or -1.
    ''' </summary>
    Public Function HC_GetBlog_US(ByVal lmode As Long, ByVal skey As String, ByVal ikensu As Integer) As Long
        Dim i As Integer
        Dim j As Long
        Dim url As String
        url = ""

        '=============================================
        'RSS変換形式取得
        '=============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wcmd As OleDbCommand
        Dim wReader As OleDbDataReader
        wcmd = New OleDbCommand()
        wcmd.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        AV_RSSStyle = ntos(wReader("ブログRSSスタイル"))
        wconn.Close()

        '配列初期化
        j = 0
        Do
            yg_title(j) = ""
            yg_link(j) = ""
            yg_desc(j) = ""
            j = j + 1
        Loop Until j > 99

        Dim utf8 As System.Text.Encoding = Encoding.GetEncoding("utf-8")
        If lmode = 0 Then
            'GoogleBlog
            url = "http://blogsearch.google.com/blogsearch_feeds?hl=en&q="
            url = url + System.Web.HttpUtility.UrlEncode(skey, utf8)
            ' The Google query asks for English results, date scoring, up to 30 items and RSS
            ' output.
            url = url + "&lr=lang_en&scoring=d&ie=UTF-8&num=30&output=rss"
        ElseIf lmode = 1 Then
            'YahooBlog
            url = "http://blog-search.yahoo.co.jp/rss?p="
            url = url + System.Web.HttpUtility.UrlEncode(skey, utf8)
            url = url + "&ei=UTF-8&from=ybs"
        End If
        Dim reader As XmlTextReader
        reader = New XmlTextReader(url)
        On Error GoTo ERR_HC_GetBlog_US
        j = 0
        Dim contents As Boolean = False
        ' The same item-flag parsing and 100-item cap as HC_GetNews.
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then

                If reader.Name = "item" Then
                    contents = True
                End If
                'titleタグ検索
                If reader.Name = "title" And contents = True Then
                    yg_title(j) = reader.ReadString()
                End If
                'linkタグ検索
                If reader.Name = "link" And contents = True Then
                    yg_link(j) = reader.ReadString()
                End If
                'descriptionタグ検索
                If reader.Name = "description" And contents = True Then
                    yg_desc(j) = reader.ReadString()
                    j = j + 1
                End If
            End If
            If j > 99 Then
                Exit Do
            End If
        Loop
        reader.Close()
        'ウェブサイトからではなく情報が取得できているかをチェック
        AV_sorce_str = ""

        ' Window rule: with 30 items and ikensu 5, j becomes 25, so rns lies in 0..24. i then
        ' holds the number of items to emit.
        If j = 0 Then
            HC_GetBlog_US = -1
            Exit Function
        ElseIf j > ikensu Then
            j = j - ikensu
            i = ikensu
        Else
            i = j
        End If

        Dim rns As Integer
        Randomize()
        rns = Int(j * Rnd())

        ' j is reused as the loop index, with rns as the random start.
        For j = 0 To i - 1
            c_str = Replace(AV_RSSStyle, "＜ＵＲＬ＞", yg_link(rns + j))
            c_str = Replace(c_str, "＜タイトル＞", yg_title(rns + j))
            c_str = Replace(c_str, "＜本文＞", yg_desc(rns + j))
            c_str = Replace(c_str, vbCrLf, "")
            If j <> i - 1 Then
                c_str = c_str & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & c_str
        Next j

        Return 0
ERR_HC_GetBlog_US:
        reader.Close()
        Return -1
    End Function

    ''' <summary>
    ''' Searches the YouTube data feed for skey and embeds one randomly chosen video, at the size
    ''' named by ssize, into the AV_YoutubeStyle template. Returns 0 with the HTML in AV_sorce_str,
    ''' or -1 when no entry is parsed or the feed fails.
    ''' </summary>
    Public Function HC_GetYoutube(ByVal skey As String, ByVal ssize As String) As Long
        Dim url As String

        '=============================================
        'RSS変換形式取得
        '=============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim wcmd As OleDbCommand
        Dim wReader As OleDbDataReader
        wcmd = New OleDbCommand()
        wcmd.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        AV_YoutubeStyle = ntos(wReader("Youtubeスタイル"))
        wconn.Close()

        '検索キーワードを実行
        Dim utf8 As System.Text.Encoding = Encoding.GetEncoding("utf-8")
        Dim k As Integer
        Dim l As Long
        Dim reader As XmlTextReader
        url = "http://gdata.youtube.com/feeds/api/videos?"
        url = url & "&vq=" & System.Web.HttpUtility.UrlEncode(skey, utf8)
        url = url & "&start-index=1"
        ' At most 30 entries are requested, starting from the first.
        url = url & "&max-results=30"
        '配列初期化
        l = 0
        Do
            you_id(l) = ""
            you_title(l) = ""
            you_url(l) = ""
            l = l + 1
        Loop Until l > 99
        l = 0
        reader = New XmlTextReader(url)
        On Error GoTo ERR_HC_GetYoutube
        Dim contents As Boolean
        contents = False
        l = 0
        ' Entries are tracked by start and end tags. Inside <entry>, id and title fill slot l, and
        ' </entry> builds the watch URL, resets the flag and advances l. The feed's own id and
        ' title come before any entry and are skipped.
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then
                If reader.Name = "entry" Then
                    contents = True
                End If
                If (reader.Name = "id") And contents = True Then
                    you_id(l) = reader.ReadString()
                    ' GetFileName keeps the last path segment, so an id such as .../videos/abc123
                    ' yields abc123.
                    you_id(l) = IO.Path.GetFileName(you_id(l))
                End If
                If (reader.Name = "title") And contents = True Then
                    you_title(l) = reader.ReadString()
                End If
            End If
            If reader.NodeType = XmlNodeType.EndElement Then
                If reader.Name = "entry" Then
                    you_url(l) = "http://www.youtube.com/watch?v=" & you_id(l) & "&feature=youtube_gdata"
                    contents = False
                    l = l + 1
                End If
            End If
            If l > 99 Then
                Exit Do
            End If
        Loop
        reader.Close()
        AV_sorce_str = ""
        If l = 0 Then
            HC_GetYoutube = -1
            Exit Function
        End If

        Randomize()
        ' Only one item is shown. k ranges over 0 to l−1, which always falls within the parsed
        ' entries.
        k = Int(l * Rnd())

        Dim myData As String
        Dim oStr1 As String
        Dim oStr2 As String
        myData = ""
        oStr1 = ""
        oStr2 = ""
        ' Only the three listed sizes are recognised; any other ssize leaves width and height
        ' empty in the markup.
        Select Case ssize
            Case "425*344"
                oStr1 = "425"
                oStr2 = "344"
            Case "300*244"
                oStr1 = "300"
                oStr2 = "244"
            Case "200*162"
                oStr1 = "200"
                oStr2 = "162"
        End Select
        c_str = Replace(AV_YoutubeStyle, "＜タイトル＞", you_title(k))
        ' The markup pairs an object element with movie, allowFullScreen and allowscriptaccess
        ' params and an embed element, both pointing at the same video id and size.
        myData = "<object width=" & Chr(34) & oStr1 & Chr(34) & " height=" & Chr(34) & oStr2 & Chr(34) & " >"
        myData = myData & "<param name=" & Chr(34) & "movie" & Chr(34) & " value="
        myData = myData & Chr(34) & "http://www.youtube.com/v/" & you_id(k) & "&hl=ja_JP&fs=1&" & Chr(34) & "></param>"
        myData = myData & "<param name=" & Chr(34) & "allowFullScreen" & Chr(34) & " value=" & Chr(34) & "true" & Chr(34) & "></param>"
        myData = myData & "<param name=" & Chr(34) & "allowscriptaccess" & Chr(34) & " value=" & Chr(34) & "always" & Chr(34) & "></param>"
        myData = myData & "<embed src=" & Chr(34) & "http://www.youtube.com/v/" & _
            you_id(k) & "&hl=ja_JP&fs=1&" & Chr(34) & " type=" & Chr(34) & "application/x-shockwave-flash" & Chr(34) & " allowscriptaccess=" & Chr(34) & _
            "always" & Chr(34) & " allowfullscreen=" & Chr(34) & "true" & Chr(34) & " width=" & Chr(34) & oStr1 & Chr(34) & " height=" & Chr(34) & oStr2 & Chr(34) & "></embed></object>"
        c_str = Replace(c_str, "＜オブジェクト＞", myData)
        c_str = Replace(c_str, vbCrLf, "")
        AV_sorce_str = AV_sorce_str & c_str

        Return 0
ERR_HC_GetYoutube:
        reader.Close()
        Return -1
    End Function
    ''' <summary>
    ''' Calls the Rakuten item search API with the stored developer and affiliate IDs and renders up
    ''' to ikensu of at most 30 items with the AV_RakuStyle template. Names and captions are cut to
    ''' AV_titlemax and AV_setumeimax characters. Returns 0 with the HTML in AV_sorce_str, or -1
    ''' when an ID is missing, nothing is found or an error occurs.
    ''' </summary>
    Public Function HC_SrcRakuten(ByVal skey As String, ByVal ikensu As Integer) As Long
        '楽天検索
        Dim i As Integer
        Dim ListStart As Integer
        Dim ListCnt As Integer
        Dim ListCnt2 As Integer

        Dim wstr As String

        Dim j As Long
        '配列初期化

        j = 0
        Do
            raku_name(j) = ""
            raku_caption(j) = ""
            raku_url(j) = ""
            raku_img(j) = ""
            raku_price(j) = ""
            raku_review(j) = ""
            raku_rcnt(j) = ""
            j = j + 1
        Loop Until j > 99

        '===============================================
        'DB接続
        '===============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        'Select文の記述
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like '楽天ディベロッパーID'"
        '===============================================
        'DB接続キーキーワードマスタの抽出
        '===============================================
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL

        '楽天デベロッパー接続キー
        Dim rakDevID As String
        wconn.Open()
        Dim wReader As OleDbDataReader
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        If ntos(wReader("アカウント")) <> "" Then
            rakDevID = wReader("アカウント")
        Else
            wconn.Close()
            HC_SrcRakuten = -1
            Exit Function
        End If

        '楽天アフリエイト接続キー
        Dim rakAfID As String
        ' The connection is closed and reopened so that the same command object can run the
        ' affiliate ID lookup.
        wconn.Close()
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like '楽天アフィリエイトID'"
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        If ntos(wReader("アカウント")) <> "" Then
            rakAfID = wReader("アカウント")
        Else
            wconn.Close()
            HC_SrcRakuten = -1
            Exit Function
        End If

        '===============================================
        'スタイルを取得
        '===============================================

        Dim wcmd2 As New OleDbCommand()
        wcmd2.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd2.CommandText = strSQL
        Dim wReader2 As OleDbDataReader

        wReader2 = wcmd2.ExecuteReader()
        wReader2.Read()
        AV_RakuStyle = ntos(wReader2("楽天スタイル"))
        wconn.Close()

        '===============================================
        Dim utf8 As Encoding = Encoding.GetEncoding("utf-8")


        Dim reader As XmlTextReader
        Dim url As String
        url = "http://api.rakuten.co.jp/rws/1.11/rest?"
        url = url & "developerId=" & rakDevID
        url = url & "&affiliateId=" & rakAfID
        url = url & "&operation=ItemSearch"
        ' The fixed parameters ask for available items that have images, and hits=30 with page=1
        ' limits the result to the first 30.
        url = url & "&version=2007-10-25&availability=1&orFlag=0&imageFlag=1&carrier=0"
        url = url & "&keyword=" & System.Web.HttpUtility.UrlEncode(skey, utf8)
        url = url & "&hits=30"
        url = url & "&page=1"
        reader = New XmlTextReader(url)
        On Error GoTo Err_HC_SrcRaku

        '検索結果保留用
        ListCnt = 0
        ' All fields of an item go into slot ListCnt. reviewAverage is the element that closes the
        ' item and advances the index, so it must be the last field read for each item.
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then
                If reader.Name = "itemName" Then
                    raku_name(ListCnt) = reader.ReadString()
                    ' Example: with AV_titlemax "40", a 55-character name is cut to its first 40
                    ' characters; shorter names are kept whole.
                    If Len(raku_name(ListCnt)) > CDbl(AV_titlemax) Then
                        raku_name(ListCnt) = Mid(raku_name(ListCnt), 1, CInt(AV_titlemax))
                    End If
                End If
                If reader.Name = "itemCaption" Then
                    raku_caption(ListCnt) = reader.ReadString()
                    If Len(raku_caption(ListCnt)) > CDbl(AV_setumeimax) Then
                        raku_caption(ListCnt) = Mid(raku_caption(ListCnt), 1, CInt(AV_setumeimax))
                    End If
                End If
                If reader.Name = "affiliateUrl" Then
                    raku_url(ListCnt) = reader.ReadString()
                End If

                If reader.Name = "mediumImageUrl" Then
                    raku_img(ListCnt) = reader.ReadString()
                End If
                If reader.Name = "itemPrice" Then
                    raku_price(ListCnt) = reader.ReadString()
                End If
                If reader.Name = "reviewCount" Then
                    raku_rcnt(ListCnt) = reader.ReadString()
                End If

                If reader.Name = "reviewAverage" Then
                    raku_review(ListCnt) = reader.ReadString()
                    ListCnt = ListCnt + 1
                End If
            End If
        Loop
        reader.Close()

        AV_sorce_str = ""
        ' Window rule: with 30 items and ikensu 3, ListCnt becomes 27 and ListStart is 0..26.
        If ListCnt = 0 Then
            Return -1
        ElseIf ListCnt > ikensu Then
            ListCnt = ListCnt - ikensu
            ListCnt2 = ikensu
        Else
            ListCnt2 = ListCnt
        End If

        Randomize()
        ListStart = Int(ListCnt * Rnd())
        For i = 0 To ListCnt2 - 1

            wstr = Replace(AV_RakuStyle, "＜タイトル＞", raku_name(ListStart + i))
            wstr = Replace(wstr, "＜説明＞", raku_caption(ListStart + i))
            wstr = Replace(wstr, "＜ＵＲＬ＞", raku_url(ListStart + i))
            ' Int drops any fraction of itemPrice before Format adds thousands separators.
            wstr = Replace(wstr, "＜価格＞", _
                Format(Int(raku_price(ListStart + i)), "#,0."))
            wstr = Replace(wstr, "＜ＩＭＧ＞", raku_img(ListStart + i))
            wstr = Replace(wstr, "＜レビュー数＞", raku_rcnt(ListStart + i))
            wstr = Replace(wstr, "＜評価＞", raku_review(ListStart + i))

            wstr = Replace(wstr, vbCrLf, "")

            If i <> ListCnt2 - 1 Then
                wstr = wstr & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & wstr
        Next i

        HC_SrcRakuten = 0
        Exit Function

Err_HC_SrcRaku:
        reader.Close()
        HC_SrcRakuten = -1
    End Function
    ''' <summary>
    ''' Runs a signed Amazon Product Advertising ItemSearch on the Japanese endpoint and renders up
    ''' to ikensu items with the amazonスタイル template. It needs three account rows (associate tag,
    ''' access key, secret key); if any is empty it returns -1 before making a request. Items are
    ''' parsed into the amazon_ arrays, and review, feature and editorial text are merged into one
    ''' description.
    ''' </summary>
    Public Function HC_SrcAmazon(ByVal skey As String, ByVal ikensu As Integer) As Long

        Dim i As Integer
        Dim rndno As Integer
        Dim i1 As Integer

        Dim j As Long
        ' j1(i) records that LowestNewPrice was seen for item i. j2(i) records which review
        ' section is open: 0 for none, 1 for customer reviews, 2 for the editorial review.
        Dim j1(100) As Long
        Dim j2(100) As Long
        Dim wstr As String
        Dim cr As String

        '配列初期化
        j = 0
        Do
            amazon_title(j) = ""
            amazon_url(j) = ""
            amazon_img(j) = ""
            amazon_review(j) = ""
            amazon_ereview(j) = ""
            amazon_creview(j) = ""
            amazon_rpnt(j) = ""
            amazon_price(j) = ""
            amazon_rcnt(j) = ""
            amazon_siyou(j) = ""
            j = j + 1
        Loop Until j > 99

        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        '===============================================
        'Amazonの情報をデータリーダーで取得
        '===============================================
        'Select文の記述
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazon'"
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL

        'Amazonアソシエートキー
        Dim amzAssociateTag As String
        wconn.Open()
        Dim wReader As OleDbDataReader
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        If ntos(wReader("アカウント")) <> "" Then
            amzAssociateTag = wReader("アカウント")
        Else
            wconn.Close()
            HC_SrcAmazon = -1
            Exit Function
        End If

        'AmazonAWSアクセスキー
        wconn.Close()
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazonアクセスキー'"
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()

        Dim amzAccesskey As String
        If ntos(wReader("アカウント")) <> "" Then
            amzAccesskey = wReader("アカウント")
        Else
            wconn.Close()
            HC_SrcAmazon = -1
            Exit Function
        End If

        '===============================================
        'スタイルを取得
        '===============================================

        Dim wcmd2 As New OleDbCommand()
        wcmd2.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd2.CommandText = strSQL
        Dim wReader2 As OleDbDataReader
        wReader2 = wcmd2.ExecuteReader()
        wReader2.Read()
        AV_AmaStyle = ntos(wReader2("amazonスタイル"))
        '7-16 追加
        wconn.Close()

        'Amazonシークレットキー
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazonシークレットキー'"
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        Dim amzScretkey As String
        If ntos(wReader("アカウント")) <> "" Then
            amzScretkey = wReader("アカウント")
        Else
            wconn.Close()
            HC_SrcAmazon = -1
            Exit Function
        End If

        wconn.Close()

        Dim utf8 As Encoding = Encoding.GetEncoding("utf-8")

        Dim dtNowGMT As DateTime = DateTime.UtcNow

        ' The parameters are listed in ascending name order because the signed string must contain
        ' them sorted; a new parameter has to be inserted in order. The keyword is upper-cased
        ' after encoding, so escapes read %E3 rather than %e3. The time part of Timestamp is
        ' encoded, so 12:34:56 becomes 12%3A34%3A56.
        Dim aStr As String() = {"AWSAccessKeyId=" & amzAccesskey,
                                "AssociateTag=" & amzAssociateTag,
                                "ContentType=" & PercentEncodeRfc3986("text/xml"),
                                "IsValid=True",
                                "ItemPage=1",
                                "Keywords=" & System.Web.HttpUtility.UrlEncode(skey, utf8).ToUpper(),
                                "Operation=ItemSearch",
                                "ResponseGroup=Large",
                                "SearchIndex=Blended",
                                "Service=AWSECommerceService",
                                "Timestamp=" & Format(dtNowGMT, "yyyy-MM-dd") & "T" & PercentEncodeRfc3986(Format(dtNowGMT, "HH:mm:ss")) & "Z",
                                "Version=2009-03-31"}


        'AWSアクセスキーをはじめとするパラメーターを取得、加工します
        '-------------------------------------------------------------------------------------------------
        Dim orderbyParams As String = ""

        ' Joins the sorted parameters with &, with no leading separator.
        For Each Param As String In aStr
            If orderbyParams <> "" Then
                orderbyParams = orderbyParams & "&" & Param
            Else
                orderbyParams = Param
            End If
        Next

        'REST URL作成
        Dim sendurl As String = "http://ecs.amazonaws.jp/onca/xml?" & orderbyParams

        '署名作成
        Dim stringToSign As String = ""
        ' The string to sign is the method, host, path and sorted query, each separated by a line
        ' feed. Host and path must match sendurl exactly or the signature will not verify.
        stringToSign = "GET" & vbLf
        stringToSign = stringToSign + "ecs.amazonaws.jp" & vbLf
        stringToSign = stringToSign + "/onca/xml" & vbLf
        stringToSign = stringToSign + orderbyParams

        ' HMAC-SHA256 is keyed with the secret key and its result Base64-encoded. It is then
        ' percent-encoded so that +, / and = survive in the query string.
        Dim secretKey As [Byte]() = System.Text.Encoding.UTF8.GetBytes(amzScretkey)
        Dim vHMACSHA256 As System.Security.Cryptography.HMACSHA256 = New System.Security.Cryptography.HMACSHA256(secretKey)
        Dim messageBytes As [Byte]() = System.Text.Encoding.UTF8.GetBytes(stringToSign)
        Dim hashmessage As Byte() = vHMACSHA256.ComputeHash(messageBytes)
        Dim signature As String = System.Convert.ToBase64String(hashmessage)
        signature = PercentEncodeRfc3986(signature)
        sendurl = sendurl & "&Signature=" & signature

        Dim reader As XmlTextReader
        reader = New XmlTextReader(sendurl)
        On Error GoTo Err_HC_SrcAma

        '配列初期化
        amazon_title(0) = ""
        amazon_review(0) = ""
        ' Flags for the first item start at 0. Later slots start at 0 because j1 and j2 are new
        ' local arrays on each call.
        j2(0) = 0
        j1(0) = 0

        j = 0
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then

                'URLの格納
                If reader.Name = "DetailPageURL" Then
                    amazon_url(j) = reader.ReadString()
                End If

                'イメージ格納
                If reader.Name = "MediumImage" Then
                    ' MediumImage holds child elements. The first ReadString only moves the reader
                    ' onto the first child, whose text the second ReadString returns.
                    cr = reader.ReadString()
                    amazon_img(j) = reader.ReadString()

                End If
                'タイトル文字列の格納
                If reader.Name = "Title" And amazon_title(j) = "" Then
                    amazon_title(j) = reader.ReadString()
                    If Len(amazon_title(j)) > CDbl(AV_titlemax) Then
                        amazon_title(j) = Mid(amazon_title(j), 1, CInt(AV_titlemax))
                    End If
                End If
                '参考価格格納用(子)

                If reader.Name = "LowestNewPrice" Then
                    j1(j) = 1
                End If

                '参考価格(Amazon)格納(孫)の処理

                If reader.Name = "Amount" Then
                    If j1(j) = 1 Then
                        If amazon_price(j) = "" Or amazon_price(j) = "0" Then
                            amazon_price(j) = reader.ReadString()
                        End If
                    ElseIf amazon_price(j) = "" Then
                        amazon_price(j) = reader.ReadString()
                    End If

                End If
                '特徴格納
                If reader.Name = "Feature" Then
                    ' Feature texts are appended with a leading space each, forming one running
                    ' list per item.
                    amazon_siyou(j) = amazon_siyou(j) & " " & reader.ReadString()
                End If

                '追加処理 始まり
                'レビューデータ有無チェック

                If reader.Name = "CustomerReviews" Then
                    j2(j) = 1
                End If

                If reader.Name = "EditorialReview" Then
                    j2(j) = 2
                End If


                If reader.Name = "AverageRating" Then
                    amazon_rpnt(j) = reader.ReadString()
                End If

                If reader.Name = "TotalReviews" Then
                    amazon_rcnt(j) = reader.ReadString()
                End If
                'レビュー格納
                If reader.Name = "Content" Then
                    If j2(j) = 1 Then
                        If amazon_creview(j) = "" Then
                            amazon_creview(j) = reader.ReadString()
                        End If
                    ElseIf j2(j) = 2 Then
                        If amazon_ereview(j) = "" Then
                            amazon_ereview(j) = reader.ReadString()
                        End If
                    ElseIf j2(j) = 0 Then
                        If amazon_review(j) = "" Then
                            amazon_review(j) = reader.ReadString()
                        End If

                    End If
                End If
            End If
            ' At </Item> the description is assembled as plain review, editorial text, a space,
            ' features and customer review. It is cut to AV_setumeimax, a fallback image is set
            ' when none was found, and j advances.
            If reader.NodeType = XmlNodeType.EndElement Then
                If reader.Name = "Item" Then
                    amazon_review(j) = amazon_review(j) & amazon_ereview(j) & " " & amazon_siyou(j) & amazon_creview(j)

                    ' AV_setumeimax is a string, and here it is compared and passed without
                    ' explicit conversion.
                    If Len(amazon_review(j)) > AV_setumeimax Then
                        amazon_review(j) = Mid(amazon_review(j), 1, AV_setumeimax)
                    End If
                    '2009-04-22 追加
                    If amazon_img(j) = "" Then
                        amazon_img(j) = "http://ec1.images-amazon.com/images/G/09/nav2/dp/no-image-no-ciu._SL140_.gif"
                    End If

                    j = j + 1
                    ' The next slot's review and title are cleared so that the first-Title check
                    ' and the description assembly start fresh.
                    amazon_review(j) = ""
                    amazon_title(j) = ""
                End If
            End If
        Loop
        reader.Close()
        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        ' Window rule: with 10 items and ikensu 4, j becomes 6, so rndno lies in 0..5 and the
        ' highest index is at most 8.
        If j = 0 Then
            Return -1
        ElseIf j > ikensu Then
            j = j - ikensu
            i1 = ikensu
        Else
            i1 = j
        End If

        Randomize()
        rndno = Int(j * Rnd())

        For i = 0 To i1 - 1
            wstr = Replace(AV_AmaStyle, "＜タイトル＞", amazon_title(rndno + i))
            wstr = Replace(wstr, "＜説明＞", amazon_review(rndno + i))
            wstr = Replace(wstr, "＜ＵＲＬ＞", amazon_url(rndno + i))
            wstr = Replace(wstr, "＜ＩＭＧ＞", amazon_img(rndno + i))
            wstr = Replace(wstr, "＜レビュー数＞", amazon_rcnt(rndno + i))
            wstr = Replace(wstr, "＜評価＞", amazon_rpnt(rndno + i))
            ' Only a numeric price is formatted; otherwise the ＜価格＞ tag is left in the output.
            If IsNumeric(amazon_price(rndno + i)) Then
                wstr = Replace(wstr, "＜価格＞", _
                Format(Int(amazon_price(rndno + i)), "#,0."))
            End If
            If i <> i1 - 1 Then
                wstr = wstr & "<br />"

            End If
            AV_sorce_str = AV_sorce_str & wstr


        Next i

        Return 0
Err_HC_SrcAma:
        reader.Close()
        Return -1
    End Function
    ''' <summary>
    ''' Percent-encodes str as UTF-8 with HttpUtility.UrlEncode, then upper-cases the letter of each
    ''' escape whose first hex digit is a digit. Example: a+b= encodes to a%2bb%3d and comes back as
    ''' a%2Bb%3D.
    ''' </summary>
    Function PercentEncodeRfc3986(ByVal str As String) As String

        str = System.Web.HttpUtility.UrlEncode(str, System.Text.Encoding.UTF8)
        str.Replace("'", "%27").Replace("(", "%28").Replace(")", "%29").Replace("*", "%2A").Replace("!", "%21").Replace("%7e", "~")
        Dim sb As New StringBuilder(str)
        For i As Integer = 0 To sb.Length - 1
            If sb.Chars(i) = "%"c AndAlso Char.IsDigit(sb.Chars(i + 1)) AndAlso Char.IsLetter(sb.Chars(i + 2)) Then
                sb.Chars(i + 2) = Char.ToUpper(sb.Chars(i + 2))
            End If
        Next i
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' The same signed ItemSearch as HC_SrcAmazon, against the US endpoint, using the Amazon_US
    ''' account rows and the amazonUSスタイル template. Differences: a missing secret key also shows a
    ''' message box, and prices come from FormattedPrice and are inserted as text without
    ''' reformatting.
    ''' </summary>
    Public Function HC_SrcAmazonUS(ByVal skey As String, ByVal ikensu As Integer) As Long
        'Amazon.comサーチ
        Dim i As Integer
        Dim rndno As Integer
        Dim i1 As Integer

        Dim j As Long
        Dim j1(100) As Long
        Dim j2(100) As Long
        Dim wstr As String
        Dim cr As String

        '配列初期化

        j = 0
        Do
            amazon_title(j) = ""
            amazon_url(j) = ""
            amazon_img(j) = ""
            amazon_review(j) = ""
            amazon_ereview(j) = ""
            amazon_creview(j) = ""
            amazon_rpnt(j) = ""
            amazon_price(j) = ""
            amazon_rcnt(j) = ""
            amazon_siyou(j) = ""
            j = j + 1
        Loop Until j > 99

        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        '===============================================
        'Amazonの情報をデータリーダーで取得
        '===============================================
        'Select文の記述
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazon_US'"
        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL

        Dim amzAssociateTag As String
        wconn.Open()
        Dim wReader As OleDbDataReader
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        If ntos(wReader("アカウント")) <> "" Then
            amzAssociateTag = wReader("アカウント")
        Else
            wconn.Close()
            HC_SrcAmazonUS = -1
            Exit Function
        End If

        wconn.Close()
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazon_USアクセスキー'"
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()

        Dim amzAccesskey As String
        If ntos(wReader("アカウント")) <> "" Then
            amzAccesskey = wReader("アカウント")
        Else
            wconn.Close()
            HC_SrcAmazonUS = -1
            Exit Function
        End If

        '===============================================
        'スタイルを取得
        '===============================================

        Dim wcmd2 As New OleDbCommand()
        wcmd2.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd2.CommandText = strSQL
        Dim wReader2 As OleDbDataReader
        wReader2 = wcmd2.ExecuteReader()
        wReader2.Read()
        AV_AmaStyle = ntos(wReader2("amazonUSスタイル"))

        '7-16 追加
        wconn.Close()


        'Amazonシークレットキー
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazon_USシークレットキー'"
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()
        Dim amzScretkey As String
        If ntos(wReader("アカウント")) <> "" Then
            amzScretkey = wReader("アカウント")
        Else
            ' Only the missing secret key is reported to the user; the other missing keys return
            ' -1 silently.
            MsgBox("Amazon_USシークレットキーが設定されていません。", vbInformation)
            wconn.Close()
            HC_SrcAmazonUS = -1
            Exit Function
        End If

        wconn.Close()

        Dim utf8 As Encoding = Encoding.GetEncoding("utf-8")

        Dim dtNowGMT As DateTime = DateTime.UtcNow

        Dim aStr As String() = {"AWSAccessKeyId=" & amzAccesskey,
                                "AssociateTag=" & amzAssociateTag,
                                "ContentType=" & PercentEncodeRfc3986("text/xml"),
                                "IsValid=True",
                                "ItemPage=1",
                                "Keywords=" & System.Web.HttpUtility.UrlEncode(skey, utf8).ToUpper(),
                                "Operation=ItemSearch",
                                "ResponseGroup=Large",
                                "SearchIndex=Blended",
                                "Service=AWSECommerceService",
                                "Timestamp=" & Format(dtNowGMT, "yyyy-MM-dd") & "T" & PercentEncodeRfc3986(Format(dtNowGMT, "HH:mm:ss")) & "Z",
                                "Version=2009-03-31"}

        'AWSアクセスキーをはじめとするパラメーターを取得、加工します
        '-------------------------------------------------------------------------------------------------
        Dim orderbyParams As String = ""

        For Each Param As String In aStr
            If orderbyParams <> "" Then
                orderbyParams = orderbyParams & "&" & Param
            Else
                orderbyParams = Param
            End If
        Next

        'REST URL作成
        Dim sendurl As String = "http://ecs.amazonaws.com/onca/xml?" & orderbyParams

        '署名作成
        Dim stringToSign As String = ""
        stringToSign = "GET" & vbLf
        stringToSign = stringToSign + "ecs.amazonaws.com" & vbLf
        stringToSign = stringToSign + "/onca/xml" & vbLf
        stringToSign = stringToSign + orderbyParams

        Dim secretKey As [Byte]() = System.Text.Encoding.UTF8.GetBytes(amzScretkey)
        Dim vHMACSHA256 As System.Security.Cryptography.HMACSHA256 = New System.Security.Cryptography.HMACSHA256(secretKey)
        Dim messageBytes As [Byte]() = System.Text.Encoding.UTF8.GetBytes(stringToSign)
        Dim hashmessage As Byte() = vHMACSHA256.ComputeHash(messageBytes)
        Dim signature As String = System.Convert.ToBase64String(hashmessage)
        signature = PercentEncodeRfc3986(signature)
        sendurl = sendurl & "&Signature=" & signature

        Dim reader As XmlTextReader
        reader = New XmlTextReader(sendurl)
        ' The label Err_HC_SrcAma belongs to this procedure only, so it does not clash with the
        ' label of the same name in HC_SrcAmazon.
        On Error GoTo Err_HC_SrcAma


        '配列初期化
        amazon_title(0) = ""
        amazon_review(0) = ""
        j2(0) = 0
        j1(0) = 0

        j = 0
        Do While reader.Read()
            If reader.NodeType = XmlNodeType.Element Then

                'URLの格納
                If reader.Name = "DetailPageURL" Then
                    amazon_url(j) = reader.ReadString()
                End If

                'イメージ格納
                If reader.Name = "MediumImage" Then
                    cr = reader.ReadString()
                    amazon_img(j) = reader.ReadString()

                End If
                'タイトル文字列の格納
                If reader.Name = "Title" And amazon_title(j) = "" Then
                    amazon_title(j) = reader.ReadString()
                    If Len(amazon_title(j)) > CDbl(AV_titlemax) Then
                        amazon_title(j) = Mid(amazon_title(j), 1, CInt(AV_titlemax))
                    End If
                End If
                '参考価格格納用(子)

                If reader.Name = "LowestNewPrice" Then
                    j1(j) = 1
                End If

                '参考価格(Amazon)格納(孫)の処理

                If reader.Name = "FormattedPrice" Then
                    If j1(j) = 1 Then
                        If amazon_price(j) = "" Or amazon_price(j) = "0" Then
                            amazon_price(j) = reader.ReadString()
                        End If
                    ElseIf amazon_price(j) = "" Then
                        amazon_price(j) = reader.ReadString()
                    End If

                End If
                '特徴格納
                If reader.Name = "Feature" Then
                    amazon_siyou(j) = amazon_siyou(j) & " " & reader.ReadString()
                End If

                '追加処理 始まり
                'レビューデータ有無チェック

                If reader.Name = "CustomerReviews" Then
                    j2(j) = 1
                End If

                If reader.Name = "EditorialReview" Then
                    j2(j) = 2
                End If


                If reader.Name = "AverageRating" Then
                    amazon_rpnt(j) = reader.ReadString()
                End If

                If reader.Name = "TotalReviews" Then
                    amazon_rcnt(j) = reader.ReadString()
                End If
                'レビュー格納
                If reader.Name = "Content" Then
                    If j2(j) = 1 Then
                        If amazon_creview(j) = "" Then
                            amazon_creview(j) = reader.ReadString()
                        End If
                    ElseIf j2(j) = 2 Then
                        If amazon_ereview(j) = "" Then
                            amazon_ereview(j) = reader.ReadString()
                        End If
                    ElseIf j2(j) = 0 Then
                        If amazon_review(j) = "" Then
                            amazon_review(j) = reader.ReadString()
                        End If

                    End If
                End If
            End If
            If reader.NodeType = XmlNodeType.EndElement Then
                If reader.Name = "Item" Then
                    amazon_review(j) = amazon_review(j) & amazon_ereview(j) & " " & amazon_siyou(j) & amazon_creview(j)
                    If Len(amazon_review(j)) > AV_setumeimax Then
                        amazon_review(j) = Mid(amazon_review(j), 1, AV_setumeimax)
                    End If
                    '2009-04-22 追加
                    If amazon_img(j) = "" Then
                        amazon_img(j) = "http://ec1.images-amazon.com/images/G/09/nav2/dp/no-image-no-ciu._SL140_.gif"
                    End If
                    j = j + 1

                    amazon_review(j) = ""
                    amazon_title(j) = ""
                End If
            End If
        Loop
        reader.Close()
        'ウェブサイトからではなく情報が取得できているかをチェック

        AV_sorce_str = ""
        If j = 0 Then
            Return -1
        ElseIf j > ikensu Then
            j = j - ikensu
            i1 = ikensu
        Else
            i1 = j
        End If

        Randomize()
        rndno = Int(j * Rnd())

        For i = 0 To i1 - 1
            wstr = Replace(AV_AmaStyle, "＜タイトル＞", amazon_title(rndno + i))
            wstr = Replace(wstr, "＜説明＞", amazon_review(rndno + i))
            wstr = Replace(wstr, "＜ＵＲＬ＞", amazon_url(rndno + i))
            wstr = Replace(wstr, "＜ＩＭＧ＞", amazon_img(rndno + i))
            wstr = Replace(wstr, "＜レビュー数＞", amazon_rcnt(rndno + i))
            wstr = Replace(wstr, "＜評価＞", amazon_rpnt(rndno + i))
            ' Any non-empty price is inserted as is; an empty one leaves the ＜価格＞ tag in place.
            If Len(amazon_price(rndno + i)) > 0 Then
                wstr = Replace(wstr, "＜価格＞", amazon_price(rndno + i))
            End If
            If i <> i1 - 1 Then
                wstr = wstr & "<br />"
            End If
            AV_sorce_str = AV_sorce_str & wstr

        Next i

        Return 0
Err_HC_SrcAma:
        reader.Close()
        Return -1
    End Function

    ''' <summary>
    ''' Builds the article for posting destination bID. It picks a random keyword line, sets
    ''' AV_autoTitle from a random title pattern, and loads the article template into AV_autoKiji.
    ''' It then replaces the template's ＜自動挿入文章＞, ＜DMM%n%＞ and ＜リンク＞ tags with generated HTML.
    ''' Returns -1 with an empty title when the destination has no keywords, otherwise 0. No error
    ''' handler is armed.
    ''' </summary>
    Public Function HC_MakeKiji(ByVal bID As Long) As Long

        Dim i, j, k, l As Integer
        Dim oReader As System.IO.StringReader

        '===============================================
        'DB接続
        '===============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString

        '===============================================
        '記事テンプレートIDを取得
        '===============================================
        strSQL = "Select * From IT_0600_投稿先 Where ID=" & bID

        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        wcmd.CommandText = strSQL

        Dim wReader As OleDbDataReader
        wconn.Open()
        wReader = wcmd.ExecuteReader()
        wReader.Read()


        If ntos(wReader("キーワード")) = "" Then
            HC_MakeKiji = -1
            AV_autoTitle = ""
            wconn.Close()
            Exit Function
        Else
            Dim kStr(5000) As String
            ' One keyword per line: blank lines are skipped, full-width spaces become ASCII
            ' spaces, and at most 5000 lines are kept. If the field holds only line breaks, j is
            ' 0, k becomes 0 and kStr(0) stays empty.
            oReader = New System.IO.StringReader(wReader("キーワード"))
            i = 0
            Do While oReader.Peek() > -1
                kStr(i) = oReader.ReadLine()
                If Len(kStr(i)) > 0 Then
                    kStr(i) = Replace(kStr(i), "　", " ")
                    i = i + 1
                End If
                If i > 4999 Then
                    Exit Do
                End If
            Loop
            oReader.Close()
            j = i

            Randomize()
            ' k picks one keyword for the whole article; every tag below uses the same kStr(k).
            k = Int(j * Rnd())

            '2009-05-18 複数キーワード対応

            Dim wstr As String
            wstr = ""
            ' The destination's 邦洋区分 filters both the title patterns here and the sentences that
            ' HC_GetRmoji chooses later.
            If wReader("邦洋区分") = True Then
                wstr = " Where 邦洋区分=true"
            Else
                wstr = " Where 邦洋区分<>true"
            End If

            strSQL = "Select * From IT_0800_自動作成タイトル文字" & wstr

            Dim dataAdapter As New OleDbDataAdapter(strSQL, wconn)
            Dim data As New DataSet()
            dataAdapter.Fill(data, "IT_0800_自動作成タイトル文字")

            j = data.Tables("IT_0800_自動作成タイトル文字").Rows.Count

            Randomize()
            ' l is drawn before the row count is checked; the If below reads a row only when at
            ' least one exists.
            l = Int(j * Rnd())
            If data.Tables("IT_0800_自動作成タイトル文字").Rows.Count > 0 Then
                AV_autoTitle = Replace(ntos(data.Tables("IT_0800_自動作成タイトル文字").Rows(l)("追加文字")), "＜キーワード＞", kStr(k))
            Else
                AV_autoTitle = ""
            End If
            data.Dispose()
            dataAdapter.Dispose()

            ' The template ID comes from the destination row, which is still open on the first
            ' reader.
            strSQL = "Select * From IT_0700_記事テンプレート Where ID=" & wReader("記事テンプレートID")
            '戻り値初期化
            HC_MakeKiji = 0
            Dim wcmd2 As New OleDbCommand()
            wcmd2.Connection = wconn
            wcmd2.CommandText = strSQL
            Dim wReader2 As OleDbDataReader
            wReader2 = wcmd2.ExecuteReader()
            wReader2.Read()

            Dim wp As Integer
            Dim s As Integer
            Dim dCnt, rCnt As Integer
            wp = 0
            dCnt = 0
            rCnt = 0
            ' Template line breaks become <br /> before any tag is replaced.
            AV_autoKiji = Replace(wReader2("記事設定"), vbCrLf, "<br />")

            wp = InStr(AV_autoKiji, "＜自動挿入文章＞")
            If wp > 0 Then
                If wReader("邦洋区分") = True Then
                    ret = HC_GetRmoji(kStr(k), 1)
                Else
                    ret = HC_GetRmoji(kStr(k), 0)
                End If

                ' A failed insert leaves the tag replaced by an empty string rather than by stale
                ' output.
                If ret = -1 Then
                    AV_sorce_str = ""
                End If
                AV_autoKiji = Replace(AV_autoKiji, "＜自動挿入文章＞", AV_sorce_str)
            End If

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'DMM検索結果取得
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'DMM
            wp = InStr(AV_autoKiji, "＜DMM%")
            ' The count sits between ＜DMM% (5 characters) and the next %. Example: ＜DMM%3%＞ gives
            ' dCnt 3, and the Replace below rebuilds the tag as ＜DMM%3%＞ through Format(3, "").
            ' Only the first DMM tag's count is parsed, and every copy of that same tag receives
            ' the same output.
            If wp > 0 Then
                'DMM出現件数取得
                dCnt = CInt(Int(Mid(AV_autoKiji, wp + 5, InStr(wp + 5, AV_autoKiji, "%") - wp - 5)))
                'DMM
                ret = HC_GetDMM(kStr(k), dCnt, ntos(wReader("DMM区分")))
                ' On failure with a multi-word keyword, the search is retried with the first word
                ' alone. If that also fails, or there is only one word, the tag becomes an empty
                ' string.
                If ret = -1 Then
                    s = InStr(1, kStr(k), " ")
                    If s > 0 Then
                        ret = HC_GetDMM(Mid(kStr(k), 1, s - 1), dCnt, ntos(wReader("DMM区分")))
                        If ret = -1 Then
                            AV_sorce_str = ""
                        End If
                    Else
                        AV_sorce_str = ""
                    End If
                End If

                AV_autoKiji = Replace(AV_autoKiji, "＜DMM%" & Format(dCnt, "") & "%＞", AV_sorce_str)

            End If


            wp = InStr(AV_autoKiji, "＜リンク＞")
            ' HC_MakeLink builds AV_rndlink from the destination's link type and link count.
            If wp > 0 Then
                'リンク区分の値にて文字列を切り出し
                HC_MakeLink(ntos(wReader("リンク区分")), CInt(wReader("リンク件数")))
                AV_autoKiji = Replace(AV_autoKiji, "＜リンク＞", AV_rndlink)
            End If

            ' A second pass converts line breaks brought in by the inserted sentence or link text.
            AV_autoKiji = Replace(AV_autoKiji, vbCrLf, "<br />")
            wconn.Close()

        End If

    End Function

    ''' <summary>
    ''' Writes the article text from main.txt_kiji into kiji.htm under stCurrentDir, wrapped in a
    ''' minimal HTML 4.01 page whose meta tag declares Shift_JIS. Nothing is written when the text
    ''' box is empty, and the function returns no value of its own.
    ''' </summary>
    Public Function HC_KijiSet() As Long

        Dim fileNum As Object
        Dim kStr As String
        Dim wHTML As String

        If Len(main.txt_kiji.Text) > 0 Then
            'キーワードファイル
            kStr = stCurrentDir & "\kiji.htm"
            ' FreeFile returns an unused file number, and OpenMode.Output replaces any existing
            ' kiji.htm.
            fileNum = FreeFile()
            FileOpen(fileNum, kStr, OpenMode.Output)

            wHTML = ""
            wHTML = wHTML & "<!DOCTYPE HTML PUBLIC " & Chr(34) & "-//W3C//DTD HTML 4.01 Transitional//EN" & Chr(34) & ">" & vbCrLf
            wHTML = wHTML & "<html>" & vbCrLf
            wHTML = wHTML & "<head>" & vbCrLf
            wHTML = wHTML & "<meta http-equiv=" & Chr(34) & "Content-Type" & Chr(34) & " content=" & Chr(34) & "text/html; charset=Shift_JIS" & Chr(34) & ">" & vbCrLf
            wHTML = wHTML & "<meta http-equiv=" & Chr(34) & "Content-Style-Type" & Chr(34) & " content=" & Chr(34) & "text/css" & Chr(34) & ">" & vbCrLf
            wHTML = wHTML & "<title></title>" & vbCrLf
            wHTML = wHTML & "</head>" & vbCrLf
            wHTML = wHTML & "<body>" & vbCrLf
            wHTML = wHTML & vbCrLf & main.txt_kiji.Text & vbCrLf
            wHTML = wHTML & "</body>" & vbCrLf
            wHTML = wHTML & "</html>" & vbCrLf

            ' PrintLine writes the whole document and adds a line terminator after it.
            PrintLine(fileNum, wHTML)
            FileClose(fileNum)

        End If
    End Function

    ''' <summary>
    ''' Scrapes the DMM search result page for skey and collects up to 100 hits with link and title.
    ''' It shuffles them and, for ikensu of them, fetches the detail page through HC_GetDMMDesc
    ''' before rendering with AV_DMMStyle. skubun "all" uses the plain search, any other non-empty
    ''' value adds a scope segment, and an empty value returns -1. Returns 0 with the HTML in
    ''' AV_sorce_str, or -1.
    ''' </summary>
    Public Function HC_GetDMM(ByVal skey As String, ByVal ikensu As Integer, ByVal skubun As String) As Long

        'メッセージキューを処理する
        Application.DoEvents()

        If skubun = "" Then
            HC_GetDMM = -1
            Exit Function
        End If

        Dim ip As Long
        Dim lp As Long
        Dim work2 As Integer
        'DB----------------------------------------------------------
        Dim rArray() As Integer
        Dim maxStr As Integer
        '1――――――――――――――――――――――――――――――――――――――
        '===============================================
        'DB接続
        '===============================================
        Dim wconn As OleDbConnection
        wconn = New OleDbConnection()
        wconn.ConnectionString = My.Settings.deeps_dataConnectionString
        'Select文の記述
        strSQL = "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'DMMアフィリエイトID'"
        '=============================================
        'DB接続キーキーワードマスタの抽出
        '=============================================
        Dim wcmd2 As New OleDbCommand()
        wcmd2.Connection = wconn
        wcmd2.CommandText = strSQL

        Dim wReader As OleDbDataReader
        wconn.Open()
        wReader = wcmd2.ExecuteReader()
        wReader.Read()

        If ntos(wReader("アカウント")) <> "" Then
            ' Kept at module level because HC_GetDMMDesc appends the same ID to performer links.
            AV_DMMID = wReader("アカウント")
        Else
            wconn.Close()
            HC_GetDMM = -1
            Exit Function
        End If

        Dim wcmd As New OleDbCommand()
        wcmd.Connection = wconn
        strSQL = "Select * From IT_0500_オプション"
        wcmd.CommandText = strSQL
        Dim wReader2 As OleDbDataReader

        wReader2 = wcmd.ExecuteReader()
        wReader2.Read()
        AV_DMMStyle = ntos(wReader2("DMMスタイル"))
        wconn.Close()
        wReader2.Dispose()
        wReader.Dispose()

        '+++++++++++++++++++++++++++++++++++++++++++++++++++

        Dim dmmurl As String
        dmmurl = ""
        On Error GoTo ERR_SrcDMM

        AV_sorce_str = ""
        ip = 0

        ' All six DMM arrays are cleared for slots 0 to 99 before scraping.
        lp = 0
        Do
            dmm_title(lp) = ""
            dmm_url(lp) = ""
            dmm_img(lp) = ""
            dmm_act(lp) = ""
            dmm_aurl(lp) = ""
            dmm_desc(lp) = ""
            lp = lp + 1
        Loop Until lp > 99
        ' Half-width spaces become full-width before encoding, the reverse of what HC_MakeKiji
        ' does to its keyword lines.
        skey = Replace(skey, " ", "　")

        Dim enc As Encoding = Encoding.GetEncoding("utf-8")
        If skubun = "all" Then
            dmmurl = "http://www.dmm.co.jp/search/=/searchstr=" & System.Web.HttpUtility.UrlEncode(skey, enc) + "/analyze=V1EBCFYPUwU_/limit=60/sort=rankprofile/num=1/"
        Else
            ' A skubun other than all is placed directly before sort=, so it must carry its own
            ' trailing slash to form a path segment.
            dmmurl = "http://www.dmm.co.jp/search/=/searchstr=" & System.Web.HttpUtility.UrlEncode(skey, enc) + "/analyze=V1EBCFYPUwU_/limit=60/" & skubun & "sort=rankprofile/num=1/"
        End If

        work2 = 1
        ip = 0
        Dim mt As String = ""
        Dim senddata As String

        ' Mode 1 decodes the page as EUC-JP.
        senddata = HC_Getxml(dmmurl, 1)

        '検索結果が該当なしの場合
        If InStr(1, senddata, "見つかりませんでした") > 0 Then
            ' A page that carries the no-results message is treated as no hits.
            Return -1
        End If
        'マッチするリンク無しの時抜ける

        work2 = InStr(work2, senddata, "<p class=" & Chr(34) & "tmb" & Chr(34) & ">")
        If work2 = 0 Then
            Return (-1)
        End If

        ' 15 is the length of <p class="tmb">, so the scan resumes right after the thumbnail
        ' marker.
        work2 = work2 + 15



        ' For each hit, the first <a href= after the marker gives the link, and the next <img src=
        ' with its alt attribute gives the title. The scan then moves on to the next marker,
        ' taking at most 100 hits.
        Do

            work2 = InStr(work2, senddata, "<a href=")
            If work2 = 0 Then
                Exit Do
            End If
            work2 = work2 + 8
            lp = InStr(work2, senddata, ">")
            mt = Replace(Mid(senddata, work2, lp - work2), Chr(34), "")
            If Left(mt, 1) = "/" Then
                mt = Mid(mt, 2)
            End If
            dmm_url(ip) = "http://www.dmm.co.jp/" & mt & AV_DMMID

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '画像タイトル取得処理
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            work2 = lp + 1
            work2 = InStr(work2, senddata, "<img src=")
            work2 = work2 + 9
            ' alt=" with its leading space is 6 characters, so the title starts just after the
            ' quote and ends at the next quote-and-bracket pair.
            lp = InStr(work2, senddata, " alt=" & Chr(34))
            work2 = lp + 6
            lp = InStr(work2, senddata, Chr(34) & ">")
            dmm_title(ip) = Mid(senddata, work2, lp - work2)
            work2 = lp + 2
            ip = ip + 1

            work2 = InStr(work2, senddata, "<p class=" & Chr(34) & "tmb" & Chr(34) & ">")
            If work2 = 0 Then
                Exit Do
            End If
            work2 = work2 + 15
            If ip > 99 Then
                Exit Do
            End If
        Loop


        Dim ilp As Integer
        If ip = 0 Then
            Return -1
        ElseIf ip > 0 Then

            ' One slot for each hit, 0 to ip-1.
            ReDim rArray(ip - 1)
            For ilp = 0 To ip - 1
                rArray(ilp) = ilp
            Next
            'ランダム配置
            maxStr = rArray.Length
            ' Fisher–Yates shuffle: from the end down, each slot swaps with a random slot at or
            ' before it. Every order is equally likely, and the first ikensu entries are distinct
            ' hits. Example: for ip 3 the array starts as 0,1,2; slot 2 swaps with one of 0..2,
            ' then slot 1 with 0 or 1.
            While (maxStr > 1)
                maxStr = maxStr - 1
                Dim num As Integer = cRandom.Next(maxStr + 1)
                Dim tmp As Integer = rArray(num)
                rArray(num) = rArray(maxStr)
                rArray(maxStr) = tmp
            End While
        End If

        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ''++20090509 バグによる回避:書式がＤＢにないため追加
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

        ' No more items are shown than were found.
        If ikensu > ip Then
            ikensu = ip
        End If
        For ilp = 0 To ikensu - 1
            ' Detail fields are fetched only for the items actually shown, one request each, and
            ' land in the slot named by rArray(ilp).
            HC_GetDMMDesc(dmm_url(rArray(ilp)), rArray(ilp))
            c_str = Replace(AV_DMMStyle, "＜タイトル＞", dmm_title(rArray(ilp)))
            c_str = Replace(c_str, "＜ＵＲＬ＞", dmm_url(rArray(ilp)))
            c_str = Replace(c_str, "＜ＩＭＧ＞", dmm_img(rArray(ilp)))
            c_str = Replace(c_str, "＜説明＞", dmm_desc(rArray(ilp)))
            c_str = Replace(c_str, "＜出演者＞", dmm_act(rArray(ilp)))
            c_str = Replace(c_str, "＜出演者リンク＞", dmm_aurl(rArray(ilp)))

            c_str = Replace(c_str, vbCrLf, "")

            If ilp <> ikensu - 1 Then
                ' Items are separated with <br clear="all">, which also clears any floating image
                ' from the previous item.
                c_str = c_str & "<br clear=" & Chr(34) & "all" & Chr(34) & ">"
            End If
            AV_sorce_str = AV_sorce_str & c_str
        Next ilp
        Return 0

' Any error after the handler is armed ends here with -1; AV_sorce_str is not cleared at this
' point.
ERR_SrcDMM:
        Return -1
    End Function

    ''' <summary>
    ''' Downloads one detail page as EUC-JP and fills slot icnt of dmm_img and dmm_desc. When a
    ''' performer link comes before the director label, it also fills dmm_act and dmm_aurl. The
    ''' returned string is always empty, so results travel only through the arrays. On error the
    ''' performer fields of that slot are cleared.
    ''' </summary>
    Public Function HC_GetDMMDesc(ByVal surl As String, ByVal icnt As Integer) As String
        On Error GoTo ERR_GetDMMDesc
        Dim i1, i2 As Integer
        Dim retstr As String
        Dim senddata As String
        Dim senddata2 As String
        retstr = ""
        i1 = 1
        senddata = HC_Getxml(surl, 1)
        '画像取得処理
        i1 = InStr(i1, senddata, "<img src=" & Chr(34) & "http://pics.dmm.co.jp/") + 10
        i2 = InStr(i1, senddata, Chr(34))
        senddata2 = Mid(senddata, i1, i2 - i1)
        dmm_img(icnt) = senddata2

        i1 = 1
        ' The description block is found by one of two div classes. The offsets 18 and 21 are the
        ' lengths of <div class="mg-b20 and <div class="clear lh4, and the text starts after the
        ' next >. If neither class is present, the function returns with dmm_desc left empty.
        i1 = InStr(i1, senddata, "<div class=" & Chr(34) & "mg-b20")

        If i1 = 0 Then
            i1 = 1
            i1 = InStr(i1, senddata, "<div class=" & Chr(34) & "clear lh4")
            If i1 = 0 Then
                Return ""
            Else
                i1 = i1 + 21
            End If

        Else
            i1 = i1 + 18
        End If

        i1 = InStr(i1, senddata, ">") + 1
        i2 = InStr(i1, senddata, "</div>")
        senddata2 = Mid(senddata, i1, i2 - i1)
        ' <br> is swapped for a marker before KC_removeTag and restored afterwards, so line breaks
        ' survive tag removal.
        senddata2 = Replace(senddata2, "<br>", "[@@@]")

        ' Anything from a nested <div onward is dropped.
        i1 = InStr(1, senddata2, "<div")
        If i1 > 0 Then
            senddata2 = Mid(senddata2, 1, i1 - 1)
        End If

        senddata2 = KC_removeTag(senddata2)

        senddata2 = Replace(senddata2, "[@@@]", "<br>")

        ' The description is cut at the first of several fixed phrases, each check working on the
        ' already shortened text.
        i1 = InStr(1, senddata2, "特集：")
        If i1 > 0 Then
            senddata2 = Mid(senddata2, 1, i1 - 1)
        End If

        i1 = InStr(1, senddata2, "ご注文前にこちらの商品もチェック")
        If i1 > 0 Then
            senddata2 = Mid(senddata2, 1, i1 - 1)
        End If

        i1 = InStr(1, senddata2, "おすすめ：")
        If i1 > 0 Then
            senddata2 = Mid(senddata2, 1, i1 - 1)
        End If

        i1 = InStr(1, senddata2, "特典情報")
        If i1 > 0 Then
            senddata2 = Mid(senddata2, 1, i1 - 1)
        End If

        i1 = InStr(1, senddata2, "告知:")
        If i1 > 0 Then
            senddata2 = Mid(senddata2, 1, i1 - 1)
        End If


        ' Line breaks are removed and the ends trimmed, leaving the restored <br> tags as the only
        ' breaks.
        senddata2 = Replace(senddata2, vbCrLf, "")
        senddata2 = Replace(senddata2, vbLf, "")
        senddata2 = Trim(senddata2)

        dmm_desc(icnt) = senddata2

        i1 = 1

        ' The performer is taken only when 監督： follows 出演者： and the first link after 出演者： lies
        ' before it. +4 skips 出演者：, and +9 skips <a href=", so the href runs up to the closing
        ' quote-and-bracket.
        i1 = InStr(i1, senddata, "出演者：")
        If i1 > 0 Then
            i1 = i1 + 4
            Dim i3 As Integer
            i3 = InStr(i1, senddata, "監督：")
            If i3 > 0 Then
                i2 = InStr(i1, senddata, "<a href=")
                If i2 < i3 Then

                    i2 = i2 + 9
                    i1 = InStr(i2, senddata, Chr(34) & ">")
                    dmm_aurl(icnt) = "http://www.dmm.co.jp/" & Mid(senddata, i2, i1 - i2) & AV_DMMID

                    i2 = i1 + 2
                    i1 = InStr(i2, senddata, "</a>")
                    ' The performer name is the text between the link's > and its </a>.
                    dmm_act(icnt) = Mid(senddata, i2, i1 - i2)

                    If i1 < i3 Then
                        dmm_act(icnt) = Mid(senddata, i2, i1 - i2)
                    End If
                End If
            End If
        End If

        Return retstr

' Only the performer fields are reset here; any image or description already stored for the slot
' stays.
ERR_GetDMMDesc:
        dmm_act(icnt) = ""
        dmm_aurl(icnt) = ""
        Return ""

    End Function

    ''' <summary>
    ''' Increments the エラー回数 counter of posting destination sID: an empty value becomes 1, otherwise
    ''' the stored number plus one, so 2 becomes 3. With On Error Resume Next any failing step is
    ''' skipped without notice, and the returned string is always empty.
    ''' </summary>
    Public Function MC_UpdateErrnum(ByVal sID As Long) As String

        Dim strr As String = ""

        On Error Resume Next
        Dim wcnn As OleDbConnection
        wcnn = New OleDbConnection()
        wcnn.ConnectionString = My.Settings.deeps_dataConnectionString
        'Select文の記述
        strSQL = "Select * From IT_0600_投稿先 Where ID=" & sID

        Dim dataAdapter As New OleDbDataAdapter(strSQL, wcnn)

        Dim data As New DataSet()
        ' Fill manages the connection on its own; the explicit Open below is only for the UPDATE.
        dataAdapter.Fill(data, "IT_0600_投稿先")
        Dim ecnt As Long
        If ntos(data.Tables("IT_0600_投稿先").Rows(0)("エラー回数")) = "" Then
            ecnt = 1
        Else
            ecnt = Int(ntos(data.Tables("IT_0600_投稿先").Rows(0)("エラー回数"))) + 1
        End If
        Dim wCmd As New OleDbCommand()
        wcnn.Open()

        ' sID is a Long, and ecnt is computed here, so both are concatenated into the UPDATE as
        ' plain numbers.
        strSQL = "UPDATE IT_0600_投稿先 SET IT_0600_投稿先.エラー回数=" & ecnt & " WHERE ID=" & sID
        wCmd.Connection = wcnn
        wCmd.CommandText = strSQL
        wCmd.ExecuteNonQuery()

        wcnn.Close()
        wCmd.Dispose()

        dataAdapter.Dispose()
        data.Dispose()

        Return strr

    End Function


End Module
