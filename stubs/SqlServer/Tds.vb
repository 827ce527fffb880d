' Stand-in for Microsoft SQL Server (part of SqlServerStub, a TDS server on SQLite).
' The TDS protocol (MS-TDS, version 7.4) as SqlClient speaks it: PRELOGIN, LOGIN7, SQL batches, RPC calls
' (sp_executesql), attention and transaction manager requests; answers with COLMETADATA, ROW, DONE, ERROR.
Imports System.IO
Imports System.Net.Sockets

Public Class TdsWriter
    Private ReadOnly ms As New MemoryStream()

    Public ReadOnly Property Length As Long
        Get
            Return ms.Length
        End Get
    End Property

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    Public Sub Clear()
        ms.SetLength(0)
    End Sub

    Public Sub U8(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub

    Public Sub U16BE(v As Integer)
        U8(v >> 8) : U8(v)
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

    Public Sub Bytes(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub

    Public Sub UInt(v As ULong, count As Integer)
        For i = 0 To count - 1
            U8(CInt((v >> (8 * i)) And &HFFUL))
        Next
    End Sub

    ' B_VARCHAR: length in characters (1 byte) + UCS-2
    Public Sub BVarChar(s As String)
        If s Is Nothing Then s = ""
        If s.Length > 255 Then s = s.Substring(0, 255)
        U8(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' US_VARCHAR: length in characters (2 bytes) + UCS-2
    Public Sub USVarChar(s As String)
        If s Is Nothing Then s = ""
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
End Class

Public Class TdsConnection
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly eng As Engine
    Private session As Session
    Private packetSize As Integer = 4096
    Private tdsVersion As UInteger = &H74000004UI
    Private ReadOnly remote As String

    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private Const TokColMetadata As Byte = &H81
    Private Const TokRow As Byte = &HD1
    Private Const TokDone As Byte = &HFD
    Private Const TokDoneProc As Byte = &HFE
    Private Const TokDoneInProc As Byte = &HFF
    Private Const TokError As Byte = &HAA
    Private Const TokInfo As Byte = &HAB
    Private Const TokEnvChange As Byte = &HE3
    Private Const TokLoginAck As Byte = &HAD
    Private Const TokReturnStatus As Byte = &H79

    Public Sub New(client As TcpClient, eng As Engine)
        Me.client = client
        Me.eng = eng
        Me.stream = client.GetStream()
        Me.remote = client.Client.RemoteEndPoint.ToString()
        client.NoDelay = True
    End Sub

    Public Sub Run()
        Try
            While True
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit While
                Select Case type
                    Case 18 : HandlePrelogin(msg)
                    Case 16
                        If Not HandleLogin(msg) Then Exit While
                    Case 1 : HandleBatch(msg)
                    Case 3 : HandleRpc(msg)
                    Case 6 : HandleAttention()
                    Case 14 : HandleTranManager(msg)
                    ' Message types that this Select does not handle get an error token here. That
                    ' includes bulk load data, as sent by SqlBulkCopy, and
                    ' integrated-authentication messages, both of which SQL Server accepts.
                    Case Else
                        Dim w As New TdsWriter()
                        WriteError(w, 50000, "TDS packet type " & type & " is not supported by this SQL Server stand-in.", 16)
                        WriteDone(w, TokDone, &H2, 0, 0)
                        Send(w)
                End Select
            End While
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection " & remote & ": " & ex.ToString())
        Finally
            If session IsNot Nothing Then
                Try
                    session.Dispose()
                Catch
                End Try
            End If
            Try
                client.Close()
            Catch
            End Try
            If Program.Verbose Then Console.Error.WriteLine("connection " & remote & " closed")
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' Packets
    ' ---------------------------------------------------------------------------------------------

    Private Function ReadExact(buf As Byte(), offset As Integer, count As Integer) As Boolean
        While count > 0
            Dim n = stream.Read(buf, offset, count)
            If n <= 0 Then Return False
            offset += n : count -= n
        End While
        Return True
    End Function

    ' One message (all packets up to the one with END OF MESSAGE).
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim header(7) As Byte
        Dim firstPacket = True
        While True
            If Not ReadExact(header, 0, 8) Then Return Nothing
            type = header(0)
            Dim status = header(1)
            ' RESETCONNECTION (a pooled connection is reused): session settings back to their defaults
            If firstPacket AndAlso (status And &H18) <> 0 AndAlso session IsNot Nothing Then session.Reset((status And &H8) <> 0)
            firstPacket = False
            Dim len = (CInt(header(2)) << 8) Or header(3)
            If len < 8 Then Throw New IOException("bad TDS packet length")
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadExact(body, 0, len - 8) Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (status And 1) <> 0 Then Exit While
        End While
        Return ms.ToArray()
    End Function

    Private Sub Send(w As TdsWriter, Optional type As Byte = 4)
        Dim data = w.ToArray()
        Dim maxBody = packetSize - 8
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim n = Math.Min(maxBody, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = type
            pkt(1) = CByte(If(last, 1, 0))
            pkt(2) = CByte((n + 8) >> 8)
            pkt(3) = CByte((n + 8) And &HFF)
            pkt(4) = 0 : pkt(5) = 0
            pkt(6) = CByte(packetId And &HFF)
            pkt(7) = 0
            Array.Copy(data, offset, pkt, 8, n)
            stream.Write(pkt, 0, pkt.Length)
            offset += n
            packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' PRELOGIN and LOGIN7
    ' ---------------------------------------------------------------------------------------------

    Private Sub HandlePrelogin(msg As Byte())
        ' options: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off)
        Dim opts As New List(Of Tuple(Of Byte, Byte()))
        opts.Add(Tuple.Create(CByte(0), New Byte() {13, 0, &H7, &HD0, 0, 0}))
        ' Declaring encryption unsupported means the client has to connect with encryption turned
        ' off. A connection string that requires encryption fails against this stub, whereas SQL
        ' Server can negotiate TLS.
        opts.Add(Tuple.Create(CByte(1), New Byte() {2}))
        opts.Add(Tuple.Create(CByte(2), New Byte() {0}))
        opts.Add(Tuple.Create(CByte(3), New Byte() {}))
        opts.Add(Tuple.Create(CByte(4), New Byte() {0}))
        Dim w As New TdsWriter()
        Dim offset = opts.Count * 5 + 1
        For Each o In opts
            w.U8(o.Item1)
            w.U16BE(offset)
            w.U16BE(o.Item2.Length)
            offset += o.Item2.Length
        Next
        w.U8(&HFF)
        For Each o In opts
            w.Bytes(o.Item2)
        Next
        Send(w)
    End Sub

    Private Shared Function ReadUcs2(msg As Byte(), pos As Integer, chars As Integer) As String
        If chars <= 0 OrElse pos + chars * 2 > msg.Length Then Return ""
        Return Encoding.Unicode.GetString(msg, pos, chars * 2)
    End Function

    Private Function HandleLogin(msg As Byte()) As Boolean
        Dim clientVersion = BitConverter.ToUInt32(msg, 4)
        Dim reqPacket = BitConverter.ToInt32(msg, 8)
        Dim field = Function(idx As Integer) As String
                        Dim off = BitConverter.ToUInt16(msg, 36 + idx * 4)
                        Dim len = BitConverter.ToUInt16(msg, 38 + idx * 4)
                        Return ReadUcs2(msg, off, len)
                    End Function
        Dim user = field(1)
        Dim pwOff = BitConverter.ToUInt16(msg, 44)
        Dim pwLen = BitConverter.ToUInt16(msg, 46)
        Dim pw(pwLen * 2 - 1) As Byte
        For i = 0 To pwLen * 2 - 1
            Dim b = msg(pwOff + i) Xor &HA5
            pw(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim password = Encoding.Unicode.GetString(pw)
        Dim appName = field(3)
        Dim database = field(8)
        ' Any database name in LOGIN7 is accepted and announced without checking, and an empty one
        ' falls back to the translator's name. SQL Server instead fails the login when the
        ' requested database does not exist or cannot be opened.
        If String.IsNullOrEmpty(database) Then database = Translator.DatabaseName
        If clientVersion < &H74000004UI AndAlso clientVersion >= &H70000000UI Then tdsVersion = clientVersion
        Dim w As New TdsWriter()
        ' Only the single login configured in Program is accepted, with the name compared
        ' case-insensitively and the password compared exactly. SQL Server checks against its own
        ' logins.
        If Not String.Equals(user, Program.LoginUser, StringComparison.OrdinalIgnoreCase) OrElse password <> Program.LoginPassword Then
            WriteError(w, 18456, "Login failed for user '" & user & "'.", 14)
            WriteDone(w, TokDone, &H2, 0, 0)
            Send(w)
            Console.Error.WriteLine("login failed for user '" & user & "' from " & remote)
            Return False
        End If
        If reqPacket >= 512 AndAlso reqPacket <= 32767 Then packetSize = reqPacket
        WriteEnvChange(w, 1, database, "master")
        WriteInfo(w, 5701, "Changed database context to '" & database & "'.")
        ' The collation sent is always this fixed one, whereas SQL Server reports its configured
        ' default collation.
        WriteEnvChangeBytes(w, 7, Collation, New Byte() {})
        ' The language is always reported as us_english, and the language field of LOGIN7 is
        ' ignored. SQL Server honours a requested language.
        WriteEnvChange(w, 2, "us_english", "")
        ' LOGINACK
        Dim la As New TdsWriter()
        la.U8(1)
        la.U8(CInt(tdsVersion >> 24)) : la.U8(CInt((tdsVersion >> 16) And &HFF)) : la.U8(CInt((tdsVersion >> 8) And &HFF)) : la.U8(CInt(tdsVersion And &HFF))
        la.BVarChar("Microsoft SQL Server")
        la.U8(13) : la.U8(0) : la.U8(&H7) : la.U8(&HD0)
        Dim body = la.ToArray()
        w.U8(TokLoginAck)
        w.U16(body.Length)
        w.Bytes(body)
        WriteEnvChange(w, 4, packetSize.ToString(), "4096")
        WriteDone(w, TokDone, 0, 0, 0)
        Send(w)
        SyncLock Engine.Gate
            session = New Session(eng)
        End SyncLock
        If Program.Verbose Then Console.Error.WriteLine("login '" & user & "' (" & appName & ") from " & remote & ", TDS " & clientVersion.ToString("X8") & ", packet size " & packetSize)
        Return True
    End Function

    ' ---------------------------------------------------------------------------------------------
    ' Tokens
    ' ---------------------------------------------------------------------------------------------

    Private Sub WriteEnvChange(w As TdsWriter, type As Byte, newValue As String, oldValue As String)
        Dim b As New TdsWriter()
        b.U8(type)
        b.BVarChar(newValue)
        b.BVarChar(oldValue)
        Dim body = b.ToArray()
        w.U8(TokEnvChange)
        w.U16(body.Length)
        w.Bytes(body)
    End Sub

    Private Sub WriteEnvChangeBytes(w As TdsWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        Dim b As New TdsWriter()
        b.U8(type)
        b.U8(newValue.Length) : b.Bytes(newValue)
        b.U8(oldValue.Length) : b.Bytes(oldValue)
        Dim body = b.ToArray()
        w.U8(TokEnvChange)
        w.U16(body.Length)
        w.Bytes(body)
    End Sub

    Private Sub WriteMessage(w As TdsWriter, token As Byte, number As Integer, text As String, severity As Byte)
        Dim b As New TdsWriter()
        b.I32(number)
        b.U8(1) ' state
        b.U8(severity)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        b.USVarChar(text)
        ' Every message carries a fixed server name, an empty procedure name and line number 1,
        ' with the state fixed at 1 above. SQL Server reports the actual server, procedure and
        ' line of the failing statement.
        b.BVarChar("SqlServerStub")
        b.BVarChar("")
        b.I32(1)
        Dim body = b.ToArray()
        w.U8(token)
        w.U16(body.Length)
        w.Bytes(body)
    End Sub

    Private Sub WriteError(w As TdsWriter, number As Integer, text As String, severity As Byte)
        WriteMessage(w, TokError, number, text, severity)
    End Sub

    Private Sub WriteInfo(w As TdsWriter, number As Integer, text As String)
        WriteMessage(w, TokInfo, number, text, 0)
    End Sub

    Private Shared Sub WriteDone(w As TdsWriter, token As Byte, status As Integer, curCmd As Integer, count As Long)
        w.U8(token)
        w.U16(status)
        w.U16(curCmd)
        w.I64(count)
    End Sub

    ' Collects the output of a batch or RPC as tokens.
    Private Class TokenSink
        Implements IResultSink
        Public ReadOnly W As New TdsWriter()
        Public DoneToken As Byte = TokDone
        Public Conn As TdsConnection

        Public Sub ResultSet(columns As List(Of ResultColumn), rows As List(Of Object())) Implements IResultSink.ResultSet
            TdsConnection.WriteResult(W, columns, rows)
        End Sub

        Public Sub Done(count As Long, hasCount As Boolean, curCmd As UShort) Implements IResultSink.Done
            WriteDone(W, DoneToken, &H1 Or If(hasCount, &H10, 0), curCmd, If(hasCount, count, 0))
        End Sub

        Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte()) Implements IResultSink.EnvChange
            Conn.WriteEnvChangeBytes(W, type, newValue, oldValue)
        End Sub
    End Class

    ' ---------------------------------------------------------------------------------------------
    ' SQL batch, RPC, attention, transactions
    ' ---------------------------------------------------------------------------------------------

    Private Function SkipAllHeaders(msg As Byte()) As Integer
        If msg.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(msg, 0)
        ' ALL_HEADERS is present from TDS 7.2 on; its total length includes itself
        If total >= 4 AndAlso total <= msg.Length AndAlso total <= 1024 Then
            If total >= 22 OrElse total = 4 Then Return total
            Dim hl = If(total >= 8, BitConverter.ToInt32(msg, 4), 0)
            If hl > 0 AndAlso hl <= total - 4 Then Return total
        End If
        Return 0
    End Function

    Private Sub HandleBatch(msg As Byte())
        If session Is Nothing Then Throw New IOException("batch before login")
        Dim pos = SkipAllHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, pos, msg.Length - pos)
        If Program.Verbose Then Console.Error.WriteLine("batch: " & sql)
        Dim sink As New TokenSink With {.Conn = Me}
        Try
            session.ExecuteBatch(sql, Nothing, sink)
            WriteDone(sink.W, TokDone, 0, 0, 0)
        Catch ex As Exception
            Dim te = If(TryCast(ex, TsqlException), Session.MapError(ex))
            If Program.Verbose OrElse Not TypeOf ex Is TsqlException Then Console.Error.WriteLine("error " & te.Number & ": " & te.Message & If(TypeOf ex Is TsqlException, "", vbLf & ex.ToString()))
            WriteError(sink.W, te.Number, te.Message, te.Severity)
            WriteDone(sink.W, TokDone, &H2, 0, 0)
        End Try
        Send(sink.W)
    End Sub

    Private Sub HandleAttention()
        Dim w As New TdsWriter()
        WriteDone(w, TokDone, &H20, 0, 0)
        Send(w)
    End Sub

    Private Sub HandleTranManager(msg As Byte())
        Dim pos = SkipAllHeaders(msg)
        Dim kind = BitConverter.ToUInt16(msg, pos)
        Dim sink As New TokenSink With {.Conn = Me}
        Try
            session.TranRequest(kind, sink)
            WriteDone(sink.W, TokDone, 0, 0, 0)
        Catch ex As Exception
            Dim te = If(TryCast(ex, TsqlException), Session.MapError(ex))
            WriteError(sink.W, te.Number, te.Message, te.Severity)
            WriteDone(sink.W, TokDone, &H2, 0, 0)
        End Try
        Send(sink.W)
    End Sub

    Private Class TypeInfo
        Public Type As Byte
        Public MaxLen As Integer
        Public Precision As Integer
        Public Scale As Integer
        Public Plp As Boolean
    End Class

    Private Sub HandleRpc(msg As Byte())
        If session Is Nothing Then Throw New IOException("RPC before login")
        Dim pos = SkipAllHeaders(msg)
        Dim sink As New TokenSink With {.Conn = Me, .DoneToken = TokDoneInProc}
        Dim first = True
        While pos < msg.Length
            If Not first Then
                ' batch separator between RPC calls
                If msg(pos) = &HFF OrElse msg(pos) = &H80 OrElse msg(pos) = &HFE Then pos += 1
                If pos >= msg.Length Then Exit While
            End If
            first = False
            Dim procName As String
            Dim nameLen = BitConverter.ToUInt16(msg, pos) : pos += 2
            If nameLen = &HFFFF Then
                Dim procId = BitConverter.ToUInt16(msg, pos) : pos += 2
                Select Case procId
                    Case 10 : procName = "sp_executesql"
                    Case 13 : procName = "sp_prepexec"
                    Case Else : procName = "proc #" & procId
                End Select
            Else
                procName = ReadUcs2(msg, pos, nameLen) : pos += nameLen * 2
            End If
            pos += 2 ' option flags
            Dim params As New List(Of ParamValue)
            Dim parseError As Exception = Nothing
            Try
                While pos < msg.Length AndAlso msg(pos) <> &HFF AndAlso msg(pos) <> &H80 AndAlso msg(pos) <> &HFE
                    Dim pnLen = msg(pos) : pos += 1
                    Dim pname = ReadUcs2(msg, pos, pnLen) : pos += pnLen * 2
                    pos += 1 ' status flags
                    Dim ti = ReadTypeInfo(msg, pos)
                    Dim value = ReadValue(msg, pos, ti)
                    params.Add(New ParamValue With {.Name = pname.TrimStart("@"c), .Type = ClrTypeOf(ti), .Value = value})
                End While
            Catch ex As Exception
                parseError = ex
                pos = msg.Length
            End Try
            Dim more = pos < msg.Length
            Try
                If parseError IsNot Nothing Then Throw New TsqlException(8016, "The incoming RPC request could not be read: " & parseError.Message)
                Dim pn = procName.ToLowerInvariant().Replace("[", "").Replace("]", "")
                If pn.StartsWith("sys.") Then pn = pn.Substring(4)
                If pn.StartsWith("dbo.") Then pn = pn.Substring(4)
                ' Only sp_executesql runs here. Every other procedure, including sp_prepexec,
                ' which is named above, gets error 2812, whereas SQL Server executes it.
                If pn <> "sp_executesql" Then Throw New TsqlException(2812, "Could not find stored procedure '" & procName & "'.")
                If params.Count = 0 Then Throw New TsqlException(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
                Dim sql = Convert.ToString(params(0).Value)
                ' The second parameter, the @params declaration string, is skipped unread, and
                ' each parameter's type comes from its TDS type info instead. A declaration that
                ' does not match the sent parameters therefore raises no error here, unlike SQL
                ' Server.
                Dim userParams = params.Skip(2).ToList()
                If Program.Verbose Then
                    Console.Error.WriteLine("rpc: " & sql)
                    For Each p In userParams
                        Console.Error.WriteLine("   @" & p.Name & " " & If(p.Type Is Nothing, "?", p.Type.ToString()) & " = " & If(TypeOf p.Value Is DBNull, "NULL", Values.ToText(p.Value)))
                    Next
                End If
                session.ExecuteBatch(sql, userParams, sink)
                sink.W.U8(TokReturnStatus) : sink.W.I32(0)
                WriteDone(sink.W, TokDoneProc, If(more, &H1, 0), 0, 0)
            Catch ex As Exception
                Dim te = If(TryCast(ex, TsqlException), Session.MapError(ex))
                If Program.Verbose OrElse Not TypeOf ex Is TsqlException Then Console.Error.WriteLine("error " & te.Number & ": " & te.Message & If(TypeOf ex Is TsqlException, "", vbLf & ex.ToString()))
                WriteError(sink.W, te.Number, te.Message, te.Severity)
                sink.W.U8(TokReturnStatus) : sink.W.I32(1)
                WriteDone(sink.W, TokDoneProc, &H2 Or If(more, &H1, 0), 0, 0)
            End Try
        End While
        Send(sink.W)
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' Parameter TYPE_INFO and values
    ' ---------------------------------------------------------------------------------------------

    Private Shared Function ReadTypeInfo(b As Byte(), ByRef pos As Integer) As TypeInfo
        Dim ti As New TypeInfo With {.Type = b(pos)}
        pos += 1
        Select Case ti.Type
            Case &H1F, &H30, &H32, &H34, &H38, &H3A, &H3B, &H3C, &H3D, &H3E, &H7A, &H7F
                ' fixed length
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F
                ti.MaxLen = b(pos) : pos += 1
            Case &H6A, &H6C
                ti.MaxLen = b(pos) : ti.Precision = b(pos + 1) : ti.Scale = b(pos + 2) : pos += 3
            Case &H28
            Case &H29, &H2A, &H2B
                ti.Scale = b(pos) : pos += 1
            Case &HA5, &HAD
                ti.MaxLen = BitConverter.ToUInt16(b, pos) : pos += 2
                ti.Plp = ti.MaxLen = &HFFFF
            Case &HA7, &HAF, &HE7, &HEF
                ti.MaxLen = BitConverter.ToUInt16(b, pos) : pos += 2
                ti.Plp = ti.MaxLen = &HFFFF
                pos += 5 ' collation
            Case &H22
                ti.MaxLen = BitConverter.ToInt32(b, pos) : pos += 4
            Case &H23, &H63
                ti.MaxLen = BitConverter.ToInt32(b, pos) : pos += 4
                pos += 5
            Case &HF1
                Dim schemaPresent = b(pos) : pos += 1
                If schemaPresent <> 0 Then
                    pos += 1 + b(pos) * 2
                    pos += 1 + b(pos) * 2
                    pos += 2 + BitConverter.ToUInt16(b, pos) * 2
                End If
                ti.Plp = True
            Case &H62
                ti.MaxLen = BitConverter.ToInt32(b, pos) : pos += 4
            Case Else
                ' Parameter types outside this list, such as table-valued parameters, are refused
                ' with error 8016, whereas SQL Server accepts them.
                Throw New TsqlException(8016, "Parameter data type 0x" & ti.Type.ToString("X2") & " is not supported by this SQL Server stand-in.")
        End Select
        Return ti
    End Function

    Private Shared Function ReadPlp(b As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(b, pos) : pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        While True
            Dim chunk = BitConverter.ToInt32(b, pos) : pos += 4
            If chunk = 0 Then Exit While
            ms.Write(b, pos, chunk) : pos += chunk
        End While
        Return ms.ToArray()
    End Function

    Private Shared Function ReadUIntLE(b As Byte(), pos As Integer, count As Integer) As ULong
        Dim v As ULong = 0
        For i = count - 1 To 0 Step -1
            v = (v << 8) Or b(pos + i)
        Next
        Return v
    End Function

    Private Shared Function DecodeAnsi(bytes As Byte()) As String
        Try
            Return Encoding.GetEncoding(1252).GetString(bytes)
        Catch
            Return Encoding.GetEncoding(28591).GetString(bytes)
        End Try
    End Function

    Private Shared Function ReadValue(b As Byte(), ByRef pos As Integer, ti As TypeInfo) As Object
        Select Case ti.Type
            Case &H1F : Return DBNull.Value
            Case &H30 : pos += 1 : Return b(pos - 1)
            Case &H32 : pos += 1 : Return b(pos - 1) <> 0
            Case &H34 : pos += 2 : Return BitConverter.ToInt16(b, pos - 2)
            Case &H38 : pos += 4 : Return BitConverter.ToInt32(b, pos - 4)
            Case &H7F : pos += 8 : Return BitConverter.ToInt64(b, pos - 8)
            Case &H3B : pos += 4 : Return BitConverter.ToSingle(b, pos - 4)
            Case &H3E : pos += 8 : Return BitConverter.ToDouble(b, pos - 8)
            Case &H3D : Dim v = DecodeDatetime(b, pos, 8) : pos += 8 : Return v
            Case &H3A : Dim v = DecodeDatetime(b, pos, 4) : pos += 4 : Return v
            Case &H3C : Dim v = DecodeMoney(b, pos, 8) : pos += 8 : Return v
            Case &H7A : Dim v = DecodeMoney(b, pos, 4) : pos += 4 : Return v
        End Select
        Select Case ti.Type
            Case &H26, &H68, &H6D, &H6E, &H6F, &H6A, &H6C, &H24, &H28, &H29, &H2A, &H2B
                Dim len = b(pos) : pos += 1
                If len = 0 Then Return DBNull.Value
                Dim p = pos
                pos += len
                Select Case ti.Type
                    Case &H26
                        Select Case len
                            Case 1 : Return b(p)
                            Case 2 : Return BitConverter.ToInt16(b, p)
                            Case 4 : Return BitConverter.ToInt32(b, p)
                            Case Else : Return BitConverter.ToInt64(b, p)
                        End Select
                    Case &H68 : Return b(p) <> 0
                    Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(b, p)), BitConverter.ToDouble(b, p))
                    Case &H6E : Return DecodeMoney(b, p, len)
                    Case &H6F : Return DecodeDatetime(b, p, len)
                    Case &H6A, &H6C
                        Dim positive = b(p) = 1
                        Dim lo = CInt(ReadUIntLE(b, p + 1, Math.Min(4, len - 1)) And &HFFFFFFFFUL)
                        Dim mid = If(len > 5, CInt(ReadUIntLE(b, p + 5, Math.Min(4, len - 5)) And &HFFFFFFFFUL), 0)
                        Dim hi = If(len > 9, CInt(ReadUIntLE(b, p + 9, Math.Min(4, len - 9)) And &HFFFFFFFFUL), 0)
                        Return New Decimal(lo, mid, hi, Not positive, CByte(Math.Min(28, ti.Scale)))
                    Case &H24 : Dim g(15) As Byte : Array.Copy(b, p, g, 0, 16) : Return New Guid(g)
                    Case &H28 : Return New DateTime(1, 1, 1).AddDays(ReadUIntLE(b, p, 3))
                    Case &H29 : Return New TimeSpan(CLng(ReadUIntLE(b, p, len)) * CLng(Math.Pow(10, 7 - ti.Scale)))
                    Case &H2A
                        Dim tl = len - 3
                        Dim ticks = CLng(ReadUIntLE(b, p, tl)) * CLng(Math.Pow(10, 7 - ti.Scale))
                        Return New DateTime(1, 1, 1).AddDays(ReadUIntLE(b, p + tl, 3)).AddTicks(ticks)
                    Case &H2B
                        Dim tl = len - 5
                        Dim ticks = CLng(ReadUIntLE(b, p, tl)) * CLng(Math.Pow(10, 7 - ti.Scale))
                        Dim utc = New DateTime(1, 1, 1).AddDays(ReadUIntLE(b, p + tl, 3)).AddTicks(ticks)
                        Dim offsetMin = BitConverter.ToInt16(b, p + tl + 3)
                        Return utc.AddMinutes(offsetMin)
                End Select
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim data As Byte()
                If ti.Plp Then
                    data = ReadPlp(b, pos)
                Else
                    Dim len = BitConverter.ToUInt16(b, pos) : pos += 2
                    If len = &HFFFF Then
                        data = Nothing
                    Else
                        data = New Byte(len - 1) {}
                        Array.Copy(b, pos, data, 0, len) : pos += len
                    End If
                End If
                If data Is Nothing Then Return DBNull.Value
                Select Case ti.Type
                    Case &HE7, &HEF : Return Encoding.Unicode.GetString(data)
                    Case &HA7, &HAF : Return DecodeAnsi(data)
                    Case Else : Return data
                End Select
            Case &H22, &H23, &H63
                Dim len = BitConverter.ToInt32(b, pos) : pos += 4
                If len = -1 Then Return DBNull.Value
                Dim data(len - 1) As Byte
                Array.Copy(b, pos, data, 0, len) : pos += len
                Select Case ti.Type
                    Case &H63 : Return Encoding.Unicode.GetString(data)
                    Case &H23 : Return DecodeAnsi(data)
                    Case Else : Return data
                End Select
            Case &HF1
                Dim data = ReadPlp(b, pos)
                If data Is Nothing Then Return DBNull.Value
                Return Encoding.Unicode.GetString(data)
            Case &H62
                Dim len = BitConverter.ToInt32(b, pos) : pos += 4
                If len = 0 Then Return DBNull.Value
                Dim baseType = b(pos)
                Dim propBytes = b(pos + 1)
                Dim inner As New TypeInfo With {.Type = baseType}
                Dim p = pos + 2
                Select Case baseType
                    Case &H6A, &H6C : inner.Precision = b(p) : inner.Scale = b(p + 1)
                    Case &H29, &H2A, &H2B : inner.Scale = b(p)
                    Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF : inner.MaxLen = BitConverter.ToUInt16(b, p + If(baseType = &HA5 OrElse baseType = &HAD, 0, 5))
                End Select
                Dim dataLen = len - 2 - propBytes
                Dim dataStart = pos + 2 + propBytes
                pos += len
                Dim raw(dataLen - 1) As Byte
                Array.Copy(b, dataStart, raw, 0, dataLen)
                Select Case baseType
                    Case &H30 : Return raw(0)
                    Case &H32 : Return raw(0) <> 0
                    Case &H34 : Return BitConverter.ToInt16(raw, 0)
                    Case &H38 : Return BitConverter.ToInt32(raw, 0)
                    Case &H7F : Return BitConverter.ToInt64(raw, 0)
                    Case &H3E : Return BitConverter.ToDouble(raw, 0)
                    Case &H3B : Return CDbl(BitConverter.ToSingle(raw, 0))
                    Case &H3D : Return DecodeDatetime(raw, 0, 8)
                    Case &HE7, &HEF : Return Encoding.Unicode.GetString(raw)
                    Case &HA7, &HAF : Return DecodeAnsi(raw)
                    Case Else
                        ' re-read with a length prefix
                        Dim tmp(raw.Length) As Byte
                        tmp(0) = CByte(raw.Length)
                        Array.Copy(raw, 0, tmp, 1, raw.Length)
                        Dim tp = 0
                        Return ReadValue(tmp, tp, inner)
                End Select
        End Select
        Throw New TsqlException(8016, "Parameter data type 0x" & ti.Type.ToString("X2") & " is not supported by this SQL Server stand-in.")
    End Function

    Private Shared Function DecodeDatetime(b As Byte(), p As Integer, len As Integer) As DateTime
        If len = 4 Then
            Dim days = BitConverter.ToUInt16(b, p)
            Dim mins = BitConverter.ToUInt16(b, p + 2)
            Return BaseDate.AddDays(days).AddMinutes(mins)
        End If
        Dim d = BitConverter.ToInt32(b, p)
        Dim units = CLng(BitConverter.ToUInt32(b, p + 4))
        Return BaseDate.AddDays(d).AddMilliseconds((units * 10 + 1) \ 3)
    End Function

    Private Shared Function DecodeMoney(b As Byte(), p As Integer, len As Integer) As Decimal
        If len = 4 Then Return BitConverter.ToInt32(b, p) / 10000D
        Dim hi = CLng(BitConverter.ToInt32(b, p))
        Dim lo = CLng(BitConverter.ToUInt32(b, p + 4))
        Return ((hi << 32) Or lo) / 10000D
    End Function

    Private Shared Function ClrTypeOf(ti As TypeInfo) As SqlType
        Select Case ti.Type
            Case &H30 : Return New SqlType(SqlKind.TinyInt)
            Case &H32, &H68 : Return New SqlType(SqlKind.Bit)
            Case &H34 : Return New SqlType(SqlKind.SmallInt)
            Case &H38 : Return New SqlType(SqlKind.Int)
            Case &H7F : Return New SqlType(SqlKind.BigInt)
            Case &H26
                Select Case ti.MaxLen
                    Case 1 : Return New SqlType(SqlKind.TinyInt)
                    Case 2 : Return New SqlType(SqlKind.SmallInt)
                    Case 4 : Return New SqlType(SqlKind.Int)
                    Case Else : Return New SqlType(SqlKind.BigInt)
                End Select
            Case &H3B : Return New SqlType(SqlKind.Real)
            Case &H3E : Return New SqlType(SqlKind.Float)
            Case &H6D : Return New SqlType(If(ti.MaxLen = 4, SqlKind.Real, SqlKind.Float))
            Case &H6A, &H6C : Return SqlType.Dec(ti.Precision, ti.Scale)
            Case &H3C, &H6E : Return SqlType.Dec(19, 4)
            Case &H7A : Return SqlType.Dec(10, 4)
            Case &H3D, &H3A, &H6F : Return New SqlType(SqlKind.DateTime)
            Case &H28 : Return New SqlType(SqlKind.Date)
            Case &H29 : Return New SqlType(SqlKind.Time) With {.Scale = ti.Scale}
            Case &H2A, &H2B : Return New SqlType(SqlKind.DateTime2) With {.Scale = ti.Scale}
            Case &HE7, &HEF, &HA7, &HAF
                Return SqlType.Str(If(ti.Plp, -1, If(ti.Type = &HE7 OrElse ti.Type = &HEF, ti.MaxLen \ 2, ti.MaxLen)))
            Case &H23, &H63, &HF1, &H24, &H62 : Return SqlType.Str(-1)
            Case &HA5, &HAD, &H22 : Return New SqlType(SqlKind.VarBinary) With {.Length = If(ti.Plp OrElse ti.Type = &H22, -1, ti.MaxLen)}
        End Select
        Return Nothing
    End Function

    ' ---------------------------------------------------------------------------------------------
    ' Result sets
    ' ---------------------------------------------------------------------------------------------

    Public Shared Sub WriteResult(w As TdsWriter, columns As List(Of ResultColumn), rows As List(Of Object()))
        ' strings longer than 4000 characters need nvarchar(max)
        For i = 0 To columns.Count - 1
            Dim t = columns(i).Type
            If t.Kind = SqlKind.NVarChar AndAlso t.Length > 0 Then
                For Each r In rows
                    If TypeOf r(i) Is String AndAlso CStr(r(i)).Length > 4000 Then columns(i).Type = SqlType.Str(-1) : Exit For
                Next
            ElseIf t.Kind = SqlKind.VarBinary AndAlso t.Length > 0 Then
                For Each r In rows
                    If TypeOf r(i) Is Byte() AndAlso CType(r(i), Byte()).Length > 8000 Then columns(i).Type = New SqlType(SqlKind.VarBinary) With {.Length = -1} : Exit For
                Next
            End If
        Next
        w.U8(TokColMetadata)
        w.U16(columns.Count)
        For Each c In columns
            w.U32(0) ' user type
            ' Every column gets the same flags whatever the source column allows, whereas SQL
            ' Server reports each column's actual nullability and updatability.
            w.U16(&H9) ' nullable, updatable
            WriteTypeInfo(w, c.Type)
            w.BVarChar(If(c.Name, ""))
        Next
        For Each r In rows
            w.U8(TokRow)
            For i = 0 To columns.Count - 1
                WriteValue(w, columns(i).Type, r(i))
            Next
        Next
    End Sub

    Private Shared Sub WriteTypeInfo(w As TdsWriter, t As SqlType)
        Select Case t.Kind
            Case SqlKind.Bit : w.U8(&H68) : w.U8(1)
            Case SqlKind.TinyInt : w.U8(&H26) : w.U8(1)
            Case SqlKind.SmallInt : w.U8(&H26) : w.U8(2)
            Case SqlKind.Int : w.U8(&H26) : w.U8(4)
            Case SqlKind.BigInt : w.U8(&H26) : w.U8(8)
            ' Decimal columns always claim the 17-byte maximum length whatever their precision,
            ' and WriteValue always writes 17 bytes to match. SQL Server sizes this length by
            ' precision.
            Case SqlKind.Decimal : w.U8(&H6A) : w.U8(17) : w.U8(t.Precision) : w.U8(t.Scale)
            Case SqlKind.Float : w.U8(&H6D) : w.U8(8)
            Case SqlKind.Real : w.U8(&H6D) : w.U8(4)
            Case SqlKind.Date : w.U8(&H28)
            ' Time here, and datetime2 below, are always sent with scale 7, which matches the
            ' full-tick values that WriteValue writes. SQL Server reports each column's declared
            ' scale.
            Case SqlKind.Time : w.U8(&H29) : w.U8(7)
            Case SqlKind.DateTime : w.U8(&H6F) : w.U8(8)
            Case SqlKind.DateTime2 : w.U8(&H2A) : w.U8(7)
            Case SqlKind.NVarChar
                w.U8(&HE7)
                w.U16(If(t.Length < 0, &HFFFF, Math.Min(8000, Math.Max(2, t.Length * 2))))
                w.Bytes(Collation)
            Case SqlKind.VarBinary
                w.U8(&HA5)
                w.U16(If(t.Length < 0, &HFFFF, Math.Min(8000, Math.Max(1, t.Length))))
        End Select
    End Sub

    Private Shared Sub WritePlp(w As TdsWriter, data As Byte())
        w.I64(data.Length)
        If data.Length > 0 Then
            w.I32(data.Length)
            w.Bytes(data)
        End If
        w.I32(0)
    End Sub

    Private Shared Sub WriteValue(w As TdsWriter, t As SqlType, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case t.Kind
            Case SqlKind.NVarChar
                If t.Length < 0 Then
                    If isNull Then w.I64(-1) Else WritePlp(w, Encoding.Unicode.GetBytes(CStr(v)))
                Else
                    If isNull Then
                        w.U16(&HFFFF)
                    Else
                        Dim data = Encoding.Unicode.GetBytes(CStr(v))
                        w.U16(data.Length) : w.Bytes(data)
                    End If
                End If
                Return
            Case SqlKind.VarBinary
                If t.Length < 0 Then
                    If isNull Then w.I64(-1) Else WritePlp(w, CType(v, Byte()))
                Else
                    If isNull Then
                        w.U16(&HFFFF)
                    Else
                        Dim data = CType(v, Byte())
                        w.U16(data.Length) : w.Bytes(data)
                    End If
                End If
                Return
        End Select
        If isNull Then w.U8(0) : Return
        Select Case t.Kind
            Case SqlKind.Bit : w.U8(1) : w.U8(If(CBool(v), 1, 0))
            Case SqlKind.TinyInt : w.U8(1) : w.U8(CInt(CByte(v)))
            Case SqlKind.SmallInt : w.U8(2) : w.Bytes(BitConverter.GetBytes(CShort(v)))
            Case SqlKind.Int : w.U8(4) : w.I32(CInt(v))
            Case SqlKind.BigInt : w.U8(8) : w.I64(CLng(v))
            Case SqlKind.Float : w.U8(8) : w.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case SqlKind.Real : w.U8(4) : w.Bytes(BitConverter.GetBytes(CSng(v)))
            Case SqlKind.Decimal
                Dim d = CDec(v)
                Dim scaled = Decimal.Parse(Decimal.Round(Math.Abs(d) * Pow10(t.Scale), 0, MidpointRounding.AwayFromZero).ToString("F0", Inv), Inv)
                Dim bits = Decimal.GetBits(scaled)
                w.U8(17)
                w.U8(If(d < 0, 0, 1))
                w.I32(bits(0)) : w.I32(bits(1)) : w.I32(bits(2)) : w.I32(0)
            Case SqlKind.Date
                w.U8(3)
                w.UInt(CULng((CDate(v).Date - New DateTime(1, 1, 1)).Days), 3)
            Case SqlKind.Time
                w.U8(5)
                Dim ts = CType(v, TimeSpan)
                w.UInt(CULng(ts.Ticks Mod TimeSpan.TicksPerDay), 5)
            Case SqlKind.DateTime
                Dim d = CDate(v)
                w.U8(8)
                w.I32((d.Date - BaseDate).Days)
                w.U32(CUInt(Math.Round(d.TimeOfDay.Ticks / (TimeSpan.TicksPerSecond / 300.0), MidpointRounding.AwayFromZero)))
            Case SqlKind.DateTime2
                Dim d = CDate(v)
                w.U8(8)
                w.UInt(CULng(d.TimeOfDay.Ticks), 5)
                w.UInt(CULng((d.Date - New DateTime(1, 1, 1)).Days), 3)
        End Select
    End Sub

    Private Shared Function Pow10(n As Integer) As Decimal
        Dim r = 1D
        For i = 1 To n
            r *= 10D
        Next
        Return r
    End Function
End Class
