' Stand-in for SQL Server: one client connection's state (database, transaction, variables) and its batches run on PostgreSQL
Imports System.Data
Imports Npgsql
Imports NpgsqlTypes

Public Class SqlVar
    Public Type As NpgsqlDbType
    Public Value As Object
End Class

Public Class ResultSet
    Public Names As New List(Of String)
    Public Types As New List(Of String)   ' PostgreSQL type names with modifiers, e.g. numeric(18, 2)
    Public Rows As New List(Of Object())
End Class

Public Enum OutcomeKind
    Rows
    Count
    Database
    Failure
End Enum

Public Class Outcome
    Public Kind As OutcomeKind
    Public Result As ResultSet
    Public Count As Long
    Public Command As Integer     ' TDS CurCmd: &HC1 select, &HC3 insert, &HC4 delete, &HC5 update
    Public Number As Integer
    Public Message As String
    Public NewDb As String, OldDb As String
End Class

''' <summary>An error to send back as a TDS ERROR token.</summary>
Public Class TSqlException
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class SqlSession
    Implements IDisposable

    Public ReadOnly Conn As NpgsqlConnection
    Public Database As String = "master"
    Public Tx As NpgsqlTransaction
    Public Log As Action(Of String) = Sub(s) Return
    Private NoCount, FmtOnly As Boolean
    Private ReadOnly Vars As New Dictionary(Of String, SqlVar)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly TypeCache As New Dictionary(Of String, IDictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Private LastCount As Long
    Private Current As NpgsqlCommand

    ''' <summary>ATTENTION from the client: cancels the statement running now.</summary>
    Public Sub Cancel()
        Dim c = Current
        c?.Cancel()
    End Sub

    Public Sub New(connectionString As String)
        Conn = New NpgsqlConnection(connectionString)
        Conn.Open()
        Exec("SET datestyle = 'ISO, DMY'; SET search_path = public")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Conn.Dispose()
    End Sub

    Public Sub Exec(sql As String)
        Using cmd As New NpgsqlCommand(sql, Conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared ReadOnly SystemDbs As String() = {"master", "tempdb", "model", "msdb"}

    ''' <summary>USE db: the database is a schema; search_path "db, public".</summary>
    Public Sub UseDatabase(name As String)
        ' Database names are folded to lower case with brackets and quotes stripped. Master,
        ' tempdb, model and msdb all share the public schema, so objects created in one are
        ' visible from the others, unlike separate SQL Server databases.
        Dim schema = name.Trim().Trim("["c, "]"c, """"c).ToLowerInvariant()
        If SystemDbs.Contains(schema) Then
            Exec("SET search_path = public")
        Else
            Using cmd As New NpgsqlCommand("SELECT 1 FROM pg_namespace WHERE nspname = $1", Conn)
                cmd.Parameters.Add(New NpgsqlParameter With {.Value = schema})
                If cmd.ExecuteScalar() Is Nothing Then Throw New TSqlException(911, $"Database '{name}' does not exist. Make sure that the name is entered correctly.")
            End Using
            Exec($"SET search_path = ""{schema}"", public")
        End If
        Database = name
        TypeCache.Clear()
    End Sub

    ' ------------------------------------------------------------ transactions (TDS transaction manager and T-SQL)
    Public Sub BeginTran()
        ' BEGIN TRAN inside an open transaction does nothing here, and the first COMMIT commits
        ' all of it. SQL Server nests instead: @@TRANCOUNT rises with each BEGIN TRAN, and only
        ' the outermost COMMIT commits.
        If Tx Is Nothing Then Tx = Conn.BeginTransaction(IsolationLevel.ReadCommitted)
    End Sub

    Public Sub CommitTran()
        ' With no open transaction, COMMIT and ROLLBACK silently do nothing here, while SQL Server
        ' raises error 3902 for COMMIT and 3903 for ROLLBACK.
        If Tx IsNot Nothing Then Tx.Commit() : Tx.Dispose() : Tx = Nothing
    End Sub

    Public Sub RollbackTran()
        If Tx IsNot Nothing Then Tx.Rollback() : Tx.Dispose() : Tx = Nothing
    End Sub

    ''' <summary>Connection reset (pooled connections): transaction rolled back, database and options as after login.</summary>
    Public Sub Reset(loginDb As String)
        RollbackTran()
        NoCount = False : FmtOnly = False
        UseDatabase(loginDb)
    End Sub

    ' ------------------------------------------------------------ batches
    ''' <summary>Runs a T-SQL batch; params are the RPC parameters (name with @). Stops at the first error.</summary>
    Public Function RunBatch(sql As String, params As IDictionary(Of String, SqlVar)) As List(Of Outcome)
        Dim outs As New List(Of Outcome)
        Vars.Clear()
        If params IsNot Nothing Then
            For Each p In params
                Vars(p.Key) = p.Value
            Next
        End If
        ' The first error ends the whole batch, and the statements after it are not run. SQL
        ' Server, unless XACT_ABORT is on, continues after statement-level errors such as a unique
        ' key or foreign key violation.
        Try
            For Each st In TSqlRewriter.Split(TSqlRewriter.Tokenize(sql))
                RunStatement(st, outs)
            Next
        Catch ex As PostgresException
            Log("error: " & ex.MessageText)
            outs.Add(New Outcome With {.Kind = OutcomeKind.Failure, .Number = ErrorNumber(ex.SqlState), .Message = ex.MessageText})
        Catch ex As TSqlException
            Log("error: " & ex.Message)
            outs.Add(New Outcome With {.Kind = OutcomeKind.Failure, .Number = ex.Number, .Message = ex.Message})
        Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is NpgsqlException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException
            Log("error: " & ex.ToString())
            outs.Add(New Outcome With {.Kind = OutcomeKind.Failure, .Number = 50000, .Message = ex.Message})
        End Try
        Return outs
    End Function

    Private Shared Function ErrorNumber(state As String) As Integer
        Select Case state
            Case "23505" : Return 2627   ' unique
            Case "23503" : Return 547    ' foreign key
            Case "23502" : Return 515    ' not null
            Case "42P01" : Return 208    ' invalid object name
            Case "42703" : Return 207    ' invalid column name
            Case "42601" : Return 102    ' syntax
            Case "22012" : Return 8134   ' divide by zero
            Case "42883" : Return 195    ' not a recognized function
            ' Every other PostgreSQL state comes back as 50000, the number SQL Server gives to
            ' messages raised with RAISERROR text. A client therefore cannot tell these errors
            ' apart by number.
            Case Else : Return 50000
        End Select
    End Function

    Private Sub RunStatement(st As List(Of Tok), outs As List(Of Outcome))
        Dim w0 = st(0), w1 = If(st.Count > 1, st(1), New Tok(TokKind.Sym, ""))
        If w0.IsWord("USE") Then
            Dim old = Database
            UseDatabase(st(1).Text)
            outs.Add(New Outcome With {.Kind = OutcomeKind.Database, .NewDb = Database, .OldDb = old})
        ElseIf w0.IsWord("SET") Then
            RunSet(st)
        ElseIf w0.IsWord("DECLARE") Then
            For Each item In TSqlRewriter.SplitList(st, 1, st.Count - 1)
                Dim after As Integer
                Dim type = TSqlRewriter.ReadType(item, 1, after)
                If type Is Nothing OrElse type = "table" Then Throw New TSqlException(50000, "DECLARE of this kind is not supported: " & TSqlRewriter.Render(item))
                Vars(item(0).Text) = New SqlVar With {.Type = DbType(type), .Value = DBNull.Value}
                If after < item.Count AndAlso item(after).IsSym("=") Then
                    Dim q As New List(Of Tok) From {New Tok(TokKind.Word, "SELECT")}
                    q.AddRange(item.GetRange(after + 1, item.Count - after - 1))
                    AssignFrom(q, New List(Of String) From {item(0).Text})
                End If
            Next
        ElseIf w0.IsWord("CREATE", "DROP") AndAlso w1.IsWord("DATABASE") Then
            Dim schema = st(2).Text.Trim(""""c).ToLowerInvariant()
            Exec(If(w0.IsWord("CREATE"), $"CREATE SCHEMA IF NOT EXISTS ""{schema}""", $"DROP SCHEMA IF EXISTS ""{schema}"" CASCADE"))
        ElseIf (w0.IsWord("CREATE", "ALTER") AndAlso st.Take(4).Any(Function(x) x.IsWord("PROCEDURE", "PROC", "FUNCTION"))) Then
            CreateRoutine(st)
            TypeCache.Clear()
        ElseIf w0.IsWord("EXEC", "EXECUTE") Then
            outs.Add(Execute(CallTokens(st)))
        ElseIf w0.IsWord("BEGIN") AndAlso w1.IsWord("TRAN", "TRANSACTION") Then
            BeginTran()
        ElseIf w0.IsWord("COMMIT") Then
            CommitTran()
        ElseIf w0.IsWord("ROLLBACK") Then
            RollbackTran()
        ElseIf w0.IsWord("PRINT") OrElse (w0.IsWord("ALTER") AndAlso st.Count > 3 AndAlso st(3).IsWord("CHECK", "NOCHECK")) Then
            ' nothing to do
        ElseIf w0.IsWord("SELECT") AndAlso w1.IsVar AndAlso st.Count > 2 AndAlso st(2).IsSym("=") Then
            Dim targets As New List(Of String)
            Dim q = TSqlRewriter.StripAssignments(st, targets)
            AssignFrom(q, targets)
        Else
            If w0.IsWord("CREATE", "ALTER", "DROP") Then TypeCache.Clear()
            outs.Add(Execute(TSqlRewriter.RewriteTokens(st, AddressOf ColumnTypes)))
        End If
    End Sub

    Private Sub RunSet(st As List(Of Tok))
        If st.Count < 2 Then Return
        If st(1).IsVar AndAlso st.Count > 2 AndAlso st(2).IsSym("=") Then
            Dim q As New List(Of Tok) From {New Tok(TokKind.Word, "SELECT")}
            q.AddRange(st.GetRange(3, st.Count - 3))
            AssignFrom(q, New List(Of String) From {st(1).Text})
        ElseIf st(1).IsWord("NOCOUNT") Then
            NoCount = st(2).IsWord("ON")
        ElseIf st(1).IsWord("FMTONLY") Then
            FmtOnly = st(2).IsWord("ON")
        ElseIf st(1).IsWord("IDENTITY_INSERT") AndAlso st(st.Count - 1).IsWord("OFF") Then
            Exec("SELECT public.tsql_resync_identities()")
        End If
        ' other SET options (ANSI_NULLS, DATEFORMAT, TRANSACTION ISOLATION LEVEL ...) have no counterpart here
    End Sub

    ''' <summary>Runs a query and assigns the columns of its last row to the variables (SELECT @a = ..., SET @a = ...).</summary>
    Private Sub AssignFrom(q As List(Of Tok), targets As List(Of String))
        Dim o = Execute(TSqlRewriter.RewriteTokens(q), True)
        If o.Result Is Nothing OrElse o.Result.Rows.Count = 0 Then Return
        Dim row = o.Result.Rows(o.Result.Rows.Count - 1)
        For i = 0 To Math.Min(targets.Count, row.Length) - 1
            Dim v As SqlVar = Nothing
            If Not Vars.TryGetValue(targets(i), v) Then Throw New TSqlException(137, $"Must declare the scalar variable ""{targets(i)}"".")
            v.Value = ConvertValue(row(i), v.Type)
        Next
    End Sub

    Private Shared Function ConvertValue(value As Object, type As NpgsqlDbType) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        Select Case type
            Case NpgsqlDbType.Integer : Return Convert.ToInt32(value)
            Case NpgsqlDbType.Bigint : Return Convert.ToInt64(value)
            Case NpgsqlDbType.Smallint : Return Convert.ToInt16(value)
            Case NpgsqlDbType.Numeric : Return Convert.ToDecimal(value)
            Case NpgsqlDbType.Double : Return Convert.ToDouble(value)
            Case NpgsqlDbType.Real : Return Convert.ToSingle(value)
            Case NpgsqlDbType.Boolean : Return Convert.ToBoolean(value)
            Case NpgsqlDbType.Text, NpgsqlDbType.Unknown : Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
            Case NpgsqlDbType.Timestamp, NpgsqlDbType.Date : Return Convert.ToDateTime(value)
            Case Else : Return value
        End Select
    End Function

    ''' <summary>The Npgsql parameter type for a PostgreSQL type name (as MapType spells it).</summary>
    Public Shared Function DbType(pgType As String) As NpgsqlDbType
        Dim t = pgType.ToLowerInvariant()
        If t.StartsWith("numeric") Then Return NpgsqlDbType.Numeric
        If t.StartsWith("timestamptz") Then Return NpgsqlDbType.TimestampTz
        If t.StartsWith("timestamp") Then Return NpgsqlDbType.Timestamp
        If t.StartsWith("varchar") OrElse t.StartsWith("char") OrElse t = "text" Then Return NpgsqlDbType.Text
        Select Case t
            Case "int", "integer" : Return NpgsqlDbType.Integer
            Case "bigint" : Return NpgsqlDbType.Bigint
            Case "smallint" : Return NpgsqlDbType.Smallint
            Case "boolean" : Return NpgsqlDbType.Boolean
            Case "double precision" : Return NpgsqlDbType.Double
            Case "real" : Return NpgsqlDbType.Real
            Case "date" : Return NpgsqlDbType.Date
            Case "bytea" : Return NpgsqlDbType.Bytea
            Case "uuid" : Return NpgsqlDbType.Uuid
            Case Else : Return NpgsqlDbType.Text
        End Select
    End Function

    ''' <summary>Column types of a table (lower-case name -> PostgreSQL type), for the rewrite of '' into datetime columns.</summary>
    Private Function ColumnTypes(table As String) As IDictionary(Of String, String)
        Dim key = table.Trim().ToLowerInvariant()
        Dim found As IDictionary(Of String, String) = Nothing
        If TypeCache.TryGetValue(key, found) Then Return found
        Dim map As New Dictionary(Of String, String)
        Dim parts = key.Split("."c).Select(Function(p) p.Trim().Trim(""""c)).ToArray()
        ' looked up in the catalog (never failing, since this may run inside a transaction); the first schema on the path wins
        Using cmd As New NpgsqlCommand("SELECT lower(a.attname), format_type(a.atttypid, NULL), n.nspname FROM pg_attribute a " &
                "JOIN pg_class c ON c.oid = a.attrelid JOIN pg_namespace n ON n.oid = c.relnamespace " &
                "WHERE c.relname = $2 AND a.attnum > 0 AND NOT a.attisdropped AND (n.nspname = $1 OR ($1 = '' AND n.nspname = ANY(current_schemas(true)))) " &
                "ORDER BY array_position(current_schemas(true), n.nspname)", Conn)
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = If(parts.Length > 1, parts(parts.Length - 2), "")})
            cmd.Parameters.Add(New NpgsqlParameter With {.Value = parts(parts.Length - 1)})
            Dim schema As String = Nothing
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    If schema Is Nothing Then schema = rd.GetString(2)
                    If rd.GetString(2) = schema Then map(rd.GetString(0)) = rd.GetString(1)
                End While
            End Using
        End Using
        TypeCache(key) = map
        Return map
    End Function

    ' ------------------------------------------------------------ running one statement
    Private Shared Function CommandOf(st As List(Of Tok)) As Integer
        Dim w = st.FirstOrDefault(Function(x) x.IsWord("SELECT", "INSERT", "UPDATE", "DELETE", "MERGE"))
        If w Is Nothing Then Return 0
        Select Case w.Text.ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE", "MERGE" : Return &HC5
            Case Else : Return &HC1
        End Select
    End Function

    ''' <summary>Runs one rewritten statement (under a savepoint inside a transaction, so an error leaves the transaction usable as in SQL Server).</summary>
    Private Function Execute(st As List(Of Tok), Optional forAssign As Boolean = False) As Outcome
        Dim names As New List(Of String)
        Dim sql = TSqlRewriter.Render(st, Function(v) TSqlRewriter.ParamRef(names, v))
        Dim prms As New List(Of SqlVar)
        For Each n In names
            Dim v As SqlVar = Nothing
            If n.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase) Then
                v = New SqlVar With {.Type = NpgsqlDbType.Integer, .Value = CInt(LastCount)}
            ElseIf Not Vars.TryGetValue(n, v) Then
                Throw New TSqlException(137, $"Must declare the scalar variable ""{n}"".")
            End If
            prms.Add(v)
        Next
        Log("pg: " & sql)
        Dim o As New Outcome With {.Command = CommandOf(st)}
        If FmtOnly AndAlso o.Command <> &HC1 Then Return New Outcome With {.Kind = OutcomeKind.Count, .Command = 0, .Count = -1}
        Dim textTypes = False
        Do
            If Tx IsNot Nothing Then Tx.Save("tsql")
            Try
                Using cmd As New NpgsqlCommand(sql, Conn)
                    cmd.CommandTimeout = 0
                    For Each p In prms
                        Dim type = If(textTypes AndAlso p.Type = NpgsqlDbType.Unknown, NpgsqlDbType.Text, p.Type)
                        cmd.Parameters.Add(New NpgsqlParameter With {.NpgsqlDbType = type, .Value = If(p.Value, DBNull.Value)})
                    Next
                    Current = cmd
                    Using rd = cmd.ExecuteReader(If(FmtOnly, CommandBehavior.SchemaOnly, CommandBehavior.Default))
                        If rd.FieldCount > 0 Then
                            o.Kind = OutcomeKind.Rows
                            o.Result = ReadRows(rd)
                            o.Count = o.Result.Rows.Count
                        Else
                            o.Kind = OutcomeKind.Count
                        End If
                        While rd.NextResult()
                        End While
                        If o.Kind = OutcomeKind.Count Then o.Count = Math.Max(rd.RecordsAffected, 0)
                    End Using
                    Current = Nothing
                End Using
                If Tx IsNot Nothing Then Tx.Release("tsql")
                Exit Do
            Catch ex As PostgresException When ex.SqlState = "42P18" AndAlso Not textTypes
                Current = Nothing
                ' a string parameter PostgreSQL could not type (e.g. @p IS NULL): again as text
                If Tx IsNot Nothing Then Tx.Rollback("tsql")
                textTypes = True
            Catch ex As Exception When TypeOf ex Is NpgsqlException
                Current = Nothing
                If Tx IsNot Nothing Then Tx.Rollback("tsql")
                Throw
            End Try
        Loop
        ' Assignments (SELECT @a = ..., SET @a = ..., DECLARE @a = ...) leave LastCount unchanged,
        ' and so do USE, SET options, BEGIN TRAN and COMMIT, since they never reach this line. SQL
        ' Server sets @@ROWCOUNT after an assignment and resets it to 0 after those statements.
        If Not forAssign Then LastCount = o.Count
        If NoCount AndAlso o.Kind = OutcomeKind.Count Then o.Count = -1
        If o.Kind = OutcomeKind.Count AndAlso o.Command = 0 Then o.Count = -1
        Return o
    End Function

    Private Shared Function ReadRows(rd As NpgsqlDataReader) As ResultSet
        Dim rs As New ResultSet
        For i = 0 To rd.FieldCount - 1
            Dim n = rd.GetName(i)
            rs.Names.Add(If(n = "?column?", "", n))
            rs.Types.Add(rd.GetDataTypeName(i))
        Next
        While rd.Read()
            Dim row(rd.FieldCount - 1) As Object
            For i = 0 To rd.FieldCount - 1
                If rd.IsDBNull(i) Then
                    row(i) = DBNull.Value
                Else
                    Try
                        row(i) = rd.GetValue(i)
                    Catch ex As Exception When TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is NotSupportedException
                        row(i) = rd.GetFieldValue(Of String)(i)
                    End Try
                End If
            Next
            rs.Rows.Add(row)
        End While
        Return rs
    End Function

    ' ------------------------------------------------------------ procedures and functions
    ''' <summary>EXEC p @a = x, y  ->  SELECT * FROM p(a => x, y)</summary>
    Private Shared Function CallTokens(st As List(Of Tok)) As List(Of Tok)
        Dim t As New List(Of Tok)(st)
        TSqlRewriter.NormalizeNames(t)
        Dim k = 1
        ' EXEC @ret = p skips @ret: the call becomes a table query, and no return value is ever
        ' assigned to the variable. In SQL Server, @ret receives the procedure's RETURN code.
        If k + 1 < t.Count AndAlso t(k).IsVar AndAlso t(k + 1).IsSym("=") Then k += 2   ' EXEC @ret = p
        Dim nameEnd = k
        While nameEnd + 1 < t.Count AndAlso t(nameEnd + 1).IsSym(".")
            nameEnd += 2
        End While
        Dim q As New List(Of Tok) From {New Tok(TokKind.Raw, "SELECT * FROM")}
        q.AddRange(t.GetRange(k, nameEnd - k + 1))
        q.Add(New Tok(TokKind.Sym, "(", False))
        If nameEnd + 1 < t.Count Then
            Dim first = True
            For Each arg In TSqlRewriter.SplitList(t, nameEnd + 1, t.Count - 1)
                If arg.Count = 0 Then Continue For
                ' Dropping OUTPUT makes the argument input-only, so the caller's variable is not
                ' updated after the call as it would be in SQL Server.
                If arg(arg.Count - 1).IsWord("OUTPUT", "OUT") Then arg.RemoveAt(arg.Count - 1)
                If Not first Then q.Add(New Tok(TokKind.Sym, ",", False))
                first = False
                If arg.Count > 2 AndAlso arg(0).IsVar AndAlso arg(1).IsSym("=") Then
                    q.Add(New Tok(TokKind.Raw, arg(0).Text.TrimStart("@"c).ToLowerInvariant() & " =>"))
                    q.AddRange(arg.GetRange(2, arg.Count - 2))
                Else
                    q.AddRange(arg)
                End If
            Next
        End If
        q.Add(New Tok(TokKind.Sym, ")", False))
        Return TSqlRewriter.RewriteTokens(q)
    End Function

    ''' <summary>CREATE PROCEDURE p @a type AS SELECT ... -> SQL function returning a table; CREATE FUNCTION -> PL/pgSQL (scalar) or SQL (table).</summary>
    Private Sub CreateRoutine(src As List(Of Tok))
        Dim t As New List(Of Tok)(src)
        TSqlRewriter.NormalizeNames(t)
        Dim kw = t.FindIndex(Function(x) x.IsWord("PROCEDURE", "PROC", "FUNCTION"))
        Dim isFunction = t(kw).IsWord("FUNCTION")
        Dim name = TSqlRewriter.Render(t.GetRange(kw + 1, If(kw + 2 < t.Count AndAlso t(kw + 2).IsSym("."), 3, 1)))
        Dim ps As New List(Of TSqlRewriter.RoutineParam)
        Dim k = TSqlRewriter.ReadParams(t, kw + 2, ps)
        Dim returns As String = Nothing
        If k < t.Count AndAlso t(k).IsWord("RETURNS") Then
            If t(k + 1).IsWord("TABLE") Then
                returns = "table" : k += 2
            Else
                Dim after As Integer
                returns = TSqlRewriter.ReadType(t, k + 1, after)
                k = after
            End If
        End If
        While k < t.Count AndAlso Not t(k).IsWord("AS")
            k += 1   ' WITH options
        End While
        Dim body = t.GetRange(k + 1, t.Count - k - 1)
        Dim pgArgs = String.Join(", ", ps.Select(Function(p) p.Name.TrimStart("@"c).ToLowerInvariant() & " " & p.Type & If(p.DefaultValue Is Nothing, "", " DEFAULT " & p.DefaultValue)))
        If isFunction AndAlso returns <> "table" Then
            Exec($"DROP FUNCTION IF EXISTS {name}")
            Exec(TSqlRewriter.ScalarFunction(name, ps, returns, body))
            Return
        End If
        ' a single query: procedure body or inline table function (RETURN (SELECT ...))
        If body.Count >= 2 AndAlso body(0).IsWord("BEGIN") AndAlso body(body.Count - 1).IsWord("END") Then body = body.GetRange(1, body.Count - 2)
        ' SET statements in the body, such as SET NOCOUNT ON, are discarded rather than run each
        ' time the routine is called, as they would be in a SQL Server procedure.
        Dim queries = TSqlRewriter.Split(body).Where(Function(s) Not s(0).IsWord("SET")).ToList()
        If queries.Count <> 1 Then Throw New TSqlException(50000, $"{name}: only a procedure with one query is supported")
        Dim q = queries(0)
        If q(0).IsWord("RETURN") Then
            q = q.GetRange(1, q.Count - 1)
            If q(0).IsSym("(") AndAlso TSqlRewriter.Matching(q, 0) = q.Count - 1 Then q = q.GetRange(1, q.Count - 2)
        End If
        If Not q(0).IsWord("SELECT", "WITH") Then Throw New TSqlException(50000, $"{name}: only a procedure with one query is supported")
        Dim rewritten = TSqlRewriter.RewriteTokens(q)
        Dim sql = TSqlRewriter.Render(rewritten,
            Function(v)
                Dim i = ps.FindIndex(Function(p) String.Equals(p.Name, v, StringComparison.OrdinalIgnoreCase))
                If i < 0 Then Throw New TSqlException(137, $"Must declare the scalar variable ""{v}"".")
                Return "$" & (i + 1).ToString()
            End Function)
        ' the result columns, from PostgreSQL's description of the query
        Dim cols As New List(Of String)
        Using cmd As New NpgsqlCommand(sql, Conn)
            For Each p In ps
                cmd.Parameters.Add(New NpgsqlParameter With {.NpgsqlDbType = DbType(p.Type), .Value = DBNull.Value})
            Next
            Using rd = cmd.ExecuteReader(CommandBehavior.SchemaOnly)
                For i = 0 To rd.FieldCount - 1
                    Dim type = rd.GetDataTypeName(i)
                    cols.Add("""" & rd.GetName(i).Replace("""", """""") & """ " & If(type = "unknown", "text", type))
                Next
            End Using
        End Using
        Exec($"DROP FUNCTION IF EXISTS {name}")
        Exec($"CREATE FUNCTION {name}({pgArgs}) RETURNS TABLE({String.Join(", ", cols)}) LANGUAGE sql AS $tsql${vbLf}{sql}{vbLf}$tsql$")
    End Sub
End Class
