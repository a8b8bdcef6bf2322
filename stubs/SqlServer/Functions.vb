' Stand-in for Microsoft SQL Server: the T-SQL built-in functions and conversions, as SQLite functions,
' and the date text form the stand-in stores ('yyyy-MM-dd', or 'yyyy-MM-dd HH:mm:ss.fff' when there is a time).
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Namespace SqlServer

    Public Module TsqlFunctions

        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Private ReadOnly IsoDate As New Regex("^\d{4}-\d{2}-\d{2}([ T]\d{2}:\d{2}(:\d{2}(\.\d{1,7})?)?)?$")
        Private ReadOnly Formats As String() = {
            "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff",
            "yyyy-MM-dd HH:mm:ss.fffffff", "yyyy-MM-ddTHH:mm:ss.fffffff", "yyyy-MM-dd HH:mm:ss.ff", "yyyy-MM-dd HH:mm:ss.f",
            "M/d/yyyy", "M/d/yyyy h:mm:ss tt", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm tt", "M/d/yyyy H:mm",
            "yyyyMMdd", "M-d-yyyy", "MMM d yyyy h:mmtt", "MMM d yyyy", "d MMM yyyy", "yyyy/MM/dd", "MM-yyyy", "yyyy-MM"}

        Public Function FormatDate(d As Date) As String
            If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy-MM-dd", Inv)
            Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        End Function

        Public Function LooksIsoDate(s As String) As Boolean
            Return s IsNot Nothing AndAlso s.Length >= 10 AndAlso IsoDate.IsMatch(s)
        End Function

        Public Function TryParseDate(v As Object, ByRef d As Date) As Boolean
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
            If TypeOf v Is Date Then d = CDate(v) : Return True
            Dim s = CStr(v).Trim()
            s = Regex.Replace(s, "\s+", " ")
            If Date.TryParseExact(s, Formats, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
            Return Date.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d)
        End Function

        Private Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Private Function ToDate(v As Object) As Object
            Dim d As Date
            If TryParseDate(v, d) Then Return d
            Return Nothing
        End Function

        Public Sub Register(c As SqliteConnection)
            c.CreateFunction(Of Object)("getdate", Function() FormatDate(Date.Now), False)
            ' This is trimmed to milliseconds and given as text, unlike SQL Server, whose
            ' SYSDATETIME returns datetime2 to 100 nanoseconds.
            c.CreateFunction(Of Object)("sysdatetime", Function() FormatDate(Date.Now), False)
            c.CreateFunction(Of Object)("getutcdate", Function() FormatDate(Date.UtcNow), False)
            c.CreateFunction(Of Object)("newid", Function() Guid.NewGuid().ToString().ToUpperInvariant(), False)
            Dim conv As Func(Of Object(), Object) = Function(a) Convert(a(0), CStr(a(1)), If(a.Length > 2 AndAlso Not IsNull(a(2)), CInt(a(2)), 0))
            c.CreateFunction(Of Object)("tsql_convert", conv, True)
            c.CreateFunction(Of Object, Object, Object)("tsql_datepart", Function(p, d) DatePart(CStr(p), d), True)
            c.CreateFunction(Of Object, Object, Object)("tsql_datename", Function(p, d) DateName(CStr(p), d), True)
            c.CreateFunction(Of Object, Object, Object, Object)("tsql_dateadd", Function(p, n, d) DateAdd(CStr(p), n, d), True)
            c.CreateFunction(Of Object, Object, Object, Object)("tsql_datediff", Function(p, a, b) DateDiff(CStr(p), a, b), True)
            c.CreateFunction(Of Object, Object)("year", Function(d) DatePart("year", d), True)
            c.CreateFunction(Of Object, Object)("month", Function(d) DatePart("month", d), True)
            c.CreateFunction(Of Object, Object)("day", Function(d) DatePart("day", d), True)
            c.CreateFunction(Of Object, Object)("len", Function(s) If(IsNull(s), Nothing, CObj(CLng(CStr(ToText(s)).TrimEnd(" "c).Length))), True)
            ' Text counts one per character, unlike SQL Server, where DATALENGTH of an nvarchar
            ' value counts two bytes per character.
            c.CreateFunction(Of Object, Object)("datalength", Function(s) If(IsNull(s), Nothing, CObj(CLng(If(TypeOf s Is Byte(), DirectCast(s, Byte()).Length, CStr(ToText(s)).Length)))), True)
            Dim charIndex As Func(Of Object(), Object) = Function(a)
                                                             If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
                                                             Dim start = If(a.Length > 2 AndAlso Not IsNull(a(2)), Math.Max(1, CInt(a(2))), 1)
                                                             Dim hay = CStr(ToText(a(1)))
                                                             If start > hay.Length Then Return 0L
                                                             ' An empty search text gives the start position
                                                             ' here, while SQL Server gives 0. Case is always
                                                             ' ignored, whereas SQL Server follows the collation.
                                                             Return CLng(hay.IndexOf(CStr(ToText(a(0))), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
                                                         End Function
            c.CreateFunction(Of Object)("charindex", charIndex, True)
            c.CreateFunction(Of Object, Object, Object)("tsql_left", Function(s, n) If(IsNull(s) OrElse IsNull(n), Nothing, CObj(Left(CStr(ToText(s)), Math.Max(0, CInt(n))))), True)
            c.CreateFunction(Of Object, Object, Object)("tsql_right", Function(s, n) If(IsNull(s) OrElse IsNull(n), Nothing, CObj(Right(CStr(ToText(s)), Math.Max(0, CInt(n))))), True)
            c.CreateFunction(Of Object, Object, Object)("replicate", Function(s, n) If(IsNull(s) OrElse IsNull(n), Nothing, CObj(String.Concat(Enumerable.Repeat(CStr(ToText(s)), Math.Max(0, CInt(n)))))), True)
            c.CreateFunction(Of Object, Object)("space", Function(n) If(IsNull(n), Nothing, CObj(New String(" "c, Math.Max(0, CInt(n))))), True)
            ' Only plain invariant numbers count, unlike SQL Server's ISNUMERIC, which also gives
            ' 1 for currency symbols and for thousands separators such as '1,000'.
            c.CreateFunction(Of Object, Object)("isnumeric", Function(s) If(IsNull(s), 0L, If(Double.TryParse(CStr(ToText(s)), NumberStyles.Float, Inv, Nothing), 1L, 0L)), True)
            c.CreateFunction(Of Object, Object)("isdate", Function(s) If(IsNull(s), 0L, If(TryParseDate(s, Nothing), 1L, 0L)), True)
            c.CreateFunction(Of Object, Object, Object)("format", Function(v, f) Format(v, f), True)
            c.CreateFunction(Of Object, Object, Object)("tsql_add", Function(a, b) Add(a, b), True)
            c.CreateFunction(Of Object, Object)("tsql_objname", Function(s) ObjectName(s), True)
        End Sub

        ''' <summary>FORMAT(value, '.NET format'): dates and numbers.</summary>
        Public Function Format(v As Object, f As Object) As Object
            If IsNull(v) OrElse IsNull(f) Then Return Nothing
            If TypeOf v Is Long Then Return CLng(v).ToString(CStr(f), Inv)
            If TypeOf v Is Double Then Return CDbl(v).ToString(CStr(f), Inv)
            Dim d As Date
            If TryParseDate(v, d) Then Return d.ToString(CStr(f), Inv)
            Return CStr(ToText(v))
        End Function

        ''' <summary>T-SQL +: two texts join; otherwise a sum, text turned into a number.</summary>
        Public Function Add(a As Object, b As Object) As Object
            If IsNull(a) OrElse IsNull(b) Then Return Nothing
            If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
            ' Any numeric text is taken, so '1.5' + 1 gives 2.5, whereas SQL Server converts the
            ' text to int and fails.
            Dim x = Num(a), y = Num(b)
            If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) + CLng(y)
            Return System.Convert.ToDouble(x, Inv) + System.Convert.ToDouble(y, Inv)
        End Function

        Private Function Num(v As Object) As Object
            If TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
            Dim s = CStr(ToText(v)).Trim()
            Dim l As Long, d As Double
            If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Return l
            If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
            Throw New InvalidOperationException("Conversion failed when converting the varchar value '" & s & "' to data type int.")
        End Function

        ''' <summary>'dbo.[Sale Invoice]' -> 'Sale Invoice'.</summary>
        Public Function ObjectName(s As Object) As Object
            If IsNull(s) Then Return Nothing
            Dim t = CStr(s).Trim()
            Dim parts = Regex.Matches(t, "\[[^\]]*\]|""[^""]*""|[^.]+")
            If parts.Count = 0 Then Return t
            Return Translator.Unbracket(parts(parts.Count - 1).Value.Trim())
        End Function

        Private Function ToText(v As Object) As Object
            If IsNull(v) Then Return Nothing
            If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
            If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
            Return System.Convert.ToString(v, Inv)
        End Function

        Private Function TypeBase(type As String, ByRef size As Integer) As String
            type = type.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
            size = -1
            Dim p = type.IndexOf("("c)
            If p < 0 Then Return type
            Dim args = type.Substring(p + 1).TrimEnd(")"c).Split(","c)(0).Trim()
            Integer.TryParse(args, size)
            Return type.Substring(0, p).Trim()
        End Function

        ''' <summary>CONVERT/CAST with SQL Server's rules for the types and date styles the program uses.</summary>
        Public Function Convert(v As Object, type As String, style As Integer) As Object
            If IsNull(v) Then Return Nothing
            Dim size As Integer
            Dim t = TypeBase(type, size)
            Select Case t
                ' No range check is made, so CONVERT(tinyint, 300) gives 300, where SQL Server
                ' raises an overflow error.
                Case "int", "integer", "bigint", "smallint", "tinyint"
                    If TypeOf v Is Long Then Return v
                    If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
                    Dim s = CStr(ToText(v)).Trim()
                    Dim l As Long, d As Double
                    If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Return l
                    ' Fractional text is truncated, so '1.5' gives 1, where SQL Server raises a
                    ' conversion error.
                    If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return CLng(Math.Truncate(d))
                    If s = "" Then Return 0L
                    Throw New InvalidOperationException("Conversion failed when converting the varchar value '" & s & "' to data type int.")
                Case "float", "real", "decimal", "numeric", "money", "smallmoney"
                    If TypeOf v Is Long Then Return CDbl(CLng(v))
                    If TypeOf v Is Double Then
                        If t = "decimal" OrElse t = "numeric" Then
                            Dim scale = 0
                            Dim m = Regex.Match(type, ",\s*(\d+)")
                            If m.Success Then scale = CInt(m.Groups(1).Value)
                            Return Math.Round(CDbl(v), scale, MidpointRounding.AwayFromZero)
                        End If
                        Return v
                    End If
                    Dim s = CStr(ToText(v)).Trim()
                    Dim d As Double
                    ' Text is not rounded to the decimal scale, unlike SQL Server, so
                    ' CONVERT(decimal(10,2), '1.005') stays 1.005.
                    If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
                    ' Empty text gives 0 for every type here. SQL Server does so for float but
                    ' fails for decimal and numeric.
                    If s = "" Then Return 0.0
                    Throw New InvalidOperationException("Error converting data type varchar to " & t & ".")
                Case "bit"
                    If TypeOf v Is Long Then Return If(CLng(v) <> 0, 1L, 0L)
                    If TypeOf v Is Double Then Return If(CDbl(v) <> 0, 1L, 0L)
                    Dim s = CStr(ToText(v)).Trim()
                    If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
                    If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
                    Dim d As Double
                    If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return If(d <> 0, 1L, 0L)
                    Throw New InvalidOperationException("Conversion failed when converting the varchar value '" & s & "' to data type bit.")
                Case "date"
                    Dim d As Date
                    If TryParseDate(ToText(v), d) Then Return d.ToString("yyyy-MM-dd", Inv)
                    Throw New InvalidOperationException("Conversion failed when converting date and/or time from character string.")
                Case "datetime", "datetime2", "smalldatetime"
                    Dim d As Date
                    If TypeOf v Is String AndAlso style = 103 AndAlso Date.TryParseExact(CStr(v).Trim(), {"d/M/yyyy", "d/M/yyyy H:mm:ss"}, Inv, DateTimeStyles.None, d) Then Return FormatDate(d)
                    If TryParseDate(ToText(v), d) Then Return FormatDate(d)
                    Throw New InvalidOperationException("Conversion failed when converting date and/or time from character string.")
                Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname"
                    Dim s As String
                    If TypeOf v Is Double Then
                        s = CDbl(v).ToString(If(style = 0, "G6", "R"), Inv)
                    ElseIf TypeOf v Is String AndAlso LooksIsoDate(CStr(v)) Then
                        s = DateStyle(CDate(ToDate(v)), style, CStr(v).Length > 10)
                    Else
                        s = CStr(ToText(v))
                    End If
                    If size = -1 AndAlso Not type.Contains("(") Then size = 30
                    If size > 0 AndAlso s.Length > size Then s = s.Substring(0, size)
                    Return s
                Case "varbinary", "binary", "image"
                    If TypeOf v Is Byte() Then Return v
                    ' Text is taken as UTF-8, whereas SQL Server gives a varchar's code page bytes
                    ' or an nvarchar's UTF-16 bytes.
                    Return Encoding.UTF8.GetBytes(CStr(ToText(v)))
                Case Else
                    Return v
            End Select
        End Function

        Private Function DateStyle(d As Date, style As Integer, hasTime As Boolean) As String
            Select Case style
                Case 1 : Return d.ToString("MM/dd/yy", Inv)
                Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
                Case 3 : Return d.ToString("dd/MM/yy", Inv)
                Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
                Case 104 : Return d.ToString("dd.MM.yyyy", Inv)
                Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
                Case 106 : Return d.ToString("dd MMM yyyy", Inv)
                Case 107 : Return d.ToString("MMM dd, yyyy", Inv)
                Case 108 : Return d.ToString("HH:mm:ss", Inv)
                Case 110 : Return d.ToString("MM-dd-yyyy", Inv)
                Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
                Case 112 : Return d.ToString("yyyyMMdd", Inv)
                Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
                Case 120 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
                ' Style 126 is written with a space, whereas SQL Server puts a T between the date
                ' and the time.
                Case 121, 126 : Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
                ' Any other style falls to the style 100 form, where SQL Server rejects an unknown
                ' style.
                Case Else
                    If Not hasTime AndAlso d.TimeOfDay = TimeSpan.Zero AndAlso style = -1 Then Return d.ToString("yyyy-MM-dd", Inv)
                    ' style 0/100: "Jan  1 2024 10:30AM"
                    Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.Year & " " &
                           (If(d.Hour Mod 12 = 0, 12, d.Hour Mod 12)).ToString().PadLeft(2) & ":" & d.Minute.ToString("00") & If(d.Hour < 12, "AM", "PM")
            End Select
        End Function

        Private Function PartName(p As String) As String
            Select Case p.Trim().ToLowerInvariant()
                Case "year", "yy", "yyyy" : Return "year"
                Case "quarter", "qq", "q" : Return "quarter"
                Case "month", "mm", "m" : Return "month"
                Case "dayofyear", "dy", "y" : Return "dayofyear"
                Case "day", "dd", "d" : Return "day"
                Case "week", "wk", "ww" : Return "week"
                Case "weekday", "dw" : Return "weekday"
                Case "hour", "hh" : Return "hour"
                Case "minute", "mi", "n" : Return "minute"
                Case "second", "ss", "s" : Return "second"
                Case "millisecond", "ms" : Return "millisecond"
                Case Else : Return p.ToLowerInvariant()
            End Select
        End Function

        Public Function DatePart(p As String, v As Object) As Object
            Dim o = ToDate(v)
            If o Is Nothing Then Return Nothing
            Dim d = CDate(o)
            Select Case PartName(p)
                Case "year" : Return CLng(d.Year)
                Case "quarter" : Return CLng((d.Month - 1) \ 3 + 1)
                Case "month" : Return CLng(d.Month)
                Case "dayofyear" : Return CLng(d.DayOfYear)
                Case "day" : Return CLng(d.Day)
                Case "week" : Return CLng(CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
                Case "weekday" : Return CLng(d.DayOfWeek) + 1
                Case "hour" : Return CLng(d.Hour)
                Case "minute" : Return CLng(d.Minute)
                Case "second" : Return CLng(d.Second)
                Case "millisecond" : Return CLng(d.Millisecond)
            End Select
            Return Nothing
        End Function

        Public Function DateName(p As String, v As Object) As Object
            Dim o = ToDate(v)
            If o Is Nothing Then Return Nothing
            Dim d = CDate(o)
            Select Case PartName(p)
                Case "month" : Return d.ToString("MMMM", Inv)
                Case "weekday" : Return d.ToString("dddd", Inv)
                Case Else : Return System.Convert.ToString(DatePart(p, v), Inv)
            End Select
        End Function

        Public Function DateAdd(p As String, n As Object, v As Object) As Object
            Dim o = ToDate(v)
            If o Is Nothing OrElse IsNull(n) Then Return Nothing
            Dim d = CDate(o)
            ' CInt rounds half to even, so DATEADD(day, 1.5, d) adds 2 days, while SQL Server
            ' truncates the number and adds 1.
            Dim k = CInt(System.Convert.ToDouble(n, Inv))
            Select Case PartName(p)
                Case "year" : d = d.AddYears(k)
                Case "quarter" : d = d.AddMonths(3 * k)
                Case "month" : d = d.AddMonths(k)
                Case "day", "dayofyear", "weekday" : d = d.AddDays(k)
                Case "week" : d = d.AddDays(7 * k)
                Case "hour" : d = d.AddHours(k)
                Case "minute" : d = d.AddMinutes(k)
                Case "second" : d = d.AddSeconds(k)
                Case "millisecond" : d = d.AddMilliseconds(k)
            End Select
            Return FormatDate(d)
        End Function

        Public Function DateDiff(p As String, a As Object, b As Object) As Object
            Dim oa = ToDate(a), ob = ToDate(b)
            If oa Is Nothing OrElse ob Is Nothing Then Return Nothing
            Dim x = CDate(oa), y = CDate(ob)
            Select Case PartName(p)
                Case "year" : Return CLng(y.Year - x.Year)
                Case "quarter" : Return CLng((y.Year - x.Year) * 4 + ((y.Month - 1) \ 3) - ((x.Month - 1) \ 3))
                Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
                ' This counts whole seven-day spans, unlike SQL Server, which counts the Sunday
                ' boundaries crossed: Saturday to the next Sunday gives 0 here and 1 there.
                Case "week" : Return CLng(Math.Floor((y.Date - x.Date).TotalDays / 7))
                ' Hours, minutes, seconds and milliseconds are floored elapsed time, unlike SQL
                ' Server's boundary count: 10:59 to 11:01 gives 0 hours here and 1 there.
                Case "hour" : Return CLng(Math.Floor((y - x).TotalHours))
                Case "minute" : Return CLng(Math.Floor((y - x).TotalMinutes))
                Case "second" : Return CLng(Math.Floor((y - x).TotalSeconds))
                Case "millisecond" : Return CLng(Math.Floor((y - x).TotalMilliseconds))
                Case Else : Return CLng((y.Date - x.Date).TotalDays)
            End Select
        End Function

    End Module

End Namespace
