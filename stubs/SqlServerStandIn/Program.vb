' Stand-in for Microsoft SQL Server, used to run the library here (no SQL Server can run here).
' It listens for TDS on localhost (default port 1433), translates each T-SQL statement and runs it on PostgreSQL.
'
' Usage: dotnet SqlServerStandIn.dll [--schema file.sql] [--load-only] [--port 1433]
'                                    [--pg-host 127.0.0.1] [--pg-port 54329] [--pg-db wic] [--pg-user postgres]
'                                    [--pg-password x] [--verbose]
' Environment: STANDIN_PORT, STANDIN_PG_HOST, STANDIN_PG_PORT, STANDIN_PG_DB, STANDIN_PG_USER, STANDIN_PG_PASSWORD,
'              STANDIN_VERBOSE=1 (logs every statement to stderr).

Module Program
    Function Main(args As String()) As Integer
        Text.Encoding.RegisterProvider(Text.CodePagesEncodingProvider.Instance)
        Dim opt As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"port", Env("STANDIN_PORT", "1433")},
            {"pg-host", Env("STANDIN_PG_HOST", "127.0.0.1")},
            {"pg-port", Env("STANDIN_PG_PORT", "54329")},
            {"pg-db", Env("STANDIN_PG_DB", "wic")},
            {"pg-user", Env("STANDIN_PG_USER", "postgres")},
            {"pg-password", Env("STANDIN_PG_PASSWORD", "")},
            {"schema", ""}}
        Dim loadOnly = False
        Engine.Verbose = Env("STANDIN_VERBOSE", "") = "1"
        Dim i = 0
        While i < args.Length
            Dim a = args(i).TrimStart("-"c)
            If a = "load-only" Then
                loadOnly = True
            ElseIf a = "verbose" Then
                Engine.Verbose = True
            ElseIf opt.ContainsKey(a) AndAlso i + 1 < args.Length Then
                opt(a) = args(i + 1) : i += 1
            Else
                Console.Error.WriteLine("stand-in: unknown argument " & args(i))
                Return 2
            End If
            i += 1
        End While

        Dim csb As New NpgsqlConnectionStringBuilder() With {
            .Host = opt("pg-host"), .Port = CInt(opt("pg-port")), .Database = opt("pg-db"),
            .Username = opt("pg-user"), .Timezone = "UTC", .Pooling = True, .MaxPoolSize = 200}
        If opt("pg-password") <> "" Then csb.Password = opt("pg-password")
        Engine.DataSource = NpgsqlDataSource.Create(csb.ConnectionString)

        Try
            Engine.SetupDatabase()
            If opt("schema") <> "" Then Engine.LoadScript(opt("schema"))
        Catch ex As StatementError
            Console.Error.WriteLine("stand-in: loading " & opt("schema") & " failed: " & ex.Message)
            Return 1
        Catch ex As Exception
            Console.Error.WriteLine("stand-in: PostgreSQL setup failed: " & ex.Message)
            Return 1
        End Try
        If loadOnly Then Return 0

        Dim port = CInt(opt("port"))
        Dim listeners As New List(Of TcpListener)
        ' Only the two loopback addresses are bound, so no other machine can connect, unlike a SQL
        ' Server instance listening on all its interfaces.
        For Each addr In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim l As New TcpListener(addr, port)
                l.Start()
                listeners.Add(l)
            Catch ex As SocketException
                If addr.Equals(IPAddress.Loopback) Then
                    Console.Error.WriteLine("stand-in: cannot listen on port " & port & ": " & ex.Message)
                    Return 1
                End If
            End Try
        Next
        Dim threads As New List(Of Thread)
        For Each l In listeners
            Dim listener = l
            Dim th As New Thread(Sub() AcceptLoop(listener)) With {.IsBackground = True}
            th.Start()
            threads.Add(th)
        Next
        For Each th In threads
            th.Join()
        Next
        Return 0
    End Function

    Private Sub AcceptLoop(l As TcpListener)
        Do
            Dim client = l.AcceptTcpClient()
            Dim s As New Session(client)
            Dim th As New Thread(AddressOf s.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Sub

    Private Function Env(name As String, def As String) As String
        Dim v = Environment.GetEnvironmentVariable(name)
        Return If(String.IsNullOrEmpty(v), def, v)
    End Function
End Module
