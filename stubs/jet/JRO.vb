' Stand-in for Jet/OleDb over SQLite: JRO's JetEngine, whose CompactDatabase compacts the SQLite
' file named by one connection string into the new file named by the other.
Imports Mono.Data.Sqlite

Namespace Global.JRO

    Public Interface JetEngine
        Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
    End Interface

    Public Class JetEngineClass
        Implements JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String) Implements JetEngine.CompactDatabase
            Dim target As String = System.Data.OleDb.Jet.DataSource(Destconnection)
            ' Like Jet, an existing target is an error rather than overwritten.
            If System.IO.File.Exists(target) Then
                Throw New System.IO.IOException("データベース '" & target & "' は既に存在します。")
            End If
            Using cn As New System.Data.OleDb.OleDbConnection(SourceConnection)
                cn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO '" & target.Replace("'", "''") & "'", cn.Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
