Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

' Every test works on the program's one DataDirectory and its module state, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh database for each test, the web stand-in, and an answer for the
''' message boxes the program shows.
''' </summary>
Public Module Env

    Private web As Process
    Private webPort As Integer

    ''' <summary>
    ''' Makes deeps_data.mdb from deeps_data.sql in a new temp folder, which becomes the program's
    ''' DataDirectory and stCurrentDir. Returns the folder.
    ''' </summary>
    Public Function NewDatabase() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "deeps-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Using cn As New SqliteConnection("Data Source=" & dir & "/deeps_data.mdb")
            cn.Open()
            Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "deeps_data.sql")), cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        記事作成.stCurrentDir = dir
        Return dir
    End Function

    ''' <summary>
    ''' Runs SQL with "?" values on the current test database and returns its rows.
    ''' </summary>
    Public Function Sql(ByVal query As String, ByVal ParamArray values() As Object) As DataTable
        Using cn As New SqliteConnection("Data Source=" & CStr(AppDomain.CurrentDomain.GetData("DataDirectory")) & "/deeps_data.mdb")
            cn.Open()
            Using cmd As New SqliteCommand(query, cn)
                For Each value As Object In values
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                Dim dt As New DataTable
                Using reader = cmd.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        dt.Columns.Add(reader.GetName(i))
                    Next
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        For i As Integer = 0 To reader.FieldCount - 1
                            row(i) = If(reader.IsDBNull(i), Nothing, Convert.ToString(reader.GetValue(i)))
                        Next
                        dt.Rows.Add(row)
                    End While
                End Using
                Return dt
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Starts the web stand-in once for the test run, sends the program's requests through it as
    ''' http_proxy would, and returns its port.
    ''' </summary>
    Public Function StartWeb() As Integer
        If web Is Nothing Then
            Dim l As New Sockets.TcpListener(IPAddress.Loopback, 0)
            l.Start()
            webPort = CType(l.LocalEndpoint, IPEndPoint).Port
            l.Stop()
            Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            While Not File.Exists(Path.Combine(dir.FullName, "stubs/web/bin/Debug/net48/web.exe"))
                dir = dir.Parent
            End While
            Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(dir.FullName, "stubs/web/bin/Debug/net48/web.exe") & """ " & webPort & " " & Process.GetCurrentProcess().Id)
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            web = Process.Start(psi)
            web.StandardOutput.ReadLine()
        End If
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & webPort)
        Return webPort
    End Function

    ''' <summary>
    ''' Answers every message box the program shows with the given button, and collects their
    ''' texts. Dispose stops answering.
    ''' </summary>
    Public Class Answer
        Implements IDisposable

        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly timer As New Timer()

        Public Sub New(Optional ByVal result As DialogResult = DialogResult.OK)
            timer.Interval = 50
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                            Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                            f.DialogResult = result
                        End If
                    Next
                End Sub
            timer.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Stop()
            timer.Dispose()
        End Sub
    End Class

End Module
