Imports System.Data.OleDb

Namespace deeps_dataDataSetTableAdapters

    ''' <summary>
    ''' The work every table adapter shares: Fill reads the whole table, and Update saves the rows
    ''' added, edited and deleted in it, keyed by ID, reading the new ID back into each added row.
    ''' </summary>
    Public Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Names both the database table the SQL reads and writes and, in
        ''' TableAdapterManager.UpdateAll, the DataSet table that gets saved, so the two must match
        ''' exactly.
        ''' </summary>
        Public ReadOnly TableName As String
        Public Property ClearBeforeFill As Boolean = True
        Public Property Connection As OleDbConnection

        Protected Sub New(ByVal tableName As String)
            Me.TableName = tableName
            ' Each adapter instance gets a connection of its own from the connection string
            ' setting; Update opens and closes it around its whole batch.
            Me.Connection = New OleDbConnection(My.Settings.deeps_dataConnectionString)
        End Sub

        ''' <summary>
        ''' Returns the table's total row count after the fill, not the rows read: with
        ''' ClearBeforeFill set to False and 5 rows already present, reading 3 more gives 8.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' OleDbDataAdapter.Fill opens a closed connection itself and closes it again
            ' afterwards, so no Open is needed here, unlike in Update.
            Dim adapter As New OleDbDataAdapter("SELECT * FROM [" & Me.TableName & "]", Me.Connection)
            adapter.Fill(dataTable)
            Return dataTable.Rows.Count
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Every table saved here needs an ID column: it is the key of UPDATE and DELETE, and
            ' it takes the database's new number after an INSERT.
            Dim key As DataColumn = dataTable.Columns("ID")
            Dim cols As New List(Of DataColumn)
            ' Auto-increment columns are left out of INSERT and UPDATE so that the database
            ' assigns their values.
            For Each col As DataColumn In dataTable.Columns
                If Not col.AutoIncrement Then
                    cols.Add(col)
                End If
            Next
            ' names, sets and marks come from the same list in the same order because OleDb
            ' parameters are positional: the value added for the n-th ? must belong to the n-th
            ' column.
            Dim names As String = String.Join(", ", cols.Select(Function(c) "[" & c.ColumnName & "]"))
            Dim sets As String = String.Join(", ", cols.Select(Function(c) "[" & c.ColumnName & "]=?"))
            Dim marks As String = String.Join(", ", cols.Select(Function(c) "?"))
            Dim cmd As New OleDbCommand()
            cmd.Connection = Me.Connection
            Dim count As Integer = 0
            ' One open connection serves the whole batch, which SELECT @@IDENTITY needs, since it
            ' reports the last number made on the same connection as the INSERT before it.
            Me.Connection.Open()
            Try
                ' Inserts first, then edits, then deletions.
                For Each state As DataViewRowState In New DataViewRowState() {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                    ' Select returns an array of the rows in that state, taken up front, so
                    ' writing a new ID inside the loop does not disturb the walk.
                    For Each row As DataRow In dataTable.Select("", "", state)
                        cmd.Parameters.Clear()
                        If state = DataViewRowState.Deleted Then
                            cmd.CommandText = "DELETE FROM [" & Me.TableName & "] WHERE [ID]=?"
                            ' A deleted row's current values can no longer be read, so its ID is
                            ' taken from the Original version.
                            cmd.Parameters.AddWithValue("?", row(key, DataRowVersion.Original))
                            cmd.ExecuteNonQuery()
                        ElseIf state = DataViewRowState.Added AndAlso cols.All(Function(c) c Is key OrElse IsDBNull(row(c)) OrElse Equals(row(c), "") OrElse Equals(row(c), c.DefaultValue)) Then
                            ' Nobody typed in this row: Mono's grid starts it by itself. It stays unsaved.
                            Continue For
                        ElseIf state = DataViewRowState.Added Then
                            cmd.CommandText = "INSERT INTO [" & Me.TableName & "] (" & names & ") VALUES (" & marks & ")"
                            For Each col As DataColumn In cols
                                cmd.Parameters.AddWithValue("?", row(col))
                            Next
                            cmd.ExecuteNonQuery()
                            cmd.CommandText = "SELECT @@IDENTITY"
                            cmd.Parameters.Clear()
                            ' Writing to a read-only column throws, and the key may be read-only,
                            ' as auto-increment columns often are; the flag is lifted only for the
                            ' write of the new ID and then put back.
                            Dim wasReadOnly As Boolean = key.ReadOnly
                            key.ReadOnly = False
                            row(key) = cmd.ExecuteScalar()
                            key.ReadOnly = wasReadOnly
                        Else
                            ' Every non-auto column is written, not only the changed ones; the row
                            ' is found by its current ID, which is the last parameter added.
                            cmd.CommandText = "UPDATE [" & Me.TableName & "] SET " & sets & " WHERE [ID]=?"
                            For Each col As DataColumn In cols
                                cmd.Parameters.AddWithValue("?", row(col))
                            Next
                            cmd.Parameters.AddWithValue("?", row(key))
                            cmd.ExecuteNonQuery()
                        End If
                        ' Only executed statements are counted, because a skipped blank row jumps
                        ' past this line. For example, one typed-in added row, one blank added
                        ' row, one edited row and one deleted row give 3.
                        count = count + 1
                    Next
                Next
            Finally
                ' The connection is closed whether or not a statement failed; on failure the
                ' exception leaves before AcceptChanges, so the table keeps the row states it had.
                Me.Connection.Close()
            End Try
            ' Marks every row Unchanged and drops deleted rows; this includes the skipped blank
            ' rows, which the loop below turns back into Added.
            dataTable.AcceptChanges()
            ' A row that still holds its temporary ID was not saved, even if the grid touched it meanwhile: it stays new.
            For Each row As DataRow In dataTable.Select("ID < 0")
                ' SetAdded throws unless the row is Unchanged, which is why AcceptChanges runs
                ' first.
                row.AcceptChanges()
                row.SetAdded()
            Next
            Return count
        End Function
    End Class

    ''' <summary>
    ''' Each adapter below differs only in the table name it passes to the base class.
    ''' </summary>
    Public Class IT_0100_WEBサービスアカウントTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_0100_WEBサービスアカウント")
        End Sub
    End Class

    Public Class IT_0200_ブログサービスTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_0200_ブログサービス")
        End Sub
    End Class

    Public Class IT_0500_オプションTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_0500_オプション")
        End Sub
    End Class

    Public Class IT_0600_投稿先TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_0600_投稿先")
        End Sub
    End Class

    Public Class IT_0700_記事テンプレートTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_0700_記事テンプレート")
        End Sub
    End Class

    Public Class IT_0800_自動作成タイトル文字TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_0800_自動作成タイトル文字")
        End Sub
    End Class

    Public Class IT_0900_自動挿入文章TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_0900_自動挿入文章")
        End Sub
    End Class

    Public Class IT_1000_投稿ログTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_1000_投稿ログ")
        End Sub
    End Class

    Public Class IT_2000_サイトTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_2000_サイト")
        End Sub
    End Class

    Public Class IT_3000_アペックスカテゴリTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_3000_アペックスカテゴリ")
        End Sub
    End Class

    Public Class IT_3200_DMMカテゴリTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_3200_DMMカテゴリ")
        End Sub
    End Class

    Public Class IT_4000_アペックス作品TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IT_4000_アペックス作品")
        End Sub
    End Class

    Public Class ST_1000_シナリオTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("ST_1000_シナリオ")
        End Sub
    End Class

    Public Class ST_1100_記事TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("ST_1100_記事")
        End Sub
    End Class

    Public Class USYS_T01_パスワードTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("USYS_T01_パスワード")
        End Sub
    End Class

    ''' <summary>
    ''' UpdateAll has no slot for this adapter, so its table can be filled but is never saved
    ''' through TableAdapterManager.
    ''' </summary>
    Public Class IQ_1000_投稿結果TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("IQ_1000_投稿結果")
        End Sub
    End Class

    ''' <summary>
    ''' Saves, in one call, the tables of the adapters a screen hands it.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As OleDbConnection
        Public Property IT_0100_WEBサービスアカウントTableAdapter As IT_0100_WEBサービスアカウントTableAdapter
        Public Property IT_0200_ブログサービスTableAdapter As IT_0200_ブログサービスTableAdapter
        Public Property IT_0500_オプションTableAdapter As IT_0500_オプションTableAdapter
        Public Property IT_0600_投稿先TableAdapter As IT_0600_投稿先TableAdapter
        Public Property IT_0700_記事テンプレートTableAdapter As IT_0700_記事テンプレートTableAdapter
        Public Property IT_0800_自動作成タイトル文字TableAdapter As IT_0800_自動作成タイトル文字TableAdapter
        Public Property IT_0900_自動挿入文章TableAdapter As IT_0900_自動挿入文章TableAdapter
        Public Property IT_1000_投稿ログTableAdapter As IT_1000_投稿ログTableAdapter
        Public Property IT_2000_サイトTableAdapter As IT_2000_サイトTableAdapter
        Public Property IT_3000_アペックスカテゴリTableAdapter As IT_3000_アペックスカテゴリTableAdapter
        Public Property IT_3200_DMMカテゴリTableAdapter As IT_3200_DMMカテゴリTableAdapter
        Public Property IT_4000_アペックス作品TableAdapter As IT_4000_アペックス作品TableAdapter
        Public Property ST_1000_シナリオTableAdapter As ST_1000_シナリオTableAdapter
        Public Property ST_1100_記事TableAdapter As ST_1100_記事TableAdapter
        Public Property USYS_T01_パスワードTableAdapter As USYS_T01_パスワードTableAdapter

        ''' <summary>
        ''' Saves the tables one after another in the fixed order of the array, each through its own
        ''' adapter's connection with no shared transaction, so a failure in one table leaves the
        ''' tables before it saved. Returns the sum of the statement counts from each Update.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As deeps_dataDataSet) As Integer
            Dim count As Integer = 0
            For Each adapter As TableAdapterBase In New TableAdapterBase() {Me.IT_0100_WEBサービスアカウントTableAdapter, Me.IT_0200_ブログサービスTableAdapter, Me.IT_0500_オプションTableAdapter, Me.IT_0600_投稿先TableAdapter, Me.IT_0700_記事テンプレートTableAdapter, Me.IT_0800_自動作成タイトル文字TableAdapter, Me.IT_0900_自動挿入文章TableAdapter, Me.IT_1000_投稿ログTableAdapter, Me.IT_2000_サイトTableAdapter, Me.IT_3000_アペックスカテゴリTableAdapter, Me.IT_3200_DMMカテゴリTableAdapter, Me.IT_4000_アペックス作品TableAdapter, Me.ST_1000_シナリオTableAdapter, Me.ST_1100_記事TableAdapter, Me.USYS_T01_パスワードTableAdapter}
                ' An adapter property left unset is skipped; for each one that is set, the DataSet
                ' must hold a table named by that adapter's TableName, since Update reads that
                ' table's columns.
                If adapter IsNot Nothing Then
                    count = count + adapter.Update(dataSet.Tables(adapter.TableName))
                End If
            Next
            Return count
        End Function
    End Class

End Namespace
