' Stand-in for SQL Server: a small TDS 7.4 server that hands every request it gets to a real
' MariaDB through MySqlConnector (one MariaDB connection per client connection). It speaks what
' Mono's System.Data.SqlClient sends: PRELOGIN, LOGIN7, SQL batches, RPC (procedures by name and
' sp_executesql), transaction manager requests and attention. See the MS-TDS specification.
'
' Settings (environment): EVNOBEX_TDS_PORT (1433), EVNOBEX_DB_HOST (127.0.0.1),
' EVNOBEX_DB_PORT (3306).
Module Program

    Public Puerto_MariaDB As Integer = 3306
    Public Servidor_MariaDB As String = "127.0.0.1"
    Private Siguiente_Spid As Integer = 51

    Function Main() As Integer
        Dim Puerto As Integer = 1433
        If Environment.GetEnvironmentVariable("EVNOBEX_TDS_PORT") <> "" Then Puerto = CInt(Environment.GetEnvironmentVariable("EVNOBEX_TDS_PORT"))
        If Environment.GetEnvironmentVariable("EVNOBEX_DB_PORT") <> "" Then Puerto_MariaDB = CInt(Environment.GetEnvironmentVariable("EVNOBEX_DB_PORT"))
        If Environment.GetEnvironmentVariable("EVNOBEX_DB_HOST") <> "" Then Servidor_MariaDB = Environment.GetEnvironmentVariable("EVNOBEX_DB_HOST")
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim Escucha As New TcpListener(IPAddress.Loopback, Puerto)
        Escucha.Start()
        Console.WriteLine("TDS stand-in listening on 127.0.0.1:" & Puerto & " -> MariaDB " & Servidor_MariaDB & ":" & Puerto_MariaDB)
        Do
            Dim Cliente As TcpClient = Escucha.AcceptTcpClient()
            Dim Spid As Integer = Interlocked.Increment(Siguiente_Spid)
            Dim Hilo As New Thread(Sub() Call New Sesion(Cliente, Spid).Atender())
            Hilo.IsBackground = True
            Hilo.Start()
        Loop
    End Function

End Module
