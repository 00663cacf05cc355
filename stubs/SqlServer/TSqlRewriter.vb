' Stand-in for SQL Server: turns the T-SQL the module sends into PostgreSQL (tokens, statements, rewrite)
Imports System.Text
Imports System.Text.RegularExpressions

Public Enum TokKind
    Word    ' identifier or keyword, also @var, @@x, #temp
    Quoted  ' "identifier" in PostgreSQL form
    Str     ' 'literal' (N prefix dropped)
    Num
    Sym
    Raw     ' text produced by the rewrite, emitted as is
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Space As Boolean = True

    Public Sub New(kind As TokKind, text As String, Optional space As Boolean = True)
        Me.Kind = kind : Me.Text = text : Me.Space = space
    End Sub

    Public Function IsWord(ParamArray words() As String) As Boolean
        If Kind <> TokKind.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsSym(s As String) As Boolean
        Return Kind = TokKind.Sym AndAlso Text = s
    End Function

    Public ReadOnly Property IsVar As Boolean
        Get
            Return Kind = TokKind.Word AndAlso Text.StartsWith("@") AndAlso Not Text.StartsWith("@@")
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public NotInheritable Class TSqlRewriter
    Private Shared ReadOnly Starts As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "DECLARE", "SET", "EXEC", "EXECUTE", "CREATE", "ALTER", "DROP", "USE",
        "TRUNCATE", "PRINT", "IF", "BEGIN", "COMMIT", "ROLLBACK", "WITH", "MERGE", "RETURN"}
    ' Words PostgreSQL reserves: a [bracketed] name spelled like one stays quoted
    Private Shared ReadOnly PgReserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "all", "analyse", "analyze", "and", "any", "array", "as", "asc", "asymmetric", "both", "case", "cast", "check", "collate",
        "column", "constraint", "create", "current_date", "current_role", "current_time", "current_timestamp", "current_user",
        "default", "deferrable", "desc", "distinct", "do", "else", "end", "except", "false", "fetch", "for", "foreign", "from",
        "grant", "group", "having", "in", "initially", "intersect", "into", "lateral", "leading", "limit", "localtime",
        "localtimestamp", "not", "null", "offset", "on", "only", "or", "order", "placing", "primary", "references", "returning",
        "select", "session_user", "some", "symmetric", "table", "then", "to", "trailing", "true", "union", "unique", "user",
        "using", "variadic", "when", "where", "window", "with", "authorization", "binary", "collation", "concurrently", "cross",
        "freeze", "full", "ilike", "inner", "is", "join", "left", "like", "natural", "outer", "right", "similar", "verbose"}
    Private Shared ReadOnly Hints As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "NOLOCK", "READUNCOMMITTED", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "PAGLOCK", "TABLOCK", "TABLOCKX", "XLOCK",
        "NOWAIT", "READCOMMITTED", "REPEATABLEREAD", "SERIALIZABLE", "INDEX", "FORCESEEK"}

    ''' <summary>The whole T-SQL text as PostgreSQL statements (joined with ";"), @names as $1, $2... per statement.</summary>
    Public Shared Function Rewrite(sql As String) As String
        Dim out As New List(Of String)
        For Each st In Split(Tokenize(sql))
            Dim names As New List(Of String)
            out.Add(Render(RewriteTokens(st), Function(v) ParamRef(names, v)))
        Next
        Return String.Join(";" & vbLf, out)
    End Function

    Public Shared Function ParamRef(names As List(Of String), v As String) As String
        Dim i = names.FindIndex(Function(n) String.Equals(n, v, StringComparison.OrdinalIgnoreCase))
        If i < 0 Then names.Add(v) : i = names.Count - 1
        Return "$" & (i + 1).ToString()
    End Function

    ' ---------------------------------------------------------------- tokens
    Public Shared Function Tokenize(sql As String) As List(Of Tok)
        Dim list As New List(Of Tok)
        Dim i = 0, n = sql.Length, sp = False
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                sp = True : i += 1 : Continue While
            End If
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ControlChars.Lf
                    i += 1
                End While
                sp = True : Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim level = 0
                Do
                    If sql(i) = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                        level += 1 : i += 2
                    ElseIf sql(i) = "*"c AndAlso i + 1 < n AndAlso sql(i + 1) = "/"c Then
                        level -= 1 : i += 2
                    Else
                        i += 1
                    End If
                Loop While level > 0 AndAlso i < n
                sp = True : Continue While
            End If
            Dim t As Tok
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim j = i + 1
                Do While j < n
                    If sql(j) = "'"c Then
                        If j + 1 < n AndAlso sql(j + 1) = "'"c Then j += 2 : Continue Do
                        Exit Do
                    End If
                    j += 1
                Loop
                t = New Tok(TokKind.Str, sql.Substring(i, Math.Min(j + 1, n) - i))
                i = j + 1
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                Dim j = i + 1
                Do While j < n
                    If sql(j) = close Then
                        If j + 1 < n AndAlso sql(j + 1) = close Then sb.Append(close) : j += 2 : Continue Do
                        Exit Do
                    End If
                    sb.Append(sql(j)) : j += 1
                Loop
                t = Ident(sb.ToString(), True)
                i = j + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim m = Regex.Match(sql.Substring(i), "^(0x[0-9A-Fa-f]*|\d*\.?\d+([eE][+-]?\d+)?|\d+\.)")
                If m.Value.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
                    t = New Tok(TokKind.Raw, "'\x" & m.Value.Substring(2) & "'::bytea")
                Else
                    t = New Tok(TokKind.Num, m.Value)
                End If
                i += m.Length
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
                    j += 1
                End While
                Dim w = sql.Substring(i, j - i)
                t = If(c = "@"c OrElse c = "#"c, New Tok(TokKind.Word, w), Ident(w, False))
                i = j
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "::" Then
                    t = New Tok(TokKind.Sym, two) : i += 2
                Else
                    t = New Tok(TokKind.Sym, c.ToString()) : i += 1
                End If
            End If
            t.Space = sp
            list.Add(t)
            sp = False
        End While
        Return list
    End Function

    ''' <summary>A name as PostgreSQL should see it: plain ASCII names stay unquoted (they fold to lower case), others quoted in lower case.</summary>
    Private Shared Function Ident(name As String, bracketed As Boolean) As Tok
        If Regex.IsMatch(name, "^[A-Za-z_][A-Za-z0-9_$]*$") AndAlso Not (bracketed AndAlso PgReserved.Contains(name)) Then
            Return New Tok(TokKind.Word, name)
        End If
        Dim lower = New String(name.Select(Function(ch) If(ch >= "A"c AndAlso ch <= "Z"c, Char.ToLowerInvariant(ch), ch)).ToArray())
        Return New Tok(TokKind.Quoted, """" & lower.Replace("""", """""") & """")
    End Function

    Public Shared Function Render(toks As IList(Of Tok), Optional param As Func(Of String, String) = Nothing) As String
        Dim sb As New StringBuilder
        Dim prev As Tok = Nothing
        For Each t In toks
            Dim text = t.Text
            If t.IsVar AndAlso param IsNot Nothing Then text = param(text)
            If prev IsNot Nothing AndAlso (t.Space OrElse (IsAtom(prev) AndAlso IsAtom(t))) Then sb.Append(" "c)
            sb.Append(text)
            prev = t
        Next
        Return sb.ToString()
    End Function

    Private Shared Function IsAtom(t As Tok) As Boolean
        Return t.Kind <> TokKind.Sym
    End Function

    ' ---------------------------------------------------------------- statements
    ''' <summary>Splits a batch into statements: at ";" and where a new statement keyword starts at the top level.</summary>
    Public Shared Function Split(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0, wholeRest = False
        For i = 0 To toks.Count - 1
            Dim t = toks(i)
            If wholeRest Then cur.Add(t) : Continue For
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t.IsSym(";") Then
                If cur.Count > 0 Then result.Add(cur)
                cur = New List(Of Tok) : Continue For
            End If
            If depth = 0 AndAlso cur.Count > 0 AndAlso StartsStatement(cur, toks, i) Then
                result.Add(cur) : cur = New List(Of Tok)
            End If
            cur.Add(t)
            ' CREATE PROCEDURE / FUNCTION / VIEW / TRIGGER take the rest of the batch
            If cur.Count <= 4 AndAlso cur(0).IsWord("CREATE", "ALTER") AndAlso t.IsWord("PROCEDURE", "PROC", "FUNCTION", "VIEW", "TRIGGER") Then wholeRest = True
        Next
        If cur.Count > 0 Then result.Add(cur)
        Return result
    End Function

    Private Shared Function StartsStatement(cur As List(Of Tok), toks As List(Of Tok), i As Integer) As Boolean
        Dim t = toks(i)
        If t.Kind <> TokKind.Word OrElse Not Starts.Contains(t.Text) Then Return False
        Dim prev = toks(i - 1)
        Dim first = cur(0)
        If prev.IsSym(".") OrElse first.IsWord("MERGE", "GRANT") Then Return False
        If prev.IsWord("ON") AndAlso t.IsWord("DELETE", "UPDATE") Then Return False
        If prev.IsWord("DELETE", "UPDATE") AndAlso t.IsWord("SET") Then Return False
        If first.IsWord("ALTER") AndAlso t.IsWord("DROP", "ALTER", "SET", "WITH") Then Return False
        If t.IsWord("IF") AndAlso prev.IsWord("TABLE", "VIEW", "PROCEDURE", "PROC", "FUNCTION", "INDEX", "SCHEMA", "DATABASE", "TRIGGER", "COLUMN", "CONSTRAINT", "SEQUENCE", "TYPE") Then Return False
        Select Case t.Text.ToUpperInvariant()
            Case "SELECT", "EXEC", "EXECUTE"
                If prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then Return False
                If first.IsWord("INSERT") AndAlso Not HasTopLevel(cur, "VALUES", "SELECT", "EXEC", "EXECUTE") Then Return False
                If first.IsWord("WITH") AndAlso Not HasTopLevel(cur, "SELECT", "INSERT", "UPDATE", "DELETE") Then Return False
                If first.IsWord("DECLARE") AndAlso HasTopLevel(cur, "CURSOR") Then Return False
            Case "INSERT", "UPDATE", "DELETE"
                If first.IsWord("WITH") AndAlso Not HasTopLevel(cur, "SELECT", "INSERT", "UPDATE", "DELETE") Then Return False
            Case "SET"
                If first.IsWord("UPDATE") AndAlso Not HasTopLevel(cur, "SET") Then Return False
            Case "WITH"
                If i + 2 >= toks.Count OrElse toks(i + 1).Kind = TokKind.Sym Then Return False
                If Not (toks(i + 2).IsWord("AS") OrElse toks(i + 2).IsSym("(")) Then Return False
            Case "BEGIN"
                Return i + 1 < toks.Count AndAlso toks(i + 1).IsWord("TRAN", "TRANSACTION")
        End Select
        Return True
    End Function

    Private Shared Function HasTopLevel(toks As List(Of Tok), ParamArray words() As String) As Boolean
        Dim depth = 0
        For Each t In toks
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t.IsWord(words) Then Return True
        Next
        Return False
    End Function

    ''' <summary>Index of the ")" matching the "(" at index open.</summary>
    Public Shared Function Matching(toks As IList(Of Tok), open As Integer) As Integer
        Dim depth = 0
        For i = open To toks.Count - 1
            If toks(i).IsSym("(") Then depth += 1
            If toks(i).IsSym(")") Then
                depth -= 1
                If depth = 0 Then Return i
            End If
        Next
        Return toks.Count - 1
    End Function

    ''' <summary>Splits toks(from..to) at top-level commas.</summary>
    Public Shared Function SplitList(toks As IList(Of Tok), from As Integer, [to] As Integer) As List(Of List(Of Tok))
        Dim items As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim depth = 0
        For i = from To [to]
            Dim t = toks(i)
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t.IsSym(",") Then items.Add(New List(Of Tok)) : Continue For
            items(items.Count - 1).Add(t)
        Next
        Return items
    End Function

    ' ---------------------------------------------------------------- types
    ''' <summary>A T-SQL type as PostgreSQL spells it.</summary>
    Public Shared Function MapType(name As String, args As List(Of String)) As String
        Dim a = If(args.Count > 0, "(" & String.Join(",", args) & ")", "")
        Dim isMax = args.Count = 1 AndAlso args(0).Equals("max", StringComparison.OrdinalIgnoreCase)
        Select Case name.ToLowerInvariant()
            Case "bit" : Return "boolean"
            ' tinyint becomes smallint, which also accepts negative values and values above 255
            ' that SQL Server's tinyint rejects.
            Case "tinyint" : Return "smallint"
            Case "money" : Return "numeric(19,4)"
            Case "smallmoney" : Return "numeric(10,4)"
            Case "float" : Return If(args.Count = 1 AndAlso Val(args(0)) <= 24, "real", "double precision")
            Case "decimal", "numeric", "dec" : Return "numeric" & If(args.Count = 0, "(18,0)", a)
            ' A varchar or nvarchar with no length becomes unbounded varchar here. SQL Server
            ' gives such a declaration length 1, or 30 inside CAST or CONVERT.
            Case "nvarchar", "varchar" : Return If(isMax, "text", "varchar" & a)
            Case "nchar", "char", "character" : Return "char" & a
            Case "ntext", "text", "sql_variant" : Return "text"
            Case "sysname" : Return "varchar(128)"
            ' SQL Server's datetime stores time in steps of about 3.33 ms (.000, .003, .007).
            ' timestamp(3) keeps any millisecond, so stored values can differ from SQL Server's in
            ' the last digit.
            Case "datetime" : Return "timestamp(3)"
            ' smalldatetime in SQL Server is accurate to the minute. timestamp(0) keeps seconds,
            ' so they are not rounded away as SQL Server would round them.
            Case "smalldatetime" : Return "timestamp(0)"
            Case "datetime2" : Return "timestamp" & a
            ' timestamptz does not keep the offset the way datetimeoffset does. PostgreSQL
            ' normalizes the value to UTC, so the offset written in the value is not stored.
            Case "datetimeoffset" : Return "timestamptz" & a
            ' rowversion becomes plain bytea. PostgreSQL does not fill it in or change it on each
            ' row update, as SQL Server does for a rowversion column.
            Case "image", "varbinary", "binary", "rowversion" : Return "bytea"
            Case "uniqueidentifier" : Return "uuid"
            Case Else : Return name.ToLowerInvariant() & a
        End Select
    End Function

    ''' <summary>Replaces the type that starts at index i (name and optional "(args)") with its PostgreSQL spelling.</summary>
    Private Shared Function ReplaceType(toks As List(Of Tok), i As Integer) As String
        If i >= toks.Count OrElse toks(i).Kind <> TokKind.Word Then Return Nothing
        Dim args As New List(Of String)
        Dim last = i
        If i + 1 < toks.Count AndAlso toks(i + 1).IsSym("(") Then
            last = Matching(toks, i + 1)
            For Each item In SplitList(toks, i + 2, last - 1)
                args.Add(Render(item))
            Next
        End If
        Dim mapped = MapType(toks(i).Text, args)
        Dim sp = toks(i).Space
        toks.RemoveRange(i, last - i + 1)
        toks.Insert(i, New Tok(TokKind.Raw, mapped, sp))
        Return mapped
    End Function

    ''' <summary>Parses a type at index i without changing toks; returns the PostgreSQL type and the index after it.</summary>
    Public Shared Function ReadType(toks As List(Of Tok), i As Integer, ByRef after As Integer) As String
        Dim copy = toks.GetRange(i, toks.Count - i)
        Dim before = copy.Count
        Dim mapped = ReplaceType(copy, 0)
        after = i + (before - copy.Count) + 1
        Return mapped
    End Function

    ' ---------------------------------------------------------------- the rewrite
    ''' <summary>Rewrites one statement. columnTypes (optional) gives the column types of a table, for '' into datetime columns.</summary>
    Public Shared Function RewriteTokens(src As List(Of Tok), Optional columnTypes As Func(Of String, IDictionary(Of String, String)) = Nothing) As List(Of Tok)
        Dim t As New List(Of Tok)(src)
        NormalizeNames(t)
        RemoveHints(t)
        TempTables(t)
        If t.Count > 1 AndAlso t(0).IsWord("CREATE") AndAlso (t(1).IsWord("TABLE") OrElse (t(1).Text = "TEMP" AndAlso t(2).IsWord("TABLE"))) Then CreateTable(t)
        If t.Count > 1 AndAlso (t(0).IsWord("ALTER") AndAlso t(1).IsWord("TABLE") OrElse t(0).IsWord("CREATE") AndAlso HasTopLevel(t, "INDEX")) Then CleanConstraint(t, 0, t.Count - 1)
        If t.Count > 1 AndAlso t(0).IsWord("ALTER") AndAlso t(1).IsWord("TABLE") Then AlterTable(t)
        Functions(t)
        Words(t)
        Apply(t)
        OrderByNulls(t)
        Top(t)
        If columnTypes IsNot Nothing Then DateTargets(t, columnTypes)
        Return t
    End Function

    ''' <summary>db..t and db.dbo.t become db.t; dbo.t becomes t; database names fold to lower case.</summary>
    Public Shared Sub NormalizeNames(t As List(Of Tok))
        Dim i = 0
        While i < t.Count
            If t(i).IsSym(".") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsSym(".") AndAlso i > 0 Then
                t.RemoveAt(i + 1)
            ElseIf t(i).IsWord("dbo") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsSym(".") Then
                If i > 0 AndAlso t(i - 1).IsSym(".") Then
                    t.RemoveRange(i, 2)
                Else
                    Dim sp = t(i).Space
                    t.RemoveRange(i, 2)
                    If i < t.Count Then t(i).Space = sp
                End If
                Continue While
            End If
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Table hints such as NOLOCK, UPDLOCK or HOLDLOCK, and any OPTION (...) query hint, are
    ''' removed rather than honoured. Reads and locks then follow PostgreSQL's own rules, whereas
    ''' SQL Server would read uncommitted rows under NOLOCK or take the requested locks.
    ''' </summary>
    Private Shared Sub RemoveHints(t As List(Of Tok))
        Dim i = 0
        While i < t.Count
            If t(i).IsSym("(") AndAlso i + 1 < t.Count AndAlso t(i + 1).Kind = TokKind.Word AndAlso Hints.Contains(t(i + 1).Text) Then
                Dim close = Matching(t, i)
                Dim start = If(i > 0 AndAlso t(i - 1).IsWord("WITH"), i - 1, i)
                If start = i AndAlso Not t(i + 1).IsWord("NOLOCK", "READUNCOMMITTED") Then i += 1 : Continue While
                t.RemoveRange(start, close - start + 1)
                i = start
                Continue While
            End If
            If t(i).IsWord("OPTION") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsSym("(") Then
                t.RemoveRange(i, Matching(t, i + 1) - i + 1)
                Continue While
            End If
            i += 1
        End While
    End Sub

    ''' <summary>#x becomes the temporary table tmp_x.</summary>
    Private Shared Sub TempTables(t As List(Of Tok))
        Dim i = -1
        While i + 1 < t.Count
            i += 1
            If t(i).Kind = TokKind.Word AndAlso t(i).Text.StartsWith("#") Then
                Dim name = "tmp_" & t(i).Text.TrimStart("#"c)
                If i > 0 AndAlso t(i - 1).IsWord("TABLE") AndAlso i > 1 AndAlso t(i - 2).IsWord("CREATE") Then
                    t.Insert(i - 1, New Tok(TokKind.Raw, "TEMP"))
                    t(i + 1) = New Tok(TokKind.Word, name, t(i + 1).Space)
                ElseIf i > 0 AndAlso t(i - 1).IsWord("INTO") AndAlso t(0).IsWord("SELECT") Then
                    t(i) = New Tok(TokKind.Raw, "TEMP " & name, t(i).Space)
                Else
                    t(i) = New Tok(TokKind.Word, name, t(i).Space)
                End If
            End If
        End While
    End Sub

    Private Shared Sub CreateTable(t As List(Of Tok))
        Dim open = t.FindIndex(Function(x) x.IsSym("("))
        If open < 0 Then Return
        Dim close = Matching(t, open)
        Dim items = SplitList(t, open + 1, close - 1)
        Dim body As New List(Of Tok)
        For Each item In items
            If item.Count = 0 OrElse item(0).IsWord("INDEX") Then Continue For
            If item(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                CleanConstraint(item, 0, item.Count - 1)
            Else
                If item.Count > 1 AndAlso Not item(1).IsWord("AS") Then ReplaceType(item, 1)
                CleanConstraint(item, 2, item.Count - 1)
            End If
            If body.Count > 0 Then body.Add(New Tok(TokKind.Sym, ",", False))
            body.AddRange(item)
        Next
        Dim head = t.GetRange(0, open + 1)
        t.Clear()
        t.AddRange(head)
        t.AddRange(body)
        t.Add(New Tok(TokKind.Sym, ")", False))
    End Sub

    ''' <summary>Removes what PostgreSQL has no use for in table and index definitions; IDENTITY becomes an identity column.</summary>
    Private Shared Sub CleanConstraint(t As List(Of Tok), from As Integer, [to] As Integer)
        Dim i = from
        Dim keyList = False
        While i < t.Count AndAlso i <= [to]
            Dim x = t(i)
            If x.IsWord("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE") Then
                t.RemoveAt(i) : [to] -= 1 : Continue While
            End If
            If x.IsWord("NOT") AndAlso i + 2 < t.Count AndAlso t(i + 1).IsWord("FOR") AndAlso t(i + 2).IsWord("REPLICATION") Then
                t.RemoveRange(i, 3) : [to] -= 3 : Continue While
            End If
            If x.IsWord("COLLATE") OrElse x.IsWord("TEXTIMAGE_ON") OrElse (x.IsWord("ON") AndAlso i + 1 < t.Count AndAlso IsName(t(i + 1), "primary") AndAlso Not (i + 2 < t.Count AndAlso t(i + 2).IsWord("KEY"))) Then
                t.RemoveRange(i, Math.Min(2, t.Count - i)) : [to] -= 2 : Continue While
            End If
            If x.IsWord("WITH") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsSym("(") Then
                Dim c = Matching(t, i + 1)
                t.RemoveRange(i, c - i + 1) : [to] -= c - i + 1 : Continue While
            End If
            ' WITH CHECK and WITH NOCHECK are dropped, so PostgreSQL validates existing rows when
            ' the constraint is added. After WITH NOCHECK, SQL Server would leave those rows
            ' unchecked.
            If x.IsWord("WITH") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsWord("CHECK", "NOCHECK") Then
                t.RemoveRange(i, 2) : [to] -= 2 : Continue While
            End If
            If x.IsWord("IDENTITY") Then
                ' IDENTITY maps to BY DEFAULT, so explicit values can be inserted into the column
                ' at any time. SQL Server rejects them unless IDENTITY_INSERT is ON for the table.
                Dim text = "GENERATED BY DEFAULT AS IDENTITY"
                Dim last = i
                If i + 1 < t.Count AndAlso t(i + 1).IsSym("(") Then
                    last = Matching(t, i + 1)
                    Dim args = SplitList(t, i + 2, last - 1)
                    If args.Count = 2 Then text &= " (START WITH " & Render(args(0)) & " INCREMENT BY " & Render(args(1)) & ")"
                End If
                t.RemoveRange(i, last - i + 1) : [to] -= last - i
                t.Insert(i, New Tok(TokKind.Raw, text))
            End If
            If x.IsWord("KEY", "UNIQUE") Then keyList = True
            If keyList AndAlso x.IsSym(")") Then keyList = False
            If keyList AndAlso x.IsWord("ASC", "DESC") Then
                t.RemoveAt(i) : [to] -= 1 : Continue While
            End If
            i += 1
        End While
    End Sub

    Private Shared Function IsName(x As Tok, name As String) As Boolean
        Return String.Equals(x.Text.Trim(""""c), name, StringComparison.OrdinalIgnoreCase) AndAlso (x.Kind = TokKind.Word OrElse x.Kind = TokKind.Quoted)
    End Function

    Private Shared Sub AlterTable(t As List(Of Tok))
        ' ALTER TABLE x ADD [CONSTRAINT n] DEFAULT (v) FOR col  ->  ALTER TABLE x ALTER COLUMN col SET DEFAULT v
        Dim def = t.FindIndex(Function(x) x.IsWord("DEFAULT"))
        Dim forAt = t.FindIndex(Function(x) x.IsWord("FOR"))
        Dim add = t.FindIndex(Function(x) x.IsWord("ADD"))
        If def > 0 AndAlso forAt > def AndAlso add > 0 AndAlso forAt + 1 < t.Count Then
            Dim value = t.GetRange(def + 1, forAt - def - 1)
            Dim col = t(forAt + 1)
            Dim head = t.GetRange(0, add)
            t.Clear()
            t.AddRange(head)
            t.Add(New Tok(TokKind.Raw, "ALTER COLUMN"))
            t.Add(col)
            t.Add(New Tok(TokKind.Raw, "SET DEFAULT"))
            t.AddRange(value)
        ElseIf add > 0 AndAlso add + 2 < t.Count AndAlso Not t(add + 1).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
            ReplaceType(t, add + 2)
        End If
        Dim alterCol = t.FindIndex(2, Function(x) x.IsWord("COLUMN"))
        If alterCol > 0 AndAlso t(alterCol - 1).IsWord("ALTER") AndAlso alterCol + 2 < t.Count AndAlso Not t(alterCol + 2).IsWord("SET", "DROP") Then
            t.Insert(alterCol + 2, New Tok(TokKind.Raw, "TYPE"))
            ReplaceType(t, alterCol + 3)
            ' After ALTER COLUMN, a NULL or NOT NULL following the new type is cut off, together
            ' with every token after it, so the column's nullability stays as it was. SQL Server's
            ' ALTER COLUMN sets nullability from that clause.
            Dim nn = t.FindIndex(alterCol, Function(x) x.IsWord("NOT", "NULL"))
            If nn > 0 Then t.RemoveRange(nn, t.Count - nn)
        End If
    End Sub

    Private Shared ReadOnly DateStyles As New Dictionary(Of String, String) From {
        {"101", "MM/DD/YYYY"}, {"102", "YYYY.MM.DD"}, {"103", "DD/MM/YYYY"}, {"104", "DD.MM.YYYY"}, {"105", "DD-MM-YYYY"},
        {"106", "DD Mon YYYY"}, {"108", "HH24:MI:SS"}, {"8", "HH24:MI:SS"}, {"110", "MM-DD-YYYY"}, {"111", "YYYY/MM/DD"},
        {"112", "YYYYMMDD"}, {"120", "YYYY-MM-DD HH24:MI:SS"}, {"20", "YYYY-MM-DD HH24:MI:SS"},
        {"121", "YYYY-MM-DD HH24:MI:SS.MS"}, {"21", "YYYY-MM-DD HH24:MI:SS.MS"}, {"23", "YYYY-MM-DD"},
        {"126", "YYYY-MM-DD""T""HH24:MI:SS.MS"}}

    ''' <summary>CAST/CONVERT types, DATEADD-style date parts, COUNT as int, @@IDENTITY; right to left so inner calls go first.</summary>
    Private Shared Sub Functions(t As List(Of Tok))
        For i = t.Count - 2 To 0 Step -1
            If t(i).Kind <> TokKind.Word OrElse Not t(i + 1).IsSym("(") OrElse (i > 0 AndAlso t(i - 1).IsSym(".")) Then Continue For
            Dim name = t(i).Text.ToUpperInvariant()
            Select Case name
                Case "CAST", "TRY_CAST"
                    Dim close = Matching(t, i + 1)
                    Dim depth = 0, asAt = -1
                    For k = i + 1 To close
                        If t(k).IsSym("(") Then depth += 1
                        If t(k).IsSym(")") Then depth -= 1
                        If depth = 1 AndAlso t(k).IsWord("AS") Then asAt = k
                    Next
                    If asAt > 0 Then ReplaceType(t, asAt + 1)
                    ' TRY_CAST becomes a plain CAST, so a value that cannot be converted raises an
                    ' error instead of giving NULL as in SQL Server.
                    t(i) = New Tok(TokKind.Word, "CAST", t(i).Space)
                Case "CONVERT", "TRY_CONVERT"
                    Dim close = Matching(t, i + 1)
                    Dim args = SplitList(t, i + 2, close - 1)
                    If args.Count < 2 Then Continue For
                    Dim typeToks = args(0)
                    Dim typeName = If(typeToks.Count > 0, typeToks(0).Text.ToLowerInvariant(), "")
                    ReplaceType(typeToks, 0)
                    Dim pgType = Render(typeToks)
                    Dim expr = Render(args(1))
                    Dim style = If(args.Count > 2, Render(args(2)).Trim(), "")
                    Dim text As String
                    ' A style is applied only if it is listed in DateStyles and the target is a
                    ' character or date type. Any other style number is ignored and the result is
                    ' a plain CAST, whereas SQL Server formats by it. TRY_CONVERT, like TRY_CAST,
                    ' errors on a failed conversion instead of giving NULL.
                    If style <> "" AndAlso DateStyles.ContainsKey(style) AndAlso (typeName.Contains("char") OrElse typeName = "text") Then
                        text = "to_char(" & expr & ", '" & DateStyles(style) & "')"
                    ElseIf style <> "" AndAlso DateStyles.ContainsKey(style) AndAlso typeName.Contains("date") Then
                        text = "CAST(to_timestamp(" & expr & ", '" & DateStyles(style) & "') AS " & pgType & ")"
                    Else
                        text = "CAST(" & expr & " AS " & pgType & ")"
                    End If
                    ' keep @variables as tokens: re-tokenize the text
                    Dim repl = Tokenize(text)
                    If repl.Count > 0 Then repl(0).Space = t(i).Space
                    t.RemoveRange(i, close - i + 1)
                    t.InsertRange(i, repl)
                Case "DATEADD", "DATEDIFF", "DATEPART"
                    If i + 2 < t.Count AndAlso t(i + 2).Kind = TokKind.Word Then t(i + 2) = New Tok(TokKind.Str, "'" & t(i + 2).Text.ToLowerInvariant() & "'", False)
                Case "COUNT"
                    Dim close = Matching(t, i + 1)
                    If close + 2 < t.Count AndAlso t(close + 1).IsWord("OVER") AndAlso t(close + 2).IsSym("(") Then close = Matching(t, close + 2)
                    t.Insert(close + 1, New Tok(TokKind.Raw, "AS integer)"))
                    t.Insert(i, New Tok(TokKind.Raw, "CAST(", t(i).Space))
                    t(i + 1).Space = False
            End Select
        Next
    End Sub

    ''' <summary>Word-level changes: @@IDENTITY, LIKE (case-insensitive as the SQL Server collation), 'alias', INSERT INTO, DELETE FROM, views, DROP PROCEDURE.</summary>
    Private Shared Sub Words(t As List(Of Tok))
        For i = 0 To t.Count - 1
            Dim x = t(i)
            If x.IsWord("@@IDENTITY") Then t(i) = New Tok(TokKind.Raw, "scope_identity()", x.Space)
            If x.IsWord("LIKE") Then t(i) = New Tok(TokKind.Raw, "ILIKE", x.Space)
            If x.Kind = TokKind.Str AndAlso i > 0 AndAlso t(i - 1).IsWord("AS") Then t(i) = Ident(x.Text.Substring(1, x.Text.Length - 2).Replace("''", "'"), True)
        Next
        If t.Count > 1 AndAlso t(0).IsWord("INSERT") AndAlso Not t(1).IsWord("INTO") Then t.Insert(1, New Tok(TokKind.Raw, "INTO"))
        If t.Count > 1 AndAlso t(0).IsWord("DELETE") AndAlso Not t(1).IsWord("FROM") Then t.Insert(1, New Tok(TokKind.Raw, "FROM"))
        If t.Count > 3 AndAlso t(0).IsWord("CREATE") AndAlso t(1).IsWord("OR") AndAlso t(2).IsWord("ALTER") Then t(2) = New Tok(TokKind.Raw, "REPLACE")
        If t.Count > 1 AndAlso t(0).IsWord("ALTER") AndAlso t(1).IsWord("VIEW") Then t(0) = New Tok(TokKind.Raw, "CREATE OR REPLACE")
        If t.Count > 1 AndAlso t(0).IsWord("DROP") AndAlso t(1).IsWord("PROC", "PROCEDURE") Then t(1) = New Tok(TokKind.Raw, "FUNCTION")   ' procedures are functions here
    End Sub

    ''' <summary>CROSS APPLY / OUTER APPLY become LATERAL joins.</summary>
    Private Shared Sub Apply(t As List(Of Tok))
        For i = t.Count - 2 To 0 Step -1
            If Not t(i + 1).IsWord("APPLY") OrElse Not t(i).IsWord("CROSS", "OUTER") Then Continue For
            Dim outer = t(i).IsWord("OUTER")
            t(i) = New Tok(TokKind.Raw, If(outer, "LEFT JOIN LATERAL", "CROSS JOIN LATERAL"), t(i).Space)
            t.RemoveAt(i + 1)
            If Not outer Then Continue For
            Dim k = i + 1
            While k < t.Count AndAlso Not t(k).IsSym("(")
                k += 1
            End While
            k = Matching(t, k) + 1
            If k < t.Count AndAlso t(k).IsWord("AS") Then k += 1
            If k < t.Count AndAlso (t(k).Kind = TokKind.Word OrElse t(k).Kind = TokKind.Quoted) Then k += 1
            If k < t.Count AndAlso t(k).IsSym("(") Then k = Matching(t, k) + 1
            t.Insert(k, New Tok(TokKind.Raw, "ON true"))
        Next
    End Sub

    ''' <summary>SQL Server sorts NULLs first (ascending) and last (descending).</summary>
    Private Shared Sub OrderByNulls(t As List(Of Tok))
        For i = t.Count - 2 To 0 Step -1
            If Not (t(i).IsWord("ORDER") AndAlso t(i + 1).IsWord("BY")) Then Continue For
            Dim ends As New List(Of Integer)
            Dim depth = 0, k = i + 2
            While k < t.Count
                Dim x = t(k)
                If x.IsSym("(") Then depth += 1
                If x.IsSym(")") Then
                    If depth = 0 Then Exit While
                    depth -= 1
                End If
                If depth = 0 AndAlso (x.IsSym(";") OrElse x.IsWord("LIMIT", "OFFSET", "FOR", "UNION", "EXCEPT", "INTERSECT")) Then Exit While
                If depth = 0 AndAlso x.IsSym(",") Then ends.Add(k)
                k += 1
            End While
            ends.Add(k)
            For e = ends.Count - 1 To 0 Step -1
                Dim last = t(ends(e) - 1)
                If last.IsWord("FIRST", "LAST") Then Continue For
                t.Insert(ends(e), New Tok(TokKind.Raw, If(last.IsWord("DESC"), "NULLS LAST", "NULLS FIRST")))
            Next
        Next
    End Sub

    ''' <summary>SELECT TOP n ... becomes SELECT ... LIMIT n at the end of that query.</summary>
    Private Shared Sub Top(t As List(Of Tok))
        For i = t.Count - 1 To 1 Step -1
            If Not t(i).IsWord("TOP") Then Continue For
            Dim sel = i - 1
            If t(sel).IsWord("DISTINCT", "ALL") Then sel -= 1
            If sel < 0 OrElse Not t(sel).IsWord("SELECT") Then Continue For
            Dim last = If(t(i + 1).IsSym("("), Matching(t, i + 1), i + 1)
            Dim countToks = t.GetRange(i + 1, last - i)
            ' TOP n PERCENT is emitted as LIMIT n, so n rows come back rather than n percent of
            ' the rows.
            If last + 1 < t.Count AndAlso t(last + 1).IsWord("PERCENT") Then last += 1
            ' WITH TIES is dropped, so rows that tie with the last row on the ORDER BY are not
            ' added, as SQL Server would add them.
            If last + 2 < t.Count AndAlso t(last + 1).IsWord("WITH") AndAlso t(last + 2).IsWord("TIES") Then last += 2
            t.RemoveRange(i, last - i + 1)
            ' the end of this query: the ")" that closes it, a set operator at its level, or the end
            Dim depth = 0, k = sel + 1, setOp = False
            While k < t.Count
                If t(k).IsSym("(") Then depth += 1
                If t(k).IsSym(")") Then
                    If depth = 0 Then Exit While
                    depth -= 1
                End If
                If depth = 0 AndAlso t(k).IsWord("UNION", "EXCEPT", "INTERSECT") Then setOp = True : Exit While
                If depth = 0 AndAlso t(k).IsSym(";") Then Exit While
                k += 1
            End While
            Dim wrap = setOp OrElse (sel > 0 AndAlso t(sel - 1).IsWord("UNION", "ALL", "EXCEPT", "INTERSECT"))
            If wrap Then t.Insert(k, New Tok(TokKind.Sym, ")", False))
            t.InsertRange(k, countToks)
            t.Insert(k, New Tok(TokKind.Raw, "LIMIT"))
            If wrap Then t.Insert(sel, New Tok(TokKind.Sym, "("))
        Next
    End Sub

    ''' <summary>INSERT ... VALUES and UPDATE ... SET: '' and parameters going into datetime and number columns are converted as T-SQL does ('' is 1900-01-01 or 0).</summary>
    Private Shared Sub DateTargets(t As List(Of Tok), columnTypes As Func(Of String, IDictionary(Of String, String)))
        If t.Count < 4 Then Return
        Dim fixes As New List(Of KeyValuePair(Of Integer, String))   ' value index -> column
        Dim types As IDictionary(Of String, String) = Nothing
        If t(0).IsWord("INSERT") Then
            Dim open = t.FindIndex(Function(x) x.IsSym("("))
            Dim values = t.FindIndex(Function(x) x.IsWord("VALUES"))
            If open < 0 OrElse values < open Then Return
            types = columnTypes(Render(t.GetRange(2, open - 2)))
            If types Is Nothing Then Return
            Dim cols = SplitList(t, open + 1, Matching(t, open) - 1).Select(Function(c) Render(c).Trim().Trim(""""c).ToLowerInvariant()).ToList()
            Dim k = values + 1
            While k < t.Count AndAlso t(k).IsSym("(")
                Dim close = Matching(t, k)
                Dim col = 0, depth = 0, start = k + 1
                For j = k + 1 To close
                    If t(j).IsSym("(") Then depth += 1
                    If t(j).IsSym(")") AndAlso j < close Then depth -= 1
                    If depth = 0 AndAlso (t(j).IsSym(",") OrElse j = close) Then
                        If j - start = 1 AndAlso col < cols.Count Then fixes.Add(New KeyValuePair(Of Integer, String)(start, cols(col)))
                        col += 1 : start = j + 1
                    End If
                Next
                k = close + 1
                If k < t.Count AndAlso t(k).IsSym(",") Then k += 1
            End While
        ElseIf t(0).IsWord("UPDATE") Then
            Dim setAt = t.FindIndex(Function(x) x.IsWord("SET"))
            If setAt < 2 Then Return
            types = columnTypes(Render(t.GetRange(1, setAt - 1)))
            If types Is Nothing Then Return
            Dim depth = 0, start = setAt + 1
            For j = setAt + 1 To t.Count
                Dim atEnd = (j = t.Count)
                If Not atEnd Then
                    If t(j).IsSym("(") Then depth += 1
                    If t(j).IsSym(")") Then depth -= 1
                End If
                If atEnd OrElse (depth = 0 AndAlso (t(j).IsSym(",") OrElse t(j).IsWord("WHERE", "FROM", "OUTPUT"))) Then
                    If j - start >= 3 AndAlso t(j - 2).IsSym("=") Then fixes.Add(New KeyValuePair(Of Integer, String)(j - 1, t(j - 3).Text.Trim(""""c).ToLowerInvariant()))
                    If atEnd OrElse Not t(j).IsSym(",") Then Exit For
                    start = j + 1
                End If
            Next
        End If
        For Each f In fixes.OrderByDescending(Function(x) x.Key)
            FixDateValue(t, f.Key, types, f.Value)
        Next
    End Sub

    Private Shared Sub FixDateValue(t As List(Of Tok), i As Integer, types As IDictionary(Of String, String), col As String)
        Dim type As String = Nothing
        If Not types.TryGetValue(col, type) Then Return
        Dim x = t(i)
        Dim isNumber = type.StartsWith("numeric") OrElse type = "integer" OrElse type = "smallint" OrElse type = "bigint"
        Dim wrap As String = Nothing
        If type.StartsWith("timestamp") OrElse type = "date" Then
            If x.Kind = TokKind.Str OrElse x.IsVar Then wrap = "public.tsql_dt("
        ElseIf x.Kind = TokKind.Str AndAlso x.Text = "''" AndAlso (isNumber OrElse type = "boolean") Then
            t(i) = New Tok(TokKind.Num, "0", x.Space)
        ElseIf x.IsVar AndAlso isNumber Then
            wrap = "public.tsql_num("   ' '' and bit parameters into number columns, as T-SQL converts them
        End If
        If wrap Is Nothing Then Return
        t.Insert(i + 1, New Tok(TokKind.Raw, ")", False))
        t.Insert(i, New Tok(TokKind.Raw, wrap, x.Space))
        x.Space = False
    End Sub

    ' ---------------------------------------------------------------- routines
    ''' <summary>Parameters of CREATE PROCEDURE / FUNCTION: name (with @), PostgreSQL type, default text.</summary>
    Public Class RoutineParam
        Public Name As String
        Public Type As String
        Public DefaultValue As String
    End Class

    ''' <summary>Reads the parameter list starting at index i; stops at AS (procedure) or RETURNS (function); returns the index of that word.</summary>
    Public Shared Function ReadParams(t As List(Of Tok), i As Integer, ps As List(Of RoutineParam)) As Integer
        Dim k = i
        While k < t.Count AndAlso Not t(k).IsWord("AS", "RETURNS", "WITH")
            If t(k).IsVar Then
                Dim after As Integer
                Dim p As New RoutineParam With {.Name = t(k).Text}
                If k + 1 < t.Count AndAlso t(k + 1).IsWord("AS") Then k += 1
                p.Type = ReadType(t, k + 1, after)
                k = after
                If k < t.Count AndAlso t(k).IsSym("=") Then
                    Dim s = k + 1
                    k += 1
                    While k < t.Count AndAlso Not t(k).IsSym(",") AndAlso Not t(k).IsSym(")") AndAlso Not t(k).IsWord("AS", "OUTPUT", "OUT", "READONLY", "RETURNS")
                        k += 1
                    End While
                    p.DefaultValue = Render(t.GetRange(s, k - s))
                End If
                ps.Add(p)
                Continue While
            End If
            k += 1
        End While
        Return k
    End Function

    ''' <summary>CREATE FUNCTION f(@a type...) RETURNS type AS BEGIN (DECLARE / SET / SELECT @v= / RETURN) END as PL/pgSQL.</summary>
    Public Shared Function ScalarFunction(name As String, ps As List(Of RoutineParam), returns As String, body As List(Of Tok)) As String
        If body.Count >= 2 AndAlso body(0).IsWord("BEGIN") AndAlso body(body.Count - 1).IsWord("END") Then body = body.GetRange(1, body.Count - 2)
        Dim locals As New List(Of String)
        Dim ref As Func(Of String, String) =
            Function(v)
                Dim pi = ps.FindIndex(Function(p) String.Equals(p.Name, v, StringComparison.OrdinalIgnoreCase))
                If pi >= 0 Then Return "$" & (pi + 1).ToString()
                Return "v_" & v.TrimStart("@"c).ToLowerInvariant()
            End Function
        Dim decl As New StringBuilder, code As New StringBuilder
        For Each st In Split(body)
            If st(0).IsWord("DECLARE") Then
                For Each item In SplitList(st, 1, st.Count - 1)
                    Dim after As Integer
                    Dim type = ReadType(item, 1, after)
                    decl.Append(ref(item(0).Text)).Append(" "c).Append(type).Append(";"c)
                    If after < item.Count AndAlso item(after).IsSym("=") Then
                        code.Append(ref(item(0).Text)).Append(" := (").Append(Render(RewriteTokens(item.GetRange(after + 1, item.Count - after - 1)), ref)).Append(");" & vbLf)
                    End If
                Next
            ElseIf st(0).IsWord("SET") AndAlso st.Count > 2 AndAlso st(1).IsVar AndAlso st(2).IsSym("=") Then
                code.Append(ref(st(1).Text)).Append(" := (").Append(Render(RewriteTokens(st.GetRange(3, st.Count - 3)), ref)).Append(");" & vbLf)
            ElseIf st(0).IsWord("RETURN") Then
                code.Append("RETURN (").Append(Render(RewriteTokens(st.GetRange(1, st.Count - 1)), ref)).Append(");" & vbLf)
            ElseIf st(0).IsWord("SELECT") AndAlso st.Count > 2 AndAlso st(1).IsVar AndAlso st(2).IsSym("=") Then
                Dim targets As New List(Of String)
                Dim q = StripAssignments(st, targets)
                Dim rendered = Render(RewriteTokens(q), ref)
                Dim fromAt = Regex.Match(rendered, "\sFROM\s", RegexOptions.IgnoreCase)
                Dim into = " INTO " & String.Join(", ", targets.Select(ref))
                code.Append(If(fromAt.Success, rendered.Insert(fromAt.Index, into), rendered & into)).Append(";" & vbLf)
            ElseIf st(0).IsWord("SET") Then
                ' SET NOCOUNT ... : nothing
            Else
                ' Besides DECLARE, SET and RETURN, only SELECT @v = ... is translated, and any
                ' other SET is skipped. Other statements throw here, such as IF, which Split makes
                ' a statement of its own and which SQL Server allows in a scalar function.
                Throw New NotSupportedException("statement not supported in a function: " & Render(st))
            End If
        Next
        Return "CREATE OR REPLACE FUNCTION " & name & "(" & String.Join(", ", ps.Select(Function(p) p.Type)) & ") RETURNS " & returns &
            " LANGUAGE plpgsql AS $tsql$" & vbLf & If(decl.Length > 0, "DECLARE " & decl.ToString() & vbLf, "") &
            "BEGIN" & vbLf & code.ToString() & "END $tsql$"
    End Function

    ''' <summary>SELECT @a = x, @b = y FROM ... : returns SELECT x, y FROM ... and the variable names in order.</summary>
    Public Shared Function StripAssignments(st As List(Of Tok), targets As List(Of String)) As List(Of Tok)
        Dim q As New List(Of Tok)
        Dim depth = 0, itemStart = True, inList = True
        For i = 0 To st.Count - 1
            Dim x = st(i)
            If x.IsSym("(") Then depth += 1
            If x.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso x.IsWord("FROM", "WHERE", "GROUP", "ORDER", "UNION") Then inList = False
            If inList AndAlso depth = 0 AndAlso itemStart AndAlso x.IsVar AndAlso i + 1 < st.Count AndAlso st(i + 1).IsSym("=") Then
                targets.Add(x.Text)
                itemStart = False
                st(i + 2).Space = True
                i += 1
                Continue For
            End If
            itemStart = depth = 0 AndAlso (x.IsSym(",") OrElse x.IsWord("SELECT"))
            q.Add(x)
        Next
        Return q
    End Function
End Class
