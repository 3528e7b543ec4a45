Imports System.Windows.Forms
Imports deeps.My

''' <summary>
''' Each maintenance screen, run as a user would from the main window, on its own database.
''' </summary>
Public Class ScreenTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own database before main's default instance is taken.
    ''' </summary>
    Private ReadOnly dir As String = Env.NewDatabase()
    Private ReadOnly m As main = MyProject.Forms.main

    Public Sub New()
        ' main is shown first, so the screens opened from it can refresh its lists after a save.
        m.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing every form discards the default instances, so each test loads its screens from
        ' its own database; ToList copies because closing changes OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Clicks a cell of the grid's new-row line, types the text and leaves the cell.
    ''' </summary>
    Private Shared Sub TypeNewRow(ByVal grid As DataGridView, ByVal column As Integer, ByVal text As String)
        ' The grid must have focus and a current cell on the new-row line before BeginEdit can
        ' start an edit there.
        grid.Focus()
        grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(column)
        ' True selects the cell's text, so the typed text replaces it rather than being appended.
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        ' EndEdit commits the text to the cell, which makes the new-row line a bound row.
        grid.EndEdit()
    End Sub

    Private Shared Function Column(ByVal table As DataTable, ByVal name As String) As String()
        ' Reads one column of every row as text; DBNull becomes an empty string.
        Return table.Rows.Cast(Of DataRow).Select(Function(r) r(name).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub 投稿先EditsAddsAndSavesTargets()
        Env.Sql("INSERT INTO IT_0600_投稿先 (区分, 名称, URL) VALUES (?, ?, ?), (?, ?, ?)", "A", "blog1", "http://a/", "B", "blog2", "http://b/")
        Dim f As 投稿先 = MyProject.Forms.投稿先
        f.Show()
        ' The 区分 list offers each existing 区分.
        Assert.Equal({"A", "B"}, f.区分ComboBox.Items.Cast(Of String))
        f.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("blog2", f.名称TextBox.Text)
        ' Type writes through the binding, so the renamed value reaches the row before the save.
        Env.Type(f.名称TextBox, "blog2改")
        ' Mono's BindingSource stays on the current row after AddNew, so the user moves to the new one.
        f.BindingNavigatorAddNewItem.PerformClick()
        f.BindingNavigatorMoveLastItem.PerformClick()
        ' The new target gets a new 区分, which main's list must show after the save.
        Env.Type(f.区分ComboBox, "C")
        Env.Type(f.名称TextBox, "blog3")
        ' Choosing a service fills the empty endpoint and shows its description.
        f.ブログサービスComboBox.SelectedIndex = f.ブログサービスComboBox.FindStringExact("ライブドア")
        Dim service As DataRow = Env.Sql("SELECT エンドポイント, 説明 FROM IT_0200_ブログサービス WHERE サービス名=?", "ライブドア").Rows(0)
        Assert.Equal(service("エンドポイント"), f.エンドポイントTextBox.Text)
        Assert.Equal(service("説明"), f.txt_desc.Text)
        ' Choosing the service by index does not write the bound columns, so the service and the
        ' filled endpoint are typed again.
        Env.Type(f.ブログサービスComboBox, "ライブドア")
        Env.Type(f.エンドポイントTextBox, f.エンドポイントTextBox.Text)
        ' The save writes the edit to the second target and inserts the new one.
        f.IT_0600_投稿先BindingNavigatorSaveItem.PerformClick()
        Dim saved As DataTable = Env.Sql("SELECT * FROM IT_0600_投稿先 ORDER BY ID")
        Assert.Equal({"blog1", "blog2改", "blog3"}, Column(saved, "名称"))
        Assert.Equal(service("エンドポイント"), saved.Rows(2)("エンドポイント"))
        ' The ID box shows the ID the database gave, which テスト投稿 reads.
        Assert.Equal(saved.Rows(2)("ID").ToString(), f.ID.Text)
        ' main's 区分 list now includes C.
        Assert.Equal({"A", "B", "C"}, m.cmb_kubun.Items.Cast(Of String))
        ' The URL button opens the target's site in the options' browser.
        f.BindingNavigatorMoveFirstItem.PerformClick()
        記事作成.AV_browser = Env.Opener()
        f.cmd_preview.PerformClick()
        ' The browser is started with the first target's URL as its argument.
        Assert.Equal("http://a/", Env.Opened())
    End Sub

    <Fact>
    Public Sub 投稿先一覧ExportsImportsAndDeletesTargets()
        ' Two targets that differ in every column the export carries, including NULL-free dates,
        ' numbers and both flag values.
        Env.Sql("INSERT INTO IT_0600_投稿先 (区分, 名称, ブログサービス, エンドポイント, ブログID, ログインID, パスワード, URL, 記事テンプレートID, 投稿間隔, 開始時間, キーワード, 予定日時, リンク区分, リンク件数, 自動投稿, 邦洋区分) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?), (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                "A", "ブログ一", "MT", "http://x/rpc", "1", "alice", "pw", "http://a/", 1, 2, 9, "海", "2027/12/14 07:05:03", "L", 3, 1, 0,
                "B", "ブログ二", "ライブドア", "http://y/atom", "", "bob", "pw2", "http://b/", 2, 5, 0, "山", "2026/11/01 23:00:00", "M", 0, 0, 1)
        Dim f As 投稿先一覧 = MyProject.Forms.投稿先一覧
        f.Show()
        ' A value set straight into a grid cell is saved like a typed one.
        f.IT_0600_投稿先DataGridView.Rows(0).Cells(1).Value = "A2"
        f.IT_0600_投稿先BindingNavigatorSaveItem.PerformClick()
        ' Snapshot after the save, to compare with what the import brings back.
        Dim before As DataTable = Env.Sql("SELECT 区分, 名称, ブログサービス, エンドポイント, ブログID, ログインID, パスワード, URL, 記事テンプレートID, 投稿間隔, 開始時間, キーワード, 予定日時, リンク区分, リンク件数, 自動投稿, 邦洋区分 FROM IT_0600_投稿先 ORDER BY ID")
        Assert.Equal("A2", before.Rows(0)("区分"))
        記事作成.AV_browser = Env.Opener()
        f.IT_0600_投稿先BindingSource.Position = 0
        f.cmd_site.PerformClick()
        ' cmd_site opens the URL of the row at the binding position, here the first.
        Assert.Equal("http://a/", Env.Opened())

        Dim csv As String = Path.Combine(dir, "export.csv")
        ' The save dialog is answered with the file path, and the export reports once that it has
        ' finished.
        Using answer As New Env.Answer(file:=csv)
            f.cmd_export.PerformClick()
            Assert.Equal({"終了しました。"}, answer.Texts)
        End Using
        ' Values are written in double quotes, in Shift_JIS, starting with 区分, 名称 and ブログサービス.
        Assert.StartsWith("""A2"",""ブログ一"",""MT"",", File.ReadAllLines(csv, Text.Encoding.GetEncoding("shift_jis"))(0))
        f.cmd_delall.PerformClick()
        ' Delete all empties both the table and the grid; the grid's new-row line is not counted.
        Assert.Equal(0, Env.Sql("SELECT * FROM IT_0600_投稿先").Rows.Count)
        Assert.Equal(0, f.IT_0600_投稿先DataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Using answer As New Env.Answer(file:=csv)
            f.cmd_import.PerformClick()
            ' A successful import shows no message.
            Assert.Empty(answer.Texts)
        End Using
        Dim after As DataTable = Env.Sql("SELECT 区分, 名称, ブログサービス, エンドポイント, ブログID, ログインID, パスワード, URL, 記事テンプレートID, 投稿間隔, 開始時間, キーワード, 予定日時, リンク区分, リンク件数, 自動投稿, 邦洋区分 FROM IT_0600_投稿先 ORDER BY ID")
        ' Every column must come back as the same text, so the export keeps dates, numbers and
        ' flags in a form the import reads.
        Assert.Equal(before.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), after.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Assert.Equal(2, f.IT_0600_投稿先DataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
    End Sub

    <Fact>
    Public Sub リンクサイトSavesImportsAndDeletesSites()
        ' Two sites entered by hand, already saved.
        Env.Sql("INSERT INTO IT_2000_サイト (区分, URL) VALUES (?, ?), (?, ?)", "手入力", "http://hand/", "手入力", "http://hand/2")
        Dim f As リンクサイト = MyProject.Forms.リンクサイト
        f.Show()
        ' Opened on saved rows and saved, the table keeps just those rows.
        f.IT_2000_サイトBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(2, Env.Sql("SELECT * FROM IT_2000_サイト").Rows.Count)
        Assert.Equal({"手入力"}, m.cmb_linkkubun.Items.Cast(Of String))

        Dim csv As String = Path.Combine(dir, "import.csv")
        ' Two lines of four fields: the first has a quoted title holding a comma, and the second
        ' ends with an empty field.
        File.WriteAllLines(csv, {"ニュース,http://n/1,""ニュース, 一"",速報", "ニュース,http://n/2,ニュース二,"}, Text.Encoding.GetEncoding("shift_jis"))
        Using answer As New Env.Answer(file:=csv)
            f.cmd_import.PerformClick()
            Assert.Empty(answer.Texts)
        End Using
        Dim sites As DataTable = Env.Sql("SELECT 区分, URL, タイトル, キーワード FROM IT_2000_サイト ORDER BY ID")
        ' Imported sites are added after the existing ones, not in place of them.
        Assert.Equal({"http://hand/", "http://hand/2", "http://n/1", "http://n/2"}, Column(sites, "URL"))
        ' The quoted comma stays inside the title.
        Assert.Equal("ニュース, 一", sites.Rows(2)("タイトル"))
        ' main's link list now holds both 区分.
        Assert.Equal({"ニュース", "手入力"}, m.cmb_linkkubun.Items.Cast(Of String))

        ' A line with only three fields.
        File.WriteAllLines(csv, {"区分,http://short/,題"}, Text.Encoding.GetEncoding("shift_jis"))
        Using answer As New Env.Answer(file:=csv)
            f.cmd_import.PerformClick()
            ' The short line makes the import fail with one message.
            Assert.Equal({"インポートに失敗しました"}, answer.Texts)
        End Using
        f.cmd_delall.PerformClick()
        Assert.Equal(0, Env.Sql("SELECT * FROM IT_2000_サイト").Rows.Count)
        ' After delete all, main's list of link 区分 is empty too.
        Assert.Empty(m.cmb_linkkubun.Items)
    End Sub

    <Fact>
    Public Sub 記事テンプレートButtonsReplaceTheSelectionAndSaveReachesMain()
        Dim f As 記事テンプレート = MyProject.Forms.記事テンプレート
        f.Show()
        f.BindingNavigatorAddNewItem.PerformClick()
        Env.Type(f.txt_name, "新テンプレート")
        ' Each button must replace the selected "cd" with its own placeholder; the DMM button puts
        ' the count from dmm_num into the placeholder.
        For Each test In {Tuple.Create(f.cmd_free, "ab＜自動挿入文章＞ef"), Tuple.Create(f.cmd_link, "ab＜リンク＞ef"), Tuple.Create(f.cmd_dmm, "ab＜DMM%3%＞ef")}
            f.txt_kiji.Text = "abcdef"
            f.txt_kiji.SelectionStart = 2
            f.txt_kiji.SelectionLength = 2
            f.dmm_num.Value = 3
            test.Item1.PerformClick()
            Assert.Equal(test.Item2, f.txt_kiji.Text)
        Next
        ' The text was set in code, so it is typed once more to write it through the binding
        ' before the save.
        Env.Type(f.txt_kiji, f.txt_kiji.Text)
        f.IT_0700_記事テンプレートBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("ab＜DMM%3%＞ef", Env.Sql("SELECT 記事設定 FROM IT_0700_記事テンプレート WHERE 名称=?", "新テンプレート").Rows(0)(0))
        ' The save refreshes main's template list and selects the new template.
        Assert.Equal("新テンプレート", m.cmb_template.Text)
    End Sub

    <Fact>
    Public Sub 自動作成タイトルAnd自動挿入文章SaveTypedAndDeletedRows()
        Dim t As 自動作成タイトル = MyProject.Forms.自動作成タイトル
        t.Show()
        ' A new row typed into the grid, then saved.
        TypeNewRow(t.IT_0800_自動作成タイトル文字DataGridView, 0, "＜キーワード＞の話")
        t.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"＜キーワード＞の話"}, Column(Env.Sql("SELECT 追加文字 FROM IT_0800_自動作成タイトル文字"), "追加文字"))
        ' The new row took its ID from the database, so the second save updates it.
        t.deeps_dataDataSet.IT_0800_自動作成タイトル文字.First(Function(r) r.ID > 0).追加文字 = "＜キーワード＞の新しい話"
        t.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"＜キーワード＞の新しい話"}, Column(Env.Sql("SELECT 追加文字 FROM IT_0800_自動作成タイトル文字"), "追加文字"))
        ' A row the grid starts by itself, on a click into the new-row line, keeps its temporary ID and
        ' stays new through a save, so what reaches it later is inserted at the next.
        t.IT_0800_自動作成タイトル文字DataGridView.CurrentCell = t.IT_0800_自動作成タイトル文字DataGridView.Rows(t.IT_0800_自動作成タイトル文字DataGridView.NewRowIndex).Cells(0)
        t.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.PerformClick()
        t.deeps_dataDataSet.IT_0800_自動作成タイトル文字.Last(Function(r) r.ID < 0).追加文字 = "＜キーワード＞の続き"
        t.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"＜キーワード＞の新しい話", "＜キーワード＞の続き"}, Column(Env.Sql("SELECT 追加文字 FROM IT_0800_自動作成タイトル文字 ORDER BY ID"), "追加文字"))

        Dim s As 自動挿入文章 = MyProject.Forms.自動挿入文章
        Env.Sql("INSERT INTO IT_0900_自動挿入文章 (挿入文) VALUES (?)", "＜キーワード＞です。")
        s.Show()
        ' The row was inserted before Show, so the form loaded it and the delete removes it; the
        ' save then deletes it from the table.
        s.BindingNavigatorDeleteItem.PerformClick()
        s.IT_0900_自動挿入文章BindingNavigatorSaveItem.PerformClick()
        Assert.Equal(0, Env.Sql("SELECT * FROM IT_0900_自動挿入文章").Rows.Count)
    End Sub

    <Fact>
    Public Sub オプションSavesPathsAndStyle()
        Dim f As オプション = MyProject.Forms.オプション
        f.Show()
        Using answer As New Env.Answer(file:="/usr/bin/env")
            ' The file dialog is answered with the path, which the button puts into エディタ.
            f.cmd_file1.PerformClick()
        End Using
        Assert.Equal("/usr/bin/env", f.エディタ.Text)
        ' The path was put in by code, so it is typed again to reach the bound column.
        Env.Type(f.エディタ, f.エディタ.Text)
        Env.Type(f.ブラウザ, "/usr/bin/firefox")
        f.TabControl1.SelectedTab = f.TabPage2
        ' The DMM style is on the second tab, which is selected first.
        Env.Type(f.DMMスタイルTextBox, "<a href=""＜ＵＲＬ＞"">＜タイトル＞</a>")
        f.cmd_prev1.PerformClick()
        f.IT_0500_オプションBindingNavigatorSaveItem.PerformClick()
        Dim opt As DataRow = Env.Sql("SELECT エディタ, ブラウザ, DMMスタイル FROM IT_0500_オプション").Rows(0)
        Assert.Equal({"/usr/bin/env", "/usr/bin/firefox", "<a href=""＜ＵＲＬ＞"">＜タイトル＞</a>"}, opt.ItemArray)
    End Sub

    <Fact>
    Public Sub ユーザー認証StoresOnOkOnly()
        ' OK stores the typed name and password.
        Dim f As ユーザー認証 = MyProject.Forms.ユーザー認証
        f.Show()
        f.ユーザー名.Text = "山田"
        f.パスワード.Text = "secret"
        f.btn_ok.PerformClick()
        ' MyProject.Forms is read again so that the instance shown next is current.
        f = MyProject.Forms.ユーザー認証
        f.Show()
        f.ユーザー名.Text = "別人"
        ' Cancel stores nothing, so the row still holds what OK stored.
        f.btn_cancel.PerformClick()
        Assert.Equal({"山田", "secret"}, Env.Sql("SELECT ユーザー名, パスワード FROM USYS_T01_パスワード").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub SavesTheDatabaseRefusesSayWhyAndKeepTheEdits()
        ' One row in each table, so that every screen has a row to update or delete.
        Env.Sql("INSERT INTO IT_0600_投稿先 (区分, 名称) VALUES (?, ?)", "A", "blog1")
        Env.Sql("INSERT INTO IT_2000_サイト (区分, URL) VALUES (?, ?)", "L", "http://l/")
        Env.Sql("INSERT INTO IT_0700_記事テンプレート (名称, 記事設定) VALUES (?, ?)", "t", "本文")
        Env.Sql("INSERT INTO IT_0900_自動挿入文章 (挿入文) VALUES (?)", "文")
        ' Triggers make every insert, update and delete on these seven tables abort with the same
        ' message.
        For Each table As String In {"IT_0600_投稿先", "IT_2000_サイト", "IT_0700_記事テンプレート", "IT_0800_自動作成タイトル文字", "IT_0900_自動挿入文章", "IT_0500_オプション", "USYS_T01_パスワード"}
            For Each action As String In {"INSERT", "UPDATE", "DELETE"}
                Env.Sql("CREATE TRIGGER [refuse " & table & action & "] BEFORE " & action & " ON " & table & " BEGIN SELECT RAISE(ABORT, '書き込めません'); END")
            Next
        Next
        Using answer As New Env.Answer()
            Dim target As 投稿先 = MyProject.Forms.投稿先
            target.Show()
            Env.Type(target.名称TextBox, "blog1改")
            target.IT_0600_投稿先BindingNavigatorSaveItem.PerformClick()
            Dim list As 投稿先一覧 = MyProject.Forms.投稿先一覧
            list.Show()
            list.IT_0600_投稿先DataGridView.Rows(0).Cells(1).Value = "blog1改"
            list.IT_0600_投稿先BindingNavigatorSaveItem.PerformClick()
            Dim sites As リンクサイト = MyProject.Forms.リンクサイト
            sites.Show()
            sites.IT_2000_サイトDataGridView.Rows(0).Cells(1).Value = "http://l2/"
            sites.IT_2000_サイトBindingNavigatorSaveItem.PerformClick()
            Dim template As 記事テンプレート = MyProject.Forms.記事テンプレート
            template.Show()
            Env.Type(template.txt_kiji, "本文改")
            template.IT_0700_記事テンプレートBindingNavigatorSaveItem.PerformClick()
            Dim titles As 自動作成タイトル = MyProject.Forms.自動作成タイトル
            titles.Show()
            TypeNewRow(titles.IT_0800_自動作成タイトル文字DataGridView, 0, "＜キーワード＞の話")
            titles.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.PerformClick()
            Dim sentences As 自動挿入文章 = MyProject.Forms.自動挿入文章
            sentences.Show()
            sentences.BindingNavigatorDeleteItem.PerformClick()
            sentences.IT_0900_自動挿入文章BindingNavigatorSaveItem.PerformClick()
            Dim options As オプション = MyProject.Forms.オプション
            options.Show()
            Env.Type(options.エディタ, "/usr/bin/ed")
            options.IT_0500_オプションBindingNavigatorSaveItem.PerformClick()
            ' ユーザー認証 stays open, so that OK can be clicked again.
            Dim user As ユーザー認証 = MyProject.Forms.ユーザー認証
            user.Show()
            user.ユーザー名.Text = "山田"
            user.btn_ok.PerformClick()
            Assert.True(user.Visible)
            ' Eight refused saves, one box each: 投稿先, 投稿先一覧, リンクサイト, 記事テンプレート, 自動作成タイトル, 自動挿入文章,
            ' オプション and ユーザー認証.
            Assert.Equal(8, answer.Texts.Count)
            ' Each box must carry the database's own message.
            Assert.All(answer.Texts, Sub(t) Assert.Contains("書き込めません", t))
        End Using
        ' The refused edits are still pending, so a save goes through once the database takes it.
        Env.Sql("DROP TRIGGER [refuse IT_0700_記事テンプレートUPDATE]")
        ' With that one trigger gone, the same form's save goes through with the text typed
        ' before.
        MyProject.Forms.記事テンプレート.IT_0700_記事テンプレートBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("本文改", Env.Sql("SELECT 記事設定 FROM IT_0700_記事テンプレート").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub 投稿結果ListsTheLogWithNamesAndDeletesIt()
        Env.Sql("INSERT INTO IT_0600_投稿先 (名称) VALUES (?)", "ブログ一")
        ' One log entry for the target with ID 1, stored as text.
        Env.Sql("INSERT INTO IT_1000_投稿ログ (投稿先ID, 投稿日時, 投稿状態) VALUES (1, ?, ?)", "2026/12/14 07:05:03", "成功")
        Dim f As 投稿結果 = MyProject.Forms.投稿結果
        f.Show()
        Dim row As deeps_dataDataSet.IQ_1000_投稿結果Row = f.deeps_dataDataSet.IQ_1000_投稿結果(0)
        ' The screen lists the entry with the target's 名称 joined in.
        Assert.Equal("ブログ一", row.名称)
        ' The stored text is read back as a Date.
        Assert.Equal(#12/14/2026 7:05:03 AM#, row.投稿日時)
        f.cmd_del.PerformClick()
        ' cmd_del empties both the screen's rows and the log table.
        Assert.Equal(0, f.deeps_dataDataSet.IQ_1000_投稿結果.Count)
        Assert.Equal(0, Env.Sql("SELECT * FROM IT_1000_投稿ログ").Rows.Count)
    End Sub

End Class
