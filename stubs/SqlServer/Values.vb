' Stands in for SQL Server: value conversions between SQL Server's types and what SQLite stores
' (Long, Double, String, Byte(), DBNull; dates as text 'yyyy-MM-dd HH:mm:ss.fff').
Imports System.Globalization

Public Module Values
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    Private ReadOnly DateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm",
        "M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy H:mm", "M/d/yyyy h:mm:ss tt", "M/d/yyyy h:mm tt", "M/d/yyyy H:mm:ss.FFF",
        "d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "d/M/yyyy h:mm:ss tt",
        "M-d-yyyy", "d-M-yyyy", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss", "yyyy.MM.dd", "d.M.yyyy", "H:mm:ss", "H:mm"}

    Public Function DateText(d As Date) As String
        Return d.ToString(DateFormat, Inv)
    End Function

    Public Function TryDate(v As Object, ByRef d As Date) As Boolean
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
        If TypeOf v Is Date Then d = CDate(v) : Return True
        If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer Then
            d = New Date(1900, 1, 1).AddDays(CDbl(v)) : Return True
        End If
        Dim s As String = ToText(v).Trim()
        If s = "" Then d = New Date(1900, 1, 1) : Return True
        Return Date.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    Public Function IsDateText(s As String) As Boolean
        Return s.Length = 23 AndAlso s(4) = "-"c AndAlso s(7) = "-"c AndAlso s(10) = " "c AndAlso s(13) = ":"c AndAlso s(19) = "."c
    End Function

    Public Function ToDate(v As Object) As Date
        Dim d As Date
        If TryDate(v, d) Then Return d
        Throw New TSqlError(241, "Conversion failed when converting date and/or time from character string.")
    End Function

    Public Function ToText(v As Object) As String
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is String Then Return CStr(v)
        If TypeOf v Is Double Then
            Dim d As Double = CDbl(v)
            Return d.ToString("0.###############", Inv)
        End If
        If TypeOf v Is Decimal Then Return CDec(v).ToString(Inv)
        If TypeOf v Is Date Then Return DateText(CDate(v))
        If TypeOf v Is Byte() Then Return Text.Encoding.UTF8.GetString(DirectCast(v, Byte()))
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        Return Convert.ToString(v, Inv)
    End Function

    Public Function TryNumber(v As Object, ByRef d As Double) As Boolean
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
            d = Convert.ToDouble(v, Inv) : Return True
        End If
        If TypeOf v Is Boolean Then d = If(CBool(v), 1, 0) : Return True
        If TypeOf v Is String Then
            Dim s As String = CStr(v).Trim()
            If s.StartsWith("$") Then s = s.Substring(1)
            Return Double.TryParse(s, NumberStyles.Float, Inv, d)
        End If
        Return False
    End Function

    Public Function ToDouble(v As Object) As Double
        Dim d As Double
        If TryNumber(v, d) Then Return d
        Throw New TSqlError(8114, "Error converting data type nvarchar to numeric.")
    End Function

    Public Function ToDecimal(v As Object) As Decimal
        If TypeOf v Is Long Then Return CDec(CLng(v))
        Dim d As Double = ToDouble(v)
        Try
            Return CDec(d)
        Catch ex As OverflowException
            Throw New TSqlError(8115, "Arithmetic overflow error converting float to data type numeric.")
        End Try
    End Function

    Public Function ToLong(v As Object) As Long
        If TypeOf v Is Long Then Return CLng(v)
        If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
        If TypeOf v Is String Then
            Dim s As String = CStr(v).Trim()
            If s = "" Then Return 0
            Dim n As Long
            If Long.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite, Inv, n) Then Return n
            Throw New TSqlError(245, "Conversion failed when converting the nvarchar value '" & s & "' to data type int.")
        End If
        Return CLng(Math.Truncate(ToDouble(v)))
    End Function

    ' Converts an engine value to the given type, as SQL Server converts a parameter or variable.
    Public Function ConvertTo(v As Object, c As ColInfo) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Select Case c.Kind
            Case Kind.Int
                Return ToLong(v)
            Case Kind.Bit
                If TypeOf v Is String Then
                    Dim s As String = CStr(v).Trim()
                    If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
                    If s.Equals("false", StringComparison.OrdinalIgnoreCase) OrElse s = "" Then Return 0L
                End If
                Return If(ToDouble(v) <> 0, 1L, 0L)
            Case Kind.Float
                If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return 0.0
                Return ToDouble(v)
            Case Kind.Dec
                If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Throw New TSqlError(8114, "Error converting data type nvarchar to numeric.")
                ' Only the scale is applied here, so a value with more integer digits than the
                ' column's declared precision passes through unchanged, unlike SQL Server, which
                ' raises arithmetic overflow error 8115; the result also stays a Double instead of
                ' becoming a decimal.
                Return Math.Round(ToDouble(v), c.Scale, MidpointRounding.AwayFromZero)
            Case Kind.DateTime
                ' The time keeps its exact milliseconds, unlike SQL Server's datetime, which
                ' rounds to steps of .000, .003 and .007 seconds.
                Return DateText(ToDate(v))
            Case Kind.NVarChar
                Dim s As String = ToText(v)
                If c.Size > 0 AndAlso s.Length > c.Size Then s = s.Substring(0, c.Size)
                Return s
            Case Else
                If TypeOf v Is Byte() Then Return v
                Return Text.Encoding.UTF8.GetBytes(ToText(v))
        End Select
    End Function
End Module
