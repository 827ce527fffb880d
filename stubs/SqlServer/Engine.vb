' Stand-in for Microsoft SQL Server (part of SqlServerStub, a TDS server on SQLite).
' The database (one SQLite file), its catalog of T-SQL column types, and the execution of T-SQL batches.
Imports System.IO
Imports Mono.Data.Sqlite

' A typed value: an RPC parameter or a T-SQL variable.
Public Class ParamValue
    Public Name As String
    Public Type As SqlType
    Public Value As Object
End Class

Public Class ResultColumn
    Public Name As String
    Public Type As SqlType
End Class

' Receives what a batch produces, in order. The TDS layer turns it into tokens.
Public Interface IResultSink
    Sub ResultSet(columns As List(Of ResultColumn), rows As List(Of Object()))
    Sub Done(count As Long, hasCount As Boolean, curCmd As UShort)
    Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
End Interface

Public Class NullSink
    Implements IResultSink
    Public Sub ResultSet(columns As List(Of ResultColumn), rows As List(Of Object())) Implements IResultSink.ResultSet
    End Sub
    Public Sub Done(count As Long, hasCount As Boolean, curCmd As UShort) Implements IResultSink.Done
    End Sub
    Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte()) Implements IResultSink.EnvChange
    End Sub
End Class

Public Class Engine
    ' All statements of all sessions run one after the other.
    Public Shared ReadOnly Gate As New Object()
    Public ReadOnly DbPath As String
    Public ReadOnly Cat As New Catalog()

    Public Sub New(dbPath As String)
        Me.DbPath = dbPath
    End Sub

    Public Function OpenConnection() As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & DbPath & ";Version=3;Pooling=False;")
        c.Open()
        Exec(c, "PRAGMA busy_timeout = 10000")
        ' SQL Server enforces FOREIGN KEY constraints. Here foreign keys are switched off, and
        ' REFERENCES clauses and FOREIGN KEY entries are skipped when tables are built, so no
        ' reference between rows is ever checked.
        Exec(c, "PRAGMA foreign_keys = OFF")
        Exec(c, "CREATE TABLE IF NOT EXISTS tsql_columns (tbl TEXT NOT NULL COLLATE NOCASE, col TEXT NOT NULL COLLATE NOCASE, ord INTEGER, " &
                "type TEXT, data_type TEXT, charlen INTEGER, prec INTEGER, scale INTEGER, ident INTEGER, nonull INTEGER, dflt TEXT, isview INTEGER, " &
                "PRIMARY KEY (tbl, col))")
        For Each v In SystemViews
            Exec(c, "CREATE TEMP VIEW IF NOT EXISTS " & v)
        Next
        Return c
    End Function

    Private Shared ReadOnly SystemViews As String() = {
        "tsql_is_columns AS SELECT '" & Translator.DatabaseName & "' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, tbl COLLATE TSQLCI AS TABLE_NAME, " &
            "col COLLATE TSQLCI AS COLUMN_NAME, ord AS ORDINAL_POSITION, dflt AS COLUMN_DEFAULT, CASE WHEN nonull = 1 THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, " &
            "data_type AS DATA_TYPE, charlen AS CHARACTER_MAXIMUM_LENGTH, CASE WHEN charlen IS NULL THEN NULL WHEN charlen < 0 THEN -1 ELSE charlen * 2 END AS CHARACTER_OCTET_LENGTH, " &
            "prec AS NUMERIC_PRECISION, scale AS NUMERIC_SCALE FROM main.tsql_columns"}

    Public Shared Sub Exec(c As SqliteConnection, sql As String)
        Using cmd = c.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Reads the catalog of column types into memory.
    Public Sub LoadCatalog(c As SqliteConnection)
        Cat.Tables.Clear()
        Using cmd = c.CreateCommand()
            cmd.CommandText = "SELECT tbl, col, type, ident, nonull, dflt, isview FROM tsql_columns ORDER BY tbl, ord"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim tn = r.GetString(0)
                    Dim t = Cat.Find(tn)
                    If t Is Nothing Then
                        t = New TableInfo With {.Name = tn, .IsView = Convert.ToInt64(r.GetValue(6)) = 1}
                        Cat.Tables(tn) = t
                    End If
                    t.Columns.Add(New ColInfo With {
                        .Name = r.GetString(1),
                        .Type = SqlType.Parse(If(r.IsDBNull(2), "", r.GetString(2))),
                        .Identity = Convert.ToInt64(r.GetValue(3)) = 1,
                        .NotNull = Convert.ToInt64(r.GetValue(4)) = 1,
                        .DefaultSql = If(r.IsDBNull(5), Nothing, r.GetString(5))})
                End While
            End Using
        End Using
        AddSystemViews()
    End Sub

    Private Sub AddSystemViews()
        Dim add = Sub(name As String, cols As String)
                      Dim t As New TableInfo With {.Name = name, .IsView = True}
                      For Each c In cols.Split(";"c)
                          Dim p = c.Split(":"c)
                          t.Columns.Add(New ColInfo With {.Name = p(0), .Type = SqlType.Parse(p(1))})
                      Next
                      Cat.Tables(name) = t
                  End Sub
        add("tsql_is_columns", "TABLE_CATALOG:nvarchar(128);TABLE_SCHEMA:nvarchar(128);TABLE_NAME:nvarchar(128);COLUMN_NAME:nvarchar(128);ORDINAL_POSITION:int;" &
            "COLUMN_DEFAULT:nvarchar(4000);IS_NULLABLE:varchar(3);DATA_TYPE:nvarchar(128);CHARACTER_MAXIMUM_LENGTH:int;CHARACTER_OCTET_LENGTH:int;NUMERIC_PRECISION:tinyint;NUMERIC_SCALE:int")
    End Sub

    ' Writes one table's catalog entries (after CREATE/ALTER) or removes them (table Is Nothing).
    Public Sub SaveTable(c As SqliteConnection, name As String, t As TableInfo)
        Using cmd = c.CreateCommand()
            cmd.CommandText = "DELETE FROM tsql_columns WHERE tbl = @t"
            cmd.Parameters.AddWithValue("@t", name)
            cmd.ExecuteNonQuery()
        End Using
        If t Is Nothing Then
            Cat.Tables.Remove(name)
            Return
        End If
        Cat.Tables(t.Name) = t
        Dim ord = 0
        For Each col In t.Columns
            ord += 1
            Using cmd = c.CreateCommand()
                cmd.CommandText = "INSERT INTO tsql_columns (tbl, col, ord, type, data_type, charlen, prec, scale, ident, nonull, dflt, isview) " &
                                  "VALUES (@t, @c, @o, @ty, @dt, @cl, @p, @s, @i, @n, @d, @v)"
                Dim ty = col.Type
                cmd.Parameters.AddWithValue("@t", t.Name)
                cmd.Parameters.AddWithValue("@c", col.Name)
                cmd.Parameters.AddWithValue("@o", ord)
                cmd.Parameters.AddWithValue("@ty", If(ty Is Nothing, CObj(DBNull.Value), ty.ToString()))
                cmd.Parameters.AddWithValue("@dt", If(ty Is Nothing, CObj(DBNull.Value), ty.BaseName))
                cmd.Parameters.AddWithValue("@cl", If(ty IsNot Nothing AndAlso (ty.Kind = SqlKind.NVarChar OrElse ty.Kind = SqlKind.VarBinary), CObj(ty.Length), DBNull.Value))
                cmd.Parameters.AddWithValue("@p", If(ty IsNot Nothing AndAlso ty.Kind = SqlKind.Decimal, CObj(ty.Precision), DBNull.Value))
                cmd.Parameters.AddWithValue("@s", If(ty IsNot Nothing AndAlso ty.Kind = SqlKind.Decimal, CObj(ty.Scale), DBNull.Value))
                cmd.Parameters.AddWithValue("@i", If(col.Identity, 1, 0))
                cmd.Parameters.AddWithValue("@n", If(col.NotNull OrElse col.Identity, 1, 0))
                cmd.Parameters.AddWithValue("@d", If(col.DefaultSql, CObj(DBNull.Value)))
                cmd.Parameters.AddWithValue("@v", If(t.IsView, 1, 0))
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ' Runs a T-SQL script (batches separated by GO) on a new database. Returns the number of failed statements.
    Public Function RunScript(script As String, log As TextWriter) As Integer
        Dim failed = 0
        Using s As New Session(Me)
            Dim n = 0
            For Each batch In SplitGo(script)
                n += 1
                If batch.Trim().Length = 0 Then Continue For
                Try
                    s.ExecuteBatch(batch, Nothing, New NullSink(), True)
                Catch ex As TsqlException
                    failed += 1
                    log.WriteLine("schema script, batch " & n & ": " & ex.Message)
                    log.WriteLine("    " & batch.Trim().Replace(vbLf, vbLf & "    "))
                End Try
            Next
        End Using
        Return failed
    End Function

    ''' <summary>
    ''' The sqlcmd and Management Studio tools run a batch n times for "GO n". This pattern only
    ''' matches the count, and each batch still runs once.
    ''' </summary>
    Private Shared ReadOnly GoRx As New Text.RegularExpressions.Regex("^[ \t]*GO[ \t]*(\d+)?[ \t]*(--.*)?$",
        Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)

    Public Shared Function SplitGo(script As String) As List(Of String)
        Dim res As New List(Of String)
        Dim text = script.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
        Dim last = 0
        For Each m As Text.RegularExpressions.Match In GoRx.Matches(text)
            res.Add(text.Substring(last, m.Index - last))
            last = m.Index + m.Length
        Next
        res.Add(text.Substring(last))
        Return res
    End Function
