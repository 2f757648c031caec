' Stand-in for SQL Server: T-SQL text split into tokens and statements, and translated into SQLite's SQL.
Imports System.Text

Friend Enum TokKind
    Word    ' keyword or plain name
    Ident   ' [bracketed] or "quoted" name
    Str     ' 'text' or N'text'
    Num
    Var     ' @name or @@name
    Op      ' punctuation and operators
End Enum

Friend Class Tok
    Public Kind As TokKind
    Public Text As String   ' as written
    Public Value As String  ' a name without brackets, or a string's content

    Sub New(kind As TokKind, text As String, Optional value As String = Nothing)
        Me.Kind = kind : Me.Text = text : Me.Value = If(value, text)
    End Sub

    Function [Is](word As String) As Boolean
        Return (Kind = TokKind.Word OrElse Kind = TokKind.Op) AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    ReadOnly Property IsName As Boolean
        Get
            Return Kind = TokKind.Word OrElse Kind = TokKind.Ident
        End Get
    End Property
End Class

' A statement: plain tokens, a BEGIN...END block (Body), or IF Cond Body ELSE ElseBody.
Friend Class Stmt
    Public Toks As List(Of Tok)
    Public Cond As List(Of Tok)
    Public Body As List(Of Stmt)
    Public ElseBody As List(Of Stmt)
End Class

