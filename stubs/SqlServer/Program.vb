' Stand-in for SQL Server: the console entry. Reads the options, creates database stor1 in PostgreSQL
' from the T-SQL schema when it is absent (or on --fresh), then answers SqlClient over TDS.
Module Program

    Public Opt_port As Integer = 1433
    Public Opt_pg As String = "Host=127.0.0.1;Port=5432;Username=postgres;Password=postgres"
    Public Opt_db As String = "stor1"
    Public Opt_schema As String = Path.Combine("src", "db", "stor1.sql")
    Public Opt_fresh As Boolean = False
    Public Opt_user As String = "sa"
    Public Opt_password As String = "stor1sa"

    Function Main(args As String()) As Integer
        Dim i As Integer = 0
        While i < args.Length
            Dim a As String = args(i).ToLowerInvariant()
            Dim v As String = If(i + 1 < args.Length, args(i + 1), "")
            Select Case a
                Case "--port" : Opt_port = CInt(v) : i += 1
                Case "--pg" : Opt_pg = v : i += 1
                Case "--db" : Opt_db = v : i += 1
                Case "--schema" : Opt_schema = v : i += 1
                Case "--user" : Opt_user = v : i += 1
                Case "--password" : Opt_password = v : i += 1
                Case "--fresh" : Opt_fresh = True
                Case Else
                    Console.Error.WriteLine("unknown option " & args(i))
                    Return 2
            End Select
            i += 1
        End While
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Try
            Dim exists As Boolean
            Using pg As New NpgsqlConnection(Opt_pg & ";Database=postgres")
                pg.Open()
                If Opt_fresh Then
                    Using cmd As New NpgsqlCommand("DROP DATABASE IF EXISTS """ & Opt_db & """ WITH (FORCE)", pg)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
                Using cmd As New NpgsqlCommand("SELECT count(*) FROM pg_database WHERE datname = @d", pg)
                    cmd.Parameters.AddWithValue("d", Opt_db)
                    exists = CLng(cmd.ExecuteScalar()) > 0
                End Using
            End Using
            If Not exists Then
                Console.WriteLine("creating database " & Opt_db & " from " & Opt_schema)
                TSqlTranslator.CreateDatabase(Opt_pg, Opt_db, Opt_schema)
            End If
        Catch ex As Exception
            Console.Error.WriteLine("database: " & ex.Message)
            Return 1
        End Try
        TdsNames.LoadSchema(Opt_schema)
        ' Only the loopback address is bound, so clients on other hosts cannot connect, whereas a
        ' SQL Server instance can accept remote TCP connections.
        Dim listener As New TcpListener(IPAddress.Loopback, Opt_port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & Opt_port)
        While True
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run())
            t.IsBackground = True
            t.Start()
        End While
        Return 0
    End Function

End Module
