' Stand-in for Microsoft SQL Server (part of SqlServerStub, a TDS server on SQLite).
' Translates T-SQL statements into SQLite statements and infers the T-SQL types of result columns.

Public Class ColInfo
    Public Name As String
    Public Type As SqlType
    Public Identity As Boolean
    Public NotNull As Boolean
    Public DefaultSql As String ' SQLite expression of a default added with ALTER TABLE ... DEFAULT ... FOR col
End Class

Public Class TableInfo
    Public Name As String
    Public IsView As Boolean
    Public Columns As New List(Of ColInfo)

    Public Function Find(col As String) As ColInfo
        For Each c In Columns
            If String.Equals(c.Name, col, StringComparison.OrdinalIgnoreCase) Then Return c
        Next
        Return Nothing
    End Function
End Class

Public Class Catalog
    Public ReadOnly Tables As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)

    Public Function Find(name As String) As TableInfo
        Dim t As TableInfo = Nothing
        If name IsNot Nothing AndAlso Tables.TryGetValue(name, t) Then Return t
        Return Nothing
    End Function
End Class

' Names and types of the columns of a SELECT, as far as they can be derived from the statement text.
Public Class SelectShape
    Public Names As New List(Of String)  ' Nothing = take the engine's name
    Public Types As New List(Of SqlType) ' Nothing = unknown
    Public Compound As Boolean           ' UNION etc.: the types combine all branches (the engine reports the first)
End Class

