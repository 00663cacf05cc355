' Stand-in for SQL Server: start (settings, PostgreSQL functions, src/Database on an empty database) and the TDS listener
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.Json
Imports System.Text.RegularExpressions
Imports Npgsql

Public Class Settings
    Public Property Listen As String = "127.0.0.1"
    Public Property Port As Integer = 1433
    Public Property User As String = "sa"
    Public Property Password As String = ""
    Public Property PostgreSql As String = ""
    Public Property ScriptFolder As String = "src/Database"
    Public Property LoadWhenMissing As String() = {}
    Public Property LogSql As Boolean
    Public Property HexDump As Boolean
End Class

Module Program
    Public Config As Settings
    Private ReadOnly LogLock As New Object

    Public Sub Log(text As String)
        SyncLock LogLock
            Console.WriteLine($"{DateTime.Now:HH:mm:ss.fff} {text}")
        End SyncLock
    End Sub

    Function Main(args As String()) As Integer
        Text.Encoding.RegisterProvider(Text.CodePagesEncodingProvider.Instance)   ' code page 1254 for varchar parameters
        Dim baseDir = AppContext.BaseDirectory
        Config = JsonSerializer.Deserialize(Of Settings)(File.ReadAllText(Path.Combine(baseDir, "appsettings.json")))
        Using s As New SqlSession(Config.PostgreSql)
            s.Exec(File.ReadAllText(Path.Combine(baseDir, "prelude.sql")))
        End Using
        LoadScriptsIfEmpty(baseDir)
        Dim listener As New TcpListener(IPAddress.Parse(Config.Listen), Config.Port)
        listener.Start()
        Log($"listening on {Config.Listen}:{Config.Port}")
        Dim id = 0
        Do
            Dim client = listener.AcceptTcpClient()
            id += 1
            Dim conn As New TdsConnection(client, id)
            Dim th As New Threading.Thread(AddressOf conn.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ''' <summary>Runs src/Database/*.sql (found by walking up from the program's folder) when none of the databases exists yet.</summary>
    Private Sub LoadScriptsIfEmpty(baseDir As String)
        Dim folder As String = If(Path.IsPathRooted(Config.ScriptFolder), Config.ScriptFolder, Nothing)
        Dim dir = New DirectoryInfo(baseDir)
        While folder Is Nothing AndAlso dir IsNot Nothing
            If Directory.Exists(Path.Combine(dir.FullName, Config.ScriptFolder)) Then folder = Path.Combine(dir.FullName, Config.ScriptFolder)
            dir = dir.Parent
        End While
        Using s As New SqlSession(Config.PostgreSql)
            Using cmd As New NpgsqlCommand("SELECT count(*) FROM pg_namespace WHERE nspname = ANY($1)", s.Conn)
                cmd.Parameters.Add(New NpgsqlParameter With {.Value = Config.LoadWhenMissing})
                If CLng(cmd.ExecuteScalar()) > 0 Then Return
            End Using
            If folder Is Nothing OrElse Not Directory.Exists(folder) Then
                Log($"no {Config.ScriptFolder} folder found: database left empty")
                Return
            End If
            Dim batches = 0, failures = 0
            For Each file In Directory.GetFiles(folder, "*.sql").OrderBy(Function(f) Path.GetFileName(f), StringComparer.Ordinal)
                s.UseDatabase("master")
                Dim text = IO.File.ReadAllText(file)
                Dim line = 1
                ' A line separates batches only when it holds nothing but GO, optionally followed
                ' by a semicolon. GO followed by a count, such as GO 5, stays inside the batch
                ' text, whereas the usual T-SQL client tools run the batch that many times.
                For Each batch In Regex.Split(text, "^[ \t]*GO[ \t]*;?[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    If batch.Trim() <> "" Then
                        batches += 1
                        For Each o In s.RunBatch(batch, Nothing)
                            If o.Kind = OutcomeKind.Failure Then
                                failures += 1
                                Dim first = batch.Trim().Split(ControlChars.Lf)(0).Trim()
                                Log($"{Path.GetFileName(file)} (batch at line {line + CountLines(batch.Substring(0, batch.Length - batch.TrimStart().Length))}: {first}): {o.Message}")
                            End If
                        Next
                    End If
                    line += CountLines(batch)
                Next
            Next
            s.Exec("SELECT public.tsql_resync_identities()")
            Log($"loaded {folder}: {batches} batches, {failures} failed")
        End Using
    End Sub

    Private Function CountLines(s As String) As Integer
        Return s.Count(Function(c) c = ControlChars.Lf)
    End Function
End Module
