' Stand-in for SQL Server: databases kept as SQLite files, and sessions that run T-SQL batches and stored procedures.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

' An error as SQL Server raises it: the client gets an ERROR token and throws SqlException.
Friend Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer

    Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Class Column
    Public Name As String
    Public Type As SqlType
    Public Nullable As Boolean = True
    Public Identity As Boolean
    Public BaseTable As String    ' Nothing for an expression
    Public BaseColumn As String
    Public IsKey As Boolean
End Class

Friend Class ResultSet
    Public ReadOnly Columns As New List(Of Column)
    Public ReadOnly Rows As New List(Of Object())
    Public Browse As Boolean      ' with table and key information (SET NO_BROWSETABLE ON)
End Class

' A variable, or a parameter of a procedure or of an RPC request.
Friend Class Variable
    Public Name As String
    Public Type As SqlType
    Public Value As Object = DBNull.Value
    Public IsOutput As Boolean
    Public DefaultToks As List(Of Tok)
End Class

' The variables of a batch or of a procedure call.
Friend Class Scope
    Public ReadOnly Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Params As New List(Of Variable)
    Public InProc As Boolean
    Public Returned As Boolean
    Public ReturnStatus As Integer
End Class

' What a session sends back; the TDS side writes these as tokens.
Friend Interface IReply
    Sub Result(rs As ResultSet)
    Sub Done(token As Byte, count As Long, curCmd As Integer)
    Sub ReturnStatus(value As Integer)
    Sub DatabaseChanged(newDb As String, oldDb As String)
    Sub Info(number As Integer, message As String)
End Interface

