' Stand-in for Jet/OleDb over SQLite: the System.Data.OleDb members the program calls, compiled
' into deeps.exe because Mono has no OleDb. The .mdb file is a SQLite file opened through
' Mono.Data.Sqlite; a connection with Extended Properties "text;..." is the Jet text driver.
Imports System.Collections.Generic
Imports System.Data
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        ''' <summary>The open SQLite connection; Nothing while closed and for the text driver.</summary>
        Friend Sqlite As SqliteConnection
        Friend IsOpen As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            If IsOpen Then
                Throw New InvalidOperationException("接続は既に開いています。")
            End If
            If Not Jet.IsText(ConnectionString) Then
                Dim b As New SqliteConnectionStringBuilder()
                b.DataSource = Jet.DataSource(ConnectionString)
                b.FailIfMissing = True
                Sqlite = New SqliteConnection(b.ConnectionString)
                Sqlite.Open()
                ' Another connection may be writing; wait for it instead of failing at once.
                Using cmd As New SqliteCommand("PRAGMA busy_timeout=10000", Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End If
            IsOpen = True
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
            IsOpen = False
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    ''' <summary>Values for the positional ? markers, in order; names are ignored as in OleDb.</summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        ''' <summary>All rows are read at once, so no SQLite lock outlives the call.</summary>
        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Query())
        End Function

        Public Function ExecuteScalar() As Object
            Dim t As DataTable = Query()
            If t.Rows.Count = 0 OrElse t.Columns.Count = 0 Then
                Return Nothing
            End If
            Return t.Rows(0)(0)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = Prepare()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Friend Function Query() As DataTable
            If Connection IsNot Nothing AndAlso Connection.IsOpen AndAlso Connection.Sqlite Is Nothing Then
                Return Jet.ReadText(Connection.ConnectionString, CommandText)
            End If
            Using cmd As SqliteCommand = Prepare()
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    Return Jet.ReadAll(r)
                End Using
            End Using
        End Function

        Private Function Prepare() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("接続が開いていません。")
            End If
            Dim sql As String = Jet.Translate(CommandText)
            Dim cmd As New SqliteCommand(sql, Connection.Sqlite)
            Dim types As List(Of String) = Jet.ParameterTypes(Connection.Sqlite, sql)
            For i As Integer = 0 To Parameters.Values.Count - 1
                Dim p As New SqliteParameter()
                p.Value = Jet.Coerce(Parameters.Values(i), If(i < types.Count, types(i), Nothing))
                cmd.Parameters.Add(p)
            Next
            Return cmd
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Walks rows that were all read when the command ran.</summary>
    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly table As DataTable
        Private row As Integer = -1

        Friend Sub New(ByVal table As DataTable)
            Me.table = table
        End Sub

        Public Function Read() As Boolean
            row = row + 1
            Return row < table.Rows.Count
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Current()(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return Current()(index)
            End Get
        End Property

        Private Function Current() As DataRow
            If row < 0 OrElse row >= table.Rows.Count Then
                Throw New InvalidOperationException("行/列のデータがありません。")
            End If
            Return table.Rows(row)
        End Function

        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand()
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = selectConnection
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            If Not dataSet.Tables.Contains(srcTable) Then
                dataSet.Tables.Add(srcTable)
            End If
            Return Fill(dataSet.Tables(srcTable))
        End Function

        ''' <summary>Adds the rows to the table (and any missing columns); a closed connection is
        ''' opened for the call and closed again, as OleDb does.</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim cn As OleDbConnection = SelectCommand.Connection
            Dim wasOpen As Boolean = cn.IsOpen
            If Not wasOpen Then
                cn.Open()
            End If
            Try
                Dim rows As DataTable = SelectCommand.Query()
                For Each col As DataColumn In rows.Columns
                    If Not dataTable.Columns.Contains(col.ColumnName) Then
                        dataTable.Columns.Add(col.ColumnName, col.DataType)
                    End If
                Next
                dataTable.BeginLoadData()
                For Each r As DataRow In rows.Rows
                    Dim values(dataTable.Columns.Count - 1) As Object
                    For Each col As DataColumn In rows.Columns
                        values(dataTable.Columns(col.ColumnName).Ordinal) = r(col)
                    Next
                    dataTable.LoadDataRow(values, True)
                Next
                ' Mono's DataGridView misses the rows of the reset that EndLoadData raises when it
                ' comes while the grid holds only its new-row line, and starts a row of its own
                ' there. A change of the column list while the load is open makes the grid lay out
                ' the filled rows first, so the reset lands on a real row.
                dataTable.Columns.Remove(dataTable.Columns.Add())
                dataTable.EndLoadData()
                Return rows.Rows.Count
            Finally
                If Not wasOpen Then
                    cn.Close()
                End If
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
