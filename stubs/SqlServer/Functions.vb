' Stand-in for Microsoft SQL Server (part of SqlServerStub, a TDS server on SQLite).
' T-SQL built-in functions that SQLite lacks, registered as SQLite user functions (names tsql_*),
' and the case-insensitive collation TSQLCI (SQL Server's default collation ignores case and trailing blanks).
Imports System.Globalization
Imports Mono.Data.Sqlite

Public Module TsqlFunctions
    Public Sub RegisterAll()
        For Each t In GetType(TsqlFunctions).Assembly.GetTypes()
            If t.IsSubclassOf(GetType(SqliteFunction)) AndAlso t.GetCustomAttributes(GetType(SqliteFunctionAttribute), False).Length > 0 Then
                SqliteFunction.RegisterFunction(t)
            End If
        Next
    End Sub

    Public Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Function Num(v As Object) As Double
        If TypeOf v Is String Then Return Double.Parse(CStr(v), NumberStyles.Float, Inv)
        Return Convert.ToDouble(v, Inv)
    End Function

    Public Function NowDatetime() As DateTime
        Return RoundDatetime(DateTime.Now)
    End Function

    ' Rounds to SQL Server datetime precision (1/300 s) and back to whole milliseconds, as SqlClient reads it.
    Public Function RoundDatetime(d As DateTime) As DateTime
        Dim units = CLng(Math.Round(d.TimeOfDay.Ticks / (TimeSpan.TicksPerSecond / 300.0), MidpointRounding.AwayFromZero))
        Dim ms = (units * 10 + 1) \ 3
        Return d.Date.AddMilliseconds(ms)
    End Function

    Private Function RoundTicks(ticks As Long, scale As Integer) As Long
        If scale >= 7 Then Return ticks
        Dim unit = CLng(Math.Pow(10, 7 - scale))
        Return CLng(Math.Round(ticks / CDbl(unit), MidpointRounding.AwayFromZero)) * unit
    End Function

    Private ReadOnly DateOnlyRx As New Text.RegularExpressions.Regex("^\d{4}-\d{2}-\d{2}$")

    Public Function IsDateOnlyText(v As Object) As Boolean
        Return TypeOf v Is String AndAlso DateOnlyRx.IsMatch(CStr(v))
    End Function

    ' CAST into the stored form of the target type.
    Public Function CastValue(v As Object, typeText As String) As Object
        If IsNull(v) Then Return DBNull.Value
        Dim t = SqlType.Parse(typeText)
        If t Is Nothing Then Throw New TsqlException(243, "Type " & typeText & " is not a defined system type.")
        Select Case t.Kind
            Case SqlKind.Date
                Return FormatDate(ParseOrThrow(v, "date"))
            Case SqlKind.Time
                Dim d = ParseOrThrow(v, "time")
                Return FormatTime(New TimeSpan(RoundTicks(d.TimeOfDay.Ticks, t.Scale)))
            Case SqlKind.DateTime
                Return FormatDateTime(RoundDatetime(ParseOrThrow(v, "datetime")))
            Case SqlKind.DateTime2
                Dim d = ParseOrThrow(v, "datetime2")
                Return FormatDateTime(d.Date.AddTicks(RoundTicks(d.TimeOfDay.Ticks, t.Scale)))
            Case SqlKind.Bit
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
                    If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
                    Dim dd As Double
                    If Double.TryParse(s, NumberStyles.Float, Inv, dd) Then Return If(dd <> 0, 1L, 0L)
                    Throw New TsqlException(245, "Conversion failed when converting the varchar value '" & s & "' to data type bit.")
                End If
                Return If(Num(v) <> 0, 1L, 0L)
            Case SqlKind.TinyInt, SqlKind.SmallInt, SqlKind.Int, SqlKind.BigInt
                Dim l As Long
                If TypeOf v Is String Then
                    If Not Long.TryParse(CStr(v).Trim(), NumberStyles.Integer, Inv, l) Then
                        Throw New TsqlException(245, "Conversion failed when converting the varchar value '" & CStr(v) & "' to data type " & t.BaseName & ".")
                    End If
                ElseIf TypeOf v Is Long Then
                    l = CLng(v)
                Else
                    l = CLng(Math.Truncate(Num(v)))
                End If
                Dim lo As Long = Long.MinValue, hi As Long = Long.MaxValue
                Select Case t.Kind
                    Case SqlKind.TinyInt : lo = 0 : hi = 255
                    Case SqlKind.SmallInt : lo = Short.MinValue : hi = Short.MaxValue
                    Case SqlKind.Int : lo = Integer.MinValue : hi = Integer.MaxValue
                End Select
                If l < lo OrElse l > hi Then Throw New TsqlException(220, "Arithmetic overflow error for data type " & t.BaseName & ", value = " & l & ".")
                Return l
            Case SqlKind.Decimal
                Dim d As Double
                Try
                    d = Num(v)
                Catch ex As FormatException
                    Throw New TsqlException(8114, "Error converting data type nvarchar to numeric ('" & ToText(v) & "').")
                End Try
                ' Decimal values are rounded as a Double here, so only about 15 significant digits
                ' and at most 15 fractional digits survive, whereas SQL Server keeps up to 38
                ' exact digits.
                Return Math.Round(d, Math.Min(15, t.Scale), MidpointRounding.AwayFromZero)
            Case SqlKind.Float, SqlKind.Real
                Return Num(v)
            Case SqlKind.NVarChar
                Dim s As String = ToText(v)
                If t.Length > 0 AndAlso s.Length > t.Length Then s = s.Substring(0, t.Length)
                Return s
            Case SqlKind.VarBinary
                ' The length of varbinary(n) is not applied here, so a longer value stays whole,
                ' whereas SQL Server silently cuts it to n bytes.
                If TypeOf v Is Byte() Then Return v
                Return Encoding.Unicode.GetBytes(ToText(v))
        End Select
        Return v
    End Function

    Public Function DateAdd(part As String, n As Object, v As Object) As Object
        If IsNull(n) OrElse IsNull(v) Then Return DBNull.Value
        Dim d As DateTime, hasDate As Boolean
        If Not DateText.TryParse(v, d, hasDate) Then Throw New TsqlException(241, "Conversion failed when converting date and/or time from character string.")
        Dim k = CLng(Math.Truncate(Num(n)))
        Dim r As DateTime
        Select Case Translator.NormalizeDatePart(part)
            Case "year" : r = d.AddYears(CInt(k))
            Case "quarter" : r = d.AddMonths(CInt(k * 3))
            Case "month" : r = d.AddMonths(CInt(k))
            Case "day", "dayofyear", "weekday" : r = d.AddDays(k)
            Case "week", "iso_week" : r = d.AddDays(k * 7)
            Case "hour" : r = d.AddHours(k)
            Case "minute" : r = d.AddMinutes(k)
            Case "second" : r = d.AddSeconds(k)
            Case "millisecond" : r = d.AddMilliseconds(k)
            Case "microsecond" : r = d.AddTicks(k * 10)
            Case "nanosecond" : r = d.AddTicks(k \ 100)
            Case Else : Throw New TsqlException(9810, "The datepart " & part & " is not supported by date function dateadd.")
        End Select
        If Not hasDate Then Return FormatTime(r.TimeOfDay)
        If IsDateOnlyText(v) Then
            Dim p = Translator.NormalizeDatePart(part)
            If p = "year" OrElse p = "quarter" OrElse p = "month" OrElse p = "day" OrElse p = "dayofyear" OrElse p = "weekday" OrElse p = "week" Then Return FormatDate(r)
        End If
        Return FormatDateTime(r)
    End Function

    Public Function DatePart(part As String, v As Object) As Object
        If IsNull(v) Then Return DBNull.Value
        Dim d = ParseOrThrow(v, "datetime")
        Select Case Translator.NormalizeDatePart(part)
            Case "year" : Return CLng(d.Year)
            Case "quarter" : Return CLng((d.Month - 1) \ 3 + 1)
            Case "month" : Return CLng(d.Month)
            Case "dayofyear" : Return CLng(d.DayOfYear)
            Case "day" : Return CLng(d.Day)
            ' Week and weekday always count Sunday as the first day, so a Monday gives weekday 2.
            ' This matches SQL Server only while DATEFIRST is 7, its us_english default, and SET
            ' DATEFIRST has no effect here.
            Case "week"
                Dim jan1 As New DateTime(d.Year, 1, 1)
                Return CLng((d.DayOfYear - 1 + CInt(jan1.DayOfWeek)) \ 7 + 1)
            Case "iso_week"
                ' .NET's GetWeekOfYear with these settings can return 53 for the last days of
                ' December. ISO 8601, and so SQL Server's ISO_WEEK, already counts those days as
                ' week 1 of the next year.
                Return CLng(CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Monday))
            Case "weekday" : Return CLng(CInt(d.DayOfWeek) + 1)
            Case "hour" : Return CLng(d.Hour)
            Case "minute" : Return CLng(d.Minute)
            Case "second" : Return CLng(d.Second)
            Case "millisecond" : Return CLng(d.Millisecond)
            Case "microsecond" : Return CLng((d.Ticks Mod TimeSpan.TicksPerSecond) \ 10)
            Case "nanosecond" : Return CLng((d.Ticks Mod TimeSpan.TicksPerSecond) * 100)
        End Select
        Throw New TsqlException(9810, "The datepart " & part & " is not supported by date function datepart.")
    End Function
