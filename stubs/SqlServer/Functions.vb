' Stands in for SQL Server (speaks TDS, runs statements on SQLite): T-SQL functions and conversions registered in SQLite.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>A T-SQL runtime error (conversion failures and the like), reported to the client as an ERROR token.</summary>
Public Class TSqlException
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(message As String, Optional number As Integer = 50000)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Structure AvgAcc
    Public IntSum As Long, Sum As Double, Count As Long, NotAllInt As Boolean
    Public Property AllInt As Boolean
        Get
            Return Not NotAllInt
        End Get
        Set(value As Boolean)
            NotAllInt = Not value
        End Set
    End Property
End Structure

Public Module TSqlFunctions
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Private ReadOnly YmdRx As New Regex("^(\d{4})[-/.](\d{1,2})[-/.](\d{1,2})(?:(?:\s+|T)(.*))?$", RegexOptions.Compiled)
    Private ReadOnly MdyRx As New Regex("^(\d{1,2})[-/.](\d{1,2})[-/.](\d{4})(?:\s+(.*))?$", RegexOptions.Compiled)
    Private ReadOnly CompactRx As New Regex("^(\d{4})(\d{2})(\d{2})(?:\s+(.*))?$", RegexOptions.Compiled)
    Private ReadOnly TimeRx As New Regex("^(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:[.:](\d{1,7}))?)?$", RegexOptions.Compiled)

    ' ---------- dates ----------

    ''' <summary>Parses the date forms SQL Server accepts from strings (yyyy-MM-dd, yyyy/M/d, M/d/yyyy, yyyyMMdd, with optional time and AM/PM marks).</summary>
    Public Function ParseDate(s As String, ByRef result As DateTime, Optional dmy As Boolean = False) As Boolean
        If s Is Nothing Then Return False
        s = s.Trim()
        If s = "" Then result = BaseDate : Return True
        Dim y, mo, d As Integer, timePart As String = Nothing
        Dim m = YmdRx.Match(s)
        If m.Success Then
            y = CInt(m.Groups(1).Value) : mo = CInt(m.Groups(2).Value) : d = CInt(m.Groups(3).Value) : timePart = m.Groups(4).Value
        Else
            m = MdyRx.Match(s)
            If m.Success Then
                mo = CInt(m.Groups(1).Value) : d = CInt(m.Groups(2).Value) : y = CInt(m.Groups(3).Value) : timePart = m.Groups(4).Value
                If dmy Then Dim t = mo : mo = d : d = t
            Else
                m = CompactRx.Match(s)
                If Not m.Success Then
                    Return DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, result)
                End If
                y = CInt(m.Groups(1).Value) : mo = CInt(m.Groups(2).Value) : d = CInt(m.Groups(3).Value) : timePart = m.Groups(4).Value
            End If
        End If
        If mo < 1 OrElse mo > 12 OrElse d < 1 OrElse y < 1 OrElse d > DateTime.DaysInMonth(y, mo) Then Return False
        Dim dt As New DateTime(y, mo, d)
        timePart = If(timePart, "").Trim()
        If timePart <> "" Then
            Dim pm As Boolean = False, am As Boolean = False
            For Each mark In {"下午", "午後", "PM", "pm"}
                If timePart.Contains(mark) Then pm = True : timePart = timePart.Replace(mark, "")
            Next
            For Each mark In {"上午", "午前", "AM", "am"}
                If timePart.Contains(mark) Then am = True : timePart = timePart.Replace(mark, "")
            Next
            timePart = timePart.Trim().TrimEnd("Z"c)
            Dim tm = TimeRx.Match(timePart)
            If Not tm.Success Then Return False
            Dim hh = CInt(tm.Groups(1).Value), mi = CInt(tm.Groups(2).Value)
            Dim ss = If(tm.Groups(3).Success, CInt(tm.Groups(3).Value), 0)
            Dim frac = If(tm.Groups(4).Success, Double.Parse("0." & tm.Groups(4).Value, Inv), 0.0)
            If pm AndAlso hh < 12 Then hh += 12
            If am AndAlso hh = 12 Then hh = 0
            If hh > 23 OrElse mi > 59 OrElse ss > 59 Then Return False
            dt = dt.Add(New TimeSpan(hh, mi, ss)).AddTicks(CLng(frac * TimeSpan.TicksPerSecond))
        End If
        result = dt
        Return True
    End Function

    ''' <summary>The one text form datetime values are stored in.</summary>
    Public Function Canonical(dt As DateTime) As String
        ' Milliseconds are written as they stand, while SQL Server's datetime rounds them to steps
        ' of .000, .003 or .007 seconds.
        If dt.Millisecond <> 0 Then Return dt.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        Return dt.ToString("yyyy-MM-dd HH:mm:ss", Inv)
    End Function

    ''' <summary>Any stored value as a date (text in any accepted form, or a number of days since 1900-01-01).</summary>
    Public Function ToDate(v As Object, ByRef dt As DateTime) As Boolean
        Select Case True
            Case v Is Nothing OrElse TypeOf v Is DBNull : Return False
            Case TypeOf v Is DateTime : dt = CDate(v) : Return True
            Case TypeOf v Is Long : dt = BaseDate.AddDays(CLng(v)) : Return True
            Case TypeOf v Is Double : dt = BaseDate.AddDays(CDbl(v)) : Return True
            Case Else : Return ParseDate(v.ToString(), dt)
        End Select
    End Function

    Private Function RequireDate(v As Object) As DateTime
        Dim dt As DateTime
        If Not ToDate(v, dt) Then Throw New TSqlException("Conversion failed when converting date and/or time from character string.", 241)
        Return dt
    End Function

    Private Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    ''' <summary>Text to the canonical date form, or error 241 as SQL Server gives when text that is no date meets a datetime column.</summary>
    Public Function NormalizeDate(v As Object) As Object
        If IsNull(v) Then Return Nothing
        If TypeOf v Is String Then
            Dim dt As DateTime
            If ParseDate(CStr(v), dt) Then Return Canonical(dt)
            Throw New TSqlException("Conversion failed when converting date and/or time from character string.", 241)
        End If
        Dim d2 As DateTime
        If ToDate(v, d2) Then Return Canonical(d2)
        Return v
    End Function

    Private Function PartName(part As Object) As String
        Select Case part.ToString().Trim().ToLowerInvariant()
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
            Case Else : Throw New TSqlException("'" & part.ToString() & "' is not a recognized datepart option.", 155)
        End Select
    End Function

    Public Function DatePart(part As Object, v As Object) As Object
        If IsNull(v) Then Return Nothing
        Dim dt = RequireDate(v)
        Select Case PartName(part)
            Case "year" : Return CLng(dt.Year)
            Case "quarter" : Return CLng((dt.Month - 1) \ 3 + 1)
            Case "month" : Return CLng(dt.Month)
            Case "dayofyear" : Return CLng(dt.DayOfYear)
            Case "day" : Return CLng(dt.Day)
            ' Weeks and weekdays always start on Sunday here, while SQL Server follows the SET
            ' DATEFIRST setting; only its us_english default of 7 gives the same numbers as this
            ' code.
            Case "week" : Return CLng((dt.DayOfYear + CInt(New DateTime(dt.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1)
            Case "weekday" : Return CLng(CInt(dt.DayOfWeek) + 1)
            Case "hour" : Return CLng(dt.Hour)
            Case "minute" : Return CLng(dt.Minute)
            Case "second" : Return CLng(dt.Second)
            Case Else : Return CLng(dt.Millisecond)
        End Select
    End Function

    Public Function DateDiff(part As Object, a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return Nothing
        Dim x = RequireDate(a), y = RequireDate(b)
        Select Case PartName(part)
            Case "year" : Return CLng(y.Year - x.Year)
            Case "quarter" : Return CLng((y.Year * 4 + (y.Month - 1) \ 3) - (x.Year * 4 + (x.Month - 1) \ 3))
            Case "month" : Return CLng((y.Year * 12 + y.Month) - (x.Year * 12 + x.Month))
            Case "day", "dayofyear", "weekday" : Return CLng((y.Date - x.Date).TotalDays)
            Case "week"
                Return CLng((y.Date.AddDays(-CInt(y.DayOfWeek)) - x.Date.AddDays(-CInt(x.DayOfWeek))).TotalDays / 7)
            Case "hour" : Return CLng(Math.Floor(y.Ticks / TimeSpan.TicksPerHour) - Math.Floor(x.Ticks / TimeSpan.TicksPerHour))
            Case "minute" : Return CLng(Math.Floor(y.Ticks / TimeSpan.TicksPerMinute) - Math.Floor(x.Ticks / TimeSpan.TicksPerMinute))
            Case "second" : Return CLng(Math.Floor(y.Ticks / TimeSpan.TicksPerSecond) - Math.Floor(x.Ticks / TimeSpan.TicksPerSecond))
            Case Else : Return CLng((y - x).TotalMilliseconds)
        End Select
    End Function

    Public Function DateAdd(part As Object, n As Object, v As Object) As Object
        If IsNull(v) OrElse IsNull(n) Then Return Nothing
        Dim dt = RequireDate(v)
        Dim k = CLng(Math.Truncate(ToNumber(n)))
        Select Case PartName(part)
            Case "year" : dt = dt.AddYears(CInt(k))
            Case "quarter" : dt = dt.AddMonths(CInt(k * 3))
            Case "month" : dt = dt.AddMonths(CInt(k))
            Case "day", "dayofyear", "weekday" : dt = dt.AddDays(k)
            Case "week" : dt = dt.AddDays(k * 7)
            Case "hour" : dt = dt.AddHours(k)
            Case "minute" : dt = dt.AddMinutes(k)
            Case "second" : dt = dt.AddSeconds(k)
            Case Else : dt = dt.AddMilliseconds(k)
        End Select
        Return Canonical(dt)
    End Function

    ' ---------- numbers ----------

    ''' <summary>SQL Server's implicit string-to-number conversion: '' is 0, numeric text its value, other text NULL (leniently).</summary>
    Public Function ToNum(v As Object) As Object
        If IsNull(v) Then Return Nothing
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        Dim s = v.ToString().Trim()
        If s = "" Then Return 0L
        Dim l As Long
        If Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, l) Then Return l
        Dim d As Double
        If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
        Return Nothing
    End Function

    Private Function ToNumber(v As Object) As Double
        Dim n = ToNum(v)
        If n Is Nothing Then Throw New TSqlException("Error converting data type nvarchar to numeric.", 8114)
        Return CDbl(n)
    End Function

    Public Function RoundHalfAway(x As Double, digits As Integer) As Double
        Try
            If digits >= 0 Then Return CDbl(Math.Round(CDec(x), Math.Min(digits, 28), MidpointRounding.AwayFromZero))
            Dim f = CDec(Math.Pow(10, -digits))
            Return CDbl(Math.Round(CDec(x) / f, 0, MidpointRounding.AwayFromZero) * f)
        Catch ex As OverflowException
            Return Math.Round(x, Math.Max(0, Math.Min(digits, 15)), MidpointRounding.AwayFromZero)
        End Try
    End Function

    Public Function Round(x As Object, n As Object, Optional truncate As Object = Nothing) As Object
        If IsNull(x) OrElse IsNull(n) Then Return Nothing
        x = ToNum(x)
        If x Is Nothing Then Throw New TSqlException("Error converting data type nvarchar to float.", 8114)
        Dim digits = CInt(ToNumber(n))
        Dim trunc = Not IsNull(truncate) AndAlso ToNumber(truncate) <> 0
        If TypeOf x Is Long Then
            If digits >= 0 Then Return x
            Dim f = CLng(Math.Pow(10, -digits)), l = CLng(x)
            If trunc Then Return (l \ f) * f
            Return CLng(RoundHalfAway(l, digits))
        End If
        Dim dbl = CDbl(x)
        If trunc Then
            Dim f = Math.Pow(10, digits)
            Return Math.Truncate(dbl * f) / f
        End If
        Return RoundHalfAway(dbl, digits)
    End Function

    ' ---------- conversion to a declared type (CAST/CONVERT, INSERT/UPDATE into a column) ----------

    ''' <summary>Splits "DECIMAL(18,2)" / "DECIMAL REAL(18,2)" into base name and size arguments.</summary>
    Public Sub SplitType(typeText As String, ByRef baseName As String, ByRef args As Integer())
        Dim t = typeText.Trim().ToUpperInvariant()
        Dim p = t.IndexOf("("c)
        Dim argText = ""
        If p >= 0 Then argText = t.Substring(p + 1).TrimEnd(")"c, " "c) : t = t.Substring(0, p)
        baseName = t.Trim().Split(" "c)(0).Trim(""""c, "["c, "]"c)
        Dim lst As New List(Of Integer)
        For Each a In argText.Split(","c)
            Dim i As Integer
            If Integer.TryParse(a.Trim(), i) Then lst.Add(i) Else If a.Trim() = "MAX" Then lst.Add(-1)
        Next
        args = lst.ToArray()
    End Sub

    Public Enum Kind
        Text
        Int
        BigInt
        Float
        Bit
        DateTime
        Blob
    End Enum

    Public Function KindOf(baseName As String) As Kind
        Select Case baseName
            Case "INT", "INTEGER", "SMALLINT", "TINYINT" : Return Kind.Int
            Case "BIGINT" : Return Kind.BigInt
            Case "DECIMAL", "NUMERIC", "MONEY", "SMALLMONEY", "FLOAT", "REAL", "DOUBLE" : Return Kind.Float
            Case "BIT" : Return Kind.Bit
            Case "DATETIME", "DATE", "SMALLDATETIME", "DATETIME2", "DATETIMEOFFSET" : Return Kind.DateTime
            Case "VARBINARY", "BINARY", "IMAGE", "BLOB", "TIMESTAMP", "ROWVERSION" : Return Kind.Blob
            Case Else : Return Kind.Text
        End Select
    End Function

    Public Function NumberText(v As Object) As String
        If TypeOf v Is Double Then
            Dim d = CDbl(v)
            If d = Math.Truncate(d) AndAlso Math.Abs(d) < 1.0E+15 Then Return CLng(d).ToString(Inv)
            ' Floats become up to 15 significant digits here, while SQL Server's default
            ' conversion of a float to text keeps at most six digits and switches to scientific
            ' notation for larger values.
            Return d.ToString("G15", Inv)
        End If
        If TypeOf v Is Byte() Then Return System.Text.Encoding.Unicode.GetString(CType(v, Byte()))
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>Converts a value to a SQL Server type. forStore: stricter, as when a value is written into a column.</summary>
    Public Function ConvertTo(typeText As Object, v As Object, Optional style As Object = Nothing, Optional forStore As Boolean = False) As Object
        If IsNull(v) Then Return Nothing
        Dim baseName As String = Nothing, args As Integer() = Nothing
        SplitType(typeText.ToString(), baseName, args)
        Dim styleN = If(IsNull(style), 0, CInt(ToNumber(style)))
        Select Case KindOf(baseName)
            ' No range check is made: a value beyond INT, SMALLINT or TINYINT passes through as a
            ' Long, where SQL Server raises an overflow error.
            Case Kind.Int, Kind.BigInt
                If TypeOf v Is Long Then Return v
                If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
                Dim s = v.ToString().Trim()
                If s = "" Then Return 0L
                Dim l As Long
                If Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, l) Then Return l
                Dim d As Double
                ' Outside a store, decimal text such as '2.7' becomes 2 here, while SQL Server's
                ' CAST of that text to int fails with error 245.
                If Not forStore AndAlso Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return CLng(Math.Truncate(d))
                Throw New TSqlException("Conversion failed when converting the nvarchar value '" & s & "' to data type " & baseName.ToLowerInvariant() & ".", 245)
            Case Kind.Float
                Dim d As Double
                If TypeOf v Is Long OrElse TypeOf v Is Double Then
                    d = CDbl(v)
                Else
                    Dim s = v.ToString().Trim()
                    If s = "" AndAlso (baseName = "FLOAT" OrElse baseName = "REAL") Then
                        d = 0
                    ElseIf Not Double.TryParse(s, NumberStyles.Float, Inv, d) Then
                        Throw New TSqlException("Error converting data type nvarchar to " & baseName.ToLowerInvariant() & ".", 8114)
                    End If
                End If
                Select Case baseName
                    Case "MONEY", "SMALLMONEY" : Return RoundHalfAway(d, 4)
                    Case "DECIMAL", "NUMERIC" : Return RoundHalfAway(d, If(args.Length >= 2, args(1), 0))
                    ' REAL keeps full double precision here, while SQL Server stores it in four
                    ' bytes. DECIMAL precision is not checked either, where SQL Server raises an
                    ' arithmetic overflow error.
                    Case Else : Return d
                End Select
            Case Kind.Bit
                If TypeOf v Is Long OrElse TypeOf v Is Double Then Return If(CDbl(v) <> 0, 1L, 0L)
                Dim s = v.ToString().Trim().ToLowerInvariant()
                If s = "true" Then Return 1L
                If s = "false" OrElse s = "" Then Return 0L
                Dim n = ToNum(s)
                If n Is Nothing Then Throw New TSqlException("Conversion failed when converting the nvarchar value '" & s & "' to data type bit.", 245)
                Return If(CDbl(n) <> 0, 1L, 0L)
            Case Kind.DateTime
                Dim dt As DateTime
                If TypeOf v Is String Then
                    If Not ParseDate(CStr(v), dt, styleN = 103 OrElse styleN = 104 OrElse styleN = 105) Then RequireDate(v)
                Else
                    dt = RequireDate(v)
                End If
                ' SMALLDATETIME keeps its seconds here, which SQL Server rounds to the minute.
                ' DATETIME2 and DATETIMEOFFSET lose any digits past the millisecond, which SQL
                ' Server keeps.
                If baseName = "DATE" Then dt = dt.Date
                Return Canonical(dt)
            Case Kind.Blob
                If TypeOf v Is Byte() Then Return v
                Return System.Text.Encoding.Unicode.GetBytes(v.ToString())
            Case Else
                Dim s As String
                Dim dt As DateTime
                If styleN <> 0 AndAlso TypeOf v Is String AndAlso ParseDate(CStr(v), dt) Then
                    s = FormatDateStyle(dt, styleN)
                Else
                    s = NumberText(v)
                End If
                ' A column type given no length stores text of any length here, while SQL Server
                ' gives a char or varchar column declared without a length a length of 1.
                Dim n = If(args.Length > 0, args(0), If(forStore, -1, 30))
                If n > 0 AndAlso s.Length > n Then
                    If forStore AndAlso s.TrimEnd(" "c).Length > n Then Throw New TSqlException("String or binary data would be truncated.", 8152)
                    s = s.Substring(0, n)
                End If
                Return s
        End Select
    End Function

    Private Function FormatDateStyle(dt As DateTime, style As Integer) As String
        Dim f As String
        Select Case style
            Case 1 : f = "MM/dd/yy"
            Case 101 : f = "MM/dd/yyyy"
            Case 3 : f = "dd/MM/yy"
            Case 103 : f = "dd/MM/yyyy"
            Case 11 : f = "yy/MM/dd"
            Case 111 : f = "yyyy/MM/dd"
            Case 12 : f = "yyMMdd"
            Case 112 : f = "yyyyMMdd"
            Case 8, 108 : f = "HH:mm:ss"
            Case 20, 120 : f = "yyyy-MM-dd HH:mm:ss"
            Case 21, 121 : f = "yyyy-MM-dd HH:mm:ss.fff"
            Case 23 : f = "yyyy-MM-dd"
            Case 126 : f = "yyyy-MM-ddTHH:mm:ss.fff"
            Case Else : f = "MMM d yyyy h:mmtt"
        End Select
        Return dt.ToString(f, Inv)
    End Function

    ' ---------- strings ----------

    Private Function Str(v As Object) As String
        Return NumberText(v)
    End Function

    Public Function SubstringT(v As Object, start As Object, length As Object) As Object
        If IsNull(v) OrElse IsNull(start) OrElse IsNull(length) Then Return Nothing
        Dim s = Str(v)
        Dim st = CLng(ToNumber(start)), ln = CLng(ToNumber(length))
        If ln < 0 Then Throw New TSqlException("Invalid length parameter passed to the substring function.", 537)
        Dim a = Math.Max(st, 1L), b = Math.Min(st + ln, CLng(s.Length) + 1)
        If b <= a Then Return ""
        Return s.Substring(CInt(a - 1), CInt(b - a))
    End Function

    Public Sub Register(conn As SqliteConnection)
        ' Ordinal case folding orders strings by code point, so punctuation and accented letters
        ' can sort differently than under a SQL Server collation.
        conn.CreateCollation("TSQL", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        conn.CreateFunction(Of Object, Object)("tsql_num", Function(v) ToNum(v), True)
        conn.CreateFunction(Of Object, Object)("tsql_dt", Function(v) NormalizeDate(v), True)
        conn.CreateFunction(Of Object, Object, Object)("tsql_store", Function(t, v) ConvertTo(t, v, Nothing, True), True)
        conn.CreateFunction(Of Object, Object, Object)("tsql_convert", Function(t, v) ConvertTo(t, v), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("tsql_convert", Function(t, v, s) ConvertTo(t, v, s), True)
        conn.CreateFunction(Of Object, Object, Object)("tsql_datepart", Function(p, v) DatePart(p, v), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("tsql_datediff", Function(p, a, b) DateDiff(p, a, b), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("tsql_dateadd", Function(p, n, v) DateAdd(p, n, v), True)
        conn.CreateFunction(Of Object)("tsql_getdate", Function() CType(Canonical(DateTime.Now), Object), False)
        conn.CreateFunction(Of Object, Object)("tsql_isdate", Function(v)
                                                                  Dim dt As DateTime
                                                                  Return If(Not IsNull(v) AndAlso TypeOf v Is String AndAlso CStr(v).Trim() <> "" AndAlso ParseDate(CStr(v), dt), 1L, 0L)
                                                              End Function, True)
        ' Text such as '$' or '-' gives 0 here, though SQL Server's ISNUMERIC returns 1 for a lone
        ' currency sign or plus or minus sign.
        conn.CreateFunction(Of Object, Object)("tsql_isnumeric", Function(v) If(Not IsNull(v) AndAlso (TypeOf v IsNot String OrElse CStr(v).Trim() <> "") AndAlso ToNum(v) IsNot Nothing, 1L, 0L), True)
        conn.CreateFunction(Of Object, Object, Object)("tsql_round", Function(x, n) Round(x, n), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("tsql_round", Function(x, n, f) Round(x, n, f), True)
        conn.CreateFunction(Of Object, Object)("tsql_floor", Function(x)
                                                                 Dim n = ToNum(x)
                                                                 If n Is Nothing OrElse TypeOf n Is Long Then Return n
                                                                 Return Math.Floor(CDbl(n))
                                                             End Function, True)
        conn.CreateFunction(Of Object, Object)("tsql_ceiling", Function(x)
                                                                   Dim n = ToNum(x)
                                                                   If n Is Nothing OrElse TypeOf n Is Long Then Return n
                                                                   Return Math.Ceiling(CDbl(n))
                                                               End Function, True)
        conn.CreateFunction(Of Object, Object)("tsql_len", Function(v) If(IsNull(v), Nothing, CObj(CLng(Str(v).TrimEnd(" "c).Length))), True)
        ' A negative length gives an empty string here, while SQL Server's LEFT and RIGHT raise an
        ' invalid length error instead.
        conn.CreateFunction(Of Object, Object, Object)("tsql_left", Function(v, n) If(IsNull(v) OrElse IsNull(n), Nothing, SubstringT(v, 1L, Math.Max(0L, CLng(ToNumber(n))))), True)
        conn.CreateFunction(Of Object, Object, Object)("tsql_right", Function(v, n)
                                                                         If IsNull(v) OrElse IsNull(n) Then Return Nothing
                                                                         Dim s = Str(v), k = CInt(Math.Min(Math.Max(0, ToNumber(n)), s.Length))
                                                                         Return s.Substring(s.Length - k)
                                                                     End Function, True)
        conn.CreateFunction(Of Object, Object, Object, Object)("tsql_substring", Function(v, s, l) SubstringT(v, s, l), True)
        conn.CreateFunction(Of Object, Object, Object)("tsql_charindex", Function(f, v) CharIndex(f, v, 1L), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("tsql_charindex", Function(f, v, st) CharIndex(f, v, st), True)
        ' A negative count gives an empty string here, in this function and in tsql_replicate
        ' below, while SQL Server's SPACE and REPLICATE return NULL.
        conn.CreateFunction(Of Object, Object)("tsql_space", Function(n) If(IsNull(n), Nothing, New String(" "c, CInt(Math.Max(0, ToNumber(n))))), True)
        conn.CreateFunction(Of Object, Object, Object)("tsql_replicate", Function(v, n)
                                                                             If IsNull(v) OrElse IsNull(n) Then Return Nothing
                                                                             Return String.Concat(Enumerable.Repeat(Str(v), CInt(Math.Max(0, ToNumber(n)))))
                                                                         End Function, True)
        ' This gives the plain number text, while SQL Server's STR rounds the number and
        ' right-justifies it in ten characters by default.
        conn.CreateFunction(Of Object, Object)("tsql_str", Function(v) If(IsNull(v), Nothing, Str(v)), True)
        conn.CreateFunction(Of Object)("tsql_newid", Function() CType(Guid.NewGuid().ToString().ToUpperInvariant(), Object), False)
        ' AVG over integers is an integer in SQL Server.
        conn.CreateAggregate(Of Object, AvgAcc, Object)("tsql_avg", New AvgAcc(),
            Function(acc As AvgAcc, v As Object)
                Dim n = ToNum(v)
                If n Is Nothing Then Return acc
                If TypeOf n Is Long Then acc.IntSum += CLng(n) Else acc.AllInt = False
                acc.Sum += CDbl(n)
                acc.Count += 1
                Return acc
            End Function,
            Function(acc As AvgAcc) As Object
                If acc.Count = 0 Then Return Nothing
                If acc.AllInt Then Return acc.IntSum \ acc.Count
                Return acc.Sum / acc.Count
            End Function, True)
    End Sub

    Private Function CharIndex(f As Object, v As Object, st As Object) As Object
        If IsNull(f) OrElse IsNull(v) Then Return Nothing
        Dim s = Str(v), start = Math.Max(1, CInt(If(IsNull(st), 1, ToNumber(st))))
        If start > s.Length Then Return 0L
        ' An empty search string yields the start position here, for example 1 when no start is
        ' given, while SQL Server's CHARINDEX returns 0 for it.
        Return CLng(s.IndexOf(Str(f), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
    End Function
End Module
