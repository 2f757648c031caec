' Stand-in for SQL Server: BACKUP DATABASE ... TO DISK, RESTORE VERIFYONLY / HEADERONLY / DATABASE ... FROM DISK,
' and the query with which SMO's KillAllProcesses finds the sessions in a database. A backup file is a copy of
' the database's SQLite file with a table __backup as its header: the database's name and the backup's date.
Imports Mono.Data.Sqlite

Partial Friend Class Session
    ' Statements about whole databases; False for any other statement.
    Private Function RunServerStatement(t As List(Of Tok), scope As Scope) As Boolean
        Dim rs As New ResultSet()
        If t(0).Is("SELECT") AndAlso t.Exists(Function(x) x.Value.Equals("dm_tran_locks", StringComparison.OrdinalIgnoreCase)) Then
            ' statements run one at a time and commit as they go: no session holds a lock between them
            rs.Columns.Add(New Column With {.Name = "request_session_id", .Type = New SqlType("int")})
        ElseIf t(0).Is("BACKUP") Then
            Dim i = 2
            Dim db = TSql.NameAt(t, i), file = DiskFile(t)
            If Not engine.Exists(db) Then Throw New SqlError(911, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
            Dim started = DateTime.Now
            Try
                ' the file holds one backup: a backup already there is replaced (WITH INIT)
                If IO.File.Exists(file) Then IO.File.Delete(file)
                Using c = engine.Open(db)
                    Rows(c, "VACUUM INTO @p0", file)
                End Using
                Using c As New SqliteConnection("Data Source=" & file)
                    c.Open()
                    Rows(c, "CREATE TABLE __backup (DatabaseName TEXT, BackupStartDate TEXT)")
                    Rows(c, "INSERT INTO __backup VALUES (@p0, @p1)", db, SqlType.DateText(started))
                End Using
            Catch ex As Exception
                Throw New SqlError(3201, "Cannot open backup device '" & file & "'. Operating system error (" & ex.Message & ").")
            End Try
            Return Done(scope)
        ElseIf t(0).Is("RESTORE") AndAlso t(1).Is("HEADERONLY") Then
            Dim header = ReadHeader(DiskFile(t))
            rs.Columns.Add(New Column With {.Name = "DatabaseName", .Type = New SqlType("nvarchar", 128)})
            rs.Columns.Add(New Column With {.Name = "BackupStartDate", .Type = New SqlType("datetime")})
            rs.Rows.Add(header)
        ElseIf t(0).Is("RESTORE") AndAlso t(1).Is("VERIFYONLY") Then
            ReadHeader(DiskFile(t))
            Return Done(scope)
        ElseIf t(0).Is("RESTORE") AndAlso t(1).Is("DATABASE") Then
            Dim i = 2
            Dim db = TSql.NameAt(t, i), file = DiskFile(t)
            ReadHeader(file)
            If Not engine.Exists(db) Then engine.Create(db)
            ' the tables are replaced in the database's own file, so the other sessions in it read the restored rows
            Using c = engine.Open(db)
                Rows(c, "ATTACH DATABASE @p0 AS bak", file)
                Rows(c, "BEGIN")
                For Each row In Rows(c, "SELECT type, name FROM main.sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite%'")
                    Rows(c, "DROP " & CStr(row(0)) & " " & TSql.Quote(CStr(row(1))))
                Next
                For Each row In Rows(c, "SELECT name, sql FROM bak.sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%' AND name <> '__backup'")
                    Rows(c, CStr(row(1)))
                    Rows(c, "INSERT INTO main." & TSql.Quote(CStr(row(0))) & " SELECT * FROM bak." & TSql.Quote(CStr(row(0))))
                Next
                For Each row In Rows(c, "SELECT sql FROM bak.sqlite_master WHERE type IN ('index', 'trigger', 'view') AND sql IS NOT NULL")
                    Rows(c, CStr(row(0)))
                Next
                Rows(c, "COMMIT")
                Rows(c, "DETACH DATABASE bak")
            End Using
            ' WITH STATS = n: a message at each n percent, as SQL Server sends while it restores
            Dim stats = t.FindIndex(Function(x) x.Is("STATS"))
            If stats > 0 AndAlso t(stats + 1).Is("=") Then
                For p = CInt(t(stats + 2).Text) To 100 Step CInt(t(stats + 2).Text)
                    reply.Info(3211, p & " percent processed.")
                Next
            End If
            Return Done(scope)
        Else
            Return False
        End If
        reply.Result(rs)
        reply.Done(DoneToken(scope), If(noCount, -1, rs.Rows.Count), &HC1)
        Return True
    End Function

    Private Function Done(scope As Scope) As Boolean
        reply.Done(DoneToken(scope), -1, 0)
        Return True
    End Function

    ' The file of the first DISK = 'file'.
    Private Shared Function DiskFile(t As List(Of Tok)) As String
        Dim i = t.FindIndex(Function(x) x.Is("DISK"))
        If i < 0 OrElse i + 2 >= t.Count OrElse t(i + 2).Kind <> TokKind.Str Then Throw New SqlError(102, "Incorrect syntax near '" & t(0).Text & "'.")
        Return t(i + 2).Value
    End Function

    ' The header's database name and date; a file that no BACKUP wrote fails.
    Private Shared Function ReadHeader(file As String) As Object()
        If Not IO.File.Exists(file) Then Throw New SqlError(3201, "Cannot open backup device '" & file & "'. Operating system error 2(The system cannot find the file specified.).")
        Try
            Using c As New SqliteConnection("Data Source=" & file)
                c.Open()
                Dim row = Rows(c, "SELECT DatabaseName, BackupStartDate FROM __backup")(0)
                Return {row(0), SqlType.ToDate(row(1))}
            End Using
        Catch ex As Exception
            Throw New SqlError(3241, "The media family on device '" & file & "' is incorrectly formed. SQL Server cannot process this media family.")
        End Try
    End Function

    ' Runs SQLite's own SQL with values @p0, @p1... on a connection; gives the rows.
    Private Shared Function Rows(c As SqliteConnection, sql As String, ParamArray values As Object()) As List(Of Object())
        Dim list As New List(Of Object())
        Using cmd = c.CreateCommand()
            cmd.CommandText = sql
            For k = 0 To values.Length - 1
                cmd.Parameters.Add(New SqliteParameter("@p" & k, values(k)))
            Next
            Using r = cmd.ExecuteReader()
                While r.Read()
                    list.Add(Enumerable.Range(0, r.FieldCount).Select(Function(n) r.GetValue(n)).ToArray())
                End While
            End Using
        End Using
        Return list
    End Function
End Class

Partial Friend Class TdsWriter
    ' An INFO token: a message of severity 0, which the client raises as InfoMessage.
    Sub Info(number As Integer, message As String) Implements IReply.Info
        Token(&HAB, Sub()
                        I32(number) : U8(1) : U8(0) : UsVar(message) : BVar("JALROBEX") : BVar("") : I32(1)
                    End Sub)
    End Sub
End Class
