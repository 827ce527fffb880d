' Stand-in for Microsoft SQL Server (part of SqlServerStub, a TDS server on SQLite).
' T-SQL tokenizer, parenthesis tree and statement splitter (T-SQL needs no semicolons between statements).

Public Enum TokKind
    Word
    QIdent
    Str
    Num
    Param
    SysVar
    Op
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Unicode As Boolean

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Public ReadOnly Property Up As String
        Get
            Return If(Kind = TokKind.Word, Text.ToUpperInvariant(), "")
        End Get
    End Property

    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TokKind.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsOp(ParamArray ops As String()) As Boolean
        If Kind <> TokKind.Op Then Return False
        For Each o In ops
            If Text = o Then Return True
        Next
        Return False
    End Function

    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TokKind.Word OrElse Kind = TokKind.QIdent
        End Get
    End Property

    Public Function Render() As String
        Select Case Kind
            Case TokKind.QIdent : Return """" & Text.Replace("""", """""") & """"
            Case TokKind.Str : Return "'" & Text.Replace("'", "''") & "'"
            Case TokKind.Param : Return "@" & Text
            Case TokKind.SysVar : Return "@@" & Text
            Case Else : Return Text
        End Select
    End Function

    Public Overrides Function ToString() As String
        Return Render()
    End Function
End Class

