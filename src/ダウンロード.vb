' Downloads a product CSV into stCurrentDir and reads it through the Jet text driver into a
' DataTable. It then empties IT_4000_アペックス作品 and inserts every CSV row with positional parameters,
' and finally compacts deeps_data.mdb. With lmode 1 the run is interactive, with a confirmation, a
' wait window with progress and result messages. Any other mode downloads silently through
' WebClient. The function returns -1 if an insert fails, and otherwise it keeps the default 0.
Imports System.Net
Imports System.IO
Imports System.Data.OleDb
Module ダウンロード
    Public Function MC_ApexDw(ByVal lmode As Long) As Long
        Dim targetDir As String
        Dim targetFile As String = "products.csv"
        Dim strConn As String
        Dim Con As OleDbConnection
        Dim csvSQL As String                        'SQL
        Dim dataAdapter As OleDbDataAdapter
        Dim Cmd As OleDbCommand
        Dim conn As OleDbConnection
        Dim dt As DataTable
        Dim lcnt3, lcntmax As Long
        Dim vProName As String

        targetDir = stCurrentDir
        If lmode = 1 Then
            If MsgBox("データをダウンロードします。よろしいですか？", vbYesNo Or vbInformation, Nothing) = MsgBoxResult.No Then
                Exit Function
            End If
            ' The arguments after the empty user name and password show the progress UI, set a
            ' 60000 ms timeout and overwrite an existing file. DoNothing means a user cancel
            ' raises no exception.
            My.Computer.Network.DownloadFile("http://duga.jp/products.csv", targetDir & "\products.csv", "", "", True, 60000, True, FileIO.UICancelOption.DoNothing)
        Else
            '1行でダウンロード
            Dim wc As New System.Net.WebClient()
            wc.DownloadFile("http://duga.jp/products.csv", targetDir & "\products.csv")
            wc.Dispose()
        End If
        If Not File.Exists(stCurrentDir & "\products.csv") Then
            Exit Function               'インポート失敗
        End If
        ' For the Jet text driver the Data Source is the folder and the file name acts as the
        ' table. HDR=Yes takes the first CSV line as column names.
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & targetDir & ";" & "Extended Properties=""text;HDR=Yes;FMT=Delimited"""
        Con = New OleDbConnection(strConn)
        csvSQL = "SELECT * FROM [" & targetFile & "]"
        dataAdapter = New OleDbDataAdapter(csvSQL, Con)
        dt = New DataTable
        dataAdapter.Fill(dt)


        conn = New OleDbConnection()
        conn.ConnectionString = My.Settings.deeps_dataConnectionString
        conn.Open()
        Cmd = New OleDbCommand
        Cmd.Connection = conn
        ' All existing rows are deleted first, so the table holds only the contents of this file.
        strSQL = "Delete * From IT_4000_アペックス作品"
        Cmd.CommandText = strSQL
        Cmd.ExecuteNonQuery()                   ''SQL文発行

        vProName = ""
        lcntmax = dt.Rows.Count
        If lmode = 1 Then
            ret = KC_LWait("データ登録中。", 1, 1, 0)
            COM_F_0100_お待ちください.ProgressBar1.Minimum = 1
            COM_F_0100_お待ちください.ProgressBar1.Maximum = CInt(lcntmax)
        End If

        Try
            For lcnt3 = 0 To lcntmax - 1
                Application.DoEvents()
                ' The wait message is refreshed at rows 0, 100, 200 and so on, which limits the UI
                ' updates.
                If lcnt3 Mod 100 = 0 Then
                    ret = KC_LWait("データ登録中(" & lcnt3 & "/" & lcntmax & ")", 1, 1, CInt(lcnt3))
                End If

                strSQL = "INSERT INTO IT_4000_アペックス作品 ( 商品ID, タイトル, 紹介文, レーベル名, メーカー名, カテゴリ, 価格, レーベル種別, 出演者, 公開開始日, 商品URL ) " + _
                              " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

                Cmd.CommandText = strSQL
                ' The same command is reused for every row, so the old parameters must be cleared.
                ' OleDb binds "?" by position, so the order of the AddWithValue calls must match
                ' the column list. Column 6 (価格) goes through nton and the others go through ntos.
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(0)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(1)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(2)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(3)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(4)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(5)))
                Cmd.Parameters.AddWithValue("?", nton(dt.Rows(lcnt3).Item(6)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(7)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(8)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(9)))
                Cmd.Parameters.AddWithValue("?", ntos(dt.Rows(lcnt3).Item(10)))
                Cmd.ExecuteNonQuery()
            Next
        Catch
            ' Only the INSERT text is printed here, not the values of the failing row.
            Console.WriteLine(strSQL)
            ' Any failure stops the import and returns -1. In lmode 1 the wait window is closed
            ' before the message.
            MC_ApexDw = -1
            If lmode = 1 Then
                ret = KC_LWait("", 0, 0, 0)
                MsgBox("インポートに失敗しました", vbInformation, Nothing)
            End If
            conn.Close()
            conn.Dispose()
            Cmd.Dispose()
            dataAdapter.Dispose()
            Exit Function
        End Try

        conn.Close()
        conn.Dispose()
        Cmd.Dispose()
        dataAdapter.Dispose()
        If lmode = 1 Then
            ret = KC_LWait("データベースを最適化しています．．．。", 1, 0, 0)
        End If
        ' Compaction runs after the connection to the database is closed.
        ret = KC_DBOpt("deeps_data.mdb")                       'DBの最適化
        If lmode = 1 Then
            ret = KC_LWait("", 0, 0, 0)
            MsgBox("インポート成功。", vbInformation, Nothing)
        End If

    End Function
End Module
