' Stands in for SQL Server: the T-SQL functions, LIKE and the case-insensitive collation, added to
' each SQLite connection (the rewriter turns LEN into t_len, CONVERT into t_text/t_dt, ...).
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Module SqlFunctions
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly likeCache As New Dictionary(Of String, Regex)

    Private Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Function Arg(a As Object(), i As Integer) As Object
        Return If(i < a.Length, a(i), Nothing)
    End Function

    Private Function AsDate(v As Object) As Date
        Dim d As Date
        If TypeOf v Is String AndAlso Values.IsDateText(CStr(v)) AndAlso Date.TryParseExact(CStr(v), Values.DateFormat, Inv, DateTimeStyles.None, d) Then Return d
        If Values.TryDate(v, d) Then Return d
        Throw New Exception("#241#Conversion failed when converting date and/or time from character string.")
    End Function

    Private Sub Add(conn As SqliteConnection, name As String, f As Func(Of Object(), Object))
        conn.CreateFunction(Of Object)(name, f, False)
    End Sub

    Public Sub Register(conn As SqliteConnection)
        conn.CreateCollation("TSQL", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        conn.CreateFunction(Of Object, Object, Object)("like", Function(p As Object, v As Object) [Like](p, v, Nothing))
        conn.CreateFunction(Of Object, Object, Object, Object)("like", Function(p As Object, v As Object, e As Object) [Like](p, v, e))

        Add(conn, "t_dt", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(Values.DateText(AsDate(a(0))))))
        Add(conn, "t_date", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(Values.DateText(AsDate(a(0)).Date))))
        Add(conn, "t_text", AddressOf ToText)
        Add(conn, "t_bit", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(If(Values.ToDouble(a(0)) <> 0, 1L, 0L))))
        Add(conn, "t_trunc", Function(a)
                                 If IsNull(a(0)) Then Return DBNull.Value
                                 Dim f As Double = Math.Pow(10, Values.ToDouble(a(1)))
                                 Return Math.Truncate(Values.ToDouble(a(0)) * f) / f
                             End Function)
        Add(conn, "t_len", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(CLng(Values.ToText(a(0)).TrimEnd(" "c).Length))))
        Add(conn, "t_left", Function(a)
                                If IsNull(a(0)) OrElse IsNull(a(1)) Then Return DBNull.Value
                                Dim s As String = Values.ToText(a(0))
                                ' A negative count gives an empty string here, where SQL Server's
                                ' LEFT and RIGHT raise an invalid length error; a count past the
                                ' end gives the whole string in both.
                                Dim n As Integer = CInt(Math.Max(0, Math.Min(s.Length, Values.ToLong(a(1)))))
                                Return s.Substring(0, n)
                            End Function)
        Add(conn, "t_right", Function(a)
                                 If IsNull(a(0)) OrElse IsNull(a(1)) Then Return DBNull.Value
                                 Dim s As String = Values.ToText(a(0))
                                 Dim n As Integer = CInt(Math.Max(0, Math.Min(s.Length, Values.ToLong(a(1)))))
                                 Return s.Substring(s.Length - n)
                             End Function)
        Add(conn, "t_charindex", Function(a)
                                     If IsNull(a(0)) OrElse IsNull(a(1)) Then Return DBNull.Value
                                     Dim start As Integer = If(IsNull(Arg(a, 2)), 0, CInt(Math.Max(0, Values.ToLong(a(2)) - 1)))
                                     Dim s As String = Values.ToText(a(1))
                                     If start > s.Length Then Return 0L
                                     ' An empty search string is found at the start position here,
                                     ' so CHARINDEX('', 'abc') gives 1, where SQL Server gives 0.
                                     Return CLng(s.IndexOf(Values.ToText(a(0)), start, StringComparison.OrdinalIgnoreCase) + 1)
                                 End Function)
        Add(conn, "t_str", Function(a)
                               If IsNull(a(0)) Then Return DBNull.Value
                               Dim len As Integer = If(IsNull(Arg(a, 1)), 10, CInt(Values.ToLong(a(1))))
                               Dim dec As Integer = If(IsNull(Arg(a, 2)), 0, CInt(Values.ToLong(a(2))))
                               Dim s As String = Math.Round(Values.ToDouble(a(0)), dec, MidpointRounding.AwayFromZero).ToString("F" & dec, Inv)
                               If s.Length > len Then Return New String("*"c, len)
                               Return s.PadLeft(len)
                           End Function)
        Add(conn, "replicate", Function(a)
                                   If IsNull(a(0)) OrElse IsNull(a(1)) Then Return DBNull.Value
                                   Dim sb As New Text.StringBuilder
                                   ' A negative count runs no loop and gives an empty string,
                                   ' where SQL Server's REPLICATE returns NULL.
                                   For i As Long = 1 To Values.ToLong(a(1))
                                       sb.Append(Values.ToText(a(0)))
                                   Next
                                   Return sb.ToString()
                               End Function)
        Add(conn, "space", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(New String(" "c, CInt(Math.Max(0, Values.ToLong(a(0))))))))
        Add(conn, "t_ceiling", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(Math.Ceiling(Values.ToDouble(a(0))))))
        Add(conn, "t_floor", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(Math.Floor(Values.ToDouble(a(0))))))
        Add(conn, "t_year", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(CLng(AsDate(a(0)).Year))))
        Add(conn, "t_month", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(CLng(AsDate(a(0)).Month))))
        Add(conn, "t_day", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(CLng(AsDate(a(0)).Day))))
        Add(conn, "t_newid", Function(a) Guid.NewGuid().ToString().ToUpperInvariant())
        Add(conn, "t_dateadd", Function(a)
                                   If IsNull(a(1)) OrElse IsNull(a(2)) Then Return DBNull.Value
                                   Dim d As Date = AsDate(a(2))
                                   ' CInt rounds to the nearest whole number, so a count of 2.7
                                   ' adds 3 units, where SQL Server's DATEADD truncates the
                                   ' fraction and adds 2.
                                   Dim n As Double = Values.ToDouble(a(1))
                                   Select Case Part(a(0))
                                       Case "year" : d = d.AddYears(CInt(n))
                                       Case "month" : d = d.AddMonths(CInt(n))
                                       Case "week" : d = d.AddDays(7 * CInt(n))
                                       Case "hour" : d = d.AddHours(CInt(n))
                                       Case "minute" : d = d.AddMinutes(CInt(n))
                                       Case "second" : d = d.AddSeconds(CInt(n))
                                       Case Else : d = d.AddDays(CInt(n))
                                   End Select
                                   Return Values.DateText(d)
                               End Function)
        Add(conn, "t_datediff", Function(a)
                                    If IsNull(a(1)) OrElse IsNull(a(2)) Then Return DBNull.Value
                                    Dim x As Date = AsDate(a(1)), y As Date = AsDate(a(2))
                                    Select Case Part(a(0))
                                        Case "year" : Return CLng(y.Year - x.Year)
                                        Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
                                        ' Week counts whole seven-day spans, so Saturday to the
                                        ' next Sunday gives 0, where SQL Server counts Sunday
                                        ' boundaries crossed and gives 1; minute and second below
                                        ' likewise count elapsed time, not boundaries.
                                        Case "week" : Return CLng(Math.Floor((y.Date - x.Date).TotalDays / 7))
                                        Case "hour" : Return CLng((New Date(y.Year, y.Month, y.Day, y.Hour, 0, 0) - New Date(x.Year, x.Month, x.Day, x.Hour, 0, 0)).TotalHours)
                                        Case "minute" : Return CLng(Math.Floor((y - x).TotalMinutes))
                                        Case "second" : Return CLng(Math.Floor((y - x).TotalSeconds))
                                        Case Else : Return CLng((y.Date - x.Date).TotalDays)
                                    End Select
                                End Function)
        Add(conn, "t_datepart", AddressOf DatePart)
        Add(conn, "t_datename", Function(a)
                                    ' Month and weekday come back as number text such as '1',
                                    ' where SQL Server's DATENAME gives names such as January or
                                    ' Sunday.
                                    Dim v As Object = DatePart(a)
                                    Return If(IsNull(v), DBNull.Value, CObj(Values.ToText(v)))
                                End Function)
    End Sub

    Private Function DatePart(a As Object()) As Object
        If IsNull(a(1)) Then Return DBNull.Value
        Dim d As Date = AsDate(a(1))
        Select Case Part(a(0))
            Case "year" : Return CLng(d.Year)
            Case "month" : Return CLng(d.Month)
            Case "week" : Return CLng(Inv.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
            ' Sunday is always 1 here, where SQL Server numbers weekdays by the session's
            ' DATEFIRST setting.
            Case "weekday" : Return CLng(d.DayOfWeek) + 1
            Case "dayofyear" : Return CLng(d.DayOfYear)
            Case "hour" : Return CLng(d.Hour)
            Case "minute" : Return CLng(d.Minute)
            Case "second" : Return CLng(d.Second)
            Case Else : Return CLng(d.Day)
        End Select
    End Function

    Private Function Part(v As Object) As String
        Select Case Values.ToText(v).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "month", "mm", "m" : Return "month"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw" : Return "weekday"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            ' Part names not listed, such as quarter or millisecond, are treated as day, where SQL
            ' Server handles those parts and rejects unknown names.
            Case Else : Return "day"
        End Select
    End Function

    ' CONVERT/CAST to a char type: t_text(x, style, length).
    Private Function ToText(a As Object()) As Object
        If IsNull(a(0)) Then Return DBNull.Value
        Dim style As Long = If(IsNull(Arg(a, 1)), 0, Values.ToLong(a(1)))
        Dim size As Long = If(IsNull(Arg(a, 2)), 0, Values.ToLong(a(2)))
        Dim s As String = Nothing
        Dim d As Date
        If style <> 0 AndAlso TypeOf a(0) Is String AndAlso Values.TryDate(a(0), d) Then
            Dim f As String = Nothing
            Select Case style
                Case 101 : f = "MM/dd/yyyy"
                Case 103 : f = "dd/MM/yyyy"
                Case 104 : f = "dd.MM.yyyy"
                Case 105 : f = "dd-MM-yyyy"
                Case 108 : f = "HH:mm:ss"
                Case 111 : f = "yyyy/MM/dd"
                Case 112 : f = "yyyyMMdd"
                Case 114 : f = "HH:mm:ss:fff"
                Case 120 : f = "yyyy-MM-dd HH:mm:ss"
                Case 121 : f = "yyyy-MM-dd HH:mm:ss.fff"
                Case 23 : f = "yyyy-MM-dd"
            End Select
            ' Style numbers not listed keep the plain text, where SQL Server formats many others,
            ' such as 100 or 102.
            If f IsNot Nothing Then s = d.ToString(f, Inv)
        End If
        If s Is Nothing Then s = Values.ToText(a(0))
        If size > 0 AndAlso s.Length > size Then s = s.Substring(0, CInt(size))
        Return s
    End Function

    ' T-SQL LIKE: % _ [abc] [a-z] [^a], case-insensitive.
    Private Function [Like](pattern As Object, value As Object, escape As Object) As Object
        If IsNull(pattern) OrElse IsNull(value) Then Return DBNull.Value
        Dim p As String = Values.ToText(pattern)
        Dim esc As String = If(IsNull(escape), "", Values.ToText(escape))
        Dim key As String = esc & ChrW(0) & p
        Dim re As Regex = Nothing
        SyncLock likeCache
            If Not likeCache.TryGetValue(key, re) Then
                Dim sb As New Text.StringBuilder("^")
                Dim i As Integer = 0
                While i < p.Length
                    Dim c As Char = p(i)
                    If esc <> "" AndAlso c = esc(0) AndAlso i + 1 < p.Length Then
                        sb.Append(Regex.Escape(p(i + 1).ToString())) : i += 2 : Continue While
                    End If
                    If c = "%"c Then
                        sb.Append(".*")
                    ElseIf c = "_"c Then
                        sb.Append(".")
                    ElseIf c = "["c AndAlso p.IndexOf("]"c, i + 1) > i + 1 Then
                        Dim e As Integer = p.IndexOf("]"c, i + 1)
                        Dim body As String = p.Substring(i + 1, e - i - 1)
                        Dim neg As Boolean = body.StartsWith("^")
                        If neg Then body = body.Substring(1)
                        sb.Append("[").Append(If(neg, "^", "")).Append(body.Replace("\", "\\").Replace("[", "\[")).Append("]")
                        i = e
                    Else
                        sb.Append(Regex.Escape(c.ToString()))
                    End If
                    i += 1
                End While
                sb.Append("$")
                re = New Regex(sb.ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
                likeCache(key) = re
            End If
        End SyncLock
        Return If(re.IsMatch(Values.ToText(value)), 1L, 0L)
    End Function
End Module
