Imports System.Net
Imports System.Text

''' <summary>
''' The rules the posts rest on, run through src/ against the web stand-in (stubs/web): the WSSE
''' digest of Atompost, the MetaWeblog call and its fault, and how the DMM pages are read.
''' </summary>
Public Class WebTests

    Private Const Item1 As String = "http://www.dmm.co.jp/mono/dvd/-/detail/=/cid=abc001/aff-001"
    Private Const Item2 As String = "http://www.dmm.co.jp/mono/dvd/-/detail/=/cid=abc002/aff-001"

    Private Shared Function Client(ByVal port As Integer) As Proxtnomal
        Dim c As Proxtnomal = CookComputing.XmlRpc.XmlRpcProxyGen.Create(GetType(Proxtnomal))
        c.Url = "http://127.0.0.1:" & port & "/xmlrpc"
        Return c
    End Function

    Private Shared Function Post(ByVal title As String) As content
        Dim p As content
        p.title = title
        ' The body mixes a BR tag, an ampersand and bold markup, so the posting tests can show it
        ' reaches Env.Posts unchanged.
        p.description = "一行目<BR>二行目 & <b>太字</b>"
        p.dateCreated = Now
        Return p
    End Function

    ''' <summary>A database whose DMM affiliate ID is aff-001 and whose DMM style shows title and URL.</summary>
    Private Shared Sub DmmDatabase()
        Env.NewDatabase()
        Env.Sql("UPDATE IT_0100_WEBサービスアカウント SET アカウント=? WHERE サービス名=?", "aff-001", "DMMアフィリエイトID")
        Env.Sql("UPDATE IT_0500_オプション SET DMMスタイル=?", "[＜タイトル＞|＜ＵＲＬ＞]")
        ' The port StartWeb returns is dropped here, because the DMM tests pass no URL of their
        ' own.
        Env.StartWeb()
    End Sub

    <Fact>
    Public Sub AtompostPassesTheWsseCheckOnlyWithTheRightPassword()
        Dim port As Integer = Env.StartWeb()
        ' A GUID in the title makes the Env.Posts checks match only this run's post, and the "
        ' bad" suffix lets the last check show that the rejected post never landed.
        Dim title As String = "atom " & Guid.NewGuid().ToString("N")
        Assert.Equal(0L, xmlrpc.Atompost("http://127.0.0.1:" & port & "/atom", "alice", "secret1", "", title, "<p>本文 & 続き</p>", 1))
        Assert.Equal(-1L, xmlrpc.Atompost("http://127.0.0.1:" & port & "/atom", "alice", "wrong", "", title & " bad", "x", 1))
        ' Env.Posts records each post as its account, title and body on lines ended by LF.
        Assert.Contains("account: alice" & vbLf & "title: " & title & vbLf & "<p>本文 & 続き</p>" & vbLf, Env.Posts())
        Assert.DoesNotContain(title & " bad", Env.Posts())
    End Sub

    <Fact>
    Public Sub NewPostReturnsTheNewIdAndThePostArrives()
        Dim port As Integer = Env.StartWeb()
        Dim p As content = Post("rpc " & Guid.NewGuid().ToString("N"))
        ' newPost returns the new ID as a string, so parsing it and checking that it is positive
        ' shows an ID was assigned.
        Assert.True(Integer.Parse(Client(port).newPost("1", "bob", "b0bpass", p, True)) > 0)
        Assert.Contains("account: bob" & vbLf & "title: " & p.title & vbLf & p.description & vbLf, Env.Posts())
    End Sub

    <Fact>
    Public Sub NewPostWithAWrongPasswordThrowsTheFaultString()
        Dim port As Integer = Env.StartWeb()
        Dim p As content = Post("rpc " & Guid.NewGuid().ToString("N"))
        ' ThrowsAny takes any exception type because only the fault string matters, and that
        ' string is compared whole.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() Client(port).newPost("1", "bob", "nope", p, True))
        Assert.Equal("Invalid login: wrong username or password", ex.Message)
        Assert.DoesNotContain(p.title, Env.Posts())
    End Sub

    <Fact>
    Public Sub GetDMMReadsEveryHitOfTheSearchPage()
        DmmDatabase()
        Assert.Equal(0L, 記事作成.HC_GetDMM("夏の", 2, "all"))
        ' Titles fill from index 0 in the order of the hits, and the empty third slot shows that
        ' only two hits were read.
        Assert.Equal({"夏の海辺 ドライブ日記", "夏の山歩き", ""}, 記事作成.dmm_title.Take(3))
        ' The second hit is cid xyz003, not Item2, so the URL comes from the search page and is
        ' not built from the constants.
        Assert.Equal({Item1, "http://www.dmm.co.jp/mono/dvd/-/detail/=/cid=xyz003/aff-001", ""}, 記事作成.dmm_url.Take(3))
        ' Both hits, in random order, go into the article through the DMM style.
        Dim one As String = "[夏の海辺 ドライブ日記|" & Item1 & "]"
        Dim two As String = "[夏の山歩き|http://www.dmm.co.jp/mono/dvd/-/detail/=/cid=xyz003/aff-001]"
        ' With the string first, Contains checks that it equals one of the two orders the random
        ' shuffle can give.
        Assert.Contains(記事作成.AV_sorce_str, {one & "<br clear=""all"">" & two, two & "<br clear=""all"">" & one})
        ' Asked for more than it found, it shows what it found.
        Assert.Equal(0L, 記事作成.HC_GetDMM("夏の", 3, "all"))
        Assert.Contains(記事作成.AV_sorce_str, {one & "<br clear=""all"">" & two, two & "<br clear=""all"">" & one})
    End Sub

    <Fact>
    Public Sub AmazonUSSearchFailsWithoutItsSecretKey()
        Env.NewDatabase()
        ' Only the account and access key are set, so the secret key keeps the value the new
        ' database gives it.
        Env.Sql("UPDATE IT_0100_WEBサービスアカウント SET アカウント=? WHERE サービス名 IN (?, ?)", "key", "Amazon_US", "Amazon_USアクセスキー")
        ' answer.Texts lists the messages the code shows while the Using block is open.
        Using answer As New Env.Answer()
            Assert.Equal(-1L, 記事作成.HC_SrcAmazonUS("本", 1))
            Assert.Equal({"Amazon_USシークレットキーが設定されていません。"}, answer.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub GetDMMGivesMinusOneWhenNothingIsFound()
        DmmDatabase()
        ' No hits gives -1 and leaves AV_sorce_str empty.
        Assert.Equal(-1L, 記事作成.HC_GetDMM("存在しない題名", 1, "all"))
        Assert.Equal("", 記事作成.AV_sorce_str)
    End Sub

    <Fact>
    Public Sub GetDMMDescTakesTheImageAndThePerformerBeforeTheDirector()
        Env.StartWeb()
        記事作成.AV_DMMID = "aff-001"
        記事作成.HC_GetDMMDesc(Item1, 0)
        Assert.Equal("http://pics.dmm.co.jp/mono/movie/abc001pl.jpg", 記事作成.dmm_img(0))
        Assert.Equal("青空みどり", 記事作成.dmm_act(0))
        ' The performer's list URL carries the name percent-encoded and ends in the affiliate ID.
        Assert.Equal("http://www.dmm.co.jp/mono/dvd/-/list/=/article=actress/name=%e9%9d%92%e7%a9%ba%e3%81%bf%e3%81%a9%e3%82%8a/aff-001", 記事作成.dmm_aurl(0))
    End Sub

    <Fact>
    Public Sub GetDMMDescKeepsLineBreaksAndDropsOtherTags()
        Env.StartWeb()
        記事作成.HC_GetDMMDesc(Item1, 0)
        Assert.Equal("海辺の町を走るドライブの記録。<br>全編ロケ撮影。", 記事作成.dmm_desc(0))
    End Sub

    <Fact>
    Public Sub GetDMMDescCutsTheDescriptionAtAFeatureHeading()
        Env.StartWeb()
        記事作成.HC_GetDMMDesc(Item2, 0)
        Assert.Equal("雪の温泉宿をめぐる旅。<br>湯けむりの夜。", 記事作成.dmm_desc(0))
    End Sub

    <Fact>
    Public Sub ApexDownloadReplacesTheProductsAndReportsAFailedImport()
        Env.NewDatabase()
        Env.StartWeb()
        ' An old row is put in first, so the test can show that the download replaces the table
        ' and does not append.
        Env.Sql("INSERT INTO IT_4000_アペックス作品 (商品ID) VALUES (?)", "old")
        Assert.Equal(0L, ダウンロード.MC_ApexDw(0))
        Dim products As DataTable = Env.Sql("SELECT 商品ID, タイトル, 価格, 商品URL FROM IT_4000_アペックス作品 ORDER BY rowid")
        Assert.Equal({"d001", "春の庭園めぐり", "1980", "http://duga.jp/ppv/d001/"}, products.Rows(0).ItemArray)
        ' A title holding a comma stays in one field, and the price is kept as text.
        Assert.Equal({"d002", "秋の渓谷, 紅葉編", "2480", "http://duga.jp/ppv/d002/"}, products.Rows(1).ItemArray)
        ' Two rows means the old row is gone.
        Assert.Equal(2, products.Rows.Count)
        ' An insert the database refuses stops the import, and the caller learns of it.
        Env.Sql("CREATE TRIGGER refuse BEFORE INSERT ON IT_4000_アペックス作品 BEGIN SELECT RAISE(ABORT, '書き込めません'); END")
        ' The trigger aborts every insert, so MC_ApexDw gives -1.
        Assert.Equal(-1L, ダウンロード.MC_ApexDw(0))
    End Sub

End Class
