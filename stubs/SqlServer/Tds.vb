' Stand-in for SQL Server: the TDS 7.4 protocol that System.Data.SqlClient speaks, over TCP.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

' One client connection: PRELOGIN, LOGIN7, then SQL batches, RPC requests and attentions.
Friend Class TdsConnection
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly session As Session
    Private packetSize As Integer = 4096

    Sub New(client As TcpClient, engine As Engine)
        Me.client = client
        net = client.GetStream()
        session = New Session(engine)
    End Sub

    Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Dim w As New TdsWriter()
                Select Case type
                    Case &H12 : w.Prelogin()
                    Case &H10
                        Dim ok = Login(msg, w)
                        Send(w)
                        If Not ok Then Exit Do
                        Continue Do
                    Case 6 : w.Done(&HFD, &H20, 0, 0)   ' attention: the request already ran to its end
                    Case Else
                        If (status And &H18) <> 0 Then session.Reset()
                        Request(type, msg, w)
                End Select
                Send(w)
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            session.Dispose()
            client.Close()
        End Try
    End Sub

    ' A message of one or more packets; status collects the packets' status bits.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim header(7) As Byte
        status = 0
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            status = status Or header(1)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(body) Then Return Nothing
            ms.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) <> 0
        Return ms.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim got = 0
        While got < buffer.Length
            Dim n = net.Read(buffer, got, buffer.Length - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ' The reply in packets of the negotiated size.
    Private Sub Send(w As TdsWriter)
        Dim data = w.ToArray()
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            ' Bytes 4 and 5 of the header, the server process id, stay zero, where SQL Server
            ' fills in the session's SPID.
            packet(0) = 4 : packet(1) = CByte(If(last, 1, 0)) : packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF) : packet(6) = CByte(id And &HFF)
            Buffer.BlockCopy(data, pos, packet, 8, n)
            net.Write(packet, 0, packet.Length)
            pos += n : id += 1
        Loop Until pos >= data.Length
    End Sub

    ' LOGIN7: any login name and password are taken; the initial catalog must exist.
    Private Function Login(msg As Byte(), w As TdsWriter) As Boolean
        packetSize = Math.Min(Math.Max(BitConverter.ToInt32(msg, 8), 512), 32767)
        Dim db = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        Try
            session.Login(db)
        Catch ex As SqlError
            w.Error(ex.Number, ex.Message)
            w.Done(&HFD, 2, 0, 0)
            Return False
        End Try
        w.EnvChange(1, session.Database, "master")
        w.Collation()
        w.LoginAck()
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
        Return True
    End Function

    Private Sub Request(type As Byte, msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg) With {.Pos = BitConverter.ToInt32(msg, 0)} ' after ALL_HEADERS
        Try
            If type = 1 Then
                session.RunBatch(r.Ucs2((msg.Length - r.Pos) \ 2), w)
            ElseIf type = 3 Then
                Rpc(r, w)
            End If ' a transaction manager request changes nothing: statements commit one by one
        Catch ex As Exception
            w.Error(If(TypeOf ex Is SqlError, CType(ex, SqlError).Number, 50000), ex.Message)
            w.Done(If(type = 3, CByte(&HFE), CByte(&HFD)), 2, 0, 0)
        End Try
        w.Finish()
    End Sub

    ' An RPC request: the procedure (by name, or sp_executesql by its number) and its typed parameters.
    Private Sub Rpc(r As TdsReader, w As TdsWriter)
        Dim nameLength = r.U16()
        ' Of the procedures sent by number, only 10 is known. The others that SQL Server takes by
        ' number, such as sp_prepexec or sp_execute, get the name ? here.
        Dim name = If(nameLength = &HFFFF, If(r.U16() = 10, "sp_executesql", "?"), r.Ucs2(nameLength))
        r.U16() ' option flags
        Dim args As New List(Of Variable)
        While r.Pos < r.Length AndAlso r.Peek() <> &H80 AndAlso r.Peek() <> &HFF
            Dim a As New Variable With {.Name = r.Ucs2(r.U8())}
            a.IsOutput = (r.U8() And 1) <> 0
            a.Type = r.TypeInfo()
            a.Value = r.Value(a.Type)
            args.Add(a)
        End While
        Dim scope = session.RunRpc(name, args, w)
        w.ReturnStatus(scope.ReturnStatus)
        For k = 0 To args.Count - 1
            If Not args(k).IsOutput Then Continue For
            Dim v As Variable = Nothing
            scope.Vars.TryGetValue(args(k).Name, v)
            w.ReturnValue(k, args(k).Name, args(k).Type, If(v Is Nothing, DBNull.Value, v.Value))
        Next
        w.Done(&HFE, 0, 0, 0)
    End Sub
