' SQL Server stand-in for EVRADEX's tests and runs (a working replacement, not SQL Server).
' A small TDS 7.4 server for System.Data.SqlClient: every statement is translated from the T-SQL
' that EVRADEX sends into SQLite (Mono.Data.Sqlite) and run there. One SQLite file per database
' name (<dataFolder>/<name>.db); a database that does not exist yet is made from the schema script.
' Start: mono SqlServer.exe <port> <dataFolder> <schemaFile>   (prints "listening on <port>")
' Connect: Data Source=127.0.0.1,<port>;Initial Catalog=AlnoMex;User ID=sa;Password=x;Encrypt=False

Module Program
    Public DataFolder As String
    Public SchemaFile As String
    Private ReadOnly CreateLock As New Object

    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: mono SqlServer.exe <port> <dataFolder> <schemaFile>")
            Return 2
        End If
        Dim port = CInt(args(0))
        DataFolder = Path.GetFullPath(args(1))
        SchemaFile = Path.GetFullPath(args(2))
        Directory.CreateDirectory(DataFolder)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on " & port)
        Console.Out.Flush()
        Dim n = 0
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            n += 1
            Dim session As New TdsSession(client, 50 + (n Mod 30000))
            Dim t As New Thread(AddressOf session.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function

    ' The file of a database; made from the schema script the first time it is asked for.
    Function DatabaseFile(name As String) As String
        If Not Regex.IsMatch(name, "^[A-Za-z0-9_\- ]+$") Then Throw New ArgumentException("Cannot open database """ & name & """.")
        Dim file = Path.Combine(DataFolder, name & ".db")
        SyncLock CreateLock
            If Not IO.File.Exists(file) Then CreateDatabase(file)
        End SyncLock
        Return file
    End Function

    Private Sub CreateDatabase(file As String)
        Dim tmp = file & ".new"
        If IO.File.Exists(tmp) Then IO.File.Delete(tmp)
        Using conn As New SqliteConnection("Data Source=" & tmp & ";Version=3")
            conn.Open()
            Dim tr = conn.BeginTransaction()
            For Each stmt In TSql.SchemaStatements(IO.File.ReadAllText(SchemaFile))
                Try
                    Exec(conn, stmt)
                Catch ex As Exception
                    Console.Error.WriteLine("schema: " & ex.Message.Replace(vbLf, " ") & " in: " & stmt)
                End Try
            Next
            tr.Commit()
            Exec(conn, "PRAGMA journal_mode=WAL")
        End Using
        IO.File.Move(tmp, file)
    End Sub

    Sub Exec(conn As SqliteConnection, sql As String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