End Module

' Base of the T-SQL functions: an exception never crosses into SQLite's native code.
Public MustInherit Class TsqlFn
    Inherits SqliteFunction
    Public NotOverridable Overrides Function Invoke(args As Object()) As Object
        Return FunctionCall.Run(Function() Exec(args))
    End Function
    Protected MustOverride Function Exec(args As Object()) As Object
End Class

<SqliteFunction(Name:="tsql_getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class FnGetDate
    Inherits TsqlFn
    Protected Overrides Function Exec(args As Object()) As Object
        Return FormatDateTime(NowDatetime())
    End Function
End Class

<SqliteFunction(Name:="tsql_cast", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnCast
    Inherits TsqlFn
    Protected Overrides Function Exec(args As Object()) As Object
        Return FunctionCall.Run(Function() CastValue(args(0), CStr(args(1))))
    End Function
End Class

<SqliteFunction(Name:="tsql_dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class FnDateAdd
    Inherits TsqlFn
    Protected Overrides Function Exec(args As Object()) As Object
        Return FunctionCall.Run(Function() DateAdd(CStr(args(0)), args(1), args(2)))
    End Function
End Class

<SqliteFunction(Name:="tsql_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnDatePart
    Inherits TsqlFn
    Protected Overrides Function Exec(args As Object()) As Object
        Return FunctionCall.Run(Function() DatePart(CStr(args(0)), args(1)))
    End Function
End Class

' LIKE as SQL Server evaluates it: case-insensitive (also for letters beyond ASCII), [abc] and [^a-z] classes,
' ESCAPE, and trailing blanks of the value ignored. SQLite uses a function named like() for its LIKE operator.
<SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnLike
    Inherits TsqlFn
    Protected Overrides Function Exec(args As Object()) As Object
        Return LikeMatch(args(1), args(0), Nothing)
    End Function
End Class

<SqliteFunction(Name:="like", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class FnLikeEscape
    Inherits TsqlFn
    Protected Overrides Function Exec(args As Object()) As Object
        Return LikeMatch(args(1), args(0), args(2))
    End Function
End Class

Public Module LikePatterns
    Private ReadOnly Cache As New Dictionary(Of String, Text.RegularExpressions.Regex)

    ' value LIKE pattern: 1, 0 or NULL
    Public Function LikeMatch(value As Object, pattern As Object, escape As Object) As Object
        If IsNull(value) OrElse IsNull(pattern) Then Return DBNull.Value
        Dim esc = If(IsNull(escape), "", ToText(escape))
        Dim key = esc & ChrW(0) & ToText(pattern)
        Dim rx As Text.RegularExpressions.Regex = Nothing
        SyncLock Cache
            If Not Cache.TryGetValue(key, rx) Then
                rx = New Text.RegularExpressions.Regex(ToRegex(ToText(pattern), esc),
                    Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.CultureInvariant Or Text.RegularExpressions.RegexOptions.Singleline)
                If Cache.Count > 1000 Then Cache.Clear()
                Cache(key) = rx
            End If
        End SyncLock
        Return If(rx.IsMatch(ToText(value).TrimEnd(" "c)), 1L, 0L)
    End Function

    Private Function ToRegex(p As String, esc As String) As String
        Dim sb As New StringBuilder("^")
        Dim i = 0
        p = p.TrimEnd(" "c)
        While i < p.Length
            Dim c = p(i)
            If esc.Length > 0 AndAlso c = esc(0) AndAlso i + 1 < p.Length Then
                sb.Append(Text.RegularExpressions.Regex.Escape(p(i + 1).ToString()))
                i += 2
                Continue While
            End If
            Select Case c
                Case "%"c : sb.Append(".*")
                Case "_"c : sb.Append(".")
                Case "["c
                    Dim close = p.IndexOf("]"c, i + 1)
                    If close < 0 Then
                        sb.Append("\[")
                    Else
                        Dim body = p.Substring(i + 1, close - i - 1)
                        Dim neg = body.StartsWith("^")
                        If neg Then body = body.Substring(1)
                        Dim cls As New StringBuilder()
                        For Each ch In body
                            If ch = "-"c Then cls.Append("-") Else cls.Append(Text.RegularExpressions.Regex.Escape(ch.ToString()).Replace("]", "\]"))
                        Next
                        sb.Append("[" & If(neg, "^", "") & cls.ToString() & "]")
                        i = close
                    End If
                Case Else
                    sb.Append(Text.RegularExpressions.Regex.Escape(c.ToString()))
            End Select
            i += 1
        End While
        sb.Append(" *$")
        Return sb.ToString()
    End Function
End Module

<SqliteFunction(Name:="TSQLCI", FuncType:=FunctionType.Collation)>
Public Class CollationCI
    Inherits SqliteFunction
    Private Shared ReadOnly Cmp As CompareInfo = CultureInfo.InvariantCulture.CompareInfo
    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Return Cmp.Compare(If(param1, "").TrimEnd(" "c), If(param2, "").TrimEnd(" "c), CompareOptions.IgnoreCase)
    End Function
End Class

' Errors thrown inside a user function reach SQLite only as text; the session picks the T-SQL error up from here.
Public Module FunctionCall
    <ThreadStatic> Public LastError As TsqlException

    Public Function Run(f As Func(Of Object)) As Object
        Try
            Return f()
        Catch ex As TsqlException
            If LastError Is Nothing Then LastError = ex
            Return DBNull.Value
        Catch ex As Exception
            If LastError Is Nothing Then LastError = New TsqlException(50000, ex.Message)
            Return DBNull.Value
        End Try
    End Function
End Module
