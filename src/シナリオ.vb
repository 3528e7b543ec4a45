' Picks one article from ST_1100_記事 and puts its text in the shared AV_sinario, and its title in
' AV_autoTitle when stitle is True. With srnd True the article is random, and large tables are
' first narrowed to one remainder class of ID. Otherwise it takes the article with the next 順番
' after sno in scenario sID, and wraps to 順番 1 when srenzoku is True. Only this sequential path
' writes the chosen 順番 back to IT_0600_投稿先 row tID, so a later call can pass it as sno. Every
' empty result sets AV_sinario to an empty string.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb

Module シナリオ
    Function HC_MakeSinario(ByVal tID As Long, ByVal sID As Long, ByVal srnd As Boolean, ByVal stitle As Boolean, ByVal sno As Long, ByVal srenzoku As Boolean) As Long
        Dim oleExclDa As OleDbDataAdapter
        Dim oleExclDS As DataSet = New DataSet
        Dim oleExclCn As OleDbConnection
        Dim oleExclCm As OleDbCommand
        '
        Dim lRecCnt As Long
        Dim rndno As Integer
        Dim rndgrp As Long
        Dim rndcnt As Long
        '
        Dim nextno As Long

        'レコード数によってパフォーマンスが劣化する。
        'レコードが100レコードを超えると100件ずつのグループからランダム表示にする。
        oleExclCn = New OleDbConnection
        oleExclCn.ConnectionString = My.Settings.deeps_dataConnectionString
        '-------------------------------------------------------------------
        'ランダムに設定されている時
        '=========================================================================================================
        If srnd = True Then       'ランダムに設定されている時
            strSQL = "SELECT Count(ST_1100_記事.ID) AS IDcnt FROM ST_1100_記事"
            '
            oleExclDa = New OleDbDataAdapter(strSQL, oleExclCn)
            oleExclDa.Fill(oleExclDS, "ST_1100_記事cnt")
            lRecCnt = oleExclDS.Tables("ST_1100_記事cnt").Rows(0).Item("IDcnt")
            oleExclDa.Dispose()
            oleExclDS.Dispose()
            'レコードがなかったら終了。
            If lRecCnt = 0 Then
                AV_sinario = ""
                Exit Function
            End If
            'レコードが100レコードを超えれば100件ごとのグループから選ぶ
            If lRecCnt <= 100 Then
                strSQL = "Select * From ST_1100_記事"
            Else
                ' Rnd returns a value in [0, 1), so rndgrp falls in 0 to rndcnt-1. Example: 350
                ' rows give rndcnt 3 and rndgrp 0, 1 or 2, so the query keeps IDs with that
                ' remainder mod 3. That is about a third of the table, not exactly 100 rows.
                rndcnt = Int(lRecCnt / 100)         'グループ数
                Randomize()                         'ランダムに初期化
                rndgrp = Int((rndcnt) * Rnd())      '0からグループ数-1
                strSQL = "Select * From ST_1100_記事 Where ID MOD " & rndcnt & " =" & rndgrp
            End If
            oleExclDa = New OleDbDataAdapter(strSQL, oleExclCn)
            oleExclDa.Fill(oleExclDS, "ST_1100_記事")
            ' The subset can be empty when no ID has the chosen remainder, and the branch below
            ' handles that.
            lRecCnt = oleExclDS.Tables("ST_1100_記事").Rows.Count
            '
            'レコードがなかったら終了。
            If lRecCnt = 0 Then
                AV_sinario = ""
                oleExclDa.Dispose()
                oleExclDS.Dispose()
            Else
                Randomize()
                rndno = Int((lRecCnt) * Rnd())
                If stitle = True Then
                    AV_autoTitle = oleExclDS.Tables("ST_1100_記事").Rows(rndno).Item("タイトル")
                End If
                ' When the row's 改行 flag is True, each CRLF in the text becomes the tag "</br>".
                If oleExclDS.Tables("ST_1100_記事").Rows(rndno).Item("改行") = True Then
                    AV_sinario = Replace(oleExclDS.Tables("ST_1100_記事").Rows(rndno).Item("記事"), vbCrLf, "</br>", 1, -1, CompareMethod.Binary)
                Else
                    AV_sinario = oleExclDS.Tables("ST_1100_記事").Rows(rndno).Item("記事")
                End If
                ' nextno is not written anywhere on this path, so random picks leave the target's
                ' シナリオNo unchanged.
                nextno = 0
                oleExclDa.Dispose()
                oleExclDS.Dispose()
                oleExclCn.Dispose()
            End If
        Else
            '
            'シナリオの次の順番の記事を取得する。
            nextno = sno + 1
            strSQL = "Select * From ST_1100_記事 Where シナリオID=" & sID & " And 順番=" & nextno
            oleExclDa = New OleDbDataAdapter(strSQL, oleExclCn)
            oleExclDa.Fill(oleExclDS, "ST_1100_記事")
            lRecCnt = oleExclDS.Tables("ST_1100_記事").Rows.Count
            If lRecCnt = 0 Then
                If srenzoku = True Then         '連続している場合、シナリオの終わりから始まりに回る。
                    strSQL = "Select * From ST_1100_記事 Where シナリオID=" & sID & " And 順番=1"
                    oleExclDa = New OleDbDataAdapter(strSQL, oleExclCn)
                    ' The first Fill returned no rows, so the table is empty and this Fill leaves
                    ' only the 順番 1 rows in it. Setting nextno to 1 makes the wrap the value that
                    ' gets stored.
                    oleExclDa.Fill(oleExclDS, "ST_1100_記事")
                    lRecCnt = oleExclDS.Tables("ST_1100_記事").Rows.Count
                    nextno = 1
                Else
                    AV_sinario = ""
                    oleExclDa.Dispose()
                    oleExclDS.Dispose()
                    Exit Function
                End If
            End If
            If lRecCnt = 0 Then
                AV_sinario = ""
                oleExclDa.Dispose()
                oleExclDS.Dispose()
                Exit Function
            End If
            ' If several articles share the same 順番, only the first returned row is used.
            If stitle = True Then
                AV_autoTitle = oleExclDS.Tables("ST_1100_記事").Rows(0).Item("タイトル")
            End If
            If oleExclDS.Tables("ST_1100_記事").Rows(rndno).Item("改行") = True Then
                AV_sinario = Replace(oleExclDS.Tables("ST_1100_記事").Rows(0).Item("記事"), vbCrLf, "</br>", 1, -1, CompareMethod.Binary)
            Else
                AV_sinario = oleExclDS.Tables("ST_1100_記事").Rows(0).Item("記事")
            End If
            oleExclDa.Dispose()
            oleExclDS.Dispose()
            oleExclCm = New OleDbCommand
            '
            oleExclCn.Open()
            '投稿先に次のシナリオNoを記録する。
            strSQL = "UPDATE IT_0600_投稿先 SET IT_0600_投稿先.シナリオNo=" & nextno & " WHERE ID=" & tID
            oleExclCm.Connection = oleExclCn
            oleExclCm.CommandText = strSQL
            ' Finally closes the connection even when the UPDATE throws, and the exception still
            ' propagates.
            Try
                oleExclCm.ExecuteNonQuery()                     ''SQL文発行
            Finally
                oleExclCn.Close()
            End Try
            oleExclCn.Dispose()
            oleExclCm.Dispose()
            Exit Function
        End If
    End Function

End Module
