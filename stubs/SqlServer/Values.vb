' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): the one text form a datetime is kept
' in (SQL Server's 1/300 second steps), and conversions of stored values to the SQL types sent.
Imports System.Globalization
Imports System.Text.RegularExpressions

Friend Module Values
    Public ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private Const StoredFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    ''' <summary>SQL Server's datetime: days since 1900-01-01 and 1/300 seconds since midnight.</summary>
    Public Sub ToTds(d As DateTime, ByRef days As Integer, ByRef ticks As UInteger)
        days = CInt((d.Date - BaseDate).TotalDays)
        Dim t As Long = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0R / TimeSpan.TicksPerSecond, MidpointRounding.AwayFromZero))
        If t >= 300L * 86400 Then
            days += 1
            t -= 300L * 86400
        End If
        ticks = CUInt(t)
    End Sub

    Public Function FromTds(days As Integer, ticks As UInteger) As DateTime
        Return BaseDate.AddDays(days).AddTicks(CLng(Math.Round(ticks * CDbl(TimeSpan.TicksPerSecond) / 300.0R)))
    End Function

    ''' <summary>The stored text of a datetime, rounded as SQL Server rounds it.</summary>
    Public Function DateText(d As DateTime) As String
        Dim days As Integer, ticks As UInteger
        ToTds(d, days, ticks)
        Return FromTds(days, ticks).ToString(StoredFormat, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A date written as text in T-SQL ('2024-5-7 00:00:00', style 102 or 104 …).</summary>
    Public Function ParseDateLiteral(s As String, style As Integer) As String
        Dim n As MatchCollection = Regex.Matches(s, "\d+")
        ' With fewer than three numbers the text comes back unchanged instead of raising the
        ' conversion error that SQL Server gives.
        If n.Count < 3 Then Return s
        Dim v(6) As Integer
        Dim y, m, d As Integer
        If n(0).Value.Length = 4 Then
            y = CInt(n(0).Value) : m = CInt(n(1).Value) : d = CInt(n(2).Value)
        ElseIf style = 101 OrElse style = 110 Then
            m = CInt(n(0).Value) : d = CInt(n(1).Value) : y = CInt(n(2).Value)
        Else
            d = CInt(n(0).Value) : m = CInt(n(1).Value) : y = CInt(n(2).Value)
        End If
        Dim hh As Integer = If(n.Count > 3, CInt(n(3).Value), 0)
        Dim mi As Integer = If(n.Count > 4, CInt(n(4).Value), 0)
        Dim ss As Integer = If(n.Count > 5, CInt(n(5).Value), 0)
        Dim ms As Integer = If(n.Count > 6, CInt(n(6).Value.PadRight(3, "0"c).Substring(0, 3)), 0)
        Return DateText(New DateTime(y, m, d, hh, mi, ss, ms))
    End Function

    Public Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        Dim s As String = CStr(v)
        Dim d As DateTime
        If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        Return DateTime.ParseExact(ParseDateLiteral(s, 0), StoredFormat, CultureInfo.InvariantCulture)
    End Function

    Public Function ToLong(v As Object) As Long
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is String Then Return CLng(Double.Parse(CStr(v), CultureInfo.InvariantCulture))
        Return Convert.ToInt64(v, CultureInfo.InvariantCulture)
    End Function

    Public Function ToDouble(v As Object) As Double
        If TypeOf v Is Boolean Then Return If(CBool(v), 1.0R, 0.0R)
        Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
    End Function

    Public Function ToText(v As Object) As String
        If TypeOf v Is DateTime Then Return DateText(CDate(v))
        If TypeOf v Is Byte() Then Return BitConverter.ToString(CType(v, Byte())).Replace("-", "")
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Public Function ToBytes(v As Object) As Byte()
        If TypeOf v Is Byte() Then Return CType(v, Byte())
        Return Text.Encoding.Unicode.GetBytes(ToText(v))
    End Function
End Module