Public Class Translator
    Private ReadOnly cat As Catalog
    Private ReadOnly paramTypes As Dictionary(Of String, SqlType)
    Public Const DatabaseName As String = "Tuning-Datenbank"

    Public Sub New(cat As Catalog, paramTypes As Dictionary(Of String, SqlType))
        Me.cat = cat
        Me.paramTypes = If(paramTypes, New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase))
    End Sub

    Private Shared ReadOnly ClauseEnd As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "FROM", "INTO", "WHERE", "GROUP", "ORDER", "HAVING", "UNION", "EXCEPT", "INTERSECT", "OPTION", "FOR", "LIMIT"}
    Private Shared ReadOnly FromEnd As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "WHERE", "GROUP", "ORDER", "HAVING", "UNION", "EXCEPT", "INTERSECT", "OPTION", "FOR", "LIMIT"}
    Private Shared ReadOnly NotAlias As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "WHERE", "GROUP", "ORDER", "HAVING", "UNION", "EXCEPT", "INTERSECT", "OPTION", "FOR", "ON", "JOIN", "INNER", "LEFT", "RIGHT",
        "FULL", "OUTER", "CROSS", "WITH", "AS", "END", "NULL", "SET", "VALUES", "SELECT", "LIMIT", "USING", "NATURAL"}

    Private Shared ReadOnly DateParts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"year", "year"}, {"yy", "year"}, {"yyyy", "year"}, {"quarter", "quarter"}, {"qq", "quarter"}, {"q", "quarter"},
        {"month", "month"}, {"mm", "month"}, {"m", "month"}, {"dayofyear", "dayofyear"}, {"dy", "dayofyear"}, {"y", "dayofyear"},
        {"day", "day"}, {"dd", "day"}, {"d", "day"}, {"week", "week"}, {"wk", "week"}, {"ww", "week"},
        {"weekday", "weekday"}, {"dw", "weekday"}, {"w", "weekday"}, {"hour", "hour"}, {"hh", "hour"},
        {"minute", "minute"}, {"mi", "minute"}, {"n", "minute"}, {"second", "second"}, {"ss", "second"}, {"s", "second"},
        {"millisecond", "millisecond"}, {"ms", "millisecond"}, {"microsecond", "microsecond"}, {"mcs", "microsecond"},
        {"nanosecond", "nanosecond"}, {"ns", "nanosecond"}, {"iso_week", "iso_week"}, {"isowk", "iso_week"}, {"isoww", "iso_week"}}

    Public Shared Function NormalizeDatePart(p As String) As String
        Dim r As String = Nothing
        If DateParts.TryGetValue(p, r) Then Return r
        Throw New TsqlException(155, "'" & p & "' is not a recognized datepart option.")
    End Function

    ' ------------------------------------------------------------------------------------------
    ' Translation
    ' ------------------------------------------------------------------------------------------

    Public Function Translate(nodes As List(Of Node)) As List(Of Node)
        Dim res As New List(Of Node)
        Dim i = 0
        While i < nodes.Count
            Dim nd = nodes(i)
            Dim nxt = If(i + 1 < nodes.Count, nodes(i + 1), Nothing)
            If nd.IsGroup Then
                res.Add(New Node(Translate(nd.Kids)))
                i += 1
                Continue While
            End If
            Dim t = nd.T
            ' schema and database qualifiers: [db].[dbo].[x], dbo.x, db..x
            If t.IsName AndAlso nxt IsNot Nothing AndAlso nxt.IsOp(".") Then
                Dim n2 = If(i + 2 < nodes.Count, nodes(i + 2), Nothing)
                Dim n3 = If(i + 3 < nodes.Count, nodes(i + 3), Nothing)
                If String.Equals(t.Text, "dbo", StringComparison.OrdinalIgnoreCase) Then i += 2 : Continue While
                If n2 IsNot Nothing AndAlso n2.IsOp(".") Then i += 3 : Continue While
                If n2 IsNot Nothing AndAlso n2.IsName AndAlso n3 IsNot Nothing AndAlso n3.IsOp(".") AndAlso
                   String.Equals(n2.T.Text, "dbo", StringComparison.OrdinalIgnoreCase) Then i += 4 : Continue While
                If String.Equals(t.Text, "INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase) AndAlso n2 IsNot Nothing AndAlso n2.IsName Then
                    res.Add(Node.Q("tsql_is_" & n2.T.Text.ToLowerInvariant()))
                    i += 3 : Continue While
                End If
            End If
            ' Any @@ system variable that reaches translation raises error 137 here, whereas SQL
            ' Server evaluates its built-in @@ functions, such as @@ROWCOUNT, without a
            ' declaration.
            If t.Kind = TokKind.SysVar Then Throw New TsqlException(137, "Must declare the scalar variable ""@@" & t.Text & """.")
            If t.Kind = TokKind.Word Then
                Dim up = t.Up
                If nxt IsNot Nothing AndAlso nxt.IsGroup Then
                    Dim f = TranslateFunction(up, nxt.Kids)
                    If f IsNot Nothing Then
                        res.AddRange(f)
                        i += 2
                        Continue While
                    End If
                End If
            End If
            res.Add(nd)
            i += 1
        End While
        FixSelects(res)
        Return res
    End Function

    Private Shared Function Call1(name As String, args As List(Of Node)) As List(Of Node)
        Return New List(Of Node) From {Node.W(name), New Node(args)}
    End Function

    Private Function TranslateFunction(up As String, kids As List(Of Node)) As List(Of Node)
        Select Case up
            Case "GETDATE" : Return Call1("tsql_getdate", New List(Of Node))
            ' SQLite's ifnull returns whichever argument is not null with that argument's own
            ' value. SQL Server's ISNULL converts the replacement to the type of the first
            ' argument, so, for example, a longer string is truncated there but not in this stub.
            Case "ISNULL" : Return Call1("ifnull", Translate(kids))
            Case "SCOPE_IDENTITY" : Return Call1("last_insert_rowid", New List(Of Node))
            Case "DATEADD", "DATEPART"
                Dim parts = SplitCommas(kids)
                ' A quoted string is accepted as the datepart here, for example DATEADD('day', 1,
                ' x). SQL Server accepts only the bare datepart keyword and rejects a string in
                ' that position.
                If parts.Count < 2 OrElse parts(0).Count <> 1 OrElse Not (parts(0)(0).IsName OrElse parts(0)(0).T.Kind = TokKind.Str) Then
                    Throw New TsqlException(174, "The " & up.ToLowerInvariant() & " function requires a datepart and further arguments.")
                End If
                Dim args As New List(Of Node) From {Node.S(NormalizeDatePart(parts(0)(0).T.Text))}
                For k = 1 To parts.Count - 1
                    args.Add(Node.O(","))
                    args.AddRange(Translate(parts(k)))
                Next
                Return Call1("tsql_" & up.ToLowerInvariant(), args)
            Case "CAST"
                Dim asIdx = -1
                For k = kids.Count - 1 To 0 Step -1
                    If kids(k).IsWord("AS") Then asIdx = k : Exit For
                Next
                If asIdx < 0 Then Throw New TsqlException(102, "Incorrect syntax near 'CAST'.")
                Dim typeText = Tree.Render(kids.GetRange(asIdx + 1, kids.Count - asIdx - 1))
                If SqlType.Parse(typeText) Is Nothing Then Throw New TsqlException(243, "Type " & typeText & " is not a defined system type.")
                Dim args = Translate(kids.GetRange(0, asIdx))
                args.Add(Node.O(",")) : args.Add(Node.S(typeText))
                Return Call1("tsql_cast", args)
        End Select
        Return Nothing
    End Function

    ' TOP (n) -> LIMIT n, and "alias = expr" select items -> "expr AS alias", on one level of the tree.
    Private Sub FixSelects(level As List(Of Node))
        Dim i = 0
        While i < level.Count
            If level(i).IsWord("SELECT") Then
                Dim k = i + 1
                If k < level.Count AndAlso level(k).IsWord("DISTINCT", "ALL") Then k += 1
                If k < level.Count AndAlso level(k).IsWord("TOP") AndAlso k + 1 < level.Count Then
                    Dim arg = level(k + 1)
                    Dim removeCount = 2
                    ' TOP n PERCENT and WITH TIES are simply removed, and only LIMIT n remains.
                    ' SQL Server would return n percent of the rows for PERCENT, and with WITH
                    ' TIES it also returns rows that tie with the last row in the ORDER BY.
                    If k + 2 < level.Count AndAlso level(k + 2).IsWord("PERCENT") Then removeCount += 1
                    If k + removeCount + 1 < level.Count AndAlso level(k + removeCount).IsWord("WITH") AndAlso level(k + removeCount + 1).IsWord("TIES") Then removeCount += 2
                    level.RemoveRange(k, removeCount)
                    Dim e = i + 1
                    Dim endsAtCompound = False
                    While e < level.Count
                        If level(e).IsOp(";") Then Exit While
                        If level(e).IsWord("UNION", "EXCEPT", "INTERSECT") Then endsAtCompound = True : Exit While
                        e += 1
                    End While
                    Dim limitNodes As New List(Of Node) From {Node.W("LIMIT"), If(arg.IsGroup, arg, New Node(New List(Of Node) From {arg}))}
                    If endsAtCompound Then
                        Dim inner = level.GetRange(i, e - i)
                        inner.AddRange(limitNodes)
                        level.RemoveRange(i, e - i)
                        level.InsertRange(i, New List(Of Node) From {Node.W("SELECT"), Node.O("*"), Node.W("FROM"), New Node(inner)})
                    Else
                        level.InsertRange(e, limitNodes)
                    End If
                End If
                ' alias = expr
                k = i + 1
                If k < level.Count AndAlso level(k).IsWord("DISTINCT", "ALL") Then k += 1
                Dim itemStart = k
                Dim j = k
                While j <= level.Count
                    Dim atEnd = j = level.Count OrElse level(j).IsOp(",", ";") OrElse (level(j).T IsNot Nothing AndAlso level(j).T.Kind = TokKind.Word AndAlso ClauseEnd.Contains(level(j).T.Text))
                    If atEnd Then
                        Dim cnt = j - itemStart
                        If cnt >= 3 AndAlso level(itemStart + 1).IsOp("=") AndAlso level(itemStart).T IsNot Nothing AndAlso
                           (level(itemStart).T.IsName OrElse level(itemStart).T.Kind = TokKind.Str) Then
                            Dim aliasNode = level(itemStart)
                            level.RemoveRange(itemStart, 2)
                            j -= 2
                            level.Insert(j, Node.W("AS"))
                            level.Insert(j + 1, If(aliasNode.T.Kind = TokKind.Str, Node.Q(aliasNode.T.Text), aliasNode))
                            j += 2
                        End If
                        If j = level.Count OrElse Not level(j).IsOp(",") Then Exit While
                        itemStart = j + 1
                    End If
                    j += 1
                End While
            End If
            i += 1
        End While
    End Sub

    ' ------------------------------------------------------------------------------------------
    ' Type inference
    ' ------------------------------------------------------------------------------------------

    Private Class Source
        Public AliasName As String
        Public Table As TableInfo
        Public SubShape As SelectShape
    End Class

    Private Class Scope
        Public Sources As New List(Of Source)
        Public Outer As Scope
    End Class

    ' Shape of the result of a statement (first SELECT at the top level), or Nothing.
    Public Function InferStatement(nodes As List(Of Node)) As SelectShape
        For i = 0 To nodes.Count - 1
            If nodes(i).IsWord("SELECT") Then
                Try
                    Return InferCompound(nodes, i, Nothing)
                Catch ex As TsqlException
                    Throw
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
        Next
        Return Nothing
    End Function

    ' SELECT ... UNION [ALL] SELECT ...: column types by SQL Server's precedence over all branches.
    Private Function InferCompound(level As List(Of Node), idx As Integer, outer As Scope) As SelectShape
        Dim shape = InferSelectAt(level, idx, outer)
        If shape Is Nothing Then Return Nothing
        Dim i = idx + 1
        While i < level.Count
            If level(i).IsOp(";") Then Exit While
            If level(i).IsWord("UNION", "EXCEPT", "INTERSECT") Then
                Dim k = i + 1
                If k < level.Count AndAlso level(k).IsWord("ALL", "DISTINCT") Then k += 1
                Dim other As SelectShape = Nothing
                If k < level.Count AndAlso level(k).IsWord("SELECT") Then
                    other = InferSelectAt(level, k, outer)
                ElseIf k < level.Count AndAlso level(k).IsGroup AndAlso level(k).Kids.Count > 0 AndAlso level(k).Kids(0).IsWord("SELECT") Then
                    other = InferCompound(level(k).Kids, 0, outer)
                End If
                shape.Compound = True
                If other Is Nothing OrElse other.Types.Count <> shape.Types.Count Then
                    For t = 0 To shape.Types.Count - 1
                        shape.Types(t) = Nothing
                    Next
                Else
                    For t = 0 To shape.Types.Count - 1
                        shape.Types(t) = MergeUnion(shape.Types(t), other.Types(t))
                    Next
                End If
                i = k
            End If
            i += 1
        End While
        Return shape
    End Function

    Private Shared Function MergeUnion(a As SqlType, b As SqlType) As SqlType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        If a.Kind = b.Kind Then
            Select Case a.Kind
                Case SqlKind.Decimal
                    Dim sc = Math.Max(a.Scale, b.Scale)
                    Return SqlType.Dec(Math.Min(38, Math.Max(a.Precision - a.Scale, b.Precision - b.Scale) + sc), sc)
                Case SqlKind.NVarChar, SqlKind.VarBinary
                    If a.Length < 0 OrElse b.Length < 0 Then Return If(a.Length < 0, a, b)
                    Return If(a.Length >= b.Length, a, b)
                Case SqlKind.Time, SqlKind.DateTime2
                    Return If(a.Scale >= b.Scale, a, b)
            End Select
            Return a
        End If
        Dim hi = If(a.Rank >= b.Rank, a, b)
        Dim lo = If(a.Rank >= b.Rank, b, a)
        If hi.Kind = SqlKind.Decimal AndAlso lo.IsNumeric Then
            ' Every numeric type other than bigint is counted as 10 integer digits. SQL Server
            ' widens bit, tinyint and smallint to fewer digits (1, 3 and 5). For example, smallint
            ' merged with decimal(3,2) gives decimal(12,2) here but decimal(7,2) in SQL Server.
            Dim intDigits = If(lo.Kind = SqlKind.BigInt, 19, 10)
            Return SqlType.Dec(Math.Min(38, Math.Max(hi.Precision - hi.Scale, intDigits) + hi.Scale), hi.Scale)
        End If
        Return hi
    End Function

    Private Function InferSelectAt(level As List(Of Node), idx As Integer, outer As Scope) As SelectShape
        Dim i = idx + 1
        If i < level.Count AndAlso level(i).IsWord("DISTINCT", "ALL") Then i += 1
        If i < level.Count AndAlso level(i).IsWord("TOP") Then
            i += 2
            If i < level.Count AndAlso level(i).IsWord("PERCENT") Then i += 1
            If i + 1 < level.Count AndAlso level(i).IsWord("WITH") AndAlso level(i + 1).IsWord("TIES") Then i += 2
        End If
        Dim items As New List(Of Node)
        While i < level.Count AndAlso Not level(i).IsOp(";") AndAlso Not (level(i).T IsNot Nothing AndAlso level(i).T.Kind = TokKind.Word AndAlso ClauseEnd.Contains(level(i).T.Text))
            items.Add(level(i)) : i += 1
        End While
        Dim fromNodes As New List(Of Node)
        If i < level.Count AndAlso level(i).IsWord("FROM") Then
            i += 1
            While i < level.Count AndAlso Not level(i).IsOp(";") AndAlso Not (level(i).T IsNot Nothing AndAlso level(i).T.Kind = TokKind.Word AndAlso FromEnd.Contains(level(i).T.Text))
                fromNodes.Add(level(i)) : i += 1
            End While
        End If
        Dim scope = ParseFrom(fromNodes, outer)
        Dim shape As New SelectShape()
        For Each item In SplitCommas(items)
            If item.Count = 0 Then Continue For
            If item.Count = 1 AndAlso item(0).IsOp("*") Then
                If Not ExpandStar(scope, Nothing, shape) Then Return Nothing
                Continue For
            End If
            If item.Count = 3 AndAlso item(2).IsOp("*") AndAlso item(0).IsName Then
                If Not ExpandStar(scope, item(0).T.Text, shape) Then Return Nothing
                Continue For
            End If
            Dim expr = item
            Dim name As String = Nothing
            If item.Count >= 3 AndAlso item(1).IsOp("=") AndAlso item(0).T IsNot Nothing AndAlso (item(0).T.IsName OrElse item(0).T.Kind = TokKind.Str) Then
                name = item(0).T.Text
                expr = item.GetRange(2, item.Count - 2)
            ElseIf item.Count >= 3 AndAlso item(item.Count - 2).IsWord("AS") Then
                name = item(item.Count - 1).T.Text
                expr = item.GetRange(0, item.Count - 2)
            ElseIf item.Count >= 2 AndAlso item(item.Count - 1).T IsNot Nothing AndAlso
                   (item(item.Count - 1).T.Kind = TokKind.QIdent OrElse (item(item.Count - 1).T.Kind = TokKind.Word AndAlso Not NotAlias.Contains(item(item.Count - 1).T.Text))) AndAlso
                   Not item(item.Count - 2).IsOp(".") AndAlso Not (item(item.Count - 2).T IsNot Nothing AndAlso item(item.Count - 2).T.Kind = TokKind.Op) AndAlso
                   Not item(item.Count - 2).IsWord("CASE", "WHEN", "THEN", "ELSE", "AND", "OR", "NOT", "IS", "LIKE", "IN") Then
                name = item(item.Count - 1).T.Text
                expr = item.GetRange(0, item.Count - 1)
            End If
            If name Is Nothing Then
                ' a plain column reference keeps its name (the engine's), an expression has none
                Dim isCol = (expr.Count = 1 AndAlso expr(0).IsName) OrElse (expr.Count >= 3 AndAlso expr(expr.Count - 1).IsName AndAlso expr(expr.Count - 2).IsOp(".") AndAlso AllNamesAndDots(expr))
                If Not isCol Then name = ""
            End If
            shape.Names.Add(name)
            Dim t As SqlType = Nothing
            Try
                t = ExprType(expr, scope)
            Catch ex As Exception
                t = Nothing
            End Try
            shape.Types.Add(t)
        Next
        Return shape
    End Function

    Private Shared Function AllNamesAndDots(expr As List(Of Node)) As Boolean
        For k = 0 To expr.Count - 1
            If k Mod 2 = 0 AndAlso Not expr(k).IsName Then Return False
            If k Mod 2 = 1 AndAlso Not expr(k).IsOp(".") Then Return False
        Next
        Return True
    End Function

    Private Function ExpandStar(scope As Scope, qualifier As String, shape As SelectShape) As Boolean
        For Each s In scope.Sources
            If qualifier IsNot Nothing AndAlso Not String.Equals(s.AliasName, qualifier, StringComparison.OrdinalIgnoreCase) AndAlso
               Not (s.Table IsNot Nothing AndAlso String.Equals(s.Table.Name, qualifier, StringComparison.OrdinalIgnoreCase)) Then Continue For
            If s.Table IsNot Nothing Then
                For Each c In s.Table.Columns
                    shape.Names.Add(Nothing) : shape.Types.Add(c.Type)
                Next
            ElseIf s.SubShape IsNot Nothing Then
                For k = 0 To s.SubShape.Types.Count - 1
                    shape.Names.Add(Nothing) : shape.Types.Add(s.SubShape.Types(k))
                Next
            Else
                Return False
            End If
        Next
        Return True
    End Function

    Private Function ParseFrom(nodes As List(Of Node), outer As Scope) As Scope
        Dim scope As New Scope With {.Outer = outer}
        Dim i = 0
        While i < nodes.Count
            Dim nd = nodes(i)
            If nd.IsOp(",") OrElse nd.IsWord("INNER", "LEFT", "RIGHT", "FULL", "OUTER", "CROSS", "JOIN", "NATURAL") Then i += 1 : Continue While
            If nd.IsWord("ON") Then
                i += 1
                While i < nodes.Count AndAlso Not nodes(i).IsOp(",") AndAlso Not nodes(i).IsWord("INNER", "LEFT", "RIGHT", "FULL", "CROSS", "JOIN")
                    i += 1
                End While
                Continue While
            End If
            Dim src As New Source()
            If nd.IsGroup Then
                If nd.Kids.Count > 0 AndAlso nd.Kids(0).IsWord("SELECT") Then src.SubShape = InferCompound(nd.Kids, 0, scope)
                i += 1
            ElseIf nd.IsName Then
                Dim name = nd.T.Text
                i += 1
                While i + 1 < nodes.Count AndAlso nodes(i).IsOp(".") AndAlso nodes(i + 1).IsName
                    name = nodes(i + 1).T.Text : i += 2
                End While
                If i < nodes.Count AndAlso nodes(i).IsGroup Then i += 1 ' table-valued function arguments
                src.Table = cat.Find(name)
                src.AliasName = name
            Else
                i += 1
                Continue While
            End If
            If i < nodes.Count AndAlso nodes(i).IsWord("AS") Then i += 1
            If i < nodes.Count AndAlso nodes(i).T IsNot Nothing AndAlso (nodes(i).T.Kind = TokKind.QIdent OrElse (nodes(i).T.Kind = TokKind.Word AndAlso Not NotAlias.Contains(nodes(i).T.Text))) Then
                src.AliasName = nodes(i).T.Text
                i += 1
            End If
            If i < nodes.Count AndAlso nodes(i).IsWord("WITH") AndAlso i + 1 < nodes.Count AndAlso nodes(i + 1).IsGroup Then i += 2
            scope.Sources.Add(src)
        End While
        Return scope
    End Function

    Private Function ResolveCol(qualifier As String, col As String, scope As Scope) As SqlType
        Dim sc = scope
        While sc IsNot Nothing
            For Each s In sc.Sources
                If qualifier IsNot Nothing AndAlso Not String.Equals(s.AliasName, qualifier, StringComparison.OrdinalIgnoreCase) AndAlso
                   Not (s.Table IsNot Nothing AndAlso String.Equals(s.Table.Name, qualifier, StringComparison.OrdinalIgnoreCase)) Then Continue For
                If s.Table IsNot Nothing Then
                    Dim c = s.Table.Find(col)
                    If c IsNot Nothing Then Return c.Type
                ElseIf s.SubShape IsNot Nothing Then
                    For k = 0 To s.SubShape.Names.Count - 1
                        If String.Equals(s.SubShape.Names(k), col, StringComparison.OrdinalIgnoreCase) Then Return s.SubShape.Types(k)
                    Next
                End If
            Next
            sc = sc.Outer
        End While
        Return Nothing
    End Function

    Private Shared Function NumType(text As String) As SqlType
        If text.StartsWith("X'") Then Return New SqlType(SqlKind.VarBinary)
        If text.IndexOf("e"c) >= 0 OrElse text.IndexOf("E"c) >= 0 Then Return New SqlType(SqlKind.Float)
        Dim dot = text.IndexOf("."c)
        If dot >= 0 Then
            Dim s = text.Length - dot - 1
            Dim p = Math.Max(text.Replace(".", "").TrimStart("0"c).Length, s + 1)
            Return SqlType.Dec(Math.Max(p, 1), s)
        End If
        Dim l As Long
        If Long.TryParse(text, l) AndAlso (l > Integer.MaxValue) Then Return SqlType.Dec(Math.Max(text.Length, 1), 0)
        Return New SqlType(SqlKind.Int)
    End Function

    Private Function ExprType(expr As List(Of Node), scope As Scope) As SqlType
        If expr Is Nothing OrElse expr.Count = 0 Then Return Nothing
        ' split into operands at top-level arithmetic operators
        Dim operands As New List(Of List(Of Node))
        Dim ops As New List(Of String)
        Dim cur As New List(Of Node)
        Dim caseDepth = 0
        For k = 0 To expr.Count - 1
            Dim nd = expr(k)
            If nd.IsWord("CASE") Then caseDepth += 1
            If nd.IsWord("END") AndAlso caseDepth > 0 Then caseDepth -= 1
            If caseDepth = 0 AndAlso nd.IsOp("+", "-", "*", "/", "%", "||", "&", "|", "^") AndAlso cur.Count > 0 Then
                operands.Add(cur) : ops.Add(nd.T.Text) : cur = New List(Of Node)
            ElseIf caseDepth = 0 AndAlso nd.IsOp("+", "-") AndAlso cur.Count = 0 Then
                ' unary sign
            Else
                cur.Add(nd)
            End If
        Next
        If cur.Count > 0 Then operands.Add(cur)
        If operands.Count = 0 Then Return Nothing
        If operands.Count > 1 Then
            Dim best As SqlType = Nothing
            Dim anyString = False
            For Each o In operands
                Dim t = ExprType(o, scope)
                If t Is Nothing Then Continue For
                If t.Kind = SqlKind.NVarChar Then anyString = True : Continue For
                If best Is Nothing OrElse t.Rank > best.Rank Then
                    best = t
                ElseIf t.Kind = SqlKind.Decimal AndAlso best.Kind = SqlKind.Decimal Then
                    best = SqlType.Dec(38, Math.Max(t.Scale, best.Scale))
                End If
            Next
            ' A string added to a number is typed as a string here. SQL Server gives int a higher
            ' precedence than character types, so '1' + 1 converts the string and yields the int
            ' 2.
            If ops.Contains("||") OrElse (anyString AndAlso (best Is Nothing OrElse ops.All(Function(o) o = "+"))) Then Return SqlType.Str(-1)
            ' Decimal arithmetic always gets precision 38 here. SQL Server derives precision and
            ' scale from the operands; for addition the precision is max(s1,s2) + max(p1-s1,p2-s2)
            ' + 1.
            If best IsNot Nothing AndAlso best.Kind = SqlKind.Decimal Then Return SqlType.Dec(38, Math.Max(best.Scale, If(ops.Contains("/"), 6, 0)))
            ' Arithmetic on smallint operands is typed as int here. In SQL Server, smallint +
            ' smallint stays smallint, so CAST(32767 AS smallint) + CAST(1 AS smallint) overflows
            ' there.
            If best IsNot Nothing AndAlso (best.Kind = SqlKind.Bit OrElse best.Kind = SqlKind.TinyInt OrElse best.Kind = SqlKind.SmallInt) Then Return New SqlType(SqlKind.Int)
            Return best
        End If
        Dim e = operands(0)
        If e.Count = 1 Then
            Dim nd = e(0)
            If nd.IsGroup Then
                If nd.Kids.Count > 0 AndAlso nd.Kids(0).IsWord("SELECT") Then
                    Dim sh = InferCompound(nd.Kids, 0, scope)
                    If sh IsNot Nothing AndAlso sh.Types.Count > 0 Then Return sh.Types(0)
                    Return Nothing
                End If
                Return ExprType(nd.Kids, scope)
            End If
            Select Case nd.T.Kind
                Case TokKind.Str : Return SqlType.Str(Math.Max(1, Math.Min(4000, nd.T.Text.Length)))
                Case TokKind.Num : Return NumType(nd.T.Text)
                Case TokKind.Param
                    Dim pt As SqlType = Nothing
                    If paramTypes.TryGetValue(nd.T.Text, pt) Then Return pt
                    Return Nothing
                Case TokKind.SysVar
                    If nd.T.Text.Equals("IDENTITY", StringComparison.OrdinalIgnoreCase) Then Return SqlType.Dec(38, 0)
                    If nd.T.Text.Equals("VERSION", StringComparison.OrdinalIgnoreCase) Then Return SqlType.Str(-1)
                    Return New SqlType(SqlKind.Int)
                Case TokKind.Word, TokKind.QIdent
                    If nd.T.IsWord("NULL") Then Return Nothing
                    If nd.T.IsWord("CURRENT_TIMESTAMP") Then Return New SqlType(SqlKind.DateTime)
                    Return ResolveCol(Nothing, nd.T.Text, scope)
            End Select
            Return Nothing
        End If
        If AllNamesAndDots(e) Then Return ResolveCol(e(e.Count - 3).T.Text, e(e.Count - 1).T.Text, scope)
        ' The first THEN or ELSE result with a known type decides the type here. SQL Server uses
        ' the type with the highest precedence among all result expressions of the CASE.
        If e(0).IsWord("CASE") Then
            ' type of the first THEN (or ELSE) result that has a known type
            Dim depth = 0
            Dim collecting = False
            Dim part As New List(Of Node)
            For k = 1 To e.Count - 1
                Dim nd = e(k)
                If depth = 0 AndAlso (nd.IsWord("WHEN") OrElse nd.IsWord("ELSE") OrElse nd.IsWord("THEN") OrElse (nd.IsWord("END") AndAlso depth = 0)) Then
                    If collecting AndAlso part.Count > 0 Then
                        Dim t = ExprType(part, scope)
                        If t IsNot Nothing Then Return t
                    End If
                    part = New List(Of Node)
                    collecting = nd.IsWord("THEN") OrElse nd.IsWord("ELSE")
                    Continue For
                End If
                If nd.IsWord("CASE") Then depth += 1
                If nd.IsWord("END") Then depth -= 1
                If collecting Then part.Add(nd)
            Next
            Return Nothing
        End If
        If e.Count >= 2 AndAlso e(0).T IsNot Nothing AndAlso e(0).T.Kind = TokKind.Word AndAlso e(1).IsGroup Then
            If e.Count > 2 AndAlso e(2).IsWord("OVER") Then
                Dim fn = e(0).T.Up
                If fn = "ROW_NUMBER" OrElse fn = "RANK" OrElse fn = "DENSE_RANK" OrElse fn = "NTILE" Then Return New SqlType(SqlKind.BigInt)
            End If
            Return FuncType(e(0).T.Up, e(1).Kids, scope)
        End If
        Return Nothing
    End Function

    Private Function FuncType(fn As String, args As List(Of Node), scope As Scope) As SqlType
        Dim parts = SplitCommas(args)
        Dim argType = Function(k As Integer) As SqlType
                          If k >= parts.Count Then Return Nothing
                          Dim p = parts(k)
                          If p.Count > 0 AndAlso p(0).IsWord("DISTINCT", "ALL") Then p = p.GetRange(1, p.Count - 1)
                          Return ExprType(p, scope)
                      End Function
        Select Case fn
            Case "COUNT" : Return New SqlType(SqlKind.Int)
            Case "SUM"
                Dim t = argType(0)
                If t Is Nothing Then Return Nothing
                Select Case t.Kind
                    ' SUM over a bit argument is typed as int here. SQL Server rejects SUM on bit
                    ' with an operand type error.
                    Case SqlKind.Bit, SqlKind.TinyInt, SqlKind.SmallInt, SqlKind.Int : Return New SqlType(SqlKind.Int)
                    Case SqlKind.Decimal : Return SqlType.Dec(38, t.Scale)
                    Case SqlKind.Real : Return New SqlType(SqlKind.Float)
                End Select
                Return t
            Case "MIN", "MAX"
                Return argType(0)
            Case "ISNULL"
                Return If(argType(0), argType(1))
            Case "GETDATE" : Return New SqlType(SqlKind.DateTime)
            Case "DATEADD"
                Dim t = argType(2)
                If t Is Nothing OrElse Not t.IsTemporal Then Return New SqlType(SqlKind.DateTime)
                Return t
            Case "DATEPART" : Return New SqlType(SqlKind.Int)
            Case "SCOPE_IDENTITY" : Return SqlType.Dec(38, 0)
            Case "CAST"
                For k = args.Count - 1 To 0 Step -1
                    If args(k).IsWord("AS") Then Return SqlType.Parse(Tree.Render(args.GetRange(k + 1, args.Count - k - 1)))
                Next
                Return Nothing
        End Select
        Return Nothing
    End Function
End Class