Public Module Tokenizer
    Private Function IsIdentChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse c = "@"c
    End Function

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim res As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then i += 1 : Continue While
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0) : i += 1 : End While
                Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim depth = 0
                While i < n
                    If sql(i) = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                        depth += 1 : i += 2
                    ElseIf sql(i) = "*"c AndAlso i + 1 < n AndAlso sql(i + 1) = "/"c Then
                        depth -= 1 : i += 2
                        If depth = 0 Then Exit While
                    Else
                        i += 1
                    End If
                End While
                Continue While
            End If
            If (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c Then
                Dim t = ReadQuoted(sql, i + 1, "'"c, "'"c)
                res.Add(New Tok(TokKind.Str, t.Item1) With {.Unicode = True})
                i = t.Item2
                Continue While
            End If
            If c = "'"c Then
                Dim t = ReadQuoted(sql, i, "'"c, "'"c)
                res.Add(New Tok(TokKind.Str, t.Item1))
                i = t.Item2
                Continue While
            End If
            If c = "["c Then
                Dim t = ReadQuoted(sql, i, "["c, "]"c)
                res.Add(New Tok(TokKind.QIdent, t.Item1))
                i = t.Item2
                Continue While
            End If
            ' A double-quoted name always becomes a quoted identifier here. SQL Server treats
            ' double quotes as string delimiters when QUOTED_IDENTIFIER is OFF, and this stub
            ' ignores that setting.
            If c = """"c Then
                Dim t = ReadQuoted(sql, i, """"c, """"c)
                res.Add(New Tok(TokKind.QIdent, t.Item1))
                i = t.Item2
                Continue While
            End If
            If c = "@"c Then
                Dim j = i + 1
                Dim sys = False
                If j < n AndAlso sql(j) = "@"c Then sys = True : j += 1
                Dim st = j
                While j < n AndAlso IsIdentChar(sql(j)) : j += 1 : End While
                res.Add(New Tok(If(sys, TokKind.SysVar, TokKind.Param), sql.Substring(st, j - st)))
                i = j
                Continue While
            End If
            If Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim j = i
                If c = "0"c AndAlso j + 1 < n AndAlso (sql(j + 1) = "x"c OrElse sql(j + 1) = "X"c) Then
                    j += 2
                    While j < n AndAlso Uri.IsHexDigit(sql(j)) : j += 1 : End While
                    res.Add(New Tok(TokKind.Num, "X'" & sql.Substring(i + 2, j - i - 2) & "'"))
                    i = j
                    Continue While
                End If
                While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                If j < n AndAlso sql(j) = "."c Then
                    j += 1
                    While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                End If
                If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse ((sql(j + 1) = "+"c OrElse sql(j + 1) = "-"c) AndAlso j + 2 < n AndAlso Char.IsDigit(sql(j + 2)))) Then
                    j += 2
                    While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                End If
                res.Add(New Tok(TokKind.Num, sql.Substring(i, j - i)))
                i = j
                Continue While
            End If
            If Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim j = i
                ' A word stops at an at sign, so text such as a@b splits into the word a and the
                ' parameter b. SQL Server allows the at sign after the first character of a
                ' regular identifier.
                While j < n AndAlso IsIdentChar(sql(j)) AndAlso sql(j) <> "@"c : j += 1 : End While
                res.Add(New Tok(TokKind.Word, sql.Substring(i, j - i)))
                i = j
                Continue While
            End If
            If i + 1 < n Then
                Dim two = sql.Substring(i, 2)
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "!<" OrElse two = "!>" OrElse two = "||" OrElse
                   two = "+=" OrElse two = "-=" OrElse two = "*=" OrElse two = "/=" Then
                    res.Add(New Tok(TokKind.Op, two))
                    i += 2
                    Continue While
                End If
            End If
            res.Add(New Tok(TokKind.Op, c.ToString()))
            i += 1
        End While
        Return res
    End Function

    Private Function ReadQuoted(sql As String, start As Integer, open As Char, close As Char) As Tuple(Of String, Integer)
        Dim sb As New StringBuilder()
        Dim i = start + 1
        While i < sql.Length
            If sql(i) = close Then
                If i + 1 < sql.Length AndAlso sql(i + 1) = close Then
                    sb.Append(close) : i += 2
                Else
                    Return Tuple.Create(sb.ToString(), i + 1)
                End If
            Else
                sb.Append(sql(i)) : i += 1
            End If
        End While
        If open = "'"c Then Throw New TsqlException(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
        Throw New TsqlException(102, "Incorrect syntax near '" & sb.ToString() & "'.")
    End Function
End Module

' A node of the parenthesis tree: a token, or a group "( ... )" with its children.
Public Class Node
    Public T As Tok
    Public Kids As List(Of Node)

    Public Sub New(t As Tok)
        Me.T = t
    End Sub

    Public Sub New(kids As List(Of Node))
        Me.Kids = kids
    End Sub

    Public ReadOnly Property IsGroup As Boolean
        Get
            Return Kids IsNot Nothing
        End Get
    End Property

    Public Function IsWord(ParamArray words As String()) As Boolean
        Return T IsNot Nothing AndAlso T.IsWord(words)
    End Function

    Public Function IsOp(ParamArray ops As String()) As Boolean
        Return T IsNot Nothing AndAlso T.IsOp(ops)
    End Function

    Public ReadOnly Property IsName As Boolean
        Get
            Return T IsNot Nothing AndAlso T.IsName
        End Get
    End Property

    Public Shared Function W(text As String) As Node
        Return New Node(New Tok(TokKind.Word, text))
    End Function

    Public Shared Function O(text As String) As Node
        Return New Node(New Tok(TokKind.Op, text))
    End Function

    Public Shared Function S(text As String) As Node
        Return New Node(New Tok(TokKind.Str, text))
    End Function

    Public Shared Function Q(text As String) As Node
        Return New Node(New Tok(TokKind.QIdent, text))
    End Function
End Class

Public Module Tree
    Public Function Build(toks As List(Of Tok)) As List(Of Node)
        Dim pos = 0
        Return BuildLevel(toks, pos, False)
    End Function

    Private Function BuildLevel(toks As List(Of Tok), ByRef pos As Integer, inGroup As Boolean) As List(Of Node)
        Dim res As New List(Of Node)
        While pos < toks.Count
            Dim t = toks(pos)
            If t.IsOp("(") Then
                pos += 1
                res.Add(New Node(BuildLevel(toks, pos, True)))
            ElseIf t.IsOp(")") Then
                If Not inGroup Then Throw New TsqlException(102, "Incorrect syntax near ')'.")
                pos += 1
                Return res
            Else
                res.Add(New Node(t))
                pos += 1
            End If
        End While
        If inGroup Then Throw New TsqlException(102, "Incorrect syntax near '('. A closing parenthesis is missing.")
        Return res
    End Function

    Public Function Render(nodes As List(Of Node)) As String
        Dim sb As New StringBuilder()
        RenderTo(nodes, sb)
        Return sb.ToString()
    End Function

    Private Sub RenderTo(nodes As List(Of Node), sb As StringBuilder)
        Dim prevDot = True
        For Each nd In nodes
            If nd.IsGroup Then
                sb.Append("(")
                RenderTo(nd.Kids, sb)
                sb.Append(")")
                prevDot = False
            Else
                Dim isDot = nd.T.IsOp(".")
                If Not prevDot AndAlso Not isDot AndAlso sb.Length > 0 Then sb.Append(" ")
                sb.Append(nd.T.Render())
                prevDot = isDot
            End If
        Next
    End Sub

    ' Splits a node list at top-level commas.
    Public Function SplitCommas(nodes As List(Of Node)) As List(Of List(Of Node))
        Dim res As New List(Of List(Of Node))
        Dim cur As New List(Of Node)
        For Each nd In nodes
            If nd.IsOp(",") Then
                res.Add(cur) : cur = New List(Of Node)
            Else
                cur.Add(nd)
            End If
        Next
        res.Add(cur)
        Return res
    End Function

    Public Function Join(parts As List(Of List(Of Node))) As List(Of Node)
        Dim res As New List(Of Node)
        For i = 0 To parts.Count - 1
            If i > 0 Then res.Add(Node.O(","))
            res.AddRange(parts(i))
        Next
        Return res
    End Function
End Module

' Control flow of a batch: simple statements, IF ... ELSE, BEGIN ... END.
Public MustInherit Class Stmt
End Class

Public Class SimpleStmt
    Inherits Stmt
    Public Toks As List(Of Tok)
End Class

Public Class IfStmt
    Inherits Stmt
    Public Cond As List(Of Tok)
    Public ThenS As Stmt
    Public ElseS As Stmt
End Class

Public Class BlockStmt
    Inherits Stmt
    Public Body As New List(Of Stmt)
End Class

Public Class StatementParser
    Private ReadOnly toks As List(Of Tok)
    Private pos As Integer

    Private Shared ReadOnly StartWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "IF", "SET", "DECLARE", "PRINT", "EXEC", "EXECUTE",
        "USE", "BEGIN", "TRUNCATE", "WHILE", "RETURN", "COMMIT", "ROLLBACK", "SAVE", "MERGE", "GRANT", "DENY", "REVOKE", "CHECKPOINT", "DBCC", "GO", "RAISERROR", "THROW"}

    Public Sub New(toks As List(Of Tok))
        Me.toks = toks
    End Sub

    Public Shared Function Parse(sql As String) As List(Of Stmt)
        Dim p As New StatementParser(Tokenizer.Tokenize(sql))
        Dim res As New List(Of Stmt)
        While True
            p.SkipSemis()
            If p.pos >= p.toks.Count Then Exit While
            If p.toks(p.pos).IsWord("END", "ELSE") Then Throw New TsqlException(156, "Incorrect syntax near the keyword '" & p.toks(p.pos).Text & "'.")
            res.Add(p.ParseOne())
        End While
        Return res
    End Function

    Private Sub SkipSemis()
        While pos < toks.Count AndAlso toks(pos).IsOp(";") : pos += 1 : End While
    End Sub

    Private Function ParseOne() As Stmt
        Dim t = toks(pos)
        If t.IsWord("IF") Then
            pos += 1
            Dim s As New IfStmt()
            s.Cond = ReadCondition()
            If pos >= toks.Count Then Throw New TsqlException(102, "Incorrect syntax near the end of the IF condition.")
            s.ThenS = ParseOne()
            Dim save = pos
            SkipSemis()
            If pos < toks.Count AndAlso toks(pos).IsWord("ELSE") Then
                pos += 1
                s.ElseS = ParseOne()
            Else
                pos = save
            End If
            Return s
        End If
        ' This stub rejects every WHILE loop with error 50000, whereas SQL Server runs WHILE
        ' loops.
        If t.IsWord("WHILE") Then Throw New TsqlException(50000, "WHILE loops are not supported by this SQL Server stand-in.")
        If t.IsWord("BEGIN") AndAlso Not (pos + 1 < toks.Count AndAlso toks(pos + 1).IsWord("TRAN", "TRANSACTION", "DISTRIBUTED", "TRY", "CATCH")) Then
            pos += 1
            Dim b As New BlockStmt()
            While True
                SkipSemis()
                If pos >= toks.Count Then Throw New TsqlException(102, "Incorrect syntax: END expected.")
                If toks(pos).IsWord("END") Then pos += 1 : Exit While
                b.Body.Add(ParseOne())
            End While
            Return b
        End If
        ' The CATCH statements are skipped without being parsed into the block, so they never take
        ' effect. SQL Server instead moves to the CATCH block when an error occurs inside the TRY
        ' block.
        If t.IsWord("BEGIN") AndAlso pos + 1 < toks.Count AndAlso toks(pos + 1).IsWord("TRY") Then
            ' BEGIN TRY ... END TRY BEGIN CATCH ... END CATCH: run the TRY part, drop the CATCH part
            pos += 2
            Dim b As New BlockStmt()
            While True
                SkipSemis()
                If pos >= toks.Count Then Throw New TsqlException(102, "Incorrect syntax: END TRY expected.")
                If toks(pos).IsWord("END") AndAlso pos + 1 < toks.Count AndAlso toks(pos + 1).IsWord("TRY") Then pos += 2 : Exit While
                b.Body.Add(ParseOne())
            End While
            SkipSemis()
            If pos + 1 < toks.Count AndAlso toks(pos).IsWord("BEGIN") AndAlso toks(pos + 1).IsWord("CATCH") Then
                Dim depth = 0
                pos += 2
                While pos < toks.Count
                    If toks(pos).IsWord("END") AndAlso pos + 1 < toks.Count AndAlso toks(pos + 1).IsWord("CATCH") AndAlso depth = 0 Then pos += 2 : Exit While
                    pos += 1
                End While
            End If
            Return b
        End If
        Return ReadSimple()
    End Function

    ' IF condition: up to the first statement keyword at depth 0.
    Private Function ReadCondition() As List(Of Tok)
        Dim res As New List(Of Tok)
        Dim depth = 0
        While pos < toks.Count
            Dim t = toks(pos)
            If t.IsOp("(") Then depth += 1
            If t.IsOp(")") Then depth -= 1
            If depth = 0 AndAlso t.Kind = TokKind.Word AndAlso StartWords.Contains(t.Text) AndAlso res.Count > 0 Then Exit While
            res.Add(t)
            pos += 1
        End While
        Return res
    End Function

    Private Function ReadSimple() As Stmt
        Dim res As New List(Of Tok)
        Dim depth = 0, caseDepth = 0
        Dim kind = toks(pos).Up
        If kind = "WITH" Then kind = "SELECT"
        Dim second = If(pos + 1 < toks.Count, toks(pos + 1).Up, "")
        Dim third = If(pos + 2 < toks.Count, toks(pos + 2).Up, "")
        Dim wholeBatch = (kind = "CREATE" OrElse kind = "ALTER") AndAlso
            (second = "VIEW" OrElse second = "PROCEDURE" OrElse second = "PROC" OrElse second = "FUNCTION" OrElse second = "TRIGGER" OrElse
             (second = "OR" AndAlso third = "ALTER"))
        Dim seenValues = False, seenSelect = (kind = "SELECT"), seenSet = False
        While pos < toks.Count
            Dim t = toks(pos)
            If Not wholeBatch AndAlso res.Count > 0 AndAlso depth = 0 Then
                If t.IsOp(";") Then pos += 1 : Exit While
                If t.IsWord("ELSE") AndAlso caseDepth = 0 Then Exit While
                If t.IsWord("END") AndAlso caseDepth = 0 Then Exit While
                If t.Kind = TokKind.Word AndAlso StartWords.Contains(t.Text) Then
                    Dim prev = res(res.Count - 1)
                    Dim belongs = False
                    Select Case t.Up
                        Case "SELECT"
                            If prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then belongs = True
                            If kind = "INSERT" AndAlso Not seenValues AndAlso Not seenSelect Then belongs = True
                            If kind = "SELECT" AndAlso prev.IsOp(")") AndAlso res(0).IsWord("WITH") AndAlso Not seenSelect Then belongs = True
                        Case "SET"
                            If kind = "UPDATE" AndAlso Not seenSet Then belongs = True
                            If kind = "ALTER" Then belongs = True
                        Case "INSERT", "UPDATE", "DELETE"
                            If prev.IsWord("ON", "FOR", "AFTER", "OF", "INSTEAD") Then belongs = True
                        Case "DROP", "ALTER"
                            If kind = "ALTER" Then belongs = True
                        Case "EXEC", "EXECUTE"
                            If kind = "INSERT" AndAlso Not seenValues AndAlso Not seenSelect Then belongs = True
                    End Select
                    If Not belongs Then Exit While
                End If
            End If
            If t.IsOp("(") Then depth += 1
            If t.IsOp(")") Then depth -= 1
            If t.IsWord("CASE") Then caseDepth += 1
            If t.IsWord("END") AndAlso caseDepth > 0 Then caseDepth -= 1
            If depth = 0 Then
                If t.IsWord("VALUES") Then seenValues = True
                If t.IsWord("SELECT") AndAlso res.Count > 0 Then seenSelect = True
                If t.IsWord("SET") AndAlso res.Count > 0 Then seenSet = True
            End If
            res.Add(t)
            pos += 1
        End While
        Return New SimpleStmt With {.Toks = res}
    End Function
End Class
