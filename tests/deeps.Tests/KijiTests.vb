''' <summary>
''' The auto article of HC_MakeKiji: keyword, auto title, ＜自動挿入文章＞, ＜リンク＞ and ＜DMM%n%＞
''' from the DMM stand-in (stubs/web).
''' </summary>
Public Class KijiTests

    ''' <summary>
    ''' The web stub starts once for the whole run and the proxy is set; because field initializers
    ''' run before New, this happens before the database is made.
    ''' </summary>
    Private ReadOnly port As Integer = Env.StartWeb()
    ''' <summary>
    ''' The title is unique to each test, so the test can find its own post in the listing, which
    ''' also holds posts from earlier tests.
    ''' </summary>
    Private ReadOnly title As String = "記事 " & Guid.NewGuid().ToString("N")

    ''' <summary>
    ''' A database with the DMM affiliate ID, a title, a stock sentence, three link sites of 区分 L,
    ''' a template with all three placeholders, and a target on the blog stand-in with the keyword.
    ''' </summary>
    Public Sub New()
        Env.NewDatabase()
        Env.Sql("UPDATE IT_0100_WEBサービスアカウント SET アカウント=? WHERE サービス名=?", "aff-001", "DMMアフィリエイトID")
        Env.Sql("INSERT INTO IT_0800_自動作成タイトル文字 (追加文字) VALUES (?)", title & "＜キーワード＞")
        Env.Sql("INSERT INTO IT_0900_自動挿入文章 (挿入文) VALUES (?)", "＜キーワード＞の話です。")
        For i As Integer = 1 To 3
            Env.Sql("INSERT INTO IT_2000_サイト (区分, URL, タイトル) VALUES (?, ?, ?)", "L", "http://link/" & i, "リンク" & i)
        Next
        Env.Sql("INSERT INTO IT_0700_記事テンプレート (名称, 記事設定) VALUES (?, ?)", "t", "＜自動挿入文章＞" & vbCrLf & "＜DMM%1%＞" & vbCrLf & "＜リンク＞")
    End Sub

    Private Sub Target(ByVal keyword As String)
        ' The target is due, has auto post on, and asks for 2 links of 区分 L and a DMM search over
        ' "all".
        Env.Sql("INSERT INTO IT_0600_投稿先 (名称, ブログサービス, エンドポイント, ブログID, ログインID, パスワード, 記事テンプレートID, 予定日時, 自動投稿, 投稿間隔, キーワード, リンク区分, リンク件数, DMM区分) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                "自動", "WordPress", "http://127.0.0.1:" & port & "/xmlrpc", "1", "alice", "secret1", 1, "2020/01/01 00:00:00", True, 1, keyword, "L", 2, "all")
    End Sub

    <Fact>
    Public Sub AutoPostDeliversAnArticleWithEveryPlaceholderFilled()
        Target("夏の　海辺")
        xmlrpc.HC_BlogPost2()
        Dim post As String = Env.Posts()
        ' Cuts the listing at this test's post; the full-width space of the keyword arrives as a
        ' half-width space.
        post = post.Substring(post.IndexOf("title: " & title & "夏の 海辺" & vbLf))
        Assert.Contains(vbLf & "夏の 海辺の話です。<br />", post)
        Assert.Contains("<a href=""http://www.dmm.co.jp/mono/dvd/-/detail/=/cid=abc001/aff-001"" target=""_blank"">夏の海辺 ドライブ日記</a>", post)
        Assert.Contains("<img src=""http://pics.dmm.co.jp/mono/movie/abc001pl.jpg""", post)
        Assert.Contains("<a href=""http://www.dmm.co.jp/mono/dvd/-/list/=/article=actress/name=%e9%9d%92%e7%a9%ba%e3%81%bf%e3%81%a9%e3%82%8a/aff-001"" target=""_blank"">青空みどり</a>", post)
        Assert.Contains("海辺の町を走るドライブの記録。<br>全編ロケ撮影。", post)
        ' Only the part before the next "--- post" is searched, so exactly the 2 links set in
        ' リンク件数 must be in this post.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(post.Split({"--- post"}, StringSplitOptions.None)(0), "<A href=""http://link/").Count)
        Assert.Equal("成功", Env.Sql("SELECT 投稿状態 FROM IT_1000_投稿ログ").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DmmSearchFallsBackToTheKeywordsFirstWord()
        Target("夏の 存在しない")
        Assert.Equal(0L, 記事作成.HC_MakeKiji(1))
        ' The search on the whole keyword finds nothing, and a retry with its first word, 夏の,
        ' finds one of the stub's two items.
        Assert.Matches("夏の(海辺 ドライブ日記|山歩き)</a>", xmlrpc.AV_autoKiji)
    End Sub

    <Fact>
    Public Sub DmmPlaceholderGoesEmptyWhenNothingIsFound()
        Target("存在しない")
        Assert.Equal(0L, 記事作成.HC_MakeKiji(1))
        ' The DMM placeholder is left empty, so the stock sentence and its line break come
        ' straight before the first link.
        Assert.StartsWith("存在しないの話です。<br /><br /><A href=", xmlrpc.AV_autoKiji)
        Assert.DoesNotContain("DMM", xmlrpc.AV_autoKiji)
    End Sub

End Class
