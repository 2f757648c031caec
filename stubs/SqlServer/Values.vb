' Stand-in for SQL Server: the T-SQL column types, and values converted between SQLite, .NET and T-SQL types.
Imports System.Globalization
Imports System.Text.RegularExpressions

' A T-SQL type as declared, e.g. nvarchar(50) or decimal(18,0).
Friend Class SqlType
    Public Name As String
    Public Size As Integer      ' characters or bytes of char/binary types; -1 for (max)
    Public Precision As Integer = 18
    Public Scale As Integer

    Sub New(name As String, Optional size As Integer = 0, Optional precision As Integer = 18, Optional scale As Integer = 0)
        Me.Name = name : Me.Size = size : Me.Precision = precision : Me.Scale = scale
    End Sub

    ' Parses a declared type such as "nvarchar(50)", "[decimal](18, 0)", "varchar(max)" or "int".
    Shared Function Parse(decl As String) As SqlType
        Dim m = Regex.Match(If(decl, ""), "^\s*\[?(\w+)\]?\s*(?:\(\s*(-?\w+)\s*(?:,\s*(\d+)\s*)?\))?")
        Dim name = m.Groups(1).Value.ToLowerInvariant()
        Select Case name
            Case "integer" : name = "int"
            Case "numeric", "dec" : name = "decimal"
            Case "character" : name = "char"
            Case "double" : name = "float"
            ' Here date becomes datetime and keeps its time of day, and smalldatetime is not
            ' rounded to the minute, unlike SQL Server's date and smalldatetime types.
            Case "smalldatetime", "date" : name = "datetime"
            Case "" : name = "nvarchar"
        End Select
        Dim t As New SqlType(name)
        Dim a = m.Groups(2).Value
        If a.Equals("max", StringComparison.OrdinalIgnoreCase) OrElse a = "-1" Then
            t.Size = -1
        ElseIf a <> "" Then
            If name = "decimal" Then t.Precision = CInt(a) : t.Scale = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0) Else t.Size = CInt(a)
        ElseIf t.IsText OrElse name.EndsWith("binary") Then
            ' Without a length, text and binary types get 4000 (Unicode) or 8000 here, whereas SQL
            ' Server gives such a declaration a length of 1.
            t.Size = If(t.IsUnicode, 4000, 8000)
        End If
        Return t
    End Function

    ReadOnly Property IsText As Boolean
        Get
            Return Name.EndsWith("char") OrElse Name.EndsWith("text")
        End Get
    End Property

    ReadOnly Property IsUnicode As Boolean
        Get
            Return Name = "nchar" OrElse Name = "nvarchar" OrElse Name = "ntext"
        End Get
    End Property

    ' The type of a result column that has no declared type (an expression), from its values.
    Shared Function Infer(values As IEnumerable(Of Object)) As SqlType
        Dim t As SqlType = Nothing
        For Each v In values
            Dim n As SqlType
            If TypeOf v Is Long Then
                n = If(CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue, New SqlType("bigint"), New SqlType("int"))
            ElseIf TypeOf v Is Double Then
                n = New SqlType("float")
            ElseIf TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$") Then
                n = New SqlType("datetime") ' as dates are stored, e.g. GETDATE() or a datetime variable
            ElseIf TypeOf v Is String Then
                n = If(CStr(v).Length > 4000, New SqlType("ntext"), New SqlType("nvarchar", 4000))
            ElseIf TypeOf v Is Byte() Then
                n = If(CType(v, Byte()).Length > 8000, New SqlType("image"), New SqlType("varbinary", 8000))
            Else
                Continue For
            End If
            If t Is Nothing OrElse Rank(n) > Rank(t) Then t = n
        Next
        Return If(t, New SqlType("int"))
    End Function

    Private Shared Function Rank(t As SqlType) As Integer
        Return Array.IndexOf({"int", "bigint", "float", "datetime", "varbinary", "image", "nvarchar", "ntext"}, t.Name)
    End Function

    ' Converts a value from SQLite or from a client into the .NET type that this T-SQL type travels as.
    Function Convert(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Dim inv = CultureInfo.InvariantCulture
        Select Case Name
            ' CInt rounds halves to even (3.7 gives 4, 2.5 gives 2), whereas SQL Server truncates
            ' a decimal converted to int (3.7 gives 3).
            Case "int" : Return CInt(ToDecimal(v))
            Case "smallint" : Return CShort(ToDecimal(v))
            Case "tinyint" : Return CByte(ToDecimal(v))
            Case "bigint" : Return CLng(ToDecimal(v))
            Case "bit" : Return ToDecimal(v) <> 0
            Case "decimal" : Return Math.Round(ToDecimal(v), Scale, MidpointRounding.AwayFromZero)
            Case "money", "smallmoney" : Return Math.Round(ToDecimal(v), 4, MidpointRounding.AwayFromZero)
            Case "float", "real" : Return If(TypeOf v Is String, Double.Parse(CStr(v), inv), System.Convert.ToDouble(v, inv))
            Case "datetime", "smalldatetime" : Return ToDate(v)
            Case "uniqueidentifier"
                If TypeOf v Is Guid Then Return v
                If TypeOf v Is Byte() Then Return New Guid(CType(v, Byte()))
                Return New Guid(CStr(v))
            Case "binary", "varbinary", "image"
                If TypeOf v Is Byte() Then Return v
                If TypeOf v Is Guid Then Return CType(v, Guid).ToByteArray()
                ' Text always becomes UTF-16 bytes here, whereas SQL Server encodes varchar text
                ' with its code page.
                Return Text.Encoding.Unicode.GetBytes(ToText(v))
            ' Text longer than Size is kept whole, and Case Else checks no varchar size, whereas
            ' SQL Server cuts or rejects it.
            Case "char", "nchar" : Return ToText(v).PadRight(Size)
            Case Else : Return ToText(v)
        End Select
    End Function

    Shared Function ToDecimal(v As Object) As Decimal
        If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1D
            If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0D
            Return Decimal.Parse(s, NumberStyles.Float, CultureInfo.InvariantCulture)
        End If
        Return System.Convert.ToDecimal(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyyMMdd", "yyyyMMdd HH:mm:ss.FFFFFFF"}

    Shared Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            If s = "" Then Return New DateTime(1900, 1, 1)
            Dim d As DateTime
            If DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return DateTime.Parse(s, CultureInfo.InvariantCulture)
        End If
        Return New DateTime(1900, 1, 1).AddDays(System.Convert.ToDouble(v, CultureInfo.InvariantCulture))
    End Function

    Shared Function ToText(v As Object) As String
        If TypeOf v Is DateTime Then Return DateText(CDate(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return System.Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    ' Dates are kept in SQLite as text, rounded as SQL Server's datetime rounds (to 1/300 s), so a
    ' value read back and sent again as a parameter compares equal to the stored one.
    Shared Function DateText(d As DateTime) As String
        Dim ticks300 = Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond)
        d = d.Date.AddTicks(CLng(Math.Round(ticks300 * TimeSpan.TicksPerSecond / 300.0)))
        ' "fff" drops digits instead of rounding, so 2/300 s shows as .006 where SQL Server shows
        ' .007.
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    ' A parameter or variable value as it is bound in SQLite.
    Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is DateTime Then Return DateText(CDate(v))
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        If TypeOf v Is Decimal Then
            Dim d = CDec(v)
            If d = Decimal.Truncate(d) AndAlso Math.Abs(d) < Long.MaxValue Then Return CLng(d)
            Return CDbl(d)
        End If
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Single Then Return CDbl(v)
        Return v
    End Function
End Class
