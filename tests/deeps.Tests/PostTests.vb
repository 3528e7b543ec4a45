Imports System.Windows.Forms
Imports deeps.My

''' <summary>
''' Posting by hand from the main window, the test post of 投稿先 and the auto post, against the web
''' stand-in's blogs (accounts alice/secret1 and bob/b0bpass).
''' </summary>
Public Class PostTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test; the initializers run in order, so the proxy is set
    ''' and the database made before main's default instance is taken.
    ''' </summary>
    Private ReadOnly port As Integer = Env.StartWeb()
    Private ReadOnly dir As String = Env.NewDatabase()
    Private ReadOnly m As main = MyProject.Forms.main
    Private ReadOnly title As String = "記事 " & Guid.NewGuid().ToString("N")

    ''' <summary>
    ''' Closing every form also closes main's default instance, so the next test gets a new one;
    ''' ToList copies the list because closing changes OpenForms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Adds a post target on the stand-in; more columns and values may follow.
    ''' </summary>
    Private Sub Target(ByVal kubun As String, ByVal name As String, ByVal service As String, ByVal login As String, ByVal password As String, ByVal columns As String, ByVal ParamArray values() As Object)
        ' Targets of service ライブドア are sent to the stub's /atom path, and all others to /xmlrpc.
        Dim endpoint As String = "http://127.0.0.1:" & port & If(service = "ライブドア", "/atom", "/xmlrpc")
        ' columns must begin with a comma; one "?" is added for each extra value, and the values
        ' follow the seven fixed ones in that order.
        Env.Sql("INSERT INTO IT_0600_投稿先 (区分, 名称, ブログサービス, エンドポイント, ブログID, ログインID, パスワード" & columns & ") VALUES (?, ?, ?, ?, ?, ?, ?" & String.Concat(values.Select(Function(v) ", ?")) & ")",
                New Object() {kubun, name, service, endpoint, "1", login, password}.Concat(values).ToArray())
    End Sub

    Private Function Arrived(ByVal account As String, ByVal body As String) As Boolean
        ' Matches the stub's listing block of account line, title line and body, each ended by LF;
        ' the unique title keeps posts of other tests from matching.
        Return Env.Posts().Contains("account: " & account & vbLf & "title: " & title & vbLf & body & vbLf)
    End Function

    Private Sub Post(ByVal answer As Env.Answer)
        m.Show()
        m.txt_title.Text = title
        ' The CRLF in the body is expected to arrive as <BR>.
        m.txt_kiji.Text = "一行目" & vbCrLf & "二行目"
        m.cmd_post.PerformClick()
    End Sub

    <Fact>
    Public Sub ManualPostGoesToTheChosenBlog()
        Target("A", "ブログ一", "WordPress", "alice", "secret1", "")
        Target("A", "ブログ二", "WordPress", "bob", "b0bpass", "")
        m.Show()
        ' Both targets are in 区分 A, so index 1 picks the second one, bob's blog.
        m.cmb_blog.SelectedIndex = 1
        Using answer As New Env.Answer()
            Post(answer)
            ' One summary box and no list of failures when nothing failed.
            Assert.Equal({"投稿完了しました。成功：1件　失敗：0件"}, answer.Texts)
        End Using
        Assert.True(Arrived("bob", "一行目<BR>二行目"))
        Assert.False(Arrived("alice", "一行目<BR>二行目"))
    End Sub

    <Fact>
    Public Sub ManualPostToAKubunCountsAWrongPasswordAsAFailure()
        Target("A", "ブログ一", "WordPress", "alice", "secret1", "")
        Target("A", "ライブ", "ライブドア", "bob", "b0bpass", "")
        Target("A", "誤り", "WordPress", "bob", "wrong", "")
        Target("B", "他区分", "WordPress", "alice", "secret1", "")
        m.Show()
        ' With RadioButton1 checked, every target of the chosen 区分 A is posted and the target of B
        ' is left out.
        m.RadioButton1.Checked = True
        Using answer As New Env.Answer()
            Post(answer)
            Assert.Equal("投稿完了しました。成功：2件　失敗：1件", answer.Texts(0))
            ' The second box lists the failed targets' names after a CRLF.
            Assert.Equal("失敗したブログ " & vbCrLf & "誤り", answer.Texts(1))
        End Using
        Assert.True(Arrived("alice", "一行目<BR>二行目"))
        Assert.True(Arrived("bob", "一行目<BR>二行目"))
        ' Two arrivals in all: alice's WordPress post and bob's ライブドア post, with none from the B
        ' target.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(Env.Posts(), title).Count)
    End Sub

    <Fact>
    Public Sub CancelStopsBeforeTheNextBlog()
        Target("A", "ブログ一", "WordPress", "alice", "secret1", "")
        Target("A", "ブログ二", "WordPress", "bob", "b0bpass", "")
        m.Show()
        m.RadioButton1.Checked = True
        Dim wait As COM_F_0100_お待ちください = MyProject.Forms.COM_F_0100_お待ちください
        AddHandler wait.lbl_msg.TextChanged,
            Sub()
                ' The wait form's label shows the target being posted, so cancel is clicked once
                ' the first target has started.
                If wait.lbl_msg.Text = "ブログ一" Then
                    wait.btn_cancel.PerformClick()
                End If
            End Sub
        Using answer As New Env.Answer()
            Post(answer)
            Assert.Empty(answer.Texts)
        End Using
        ' The post already under way completes, and the second target is never started.
        Assert.True(Arrived("alice", "一行目<BR>二行目"))
        Assert.False(Arrived("bob", "一行目<BR>二行目"))
        ' No message box is shown, and the cancel flag is cleared again once posting stops.
        Assert.False(共通.AV_cancel)
    End Sub

    <Fact>
    Public Sub TestPostOf投稿先SaysDoneOrShowsTheError()
        Target("A", "ブログ一", "WordPress", "alice", "secret1", "")
        Target("A", "誤り", "WordPress", "bob", "wrong", "")
        Dim f As 投稿先 = MyProject.Forms.投稿先
        f.Show()
        Using answer As New Env.Answer()
            ' The confirmation is answered OK, and the test post goes to the current, first,
            ' target.
            f.cmd_test.PerformClick()
            f.BindingNavigatorMoveNextItem.PerformClick()
            ' Run again on the second target, the stub's login error is shown after "エラー:".
            f.cmd_test.PerformClick()
            Assert.Equal({"テスト投稿を行います。よろしいですか？", "投稿完了しました。", "テスト投稿を行います。よろしいですか？", "エラー:Invalid login: wrong username or password"}, answer.Texts)
        End Using
        ' A test post sends a fixed title and body, not the text of the main form.
        Assert.Contains("account: alice" & vbLf & "title: テスト投稿" & vbLf & "これはテストです。" & vbLf, Env.Posts())
    End Sub

    <Fact>
    Public Sub AutoPostLogsReschedulesAndCountsErrors()
        Env.Sql("INSERT INTO IT_0700_記事テンプレート (名称, 記事設定) VALUES (?, ?)", "t", "本文")
        Env.Sql("INSERT INTO IT_0800_自動作成タイトル文字 (追加文字) VALUES (?)", title & "＜キーワード＞")
        Dim columns As String = ", 記事テンプレートID, 予定日時, 自動投稿, 投稿間隔, キーワード"
        ' Six targets cover a success, the ライブドア route, a wrong password, no keyword, a target not
        ' yet due, and one with no interval.
        Target("A", "成功先", "WordPress", "alice", "secret1", columns, 1, "2020/01/01 00:00:00", True, 2, "海")
        Target("A", "ライブ", "ライブドア", "bob", "b0bpass", columns, 1, "2020/01/01 00:00:00", True, 2, "川")
        Target("A", "誤り", "WordPress", "bob", "wrong", columns, 1, "2020/01/01 00:00:00", True, 2, "山")
        Target("A", "語なし", "WordPress", "alice", "secret1", columns, 1, "2020/01/01 00:00:00", True, 2, Nothing)
        Target("A", "予定前", "WordPress", "alice", "secret1", columns, 1, "2099/01/01 00:00:00", True, 2, "空")
        ' No interval: the post goes out and is logged, and the round still ends.
        Target("A", "間隔なし", "WordPress", "alice", "secret1", columns, 1, "2020/01/01 00:00:00", True, Nothing, "森")
        ' Taken before Show so that the lower bound of the new times covers a round that starts at
        ' once.
        Dim started As Date = Now
        ' The main window starts the 10-minute timer, whose first round runs at once.
        m.Show()
        Dim log As DataTable = Nothing
        ' Polls for up to 200 × 50 ms, pumping messages so that the timer and the posting run on
        ' this thread, until the 5 log rows exist and AV_sfg shows the round has ended.
        For i As Integer = 1 To 200
            log = Env.Sql("SELECT 名称, 投稿状態 FROM IQ_1000_投稿結果 ORDER BY 投稿先ID")
            If log.Rows.Count = 5 AndAlso Not xmlrpc.AV_sfg Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        ' The target not yet due is neither posted nor logged; the one with no keyword is logged
        ' as skipped.
        Assert.Equal({"成功先|成功", "ライブ|成功", "誤り|失敗", "語なし|キーワード設定無しのためスキップ", "間隔なし|成功"}, log.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1)))
        Assert.False(xmlrpc.AV_sfg)
        Assert.Contains("account: alice" & vbLf & "title: " & title & "海" & vbLf & "本文" & vbLf, Env.Posts())
        Assert.Contains("account: bob" & vbLf & "title: " & title & "川" & vbLf & "本文" & vbLf, Env.Posts())
        Dim targets As DataTable = Env.Sql("SELECT 予定日時, エラー回数 FROM IT_0600_投稿先 ORDER BY ID")
        ' Rows 0 to 3 are the first four targets, each rescheduled by its 2-hour interval.
        For i As Integer = 0 To 3
            ' 投稿間隔 2 hours, give or take 30 minutes.
            Dim due As Date = Date.Parse(targets.Rows(i)(0))
            ' The upper bound adds a minute to 150 for the time the round itself takes.
            Assert.InRange(due, started.AddMinutes(90), Now.AddMinutes(151))
        Next
        ' The wrong password counts one error, and so does the target with no interval, although
        ' its post succeeded; Env.Sql turns NULL into an empty string here.
        Assert.Equal({"", "", "1", "", "", "1"}, targets.Rows.Cast(Of DataRow).Select(Function(r) r(1).ToString()))
        ' The target not yet due keeps its schedule as it was.
        Assert.Equal("2099/01/01 00:00:00", targets.Rows(4)(0))
    End Sub

End Class
