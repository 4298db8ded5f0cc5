' A stand-in for SQL Server for running the program here: the T-SQL functions that SQLite lacks,
' registered as SQLite functions, and the datetime text form the stand-in stores.
Imports System.Globalization
Imports Mono.Data.Sqlite

Friend Module SqlValues
    ''' <summary>How a datetime is kept in the SQLite files: sortable text, millisecond precision.</summary>
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Private ReadOnly DateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy/MM/dd HH:mm:ss.FFFFFFF", "yyyy/MM/dd HH:mm:ss", "yyyy/MM/dd HH:mm", "yyyy/MM/dd", "yyyy/M/d H:mm:ss", "yyyy/M/d",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "MM/dd/yyyy", "MM/dd/yyyy HH:mm:ss"}

    Public Function FormatDate(ByVal d As DateTime) As String
        Return d.ToString(DateFormat, Inv)
    End Function

    Public Function TryParseDate(ByVal v As Object, ByRef d As DateTime) As Boolean
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
        If TypeOf v Is DateTime Then
            d = CType(v, DateTime)
            Return True
        End If
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double Then
            d = New DateTime(1900, 1, 1).AddDays(Convert.ToDouble(v))
            Return True
        End If
        Dim s = Convert.ToString(v, Inv).Trim()
        Return DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    Public Function ToDate(ByVal v As Object) As DateTime
        Dim d As DateTime
        If TryParseDate(v, d) Then Return d
        Throw New InvalidCastException("Conversion failed when converting date and/or time from character string.")
    End Function

    Public Function IsNull(ByVal v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Function ToText(ByVal v As Object) As String
        If TypeOf v Is Double Then
            Dim dv = CDbl(v)
            If dv = Math.Floor(dv) AndAlso Math.Abs(dv) < 1.0E+15 Then Return CLng(dv).ToString(Inv)
            Return dv.ToString("0.0###", Inv)
        End If
        Return Convert.ToString(v, Inv)
    End Function
End Module

<SqliteFunction(Name:="ss_left", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnLeft
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
        Dim s = ToText(args(0))
        ' A negative length is clamped to 0 and gives an empty string here. SQL Server raises an
        ' invalid length error for LEFT, and ss_right does the same clamping.
        Dim n = Math.Max(0, CInt(args(1)))
        Return If(n >= s.Length, s, s.Substring(0, n))
    End Function
End Class

<SqliteFunction(Name:="ss_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnRight
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
        Dim s = ToText(args(0))
        Dim n = Math.Max(0, CInt(args(1)))
        Return If(n >= s.Length, s, s.Substring(s.Length - n))
    End Function
End Class

<SqliteFunction(Name:="ss_len", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class FnLen
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) Then Return DBNull.Value
        Return CLng(ToText(args(0)).TrimEnd(" "c).Length)
    End Function
End Class

<SqliteFunction(Name:="ss_charindex", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnCharIndex
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
        ' Only the two-argument form is registered, so CHARINDEX's optional start position, which
        ' SQL Server accepts, cannot be used with this stub.
        Return CLng(ToText(args(1)).IndexOf(ToText(args(0)), StringComparison.OrdinalIgnoreCase) + 1)
    End Function
End Class

''' <summary>STR(x[, length[, decimals]]): right-aligned in length (10) characters.</summary>
<SqliteFunction(Name:="ss_str", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend Class FnStr
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) Then Return DBNull.Value
        Dim len As Integer = If(args.Length > 1, CInt(args(1)), 10)
        Dim dec As Integer = If(args.Length > 2, CInt(args(2)), 0)
        Dim v = Math.Round(Convert.ToDouble(args(0), Inv), dec, MidpointRounding.AwayFromZero)
        Dim s = v.ToString("F" & dec, Inv)
        If s.Length > len Then Return New String("*"c, len)
        Return s.PadLeft(len)
    End Function
End Class

<SqliteFunction(Name:="ss_year", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class FnYear
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) Then Return DBNull.Value
        Return CLng(ToDate(args(0)).Year)
    End Function
End Class

<SqliteFunction(Name:="ss_month", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class FnMonth
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) Then Return DBNull.Value
        Return CLng(ToDate(args(0)).Month)
    End Function
