Imports System.Windows.Forms
Imports deeps.My

''' <summary>
''' Each test opens the program's main form on a fresh database and drives it as a user would, then
''' closes it in a Finally so the next test gets a new default instance.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' Finds a non-public instance method by name and calls it, so that protected On members can be
    ''' run from a test.
    ''' </summary>
    Private Shared Sub Invoke(ByVal target As Object, ByVal method As String, ByVal ParamArray args() As Object)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Sub

    ''' <summary>
    ''' Chooses an entry of a list as a user would, which raises SelectionChangeCommitted.
    ''' </summary>
    Public Shared Sub Choose(ByVal cmb As ComboBox, ByVal index As Integer)
        cmb.SelectedIndex = index
        ' Setting SelectedIndex in code raises SelectedIndexChanged but not
        ' SelectionChangeCommitted, so the protected method that raises it is called directly.
        Invoke(cmb, "OnSelectionChangeCommitted", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub LoadFillsListsAndOptions()
        Env.NewDatabase()
        Env.Sql("UPDATE IT_0500_オプション SET エディタ=?, ブラウザ=?", "/usr/bin/ed", "/usr/bin/lynx")
        Env.Sql("INSERT INTO IT_0600_投稿先 (区分, 名称) VALUES (?, ?), (?, ?), (?, ?)", "A", "blog1", "B", "blog2", "A", "blog3")
        Env.Sql("INSERT INTO IT_2000_サイト (区分, URL, タイトル) VALUES (?, ?, ?)", "L", "http://l/", "L1")
        Env.Sql("INSERT INTO IT_0700_記事テンプレート (名称, 記事設定) VALUES (?, ?), (?, ?)", "t1", "本文1", "t2", "本文2")
        ' MyProject.Forms hands out the default instance and makes a new one after the last was
        ' closed, so Show runs Load against the database just made.
        Dim f As main = MyProject.Forms.main
        f.Show()
        Try
            Assert.Equal("/usr/bin/ed", 記事作成.AV_editor)
            Assert.Equal("/usr/bin/lynx", 記事作成.AV_browser)
            ' Each 区分 appears once in the list, although A has two targets.
            Assert.Equal({"A", "B"}, f.cmb_kubun.Items.Cast(Of String))
            ' The blog list starts filtered to the first 区分, A.
            Assert.Equal({"blog1", "blog3"}, f.cmb_blog.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("名称"))))
            Assert.Equal({"L"}, f.cmb_linkkubun.Items.Cast(Of String))
            Choose(f.cmb_kubun, 1)
            ' Choosing B filters the blog list again, so its one target becomes the text shown.
            Assert.Equal("blog2", f.cmb_blog.Text)
            Choose(f.cmb_template, 1)
            Assert.Equal("本文2", f.txt_kiji.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LinkButtonInsertsDistinctLinksAtCaret()
        Env.NewDatabase()
        For i As Integer = 1 To 5
            Env.Sql("INSERT INTO IT_2000_サイト (区分, URL, タイトル) VALUES (?, ?, ?)", "L", "http://l/" & i, "L" & i)
        Next
        Env.Sql("INSERT INTO IT_2000_サイト (区分, URL, タイトル) VALUES (?, ?, ?)", "M", "http://m/", "M1")
        Dim f As main = MyProject.Forms.main
        f.Show()
        Try
            f.txt_kiji.Text = "前後"
            ' The caret sits between the two characters, which is where the links must go.
            f.txt_kiji.SelectionStart = 1
            f.num_link.Value = 3
            f.cmd_link.PerformClick()
            Dim links = Text.RegularExpressions.Regex.Matches(f.txt_kiji.Text, "href=""(http://l/\d)""").Cast(Of Text.RegularExpressions.Match).Select(Function(m) m.Groups(1).Value).ToList()
            Assert.Equal(3, links.Distinct().Count())
            ' The links are inserted at the caret, each ending in </A><BR>, and only sites of 区分
            ' L, the 3 asked for, are used.
            Assert.StartsWith("前<A href=", f.txt_kiji.Text)
            Assert.EndsWith("</A><BR>後", f.txt_kiji.Text)
            Assert.DoesNotContain("http://m/", f.txt_kiji.Text)
        Finally
            f.Close()
        End Try
        ' A 区分 with no sites must leave AV_rndlink empty rather than holding the links from the
        ' click above.
        HC_MakeLink("無い区分", 3)
        Assert.Equal("", AV_rndlink)
    End Sub

    <Fact>
    Public Sub PreviewAndEditorOpenKijiHtm()
        Dim dir As String = Env.NewDatabase()
        Dim f As main = MyProject.Forms.main
        f.Show()
        Try
            f.txt_kiji.Text = "<b>プレビュー本文</b>"
            ' The preview writes the text into kiji.htm in the DataDirectory folder and shows
            ' 記事プレビュー.
            f.cmd_preview.PerformClick()
            Assert.Contains("<b>プレビュー本文</b>", File.ReadAllText(Path.Combine(dir, "kiji.htm")))
            Assert.True(MyProject.Forms.記事プレビュー.Visible)
            MyProject.Forms.記事プレビュー.Close()
            ' The editor command opens the kiji.htm just written in the options' editor.
            記事作成.AV_editor = Env.Opener()
            f.txt_kiji.Text = "<b>編集本文</b>"
            f.cmd_edit.PerformClick()
            ' The editor is started with the path of kiji.htm as its one argument.
            Assert.Equal(Path.Combine(dir, "kiji.htm"), Env.Opened())
            ' The file is read again to show that it was written with the new text before the
            ' editor was started.
            Assert.Contains("<b>編集本文</b>", File.ReadAllText(Env.Opened()))
        Finally
            f.Close()
        End Try
    End Sub

End Class
