' Stand-in for Microsoft SQL Server (part of SqlServerStub, a TDS server on SQLite).
' T-SQL data types, the text forms used to store dates and times in SQLite, and value conversions.
'
' Storage in SQLite (so that values compare and sort as SQL Server compares them):
'   date      'yyyy-MM-dd'
'   time      'HH:mm:ss' plus '.fffffff' with trailing zeros removed (left out when zero)
'   datetime  'yyyy-MM-dd' at midnight, else 'yyyy-MM-dd HH:mm:ss' plus the trimmed fraction
'   bit       0 / 1
' Because trailing zeros are removed and midnight has no time part, two values are equal exactly when
' their texts are equal, and the text order is the time order (also between date and datetime).
Imports System.Globalization

Public Enum SqlKind
    Bit
    TinyInt
    SmallInt
    Int
    BigInt
    [Decimal]
    Float
    Real
    [Date]
    Time
    DateTime
    DateTime2
    NVarChar
    VarBinary
End Enum

Public Class SqlType
    Public Kind As SqlKind
    Public Precision As Integer = 18
    Public Scale As Integer = 0
    Public Length As Integer = 4000 ' characters for NVarChar, bytes for VarBinary, -1 = max

    Public Sub New(k As SqlKind)
        Kind = k
        If k = SqlKind.Time OrElse k = SqlKind.DateTime2 Then Scale = 7
    End Sub

    Public Shared Function Dec(p As Integer, s As Integer) As SqlType
        Dim t As New SqlType(SqlKind.Decimal)
        t.Precision = Math.Max(1, Math.Min(38, p))
        t.Scale = Math.Max(0, Math.Min(t.Precision, s))
        Return t
    End Function

    Public Shared Function Str(Optional len As Integer = 4000) As SqlType
        Dim t As New SqlType(SqlKind.NVarChar)
        t.Length = len
        Return t
    End Function

    Public ReadOnly Property IsNumeric As Boolean
        Get
            Select Case Kind
                Case SqlKind.Bit, SqlKind.TinyInt, SqlKind.SmallInt, SqlKind.Int, SqlKind.BigInt, SqlKind.Decimal, SqlKind.Float, SqlKind.Real
                    Return True
            End Select
            Return False
        End Get
    End Property

    Public ReadOnly Property IsTemporal As Boolean
        Get
            Return Kind = SqlKind.Date OrElse Kind = SqlKind.Time OrElse Kind = SqlKind.DateTime OrElse Kind = SqlKind.DateTime2
        End Get
    End Property

    ' Rank for the result type of arithmetic (higher wins), like SQL Server's data type precedence.
    Public ReadOnly Property Rank As Integer
        Get
            Select Case Kind
                Case SqlKind.DateTime2 : Return 100
                Case SqlKind.DateTime : Return 99
                Case SqlKind.Date : Return 98
                Case SqlKind.Time : Return 97
                Case SqlKind.Float : Return 90
                Case SqlKind.Real : Return 89
                Case SqlKind.Decimal : Return 80
                Case SqlKind.BigInt : Return 70
                Case SqlKind.Int : Return 69
                Case SqlKind.SmallInt : Return 68
                Case SqlKind.TinyInt : Return 67
                Case SqlKind.Bit : Return 66
                Case SqlKind.NVarChar : Return 10
                Case Else : Return 0
            End Select
        End Get
    End Property

    Public Overrides Function ToString() As String
        Select Case Kind
            Case SqlKind.Decimal : Return "decimal(" & Precision & "," & Scale & ")"
            Case SqlKind.Time : Return "time(" & Scale & ")"
            Case SqlKind.DateTime2 : Return "datetime2(" & Scale & ")"
            Case SqlKind.NVarChar : Return "nvarchar(" & If(Length < 0, "max", Length.ToString()) & ")"
            Case SqlKind.VarBinary : Return "varbinary(" & If(Length < 0, "max", Length.ToString()) & ")"
            Case Else : Return Kind.ToString().ToLowerInvariant()
        End Select
    End Function

    ' Name as INFORMATION_SCHEMA.COLUMNS.DATA_TYPE shows it.
    Public ReadOnly Property BaseName As String
        Get
            Dim s = ToString()
            Dim p = s.IndexOf("("c)
            Return If(p > 0, s.Substring(0, p), s)
        End Get
    End Property

    ' Parses a T-SQL (or SQLite) type name such as "decimal(18,4)", "time(7)", "nvarchar(max)", "INTEGER".
    ' Returns Nothing for an empty or unknown name.
    Public Shared Function Parse(name As String) As SqlType
        If String.IsNullOrWhiteSpace(name) Then Return Nothing
        Dim s = name.Trim().Trim(""""c).Replace("[", "").Replace("]", "").ToLowerInvariant()
        If s.StartsWith("dbo.") Then s = s.Substring(4)
        Dim args As New List(Of String)
        Dim p = s.IndexOf("("c)
        Dim baseName = s
        If p >= 0 Then
            baseName = s.Substring(0, p).Trim()
            Dim q = s.IndexOf(")"c, p)
            If q < 0 Then q = s.Length
            For Each a In s.Substring(p + 1, q - p - 1).Split(","c)
                args.Add(a.Trim())
            Next
        End If
        Dim argInt = Function(i As Integer, def As Integer) As Integer
                         If i >= args.Count Then Return def
                         If args(i) = "max" Then Return -1
                         Dim v As Integer
                         If Integer.TryParse(args(i), v) Then Return v
                         Return def
                     End Function
        Select Case baseName
            Case "bit", "boolean", "bool" : Return New SqlType(SqlKind.Bit)
            Case "tinyint" : Return New SqlType(SqlKind.TinyInt)
            Case "smallint" : Return New SqlType(SqlKind.SmallInt)
            Case "int", "integer", "int4" : Return New SqlType(SqlKind.Int)
            Case "bigint", "int8" : Return New SqlType(SqlKind.BigInt)
            Case "decimal", "numeric", "dec"
                Return Dec(argInt(0, 18), argInt(1, 0))
            Case "money" : Return Dec(19, 4)
            Case "smallmoney" : Return Dec(10, 4)
            Case "float", "double", "double precision"
                If args.Count > 0 AndAlso argInt(0, 53) <= 24 Then Return New SqlType(SqlKind.Real)
                Return New SqlType(SqlKind.Float)
            Case "real" : Return New SqlType(SqlKind.Real)
            Case "date" : Return New SqlType(SqlKind.Date)
            Case "time"
                Dim t As New SqlType(SqlKind.Time) With {.Scale = Math.Max(0, Math.Min(7, argInt(0, 7)))}
                Return t
            ' smalldatetime becomes datetime here, so its seconds are kept rather than rounded to
            ' the minute as SQL Server does. datetimeoffset becomes datetime2, so its offset is
            ' not kept.
            Case "datetime", "smalldatetime" : Return New SqlType(SqlKind.DateTime)
            Case "datetime2", "datetimeoffset"
                Dim t As New SqlType(SqlKind.DateTime2) With {.Scale = Math.Max(0, Math.Min(7, argInt(0, 7)))}
                Return t
            Case "nvarchar", "varchar", "nchar", "char", "character", "text", "ntext", "sysname", "xml", "uniqueidentifier", "nvarchar2", "varchar2", "clob"
                ' A char type written without parentheses gets length 1, as in a SQL Server
                ' declaration. SQL Server uses 30 in CAST and CONVERT, but CastValue cuts to this
                ' same 1. char and nchar also become nvarchar, so they are not padded with blanks.
                Dim len = If(baseName.EndsWith("text") OrElse baseName = "xml", -1, argInt(0, If(baseName.Contains("char"), If(p >= 0, 4000, 1), 128)))
                If baseName = "uniqueidentifier" Then len = 36
                ' A length of 0, or any length above 4000, becomes max here. SQL Server instead
                ' rejects length 0 and nvarchar above 4000, and it allows varchar up to 8000.
                If len = 0 OrElse len > 4000 Then len = -1
                Return Str(len)
            Case "varbinary", "binary", "image", "blob", "rowversion", "timestamp"
                Dim t As New SqlType(SqlKind.VarBinary)
                ' Without a length, varbinary and binary get 8000 here, whereas SQL Server uses 1
                ' in a declaration and 30 in CAST. binary is also not padded with zero bytes.
                t.Length = If(baseName = "image" OrElse baseName = "blob", -1, argInt(0, 8000))
                If t.Length = 0 OrElse t.Length > 8000 Then t.Length = -1
                Return t
        End Select
        Return Nothing
    End Function
End Class

Public Module DateText
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Public Function FormatDate(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd", Inv)
    End Function

    Private Function Fraction(ticks As Long) As String
        Dim f = ticks Mod TimeSpan.TicksPerSecond
        If f = 0 Then Return ""
        Return "." & f.ToString("0000000", Inv).TrimEnd("0"c)
    End Function

    Public Function FormatTime(t As TimeSpan) As String
        Dim ticks = t.Ticks Mod TimeSpan.TicksPerDay
        If ticks < 0 Then ticks += TimeSpan.TicksPerDay
        Dim ts = New TimeSpan(ticks)
        Return ts.Hours.ToString("00", Inv) & ":" & ts.Minutes.ToString("00", Inv) & ":" & ts.Seconds.ToString("00", Inv) & Fraction(ticks)
    End Function

    Public Function FormatDateTime(d As DateTime) As String
        If d.TimeOfDay.Ticks = 0 Then Return FormatDate(d)
        Return FormatDate(d) & " " & FormatTime(d.TimeOfDay)
    End Function

    ' SQL Server's datetime keeps 1/300 second.
    Public Function RoundToDatetime(d As DateTime) As DateTime
        Dim ms = d.TimeOfDay.TotalMilliseconds
        Dim units = Math.Round(ms * 0.3)
        Return d.Date.AddMilliseconds(units / 0.3).AddTicks(0)
    End Function

    Private ReadOnly DateFormats As String() = {
        "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm:ss.FFFFFFF",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFFK", "yyyy-MM-dd HH:mm:ss.FFFFFFF zzz",
        "dd.MM.yyyy", "d.M.yyyy", "dd.MM.yyyy HH:mm:ss", "d.M.yyyy H:mm:ss", "dd.MM.yyyy HH:mm", "d.M.yyyy H:mm",
        "dd.MM.yyyy HH:mm:ss.FFFFFFF", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss", "MM/dd/yyyy", "MM/dd/yyyy HH:mm:ss",
        "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss", "yyyy.MM.dd"}

    Private ReadOnly TimeRx As New Text.RegularExpressions.Regex("^\d{1,2}:\d{2}(:\d{2}(\.\d{1,7})?)?$")
    Private ReadOnly TimeFormats As String() = {"HH:mm:ss", "H:mm:ss", "HH:mm", "H:mm", "HH:mm:ss.FFFFFFF", "H:mm:ss.FFFFFFF"}

    ' Reads a value (text, number, DateTime) as a point in time. hasDate is False for a bare time of day.
    Public Function TryParse(v As Object, ByRef result As DateTime, ByRef hasDate As Boolean) As Boolean
        hasDate = True
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
        If TypeOf v Is DateTime Then result = CType(v, DateTime) : Return True
        If TypeOf v Is TimeSpan Then
            result = BaseDate.Add(CType(v, TimeSpan)) : hasDate = False : Return True
        End If
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
            ' SQL Server converts numbers to datetime as days since 1900-01-01
            Dim days = Convert.ToDouble(v, Inv)
            result = BaseDate.AddDays(days) : Return True
        End If
        Dim s = Convert.ToString(v, Inv).Trim()
        If s.Length = 0 Then result = BaseDate : Return True
        Dim ts As TimeSpan
        If TimeRx.IsMatch(s) Then
            If TimeSpan.TryParse(s, Inv, ts) AndAlso ts.Ticks >= 0 AndAlso ts.Ticks < TimeSpan.TicksPerDay Then
                result = BaseDate.Add(ts) : hasDate = False : Return True
            End If
        End If
        Dim r As DateTime
        If DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.AdjustToUniversal, r) Then
            ' Text ending in Z is shifted to the machine's local time here. SQL Server reads such
            ' ISO 8601 text into datetime with the clock time as written.
            If s.EndsWith("Z") OrElse s.Contains("+") OrElse (s.Length > 19 AndAlso s.LastIndexOf("-"c) > 10) Then r = r.ToLocalTime()
            result = r : Return True
        End If
        If DateTime.TryParse(s, CultureInfo.GetCultureInfo("de-DE"), DateTimeStyles.AllowWhiteSpaces, r) Then result = r : Return True
        If DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, r) Then result = r : Return True
        Return False
    End Function

    Public Function ParseOrThrow(v As Object, typeName As String) As DateTime
        Dim d As DateTime, hasDate As Boolean
        If Not TryParse(v, d, hasDate) Then
            Throw New TsqlException(241, "Conversion failed when converting date and/or time from character string ('" & Convert.ToString(v, Inv) & "' to " & typeName & ").")
        End If
        Return d
    End Function
End Module

' An error that reaches the client as an ERROR token.
Public Class TsqlException
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly Severity As Byte
    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub
End Class

' Conversions between SQLite storage values, CLR values and T-SQL types.
Public Module Values
    ' CLR value (as the client expects it) for a SQLite value and a T-SQL type. Throws when it does not fit.
    Public Function ToClr(v As Object, t As SqlType) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Select Case t.Kind
            Case SqlKind.Bit
                If TypeOf v Is Boolean Then Return v
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                    If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                End If
                Return Convert.ToDouble(v, Inv) <> 0
            Case SqlKind.TinyInt : Return Convert.ToByte(TruncNum(v), Inv)
            Case SqlKind.SmallInt : Return Convert.ToInt16(TruncNum(v), Inv)
            Case SqlKind.Int : Return Convert.ToInt32(TruncNum(v), Inv)
            Case SqlKind.BigInt : Return Convert.ToInt64(TruncNum(v), Inv)
            Case SqlKind.Decimal
                Dim d As Decimal
                If TypeOf v Is Decimal Then
                    d = CDec(v)
                ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                    d = Convert.ToDecimal(CDbl(v))
                ElseIf TypeOf v Is String Then
                    d = Decimal.Parse(CStr(v).Trim(), NumberStyles.Float, Inv)
                ElseIf TypeOf v Is Boolean Then
                    d = If(CBool(v), 1D, 0D)
                Else
                    d = Convert.ToDecimal(v, Inv)
                End If
                Return Math.Round(d, Math.Min(t.Scale, 28), MidpointRounding.AwayFromZero)
            Case SqlKind.Float
                If TypeOf v Is String Then Return Double.Parse(CStr(v), NumberStyles.Float, Inv)
                Return Convert.ToDouble(v, Inv)
            Case SqlKind.Real
                If TypeOf v Is String Then Return Single.Parse(CStr(v), NumberStyles.Float, Inv)
                Return Convert.ToSingle(v, Inv)
            Case SqlKind.Date
                Return ParseOrThrow(v, "date").Date
            Case SqlKind.DateTime, SqlKind.DateTime2
                Return ParseOrThrow(v, "datetime")
            Case SqlKind.Time
                Dim d = ParseOrThrow(v, "time")
                Return d.TimeOfDay
            Case SqlKind.NVarChar
                Return ToText(v)
            Case SqlKind.VarBinary
                If TypeOf v Is Byte() Then Return v
                Return Encoding.Unicode.GetBytes(ToText(v))
        End Select
        Return v
    End Function

    Private Function TruncNum(v As Object) As Object
        If TypeOf v Is Double Then Return Math.Truncate(CDbl(v))
        If TypeOf v Is Decimal Then Return Math.Truncate(CDec(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            Dim l As Long
            If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Return l
            Throw New TsqlException(245, "Conversion failed when converting the nvarchar value '" & s & "' to data type int.")
        End If
        Return v
    End Function

    Public Function ToText(v As Object) As String
        ' Doubles become text with round-trip ("R") digits, so casting a float to nvarchar keeps
        ' every significant digit. SQL Server's default style gives at most six, switching to a
        ' form like 1.23457e+008.
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        ' Byte arrays become hex digits without 0x, whereas SQL Server's default conversion of
        ' varbinary to text reinterprets the bytes as characters.
        If TypeOf v Is Byte() Then Return BitConverter.ToString(CType(v, Byte())).Replace("-", "")
        ' DateTime values become the storage text, whereas SQL Server's default style turns a
        ' datetime into a month-name form with AM or PM.
        If TypeOf v Is DateTime Then Return FormatDateTime(CDate(v))
        If TypeOf v Is TimeSpan Then Return FormatTime(CType(v, TimeSpan))
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        Return Convert.ToString(v, Inv)
    End Function

    ' SQLite value for a CLR value of the given T-SQL type (parameters and variables).
    Public Function ToSqlite(v As Object, t As SqlType) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long Then Return Convert.ToInt64(v)
        If TypeOf v Is Decimal Then Return Convert.ToDouble(v)
        If TypeOf v Is Single Then Return Convert.ToDouble(v)
        If TypeOf v Is DateTime Then
            Dim d = CDate(v)
            If t IsNot Nothing AndAlso t.Kind = SqlKind.Date Then Return FormatDate(d)
            If t IsNot Nothing AndAlso t.Kind = SqlKind.Time Then Return FormatTime(d.TimeOfDay)
            Return FormatDateTime(d)
        End If
        If TypeOf v Is TimeSpan Then Return FormatTime(CType(v, TimeSpan))
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function

    ' T-SQL type of a value that has no declared type (e.g. an expression column).
    Public Function TypeOfValue(v As Object) As SqlType
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is Boolean Then Return New SqlType(SqlKind.Bit)
        If TypeOf v Is Byte Then Return New SqlType(SqlKind.TinyInt)
        If TypeOf v Is Short Then Return New SqlType(SqlKind.SmallInt)
        If TypeOf v Is Integer Then Return New SqlType(SqlKind.Int)
        If TypeOf v Is Long Then
            Dim l = CLng(v)
            Return New SqlType(If(l >= Integer.MinValue AndAlso l <= Integer.MaxValue, SqlKind.Int, SqlKind.BigInt))
        End If
        If TypeOf v Is Decimal Then Return SqlType.Dec(38, Math.Min(18, CInt((Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)))
        If TypeOf v Is Double OrElse TypeOf v Is Single Then Return New SqlType(SqlKind.Float)
        If TypeOf v Is DateTime Then Return New SqlType(SqlKind.DateTime)
        If TypeOf v Is TimeSpan Then Return New SqlType(SqlKind.Time)
        If TypeOf v Is Byte() Then Return New SqlType(SqlKind.VarBinary) With {.Length = -1}
        Return SqlType.Str(-1)
    End Function

    ' Merges the value-derived types of one column over all rows.
    Public Function Wider(a As SqlType, b As SqlType) As SqlType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        If a.Kind = b.Kind Then
            If a.Kind = SqlKind.Decimal Then Return SqlType.Dec(38, Math.Max(a.Scale, b.Scale))
            Return a
        End If
        If a.Kind = SqlKind.NVarChar OrElse b.Kind = SqlKind.NVarChar Then Return SqlType.Str(-1)
        If a.IsNumeric AndAlso b.IsNumeric Then Return If(a.Rank >= b.Rank, a, b)
        Return SqlType.Str(-1)
    End Function
End Module