End Class

<SqliteFunction(Name:="ss_day", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class FnDay
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(0)) Then Return DBNull.Value
        Return CLng(ToDate(args(0)).Day)
    End Function
End Class

Friend Module DateParts
    ''' <summary>
    ''' Microsecond and nanosecond are accepted by SQL Server but throw here.
    ''' </summary>
    Public Function Part(ByVal p As String) As String
        Select Case p.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "y"
            Case "quarter", "qq", "q" : Return "q"
            Case "month", "mm", "m" : Return "m"
            Case "dayofyear", "dy", "y" : Return "dy"
            Case "day", "dd", "d" : Return "d"
            Case "week", "wk", "ww" : Return "w"
            Case "weekday", "dw" : Return "dw"
            Case "hour", "hh" : Return "h"
            Case "minute", "mi", "n" : Return "n"
            Case "second", "ss", "s" : Return "s"
            Case "millisecond", "ms" : Return "ms"
        End Select
        Throw New ArgumentException("'" & p & "' is not a recognized datepart option.")
    End Function
End Module

''' <summary>DATEDIFF(part, start, end): the number of part boundaries crossed.</summary>
<SqliteFunction(Name:="ss_datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class FnDateDiff
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(1)) OrElse IsNull(args(2)) Then Return DBNull.Value
        Dim a = ToDate(args(1))
        Dim b = ToDate(args(2))
        Select Case Part(ToText(args(0)))
            Case "y" : Return CLng(b.Year - a.Year)
            Case "q" : Return CLng((b.Year * 4 + (b.Month - 1) \ 3) - (a.Year * 4 + (a.Month - 1) \ 3))
            Case "m" : Return CLng((b.Year * 12 + b.Month) - (a.Year * 12 + a.Month))
            Case "d", "dy", "dw" : Return CLng((b.Date - a.Date).TotalDays)
            Case "w" : Return CLng(Math.Floor((b.Date.AddDays(-CInt(b.DayOfWeek)) - a.Date.AddDays(-CInt(a.DayOfWeek))).TotalDays / 7))
            Case "h" : Return CLng((New DateTime(b.Year, b.Month, b.Day, b.Hour, 0, 0) - New DateTime(a.Year, a.Month, a.Day, a.Hour, 0, 0)).TotalHours)
            Case "n" : Return CLng((New DateTime(b.Year, b.Month, b.Day, b.Hour, b.Minute, 0) - New DateTime(a.Year, a.Month, a.Day, a.Hour, a.Minute, 0)).TotalMinutes)
            ' SQL Server counts second boundaries crossed, but this floors the elapsed time. So
            ' 00:00:00.900 to 00:00:01.100 gives 0 here and 1 in SQL Server.
            Case "s" : Return CLng(Math.Floor((b - a).TotalSeconds))
            Case Else : Return CLng((b - a).TotalMilliseconds)
        End Select
    End Function
End Class

<SqliteFunction(Name:="ss_dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class FnDateAdd
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(1)) OrElse IsNull(args(2)) Then Return DBNull.Value
        Dim n = Convert.ToInt32(args(1), Inv)
        Dim d = ToDate(args(2))
        Select Case Part(ToText(args(0)))
            Case "y" : d = d.AddYears(n)
            Case "q" : d = d.AddMonths(n * 3)
            Case "m" : d = d.AddMonths(n)
            Case "d", "dy", "dw" : d = d.AddDays(n)
            Case "w" : d = d.AddDays(n * 7)
            Case "h" : d = d.AddHours(n)
            Case "n" : d = d.AddMinutes(n)
            Case "s" : d = d.AddSeconds(n)
            Case Else : d = d.AddMilliseconds(n)
        End Select
        Return FormatDate(d)
    End Function
End Class

