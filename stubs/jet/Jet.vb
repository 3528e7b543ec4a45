' Stand-in for Jet/OleDb over SQLite: the Jet side of the work. Connection strings, Jet SQL turned
' into SQLite, values stored as Jet would store them (dates as 'yyyy/MM/dd HH:mm:ss' text, Yes/No
' as 1/0) and read back with their Jet types, and the Jet text driver for CSV files.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class Jet

        Private Const DateFormat As String = "yyyy/MM/dd HH:mm:ss"
        Private Const Opts As RegexOptions = RegexOptions.IgnoreCase

        Private Shared Function Part(ByVal connectionString As String, ByVal key As String) As String
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            If b.ContainsKey(key) Then
                Return CStr(b(key))
            End If
            Return ""
        End Function

        ''' <summary>Data Source with |DataDirectory| resolved and backslashes made '/'.</summary>
        Friend Shared Function DataSource(ByVal connectionString As String) As String
            Dim dir As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
            If dir Is Nothing Then
                dir = AppDomain.CurrentDomain.BaseDirectory
            End If
            Return Part(connectionString, "Data Source").Replace("|DataDirectory|", CStr(dir)).Replace("\", "/")
        End Function

        ''' <summary>Extended Properties "text;..." selects the Jet text driver.</summary>
        Friend Shared Function IsText(ByVal connectionString As String) As Boolean
            Return Part(connectionString, "Extended Properties").Trim().StartsWith("text", StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Shared Function DateText(ByVal d As Date) As String
            Return d.ToString(DateFormat, CultureInfo.InvariantCulture)
        End Function

        Friend Shared Function ParseDate(ByVal s As String) As Date
            Dim d As Date
            If Date.TryParseExact(s, {DateFormat, "yyyy/MM/dd"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                Return d
            End If
            If Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                Return d
            End If
            Return Date.Parse(s, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Jet SQL to SQLite. String literals, #dates# and [names] are split off first, so
        ''' only the plain SQL between them is rewritten.</summary>
        Friend Shared Function Translate(ByVal sql As String) As String
            sql = sql.Trim().TrimEnd(";"c)
            Dim upd As Match = Regex.Match(sql, "^UPDATE\s+([^\s\[]+)", Opts)
            Dim parts() As String = Regex.Split(sql, "('(?:[^']|'')*'|#[^#]*#|\[[^\]]*\])")
            Dim sb As New StringBuilder()
            For i As Integer = 0 To parts.Length - 1
                Dim p As String = parts(i)
                If p.StartsWith("'") AndAlso i > 0 AndAlso Regex.IsMatch(parts(i - 1), "\bLIKE\s*$", Opts) Then
                    ' Jet wildcards * and ? become % and _; SQLite's own % and _ are escaped.
                    p = p.Substring(1, p.Length - 2).Replace("\", "\\").Replace("%", "\%").Replace("_", "\_")
                    p = "'" & p.Replace("*", "%").Replace("?", "_") & "' ESCAPE '\'"
                ElseIf p.StartsWith("#") Then
                    ' Jet reads a #...# literal month first, in United States order, whatever the
                    ' locale; this stub instead parses a literal that is not in yyyy/MM/dd form in
                    ' the current culture first.
                    p = "'" & DateText(ParseDate(p.Trim("#"c))) & "'"
                ElseIf Not p.StartsWith("'") AndAlso Not p.StartsWith("[") Then
                    p = Regex.Replace(p, "\bDELETE\s+\*\s+FROM\b", "DELETE FROM", Opts)
                    p = Regex.Replace(p, "\bMOD\b", "%", Opts)
                    p = Regex.Replace(p, "@@IDENTITY", "last_insert_rowid()", Opts)
                    p = Regex.Replace(p, "\bTRUE\b", "1", Opts)
                    p = Regex.Replace(p, "\bFALSE\b", "0", Opts)
                    If upd.Success Then
                        ' UPDATE T SET T.col=...: SQLite takes no table name before a SET column.
                        p = Regex.Replace(p, "(?<![\w\]])" & Regex.Escape(upd.Groups(1).Value) & "\.", "", Opts)
                    End If
                End If
                sb.Append(p)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>The declared type of the column each ? goes into (Nothing where unknown): by
        ''' position in INSERT INTO T (cols) VALUES (?, ...), else from "col=?" (or &lt;, &gt;, ...).</summary>
        Friend Shared Function ParameterTypes(ByVal cn As SqliteConnection, ByVal sql As String) As List(Of String)
            Dim s As String = Regex.Replace(sql, "'(?:[^']|'')*'", "''")
            Dim names As New List(Of String)
            Dim ins As Match = Regex.Match(s, "^\s*INSERT\s+INTO\s+\S+?\s*\(([^)]*)\)\s*VALUES\s*\(([^)]*)\)", Opts)
            If ins.Success Then
                Dim cols() As String = ins.Groups(1).Value.Split(","c)
                Dim vals() As String = ins.Groups(2).Value.Split(","c)
                For i As Integer = 0 To vals.Length - 1
                    If vals(i).Trim() = "?" Then
                        names.Add(If(i < cols.Length, cols(i), ""))
                    End If
                Next
            Else
                For Each m As Match In Regex.Matches(s, "(?:([\w\[\]\.]+)\s*(?:=|<>|<=|>=|<|>)\s*)?\?")
                    names.Add(m.Groups(1).Value)
                Next
            End If
            Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            If names.Count > 0 Then
                For Each m As Match In Regex.Matches(s, "\b(?:FROM|UPDATE|INTO|JOIN)\s+(\[[^\]]+\]|[^\s(),;]+)", Opts)
                    Using cmd As New SqliteCommand("PRAGMA table_info(" & m.Groups(1).Value & ")", cn)
                        Using r As SqliteDataReader = cmd.ExecuteReader()
                            While r.Read()
                                If Not types.ContainsKey(r.GetString(1)) Then
                                    types.Add(r.GetString(1), r.GetString(2))
                                End If
                            End While
                        End Using
                    End Using
                Next
            End If
            Dim result As New List(Of String)
            For Each n As String In names
                n = n.Trim().Trim("["c, "]"c)
                n = n.Substring(n.LastIndexOf("."c) + 1).Trim("["c, "]"c)
                result.Add(If(types.ContainsKey(n), types(n), Nothing))
            Next
            Return result
        End Function

        ''' <summary>The .NET type Jet gives a declared column type; Nothing for others.</summary>
        Private Shared Function Kind(ByVal declType As String) As Type
            Select Case UCase(declType)
                Case "INTEGER", "INT", "LONG"
                    Return GetType(Integer)
                Case "BOOLEAN", "YESNO", "BIT"
                    Return GetType(Boolean)
                Case "DATETIME", "DATE"
                    Return GetType(Date)
                Case "TEXT", "MEMO"
                    Return GetType(String)
            End Select
            Return Nothing
        End Function

        ''' <summary>A parameter value made into what Jet would store in a column of declType:
        ''' dates as text, Yes/No as 1/0, "" as NULL outside text columns.</summary>
        Friend Shared Function Coerce(ByVal value As Object, ByVal declType As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                Return DBNull.Value
            End If
            If TypeOf value Is Date Then
                Return DateText(CDate(value))
            End If
            Dim k As Type = Kind(declType)
            If TypeOf value Is String Then
                Dim s As String = CStr(value)
                If k Is Nothing OrElse k Is GetType(String) Then
                    Return s
                ElseIf s = "" Then
                    Return DBNull.Value
                ElseIf k Is GetType(Date) Then
                    Return DateText(ParseDate(s))
                ElseIf k Is GetType(Boolean) Then
                    Return If(CBool(s), 1, 0)
                End If
                Return CLng(s)
            End If
            If TypeOf value Is Boolean OrElse k Is GetType(Boolean) Then
                Return If(CBool(value), 1, 0)
            End If
            Return value
        End Function

        ''' <summary>Every row of the reader, typed by the columns' declared types. DATETIME values
        ''' are read as text and parsed here (Mono.Data.Sqlite only parses ISO 8601).</summary>
        Friend Shared Function ReadAll(ByVal r As SqliteDataReader) As DataTable
            Dim n As Integer = r.FieldCount
            Dim kinds(n - 1) As Type
            For i As Integer = 0 To n - 1
                kinds(i) = Kind(r.GetDataTypeName(i))
            Next
            Dim rows As New List(Of Object())
            While r.Read()
                Dim values(n - 1) As Object
                For i As Integer = 0 To n - 1
                    If r.IsDBNull(i) Then
                        values(i) = DBNull.Value
                    ElseIf kinds(i) Is GetType(Date) Then
                        values(i) = ParseDate(r.GetString(i))
                    Else
                        Dim v As Object = r.GetValue(i)
                        If kinds(i) Is GetType(Boolean) Then
                            v = Convert.ToBoolean(v)
                        ElseIf TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then
                            v = CInt(v)
                        End If
                        values(i) = v
                        If kinds(i) Is Nothing Then
                            kinds(i) = v.GetType()
                        End If
                    End If
                Next
                rows.Add(values)
            End While
            Dim t As New DataTable()
            For i As Integer = 0 To n - 1
                Dim name As String = r.GetName(i)
                If t.Columns.Contains(name) Then
                    name = name & i
                End If
                t.Columns.Add(name, If(kinds(i), GetType(String)))
            Next
            For Each values As Object() In rows
                t.Rows.Add(values)
            Next
            Return t
        End Function

        ''' <summary>The Jet text driver: SELECT * FROM [file.csv] in the Data Source folder. Comma
        ''' separated, optional double quotes, Shift_JIS. Columns F1, F2, ... with HDR=No, the first
        ''' line's names with HDR=Yes. Values are strings; an empty field is DBNull.</summary>
        Friend Shared Function ReadText(ByVal connectionString As String, ByVal sql As String) As DataTable
            ' Only the file name is taken from the query: a column list, WHERE or ORDER BY is
            ' ignored and every row and column is returned, unlike the Jet text driver, which runs
            ' the whole SELECT.
            Dim m As Match = Regex.Match(sql, "\bFROM\s+(?:\[([^\]]+)\]|(\S+))", Opts)
            Dim file As String = IO.Path.Combine(DataSource(connectionString), m.Groups(1).Value & m.Groups(2).Value)
            Dim lines As List(Of List(Of String)) = SplitCsv(IO.File.ReadAllText(file, Encoding.GetEncoding("shift_jis")))
            Dim hdr As Boolean = Regex.IsMatch(Part(connectionString, "Extended Properties"), "HDR\s*=\s*Yes", Opts)
            Dim t As New DataTable()
            Dim width As Integer = 0
            For Each line As List(Of String) In lines
                width = Math.Max(width, line.Count)
            Next
            For i As Integer = 0 To width - 1
                Dim name As String = "F" & (i + 1)
                If hdr AndAlso i < lines(0).Count AndAlso lines(0)(i) <> "" AndAlso Not t.Columns.Contains(lines(0)(i)) Then
                    name = lines(0)(i)
                End If
                ' Every column is typed String here, whereas the Jet text driver guesses numeric
                ' and date types from the rows it scans.
                t.Columns.Add(name, GetType(String))
            Next
            For l As Integer = If(hdr, 1, 0) To lines.Count - 1
                Dim row As DataRow = t.NewRow()
                For i As Integer = 0 To lines(l).Count - 1
                    If lines(l)(i) <> "" Then
                        row(i) = lines(l)(i)
                    End If
                Next
                t.Rows.Add(row)
            Next
            Return t
        End Function

        ''' <summary>CSV text into lines of fields; blank lines are skipped.</summary>
        Private Shared Function SplitCsv(ByVal text As String) As List(Of List(Of String))
            Dim lines As New List(Of List(Of String))
            Dim line As New List(Of String)
            Dim field As New StringBuilder()
            Dim quoted As Boolean = False
            Dim i As Integer = 0
            While i <= text.Length
                Dim c As Char = If(i < text.Length, text(i), ControlChars.Lf)
                If quoted Then
                    If c = """"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                        field.Append(c)
                        i = i + 1
                    ElseIf c = """"c Then
                        quoted = False
                    Else
                        field.Append(c)
                    End If
                ElseIf c = """"c Then
                    quoted = True
                ElseIf c = ","c Then
                    line.Add(field.ToString())
                    field.Clear()
                ElseIf c = ControlChars.Cr OrElse c = ControlChars.Lf Then
                    If c = ControlChars.Cr AndAlso i + 1 < text.Length AndAlso text(i + 1) = ControlChars.Lf Then
                        i = i + 1
                    End If
                    line.Add(field.ToString())
                    field.Clear()
                    If line.Count > 1 OrElse line(0) <> "" Then
                        lines.Add(line)
                    End If
                    line = New List(Of String)
                Else
                    field.Append(c)
                End If
                i = i + 1
            End While
            Return lines
        End Function

    End Class

End Namespace
