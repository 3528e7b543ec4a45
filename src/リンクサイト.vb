'*************************************************************************************************
'　メンテナンス画面No.4　リンクサイト
'*************************************************************************************************

Imports System.Data.OleDb

''' <summary>
''' Maintenance screen for the IT_2000_サイト link table: rows are edited in a bound grid, bulk-loaded
''' from a CSV file or wiped, and each of these paths ends by rebuilding the link category list on
''' the main form.
''' </summary>
Public Class リンクサイト

    Private Sub IT_2000_サイトBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IT_2000_サイトBindingNavigatorSaveItem.Click

        On Error Resume Next

        Me.Validate()
        ' EndEdit must run before UpdateAll, or a cell still being edited is not yet in the
        ' dataset and would not be saved.
        Me.IT_2000_サイトBindingSource.EndEdit()
        ' UpdateAll writes every added, changed and deleted row of deeps_dataDataSet back to the
        ' database.
        Me.TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)
        ' Resume Next lets every step run; any error is shown, and the category list below is
        ' refreshed even after a failed save.
        If Not Err.Number = 0 Then
            MsgBox(Err.Description)
        End If

        main.FC_MakeLLinkKubun()

        'フォーカスをリンクサイトから移す
        Me.IT_2000_サイトBindingNavigator.Focus()

    End Sub

    Private Sub リンクサイト_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'フォーカスをリンクサイトから移す
        Me.IT_2000_サイトBindingNavigator.Focus()

    End Sub

    Private Sub リンクサイト_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loads all rows once when the form opens; later edits stay in this in-memory table until
        ' saved.
        Me.IT_2000_サイトTableAdapter.Fill(Me.deeps_dataDataSet.IT_2000_サイト)

    End Sub

    Private Sub cmd_import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_import.Click

        Dim OOpen As New OpenFileDialog
        Dim dlgReturn As DialogResult

        Dim importdb As String
        Dim main_provider As String
        Dim Main_Conn As OleDbConnection

        ' The dialog opens in 記事作成.stCurrentDir with import.csv preselected, and RestoreDirectory
        ' puts the process's current directory back afterwards.
        OOpen.InitialDirectory = 記事作成.stCurrentDir
        OOpen.FileName = "import.csv"
        OOpen.Filter = "CSVファイル(*.csv)|*.csv|テキストファイル(*.txt)|*.txt"
        OOpen.FilterIndex = 1
        OOpen.Title = "ファイルを選択してください"
        OOpen.RestoreDirectory = True

        dlgReturn = OOpen.ShowDialog()
        If dlgReturn = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' The Jet text driver treats the folder as the database and the file name as a table, so
        ' the path is split into these two parts.
        Dim strDirectory As String = System.IO.Path.GetDirectoryName(OOpen.FileName)
        importdb = System.IO.Path.GetFileName(OOpen.FileName)

        ' HDR=No makes the first line a data row, so columns are addressed by position rather than
        ' by header name.
        main_provider = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                        "Data Source=" & strDirectory & "\;" & _
                        "Extended Properties=" & Chr(34) & "text;HDR=No;FMT=Delimited" & Chr(34)
        Dim csvConn As OleDbConnection = _
          New OleDbConnection(main_provider)
        Dim strSelect As String = "SELECT * FROM [" & importdb & "]"
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(strSelect, csvConn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)

        'データベースの準備
        Main_Conn = New OleDbConnection
        Main_Conn.ConnectionString = My.Settings.deeps_dataConnectionString
        Main_Conn.Open()

        'SQLコマンドの準備
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand

        cmd.Connection = Main_Conn

        Dim i, Reccnt As Long
        Reccnt = dt.Rows.Count

        Try
            For i = 0 To Reccnt - 1

                記事作成.strSQL = "INSERT INTO IT_2000_サイト " & _
                         "( 区分, URL, タイトル, キーワード) " & _
                         "VALUES " & _
                         "( ?, ?, ?, ?)"

                cmd.CommandText = 記事作成.strSQL
                ' The same command is reused for every row, so old parameters must be cleared or
                ' the list would grow on each pass.
                cmd.Parameters.Clear()
                ' OLE DB binds ? markers by position, so these four calls must stay in column
                ' order; the names given are not used for matching.
                cmd.Parameters.AddWithValue("@区分", 共通.ntos(dt.Rows(i).Item(0)))
                cmd.Parameters.AddWithValue("@URL", 共通.ntos(dt.Rows(i).Item(1)))
                cmd.Parameters.AddWithValue("@タイトル", 共通.ntos(dt.Rows(i).Item(2)))
                cmd.Parameters.AddWithValue("@キーワード", 共通.ntos(dt.Rows(i).Item(3)))
                cmd.ExecuteNonQuery()

            Next i
        Catch ex As Exception
            ' There is no transaction, so rows inserted before the failing one remain in the
            ' table.
            Main_Conn.Close()
            MsgBox("インポートに失敗しました", MsgBoxStyle.Information)
            Exit Sub
        End Try

        Main_Conn.Close()

        'データの保存と表の再表示
        Me.IT_2000_サイトTableAdapter.Fill(Me.deeps_dataDataSet.IT_2000_サイト)
        Me.IT_2000_サイトDataGridView.DataSource = Me.IT_2000_サイトBindingSource

        'メイン画面のリンク区分リスト更新
        main.FC_MakeLLinkKubun()

    End Sub

    ''' <summary>
    ''' Removes every row of IT_2000_サイト directly in the database, bypassing the dataset.
    ''' </summary>
    Private Sub cmd_delall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_delall.Click

        'データベースの準備
        Dim Main_Conn As OleDbConnection
        Dim cmd As OleDbCommand

        Main_Conn = New OleDbConnection
        Main_Conn.ConnectionString = My.Settings.deeps_dataConnectionString
        Main_Conn.Open()

        'SQLコマンドの準備
        cmd = New OleDbCommand

        cmd.Connection = Main_Conn

        記事作成.strSQL = "Delete * From IT_2000_サイト"

        cmd.CommandText = 記事作成.strSQL
        Try
            cmd.ExecuteNonQuery()
        Finally
            ' The connection is closed even if the delete fails; the error still leaves this
            ' handler, so the reload and list refresh below are skipped.
            Main_Conn.Close()
        End Try

        'データの保存と表の再表示
        cmd.Dispose()
        Me.IT_2000_サイトTableAdapter.Fill(Me.deeps_dataDataSet.IT_2000_サイト)

        'メイン画面のリンク区分リスト更新
        main.FC_MakeLLinkKubun()

        'フォーカスをリンクサイトから移す
        Me.IT_2000_サイトBindingNavigator.Focus()

    End Sub
End Class