<SqliteFunction(Name:="ss_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnDatePart
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsNull(args(1)) Then Return DBNull.Value
        Dim d = ToDate(args(1))
        Select Case Part(ToText(args(0)))
            Case "y" : Return CLng(d.Year)
            Case "q" : Return CLng((d.Month - 1) \ 3 + 1)
            Case "m" : Return CLng(d.Month)
            Case "dy" : Return CLng(d.DayOfYear)
            Case "d" : Return CLng(d.Day)
            ' Weekday here, and week on the next line, always start the week on Sunday. SQL Server
            ' follows SET DATEFIRST for these.
            Case "dw" : Return CLng(CInt(d.DayOfWeek) + 1)
            Case "w" : Return CLng(Inv.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
            Case "h" : Return CLng(d.Hour)
            Case "n" : Return CLng(d.Minute)
            Case "s" : Return CLng(d.Second)
            Case Else : Return CLng(d.Millisecond)
        End Select
    End Function
End Class

''' <summary>CONVERT(type, value[, style]) and CAST(value AS type).</summary>
<SqliteFunction(Name:="ss_convert", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend Class FnConvert
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        Dim v = args(1)
        If IsNull(v) Then Return DBNull.Value
        Dim ty = ToText(args(0)).ToLowerInvariant().Replace(" ", "")
        Dim style As Integer = If(args.Length > 2 AndAlso Not IsNull(args(2)), Convert.ToInt32(args(2), Inv), 0)
        Dim baseType = ty
        Dim len As Integer = -1
        Dim p = ty.IndexOf("("c)
        If p >= 0 Then
            baseType = ty.Substring(0, p)
            Dim inner = ty.Substring(p + 1).TrimEnd(")"c).Split(","c)(0)
            If inner <> "max" Then len = Integer.Parse(inner, Inv)
        End If
        Select Case baseType
            Case "datetime", "smalldatetime", "date", "datetime2"
                Dim d = ToDate(v)
                If baseType = "date" Then d = d.Date
                Return FormatDate(d)
            Case "char", "varchar", "nchar", "nvarchar"
                Dim s As String
                Dim d As DateTime
                If TypeOf v Is String AndAlso CStr(v).Length = DateFormat.Length AndAlso TryParseDate(v, d) Then
                    Select Case style
                        Case 111 : s = d.ToString("yyyy/MM/dd", Inv)
                        Case 120, 20 : s = d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
                        Case 121, 21 : s = d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
                        Case 112 : s = d.ToString("yyyyMMdd", Inv)
                        Case 11 : s = d.ToString("yy/MM/dd", Inv)
                        Case 108 : s = d.ToString("HH:mm:ss", Inv)
                        Case Else : s = d.ToString("MMM dd yyyy h:mmtt", Inv).Replace(" 0", "  ")
                    End Select
                Else
                    s = ToText(v)
                End If
                If len < 0 AndAlso p < 0 Then len = 30
                If len >= 0 AndAlso s.Length > len Then s = s.Substring(0, len)
                If len >= 0 AndAlso baseType.EndsWith("char") AndAlso Not baseType.Contains("var") Then s = s.PadRight(len)
                Return s
            Case "int", "bigint", "smallint", "tinyint"
                ' A string with a fraction such as '1.5' gives 2 here, because CLng rounds to
                ' even, where SQL Server raises a conversion error. An out-of-range value, such as
                ' 300 for tinyint, is returned instead of raising an overflow.
                If TypeOf v Is String Then Return CLng(Decimal.Parse(CStr(v).Trim(), NumberStyles.Float, Inv))
                Return CLng(Math.Truncate(Convert.ToDouble(v, Inv)))
            Case "bit"
                Return If(Convert.ToDouble(v, Inv) <> 0, 1L, 0L)
            Case Else
                ' Decimal, numeric and money become a double here, so the exact scale SQL Server
                ' keeps is lost.
                If TypeOf v Is String Then Return Double.Parse(CStr(v).Trim(), NumberStyles.Float, Inv)
                Return Convert.ToDouble(v, Inv)
        End Select
    End Function
End Class

Friend Module SqlFunctionRegistry
    Private registered As Boolean

    Public Sub RegisterAll()
        If registered Then Return
        registered = True
        For Each ty In {GetType(FnLeft), GetType(FnRight), GetType(FnLen), GetType(FnCharIndex), GetType(FnStr), GetType(FnYear),
                        GetType(FnMonth), GetType(FnDay), GetType(FnDateDiff), GetType(FnDateAdd), GetType(FnDatePart), GetType(FnConvert)}
            SqliteFunction.RegisterFunction(ty)
        Next
    End Sub
End Module
