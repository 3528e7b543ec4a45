Imports System.Text

''' <summary>
''' The Jet stand-in (stubs/jet): the Jet forms the given SQL uses, how values are stored and read
''' back, and the text driver. Tests go through src/ where a function takes the path, else through
''' the stand-in's types late-bound (they may not be named outside deeps.exe).
''' </summary>
Public Class JetTests

    ''' <summary>
    ''' The Jet form of connection string the program itself uses; |DataDirectory| resolves to the
    ''' folder that Env.NewDatabase set, so each test reaches its own fresh file.
    ''' </summary>
    Private Const Mdb As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\deeps_data.mdb"

    ''' <summary>
    ''' Looks up a type by name in the System.Data.OleDb namespace of the assembly that holds 共通,
    ''' and builds it with the constructor that fits args, so tests never name those classes at
    ''' compile time.
    ''' </summary>
    Private Shared Function Stand(ByVal typeName As String, ByVal ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(共通).Assembly.GetType("System.Data.OleDb." & typeName), args)
    End Function

    ''' <summary>Runs SQL with "?" values through an open stand-in connection.</summary>
    Private Shared Function Command(ByVal cn As Object, ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Dim cmd As Object = Stand("OleDbCommand")
        ' The calls on cmd are late-bound because it is typed Object, and they are resolved at run
        ' time against the OleDb class that Stand found.
        cmd.Connection = cn
        cmd.CommandText = sql
        For Each value As Object In values
            ' Every value is added under the name "?", so values bind by position, in the order
            ' given, just as the program's own commands bind them.
            cmd.Parameters.AddWithValue("?", value)
        Next
        Return cmd
    End Function

    ''' <summary>Rows of a query through the stand-in's data adapter.</summary>
    Private Shared Function Fill(ByVal connectionString As String, ByVal sql As String) As DataTable
        Dim dt As New DataTable
        ' The adapter gets a connection that has not been opened, so Fill opens and closes it by
        ' itself, and dt takes the columns of the query.
        Stand("OleDbDataAdapter", sql, Stand("OleDbConnection", connectionString)).Fill(dt)
        Return dt
    End Function

    <Fact>
    Public Sub LikeWithBracketsMatchesAsJet()
        Env.NewDatabase()
        ' Under Jet's Like rules '*' matches any run of characters and '_' is an ordinary
        ' character, so this row counts toward 'Amazon*' but not toward 'Amazon_US'; the other
        ' expected rows come from deeps_data.sql.
        Env.Sql("INSERT INTO IT_0100_WEBサービスアカウント (サービス名) VALUES (?)", "AmazonXUS")
        Assert.Equal(1, Fill(Mdb, "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazon_US'").Rows.Count)
        Assert.Equal(7, Fill(Mdb, "Select * From IT_0100_WEBサービスアカウント Where [サービス名] Like 'Amazon*'").Rows.Count)
    End Sub

    <Fact>
    Public Sub TrueAndFalseMatchYesNoColumns()
        Env.NewDatabase()
        ' One stock sentence for 邦洋区分 1 and one for 0, so each call below must pick the row whose
        ' 邦洋区分 matches its second argument.
        Env.Sql("INSERT INTO IT_0900_自動挿入文章 (邦洋区分, 挿入文) VALUES (?, ?), (?, ?)", 1, "邦＜キーワード＞", 0, "洋＜キーワード＞")
        ' A return of 0 is the success case, and AV_sorce_str then holds the chosen sentence with
        ' ＜キーワード＞ replaced by the first argument.
        Assert.Equal(0L, 記事作成.HC_GetRmoji("犬", 1))
        Assert.Equal("邦犬", 記事作成.AV_sorce_str)
        Assert.Equal(0L, 記事作成.HC_GetRmoji("犬", 0))
        Assert.Equal("洋犬", 記事作成.AV_sorce_str)
    End Sub

    <Fact>
    Public Sub ModAndCountPickOneGroupOfLinks()
        Env.NewDatabase()
        ' Generates 250 sites of 区分 A whose URLs and titles are numbered 1 to 250, enough rows for
        ' the selection to split them into groups.
        Env.Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < ?) " &
                "INSERT INTO IT_2000_サイト (区分, URL, タイトル) SELECT ?, ? || i, i FROM n", 250, "A", "http://s/")
        リンク作成.HC_MakeLink("A", 5)
        ' Each link's title is its number, so taking it Mod 2 lets the next asserts check that all
        ' five links picked share one parity and so came from one group.
        Dim ids = RegularExpressions.Regex.Matches(リンク作成.AV_rndlink, ">(\d+)</A>").Cast(Of RegularExpressions.Match)().Select(Function(m) CInt(m.Groups(1).Value) Mod 2)
        Assert.Equal(5, ids.Count())
        Assert.Single(ids.Distinct())
    End Sub

    <Fact>
    Public Sub TableQualifiedSetColumnIsUpdated()
        Env.NewDatabase()
        Env.Sql("INSERT INTO IT_0600_投稿先 (名称) VALUES (?)", "ブログ")
        記事作成.MC_UpdateErrnum(1)
        記事作成.MC_UpdateErrnum(1)
        ' Two calls add one each, leaving 2; Env.Sql returns every value as text, hence the
        ' string.
        Assert.Equal("2", Env.Sql("SELECT エラー回数 FROM IT_0600_投稿先").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DateLiteralSelectsDueTargets()
        Env.NewDatabase()
        ' Three targets: one due with auto post on, one scheduled far ahead, and one due with auto
        ' post off; only the first may be posted.
        Env.Sql("INSERT INTO IT_0600_投稿先 (名称, 予定日時, 自動投稿, 投稿間隔) VALUES (?, ?, ?, ?), (?, ?, ?, ?), (?, ?, ?, ?)",
                "due", "2020/01/01 00:00:00", 1, 24, "later", "2099/01/01 00:00:00", 1, 24, "off", "2020/01/01 00:00:00", 0, 24)
        xmlrpc.HC_BlogPost2()
        Dim log As DataTable = Fill(Mdb, "SELECT * FROM IQ_1000_投稿結果")
        Assert.Single(log.Rows)
        Assert.Equal("due", log.Rows(0)("名称"))
        ' The due target has no キーワード, so the round logs a skip and sends nothing.
        Assert.Equal("キーワード設定無しのためスキップ", log.Rows(0)("投稿状態"))
        Dim nextTime As Date = Fill(Mdb, "SELECT 予定日時 FROM IT_0600_投稿先 WHERE ID=1").Rows(0)(0)
        ' The skipped target is still moved on by its 投稿間隔 of 24 hours, and the range allows an
        ' hour either way for the run time.
        Assert.InRange(nextTime, Now.AddHours(23), Now.AddHours(25))
    End Sub

    <Fact>
    Public Sub DeleteStarIdentityAndSemicolon()
        Env.NewDatabase()
        Dim cn As Object = Stand("OleDbConnection", Mdb)
        cn.Open()
        Command(cn, "INSERT INTO IT_1000_投稿ログ (投稿状態) VALUES (?)", "成功").ExecuteNonQuery()
        Command(cn, "INSERT INTO IT_1000_投稿ログ (投稿状態) VALUES (?)", "失敗").ExecuteNonQuery()
        ' Both inserts ran on this one connection, so @@IDENTITY gives the second row's ID, and
        ' the trailing semicolon must be accepted.
        Assert.Equal(2, Command(cn, "SELECT @@IDENTITY;").ExecuteScalar())
        ' Jet's "DELETE *" form must run and return the number of rows it removed.
        Assert.Equal(2, Command(cn, "DELETE * From IT_1000_投稿ログ;").ExecuteNonQuery())
        cn.Close()
        Assert.Empty(Env.Sql("SELECT * FROM IT_1000_投稿ログ").Rows)
    End Sub

    <Fact>
    Public Sub DatesAreTextInTheFileAndDatesWhenRead()
        Env.NewDatabase()
        Env.Sql("INSERT INTO IT_0600_投稿先 (名称) VALUES (?)", "ブログ")
        Dim cn As Object = Stand("OleDbConnection", Mdb)
        cn.Open()
        Dim sql As String = "Insert Into IT_1000_投稿ログ (投稿先ID, 投稿日時, 投稿状態) Values (?, ?, ?)"
        Command(cn, sql, 1, New Date(2026, 12, 14, 7, 5, 3), "成功").ExecuteNonQuery()
        ' A Date value and a string in the short form with an unpadded hour; both must be stored
        ' as the same zero-padded text.
        Command(cn, sql, 1, "2026/12/14 7:05:04", "成功").ExecuteNonQuery()
        cn.Close()
        Dim stored As DataTable = Env.Sql("SELECT CAST(投稿日時 AS TEXT) FROM IT_1000_投稿ログ ORDER BY ID")
        Assert.Equal("2026/12/14 07:05:03", stored.Rows(0)(0))
        Assert.Equal("2026/12/14 07:05:04", stored.Rows(1)(0))
        ' Read back through IQ_1000_投稿結果, the text comes out as Date and 名称 is joined from the
        ' target inserted above.
        Dim view As DataTable = Fill(Mdb, "SELECT * FROM IQ_1000_投稿結果 ORDER BY ID")
        Assert.Equal(New Date(2026, 12, 14, 7, 5, 3), view.Rows(0)("投稿日時"))
        Assert.Equal("ブログ", view.Rows(0)("名称"))
    End Sub

    <Fact>
    Public Sub ImportStringsAreStoredAsTheColumnTypes()
        Env.NewDatabase()
        Dim cn As Object = Stand("OleDbConnection", Mdb)
        cn.Open()
        ' Every value is passed as a string, the way an import sends them, including empty strings
        ' for a time and a number column.
        Command(cn, "INSERT INTO IT_0600_投稿先 ( 区分,名称,記事テンプレートID,開始時間,予定日時,自動投稿,邦洋区分 ) Values (?, ?, ?, ?, ?, ?, ?)",
                "A", "ブログ", "3", "", "2026/12/14 17:20:15", "True", "").ExecuteNonQuery()
        cn.Close()
        ' Each expression turns one stored form into comparable text: the template ID must be an
        ' integer, the empty 開始時間 NULL, the date kept as text, "True" stored as 1 and the empty
        ' 邦洋区分 adding up to 0.
        Dim row As DataRow = Env.Sql("SELECT typeof(記事テンプレートID), 開始時間 IS NULL, CAST(予定日時 AS TEXT), 自動投稿 + 0, 邦洋区分 + 0 FROM IT_0600_投稿先").Rows(0)
        Assert.Equal({"integer", "1", "2026/12/14 17:20:15", "1", "0"}, row.ItemArray)
        ' Jet's true literal must match the 1 stored from "True".
        Assert.Single(Fill(Mdb, "SELECT * FROM IT_0600_投稿先 WHERE 自動投稿=true").Rows)
    End Sub

    <Fact>
    Public Sub ReaderKeepsNoLock()
        Env.NewDatabase()
        Dim cn As Object = Stand("OleDbConnection", Mdb)
        cn.Open()
        Dim reader As Object = Command(cn, "SELECT * FROM IT_0100_WEBサービスアカウント").ExecuteReader()
        Assert.True(reader.Read())
        ' All rows are deleted through a second connection while the reader is still open on the
        ' first.
        Env.Sql("DELETE FROM IT_0100_WEBサービスアカウント")
        ' The reader must already hold its rows and must not block the delete, so the second row
        ' from deeps_data.sql is still read.
        Assert.True(reader.Read())
        Assert.Equal("Fujisan.co.jpパートナーコード", reader("サービス名"))
    End Sub

    ''' <summary>A Shift_JIS CSV in a new folder; returns the text driver's connection string.</summary>
    Private Shared Function Csv(ByVal hdr As String) As String
        Dim dir As String = Env.NewDatabase()
        ' Header line with a trailing comma, a row whose quoted first field holds a comma and
        ' doubled quotes, and a row with an empty field and an empty quoted field, written in
        ' Shift_JIS.
        File.WriteAllText(Path.Combine(dir, "in.csv"), "名前,値," & vbCrLf & """東京,""""都"""""",3,x" & vbCrLf & "ｶﾅ,,""""" & vbCrLf,
                          Encoding.GetEncoding("shift_jis"))
        ' Data Source is the folder and the file name is used as the table; HDR says whether the
        ' first line names the columns.
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dir & "\;Extended Properties=""text;HDR=" & hdr & ";FMT=Delimited"""
    End Function

    <Fact>
    Public Sub TextDriverWithHeader()
        Dim dt As DataTable = Fill(Csv("Yes"), "SELECT * FROM [in.csv]")
        ' The trailing comma of the header gives a third column with no name, which the driver
        ' calls F3.
        Assert.Equal({"名前", "値", "F3"}, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal({"東京,""都""", "3", "x"}, dt.Rows(0).ItemArray)
        ' Both the empty field and the empty quoted field must read as DBNull.
        Assert.Equal({"ｶﾅ", DBNull.Value, DBNull.Value}, dt.Rows(1).ItemArray)
    End Sub

    <Fact>
    Public Sub TextDriverWithoutHeader()
        Dim dt As DataTable = Fill(Csv("No"), "SELECT * FROM [in.csv]")
        ' Without a header every column gets an F name, and the header line becomes the first of
        ' three data rows.
        Assert.Equal({"F1", "F2", "F3"}, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal({"名前", "値", DBNull.Value}, dt.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub CompactDatabaseWritesACompactedCopy()
        Dim dir As String = Env.NewDatabase()
        ' Inserts 2000 rows of 200 hex characters and deletes them all again, which leaves free
        ' space in the file.
        Env.Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 2000) " &
                "INSERT INTO IT_2000_サイト (タイトル) SELECT hex(randomblob(100)) FROM n")
        Env.Sql("DELETE FROM IT_2000_サイト")
        Dim before As Long = New FileInfo(Path.Combine(dir, "deeps_data.mdb")).Length
        共通.KC_DBOpt("deeps_data.mdb")
        ' KC_DBOpt writes a compacted copy as tmp.mdb in the same folder, which must be smaller
        ' than the original.
        Assert.True(New FileInfo(Path.Combine(dir, "tmp.mdb")).Length < before)
        ' The copy must still open through the Jet connection string and hold the 13 accounts from
        ' deeps_data.sql.
        Assert.Equal(13, Fill("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dir & "\tmp.mdb", "SELECT * FROM IT_0100_WEBサービスアカウント").Rows.Count)
    End Sub

End Class