' The data folder: one SQLite file per database. Statements of all sessions run one at a time.
Friend Class Engine
    Public ReadOnly Folder As String
    Public ReadOnly Lock As New Object()

    Sub New(folder As String)
        Me.Folder = folder
        Directory.CreateDirectory(folder)
        Functions.Register()
        If Not Exists("master") Then Create("master")
    End Sub

    Function Exists(db As String) As Boolean
        Return File.Exists(FileOf(db))
    End Function

    Private Function FileOf(db As String) As String
        If db = "" OrElse db.IndexOfAny({"/"c, "\"c, ":"c, ChrW(0)}) >= 0 OrElse db.StartsWith(".") Then Throw New SqlError(911, "Database '" & db & "' does not exist.")
        Return Path.Combine(Folder, db.ToLowerInvariant() & ".sqlite")
    End Function

    ' A new database holds two tables of its own: the procedures' T-SQL, and the identity columns.
    Sub Create(db As String)
        Using c = Open(db), cmd = c.CreateCommand()
            cmd.CommandText = "CREATE TABLE __procs (name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT);" &
                "CREATE TABLE __identity (tbl TEXT PRIMARY KEY COLLATE NOCASE, col TEXT COLLATE NOCASE, seed INTEGER, incr INTEGER, last INTEGER)"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Function Open(db As String) As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & FileOf(db))
        c.Open()
        Return c
    End Function
End Class

Friend Class Session
    Implements IDisposable

    Private ReadOnly engine As Engine
    Private conn As SqliteConnection
    Private reply As IReply
    Private loginDatabase As String
    Private noCount, fmtOnly, browse As Boolean
    Private lastIdentity As Object = DBNull.Value
    Public Database As String

    Sub New(engine As Engine)
        Me.engine = engine
    End Sub

    ' LOGIN7's initial catalog, or master.
    Sub Login(db As String)
        If db = "" Then db = "master"
        If Not engine.Exists(db) Then Throw New SqlError(4060, "Cannot open database """ & db & """ requested by the login. The login failed.")
        loginDatabase = db
        Use(db)
    End Sub

    ' The reset-connection flag of a pooled connection: the session is as just logged in.
    Sub Reset()
        noCount = False : fmtOnly = False : browse = False : lastIdentity = DBNull.Value
        If Database <> loginDatabase Then Use(loginDatabase)
    End Sub

    Private Sub Use(db As String)
        If conn IsNot Nothing Then conn.Dispose()
        conn = engine.Open(db)
        Database = db
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        If conn IsNot Nothing Then conn.Dispose()
    End Sub

    ' A SQL batch.
    Sub RunBatch(sql As String, reply As IReply)
        ' Batches and RPC calls of all sessions share the one engine lock, so only one statement
        ' runs at a time across the whole server. SQL Server, by contrast, runs sessions side by
        ' side and keeps them apart with transactions and locks.
        SyncLock engine.Lock
            Me.reply = reply
            Try
                Block(TSql.Parse(sql), New Scope())
            Catch ex As SqliteException
                Throw Mapped(ex)
            End Try
        End SyncLock
    End Sub

    ' An RPC request: a stored procedure by name, or sp_executesql with its statement, declarations and values.
    Function RunRpc(name As String, args As List(Of Variable), reply As IReply) As Scope
        SyncLock engine.Lock
            Me.reply = reply
            Try
                If Not name.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then Return CallProc(TSql.NameAt(TSql.Tokenize(name), 0), args)
                Dim scope As New Scope With {.InProc = True}
                Bind(If(args.Count > 1, Declarations(TSql.Tokenize(CStr(args(1).Value)), 0), New List(Of Variable)), args.Skip(2).ToList(), scope, name)
                RunInProc(CStr(args(0).Value), scope)
                Return scope
            Catch ex As SqliteException
                Throw Mapped(ex)
            End Try
        End SyncLock
    End Function

    Private Function CallProc(name As String, args As List(Of Variable)) As Scope
        Dim row = Meta("SELECT params, body FROM __procs WHERE name = @p0", name)
        If row Is Nothing Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
        Dim scope As New Scope With {.InProc = True}
        Bind(Declarations(TSql.Tokenize(CStr(row(0))), 0), args, scope, name)
        RunInProc(CStr(row(1)), scope)
        Return scope
    End Function

    ' SET NOCOUNT inside a procedure lasts until it returns.
    Private Sub RunInProc(body As String, scope As Scope)
        Dim outerNoCount = noCount
        Try
            Block(TSql.Parse(body), scope)
        Finally
            noCount = outerNoCount
        End Try
    End Sub

    ' Gives the parameters their values: by name, else by position, else their defaults.
    Private Sub Bind(defs As List(Of Variable), args As List(Of Variable), scope As Scope, proc As String)
        For k = 0 To defs.Count - 1
            Dim d = defs(k)
            Dim a = args.Find(Function(x) d.Name.Equals(x.Name, StringComparison.OrdinalIgnoreCase))
            If a Is Nothing AndAlso k < args.Count AndAlso String.IsNullOrEmpty(args(k).Name) Then a = args(k)
            If a IsNot Nothing AndAlso a.Value IsNot Nothing Then
                d.Value = Convert(d.Type, a.Value)
            ElseIf d.DefaultToks IsNot Nothing Then
                d.Value = Convert(d.Type, Eval(d.DefaultToks, scope))
            Else
                Throw New SqlError(201, "Procedure or function '" & proc & "' expects parameter '" & d.Name & "', which was not supplied.")
            End If
            scope.Vars(d.Name) = d
            scope.Params.Add(d)
        Next
    End Sub

    ' Parameter lists and DECLAREs: @name [AS] type [= default] [OUTPUT], ...
    Private Function Declarations(toks As List(Of Tok), start As Integer) As List(Of Variable)
        Dim list As New List(Of Variable)
        Dim t = toks.GetRange(start, toks.Count - start)
        If t.Count > 1 AndAlso t(0).Is("(") AndAlso t(t.Count - 1).Is(")") Then t = t.GetRange(1, t.Count - 2)
        For Each part In TSql.SplitCommas(t)
            If part.Count = 0 OrElse part(0).Kind <> TokKind.Var Then Continue For
            Dim v As New Variable With {.Name = part(0).Text}
            Dim i = If(part.Count > 1 AndAlso part(1).Is("AS"), 2, 1)
            Dim isEnd As Func(Of Tok, Boolean) = Function(x) x.Is("OUTPUT") OrElse x.Is("OUT") OrElse x.Is("READONLY")
            Dim typeText As New StringBuilder()
            While i < part.Count AndAlso Not part(i).Is("=") AndAlso Not isEnd(part(i))
                typeText.Append(part(i).Value) : i += 1
            End While
            v.Type = SqlType.Parse(typeText.ToString())
            If i < part.Count AndAlso part(i).Is("=") Then
                Dim j = i + 1
                While j < part.Count AndAlso Not isEnd(part(j)) : j += 1 : End While
                v.DefaultToks = part.GetRange(i + 1, j - i - 1)
                i = j
            End If
            v.IsOutput = i < part.Count AndAlso (part(i).Is("OUTPUT") OrElse part(i).Is("OUT"))
            list.Add(v)
        Next
        Return list
    End Function

    Private Sub Block(stmts As List(Of Stmt), scope As Scope)
        For Each s In stmts
            If scope.Returned Then Exit For
            If s.Cond IsNot Nothing Then
                Dim yes = Scalar("SELECT CASE WHEN " & TSql.Translate(s.Cond) & " THEN 1 ELSE 0 END", s.Cond, scope)
                Block(If(CLng(yes) = 1, s.Body, If(s.ElseBody, New List(Of Stmt))), scope)
            ElseIf s.Body IsNot Nothing Then
                Block(s.Body, scope)
            Else
                Run(s.Toks, scope)
            End If
        Next
    End Sub

    Private Sub Run(t As List(Of Tok), scope As Scope)
        If RunServerStatement(t, scope) Then Return ' Backup.vb
        Select Case t(0).Text.ToUpperInvariant()
            Case "SELECT" : RunSelect(t, scope)
            Case "INSERT", "UPDATE", "DELETE" : RunChange(t, scope)
            Case "SET" : RunSet(t, scope)
            Case "DECLARE"
                For Each v In Declarations(t, 1)
                    If v.DefaultToks IsNot Nothing Then v.Value = Convert(v.Type, Eval(v.DefaultToks, scope))
                    scope.Vars(v.Name) = v
                Next
            Case "RETURN"
                If t.Count > 1 Then scope.ReturnStatus = CInt(SqlType.ToDecimal(Eval(t.GetRange(1, t.Count - 1), scope)))
                scope.Returned = True
            Case "EXEC", "EXECUTE" : RunExec(t, 1, scope)
            Case "CREATE", "ALTER" : RunCreate(t)
            Case "DROP" : RunDrop(t)
            Case "USE" : ChangeDatabase(t(1).Value)
            ' These four do nothing here. PRINT sends no message to the client, unlike SQL Server.
            ' Each statement commits on its own, so BEGIN opens no transaction and ROLLBACK undoes
            ' nothing that came before it.
            Case "PRINT", "BEGIN", "COMMIT", "ROLLBACK"
            Case Else
                ' a batch that is a bare procedure name runs it
                If Not t(0).IsName Then Throw New SqlError(102, "Incorrect syntax near '" & t(0).Text & "'.")
                RunExec(t, 0, scope)
        End Select
    End Sub

    Private Function DoneToken(scope As Scope) As Byte
        Return If(scope.InProc, CByte(&HFF), CByte(&HFD))
    End Function

    Private Sub RunSelect(t As List(Of Tok), scope As Scope)
        If t.Count > 2 AndAlso t(1).Kind = TokKind.Var AndAlso t(2).Is("=") Then
            ' SELECT @a = expr, ... [FROM ...]: the variables take the last row's values
            Dim from = TSql.TopLevel(t, "FROM", 1)
            If from < 0 Then from = t.Count
            Dim items = TSql.SplitCommas(t.GetRange(1, from - 1))
            Dim sql = "SELECT " & String.Join(", ", items.Select(Function(it) TSql.Translate(it.GetRange(2, it.Count - 2)))) &
                " " & TSql.Translate(t.GetRange(from, t.Count - from))
            Using cmd = Command(sql, t, scope), r = cmd.ExecuteReader()
                While r.Read()
                    For k = 0 To items.Count - 1
                        Dim v = scope.Vars(items(k)(0).Text)
                        v.Value = Convert(v.Type, SafeValue(r, k))
                    Next
                End While
            End Using
            Return
        End If
        Dim rs As ResultSet
        Using cmd = Command(TSql.Translate(t), t, scope), r = cmd.ExecuteReader()
            rs = ReadResult(r)
        End Using
        ' Under FMTONLY ON the query still runs and only its rows are dropped, whereas SQL Server
        ' returns the column metadata without running the query.
        If fmtOnly Then rs.Rows.Clear()
        rs.Browse = browse
        reply.Result(rs)
        reply.Done(DoneToken(scope), If(noCount, -1, rs.Rows.Count), &HC1)
    End Sub

    ' The columns with their T-SQL types (declared, else from the values) and the rows converted to them.
    Private Function ReadResult(r As SqliteDataReader) As ResultSet
        Dim rs As New ResultSet
        Dim schema = r.GetSchemaTable()
        Dim n = r.FieldCount
        Dim decl = Enumerable.Range(0, n).Select(Function(i) r.GetDataTypeName(i)).ToArray()
        Dim raw As New List(Of Object())
        While r.Read()
            raw.Add(Enumerable.Range(0, n).Select(Function(i) SafeValue(r, i)).ToArray())
        End While
        For i = 0 To n - 1
            Dim s = schema.Rows(i)
            Dim c As New Column With {.Name = r.GetName(i)}
            Dim table = TryCast(s("BaseTableName"), String)
            If Not String.IsNullOrEmpty(table) Then
                c.BaseTable = table
                c.BaseColumn = CStr(s("BaseColumnName"))
                c.IsKey = CBool(s("IsKey"))
                c.Identity = Meta("SELECT 1 FROM __identity WHERE tbl = @p0 AND col = @p1", table, c.BaseColumn) IsNot Nothing
                c.Nullable = CBool(s("AllowDBNull")) AndAlso Not c.Identity
            End If
            Dim k = i
            c.Type = If(String.IsNullOrEmpty(decl(i)), SqlType.Infer(raw.Select(Function(row) row(k))), SqlType.Parse(decl(i)))
            rs.Columns.Add(c)
        Next
        For Each row In raw
            For i = 0 To n - 1
                Try
                    row(i) = rs.Columns(i).Type.Convert(row(i))
                Catch ex As Exception
                    row(i) = DBNull.Value
                End Try
                If row(i) Is DBNull.Value Then rs.Columns(i).Nullable = True ' e.g. a NOT NULL column of an outer join
            Next
            rs.Rows.Add(row)
        Next
        Return rs
    End Function

    ' A value as SQLite holds it where Mono.Data.Sqlite can't read it as its declared type (e.g. '' in a datetime).
    Private Shared Function SafeValue(r As SqliteDataReader, i As Integer) As Object
        Try
            Return r.GetValue(i)
        Catch ex As Exception
            Return r.GetString(i)
        End Try
    End Function

    Private Sub RunChange(t As List(Of Tok), scope As Scope)
        If fmtOnly Then Return
        Dim count As Integer
        Using cmd = Command(TSql.Translate(t), t, scope)
            count = cmd.ExecuteNonQuery()
        End Using
        Dim verb = t(0).Text.ToUpperInvariant()
        If verb = "INSERT" Then
            ' The session takes the table's stored last identity even after an INSERT that added
            ' no rows, where SQL Server keeps the identity value it had before. An INSERT inside a
            ' procedure also sets it for the caller.
            Dim id = Meta("SELECT last FROM __identity WHERE tbl = @p0", TSql.NameAt(t, If(t(1).Is("INTO"), 2, 1)))
            If id IsNot Nothing Then lastIdentity = id(0)
        End If
        reply.Done(DoneToken(scope), If(noCount, -1, count), If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, &HC5)))
    End Sub

    Private Sub RunSet(t As List(Of Tok), scope As Scope)
        If t(1).Kind = TokKind.Var Then
            Dim v = Var(t(1), scope)
            v.Value = Convert(v.Type, Eval(t.GetRange(3, t.Count - 3), scope))
            Return
        End If
        Dim isOn = t(t.Count - 1).Is("ON")
        Select Case t(1).Text.ToUpperInvariant()
            Case "NOCOUNT" : noCount = isOn
            Case "FMTONLY" : fmtOnly = isOn
            Case "NO_BROWSETABLE" : browse = isOn
        End Select ' the other options (ANSI_NULLS, IDENTITY_INSERT...) change nothing here
    End Sub

    ' EXEC [@status =] name [arg | @param = arg [OUTPUT]], ...
    Private Sub RunExec(t As List(Of Tok), i As Integer, scope As Scope)
        Dim status As Variable = Nothing
        If i + 1 < t.Count AndAlso t(i).Kind = TokKind.Var AndAlso t(i + 1).Is("=") Then status = Var(t(i), scope) : i += 2
        Dim name = TSql.NameAt(t, i)
        Dim args As New List(Of Variable), targets As New List(Of Variable)
        If i < t.Count Then
            For Each part In TSql.SplitCommas(t.GetRange(i, t.Count - i))
                Dim a As New Variable
                If part.Count > 2 AndAlso part(0).Kind = TokKind.Var AndAlso part(1).Is("=") Then a.Name = part(0).Text : part = part.GetRange(2, part.Count - 2)
                If part.Count > 1 AndAlso (part.Last().Is("OUTPUT") OrElse part.Last().Is("OUT")) Then a.IsOutput = True : part.RemoveAt(part.Count - 1)
                a.Value = If(part.Count = 1 AndAlso part(0).Is("DEFAULT"), Nothing, Eval(part, scope))
                args.Add(a)
                targets.Add(If(a.IsOutput AndAlso part(0).Kind = TokKind.Var, Var(part(0), scope), Nothing))
            Next
        End If
        Dim inner = CallProc(name, args)
        For k = 0 To args.Count - 1
            If targets(k) Is Nothing Then Continue For
            Dim p As Variable = Nothing
            If args(k).Name Is Nothing Then p = inner.Params(k) Else inner.Vars.TryGetValue(args(k).Name, p)
            If p IsNot Nothing Then targets(k).Value = Convert(targets(k).Type, p.Value)
        Next
        If status IsNot Nothing Then status.Value = inner.ReturnStatus
        If Not scope.InProc Then
            reply.ReturnStatus(inner.ReturnStatus)
            reply.Done(&HFE, -1, &HE0)
        End If
    End Sub

    Private Sub RunCreate(t As List(Of Tok))
        Dim kind = t(1).Text.ToUpperInvariant()
        If kind = "DATABASE" Then
            If engine.Exists(t(2).Value) Then Throw New SqlError(1801, "Database '" & t(2).Value & "' already exists. Choose a different database name.")
            engine.Create(t(2).Value)
        ElseIf kind = "PROC" OrElse kind = "PROCEDURE" Then
            ' kept as T-SQL with its parameter list, and run statement by statement when called
            Dim i = 2
            Dim name = TSql.NameAt(t, i)
            Dim asAt = TSql.TopLevel(t, "AS", i)
            If asAt < 0 Then Throw New SqlError(102, "Incorrect syntax near '" & name & "'.")
            If t(0).Is("CREATE") AndAlso Meta("SELECT 1 FROM __procs WHERE name = @p0", name) IsNot Nothing Then
                Throw New SqlError(2714, "There is already an object named '" & name & "' in the database.")
            End If
            ' ALTER PROCEDURE on a name that has no procedure creates one through INSERT OR
            ' REPLACE, where SQL Server fails because the object does not exist.
            Meta("INSERT OR REPLACE INTO __procs (name, params, body) VALUES (@p0, @p1, @p2)", name,
                 String.Join(" ", t.GetRange(i, asAt - i).Select(Function(x) x.Text)),
                 String.Join(" ", t.GetRange(asAt + 1, t.Count - asAt - 1).Select(Function(x) x.Text)))
        ElseIf kind = "TABLE" AndAlso t(0).Is("CREATE") Then
            CreateTable(t)
        Else
            Meta(TSql.Translate(t))
        End If
    End Sub

    ' CREATE TABLE: text columns get the T-SQL collation; an IDENTITY column is filled by a trigger
    ' from its seed and increment (kept in __identity), so it keeps its declared type.
    Private Sub CreateTable(t As List(Of Tok))
        Dim i = 2
        Dim table = TSql.NameAt(t, i)
        Dim depth = 0, close = i
        Do
            If t(close).Is("(") Then depth += 1
            If t(close).Is(")") Then depth -= 1
            close += 1
        Loop Until depth = 0
        Dim identity As String = Nothing, seed = "1", incr = "1"
        Dim defs As New List(Of String)
        For Each part In TSql.SplitCommas(t.GetRange(i + 1, close - i - 2))
            Dim kept As New List(Of Tok)
            Dim k = 0
            Dim isColumn = Not (part(0).Is("CONSTRAINT") OrElse part(0).Is("PRIMARY") OrElse part(0).Is("UNIQUE") OrElse part(0).Is("FOREIGN") OrElse part(0).Is("CHECK"))
            Dim head = ""
            If isColumn Then
                Dim typeText As New StringBuilder()
                k = 1
                While k < part.Count AndAlso Not IsColumnOption(part(k)) : typeText.Append(part(k).Value) : k += 1 : End While
                Dim type = SqlType.Parse(typeText.ToString())
                head = TSql.Quote(part(0).Value) & " " & Regex.Replace(typeText.ToString(), "\(\s*max\s*\)", "(-1)", RegexOptions.IgnoreCase) & If(type.IsText OrElse type.Name = "uniqueidentifier", " COLLATE TSQL ", " ")
            End If
            While k < part.Count
                Dim tk = part(k)
                If tk.Is("IDENTITY") Then
                    identity = part(0).Value
                    k += 1
                    If k < part.Count AndAlso part(k).Is("(") Then
                        Dim e = part.FindIndex(k, Function(x) x.Is(")"))
                        Dim args = TSql.SplitCommas(part.GetRange(k + 1, e - k - 1))
                        seed = String.Concat(args(0).Select(Function(x) x.Text))
                        If args.Count > 1 Then incr = String.Concat(args(1).Select(Function(x) x.Text))
                        k = e + 1
                    End If
                ElseIf tk.Is("CONSTRAINT") OrElse tk.Is("COLLATE") Then
                    k += 2
                ElseIf tk.Is("CLUSTERED") OrElse tk.Is("NONCLUSTERED") OrElse tk.Is("ROWGUIDCOL") Then
                    k += 1
                ElseIf tk.Is("DEFAULT") Then
                    ' SQLite wants a default expression in parentheses
                    Dim e = k + 1
                    If e < part.Count AndAlso part(e).Is("NULL") Then e += 1
                    While e < part.Count AndAlso Not IsColumnOption(part(e)) : e += 1 : End While
                    kept.Add(tk) : kept.Add(New Tok(TokKind.Op, "("))
                    kept.AddRange(part.GetRange(k + 1, e - k - 1))
                    kept.Add(New Tok(TokKind.Op, ")"))
                    k = e
                Else
                    kept.Add(tk) : k += 1
                End If
            End While
            If isColumn AndAlso identity = part(0).Value Then kept.RemoveAll(Function(x) x.Is("NOT") OrElse x.Is("NULL"))
            defs.Add(head & TSql.Translate(kept))
        Next
        Meta("CREATE TABLE " & TSql.Quote(table) & " (" & String.Join(", ", defs) & ")")
        If identity Is Nothing Then Return
        Meta("INSERT OR REPLACE INTO __identity (tbl, col, seed, incr) VALUES (@p0, @p1, @p2, @p3)", table, identity, CLng(seed), CLng(incr))
        Dim q = TSql.Quote(table), c = "NEW." & TSql.Quote(identity), where = " WHERE tbl = '" & table.Replace("'", "''") & "'"
        ' Explicit values in the identity column are accepted and only raise the stored last
        ' value, because SET IDENTITY_INSERT is ignored here; SQL Server refuses such an insert
        ' unless IDENTITY_INSERT is ON for the table. For example, with seed 1 and increment 1,
        ' two rows that omit the column get 1 and 2, an explicit 10 sets last to 10, and the next
        ' omitted value becomes 11.
        Meta("CREATE TRIGGER " & TSql.Quote(table & "__identity") & " AFTER INSERT ON " & q & " BEGIN " &
             "UPDATE __identity SET last = CASE WHEN " & c & " IS NULL THEN ifnull(last + incr, seed) ELSE max(ifnull(last, " & c & "), " & c & ") END" & where & "; " &
             "UPDATE " & q & " SET " & TSql.Quote(identity) & " = (SELECT last FROM __identity" & where & ") WHERE rowid = NEW.rowid AND " & c & " IS NULL; END")
    End Sub

    Private Shared Function IsColumnOption(tk As Tok) As Boolean
        Return tk.Kind = TokKind.Word AndAlso Array.IndexOf({"NOT", "NULL", "IDENTITY", "PRIMARY", "DEFAULT", "CONSTRAINT", "UNIQUE", "REFERENCES",
            "CHECK", "COLLATE", "ROWGUIDCOL", "FOREIGN", "CLUSTERED", "NONCLUSTERED"}, tk.Text.ToUpperInvariant()) >= 0
    End Function

    Private Sub RunDrop(t As List(Of Tok))
        Dim i = 2
        Dim name = TSql.NameAt(t, i)
        Select Case t(1).Text.ToUpperInvariant()
            ' Dropping a procedure that does not exist deletes no row and raises no error, where
            ' SQL Server fails with error 3701.
            Case "PROC", "PROCEDURE" : Meta("DELETE FROM __procs WHERE name = @p0", name)
            Case "TABLE"
                Meta("DROP TABLE " & TSql.Quote(name))
                Meta("DELETE FROM __identity WHERE tbl = @p0", name)
            Case Else : Meta(TSql.Translate(t))
        End Select
    End Sub

    Private Sub ChangeDatabase(db As String)
        If Not engine.Exists(db) Then Throw New SqlError(911, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
        Dim old = Database
        Use(db)
        reply.DatabaseChanged(db, old)
    End Sub

    Private Function Var(tk As Tok, scope As Scope) As Variable
        Dim v As Variable = Nothing
        If Not scope.Vars.TryGetValue(tk.Text, v) Then Throw New SqlError(137, "Must declare the scalar variable """ & tk.Text & """.")
        Return v
    End Function

    Private Shared Function Convert(type As SqlType, v As Object) As Object
        Try
            Return type.Convert(v)
        Catch ex As Exception
            Throw New SqlError(8114, "Error converting data type to " & type.Name & ".")
        End Try
    End Function

    ' A SQLite command for a translated statement, with the variables it names bound.
    Private Function Command(sql As String, toks As List(Of Tok), scope As Scope) As SqliteCommand
        Dim cmd = conn.CreateCommand()
        cmd.CommandText = sql
        For Each tk In toks
            Dim name As String = Nothing, value As Object = Nothing
            If TSql.IsIdentity(tk) Then
                name = "@__identity" : value = lastIdentity
            ElseIf tk.Kind = TokKind.Var AndAlso Not tk.Text.StartsWith("@@") Then
                name = tk.Text.ToLowerInvariant() : value = Var(tk, scope).Value
            End If
            If name IsNot Nothing AndAlso Not cmd.Parameters.Contains(name) Then cmd.Parameters.Add(New SqliteParameter(name, SqlType.ToSqlite(value)))
        Next
        Return cmd
    End Function

    Private Function Scalar(sql As String, toks As List(Of Tok), scope As Scope) As Object
        Using cmd = Command(sql, toks, scope)
            Return If(cmd.ExecuteScalar(), DBNull.Value)
        End Using
    End Function

    Private Function Eval(toks As List(Of Tok), scope As Scope) As Object
        Return Scalar("SELECT " & TSql.Translate(toks), toks, scope)
    End Function

    ' Runs SQLite's own SQL with values @p0, @p1...; gives the first row, or Nothing.
    Private Function Meta(sql As String, ParamArray values As Object()) As Object()
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            For k = 0 To values.Length - 1
                cmd.Parameters.Add(New SqliteParameter("@p" & k, values(k)))
            Next
            Using r = cmd.ExecuteReader()
                If Not r.Read() Then Return Nothing
                Return Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetValue(i)).ToArray()
            End Using
        End Using
    End Function

    ' SQLite's errors as SQL Server's, for the numbers the program checks (2627) and the usual ones.
    Private Shared Function Mapped(ex As SqliteException) As SqlError
        Dim msg = ex.Message.Split({ControlChars.Lf}).Last().Trim()
        Dim m = Regex.Match(msg, "^no such table: (?:\w+\.)?(.+)$")
        If m.Success Then Return New SqlError(208, "Invalid object name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "^no such column: (.+)$")
        If m.Success Then Return New SqlError(207, "Invalid column name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "^UNIQUE constraint failed: (\w+)\.")
        ' Primary key and unique violations both get this one message. It names neither the
        ' constraint nor the duplicate key value, both of which SQL Server's message 2627
        ' includes.
        If m.Success Then Return New SqlError(2627, "Violation of UNIQUE KEY constraint. Cannot insert duplicate key in object 'dbo." & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "^NOT NULL constraint failed: (\w+)\.(\w+)")
        If m.Success Then Return New SqlError(515, "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table '" & m.Groups(1).Value & "'; column does not allow nulls.")
        ' Other failures keep SQLite's own wording, with number 102 when SQLite reports a syntax
        ' error and 50000 otherwise, rather than SQL Server's own number and message for that
        ' error.
        Return New SqlError(If(msg.Contains("syntax error"), 102, 50000), msg)
    End Function
End Class
