Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

' Every test works on the program's one DataDirectory and its module state, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh database for each test, the web stand-in, typing into screens, and
''' an answer for the message boxes and file dialogs the program shows.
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
    ''' Runs SQL with "?" values on the current test database and returns its rows as text.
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
                            row(i) = If(reader.IsDBNull(i), Nothing, If(reader.GetDataTypeName(i) = "DATETIME", reader.GetString(i), Convert.ToString(reader.GetValue(i))))
                        Next
                        dt.Rows.Add(row)
                    End While
                End Using
                Return dt
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Types into a control as a person would and leaves it, so that its bound column takes the
    ''' value.
    ''' </summary>
    Public Sub Type(ByVal c As Control, ByVal text As String)
        c.Text = text
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' A program that writes the arguments it is started with into opened.txt of the test folder,
    ''' to stand for the browser or editor.
    ''' </summary>
    Public Function Opener() As String
        Dim dir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        Dim script As String = Path.Combine(dir, "open.sh")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$@"" > " & dir & "/opened.txt" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Return script
    End Function

    ''' <summary>
    ''' What the opener was started with, waiting a little for it.
    ''' </summary>
    Public Function Opened() As String
        Dim name As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "opened.txt")
        For i As Integer = 1 To 100
            If File.Exists(name) AndAlso New FileInfo(name).Length > 0 Then
                Return File.ReadAllText(name).Trim()
            End If
            Threading.Thread.Sleep(50)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Starts the web stand-in once for the test run, sends the program's requests through it as
    ''' http_proxy would, and returns its port. The stand-in ends with the test run.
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
    ''' The listing of every post the web stand-in took.
    ''' </summary>
    Public Function Posts() As String
        Using wc As New WebClient() With {.Encoding = Text.Encoding.UTF8}
            Return wc.DownloadString("http://127.0.0.1:" & webPort & "/posts")
        End Using
    End Function

    ''' <summary>
    ''' Answers every message box the program shows with the given button and collects their
    ''' texts; a file dialog gets the given file typed in and is accepted. Dispose stops answering.
    ''' </summary>
    Public Class Answer
        Implements IDisposable

        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly timer As New Timer()

        Public Sub New(Optional ByVal result As DialogResult = DialogResult.OK, Optional ByVal file As String = Nothing)
            timer.Interval = 50
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                            Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                            f.DialogResult = result
                        ElseIf f.GetType().Name = "DialogForm" AndAlso f.Visible Then
                            FileNameBox(f).Text = file
                            CType(f.AcceptButton, Button).PerformClick()
                        End If
                    Next
                End Sub
            timer.Start()
        End Sub

        Private Shared Function FileNameBox(ByVal parent As Control) As ComboBox
            For Each c As Control In parent.Controls
                If c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then
                    Return c
                End If
                Dim inner As ComboBox = FileNameBox(c)
                If inner IsNot Nothing Then
                    Return inner
                End If
            Next
            Return Nothing
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Stop()
            timer.Dispose()
        End Sub
    End Class

End Module