Friend Module TSql
    ' Words that begin a statement when met outside parentheses.
    Private ReadOnly Starters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DECLARE", "IF", "ELSE", "BEGIN", "END", "RETURN", "EXEC",
        "EXECUTE", "CREATE", "DROP", "ALTER", "USE", "PRINT", "COMMIT", "ROLLBACK"}

    ' T-SQL functions written differently in SQLite: name -> SQLite name. Functions SQLite lacks are
    ' registered in Functions.vb.
    Friend ReadOnly FunctionNames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"ISNULL", "ifnull"}, {"LEN", "length"}, {"RIGHT", "tsql_right"}}

    Function Tokenize(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim start = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then sb.Append(close) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                toks.Add(New Tok(TokKind.Ident, sql.Substring(start, i - start), sb.ToString()))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                toks.Add(New Tok(TokKind.Str, sql.Substring(start, i - start), sb.ToString()))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "."c OrElse
                        ((sql(i) = "+"c OrElse sql(i) = "-"c) AndAlso (sql(i - 1) = "e"c OrElse sql(i - 1) = "E"c)))
                    i += 1
                End While
                toks.Add(New Tok(TokKind.Num, sql.Substring(start, i - start)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".IndexOf(sql(i)) >= 0) : i += 1 : End While
                toks.Add(New Tok(If(c = "@"c, TokKind.Var, TokKind.Word), sql.Substring(start, i - start)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                i += If(two = ">=" OrElse two = "<=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||", 2, 1)
                toks.Add(New Tok(TokKind.Op, sql.Substring(start, i - start)))
            End If
        End While
        Return toks
    End Function

    Function Parse(sql As String) As List(Of Stmt)
        Dim p As New Parser With {.T = Tokenize(sql)}
        Return p.Block(False)
    End Function

    Private Class Parser
        Public T As List(Of Tok)
        Public Pos As Integer

        Function Peek(Optional ahead As Integer = 0) As Tok
            Return If(Pos + ahead < T.Count, T(Pos + ahead), New Tok(TokKind.Op, ""))
        End Function

        Function Block(untilEnd As Boolean) As List(Of Stmt)
            Dim list As New List(Of Stmt)
            While Pos < T.Count
                If Peek().Is(";") Then Pos += 1 : Continue While
                If untilEnd AndAlso Peek().Is("END") Then Pos += 1 : Exit While
                list.Add(Statement())
            End While
            Return list
        End Function

        Function Statement() As Stmt
            Dim s As New Stmt
            If Peek().Is("BEGIN") AndAlso Not (Peek(1).Is("TRAN") OrElse Peek(1).Is("TRANSACTION")) Then
                Pos += 1
                s.Body = Block(True)
            ElseIf Peek().Is("IF") Then
                Pos += 1
                s.Cond = Plain()
                s.Body = New List(Of Stmt) From {Statement()}
                While Peek().Is(";") : Pos += 1 : End While
                If Peek().Is("ELSE") Then Pos += 1 : s.ElseBody = New List(Of Stmt) From {Statement()}
            ElseIf Peek().Is("CREATE") AndAlso (Peek(1).Is("PROC") OrElse Peek(1).Is("PROCEDURE") OrElse Peek(1).Is("VIEW")) Then
                s.Toks = T.GetRange(Pos, T.Count - Pos) ' the rest of the batch, as T-SQL wants
                Pos = T.Count
            Else
                s.Toks = Plain()
            End If
            Return s
        End Function

        ' Tokens up to the start of the next statement.
        Function Plain() As List(Of Tok)
            Dim list As New List(Of Tok)
            Dim depth = 0, caseDepth = 0
            While Pos < T.Count
                Dim tk = T(Pos)
                If depth = 0 AndAlso caseDepth = 0 AndAlso list.Count > 0 Then
                    If tk.Is(";") Then Exit While
                    ' Only the words in Starters end a statement without a semicolon, so a
                    ' statement that opens with another word, such as WHILE or TRUNCATE, is taken
                    ' into the statement before it, where T-SQL starts a new one.
                    If tk.Kind = TokKind.Word AndAlso Starters.Contains(tk.Text) AndAlso Not Continues(list, tk) Then Exit While
                End If
                If tk.Is("(") Then depth += 1
                If tk.Is(")") Then depth -= 1
                If tk.Is("CASE") Then caseDepth += 1
                If tk.Is("END") AndAlso caseDepth > 0 Then caseDepth -= 1
                list.Add(tk)
                Pos += 1
            End While
            Return list
        End Function

        ' Whether a statement word continues the statement so far (INSERT ... SELECT, UPDATE ... SET,
        ' UNION SELECT, ON DELETE ...).
        Private Shared Function Continues(list As List(Of Tok), tk As Tok) As Boolean
            Dim first = list(0), prev = list(list.Count - 1)
            If prev.Is("UNION") OrElse prev.Is("ALL") OrElse prev.Is("EXCEPT") OrElse prev.Is("INTERSECT") OrElse prev.Is("ON") Then Return True
            If tk.Is("SELECT") Then Return first.Is("INSERT") AndAlso Not list.Exists(Function(x) x.Is("SELECT") OrElse x.Is("VALUES"))
            If tk.Is("SET") Then Return first.Is("UPDATE") AndAlso Not list.Exists(Function(x) x.Is("SET"))
            Return False
        End Function
    End Class

    ' Splits tokens at the commas outside parentheses.
    Function SplitCommas(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim parts As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim depth = 0
        For Each tk In toks
            If tk.Is("(") Then depth += 1
            If tk.Is(")") Then depth -= 1
            If depth = 0 AndAlso tk.Is(",") Then parts.Add(New List(Of Tok)) Else parts(parts.Count - 1).Add(tk)
        Next
        Return parts
    End Function

    ' Drops the schema from a multi-part name starting at toks(i): db.dbo.x, dbo.x -> x. Returns the index of the name.
    Function SkipSchema(toks As List(Of Tok), i As Integer) As Integer
        Dim isDbo = Function(k As Integer) k + 2 < toks.Count AndAlso toks(k).IsName AndAlso toks(k + 1).Is(".") AndAlso
                                           toks(k).Value.Equals("dbo", StringComparison.OrdinalIgnoreCase)
        If isDbo(i) Then Return i + 2
        If toks(i).IsName AndAlso i + 1 < toks.Count AndAlso toks(i + 1).Is(".") AndAlso isDbo(i + 2) Then Return i + 4
        Return i
    End Function

    ' The name at toks(i) with its schema dropped, e.g. [dbo].[Users] -> Users.
    Function NameAt(toks As List(Of Tok), ByRef i As Integer) As String
        i = SkipSchema(toks, i)
        Dim name = toks(i).Value
        i += 1
        Return name
    End Function

    Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    ' SCOPE_IDENTITY() and @@IDENTITY: both give the session's last identity value.
    Function IsIdentity(tk As Tok) As Boolean
        ' SQL Server keeps the two apart, since @@IDENTITY also sees values inserted by triggers
        ' while SCOPE_IDENTITY() sees only the current scope; here both map to the same value.
        Return tk.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) OrElse tk.Text.Equals("SCOPE_IDENTITY", StringComparison.OrdinalIgnoreCase)
    End Function

    ' The index of a word outside parentheses, from start; -1 if none.
    Function TopLevel(toks As List(Of Tok), word As String, start As Integer) As Integer
        Dim depth = 0
        For i = start To toks.Count - 1
            If toks(i).Is("(") Then depth += 1
            If toks(i).Is(")") Then depth -= 1
            If depth = 0 AndAlso toks(i).Is(word) Then Return i
        Next
        Return -1
    End Function

    ' Translates the tokens of a T-SQL statement or expression into SQLite's SQL.
    Function Translate(toks As List(Of Tok)) As String
        Dim sb As New StringBuilder()
        Dim depth = 0
        Dim topAt As New Dictionary(Of Integer, String)   ' TOP n of the SELECT open at each parenthesis depth
        Dim i = 0
        While i < toks.Count
            Dim tk = toks(i)
            Dim j = SkipSchema(toks, i)
            If j <> i AndAlso (i = 0 OrElse Not toks(i - 1).Is(".")) Then i = j : Continue While
            Dim nextTok = If(i + 1 < toks.Count, toks(i + 1), Nothing)
            Dim isCall = nextTok IsNot Nothing AndAlso nextTok.Is("(")
            Select Case tk.Kind
                Case TokKind.Ident
                    sb.Append(Quote(tk.Value))
                Case TokKind.Str
                    sb.Append("'").Append(tk.Value.Replace("'", "''")).Append("'")
                Case TokKind.Var
                    If IsIdentity(tk) Then sb.Append("@__identity") Else sb.Append(tk.Text.ToLowerInvariant())
                Case TokKind.Op
                    If tk.Is("(") Then depth += 1
                    If tk.Is(")") Then
                        If topAt.ContainsKey(depth) Then sb.Append(" LIMIT ").Append(topAt(depth)) : topAt.Remove(depth)
                        depth -= 1
                    End If
                    sb.Append(tk.Text)
                Case Else
                    If tk.Is("TOP") AndAlso i > 0 AndAlso (toks(i - 1).Is("SELECT") OrElse toks(i - 1).Is("DISTINCT")) Then
                        ' TOP n / TOP (n) becomes LIMIT n at the end of this SELECT
                        If toks(i + 1).Is("(") Then topAt(depth) = toks(i + 2).Text : i += 4 Else topAt(depth) = toks(i + 1).Text : i += 2
                        Continue While
                    ElseIf isCall AndAlso (tk.Is("DATEDIFF") OrElse tk.Is("DATEADD")) Then
                        ' the date part is a bare word in T-SQL and a string for the registered function
                        sb.Append(tk.Text.ToLowerInvariant()).Append("('").Append(toks(i + 2).Text.ToLowerInvariant()).Append("'")
                        i += 3
                        Continue While
                    ElseIf IsIdentity(tk) AndAlso isCall Then
                        sb.Append("@__identity ")     ' the session binds the last identity value
                        i += 3
                        Continue While
                    ElseIf isCall AndAlso FunctionNames.ContainsKey(tk.Text) Then
                        ' LEN ignores trailing spaces in SQL Server, while SQLite's length counts
                        ' them. ISNULL there returns the type of its first argument, which ifnull
                        ' does not.
                        sb.Append(FunctionNames(tk.Text))
                    Else
                        sb.Append(tk.Text)
                    End If
            End Select
            sb.Append(" ")
            i += 1
        End While
        If topAt.ContainsKey(0) Then sb.Append(" LIMIT ").Append(topAt(0))
        Return sb.ToString()
    End Function
End Module
