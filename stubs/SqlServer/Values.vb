' Stand-in for Microsoft SQL Server, written for ObdeBex: SQL types, value conversions and the T-SQL built-in
' functions, registered on each SQLite connection. Values inside SQLite are Long, Double, String or Byte();
' dates are kept as text 'yyyy-MM-dd HH:mm:ss.fff' so that they compare and round-trip.

''' <summary>A declared T-SQL type such as nvarchar(50) or decimal(18, 2).</summary>
Public Class SqlType
    Public Name As String
    Public Length As Integer        ' -1 = max, 0 = not given
    Public Precision As Integer
    Public Scale As Integer

    Public Sub New(name As String, Optional length As Integer = 0, Optional precision As Integer = 0, Optional scale As Integer = 0)
        Me.Name = name.ToLowerInvariant() : Me.Length = length : Me.Precision = precision : Me.Scale = scale
    End Sub

    Public Shared Function FromDataType(d As DataTypeReference) As SqlType
        If d Is Nothing Then Return New SqlType("sql_variant")
        Dim name = d.Name.BaseIdentifier.Value.ToLowerInvariant()
        If name = "sysname" Then Return New SqlType("nvarchar", 128)
        Dim t As New SqlType(name)
        Dim p = TryCast(d, ParameterizedDataTypeReference)
        If p IsNot Nothing AndAlso p.Parameters.Count > 0 Then
            Dim first = If(TypeOf p.Parameters(0) Is MaxLiteral, -1, CInt(p.Parameters(0).Value))
            If name = "decimal" OrElse name = "numeric" Then
                t.Precision = first
                If p.Parameters.Count > 1 Then t.Scale = CInt(p.Parameters(1).Value)
            ElseIf name = "time" OrElse name = "datetime2" Then
                t.Scale = first
            Else
                t.Length = first
            End If
        End If
        Return t
    End Function

    ''' <summary>Parses a declared type: "decimal(18,2)" or, as SQLite keeps it, "decimal_18_2".</summary>
    Public Shared Function Parse(text As String) As SqlType
        Dim m = Regex.Match(If(text, ""), "^\s*(sql_variant|[a-zA-Z][a-zA-Z0-9]*)\s*(?:[_(]\s*(max|-?\d+)\s*(?:[_,]\s*(\d+)\s*)?\)?)?", RegexOptions.IgnoreCase)
        If Not m.Success Then Return Nothing
        Dim t As New SqlType(m.Groups(1).Value)
        If m.Groups(2).Success Then
            Dim first = If(m.Groups(2).Value.ToLowerInvariant() = "max", -1, CInt(m.Groups(2).Value))
            If t.Name = "decimal" OrElse t.Name = "numeric" Then t.Precision = first Else t.Length = first
            If m.Groups(3).Success Then t.Scale = CInt(m.Groups(3).Value)
        End If
        Return t
    End Function

    Public Function IsText() As Boolean
        Return Name.Contains("char") OrElse Name = "text" OrElse Name = "ntext" OrElse Name = "sysname" OrElse Name = "xml"
    End Function

    ''' <summary>The declared type as SQLite keeps it: without parentheses, which SQLite's reader would drop.</summary>
    Public Overrides Function ToString() As String
        If Name = "decimal" OrElse Name = "numeric" Then Return Name & "_" & If(Precision = 0, 18, Precision) & "_" & Scale
        If Length <> 0 Then Return Name & "_" & If(Length = -1, "max", Length.ToString())
        Return Name
    End Function
End Class

''' <summary>An error that goes to the client as an ERROR token with SQL Server's number.</summary>
Public Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer, Severity As Byte

    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16)
        MyBase.New(message)
        Me.Number = number : Me.Severity = severity
    End Sub
End Class

