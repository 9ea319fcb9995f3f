' Stand-in for Microsoft SQL Server, used on machines that lack it: listens on a loopback port, speaks TDS
' to SqlClient and hands each batch, rewritten by SqlRewriter, to PostgreSQL through Npgsql.
Public Module Program
    Private ReadOnly Settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private SettingsDir As String
    ' Lower-case word -> spelling in the schema's T-SQL text, for result column names.
    Private ReadOnly SchemaWords As New Dictionary(Of String, String)
    ' What SplitStatements steps over whole: quoted text and names, comments, dollar-quoted bodies, @names, and ;.
    Private ReadOnly Token As New Regex("\G('([^']|'')*'?|""([^""]|"""")*""?|--[^\n]*|/\*.*?(\*/|$)|(?<![\w$])(?<tag>\$([A-Za-z_]\w*)?\$).*?(\k<tag>|$)|(?<![\w@#$])@[\w@#$]+|;)", RegexOptions.Singleline)

    Sub Main(args As String())
        AppContext.SetSwitch("Npgsql.EnableSqlRewriting", False)
        Dim file = "SqlServer.settings"
        For Each a In args
            If a.StartsWith("Settings=", StringComparison.OrdinalIgnoreCase) Then file = a.Substring(9)
        Next
        SettingsDir = Path.GetDirectoryName(Path.GetFullPath(file))
        For Each line In IO.File.ReadAllLines(file).Concat(args)
            Dim k = line.IndexOf("="c)
            If k > 0 AndAlso Not line.StartsWith("#") Then Settings(line.Substring(0, k).Trim()) = line.Substring(k + 1).Trim()
        Next
        Dim schema = Path.GetFullPath(Path.Combine(SettingsDir, Settings("SchemaFolder")))
        Dim files = If(Directory.Exists(schema), Directory.GetFiles(schema, "*.sql").OrderBy(Function(f) f, StringComparer.Ordinal).ToArray(), {})
        For Each f In files
            For Each m As Match In Regex.Matches(Regex.Replace(IO.File.ReadAllText(f), "--[^\n]*|'[^']*'", ""), "[A-Za-z_][A-Za-z0-9_]*")
                Dim k = m.Value.ToLowerInvariant()
                If Not SchemaWords.ContainsKey(k) OrElse SchemaWords(k) = k Then SchemaWords(k) = m.Value
            Next
        Next
        LoadSchema(files)
        Dim listener As New TcpListener(IPAddress.Parse(Settings("ListenAddress")), CInt(Settings("Port")))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on " & listener.LocalEndpoint.ToString())
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
            t.Start(client)
        Loop
    End Sub

    Private Sub Serve(client As Object)
        Using c = DirectCast(client, TcpClient)
            Call New TdsSession(c.GetStream(), Nothing).Run()
        End Using
    End Sub

    ' A PostgreSQL connection as every session uses it: SQL Server's us_english date order.
    Public Function OpenPostgres() As NpgsqlConnection
        Dim conn As New NpgsqlConnection(Settings("PostgreSql"))
        conn.Open()
        Using cmd As New NpgsqlCommand("SET DateStyle = 'ISO, MDY'", conn)
            cmd.ExecuteNonQuery()
        End Using
        SqlRewriter.Init(conn)
        Return conn
    End Function

    ' An empty database gets postgres-init.sql as written, then each schema file's GO batches as client batches.
    Private Sub LoadSchema(files As String())
        Using conn = OpenPostgres()
            Using cmd As New NpgsqlCommand("SELECT count(*) FROM pg_tables WHERE schemaname NOT IN ('pg_catalog','information_schema')", conn)
                If CLng(cmd.ExecuteScalar()) > 0 Then Return
            End Using
            For Each st In SplitStatements(IO.File.ReadAllText(Path.Combine(SettingsDir, Settings("InitScript"))), Nothing)
                Try
                    Using cmd As New NpgsqlCommand(st.Text, conn)
                        cmd.ExecuteNonQuery()
                    End Using
                Catch ex As Exception
                    Console.Error.WriteLine("postgres-init.sql: " & ex.Message & vbLf & st.Text)
                End Try
            Next
            Dim session As New TdsSession(Nothing, conn)
            For Each f In files
                For Each batch In Regex.Split(IO.File.ReadAllText(f), "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    If batch.Trim() = "" Then Continue For
                    Dim err = session.Execute(batch, Nothing, False)
                    If err IsNot Nothing Then Console.Error.WriteLine(Path.GetFileName(f) & ": " & err & vbLf & batch)
                Next
            Next
            SqlRewriter.Init(conn)
        End Using
    End Sub

    ' A result column's name as the T-SQL spells it, else as the schema spells it, else as PostgreSQL gives it.
    Public Function ColumnName(pgName As String, tsqlNoLiterals As String) As String
        If pgName = "?column?" Then Return ""
        If pgName <> pgName.ToLowerInvariant() Then Return pgName
        Dim m = Regex.Match(tsqlNoLiterals, "(?<![\w@#$])" & Regex.Escape(pgName) & "(?![\w$])", RegexOptions.IgnoreCase)
        If m.Success Then Return m.Value
        Dim s As String = Nothing
        Return If(SchemaWords.TryGetValue(pgName, s), s, pgName)
    End Function

    ' Splits PostgreSQL text on top-level semicolons; each @name of params becomes $n with its value.
    Public Function SplitStatements(sql As String, params As Dictionary(Of String, Object)) As List(Of (Text As String, Values As List(Of Object)))
        Dim result As New List(Of (Text As String, Values As List(Of Object)))
        Dim sb As New StringBuilder, names As New List(Of String), values As New List(Of Object), i = 0
        Dim flush = Sub()
                        If sb.ToString().Trim() <> "" Then result.Add((sb.ToString(), values))
                        sb.Clear() : names = New List(Of String) : values = New List(Of Object)
                    End Sub
        While i < sql.Length
            Dim m = Token.Match(sql, i)
            If Not m.Success Then
                sb.Append(sql(i)) : i += 1
            ElseIf m.Value = ";" Then
                flush() : i += 1
            ElseIf m.Value.StartsWith("@") AndAlso params IsNot Nothing AndAlso params.ContainsKey(m.Value) Then
                Dim k = names.FindIndex(Function(n) String.Equals(n, m.Value, StringComparison.OrdinalIgnoreCase))
                If k < 0 Then names.Add(m.Value) : values.Add(params(m.Value)) : k = names.Count - 1
                sb.Append("$" & (k + 1)) : i += m.Length
            Else
                sb.Append(m.Value) : i += m.Length
            End If
        End While
        flush()
        Return result
    End Function
End Module
