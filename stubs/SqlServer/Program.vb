' Stand-in for Microsoft SQL Server: SqlServerStub.
' A TDS server on 127.0.0.1 that hands every T-SQL statement to SQLite (Mono.Data.Sqlite) and answers with
' SQLite's results, so that System.Data.SqlClient programs can run without SQL Server.
'   mono SqlServerStub.exe <port> <datafolder> [<schema.sql>]
' The database file is <datafolder>/Tuning-Datenbank.sqlite; on first start it is created from the schema
' script (default: <exe folder>/Datenbank/Tuning-Datenbank.sql).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Module Program
    Public Verbose As Boolean
    Public LoginUser As String = "sa"
    Public LoginPassword As String = "NGMonitor"

    Function Main(args As String()) As Integer
        Dim positional As New List(Of String)
        For Each a In args
            If a = "-v" OrElse a = "--verbose" Then
                Verbose = True
            Else
                positional.Add(a)
            End If
        Next
        If positional.Count < 2 Then
            Console.Error.WriteLine("usage: mono SqlServerStub.exe <port> <datafolder> [<schema.sql>] [-v]")
            Console.Error.WriteLine("  stand-in for Microsoft SQL Server on 127.0.0.1:<port>, data in <datafolder>/" & Translator.DatabaseName & ".sqlite")
            Return 2
        End If
        Dim port As Integer
        If Not Integer.TryParse(positional(0), port) OrElse port <= 0 OrElse port > 65535 Then
            Console.Error.WriteLine("invalid port: " & positional(0))
            Return 2
        End If
        Dim dataFolder = Path.GetFullPath(positional(1))
        Dim exeDir = Path.GetDirectoryName(GetType(Program).Assembly.Location)
        Dim schema = If(positional.Count > 2, Path.GetFullPath(positional(2)), Path.Combine(exeDir, "Datenbank", "Tuning-Datenbank.sql"))
        Dim envUser = Environment.GetEnvironmentVariable("SQLSTUB_USER")
        Dim envPw = Environment.GetEnvironmentVariable("SQLSTUB_PASSWORD")
        If Not String.IsNullOrEmpty(envUser) Then LoginUser = envUser
        If envPw IsNot Nothing Then LoginPassword = envPw

        TsqlFunctions.RegisterAll()
        Directory.CreateDirectory(dataFolder)
        Dim dbPath = Path.Combine(dataFolder, Translator.DatabaseName & ".sqlite")
        If Not File.Exists(dbPath) Then
            If Not File.Exists(schema) Then
                Console.Error.WriteLine("no database at " & dbPath & " and no schema script at " & schema)
                Return 1
            End If
            Dim tmp = dbPath & ".new"
            If File.Exists(tmp) Then File.Delete(tmp)
            Dim creator As New Engine(tmp)
            SyncLock Engine.Gate
                Using c = creator.OpenConnection()
                    creator.LoadCatalog(c)
                End Using
            End SyncLock
            Dim failed = creator.RunScript(ReadScript(schema), Console.Error)
            Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            File.Move(tmp, dbPath)
            Console.WriteLine("created " & dbPath & " from " & schema & If(failed > 0, " (" & failed & " batches failed, see above)", ""))
        End If
        Dim eng As New Engine(dbPath)
        SyncLock Engine.Gate
            Using c = eng.OpenConnection()
                eng.LoadCatalog(c)
            End Using
        End SyncLock

        ' Only the loopback address is bound, so clients on other machines cannot connect, unlike
        ' a SQL Server listening on its configured addresses.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        Try
            listener.Start()
        Catch ex As SocketException
            Console.Error.WriteLine("cannot listen on 127.0.0.1:" & port & ": " & ex.Message)
            Return 1
        End Try
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        While True
            Dim client = listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client, eng)
            Dim th As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            th.Start()
        End While
        Return 0
    End Function

    ' Reads a script in UTF-8/UTF-16 (with byte order mark) or, failing UTF-8, Windows-1252.
    Private Function ReadScript(p As String) As String
        Dim bytes = File.ReadAllBytes(p)
        If bytes.Length >= 2 AndAlso ((bytes(0) = &HFF AndAlso bytes(1) = &HFE) OrElse (bytes(0) = &HFE AndAlso bytes(1) = &HFF)) Then
            Return File.ReadAllText(p)
        End If
        Try
            Dim s = New UTF8Encoding(False, True).GetString(bytes)
            Return s.TrimStart(ChrW(&HFEFF))
        Catch ex As DecoderFallbackException
            Try
                Return Encoding.GetEncoding(1252).GetString(bytes)
            Catch
                Return Encoding.GetEncoding(28591).GetString(bytes)
            End Try
        End Try
    End Function
End Module