Public Module Values
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ''' <summary>Text compares as the announced collation Slovak_CI_AS does.</summary>
    Private ReadOnly Slovak As CompareInfo = CultureInfo.GetCultureInfo("sk-SK").CompareInfo
    Private ReadOnly DateLiteral As New Regex("^\s*\d{4}([-/.])\d{1,2}\1\d{1,2}(?:[ T]+\d{1,2}:\d{2}(?::\d{2}(?:\.\d{1,7})?)?)?\s*$")
    Private ReadOnly TimeLiteral As New Regex("^\s*\d{1,2}:\d{2}(?::\d{2}(?:\.\d{1,7})?)?\s*$")
    Private ReadOnly CanonicalDate As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$")

    Public Function DateText(d As DateTime) As String
        Return d.ToString(DateFormat, Inv)
    End Function

    Public Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Function IsDateText(v As Object) As Boolean
        Return TypeOf v Is String AndAlso CanonicalDate.IsMatch(DirectCast(v, String))
    End Function

    ''' <summary>A string that reads as a date or time is kept in the canonical date form.</summary>
    Public Function NormalizeText(s As String) As String
        If DateLiteral.IsMatch(s) Then Return DateText(ToDate(s))
        If TimeLiteral.IsMatch(s) Then Return ToDate(s).ToString("HH:mm:ss.fff", Inv)
        Return s
    End Function

    ''' <summary>A value from the client (a TDS parameter) in the form SQLite keeps.</summary>
    Public Function FromClient(v As Object) As Object
        If IsNull(v) Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is DateTime Then Return DateText(CDate(v))
        If TypeOf v Is String AndAlso DateLiteral.IsMatch(CStr(v)) Then Return DateText(ToDate(v))
        Return v
    End Function

    Public Function ToText(v As Object) As String
        If IsNull(v) Then Return Nothing
        If TypeOf v Is Double Then Return CDbl(v).ToString("G15", Inv)
        If TypeOf v Is Decimal Then Return CDec(v).ToString(Inv)
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>Long or Double; text is parsed as SQL Server converts it to a number.</summary>
    Public Function ToNumber(v As Object) As Object
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        Dim s = ToText(v).Trim()
        Dim l As Long, d As Double
        If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Return l
        If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
        If s.ToLowerInvariant() = "true" Then Return 1L
        If s.ToLowerInvariant() = "false" Then Return 0L
        Throw New SqlError(245, "Conversion failed when converting the nvarchar value '" & s & "' to a number.")
    End Function

    Public Function ToBool(v As Object) As Boolean
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim().ToLowerInvariant()
            If s = "true" Then Return True
            If s = "false" Then Return False
        End If
        Return CDbl(ToNumber(v)) <> 0
    End Function

    Public Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer Then Return TdsType.Epoch1900.AddDays(CDbl(v))
        Dim s = ToText(v).Trim()
        Dim d As DateTime
        If TimeLiteral.IsMatch(s) Then Return TdsType.Epoch1900.Add(TimeSpan.Parse(s, Inv))
        If DateTime.TryParseExact(s, {DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"}, Inv, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s.Replace("/"c, "-"c), Inv, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.GetCultureInfo("sk-SK"), DateTimeStyles.None, d) Then Return d
        Throw New SqlError(241, "Conversion failed when converting date and/or time from character string.")
    End Function

    ''' <summary>CAST/CONVERT of an engine value to a declared type.</summary>
    Public Function Cast(v As Object, t As SqlType) As Object
        If IsNull(v) Then Return DBNull.Value
        Select Case t.Name
            Case "int", "bigint", "smallint", "tinyint", "integer"
                If IsDateText(v) Then Return CLng((ToDate(v) - TdsType.Epoch1900).TotalDays)
                Dim n = ToNumber(v)
                ' A string holding a fraction, such as '1.5', is parsed as a Double here and
                ' truncated to 1; SQL Server instead fails CAST('1.5' AS int) with conversion
                ' error 245, and truncates only values that are already numeric.
                Return If(TypeOf n Is Double, CLng(Math.Truncate(CDbl(n))), n)
            Case "bit" : Return If(ToBool(v), 1L, 0L)
            ' The result is a Double rounded to the declared scale, and the declared precision is
            ' never checked; SQL Server keeps an exact decimal and raises an arithmetic overflow
            ' error when the value has more integer digits than precision minus scale allows.
            Case "decimal", "numeric" : Return Math.Round(CDbl(ToNumber(v)), t.Scale, MidpointRounding.AwayFromZero)
            Case "money", "smallmoney" : Return Math.Round(CDbl(ToNumber(v)), 4, MidpointRounding.AwayFromZero)
            Case "float", "real" : Return CDbl(ToNumber(v))
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset" : Return DateText(ToDate(v))
            Case "date" : Return DateText(ToDate(v).Date)
            Case "time" : Return ToDate(v).ToString("HH:mm:ss.fff", Inv)
            Case "varbinary", "binary", "image" : Return If(TypeOf v Is Byte(), v, Encoding.UTF8.GetBytes(ToText(v)))
            Case "sql_variant" : Return v
        End Select
        If t.IsText() Then
            Dim s = ToText(v)
            ' A type given without a length (Length 0) leaves the text whole here; SQL Server's
            ' CAST and CONVERT to char, varchar, nchar or nvarchar without a length use a length
            ' of 30 and cut longer text.
            Return If(t.Length > 0 AndAlso s.Length > t.Length, s.Substring(0, t.Length), s)
        End If
        Return v
    End Function

    Private Function Part(p As Object) As String
        Select Case CStr(p).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
        End Select
        Throw New SqlError(155, "'" & CStr(p) & "' is not a recognized datepart option.")
    End Function

    Private Function DateAdd(p As String, n As Long, d As DateTime) As DateTime
        Select Case p
            Case "year" : Return d.AddYears(CInt(n))
            Case "quarter" : Return d.AddMonths(CInt(n) * 3)
            Case "month" : Return d.AddMonths(CInt(n))
            Case "week" : Return d.AddDays(n * 7)
            Case "hour" : Return d.AddHours(n)
            Case "minute" : Return d.AddMinutes(n)
            Case "second" : Return d.AddSeconds(n)
            Case "millisecond" : Return d.AddMilliseconds(n)
            Case Else : Return d.AddDays(n)
        End Select
    End Function

    Private Function DateDiff(p As String, a As DateTime, b As DateTime) As Long
        Select Case p
            Case "year" : Return b.Year - a.Year
            Case "quarter" : Return (b.Year - a.Year) * 4 + (b.Month + 2) \ 3 - (a.Month + 2) \ 3
            Case "month" : Return (b.Year - a.Year) * 12 + b.Month - a.Month
            Case "week" : Return CLng(Math.Floor((b.Date.AddDays(-CInt(b.DayOfWeek)) - a.Date.AddDays(-CInt(a.DayOfWeek))).TotalDays / 7))
            Case "hour" : Return CLng((Trunc(b, TimeSpan.TicksPerHour) - Trunc(a, TimeSpan.TicksPerHour)).TotalHours)
            Case "minute" : Return CLng((Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)).TotalMinutes)
            Case "second" : Return CLng((Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)).TotalSeconds)
            Case "millisecond" : Return CLng((b - a).TotalMilliseconds)
            Case Else : Return (b.Date - a.Date).Days
        End Select
    End Function

    Private Function Trunc(d As DateTime, ticks As Long) As DateTime
        Return New DateTime(d.Ticks - d.Ticks Mod ticks)
    End Function

    ''' <summary>T-SQL '+': text joins text, numbers add, a number added to a date adds days.</summary>
    Public Function Add(a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
        If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
        If IsDateText(a) Then Return DateText(ToDate(a).AddDays(CDbl(ToNumber(b))))
        If IsDateText(b) Then Return DateText(ToDate(b).AddDays(CDbl(ToNumber(a))))
        Dim x = ToNumber(a), y = ToNumber(b)
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) + CLng(y)
        Return CDbl(x) + CDbl(y)
    End Function

    ''' <summary>Compares as SQL Server does: text with text case-insensitively, otherwise as numbers.</summary>
    Public Function Compare(a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
        If TypeOf a Is String AndAlso TypeOf b Is String Then
            Return CLng(Math.Sign(Slovak.Compare(CStr(a).TrimEnd(), CStr(b).TrimEnd(), CompareOptions.IgnoreCase)))
        End If
        Dim x = ToNumber(a), y = ToNumber(b)
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(CLng(x).CompareTo(CLng(y)))
        Return CLng(CDbl(x).CompareTo(CDbl(y)))
    End Function

    Private ReadOnly LikeCache As New System.Collections.Concurrent.ConcurrentDictionary(Of String, Regex)

    ''' <summary>LIKE as SQL Server does it: case-insensitive, with % _ [..] and an optional escape.</summary>
    Public Function IsLike(pattern As String, value As String, escape As String) As Boolean
        Dim re = LikeCache.GetOrAdd(pattern & ChrW(0) & escape,
            Function(k)
                Dim sb As New StringBuilder("^")
                Dim i = 0
                While i < pattern.Length
                    Dim c = pattern(i)
                    If escape <> "" AndAlso c = escape(0) AndAlso i + 1 < pattern.Length Then
                        i += 1 : sb.Append(Regex.Escape(pattern(i)))
                    ElseIf c = "%"c Then
                        sb.Append(".*")
                    ElseIf c = "_"c Then
                        sb.Append(".")
                    ElseIf c = "["c AndAlso pattern.IndexOf("]"c, i + 1) > i Then
                        Dim close = pattern.IndexOf("]"c, i + 1)
                        Dim inner = pattern.Substring(i + 1, close - i - 1)
                        Dim neg = inner.StartsWith("^")
                        If neg Then inner = inner.Substring(1)
                        sb.Append("[").Append(If(neg, "^", "")).Append(inner.Replace("\", "\\").Replace("[", "\[")).Append("]")
                        i = close
                    Else
                        sb.Append(Regex.Escape(c))
                    End If
                    i += 1
                End While
                Return New Regex(sb.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
            End Function)
        Return re.IsMatch(value)
    End Function

    Private Function Arg(a As Object(), i As Integer) As Object
        Return If(i < a.Length, a(i), DBNull.Value)
    End Function

    ''' <summary>Registers the collation CI and the T-SQL built-ins on a SQLite connection.</summary>
    Public Sub Register(c As SqliteConnection, engine As Engine)
        c.CreateCollation("CI", Function(x As String, y As String) Slovak.Compare(x.TrimEnd(), y.TrimEnd(), CompareOptions.IgnoreCase))
        Dim passNull As New HashSet(Of String) From {"tsql_add", "getdate", "dateadd", "datediff", "col_length"}
        Dim reg = Sub(name As String, deterministic As Boolean, f As Func(Of Object(), Object))
                      c.CreateFunction(Of Object)(name, Function(a As Object())
                                                           If a.Length > 0 AndAlso IsNull(a(0)) AndAlso Not passNull.Contains(name) Then Return DBNull.Value
                                                           Dim r = engine.Guard(Function() f(a))
                                                           Return If(r Is Nothing, DBNull.Value, r)
                                                       End Function, deterministic)
                  End Sub
        reg("like", True, Function(a) If(IsNull(a(1)), DBNull.Value, CObj(If(IsLike(ToText(a(0)), ToText(a(1)), If(ToText(Arg(a, 2)), "")), 1L, 0L))))
        reg("tsql_add", True, Function(a) Add(a(0), a(1)))
        reg("tsql_cmp", True, Function(a) Compare(a(0), a(1)))
        reg("tsql_cast", True, Function(a)
                                   Dim t = SqlType.Parse(CStr(a(1)))
                                   If a.Length > 2 AndAlso Not IsNull(a(2)) AndAlso t.IsText() AndAlso IsDateText(a(0)) Then
                                       ' Only styles 104, 112, 108 and 120 are honoured, and only
                                       ' for a value in the canonical date text; any other style,
                                       ' such as 103, falls through to the plain cast and gives
                                       ' the canonical form, where SQL Server's CONVERT formats
                                       ' each of its styles in its own way.
                                       Select Case CLng(a(2))
                                           Case 104 : Return ToDate(a(0)).ToString("dd.MM.yyyy", Inv)
                                           Case 112 : Return ToDate(a(0)).ToString("yyyyMMdd", Inv)
                                           Case 108 : Return ToDate(a(0)).ToString("HH:mm:ss", Inv)
                                           Case 120 : Return ToDate(a(0)).ToString("yyyy-MM-dd HH:mm:ss", Inv)
                                       End Select
                                   End If
                                   Return Cast(a(0), t)
                               End Function)
        ' datetime keeps 1/300 s: the time is stored as a client reads it back, so it matches in later WHERE clauses
        reg("getdate", False, Function(a) DateText(DateTime.Today.AddMilliseconds(Math.Round(Math.Round(DateTime.Now.TimeOfDay.TotalMilliseconds * 0.3) / 0.3))))
        reg("year", True, Function(a) CLng(ToDate(a(0)).Year))
        reg("month", True, Function(a) CLng(ToDate(a(0)).Month))
        reg("day", True, Function(a) CLng(ToDate(a(0)).Day))
        reg("dateadd", True, Function(a) If(IsNull(a(1)) OrElse IsNull(a(2)), DBNull.Value, CObj(DateText(DateAdd(Part(a(0)), CLng(Math.Truncate(CDbl(ToNumber(a(1))))), ToDate(a(2)))))))
        reg("datediff", True, Function(a) If(IsNull(a(1)) OrElse IsNull(a(2)), DBNull.Value, CObj(DateDiff(Part(a(0)), ToDate(a(1)), ToDate(a(2))))))
        reg("tsql_len", True, Function(a) CLng(ToText(a(0)).TrimEnd(" "c).Length))
        reg("tsql_left", True, Function(a)
                                   ' A negative length gives an empty string here, because
                                   ' Math.Max clamps it to 0, and RIGHT below does the same; SQL
                                   ' Server raises an invalid length error for a negative length
                                   ' in LEFT or RIGHT.
                                   Dim s = ToText(a(0)), n = CInt(ToNumber(a(1)))
                                   Return s.Substring(0, Math.Max(0, Math.Min(n, s.Length)))
                               End Function)
        reg("tsql_right", True, Function(a)
                                    Dim s = ToText(a(0)), n = Math.Max(0, Math.Min(CInt(ToNumber(a(1))), s.Length))
                                    Return s.Substring(s.Length - n)
                                End Function)
        reg("col_length", False, Function(a) engine.ColLength(ToText(a(0)), ToText(a(1))))
    End Sub
End Module