End Class

' Reads a client message: RPC parameters with their TYPE_INFO and values.
Friend Class TdsReader
    Private ReadOnly b As Byte()
    Public Pos As Integer

    Sub New(b As Byte())
        Me.b = b
    End Sub

    ReadOnly Property Length As Integer
        Get
            Return b.Length
        End Get
    End Property

    Function Peek() As Byte
        Return b(Pos)
    End Function

    Function U8() As Integer
        Pos += 1
        Return b(Pos - 1)
    End Function

    Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(b, Pos - 2)
    End Function

    Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(b, Pos - 4)
    End Function

    Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Function Ucs2(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    Function TypeInfo() As SqlType
        Dim code = U8()
        Select Case code
            Case &H26
                Dim names = {"", "tinyint", "smallint", "", "int", "", "", "", "bigint"}
                Return New SqlType(names(U8()))
            Case &H68 : U8() : Return New SqlType("bit")
            Case &H6A, &H6C : U8() : Return New SqlType("decimal", 0, U8(), U8())
            Case &H6E : Return New SqlType(If(U8() = 4, "smallmoney", "money"))
            Case &H6D : Return New SqlType(If(U8() = 4, "real", "float"))
            Case &H6F : Return New SqlType(If(U8() = 4, "smalldatetime", "datetime"))
            Case &H24 : U8() : Return New SqlType("uniqueidentifier")
            Case &HE7, &HEF, &HA7, &HAF
                Dim size = U16()
                Pos += 5 ' collation
                Dim unicode = code = &HE7 OrElse code = &HEF
                Dim name = If(code = &HE7, "nvarchar", If(code = &HEF, "nchar", If(code = &HA7, "varchar", "char")))
                Return New SqlType(name, If(size = &HFFFF, -1, If(unicode, size \ 2, size)))
            Case &HA5, &HAD
                Dim size = U16()
                Return New SqlType(If(code = &HA5, "varbinary", "binary"), If(size = &HFFFF, -1, size))
            Case &H23, &H63
                I32() : Pos += 5
                Return New SqlType(If(code = &H23, "text", "ntext"))
            Case &H22
                I32()
                Return New SqlType("image")
        End Select
        ' Parameter types that SQL Server takes but this list lacks, such as date, time,
        ' datetime2, datetimeoffset, xml or sql_variant, end here with an error.
        Throw New SqlError(8009, "Parameters of TDS type 0x" & code.ToString("X2") & " are not taken.")
    End Function

    Function Value(t As SqlType) As Object
        If t.Size = -1 Then ' (max) types come in chunks (PLP)
            Dim total = BitConverter.ToInt64(Bytes(8), 0)
            If total = -1 Then Return DBNull.Value
            Dim ms As New MemoryStream()
            Do
                Dim n = I32()
                If n = 0 Then Exit Do
                ms.Write(Bytes(n), 0, n)
            Loop
            Return Decode(t, ms.ToArray())
        End If
        Select Case t.Name
            Case "char", "varchar", "nchar", "nvarchar", "binary", "varbinary"
                Dim n = U16()
                Return If(n = &HFFFF, DBNull.Value, Decode(t, Bytes(n)))
            Case "text", "ntext", "image"
                Dim n = I32()
                Return If(n = -1, DBNull.Value, Decode(t, Bytes(n)))
        End Select
        Dim length = U8()
        If length = 0 Then Return DBNull.Value
        Select Case t.Name
            Case "tinyint" : Return CByte(U8())
            Case "smallint" : Return BitConverter.ToInt16(Bytes(2), 0)
            Case "int" : Return I32()
            Case "bigint" : Return BitConverter.ToInt64(Bytes(8), 0)
            Case "bit" : Return U8() <> 0
            Case "decimal"
                Dim positive = U8() = 1
                Dim m(3) As Integer
                For k = 0 To (length - 1) \ 4 - 1 : m(k) = I32() : Next
                Return New Decimal(m(0), m(1), m(2), Not positive, CByte(t.Scale))
            Case "money", "smallmoney"
                If length = 4 Then Return I32() / 10000D
                Dim high As Long = I32()
                Return ((high << 32) Or CLng(CUInt(I32() And &HFFFFFFFFL))) / 10000D
            Case "float", "real" : Return If(length = 4, CDbl(BitConverter.ToSingle(Bytes(4), 0)), BitConverter.ToDouble(Bytes(8), 0))
            Case "datetime", "smalldatetime"
                If length = 4 Then Return New DateTime(1900, 1, 1).AddDays(U16()).AddMinutes(U16())
                Dim days = I32()
                Return New DateTime(1900, 1, 1).AddDays(days).AddTicks(CLng(Math.Round(CUInt(I32() And &HFFFFFFFFL) * TimeSpan.TicksPerSecond / 300.0)))
            Case Else : Return New Guid(Bytes(16))
        End Select
    End Function

    Private Shared Function Decode(t As SqlType, data As Byte()) As Object
        If t.Name.EndsWith("binary") OrElse t.Name = "image" Then Return data
        Return If(t.IsUnicode, Encoding.Unicode, TdsWriter.Ansi).GetString(data)
    End Function
End Class

' Writes the tokens of a reply.
Friend Class TdsWriter
    Implements IReply

    Public Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    Private Shared ReadOnly CollationBytes As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS
    Private ReadOnly ms As New MemoryStream()
    Private lastDone As Integer = -1

    Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    Private Sub U8(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub

    Private Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub

    Private Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Private Sub Bytes(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub

    Private Sub BVar(s As String)
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub UsVar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token whose body starts with its USHORT length.
    Private Sub Token(type As Integer, body As Action)
        U8(type)
        Dim at = CInt(ms.Position)
        U16(0)
        body()
        Dim length = CInt(ms.Position) - at - 2
        Dim buf = ms.GetBuffer()
        buf(at) = CByte(length And &HFF) : buf(at + 1) = CByte(length >> 8)
    End Sub

    ' PRELOGIN reply: version 11.0, encryption not supported, instance OK, no thread id, no MARS.
    Sub Prelogin()
        Dim data = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = data.Length * 5 + 1
        For k = 0 To data.Length - 1
            U8(k) : U8(offset >> 8) : U8(offset) : U8(0) : U8(data(k).Length)
            offset += data(k).Length
        Next
        U8(&HFF)
        For Each d In data : Bytes(d) : Next
    End Sub

    Sub LoginAck()
        Token(&HAD, Sub()
                        U8(1) ' T-SQL
                        Bytes({&H74, 0, 0, 4}) ' TDS 7.4
                        BVar("SQL Server stand-in")
                        Bytes({11, 0, 0, 0})
                    End Sub)
    End Sub

    Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Token(&HE3, Sub()
                        U8(type) : BVar(newValue) : BVar(oldValue)
                    End Sub)
    End Sub

    Sub Collation()
        Token(&HE3, Sub()
                        U8(7) : U8(5) : Bytes(CollationBytes) : U8(0)
                    End Sub)
    End Sub

    Sub [Error](number As Integer, message As String)
        Token(&HAA, Sub()
                        I32(number) : U8(1) : U8(16) : UsVar(message) : BVar("JALROBEX") : BVar("") : I32(1)
                    End Sub)
    End Sub

    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        lastDone = CInt(ms.Position)
        U8(token) : U16(status) : U16(curCmd) : Bytes(BitConverter.GetBytes(count))
    End Sub

    ' The reply ends with a DONE token without the MORE bit.
    Sub Finish()
        If lastDone >= 0 AndAlso lastDone + 13 = ms.Position Then
            ms.GetBuffer()(lastDone + 1) = CByte(ms.GetBuffer()(lastDone + 1) And &HFE)
        Else
            Done(&HFD, 0, 0, 0)
        End If
    End Sub

    Sub StatementDone(token As Byte, count As Long, curCmd As Integer) Implements IReply.Done
        Done(token, If(count >= 0, &H11, &H1), curCmd, Math.Max(count, 0))
    End Sub

    Sub ReturnStatus(value As Integer) Implements IReply.ReturnStatus
        U8(&H79) : I32(value)
    End Sub

    Sub DatabaseChanged(newDb As String, oldDb As String) Implements IReply.DatabaseChanged
        EnvChange(1, newDb, oldDb)
    End Sub

    Sub ReturnValue(ordinal As Integer, name As String, t As SqlType, v As Object)
        Try
            v = t.Convert(v)
        Catch ex As Exception
            v = DBNull.Value
        End Try
        U8(&HAC) : U16(ordinal) : BVar(name) : U8(1) : I32(0) : U16(1)
        TypeInfo(t, Nothing, False)
        Value(t, v, True)
    End Sub

    ' COLMETADATA, the browse-mode TABNAME and COLINFO when asked for, then the rows.
    Sub Result(rs As ResultSet) Implements IReply.Result
        U8(&H81) : U16(rs.Columns.Count)
        ' a column that is NOT NULL travels as the fixed-length type where there is one (INT4 for int...)
        Dim fixed = rs.Columns.Select(Function(c) Not c.Nullable AndAlso FixedTypes.ContainsKey(c.Type.Name)).ToArray()
        For k = 0 To rs.Columns.Count - 1
            Dim c = rs.Columns(k)
            I32(0)
            U16(If(c.Nullable, 1, 0) Or If(c.Identity, &H10, If(c.BaseColumn IsNot Nothing, &H8, 0)))
            If fixed(k) Then U8(FixedTypes(c.Type.Name)) Else TypeInfo(c.Type, c.BaseTable, True)
            BVar(c.Name)
        Next
        If rs.Browse Then
            Dim tables = rs.Columns.Where(Function(c) c.BaseTable IsNot Nothing).Select(Function(c) c.BaseTable).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
            Token(&HA4, Sub()
                            For Each t In tables : U8(1) : UsVar(t) : Next
                        End Sub)
            Token(&HA5, Sub()
                            For k = 0 To rs.Columns.Count - 1
                                Dim c = rs.Columns(k)
                                Dim renamed = c.BaseColumn IsNot Nothing AndAlso c.BaseColumn <> c.Name
                                U8(k + 1)
                                U8(If(c.BaseTable Is Nothing, 0, tables.FindIndex(Function(t) t.Equals(c.BaseTable, StringComparison.OrdinalIgnoreCase)) + 1))
                                U8(If(c.BaseTable Is Nothing, 4, 0) Or If(c.IsKey, 8, 0) Or If(renamed, &H20, 0))
                                If renamed Then BVar(c.BaseColumn)
                            Next
                        End Sub)
        End If
        For Each row In rs.Rows
            U8(&HD1)
            For k = 0 To row.Length - 1 : Value(rs.Columns(k).Type, row(k), Not fixed(k)) : Next
        Next
    End Sub

    Private Sub TypeInfo(t As SqlType, table As String, inResult As Boolean)
        Select Case t.Name
            Case "tinyint" : U8(&H26) : U8(1)
            Case "smallint" : U8(&H26) : U8(2)
            Case "int" : U8(&H26) : U8(4)
            Case "bigint" : U8(&H26) : U8(8)
            Case "bit" : U8(&H68) : U8(1)
            ' The length is always 17 bytes whatever the precision, where SQL Server declares 5,
            ' 9, 13 or 17 according to the precision.
            Case "decimal" : U8(&H6A) : U8(17) : U8(t.Precision) : U8(t.Scale)
            Case "money" : U8(&H6E) : U8(8)
            Case "smallmoney" : U8(&H6E) : U8(4)
            Case "float" : U8(&H6D) : U8(8)
            Case "real" : U8(&H6D) : U8(4)
            ' smalldatetime is declared and sent as an 8-byte datetime, so clients read it as
            ' datetime, where SQL Server sends it in its 4-byte form.
            Case "datetime", "smalldatetime" : U8(&H6F) : U8(8)
            Case "uniqueidentifier" : U8(&H24) : U8(16)
            Case "text", "ntext", "image"
                U8(If(t.Name = "text", &H23, If(t.Name = "ntext", &H63, &H22)))
                I32(&H7FFFFFFF)
                If t.Name <> "image" Then Bytes(CollationBytes)
                If inResult Then
                    If table Is Nothing Then U8(0) Else U8(1) : UsVar(table)
                End If
            Case "binary", "varbinary"
                U8(If(t.Name = "binary", &HAD, &HA5))
                U16(If(t.Size = -1, &HFFFF, Math.Min(Math.Max(t.Size, 1), 8000)))
            Case Else ' char, varchar, nchar, nvarchar
                U8(If(t.Name = "char", &HAF, If(t.Name = "varchar", &HA7, If(t.Name = "nchar", &HEF, &HE7))))
                U16(If(t.Size = -1, &HFFFF, If(t.IsUnicode, Math.Min(Math.Max(t.Size, 1), 4000) * 2, Math.Min(Math.Max(t.Size, 1), 8000))))
                Bytes(CollationBytes)
        End Select
    End Sub

    Private Shared ReadOnly FixedTypes As New Dictionary(Of String, Byte) From {{"tinyint", &H30}, {"smallint", &H34}, {"int", &H38},
        {"bigint", &H7F}, {"bit", &H32}, {"float", &H3E}, {"real", &H3B}, {"money", &H3C}, {"smallmoney", &H7A}, {"datetime", &H3D}}

    ' A value; without its length byte where the column has a fixed-length type.
    Private Sub Value(t As SqlType, v As Object, withLength As Boolean)
        Dim isNull = v Is Nothing OrElse v Is DBNull.Value
        Select Case t.Name
            Case "text", "ntext", "image"
                If isNull Then U8(0) : Return
                ' The text pointer and timestamp are all zeros, where SQL Server sends real ones.
                U8(16) : Bytes(New Byte(23) {}) ' text pointer and timestamp
                Dim data = Encode(t, v)
                I32(data.Length) : Bytes(data)
                Return
            Case "char", "varchar", "nchar", "nvarchar", "binary", "varbinary"
                If t.Size = -1 Then ' (max): in chunks (PLP)
                    If isNull Then Bytes(BitConverter.GetBytes(-1L)) : Return
                    Dim data = Encode(t, v)
                    Bytes(BitConverter.GetBytes(CLng(data.Length)))
                    If data.Length > 0 Then I32(data.Length) : Bytes(data)
                    I32(0)
                ElseIf isNull Then
                    U16(&HFFFF)
                Else
                    Dim data = Encode(t, v)
                    U16(data.Length) : Bytes(data)
                End If
                Return
        End Select
        If isNull Then U8(0) : Return
        Dim length As Action(Of Integer) = Sub(n) If withLength Then U8(n)
        Select Case t.Name
            Case "tinyint" : length(1) : U8(CByte(v))
            Case "smallint" : length(2) : Bytes(BitConverter.GetBytes(CShort(v)))
            Case "int" : length(4) : I32(CInt(v))
            Case "bigint" : length(8) : Bytes(BitConverter.GetBytes(CLng(v)))
            Case "bit" : length(1) : U8(If(CBool(v), 1, 0))
            Case "decimal"
                Dim d = CDec(v)
                U8(17) : U8(If(d >= 0, 1, 0))
                ' Digits beyond the column's scale are cut off, where SQL Server rounds a value to
                ' the scale. For example, 1.235 at scale 2 becomes 123.5, is truncated to 123, and
                ' goes out as 1.23, not 1.24.
                Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, t.Scale))))
                I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
            Case "money"
                Dim m = CLng(Decimal.Round(CDec(v) * 10000D))
                length(8) : I32(CInt(m >> 32)) : Bytes(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
            Case "smallmoney" : length(4) : I32(CInt(Decimal.Round(CDec(v) * 10000D)))
            Case "float" : length(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
            Case "real" : length(4) : Bytes(BitConverter.GetBytes(CSng(v)))
            Case "datetime", "smalldatetime"
                Dim d = CDate(v)
                Dim ticks300 = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                If ticks300 >= 300L * 86400 Then days += 1 : ticks300 = 0
                length(8) : I32(days) : I32(CInt(ticks300))
            Case "uniqueidentifier" : U8(16) : Bytes(CType(v, Guid).ToByteArray())
        End Select
    End Sub

    Private Shared Function Encode(t As SqlType, v As Object) As Byte()
        If TypeOf v Is Byte() Then Return CType(v, Byte())
        Return If(t.IsUnicode, Encoding.Unicode, Ansi).GetBytes(CStr(v))
    End Function
End Class
