' Stand-in for SQL Server: T-SQL functions that SQLite lacks, registered with Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Friend Module Functions
    Sub Register()
        SqliteFunction.RegisterFunction(GetType(GetDateFunction))
        SqliteFunction.RegisterFunction(GetType(DateDiffFunction))
        SqliteFunction.RegisterFunction(GetType(DateAddFunction))
        SqliteFunction.RegisterFunction(GetType(RightFunction))
        SqliteFunction.RegisterFunction(GetType(TSqlCollation))
    End Sub

    Function DatePartName(p As Object) As String
        Select Case CStr(p)
            Case "yy", "yyyy" : Return "year"
            Case "qq", "q" : Return "quarter"
            Case "mm", "m" : Return "month"
            Case "dd", "d", "dy", "y" : Return "day"
            Case "hh" : Return "hour"
            Case "mi", "n" : Return "minute"
            Case "ss", "s" : Return "second"
            Case "ms" : Return "millisecond"
            ' A part not listed here, such as week or weekday, passes through unchanged, and
            ' DATEDIFF and DATEADD then count or add milliseconds for it, where SQL Server accepts
            ' those parts and rejects unknown ones.
            Case Else : Return CStr(p)
        End Select
    End Function
End Module

' GETDATE(): the local time, as dates are stored.
<SqliteFunction(Name:="getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
Friend Class GetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return SqlType.DateText(DateTime.Now)
    End Function
End Class

' DATEDIFF(part, start, end): the number of part boundaries crossed, as T-SQL counts them.
<SqliteFunction(Name:="datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class DateDiffFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If args(1) Is DBNull.Value OrElse args(2) Is DBNull.Value Then Return DBNull.Value
        Dim a = SqlType.ToDate(args(1)), b = SqlType.ToDate(args(2))
        Select Case DatePartName(args(0))
            Case "year" : Return CLng(b.Year - a.Year)
            Case "quarter" : Return CLng(b.Year * 4 + (b.Month - 1) \ 3 - a.Year * 4 - (a.Month - 1) \ 3)
            Case "month" : Return CLng(b.Year * 12 + b.Month - a.Year * 12 - a.Month)
            Case "day" : Return b.Date.Ticks \ TimeSpan.TicksPerDay - a.Date.Ticks \ TimeSpan.TicksPerDay
            Case "hour" : Return b.Ticks \ TimeSpan.TicksPerHour - a.Ticks \ TimeSpan.TicksPerHour
            Case "minute" : Return b.Ticks \ TimeSpan.TicksPerMinute - a.Ticks \ TimeSpan.TicksPerMinute
            Case "second" : Return b.Ticks \ TimeSpan.TicksPerSecond - a.Ticks \ TimeSpan.TicksPerSecond
            Case Else : Return b.Ticks \ TimeSpan.TicksPerMillisecond - a.Ticks \ TimeSpan.TicksPerMillisecond
        End Select
    End Function
End Class

' DATEADD(part, number, date).
<SqliteFunction(Name:="dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class DateAddFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If args(1) Is DBNull.Value OrElse args(2) Is DBNull.Value Then Return DBNull.Value
        ' CInt rounds a fractional number to the nearest even integer, so 2.7 adds 3 days here,
        ' where SQL Server's DATEADD truncates it and adds 2.
        Dim n = CInt(SqlType.ToDecimal(args(1))), d = SqlType.ToDate(args(2))
        Select Case DatePartName(args(0))
            Case "year" : d = d.AddYears(n)
            Case "quarter" : d = d.AddMonths(3 * n)
            Case "month" : d = d.AddMonths(n)
            Case "day" : d = d.AddDays(n)
            Case "hour" : d = d.AddHours(n)
            Case "minute" : d = d.AddMinutes(n)
            Case "second" : d = d.AddSeconds(n)
            Case Else : d = d.AddMilliseconds(n)
        End Select
        Return SqlType.DateText(d)
    End Function
End Class

' RIGHT(text, n): the last n characters (SQLite reads RIGHT( as a join, hence another name).
<SqliteFunction(Name:="tsql_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class RightFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        If args(0) Is DBNull.Value OrElse args(1) Is DBNull.Value Then Return DBNull.Value
        Dim s = System.Convert.ToString(args(0), Globalization.CultureInfo.InvariantCulture)
        ' A negative length gives an empty string here, where SQL Server's RIGHT raises an error.
        Dim n = Math.Max(0, Math.Min(s.Length, CInt(SqlType.ToDecimal(args(1)))))
        Return s.Substring(s.Length - n)
    End Function
End Class

' The collation of text columns: case-insensitive and blind to trailing spaces, as SQL Server's default.
<SqliteFunction(Name:="TSQL", FuncType:=FunctionType.Collation)>
Friend Class TSqlCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Return String.Compare(param1.TrimEnd(), param2.TrimEnd(), StringComparison.OrdinalIgnoreCase)
    End Function
End Class
