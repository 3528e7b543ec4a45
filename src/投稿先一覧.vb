Imports System.IO
Imports System.Text
Imports System.Data.OleDb

''' <summary>
''' A Windows Forms screen that lists posting-destination rows from the IT_0600_投稿先 table. The grid
''' is bound through a typed dataset, a binding source and a table adapter. Load fills the dataset,
''' and the save button writes grid edits back through TableAdapterManager. Import and delete-all
''' skip the dataset and run direct OleDb commands against the same database, then refill the
''' adapter so the grid shows the new table contents. Export reads the table again and writes a
''' Shift-JIS CSV whose column order matches what import expects, and both save and import finish by
''' calling main.FC_MakeLKubun.
''' </summary>
Public Class 投稿先一覧

    Private Sub IT_0600_投稿先BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IT_0600_投稿先BindingNavigatorSaveItem.Click
        ' With Resume Next, a failing statement does not stop the handler. Err keeps the error for
        ' the message at the end, and FC_MakeLKubun still runs even after a failed save.
        On Error Resume Next
        ' Validate and EndEdit commit the cell and row still being edited, so UpdateAll sees that
        ' change too.
        Me.Validate()
        Me.IT_0600_投稿先BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)
        If Err.Number <> 0 Then MsgBox(Err.Description)
        main.FC_MakeLKubun()
        Exit Sub
    End Sub

    Private Sub 投稿先一覧_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.IT_0600_投稿先TableAdapter.Fill(Me.deeps_dataDataSet.IT_0600_投稿先)
    End Sub


    Private Sub cmd_site_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_site.Click

        Dim drv As DataRowView

        ' Current is Nothing when the grid has no rows, which the check below handles.
        drv = IT_0600_投稿先BindingSource.Current

        If IsNothing(drv) Then
            Exit Sub
        End If

        Dim url As String

        url = drv("URL")

        ' A configured browser path is launched with the URL appended after a space; when the path
        ' is empty, Process.Start opens the URL with the system's default handler.
        If 記事作成.AV_browser <> "" Then
            Shell(記事作成.AV_browser + " " + url, AppWinStyle.NormalFocus)
        Else
            Process.Start(url)
        End If

    End Sub

    Private Sub cmd_import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_import.Click


        '   ダイアログを表示する
        Dim fd As New OpenFileDialog()
        fd.InitialDirectory = 記事作成.stCurrentDir
        fd.FileName = "server.csv"
        fd.Filter = "CSVファイル(*.csv)|*.csv|テキストファイル(*.txt)|*.txt"
        fd.FilterIndex = 1
        fd.Title = "ファイルを選択してください"

        fd.RestoreDirectory = True


        '   「キャンセル」の場合は終了 
        If fd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        Dim strDir As String
        Dim Cnn As OleDbConnection
        Dim strWk As String
        Dim Dbo As OleDbCommand

        strDir = IO.Path.GetDirectoryName(fd.FileName)

        Dim strFile = IO.Path.GetFileName(fd.FileName)

        ' The Jet text driver treats the folder as the database and the chosen file as a table.
        ' HDR=No makes the first line a data row, so a header line would be imported as a record.
        strWk = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & strDir & "\;" & _
            "Extended Properties=""text;HDR=No;FMT=Delimited"""


        Dim cn As New OleDbConnection(strWk)
        Dim sql As String = "SELECT * FROM [" & strFile & "]"
        Dim da As New OleDbDataAdapter(sql, cn)
        Dim dt As New DataTable()
        ' Fill opens and closes cn by itself.
        da.Fill(dt)

        Cnn = New OleDbConnection
        Cnn.ConnectionString = My.Settings.deeps_dataConnectionString
        Cnn.Open()

        Dbo = New OleDbCommand
        Dbo.Connection = Cnn

        Dim lRow As Long

        Dim lrowcnt As Long


        lrowcnt = dt.Rows.Count

        Try
            ' Each CSV row becomes one INSERT, and no transaction is used. Rows inserted before a
            ' failing row stay in the table, and the Catch only closes the connection and reports.
            For lRow = 0 To lrowcnt - 1

                記事作成.strSQL = "INSERT INTO IT_0600_投稿先 ( 区分,名称,ブログサービス,エンドポイント,ブログID,ログインID,パスワード,URL,記事テンプレートID,投稿間隔,開始時間,キーワード,予定日時,リンク区分,リンク件数,自動投稿,邦洋区分 ) " & " Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"


                Dbo.CommandText = 記事作成.strSQL
                Dbo.Parameters.Clear()
                Dim lCol As Integer
                ' CSV columns 0 to 16 map by position onto the 17 placeholders in the column order
                ' of the INSERT. A file with fewer than 17 columns fails on Item, and control goes
                ' to the Catch.
                For lCol = 0 To 16
                    Dbo.Parameters.AddWithValue("?", ntos(dt.Rows(lRow).Item(lCol)))
                Next lCol
                Dbo.ExecuteNonQuery()


            Next lRow

        Catch ex As Exception

            Cnn.Close()
            MsgBox("インポートに失敗しました。" + ex.Message, MsgBoxStyle.Information)

            Exit Sub

        End Try

        Cnn.Close()

        ' Refilling brings the imported rows into the grid.
        Me.IT_0600_投稿先TableAdapter.Fill(Me.deeps_dataDataSet.IT_0600_投稿先)
        Me.IT_0600_投稿先DataGridView.DataSource = Me.IT_0600_投稿先BindingSource


        main.FC_MakeLKubun()


    End Sub

    Private Sub cmd_delall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_delall.Click

        Dim Cnn As OleDbConnection
        Dim Dbo As OleDbCommand

        Cnn = New OleDbConnection
        Cnn.ConnectionString = My.Settings.deeps_dataConnectionString
        Cnn.Open()

        Dbo = New OleDbCommand
        Dbo.Connection = Cnn

        記事作成.strSQL = "Delete * From IT_0600_投稿先"

        ' The Finally closes the connection even when the delete fails, and the exception then
        ' propagates out of the handler.
        Dbo.CommandText = 記事作成.strSQL
        Try
            Dbo.ExecuteNonQuery()
        Finally
            Cnn.Close()
        End Try
        Dbo.Dispose()

        ' Refilling clears the grid to match the emptied table.
        Me.IT_0600_投稿先TableAdapter.Fill(Me.deeps_dataDataSet.IT_0600_投稿先)


        IT_0600_投稿先BindingNavigator.Focus()

    End Sub

    Private Sub cmd_export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_export.Click



        Dim cnX As OleDbConnection
        Dim strDir As String
        Dim strFile As String
        Dim daX As OleDbDataAdapter
        Dim dsX As DataSet


        Dim fd As New SaveFileDialog()
        fd.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
        fd.FileName = "export.csv"
        fd.Filter = "CSVファイル(*.csv)|*.csv|テキストファイル(*.txt)|*.txt"
        fd.FilterIndex = 1
        fd.Title = "ファイルを選択してください"

        fd.RestoreDirectory = True


        '   「キャンセル」の場合は終了 
        If fd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        strDir = IO.Path.GetDirectoryName(fd.FileName)
        strFile = IO.Path.GetFileName(fd.FileName)


        cnX = New OleDbConnection
        cnX.ConnectionString = My.Settings.deeps_dataConnectionString


        記事作成.strSQL = "SELECT IT_0600_投稿先.区分, IT_0600_投稿先.名称, IT_0600_投稿先.ブログサービス, " & _
        "IT_0600_投稿先.エンドポイント, IT_0600_投稿先.ブログID, IT_0600_投稿先.ログインID, " & _
        "IT_0600_投稿先.パスワード, IT_0600_投稿先.URL, IT_0600_投稿先.記事テンプレートID, " & _
          "IT_0600_投稿先.投稿間隔, IT_0600_投稿先.開始時間, IT_0600_投稿先.キーワード, IT_0600_投稿先.予定日時, " & _
          "IT_0600_投稿先.リンク区分, IT_0600_投稿先.リンク件数, IT_0600_投稿先.自動投稿, " & _
          "IT_0600_投稿先.邦洋区分 FROM IT_0600_投稿先;"

        ' The SELECT lists the same 17 columns in the same order as the import INSERT, so an
        ' exported file can be read back by cmd_import.
        daX = New OleDbDataAdapter(記事作成.strSQL, cnX)

        dsX = New DataSet
        daX.Fill(dsX, "IT_0600_投稿先")


        Dim rowMax As Long
        rowMax = dsX.Tables("IT_0600_投稿先").Rows.Count


        Dim strOut As String
        Dim fs As System.IO.StreamWriter

        Dim colCurrent As Integer

        Dim rowCurrent As Integer


        strOut = ""

        ' Passing False overwrites any existing file rather than appending to it.
        fs = New StreamWriter(strDir & "\" & strFile, False, System.Text.Encoding.GetEncoding("shift-jis"))

        For rowCurrent = 0 To rowMax - 1
            strOut = ""

            For colCurrent = 0 To 16
                ' Column 12 and every column outside 8, 9, 10, 14, 15 and 16 are wrapped in double
                ' quotes, and those six are written bare. For example, 名称 abc with 投稿間隔 5 gives
                ' "abc" and 5.
                If colCurrent = 12 Then

                    strOut = strOut & "" & """" & dsX.Tables("IT_0600_投稿先").Rows(rowCurrent).Item(colCurrent) & """" & ","
                ElseIf (colCurrent = 8 Or colCurrent = 9 Or colCurrent = 10 Or colCurrent = 14 Or colCurrent = 15 Or colCurrent = 16) Then
                    strOut = strOut & dsX.Tables("IT_0600_投稿先").Rows(rowCurrent).Item(colCurrent) & ","
                Else
                    strOut = strOut & "" & """" & dsX.Tables("IT_0600_投稿先").Rows(rowCurrent).Item(colCurrent) & """" & ","
                End If
            Next colCurrent


            ' Each row always has 17 fields, so the line ends in exactly one trailing comma, and
            ' that comma is dropped here.
            strOut = Strings.Left(strOut, Len(strOut) - 1)

            fs.WriteLine(strOut)

        Next
        fs.Close()
        fs.Dispose()


        MsgBox("終了しました。", vbInformation)
    End Sub
End Class