End Class

' One client connection: its SQLite connection, its variables and its transaction.
Public Class Session
    Implements IDisposable

    Private ReadOnly eng As Engine
    Private ReadOnly conn As SqliteConnection
    Private vars As Dictionary(Of String, ParamValue)
    Private sink As IResultSink
    Public InTran As Boolean
    Private tranId As Long
    Private Shared tranCounter As Long
    Private scriptMode As Boolean

    Public Const CmdSelect As UShort = &HC1
    Public Const CmdInsert As UShort = &HC3
    Public Const CmdDelete As UShort = &HC4
    Public Const CmdUpdate As UShort = &HC5

    Public Sub New(eng As Engine)
        Me.eng = eng
        SyncLock Engine.Gate
            conn = eng.OpenConnection()
        End SyncLock
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock Engine.Gate
            Try
                If InTran Then Engine.Exec(conn, "ROLLBACK")
            Catch
            End Try
            conn.Dispose()
        End SyncLock
    End Sub

    ' sp_reset_connection: an open transaction is rolled back.
    Public Sub Reset(rollback As Boolean)
        SyncLock Engine.Gate
            If rollback AndAlso InTran Then
                Try
                    Engine.Exec(conn, "ROLLBACK")
                Catch
                End Try
                InTran = False
            End If
        End SyncLock
    End Sub

    ' Runs a batch (or the statement of an RPC call) with the given parameters.
    Public Sub ExecuteBatch(sql As String, params As List(Of ParamValue), sink As IResultSink, Optional script As Boolean = False)
        SyncLock Engine.Gate
            Me.sink = sink
            Me.scriptMode = script
            vars = New Dictionary(Of String, ParamValue)(StringComparer.OrdinalIgnoreCase)
            If params IsNot Nothing Then
                For Each p In params
                    If Not String.IsNullOrEmpty(p.Name) Then vars(p.Name.TrimStart("@"c)) = p
                Next
            End If
            ' A batch sent to SQL Server itself fails with a syntax error at a GO line. Here GO
            ' lines inside any batch or RPC statement are split off, and the parts run one after
            ' the other.
            For Each part In Engine.SplitGo(sql)
                For Each st In StatementParser.Parse(part)
                    ExecStmt(st)
                Next
            Next
        End SyncLock
    End Sub

    Private Sub ExecStmt(st As Stmt)
        If TypeOf st Is IfStmt Then
            Dim s = CType(st, IfStmt)
            If EvalCondition(s.Cond) Then
                ExecStmt(s.ThenS)
            ElseIf s.ElseS IsNot Nothing Then
                ExecStmt(s.ElseS)
            End If
        ElseIf TypeOf st Is BlockStmt Then
            For Each b In CType(st, BlockStmt).Body
                ExecStmt(b)
            Next
        Else
            ExecSimple(CType(st, SimpleStmt).Toks)
        End If
    End Sub

    Private Function ParamTypes() As Dictionary(Of String, SqlType)
        Dim d As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
        For Each kv In vars
            d(kv.Key) = kv.Value.Type
        Next
        Return d
    End Function

    Private Function EvalCondition(cond As List(Of Tok)) As Boolean
        Dim toks = Tokenizer.Tokenize("SELECT CASE WHEN 1 = 1 THEN 1 ELSE 0 END")
        ' replace "1 = 1" by the condition
        toks.RemoveRange(3, 3)
        toks.InsertRange(3, cond)
        Dim r = Query(toks)
        If r Is Nothing OrElse r.Item2.Count = 0 Then Return False
        Return Convert.ToInt64(r.Item2(0)(0)) = 1
    End Function

    Private Sub Done(count As Long, hasCount As Boolean, cmd As UShort)
        sink.Done(count, hasCount, cmd)
    End Sub

    Private Sub ExecSimple(toks As List(Of Tok))
        If toks.Count = 0 Then Return
        Dim w0 = toks(0).Up
        Dim w1 = If(toks.Count > 1, toks(1).Up, "")
        Dim w2 = If(toks.Count > 2, toks(2).Up, "")
        Select Case w0
            ' PRINT sends no message here, USE changes no database, and RETURN does not end the
            ' batch as it does in SQL Server. Each only reports Done, and the statements after it
            ' still run.
            Case "USE", "PRINT", "CHECKPOINT", "DBCC", "GRANT", "DENY", "REVOKE", "GO", "RETURN"
                Done(0, False, 0)
                Return
            Case "BEGIN"
                ' SQL Server counts nested BEGIN TRAN in @@TRANCOUNT, and only the outermost
                ' COMMIT commits. Here a nested BEGIN is ignored, so the first COMMIT ends the
                ' whole transaction.
                If w1 = "TRAN" OrElse w1 = "TRANSACTION" OrElse w1 = "DISTRIBUTED" Then BeginTran() : Done(0, False, 0) : Return
            Case "COMMIT"
                CommitTran() : Done(0, False, 0) : Return
            ' A savepoint name after ROLLBACK is ignored here. The whole transaction is rolled
            ' back, whereas SQL Server would undo only the work after that savepoint.
            Case "ROLLBACK"
                RollbackTran() : Done(0, False, 0) : Return
            ' SAVE TRANSACTION creates no savepoint here; it only reports Done.
            Case "SAVE"
                Done(0, False, 0) : Return
            Case "EXEC", "EXECUTE"
                ' Every EXEC fails with error 2812. This includes system procedures such as
                ' sp_executesql, which SQL Server runs.
                Throw New TsqlException(2812, "Could not find stored procedure '" & If(toks.Count > 1, toks(1).Text, "") & "' (stored procedures are not supported by this SQL Server stand-in).")
            Case "CREATE"
                Select Case w1
                    Case "TABLE" : CreateTable(toks) : Return
                    Case "VIEW" : CreateView(toks, False) : Return
                    Case "OR" : CreateView(toks, True) : Return
                    Case "UNIQUE", "CLUSTERED", "NONCLUSTERED", "INDEX" : CreateIndex(toks) : Return
                    ' These CREATE statements succeed without any effect, so no database, schema,
                    ' login, user, role, statistics or full-text object exists afterwards.
                    Case "DATABASE", "SCHEMA", "LOGIN", "USER", "ROLE", "STATISTICS", "FULLTEXT"
                        Done(0, False, 0) : Return
                    Case Else
                        Throw New TsqlException(50000, "CREATE " & w1 & " is not supported by this SQL Server stand-in.")
                End Select
            Case "ALTER"
                Select Case w1
                    Case "TABLE" : AlterTable(toks) : Return
                    Case "VIEW" : CreateView(toks, True) : Return
                    ' ALTER INDEX and the other ALTER statements listed here are accepted and do
                    ' nothing.
                    Case "DATABASE", "AUTHORIZATION", "LOGIN", "USER", "ROLE", "INDEX" : Done(0, False, 0) : Return
                    Case Else
                        Throw New TsqlException(50000, "ALTER " & w1 & " is not supported by this SQL Server stand-in.")
                End Select
            Case "DROP"
                Select Case w1
                    Case "TABLE", "VIEW" : DropObjects(toks) : Return
                    Case "INDEX" : DropIndex(toks) : Return
                    Case "DATABASE", "LOGIN", "USER", "ROLE", "SCHEMA", "STATISTICS", "CONSTRAINT" : Done(0, False, 0) : Return
                    Case Else
                        Throw New TsqlException(50000, "DROP " & w1 & " is not supported by this SQL Server stand-in.")
                End Select
            Case "TRUNCATE"
                Dim nm = LastName(toks, 2)
                RunSql("DELETE FROM " & Q(nm), Nothing, Nothing)
                Try
                    ' SQL Server's TRUNCATE TABLE resets the identity to its original seed.
                    ' Deleting the sqlite_sequence row instead restarts AUTOINCREMENT at 1,
                    ' because the table is now empty. A table created with, for example,
                    ' IDENTITY(100,1) therefore numbers its next row 1, not 100.
                    RunSql("DELETE FROM sqlite_sequence WHERE name = " & SqlStr(nm), Nothing, Nothing)
                Catch ex As TsqlException
                End Try
                Done(0, False, 0)
                Return
        End Select
        ExecGeneric(toks)
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' Generic statements (SELECT, INSERT, UPDATE, DELETE, ...)
    ' ---------------------------------------------------------------------------------------------

    Private Sub ExecGeneric(toks As List(Of Tok))
        Dim w0 = toks(0).Up
        Dim cmdCode As UShort = 0
        Select Case w0
            Case "SELECT", "WITH" : cmdCode = CmdSelect
            Case "INSERT" : cmdCode = CmdInsert
            Case "UPDATE" : cmdCode = CmdUpdate
            Case "DELETE" : cmdCode = CmdDelete
        End Select
        ' T-SQL allows "DELETE t WHERE ..." and "INSERT t (...)"
        If w0 = "DELETE" AndAlso toks.Count > 1 AndAlso Not toks(1).IsWord("FROM") AndAlso Not toks(1).IsWord("TOP") Then
            toks = New List(Of Tok)(toks)
            toks.Insert(1, New Tok(TokKind.Word, "FROM"))
        End If
        If w0 = "INSERT" AndAlso toks.Count > 1 AndAlso Not toks(1).IsWord("INTO") Then
            toks = New List(Of Tok)(toks)
            toks.Insert(1, New Tok(TokKind.Word, "INTO"))
        End If
        If (w0 = "UPDATE" OrElse w0 = "DELETE") AndAlso toks.Count > 2 AndAlso toks(1).IsWord("TOP") Then
            ' UPDATE TOP (n) / DELETE TOP (n): the limit is dropped
            toks = New List(Of Tok)(toks)
            Dim k = 2
            If toks(k).IsOp("(") Then
                While k < toks.Count AndAlso Not toks(k).IsOp(")") : k += 1 : End While
            End If
            ' SQL Server changes at most n rows for UPDATE TOP (n) or DELETE TOP (n). The TOP
            ' clause is cut out here, so every row matching the WHERE clause is changed.
            toks.RemoveRange(1, k)
            If w0 = "DELETE" AndAlso Not toks(1).IsWord("FROM") Then toks.Insert(1, New Tok(TokKind.Word, "FROM"))
        End If
        Dim r = Query(toks)
        If r IsNot Nothing Then
            sink.ResultSet(r.Item1, r.Item2)
            Done(r.Item2.Count, True, CmdSelect)
        Else
            Done(lastAffected, cmdCode = CmdInsert OrElse cmdCode = CmdUpdate OrElse cmdCode = CmdDelete, cmdCode)
        End If
    End Sub

    Private lastAffected As Long

    ' Translates and runs one statement. Returns columns and rows when it yields a result set, else Nothing.
    Private Function Query(toks As List(Of Tok)) As Tuple(Of List(Of ResultColumn), List(Of Object()))
        Dim nodes = Tree.Build(toks)
        Dim tr As New Translator(eng.Cat, ParamTypes())
        Dim shape = If(toks(0).IsWord("SELECT", "WITH"), tr.InferStatement(nodes), Nothing)
        Dim outNodes = tr.Translate(nodes)
        Return RunNodes(outNodes, shape)
    End Function

    Private Function RunNodes(outNodes As List(Of Node), shape As SelectShape) As Tuple(Of List(Of ResultColumn), List(Of Object()))
        ' parameters: rename to @p1, @p2 ... and bind
        Dim bindings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        RenameParams(outNodes, bindings)
        Dim sql = Tree.Render(outNodes)
        Dim ps As New List(Of Tuple(Of String, Object))
        For Each kv In bindings
            Dim pv As ParamValue = Nothing
            If Not vars.TryGetValue(kv.Key, pv) Then Throw New TsqlException(137, "Must declare the scalar variable ""@" & kv.Key & """.")
            ps.Add(Tuple.Create(kv.Value, Values.ToSqlite(pv.Value, pv.Type)))
        Next
        Return RunSql(sql, ps, shape)
    End Function

    Private Sub RenameParams(nodes As List(Of Node), bindings As Dictionary(Of String, String))
        For i = 0 To nodes.Count - 1
            Dim nd = nodes(i)
            If nd.IsGroup Then
                RenameParams(nd.Kids, bindings)
            ElseIf nd.T.Kind = TokKind.Param Then
                Dim nm As String = Nothing
                If Not bindings.TryGetValue(nd.T.Text, nm) Then
                    nm = "p" & (bindings.Count + 1)
                    bindings(nd.T.Text) = nm
                End If
                nodes(i) = New Node(New Tok(TokKind.Param, nm))
            End If
        Next
    End Sub

    Private Function RunSql(sql As String, ps As List(Of Tuple(Of String, Object)), shape As SelectShape) As Tuple(Of List(Of ResultColumn), List(Of Object()))
        If Program.Verbose Then Console.Error.WriteLine("  sqlite> " & sql)
        FunctionCall.LastError = Nothing
        Dim savepoint = Not InTran
        Try
            Engine.Exec(conn, "SAVEPOINT tsql_stmt")
            Dim result As Tuple(Of List(Of ResultColumn), List(Of Object())) = Nothing
            Using cmd = conn.CreateCommand()
                cmd.CommandText = sql
                If ps IsNot Nothing Then
                    For Each p In ps
                        cmd.Parameters.AddWithValue("@" & p.Item1, p.Item2)
                    Next
                End If
                Using r = cmd.ExecuteReader()
                    If r.FieldCount > 0 Then
                        result = ReadResult(r, shape)
                    End If
                    lastAffected = Math.Max(0, r.RecordsAffected)
                End Using
            End Using
            If FunctionCall.LastError IsNot Nothing Then Throw FunctionCall.LastError
            Engine.Exec(conn, "RELEASE tsql_stmt")
            Return result
        Catch ex As Exception
            Try
                Engine.Exec(conn, "ROLLBACK TO tsql_stmt")
                Engine.Exec(conn, "RELEASE tsql_stmt")
            Catch
            End Try
            If FunctionCall.LastError IsNot Nothing Then
                Dim fe = FunctionCall.LastError
                FunctionCall.LastError = Nothing
                Throw fe
            End If
            If TypeOf ex Is TsqlException Then Throw
            Throw MapError(ex)
        End Try
    End Function

    Public Shared Function MapError(ex As Exception) As TsqlException
        Dim msg = ex.Message
        If TypeOf ex Is SqliteException Then
            Dim lines = msg.Split({vbLf(0)}, 2)
            If lines.Length = 2 AndAlso lines(0).StartsWith("SQLite error") Then msg = lines(1).Trim()
        End If
        ' Error numbers are picked by searching the SQLite message text, and any other message
        ' gets 50000. The text stays SQLite's wording, not the message SQL Server would send for
        ' that number.
        Dim num = 50000
        If msg.Contains("no such table") Then
            num = 208
        ElseIf msg.Contains("no such column") Then
            num = 207
        ElseIf msg.Contains("syntax error") Then
            num = 102
        ElseIf msg.Contains("UNIQUE constraint") Then
            num = 2627
        ElseIf msg.Contains("NOT NULL constraint") Then
            num = 515
        ElseIf msg.Contains("already exists") Then
            num = 2714
        ElseIf msg.Contains("no such function") Then
            num = 195
        End If
        Return New TsqlException(num, msg)
    End Function

    Private Function ReadResult(r As SqliteDataReader, shape As SelectShape) As Tuple(Of List(Of ResultColumn), List(Of Object()))
        Dim n = r.FieldCount
        If shape IsNot Nothing AndAlso shape.Types.Count <> n Then shape = Nothing
        Dim cols As New List(Of ResultColumn)
        For i = 0 To n - 1
            Dim decl As SqlType = Nothing
            Try
                decl = SqlType.Parse(r.GetDataTypeName(i))
            Catch
            End Try
            Dim name = r.GetName(i)
            If shape IsNot Nothing AndAlso shape.Names(i) IsNot Nothing Then name = shape.Names(i)
            Dim t = If(decl, If(shape IsNot Nothing, shape.Types(i), Nothing))
            If shape IsNot Nothing AndAlso shape.Compound AndAlso shape.Types(i) IsNot Nothing Then t = shape.Types(i)
            cols.Add(New ResultColumn With {.Name = name, .Type = t})
        Next
        Dim raw As New List(Of Object())
        While r.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                If r.IsDBNull(i) Then
                    row(i) = DBNull.Value
                    Continue For
                End If
                Dim t = cols(i).Type
                If t IsNot Nothing AndAlso t.IsTemporal Then
                    Try
                        row(i) = r.GetString(i)
                    Catch
                        row(i) = r.GetValue(i)
                    End Try
                Else
                    Try
                        row(i) = r.GetValue(i)
                    Catch
                        row(i) = r.GetString(i)
                    End Try
                End If
            Next
            raw.Add(row)
        End While
        ' columns without a known type: from the values
        For i = 0 To n - 1
            If cols(i).Type Is Nothing Then
                Dim t As SqlType = Nothing
                For Each row In raw
                    t = Values.Wider(t, Values.TypeOfValue(row(i)))
                Next
                ' A column whose type is neither declared nor inferred, and which holds only
                ' NULLs, is reported as int. In SQL Server the type comes from the query itself.
                cols(i).Type = If(t, New SqlType(SqlKind.Int))
            End If
        Next
        ' an integer column that holds fractions (e.g. an expression typed from a literal 0): decimal
        For i = 0 To n - 1
            Select Case cols(i).Type.Kind
                Case SqlKind.Bit, SqlKind.TinyInt, SqlKind.SmallInt, SqlKind.Int, SqlKind.BigInt
                    For Each row In raw
                        If (TypeOf row(i) Is Double AndAlso CDbl(row(i)) <> Math.Truncate(CDbl(row(i)))) OrElse
                           (TypeOf row(i) Is Decimal AndAlso CDec(row(i)) <> Math.Truncate(CDec(row(i)))) Then
                            ' An integer-typed column whose values turn out to have fractions is
                            ' sent as decimal(38,6). The type a client sees can therefore change
                            ' with the data returned.
                            cols(i).Type = SqlType.Dec(38, 6)
                            Exit For
                        End If
                    Next
            End Select
        Next
        ' convert to the CLR values of the column types
        For i = 0 To n - 1
            Dim ok = True
            For Each row In raw
                Try
                    row(i) = Values.ToClr(row(i), cols(i).Type)
                Catch ex As Exception
                    ok = False
                    Exit For
                End Try
            Next
            If Not ok Then
                If Program.Verbose Then Console.Error.WriteLine("  column " & cols(i).Name & ": values do not fit " & cols(i).Type.ToString() & ", sent as nvarchar")
                ' If any value of a column fails to convert to the column type, the whole column
                ' is sent as nvarchar(max) text. SQL Server would keep the declared type or raise
                ' a conversion error.
                cols(i).Type = SqlType.Str(-1)
                For Each row In raw
                    If Not TypeOf row(i) Is DBNull Then row(i) = Values.ToText(row(i))
                Next
            End If
        Next
        Return Tuple.Create(cols, raw)
    End Function

    ' ---------------------------------------------------------------------------------------------
    ' Transactions
    ' ---------------------------------------------------------------------------------------------

    Public Function BeginTran() As Long
        If Not InTran Then
            Engine.Exec(conn, "BEGIN")
            InTran = True
            tranCounter += 1
            tranId = tranCounter
            sink.EnvChange(8, BitConverter.GetBytes(tranId), New Byte() {})
        End If
        Return tranId
    End Function

    Public Sub CommitTran()
        If InTran Then
            Engine.Exec(conn, "COMMIT")
            InTran = False
            sink.EnvChange(9, New Byte() {}, BitConverter.GetBytes(tranId))
        End If
    End Sub

    Public Sub RollbackTran()
        If InTran Then
            Engine.Exec(conn, "ROLLBACK")
            InTran = False
            sink.EnvChange(10, New Byte() {}, BitConverter.GetBytes(tranId))
        End If
    End Sub

    ' Transaction manager requests of the TDS layer
    Public Sub TranRequest(kind As Integer, sink As IResultSink)
        SyncLock Engine.Gate
            Me.sink = sink
            Select Case kind
                ' Of the transaction manager requests, only these three kinds act. Any other kind,
                ' such as a save point request, changes nothing here.
                Case 5 : BeginTran()
                Case 7 : CommitTran()
                Case 8 : RollbackTran()
            End Select
        End SyncLock
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' DDL
    ' ---------------------------------------------------------------------------------------------

    Private Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Shared Function SqlStr(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ' Last name of a qualified object name starting at toks(start): [db].[dbo].[x] -> x
    Private Shared Function LastName(toks As List(Of Tok), start As Integer, Optional ByRef after As Integer = 0) As String
        Dim i = start
        Dim name As String = Nothing
        While i < toks.Count
            If toks(i).IsName Then
                name = toks(i).Text
                i += 1
                If i < toks.Count AndAlso toks(i).IsOp(".") Then
                    i += 1
                    While i < toks.Count AndAlso toks(i).IsOp(".") : i += 1 : End While
                    Continue While
                End If
                Exit While
            End If
            Exit While
        End While
        after = i
        If name Is Nothing Then Throw New TsqlException(102, "Incorrect syntax: object name expected.")
        Return name
    End Function

    Private Function NodeNames(nodes As List(Of Node)) As List(Of String)
        Dim res As New List(Of String)
        For Each part In SplitCommas(nodes)
            For Each nd In part
                If nd.IsName AndAlso Not nd.IsWord("ASC", "DESC") Then res.Add(nd.T.Text) : Exit For
            Next
        Next
        Return res
    End Function

    ' Column definition -> ColInfo and its SQLite text.
    Private Function ColumnDef(def As List(Of Node), ByRef sqlText As String, ByRef seed As Long) As ColInfo
        Dim col As New ColInfo With {.Name = def(0).T.Text}
        Dim i = 1
        Dim computed As List(Of Node) = Nothing
        Dim typeText As String = Nothing
        If i < def.Count AndAlso def(i).IsWord("AS") AndAlso i + 1 < def.Count AndAlso def(i + 1).IsGroup Then
            computed = def(i + 1).Kids
            i += 2
        Else
            If i >= def.Count OrElse Not def(i).IsName Then Throw New TsqlException(173, "The definition for column '" & col.Name & "' must include a data type.")
            Dim tname = def(i).T.Text
            i += 1
            ' a qualified type name like [dbo].[x] is not supported, "double precision" is
            If i < def.Count AndAlso def(i).IsWord("PRECISION") Then tname &= " precision" : i += 1
            If i < def.Count AndAlso def(i).IsGroup Then
                typeText = tname & "(" & Tree.Render(def(i).Kids).Replace(" ", "") & ")"
                i += 1
            Else
                typeText = tname
            End If
            col.Type = SqlType.Parse(typeText)
            If col.Type Is Nothing Then Throw New TsqlException(2715, "Column, parameter, or variable #" & col.Name & ": Cannot find data type " & typeText & ".")
        End If
        Dim pk = False, unique = False
        Dim defaultNodes As List(Of Node) = Nothing
        Dim collation As String = Nothing
        While i < def.Count
            Dim nd = def(i)
            If nd.IsWord("IDENTITY") Then
                col.Identity = True
                i += 1
                If i < def.Count AndAlso def(i).IsGroup Then
                    Dim a = SplitCommas(def(i).Kids)
                    ' Only the seed of IDENTITY(seed, increment) is read. The increment is
                    ' ignored, since AUTOINCREMENT always steps by 1.
                    If a.Count > 0 AndAlso a(0).Count = 1 Then Long.TryParse(a(0)(0).T.Text, seed)
                    i += 1
                End If
            ElseIf nd.IsWord("NOT") AndAlso i + 1 < def.Count AndAlso def(i + 1).IsWord("NULL") Then
                col.NotNull = True : i += 2
            ElseIf nd.IsWord("NOT") AndAlso i + 1 < def.Count AndAlso def(i + 1).IsWord("FOR") Then
                i += 3 ' NOT FOR REPLICATION
            ElseIf nd.IsWord("NULL") Then
                i += 1
            ElseIf nd.IsWord("PRIMARY") Then
                pk = True : i += 2
                If i < def.Count AndAlso def(i).IsWord("CLUSTERED", "NONCLUSTERED") Then i += 1
            ElseIf nd.IsWord("UNIQUE") Then
                unique = True : i += 1
                If i < def.Count AndAlso def(i).IsWord("CLUSTERED", "NONCLUSTERED") Then i += 1
            ElseIf nd.IsWord("CONSTRAINT") Then
                i += 2
            ElseIf nd.IsWord("DEFAULT") Then
                i += 1
                defaultNodes = New List(Of Node)
                If i < def.Count AndAlso def(i).IsOp("-", "+") Then defaultNodes.Add(def(i)) : i += 1
                If i < def.Count Then defaultNodes.Add(def(i)) : i += 1
                If i < def.Count AndAlso def(i).IsGroup AndAlso defaultNodes.Count > 0 AndAlso defaultNodes(defaultNodes.Count - 1).T IsNot Nothing AndAlso defaultNodes(defaultNodes.Count - 1).T.Kind = TokKind.Word Then
                    defaultNodes.Add(def(i)) : i += 1
                End If
            ElseIf nd.IsWord("COLLATE") Then
                If i + 1 < def.Count Then collation = def(i + 1).T.Text.ToUpperInvariant()
                i += 2
            ElseIf nd.IsWord("CHECK") Then
                ' CHECK and its parenthesised condition are skipped, so, unlike SQL Server, the
                ' condition is never enforced.
                i += 2
            ElseIf nd.IsWord("REFERENCES") Then
                i += 1
                ' The REFERENCES target and its ON DELETE / ON UPDATE actions are skipped. No
                ' foreign key or cascade is created.
                While i < def.Count AndAlso (def(i).IsName OrElse def(i).IsOp(".")) AndAlso Not def(i).IsWord("ON", "NOT", "NULL", "DEFAULT", "CONSTRAINT") : i += 1 : End While
                If i < def.Count AndAlso def(i).IsGroup Then i += 1
                While i + 1 < def.Count AndAlso def(i).IsWord("ON") AndAlso def(i + 1).IsWord("DELETE", "UPDATE")
                    i += 2
                    If i < def.Count AndAlso def(i).IsWord("CASCADE") Then
                        i += 1
                    ElseIf i + 1 < def.Count Then
                        i += 2
                    End If
                End While
            Else
                i += 1 ' ROWGUIDCOL, SPARSE, FILESTREAM, CLUSTERED ...
            End If
        End While
        Dim tr As New Translator(eng.Cat, Nothing)
        Dim sb As New StringBuilder(Q(col.Name))
        If computed IsNot Nothing Then
            sb.Append(" GENERATED ALWAYS AS (" & Tree.Render(tr.Translate(computed)) & ") VIRTUAL")
            sqlText = sb.ToString()
            Return col
        End If
        If col.Identity Then
            ' An IDENTITY column becomes the table's INTEGER PRIMARY KEY, so it is always unique
            ' and never NULL. In SQL Server an identity column needs neither a key nor a unique
            ' index.
            sb.Append(" INTEGER PRIMARY KEY AUTOINCREMENT")
        Else
            ' decimal columns get REAL affinity ("decimal(18,4) real"): SQLite would store 90.0 as the integer 90
            ' in a NUMERIC column, and 90 / 60 would then be an integer division
            Dim declared = typeText.ToLowerInvariant()
            ' SQL Server stores decimal values exactly. With REAL affinity, SQLite turns numeric
            ' values in this column into 8-byte floating point, so fractions such as 0.1 are held
            ' approximately.
            If col.Type.Kind = SqlKind.Decimal Then declared = col.Type.ToString() & " real"
            sb.Append(" " & If(declared.Contains("(") OrElse declared.Contains(" "), Q(declared), declared))
            If pk Then sb.Append(" PRIMARY KEY")
        End If
        If col.NotNull Then sb.Append(" NOT NULL")
        If unique Then sb.Append(" UNIQUE")
        If defaultNodes IsNot Nothing AndAlso defaultNodes.Count > 0 Then
            Dim d = tr.Translate(defaultNodes)
            Dim dText = Tree.Render(d)
            If d.Count = 1 AndAlso d(0).IsGroup Then
                sb.Append(" DEFAULT " & dText)
            Else
                sb.Append(" DEFAULT (" & dText & ")")
            End If
        End If
        If col.Type IsNot Nothing AndAlso col.Type.Kind = SqlKind.NVarChar Then
            ' Only collation names containing _CS or BIN compare case-sensitively (BINARY). Every
            ' other collation, whatever its accent or width settings, maps to the same TSQLCI
            ' collation.
            sb.Append(If(collation IsNot Nothing AndAlso (collation.Contains("_CS") OrElse collation.Contains("BIN")), " COLLATE BINARY", " COLLATE TSQLCI"))
        End If
        sqlText = sb.ToString()
        Return col
    End Function

    Private Sub CreateTable(toks As List(Of Tok))
        Dim after = 0
        Dim name = LastName(toks, 2, after)
        Dim nodes = Tree.Build(toks.GetRange(after, toks.Count - after))
        If nodes.Count = 0 OrElse Not nodes(0).IsGroup Then Throw New TsqlException(102, "Incorrect syntax near '" & name & "'.")
        Dim t As New TableInfo With {.Name = name}
        Dim defs As New List(Of String)
        Dim tableCons As New List(Of String)
        Dim seed As Long = 1
        Dim identityCol As String = Nothing
        Dim pkCols As List(Of String) = Nothing
        For Each d In SplitCommas(nodes(0).Kids)
            If d.Count = 0 Then Continue For
            Dim k = 0
            If d(0).IsWord("CONSTRAINT") Then k = 2
            If k < d.Count AndAlso d(k).IsWord("PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then
                Dim kind = d(k).T.Up
                Dim grp = d.Skip(k).FirstOrDefault(Function(x) x.IsGroup)
                If kind = "PRIMARY" AndAlso grp IsNot Nothing Then
                    pkCols = NodeNames(grp.Kids)
                ElseIf kind = "UNIQUE" AndAlso grp IsNot Nothing Then
                    tableCons.Add("UNIQUE (" & String.Join(", ", NodeNames(grp.Kids).Select(Function(c) Q(c))) & ")")
                End If
                ' Table entries for FOREIGN KEY, CHECK and INDEX are dropped without effect. Only
                ' PRIMARY KEY and UNIQUE with a column list are carried over.
                Continue For
            End If
            Dim sqlText As String = Nothing
            Dim s As Long = 1
            Dim col = ColumnDef(d, sqlText, s)
            If col.Identity Then identityCol = col.Name : seed = s
            t.Columns.Add(col)
            defs.Add(sqlText)
        Next
        If pkCols IsNot Nothing Then
            If pkCols.Count = 1 AndAlso identityCol IsNot Nothing AndAlso String.Equals(pkCols(0), identityCol, StringComparison.OrdinalIgnoreCase) Then
                ' already the INTEGER PRIMARY KEY
            ElseIf identityCol IsNot Nothing Then
                ' A primary key on other columns than the identity column becomes a UNIQUE
                ' constraint, because the identity column already holds SQLite's primary key.
                tableCons.Add("UNIQUE (" & String.Join(", ", pkCols.Select(Function(c) Q(c))) & ")")
            Else
                tableCons.Add("PRIMARY KEY (" & String.Join(", ", pkCols.Select(Function(c) Q(c))) & ")")
            End If
            For Each pc In pkCols
                Dim c = t.Find(pc)
                If c IsNot Nothing Then c.NotNull = True
            Next
        End If
        defs.AddRange(tableCons)
        If eng.Cat.Find(name) IsNot Nothing AndAlso Not eng.Cat.Find(name).IsView OrElse TableExists(name) Then
            Throw New TsqlException(2714, "There is already an object named '" & name & "' in the database.")
        End If
        RunSql("CREATE TABLE " & Q(name) & " (" & String.Join(", ", defs) & ")", Nothing, Nothing)
        If identityCol IsNot Nothing AndAlso seed <> 1 Then
            RunSql("INSERT INTO sqlite_sequence (name, seq) VALUES (" & SqlStr(name) & ", " & (seed - 1) & ")", Nothing, Nothing)
        End If
        eng.SaveTable(conn, name, t)
        BuildTriggers(t)
        Done(0, False, 0)
    End Sub

    Private Function TableExists(name As String) As Boolean
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT COUNT(*) FROM sqlite_master WHERE name = @n COLLATE NOCASE AND type IN ('table','view')"
            cmd.Parameters.AddWithValue("@n", name)
            Return Convert.ToInt64(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    ' Triggers that bring dates, times and bits written in any form into the stored form, and apply
    ' defaults added with ALTER TABLE ... ADD DEFAULT ... FOR col.
    Private Sub BuildTriggers(t As TableInfo)
        RunSql("DROP TRIGGER IF EXISTS " & Q("tsql_ins_" & t.Name), Nothing, Nothing)
        RunSql("DROP TRIGGER IF EXISTS " & Q("tsql_upd_" & t.Name), Nothing, Nothing)
        Dim ins As New List(Of String), upd As New List(Of String), updCols As New List(Of String)
        For Each c In t.Columns
            If c.Type Is Nothing Then Continue For
            Dim norm As String = Nothing
            Select Case c.Type.Kind
                Case SqlKind.Date, SqlKind.Time, SqlKind.DateTime, SqlKind.DateTime2, SqlKind.Bit, SqlKind.Decimal
                    norm = "tsql_cast(" & Q(c.Name) & ", " & SqlStr(c.Type.ToString()) & ")"
            End Select
            If norm IsNot Nothing Then
                upd.Add(Q(c.Name) & " = " & norm)
                updCols.Add(Q(c.Name))
            End If
            If c.DefaultSql IsNot Nothing Then
                Dim v = "ifnull(" & Q(c.Name) & ", " & c.DefaultSql & ")"
                If norm IsNot Nothing Then v = "tsql_cast(" & v & ", " & SqlStr(c.Type.ToString()) & ")"
                ins.Add(Q(c.Name) & " = " & v)
            ElseIf norm IsNot Nothing Then
                ins.Add(Q(c.Name) & " = " & norm)
            End If
        Next
        If ins.Count > 0 Then
            RunSql("CREATE TRIGGER " & Q("tsql_ins_" & t.Name) & " AFTER INSERT ON " & Q(t.Name) & " BEGIN UPDATE " & Q(t.Name) &
                   " SET " & String.Join(", ", ins) & " WHERE rowid = NEW.rowid; END", Nothing, Nothing)
        End If
        If upd.Count > 0 Then
            RunSql("CREATE TRIGGER " & Q("tsql_upd_" & t.Name) & " AFTER UPDATE OF " & String.Join(", ", updCols) & " ON " & Q(t.Name) &
                   " BEGIN UPDATE " & Q(t.Name) & " SET " & String.Join(", ", upd) & " WHERE rowid = NEW.rowid; END", Nothing, Nothing)
        End If
    End Sub

    Private Sub CreateView(toks As List(Of Tok), replace As Boolean)
        ' CREATE [OR ALTER] VIEW name [(cols)] [WITH ...] AS select  /  ALTER VIEW ...
        Dim i = 1
        If toks(i).IsWord("OR") Then i += 2
        If Not toks(i).IsWord("VIEW") Then Throw New TsqlException(50000, String.Join(" ", toks.Take(4).Select(Function(x) x.Text)) & " is not supported by this SQL Server stand-in.")
        Dim after = 0
        Dim name = LastName(toks, i + 1, after)
        Dim nodes = Tree.Build(toks.GetRange(after, toks.Count - after))
        Dim k = 0
        Dim colNames As List(Of String) = Nothing
        If k < nodes.Count AndAlso nodes(k).IsGroup Then colNames = NodeNames(nodes(k).Kids) : k += 1
        If k < nodes.Count AndAlso nodes(k).IsWord("WITH") Then
            k += 1
            While k < nodes.Count AndAlso Not nodes(k).IsWord("AS") : k += 1 : End While
        End If
        If k >= nodes.Count OrElse Not nodes(k).IsWord("AS") Then Throw New TsqlException(102, "Incorrect syntax near '" & name & "'. AS expected.")
        Dim body = nodes.GetRange(k + 1, nodes.Count - k - 1)
        ' a trailing ORDER BY or semicolon
        While body.Count > 0 AndAlso body(body.Count - 1).IsOp(";") : body.RemoveAt(body.Count - 1) : End While
        Dim tr As New Translator(eng.Cat, Nothing)
        Dim shape = tr.InferStatement(body)
        Dim sqlBody = Tree.Render(tr.Translate(body))
        If replace Then RunSql("DROP VIEW IF EXISTS " & Q(name), Nothing, Nothing)
        RunSql("CREATE VIEW " & Q(name) & If(colNames IsNot Nothing, " (" & String.Join(", ", colNames.Select(Function(c) Q(c))) & ")", "") & " AS " & sqlBody, Nothing, Nothing)
        ' catalog: names from SQLite, types from the inference, else the declared type SQLite reports
        Dim t As New TableInfo With {.Name = name, .IsView = True}
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT name, type FROM pragma_table_info(@v)"
            cmd.Parameters.AddWithValue("@v", name)
            Using r = cmd.ExecuteReader()
                Dim idx = 0
                While r.Read()
                    Dim ty As SqlType = Nothing
                    If shape IsNot Nothing AndAlso idx < shape.Types.Count Then ty = shape.Types(idx)
                    Dim decl = SqlType.Parse(If(r.IsDBNull(1), "", r.GetString(1)))
                    t.Columns.Add(New ColInfo With {.Name = r.GetString(0), .Type = If(decl, ty)})
                    idx += 1
                End While
            End Using
        End Using
        eng.SaveTable(conn, name, t)
        Done(0, False, 0)
    End Sub

    Private Sub CreateIndex(toks As List(Of Tok))
        Dim i = 1
        Dim unique = False
        While i < toks.Count AndAlso Not toks(i).IsWord("INDEX")
            If toks(i).IsWord("UNIQUE") Then unique = True
            i += 1
        End While
        i += 1
        Dim idxName = toks(i).Text
        i += 1
        If Not toks(i).IsWord("ON") Then Throw New TsqlException(102, "Incorrect syntax near '" & idxName & "'.")
        Dim after = 0
        Dim table = LastName(toks, i + 1, after)
        Dim nodes = Tree.Build(toks.GetRange(after, toks.Count - after))
        If nodes.Count = 0 OrElse Not nodes(0).IsGroup Then Throw New TsqlException(102, "Incorrect syntax near '" & table & "'.")
        Dim cols As New List(Of String)
        For Each part In SplitCommas(nodes(0).Kids)
            If part.Count = 0 Then Continue For
            Dim c = Q(part(0).T.Text)
            If part.Count > 1 AndAlso part(1).IsWord("DESC") Then c &= " DESC"
            cols.Add(c)
        Next
        ' The index name is prefixed with the table name because SQLite index names are unique per
        ' database, whereas SQL Server's are per table. IF NOT EXISTS silently keeps an existing
        ' index of that name, where SQL Server raises an error.
        RunSql("CREATE " & If(unique, "UNIQUE ", "") & "INDEX IF NOT EXISTS " & Q(table & "_" & idxName) & " ON " & Q(table) & " (" & String.Join(", ", cols) & ")", Nothing, Nothing)
        Done(0, False, 0)
    End Sub

    Private Sub AlterTable(toks As List(Of Tok))
        Dim after = 0
        Dim name = LastName(toks, 2, after)
        Dim t = eng.Cat.Find(name)
        If t Is Nothing OrElse t.IsView Then Throw New TsqlException(4902, "Cannot find the object """ & name & """ because it does not exist or you do not have permissions.")
        Dim nodes = Tree.Build(toks.GetRange(after, toks.Count - after))
        Dim k = 0
        If k < nodes.Count AndAlso nodes(k).IsWord("WITH") Then k += 2 ' WITH CHECK / NOCHECK
        If k >= nodes.Count Then Throw New TsqlException(102, "Incorrect syntax near '" & name & "'.")
        Dim action = nodes(k).T.Up
        Dim rest = nodes.GetRange(k + 1, nodes.Count - k - 1)
        Select Case action
            Case "ADD"
                For Each item In SplitCommas(rest)
                    If item.Count = 0 Then Continue For
                    Dim j = 0
                    If item(0).IsWord("CONSTRAINT") Then j = 2
                    If j < item.Count AndAlso item(j).IsWord("DEFAULT") Then
                        ' ADD [CONSTRAINT x] DEFAULT (expr) FOR col
                        Dim forIdx = item.FindIndex(Function(x) x.IsWord("FOR"))
                        If forIdx < 0 OrElse forIdx + 1 >= item.Count Then Throw New TsqlException(102, "Incorrect syntax near 'DEFAULT'.")
                        Dim col = t.Find(item(forIdx + 1).T.Text)
                        If col Is Nothing Then Throw New TsqlException(1752, "Column '" & item(forIdx + 1).T.Text & "' in table '" & name & "' is invalid for creating a default constraint.")
                        Dim tr As New Translator(eng.Cat, Nothing)
                        col.DefaultSql = Tree.Render(tr.Translate(item.GetRange(j + 1, forIdx - j - 1)))
                    ElseIf j < item.Count AndAlso item(j).IsWord("UNIQUE") Then
                        Dim grp = item.FirstOrDefault(Function(x) x.IsGroup)
                        If grp IsNot Nothing Then
                            ' A UNIQUE constraint without its own name gets a name built from
                            ' Environment.TickCount.
                            RunSql("CREATE UNIQUE INDEX IF NOT EXISTS " & Q(name & "_" & If(j = 2, item(1).T.Text, "uq" & Environment.TickCount)) & " ON " & Q(name) & " (" &
                                   String.Join(", ", NodeNames(grp.Kids).Select(Function(c) Q(c))) & ")", Nothing, Nothing)
                        End If
                    ElseIf j < item.Count AndAlso item(j).IsWord("PRIMARY", "FOREIGN", "CHECK") Then
                        ' not enforced by the stand-in
                    Else
                        Dim sqlText As String = Nothing
                        Dim seed As Long
                        Dim col = ColumnDef(item, sqlText, seed)
                        If col.Identity Then Throw New TsqlException(50000, "Adding an IDENTITY column is not supported by this SQL Server stand-in.")
                        ' SQL Server refuses a NOT NULL column without a default on a table that
                        ' has rows. Here the NOT NULL is removed from the SQLite definition
                        ' instead, while the catalog still records the column as NotNull.
                        If col.NotNull AndAlso Not sqlText.Contains(" DEFAULT ") Then sqlText = sqlText.Replace(" NOT NULL", "")
                        RunSql("ALTER TABLE " & Q(name) & " ADD COLUMN " & sqlText, Nothing, Nothing)
                        t.Columns.Add(col)
                    End If
                Next
            Case "DROP"
                DropTriggers(t)
                Dim items = SplitCommas(rest)
                Dim isColumn = False
                For Each item In items
                    If item.Count = 0 Then Continue For
                    Dim j = 0
                    If item(0).IsWord("COLUMN") Then isColumn = True : j = 1
                    ' DROP CONSTRAINT is skipped, so a unique index created by ADD CONSTRAINT ...
                    ' UNIQUE remains after the constraint is dropped.
                    If item(0).IsWord("CONSTRAINT") Then isColumn = False : Continue For
                    If Not isColumn Then Continue For
                    If j < item.Count AndAlso item(j).IsWord("IF") Then j += 2
                    Dim cn = item(j).T.Text
                    RunSql("ALTER TABLE " & Q(name) & " DROP COLUMN " & Q(cn), Nothing, Nothing)
                    t.Columns.RemoveAll(Function(c) String.Equals(c.Name, cn, StringComparison.OrdinalIgnoreCase))
                Next
            Case "ALTER"
                ' ALTER COLUMN c type: SQLite keeps any value, only the catalog changes
                Dim j = 0
                If j < rest.Count AndAlso rest(j).IsWord("COLUMN") Then j += 1
                Dim col = t.Find(rest(j).T.Text)
                If col Is Nothing Then Throw New TsqlException(4924, "ALTER TABLE ALTER COLUMN failed because column '" & rest(j).T.Text & "' does not exist in table '" & name & "'.")
                Dim tt = rest(j + 1).T.Text
                If j + 2 < rest.Count AndAlso rest(j + 2).IsGroup Then tt &= "(" & Tree.Render(rest(j + 2).Kids).Replace(" ", "") & ")"
                ' A type name that SqlType cannot parse leaves the old type in place without an
                ' error.
                col.Type = If(SqlType.Parse(tt), col.Type)
            ' WITH CHECK / NOCHECK CONSTRAINT, ENABLE / DISABLE TRIGGER and SET options are
            ' accepted and change nothing.
            Case "CHECK", "NOCHECK", "ENABLE", "DISABLE", "SET"
            Case Else
                Throw New TsqlException(50000, "ALTER TABLE ... " & action & " is not supported by this SQL Server stand-in.")
        End Select
        eng.SaveTable(conn, t.Name, t)
        BuildTriggers(t)
        Done(0, False, 0)
    End Sub

    Private Sub DropTriggers(t As TableInfo)
        RunSql("DROP TRIGGER IF EXISTS " & Q("tsql_ins_" & t.Name), Nothing, Nothing)
        RunSql("DROP TRIGGER IF EXISTS " & Q("tsql_upd_" & t.Name), Nothing, Nothing)
    End Sub

    Private Sub DropObjects(toks As List(Of Tok))
        Dim isView = toks(1).IsWord("VIEW")
        Dim i = 2
        Dim ifExists = False
        If i + 1 < toks.Count AndAlso toks(i).IsWord("IF") AndAlso toks(i + 1).IsWord("EXISTS") Then ifExists = True : i += 2
        While i < toks.Count
            Dim after = 0
            Dim name = LastName(toks, i, after)
            i = after
            If i < toks.Count AndAlso toks(i).IsOp(",") Then i += 1
            If Not TableExists(name) Then
                If ifExists Then Continue While
                Throw New TsqlException(3701, "Cannot drop the " & If(isView, "view", "table") & " '" & name & "', because it does not exist or you do not have permission.")
            End If
            RunSql("DROP " & If(isView, "VIEW ", "TABLE ") & Q(name), Nothing, Nothing)
            eng.SaveTable(conn, name, Nothing)
        End While
        Done(0, False, 0)
    End Sub

    Private Sub DropIndex(toks As List(Of Tok))
        ' DROP INDEX name ON table  /  DROP INDEX table.name
        Dim i = 2
        If i + 1 < toks.Count AndAlso toks(i).IsWord("IF") Then i += 2
        Dim names As New List(Of String)
        While i < toks.Count AndAlso Not toks(i).IsWord("ON")
            If toks(i).IsName Then names.Add(toks(i).Text)
            i += 1
        End While
        Dim idx As String
        If i < toks.Count AndAlso toks(i).IsWord("ON") Then
            idx = LastName(toks, i + 1) & "_" & names(names.Count - 1)
        Else
            idx = names(names.Count - 2) & "_" & names(names.Count - 1)
        End If
        ' IF EXISTS is always used, so dropping an index that does not exist succeeds silently.
        ' SQL Server would raise error 3701 unless IF EXISTS was written.
        RunSql("DROP INDEX IF EXISTS " & Q(idx), Nothing, Nothing)
        Done(0, False, 0)
    End Sub
End Class
