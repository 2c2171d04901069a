' SQL Server stand-in for EVRADEX's tests and runs: one client connection speaking TDS 7.4
' (PRELOGIN without TLS, LOGIN7, SQL batches, RPC sp_executesql, transaction manager requests,
' attention), its statements run on the connection's own SQLite file.

Public Class TdsSession
    ''' <summary>
    ''' Each request is read, run on SQLite and answered before the next one is read; no user name
    ''' or password is checked, and errors reach the client without SQL Server's own error numbers.
    ''' </summary>
    Private ReadOnly client As TcpClient
    Private ReadOnly spid As Integer
    Private stream As NetworkStream
    Private packetSize As Integer = 4096
    Private packetId As Integer = 1
    Private db As SqliteConnection
    Private dbName As String = "master"
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private tranId As Long = 0
    Private tranCount As Long = 0

    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Ansi As Encoding = GetAnsi()
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Public Sub New(c As TcpClient, id As Integer)
        client = c
        spid = id
    End Sub

    Private Shared Function GetAnsi() As Encoding
        Try
            Return Encoding.GetEncoding(1252)
        Catch ex As Exception
            Return Encoding.GetEncoding(28591)
        End Try
    End Function

    Public Sub Run()
        Try
            stream = client.GetStream()
            Do
                Dim type = 0, status = 0
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And &H2) <> 0 Then Continue Do          ' ignored (cancelled) message
                If (status And &H8) <> 0 Then ResetConnection()
                Dim w As New TokenWriter
                Select Case type
                    Case 18 : Prelogin(w)
                    Case 16 : Login(msg, w)
                    Case 1 : Batch(msg, w)
                    Case 3 : Rpc(msg, w)
                    Case 14 : TransactionRequest(msg, w)
                    ' This reply comes only after the request before it has run to its end, so a
                    ' cancelled command is not stopped early the way SQL Server would stop it.
                    Case 6 : w.Done(&HFD, &H20, 0, 0)
                    Case Else
                        w.ErrorToken(50000, 16, "Unsupported TDS message type " & type & ".")
                        w.Done(&HFD, &H2, 0, 0)
                End Select
                Send(w.ToArray())
                If type = 16 AndAlso pendingPacketSize > 0 Then packetSize = pendingPacketSize
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("session " & spid & ": " & ex.ToString())
        Finally
            Try
                If db IsNot Nothing Then db.Close()
            Catch
            End Try
            client.Close()
        End Try
    End Sub

    ' ---- packets ----
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream, first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            status = status Or (h(1) And &H2)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim r = stream.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    Private Sub Send(data As Byte())
        Dim room = packetSize - 8, pos = 0
        Do
            Dim n = Math.Min(room, data.Length - pos)
            Dim p(n + 7) As Byte
            p(0) = 4
            p(1) = CByte(If(pos + n >= data.Length, 1, 0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte(spid >> 8) : p(5) = CByte(spid And &HFF)
            p(6) = CByte(packetId And &HFF) : packetId += 1
            Buffer.BlockCopy(data, pos, p, 8, n)
            stream.Write(p, 0, p.Length)
            pos += n
        Loop While pos < data.Length
        stream.Flush()
    End Sub

    ' ---- login ----
    Private pendingPacketSize As Integer = 0

    Private Sub Prelogin(w As TokenWriter)
        ' options: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS; then their data
        Dim opts = {New Byte() {11, 0, &HC, &H38, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim off = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            w.B(k) : w.U16BE(off) : w.U16BE(opts(k).Length)
            off += opts(k).Length
        Next
        w.B(&HFF)
        For Each o In opts
            w.Bytes(o)
        Next
    End Sub

    Private Sub Login(msg As Byte(), w As TokenWriter)
        ' Of LOGIN7 only the packet size and the database name are read; the user, password and
        ' other fields are ignored, so any login succeeds.
        Dim requested = BitConverter.ToInt32(msg, 8)
        Dim ib = BitConverter.ToUInt16(msg, 68), cch = BitConverter.ToUInt16(msg, 70)
        Dim name = If(cch > 0, Encoding.Unicode.GetString(msg, ib, cch * 2), "master")
        Try
            ' A database with no file yet is made from the schema script, where SQL Server refuses
            ' a login to a database that does not exist.
            OpenDatabase(name)
        Catch ex As Exception
            w.ErrorToken(4060, 11, "Cannot open database """ & name & """ requested by the login. " & ex.Message)
            w.Done(&HFD, &H2, 0, 0)
            Return
        End Try
        If requested <= 0 Then requested = 4096
        pendingPacketSize = Math.Max(512, Math.Min(32767, requested))
        w.EnvString(1, name, "master")
        w.B(&HE3) : w.U16(8) : w.B(7) : w.B(5) : w.Bytes(Collation) : w.B(0)
        Dim prog = "Microsoft SQL Server"
        w.B(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.B(1) : w.Bytes(New Byte() {&H74, 0, 0, 4}) : w.BVarchar(prog) : w.Bytes(New Byte() {11, 0, &HC, &H38})
        w.EnvString(4, pendingPacketSize.ToString(Inv), "4096")
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub OpenDatabase(name As String)
        Dim file = Program.DatabaseFile(name)
        db = New SqliteConnection("Data Source=" & file & ";Version=3")
        db.Open()
        Program.Exec(db, "PRAGMA busy_timeout=30000")
        dbName = name
    End Sub

    ' Database name of a three-part name -> SQLite schema name (attached on first use).
    Private Function ResolveDb(name As String) As String
        If String.Equals(name, dbName, StringComparison.OrdinalIgnoreCase) Then Return "main"
        If Not attached.Contains(name) Then
            Dim file = Program.DatabaseFile(name)
            Using cmd = db.CreateCommand()
                ' Once another database is attached, a transaction that writes to both is atomic
                ' only per file in SQLite's WAL mode, which Program sets, unlike a cross-database
                ' transaction on SQL Server.
                cmd.CommandText = "ATTACH DATABASE @f AS [" & name & "]"
                cmd.Parameters.Add(New SqliteParameter("@f", file))
                cmd.ExecuteNonQuery()
            End Using
            attached.Add(name)
        End If
        Return "[" & name & "]"
    End Function

    ''' <summary>
    ''' Only an open transaction is rolled back, where SQL Server's reset also drops the session's
    ''' temporary tables and restores its SET options.
    ''' </summary>
    Private Sub ResetConnection()
        If tranCount > 0 Then
            Try
                Program.Exec(db, "ROLLBACK")
            Catch
            End Try
            tranCount = 0
        End If
    End Sub

    ' ---- requests ----
    Private Shared Function SkipAllHeaders(msg As Byte()) As Integer
        If msg.Length >= 4 Then
            Dim total = BitConverter.ToInt32(msg, 0)
            If total >= 4 AndAlso total <= msg.Length Then Return total
        End If
        Return 0
    End Function

    Private Sub Batch(msg As Byte(), w As TokenWriter)
        Dim start = SkipAllHeaders(msg)
        Dim text = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        RunStatements(text, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), w, False)
    End Sub

    Private Sub Rpc(msg As Byte(), w As TokenWriter)
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        Do While r.Remaining > 0
            Dim proc As String, procId = 0
            Dim nameLen = r.U16()
            If nameLen = &HFFFF Then
                procId = r.U16() : proc = ""
            Else
                proc = r.Chars(nameLen)
            End If
            r.U16()   ' option flags
            Dim pars As New List(Of KeyValuePair(Of String, Object))
            Do While r.Remaining > 0 AndAlso r.Peek() <> &H80 AndAlso r.Peek() <> &HFF
                Dim pname = r.Chars(r.U8())
                ' Status flags are skipped and no RETURNVALUE token is sent, so output parameters
                ' come back without a value.
                r.U8()  ' status flags
                pars.Add(New KeyValuePair(Of String, Object)(pname, ReadValue(r)))
            Loop
            If r.Remaining > 0 Then r.U8()  ' batch separator
            Dim more = r.Remaining > 0
            Dim pname2 = proc.ToLowerInvariant().Replace("[", "").Replace("]", "")
            ' Only sp_executesql and sp_reset_connection run; any other procedure, such as a
            ' command of type StoredProcedure, gets error 2812 where SQL Server would run it.
            If procId = 10 OrElse pname2.EndsWith("sp_executesql") Then
                Dim dict As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For k = 2 To pars.Count - 1
                    Dim n = pars(k).Key
                    If Not n.StartsWith("@") Then n = "@" & n
                    dict(n) = pars(k).Value
                Next
                Dim ok = RunStatements(If(pars.Count > 0, CStr(pars(0).Value), ""), dict, w, True)
                w.B(&H79) : w.I32(If(ok, 0, 1))
                w.Done(&HFE, If(more, 1, 0) Or If(ok, 0, 2), 0, 0)
            ElseIf pname2.EndsWith("sp_reset_connection") Then
                ResetConnection()
                w.B(&H79) : w.I32(0)
                w.Done(&HFE, If(more, 1, 0), 0, 0)
            Else
                w.ErrorToken(2812, 16, "Could not find stored procedure '" & If(proc = "", "#" & procId, proc) & "'.")
                w.Done(&HFE, If(more, 1, 0) Or 2, 0, 0)
            End If
        Loop
    End Sub

    Private Sub TransactionRequest(msg As Byte(), w As TokenWriter)
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        Dim req = r.U16()
        Try
            Select Case req
                Case 5  ' begin
                    ' The isolation level byte is read and ignored; every level gets SQLite's
                    ' BEGIN IMMEDIATE.
                    r.U8()
                    Dim name = If(r.Remaining > 0, r.Chars(r.U8()), "")
                    BeginTran(w)
                Case 7, 8  ' commit, rollback
                    Dim name = If(r.Remaining > 0, r.Chars(r.U8()), "")
                    Dim flags = If(r.Remaining > 0, r.U8(), 0)
                    If req = 8 AndAlso name <> "" Then
                        Program.Exec(db, "ROLLBACK TO [" & name & "]")
                    Else
                        Program.Exec(db, If(req = 7, "COMMIT", "ROLLBACK"))
                        tranCount = 0
                        w.B(&HE3) : w.U16(1 + 1 + 1 + 8) : w.B(If(req = 7, 9, 10)) : w.B(0) : w.B(8) : w.I64(tranId)
                        If (flags And 1) <> 0 Then BeginTran(w)
                    End If
                Case 9  ' save
                    Dim name = r.Chars(r.U8())
                    Program.Exec(db, "SAVEPOINT [" & name & "]")
                Case Else
                    Throw New NotSupportedException("Distributed transactions are not supported.")
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            w.ErrorToken(50000, 16, ex.Message)
            w.Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Private Sub BeginTran(w As TokenWriter)
        ' BEGIN IMMEDIATE takes SQLite's single write lock for the whole database, so another
        ' connection's write waits up to the 30 s busy timeout and then fails, where SQL Server
        ' locks only what is touched.
        Program.Exec(db, "BEGIN IMMEDIATE")
        tranCount = 1
        tranId = (CLng(spid) << 32) + (tranId And &HFFFFFFFFL) + 1
        w.B(&HE3) : w.U16(1 + 1 + 8 + 1) : w.B(8) : w.B(8) : w.I64(tranId) : w.B(0)
    End Sub

    ' Runs a batch; returns False after an error (which has been written as an ERROR token).
    Private Function RunStatements(text As String, pars As Dictionary(Of String, Object), w As TokenWriter, inProc As Boolean) As Boolean
        Dim doneToken = If(inProc, &HFF, &HFD)
        Dim lastDone = -1
        Dim ok = True
        For Each raw In TSql.SplitStatements(text)
            Try
                Dim st = TSql.Translate(raw, AddressOf ResolveDb)
                If st Is Nothing Then Continue For
                Dim res = Execute(st, pars)
                Dim curCmd = 0, counted = True
                Select Case st.Verb
                    Case "SELECT", "WITH" : curCmd = &HC1
                    Case "INSERT" : curCmd = &HC3
                    Case "DELETE" : curCmd = &HC4
                    Case "UPDATE" : curCmd = &HC5
                    Case Else : counted = res.Columns IsNot Nothing
                End Select
                If st.Verb = "BEGIN" Then tranCount = 1
                If st.Verb = "COMMIT" OrElse st.Verb = "ROLLBACK" Then tranCount = 0
                Dim count As Long = res.Affected
                If res.Columns IsNot Nothing Then
                    WriteResult(res, w)
                    count = res.Rows.Count
                    If curCmd = 0 Then curCmd = &HC1
                End If
                lastDone = w.Length
                w.Done(doneToken, 1 Or If(counted, &H10, 0), curCmd, If(counted, count, 0))
            Catch ex As Exception
                ' Every error is number 50000, class 16, so code that tests SqlException.Number,
                ' for instance 2627 for a duplicate key, sees 50000 here.
                w.ErrorToken(50000, 16, Regex.Replace(ex.Message, "\s+", " ").Trim())
                lastDone = w.Length
                w.Done(doneToken, 2 Or If(inProc, 1, 0), 0, 0)
                ok = False
                ' The first error ends the batch, while SQL Server goes on with the later
                ' statements after most statement-level errors.
                Exit For
            End Try
        Next
        If inProc Then Return ok
        If lastDone < 0 Then
            w.Done(&HFD, 0, 0, 0)
        Else
            w.ClearMore(lastDone)
        End If
        Return ok
    End Function

    ' ---- SQLite ----
    Private Class Result
        Public Columns As String()
        Public Decl As String()
        Public Rows As New List(Of Object())
        Public Affected As Long
    End Class

    Private Function Execute(st As Statement, pars As Dictionary(Of String, Object)) As Result
        Dim res As New Result
        Using cmd = db.CreateCommand()
            cmd.CommandText = st.Sql
            For Each n In st.Params
                Dim v As Object = Nothing
                If Not pars.TryGetValue(n, v) Then Throw New Exception("Must declare the scalar variable """ & n & """.")
                cmd.Parameters.Add(New SqliteParameter(n, ToSqlite(v)))
            Next
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount > 0 Then
                    Dim n = rd.FieldCount
                    ReDim res.Columns(n - 1)
                    ReDim res.Decl(n - 1)
                    For k = 0 To n - 1
                        res.Columns(k) = rd.GetName(k)
                        res.Decl(k) = rd.GetDataTypeName(k)
                    Next
                    While rd.Read()
                        Dim row(n - 1) As Object
                        For k = 0 To n - 1
                            Try
                                row(k) = rd.GetValue(k)
                            Catch ex As Exception
                                row(k) = DBNull.Value
                            End Try
                        Next
                        res.Rows.Add(row)
                    End While
                End If
                res.Affected = Math.Max(0, rd.RecordsAffected)
            End Using
        End Using
        Return res
    End Function

    Private Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        ' DateTime parameters become text that compares as strings; Decimal and Single become
        ' double, so a decimal with more than about 15 significant digits loses some, unlike SQL
        ' Server's exact decimal.
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer Then Return CLng(v)
        Return v
    End Function

    ' ---- results ----
    Private Enum Kind
        None = 0 : I1 : I2 : I4 : I8 : Bit : F4 : F8 : Dt : Money : Str : Bin
    End Enum

    Private Shared Function KindOfDecl(decl As String) As Kind
        Dim d = If(decl, "").ToLowerInvariant()
        Dim p = d.IndexOf("("c)
        If p >= 0 Then d = d.Substring(0, p)
        Select Case d.Trim()
            ' Integer values come back as bigint unless the column is declared int, smallint or
            ' tinyint, so GetInt32 on COUNT(*) fails here, while SQL Server's COUNT is int.
            Case "bigint", "integer", "int8" : Return Kind.I8
            Case "int", "int4", "mediumint" : Return Kind.I4
            Case "smallint" : Return Kind.I2
            Case "tinyint" : Return Kind.I1
            Case "bit", "boolean" : Return Kind.Bit
            Case "real" : Return Kind.F4
            Case "float", "double" : Return Kind.F8
            ' date and datetime2 columns reach the client as datetime, so a datetime2 value is
            ' rounded to steps of 1/300 s.
            Case "datetime", "date", "smalldatetime", "datetime2", "timestamp" : Return Kind.Dt
            ' decimal and numeric columns are sent as money: values are rounded to four decimal
            ' places, and a value beyond money's range turns the column into text, where SQL
            ' Server keeps the declared precision and scale.
            Case "money", "smallmoney", "decimal", "numeric" : Return Kind.Money
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "clob", "string" : Return Kind.Str
            Case "blob", "varbinary", "binary", "image" : Return Kind.Bin
        End Select
        Return Kind.None
    End Function

    Private Shared Function KindOfValue(v As Object) As Kind
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Boolean Then Return Kind.I8
        If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return Kind.F8
        If TypeOf v Is DateTime Then Return Kind.Dt
        If TypeOf v Is Byte() Then Return Kind.Bin
        Return Kind.Str
    End Function

    Private Shared Function Convert1(v As Object, k As Kind) As Object
        Select Case k
            Case Kind.I1 : Return Convert.ToByte(v, Inv)
            Case Kind.I2 : Return Convert.ToInt16(v, Inv)
            Case Kind.I4 : Return Convert.ToInt32(v, Inv)
            Case Kind.I8 : Return Convert.ToInt64(v, Inv)
            Case Kind.Bit
                If TypeOf v Is String Then Return CStr(v) = "1" OrElse CStr(v).ToLowerInvariant() = "true"
                Return Convert.ToBoolean(v, Inv)
            Case Kind.F4 : Return Convert.ToSingle(v, Inv)
            Case Kind.F8 : Return Convert.ToDouble(v, Inv)
            Case Kind.Money
                Dim d = Convert.ToDecimal(v, Inv)
                If Math.Abs(d) > 922337203685477D Then Throw New OverflowException()
                Return d
            Case Kind.Dt
                If TypeOf v Is DateTime Then Return v
                Return DateTime.Parse(CStr(v), Inv, DateTimeStyles.None)
            Case Kind.Bin
                If TypeOf v Is Byte() Then Return v
                Return Encoding.UTF8.GetBytes(CStr(v))
            Case Else
                If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
                If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
                If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
                If TypeOf v Is Byte() Then Return Convert.ToBase64String(CType(v, Byte()))
                Return Convert.ToString(v, Inv)
        End Select
    End Function

    Private Sub WriteResult(res As Result, w As TokenWriter)
        Dim n = res.Columns.Length
        Dim kinds(n - 1) As Kind, maxLen(n - 1) As Integer
        For c = 0 To n - 1
            Dim k = KindOfDecl(res.Decl(c))
            If k = Kind.None Then
                For Each row In res.Rows
                    If TypeOf row(c) Is DBNull Then Continue For
                    Dim vk = KindOfValue(row(c))
                    If k = Kind.None Then
                        k = vk
                    ElseIf k <> vk Then
                        k = If((k = Kind.I8 OrElse k = Kind.F8) AndAlso (vk = Kind.I8 OrElse vk = Kind.F8), Kind.F8, Kind.Str)
                    End If
                Next
                If k = Kind.None Then k = Kind.Str
            End If
            ' convert the column; a value that does not fit turns the column into text
            For pass = 1 To 2
                Dim failed = False
                For Each row In res.Rows
                    If TypeOf row(c) Is DBNull Then Continue For
                    Try
                        row(c) = Convert1(row(c), k)
                    Catch ex As Exception
                        failed = True
                        Exit For
                    End Try
                Next
                If Not failed Then Exit For
                k = Kind.Str
            Next
            kinds(c) = k
            For Each row In res.Rows
                If k = Kind.Str AndAlso TypeOf row(c) Is String Then maxLen(c) = Math.Max(maxLen(c), CStr(row(c)).Length)
                If k = Kind.Bin AndAlso TypeOf row(c) Is Byte() Then maxLen(c) = Math.Max(maxLen(c), CType(row(c), Byte()).Length)
            Next
        Next
        ' COLMETADATA
        w.B(&H81) : w.U16(n)
        Dim plp(n - 1) As Boolean
        For c = 0 To n - 1
            w.U32(0) : w.U16(&H9)
            Select Case kinds(c)
                Case Kind.I1 : w.B(&H26) : w.B(1)
                Case Kind.I2 : w.B(&H26) : w.B(2)
                Case Kind.I4 : w.B(&H26) : w.B(4)
                Case Kind.I8 : w.B(&H26) : w.B(8)
                Case Kind.Bit : w.B(&H68) : w.B(1)
                Case Kind.F4 : w.B(&H6D) : w.B(4)
                Case Kind.F8 : w.B(&H6D) : w.B(8)
                Case Kind.Dt : w.B(&H6F) : w.B(8)
                Case Kind.Money : w.B(&H6E) : w.B(8)
                Case Kind.Str
                    plp(c) = maxLen(c) > 4000
                    ' Every text column, varchar included, is sent as nvarchar.
                    w.B(&HE7) : w.U16(If(plp(c), &HFFFF, 8000)) : w.Bytes(Collation)
                Case Kind.Bin
                    plp(c) = maxLen(c) > 8000
                    w.B(&HA5) : w.U16(If(plp(c), &HFFFF, 8000))
            End Select
            Dim name = If(res.Columns(c), "")
            If name.Length > 128 Then name = name.Substring(0, 128)
            w.BVarchar(name)
        Next
        ' ROWs
        For Each row In res.Rows
            w.B(&HD1)
            For c = 0 To n - 1
                Dim v = row(c)
                Dim isNull = TypeOf v Is DBNull
                Select Case kinds(c)
                    Case Kind.I1 : If isNull Then w.B(0) Else w.B(1) : w.B(CByte(v))
                    Case Kind.I2 : If isNull Then w.B(0) Else w.B(2) : w.I16(CShort(v))
                    Case Kind.I4 : If isNull Then w.B(0) Else w.B(4) : w.I32(CInt(v))
                    Case Kind.I8 : If isNull Then w.B(0) Else w.B(8) : w.I64(CLng(v))
                    Case Kind.Bit : If isNull Then w.B(0) Else w.B(1) : w.B(If(CBool(v), 1, 0))
                    Case Kind.F4 : If isNull Then w.B(0) Else w.B(4) : w.Bytes(BitConverter.GetBytes(CSng(v)))
                    Case Kind.F8 : If isNull Then w.B(0) Else w.B(8) : w.Bytes(BitConverter.GetBytes(CDbl(v)))
                    Case Kind.Dt
                        If isNull Then
                            w.B(0)
                        Else
                            Dim d = CDate(v)
                            Dim days = CInt((d.Date - BaseDate).TotalDays)
                            Dim t300 = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                            If t300 >= 25920000 Then days += 1 : t300 = 0
                            w.B(8) : w.I32(days) : w.U32(CUInt(t300))
                        End If
                    Case Kind.Money
                        If isNull Then
                            w.B(0)
                        Else
                            Dim scaled = CLng(Decimal.Round(CDec(v) * 10000D))
                            w.B(8) : w.I32(CInt(scaled >> 32)) : w.U32(CUInt(scaled And &HFFFFFFFFL))
                        End If
                    Case Kind.Str, Kind.Bin
                        Dim bytes As Byte() = Nothing
                        If Not isNull Then bytes = If(kinds(c) = Kind.Str, Encoding.Unicode.GetBytes(CStr(v)), CType(v, Byte()))
                        If plp(c) Then
                            If isNull Then
                                w.I64(-1)
                            Else
                                w.I64(bytes.Length)
                                If bytes.Length > 0 Then w.U32(CUInt(bytes.Length)) : w.Bytes(bytes)
                                w.U32(0)
                            End If
                        ElseIf isNull Then
                            w.U16(&HFFFF)
                        Else
                            w.U16(bytes.Length) : w.Bytes(bytes)
                        End If
                End Select
            Next
        Next
    End Sub

    ' ---- RPC parameter values ----
    Private Function ReadValue(r As TdsReader) As Object
        Dim t = r.U8()
        Select Case t
            Case &H30 : Return CLng(r.U8())
            Case &H34 : Return CLng(r.I16())
            Case &H38 : Return CLng(r.I32())
            Case &H7F : Return r.I64()
            Case &H32 : Return r.U8() <> 0
            Case &H3B : Return CDbl(r.F4())
            Case &H3E : Return r.F8()
            Case &H3C : Return Money8(r)
            Case &H7A : Return CDec(r.I32()) / 10000D
            Case &H3D : Return DateTime8(r)
            Case &H3A : Return BaseDate.AddDays(r.U16()).AddMinutes(r.U16())
        End Select
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24   ' INTN, BITN, FLTN, MONEYN, DATETIMN, GUID
                r.U8()
                Dim l = r.U8()
                If l = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        Select Case l
                            Case 1 : Return CLng(r.U8())
                            Case 2 : Return CLng(r.I16())
                            Case 4 : Return CLng(r.I32())
                            Case Else : Return r.I64()
                        End Select
                    Case &H68 : Return r.U8() <> 0
                    Case &H6D : Return If(l = 4, CDbl(r.F4()), r.F8())
                    Case &H6E : Return If(l = 4, CDec(r.I32()) / 10000D, Money8(r))
                    Case &H6F
                        If l = 4 Then Return BaseDate.AddDays(r.U16()).AddMinutes(r.U16())
                        Return DateTime8(r)
                    ' uniqueidentifier parameters are kept as strings and such a column comes back
                    ' as text, so GetGuid fails on it where SQL Server returns a Guid.
                    Case Else : Return New Guid(r.Take(l)).ToString()
                End Select
            Case &H6A, &H6C   ' DECIMALN, NUMERICN
                r.U8()
                r.U8()
                Dim scale = r.U8()
                Dim l = r.U8()
                If l = 0 Then Return DBNull.Value
                Dim positive = r.U8() = 1
                Dim mag = r.Take(l - 1)
                Dim m(15) As Byte
                Buffer.BlockCopy(mag, 0, m, 0, mag.Length)
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), Not positive, CByte(scale))
            Case &H28   ' DATEN
                Dim l = r.U8()
                If l = 0 Then Return DBNull.Value
                Return DateTime.MinValue.AddDays(Date3(r))
            Case &H29, &H2A, &H2B   ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = r.U8()
                Dim l = r.U8()
                If l = 0 Then Return DBNull.Value
                Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim tb = r.Take(tl)
                Dim units As Long = 0
                For k = tl - 1 To 0 Step -1
                    units = (units << 8) Or tb(k)
                Next
                Dim ticks = units * CLng(Math.Pow(10, 7 - scale))
                If t = &H29 Then Return New DateTime(ticks)
                Dim d = DateTime.MinValue.AddDays(Date3(r)).AddTicks(ticks)
                If t = &H2B Then d = d.AddMinutes(r.I16())
                Return d
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD   ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLen = r.U16()
                If t <> &HA5 AndAlso t <> &HAD Then r.Take(5)
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim l = r.U16()
                    data = If(l = &HFFFF, Nothing, r.Take(l))
                End If
                If data Is Nothing Then Return DBNull.Value
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(data)
                If t = &HA7 OrElse t = &HAF Then Return Ansi.GetString(data)
                Return data
            Case &H23, &H63, &H22   ' text, ntext, image
                r.I32()
                If t <> &H22 Then r.Take(5)
                Dim l = r.I32()
                If l = -1 Then Return DBNull.Value
                Dim data = r.Take(l)
                If t = &H63 Then Return Encoding.Unicode.GetString(data)
                If t = &H23 Then Return Ansi.GetString(data)
                Return data
        End Select
        ' Other types, such as xml, table-valued or user-defined parameters, are refused here,
        ' though SQL Server accepts them.
        Throw New NotSupportedException("Unsupported parameter type 0x" & t.ToString("X2") & ".")
    End Function

    Private Shared Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.I64()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim l = r.I32()
            If l = 0 Then Exit Do
            Dim b = r.Take(l)
            ms.Write(b, 0, b.Length)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Money8(r As TdsReader) As Decimal
        Dim hi = CLng(r.I32()), lo = CLng(r.U32())
        Return CDec((hi << 32) Or lo) / 10000D
    End Function

    Private Shared Function DateTime8(r As TdsReader) As DateTime
        Dim days = r.I32()
        Dim t300 = r.U32()
        Return BaseDate.AddDays(days).AddTicks(CLng(Math.Round(t300 * TimeSpan.TicksPerSecond / 300.0 / 10000)) * 10000)
    End Function

    Private Shared Function Date3(r As TdsReader) As Integer
        Dim b = r.Take(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function
End Class

' Little-endian reader over a request.
Public Class TdsReader
    Private ReadOnly buf As Byte()
    Private pos As Integer
    Public Sub New(b As Byte(), start As Integer)
        buf = b
        pos = start
    End Sub
    Public ReadOnly Property Remaining As Integer
        Get
            Return buf.Length - pos
        End Get
    End Property
    Public Function Peek() As Integer
        Return buf(pos)
    End Function
    Public Function Take(n As Integer) As Byte()
        If n < 0 OrElse pos + n > buf.Length Then Throw New InvalidDataException("Truncated TDS request.")
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(buf, pos, b, 0, n)
        pos += n
        Return b
    End Function
    Public Function U8() As Integer
        Return Take(1)(0)
    End Function
    Public Function U16() As Integer
        Return BitConverter.ToUInt16(Take(2), 0)
    End Function
    Public Function I16() As Short
        Return BitConverter.ToInt16(Take(2), 0)
    End Function
    Public Function I32() As Integer
        Return BitConverter.ToInt32(Take(4), 0)
    End Function
    Public Function U32() As UInteger
        Return BitConverter.ToUInt32(Take(4), 0)
    End Function
    Public Function I64() As Long
        Return BitConverter.ToInt64(Take(8), 0)
    End Function
    Public Function F4() As Single
        Return BitConverter.ToSingle(Take(4), 0)
    End Function
    Public Function F8() As Double
        Return BitConverter.ToDouble(Take(8), 0)
    End Function
    Public Function Chars(n As Integer) As String
        Return Encoding.Unicode.GetString(Take(n * 2))
    End Function
End Class

' Builds a token stream.
Public Class TokenWriter
    Private ReadOnly ms As New MemoryStream
    Public ReadOnly Property Length As Integer
        Get
            Return CInt(ms.Length)
        End Get
    End Property
    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function
    Public Sub B(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub Bytes(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub
    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Public Sub U16BE(v As Integer)
        B(v >> 8) : B(v)
    End Sub
    Public Sub I16(v As Short)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub U32(v As UInteger)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub BVarchar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub EnvString(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2)
        B(type) : BVarchar(newValue) : BVarchar(oldValue)
    End Sub
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub
    ' Clears DONE_MORE on the DONE token written at pos.
    Public Sub ClearMore(pos As Integer)
        Dim b = ms.GetBuffer()
        b(pos + 1) = CByte(b(pos + 1) And Not 1)
    End Sub
    Public Sub ErrorToken(number As Integer, cls As Integer, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        ' State and line number are always 1, the procedure name is empty and the server name is
        ' fixed.
        Dim server = "EVRADEX"
        B(&HAA) : U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        I32(number) : B(1) : B(cls)
        U16(message.Length) : Bytes(Encoding.Unicode.GetBytes(message))
        BVarchar(server) : B(0) : I32(1)
    End Sub
End Class
