''' <summary>
''' Builds an HTML fragment of randomly chosen site links from the IT_2000_サイト table and leaves it
''' in AV_rndlink, returning 0. HC_MakeLink counts the matching rows first. Above 100 rows it
''' narrows the query to one random ID residue class, so fewer rows are loaded. It then fills a
''' DataSet, draws distinct random row positions and appends one anchor per pick. The query text is
''' built in 記事作成.strSQL, which each call overwrites.
''' </summary>
Module リンク作成

    ''' <summary>
    ''' Result of the last HC_MakeLink call; it is cleared at the start of each call, so it stays
    ''' empty when no row matches or no link is requested.
    ''' </summary>
    Public AV_rndlink As String


    '********************************************************
    'HC_MakeLink
    '機能  : ランダムレファラーのリンクタグを生成する。
    'ｷｰ    : lkubun[]    ip  ･･･ 区分
    '      : lkemsu[]    long･･･ グループ件数
    '      : RefString   stringbyRef･･･ link文字列
    'Return: リンクタグのみを返す
    '戻り値: dummy long
    '
    'ﾘﾝｸﾀｸﾞのhrefは直URLで、titleには名前表示
    'i.e `      <A href="http://www.～.....########.html" target="_blank" title="hoge">HOGE</A><BR>
    '
    '********************************************************
    Public Function HC_MakeLink(ByVal lkubun As String, _
                        ByVal lkensu As Integer) As Object
        ' Row indices already picked. The entry after the last pick is set to -1, and there is a
        ' slot for each link asked for and one for that -1.
        Dim granum() As Long
        granum = New Long(100) {}
        Dim strBranum As String
        strBranum = ""

        AV_rndlink = ""

        Dim cnc As System.Data.OleDb.OleDbConnection
        cnc = New System.Data.OleDb.OleDbConnection

        cnc.ConnectionString = _
      My.Settings.deeps_dataConnectionString

        Dim cmd As System.Data.OleDb.OleDbCommand
        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = cnc

        cnc.Open()


        記事作成.strSQL = "SELECT IT_2000_サイト.区分, IT_2000_サイト.URL, " _
                    & "IT_2000_サイト.タイトル, IT_2000_サイト.キーワード " _
                    & "FROM IT_2000_サイト "

        Dim whereString As String = ""

        Select Case lkubun
            Case ""
            Case Else

                ' Single quotes in the category are doubled so it stays one Jet string literal; an
                ' empty category adds no filter.
                whereString = " Where 区分='" + Replace(lkubun, "'", "''") + "'"
                記事作成.strSQL = 記事作成.strSQL + whereString

        End Select

        Dim da As System.Data.OleDb.OleDbDataAdapter

        Dim ds As System.Data.DataSet
        ds = New System.Data.DataSet

        Dim strsqlcnt As String = "SELECT Count(IT_2000_サイト.ID) AS IDcnt " _
                  & "FROM IT_2000_サイト " _
                  & whereString

        da = New System.Data.OleDb.OleDbDataAdapter(strsqlcnt, cnc)

        'DataSet オブジェクトへデータ転送
        da.Fill(ds, "IT_2000_サイトcnt")

        Dim linkney As Long
        linkney = ds.Tables("IT_2000_サイトcnt").Rows(0).Item("IDcnt")
        da.Dispose()
        ds.Dispose()
        ' The fill below opens and closes the connection by itself.
        cnc.Close()
        If linkney = 0 Then
            Return 0
        Else
            Dim blkcnt, blknum, bmod As Long
            Dim brndno As Long
            ' Sampling example: 250 rows give blkcnt = Int(2.5) = 2 and bmod 0 or 1, so only rows
            ' with ID MOD 2 = bmod are loaded, about half; at 100 rows or fewer all rows are
            ' loaded.
            If linkney > 100 Then
                blkcnt = Int(linkney / 100)
                Randomize()
                bmod = Int(blkcnt * Rnd())
                ' The residue test is joined with And when a category filter exists, otherwise it
                ' starts its own Where clause.
                If InStr(記事作成.strSQL, "Where") > 0 Then
                    記事作成.strSQL = 記事作成.strSQL _
                           & " And ID MOD " & blkcnt & " =" & bmod
                Else
                    記事作成.strSQL = 記事作成.strSQL _
                             & " Where ID MOD " & blkcnt & " =" & bmod
                End If
            End If


            da = New System.Data.OleDb.OleDbDataAdapter(記事作成.strSQL, cnc)
            'DataSet オブジェクトへデータ転送
            da.Fill(ds, "IT_2000_サイト")

            Dim randosu As Long
            ' Zero links requested leaves AV_rndlink empty; otherwise the count is capped at the
            ' rows actually loaded, which the residue filter can make smaller than linkney, or
            ' zero.
            If lkensu = 0 Then
            Else
                randosu = lkensu
                If ds.Tables("IT_2000_サイト").Rows.Count < randosu Then
                    randosu = ds.Tables("IT_2000_サイト").Rows.Count
                End If

                If randosu = 0 Then
                Else
                    Dim ocnt As Integer
                    Dim i As Integer

                    ocnt = 1
                    Dim granum_idx As Long
                    granum_idx = 0
                    blknum = ds.Tables("IT_2000_サイト").Rows.Count

                    ReDim granum(randosu)
                    granum(0) = -1

L200:
                    Randomize()
                    ' Row position from 0 to blknum - 1; a match with an earlier pick retries from
                    ' L200.
                    brndno = Int(blknum * Rnd())
                    For i = 0 To granum_idx - 1
                        ' ocnt counts comparisons across all retries; past 10000 it resets and the
                        ' check stops for this pick, which may then repeat an earlier row.
                        ocnt = ocnt + 1
                        If ocnt > 10000 Then
                            ocnt = 1
                            Exit For
                        End If

                        If brndno = granum(i) Then
                            GoTo L200
                        End If
                    Next
                    granum(granum_idx) = brndno

                    Dim strURL As String
                    Dim strNAME As String

                    strURL = ds.Tables("IT_2000_サイト").Rows(brndno).Item("URL")
                    strNAME = ds.Tables("IT_2000_サイト").Rows(brndno).Item("タイトル")

                    ' The title is used both as the tooltip and as the link text, both HTML-encoded.
                    strURL = System.Web.HttpUtility.HtmlEncode(strURL)
                    strNAME = System.Web.HttpUtility.HtmlEncode(strNAME)
                    strBranum = strBranum & "<A href=""" & strURL & """ target=""_blank"" title=""" & strNAME & """>" & strNAME & "</A><BR>"

                    granum_idx = granum_idx + 1
                    granum(granum_idx) = -1

                    ' For randosu = 3 the picks fill granum(0) to granum(2) before the loop ends.
                    If granum_idx <= randosu - 1 Then
                        GoTo L200
                    End If
                    cnc.Close()
                    cnc.Dispose()
                    ds.Dispose()
                    da.Dispose()

                    ' Line breaks coming from URL or title data are removed from the finished
                    ' fragment.
                    AV_rndlink = Replace(strBranum, vbCrLf, "")

                End If
            End If

        End If

        Return 0
    End Function
End Module
