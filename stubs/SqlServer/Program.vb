' SQL Server stand-in for this program's tests and runs (SQL Server itself can't be had on these machines).
' A small TDS 7.4 server that Mono's managed System.Data.SqlClient talks to over TCP (no TLS). Each T-SQL statement
' is rewritten for SQLite (TSql.vb) and run with Microsoft.Data.Sqlite; each client session has its own SQLite
' connection. When the database file is absent at login it is made from schema.sql (batches split on GO), so a test
' gets a fresh database by clearing the client's pool (SqlConnection.ClearAllPools) and deleting the file.
' Build and start (from the repository root):
'   dotnet build stubs/SqlServer
'   dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --db /tmp/x.sqlite --schema src/schema.sql &
' Options: --port N (default: the port of "tcp:127.0.0.1,PORT" in src/My Project/app.config, found from the current
' or the program's folder upwards, or given by --config path), --db file (default VisualBasic汎用売上帳_SQL.sqlite in the
' current folder), --schema file (default src/schema.sql). It listens on 127.0.0.1 only.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
    Public DbPath As String
    Public SchemaPath As String
    Private ReadOnly CreateLock As New Object()

    Function Main(args As String()) As Integer
        Dim port As Integer = 0
        Dim config As String = Nothing
        Dim i As Integer = 0
        While i < args.Length
            Dim v = If(i + 1 < args.Length, args(i + 1), "")
            Select Case args(i)
                Case "--port" : port = Integer.Parse(v)
                Case "--db" : DbPath = v
                Case "--schema" : SchemaPath = v
                Case "--config" : config = v
                Case Else
                    Console.Error.WriteLine("usage: SqlServer [--port N] [--config app.config] [--db file.sqlite] [--schema schema.sql]")
                    Return 2
            End Select
            i += 2
        End While
        Dim root = FindRepoRoot()
        If config Is Nothing AndAlso root IsNot Nothing Then config = Path.Combine(root, "src", "My Project", "app.config")
        If port = 0 Then
            Dim m As Match = Nothing
            If config IsNot Nothing AndAlso File.Exists(config) Then m = Regex.Match(File.ReadAllText(config), "tcp:[^,;""]*,(\d+)")
            If m Is Nothing OrElse Not m.Success Then
                Console.Error.WriteLine("no --port given and no tcp:HOST,PORT connection string found in " & If(config, "app.config"))
                Return 2
            End If
            port = Integer.Parse(m.Groups(1).Value)
        End If
        If SchemaPath Is Nothing AndAlso root IsNot Nothing Then SchemaPath = Path.Combine(root, "src", "schema.sql")
        DbPath = Path.GetFullPath(If(DbPath, "VisualBasic汎用売上帳_SQL.sqlite"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:{0}, database {1}, schema {2}", port, DbPath, SchemaPath)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient())
            Dim th As New Thread(AddressOf session.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    Private Function FindRepoRoot() As String
        For Each start In {Directory.GetCurrentDirectory(), AppContext.BaseDirectory}
            Dim d As New DirectoryInfo(start)
            While d IsNot Nothing
                If File.Exists(Path.Combine(d.FullName, "src", "My Project", "app.config")) Then Return d.FullName
                d = d.Parent
            End While
        Next
        Return Nothing
    End Function

    ''' <summary>A session's SQLite connection; makes the database from schema.sql first when the file is absent.</summary>
    Public Function OpenDatabase() As SqliteConnection
        SyncLock CreateLock
            If Not File.Exists(DbPath) Then CreateDatabase()
        End SyncLock
        Return Connect(DbPath)
    End Function

    Private Sub CreateDatabase()
        Dim tmp = DbPath & ".creating"
        If File.Exists(tmp) Then File.Delete(tmp)
        Using c = Connect(tmp)
            If SchemaPath IsNot Nothing AndAlso File.Exists(SchemaPath) Then
                Dim runner As New SqlRunner(c)
                Dim n As Integer = 0
                For Each batch In Regex.Split(File.ReadAllText(SchemaPath), "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    n += 1
                    runner.Output = New TdsBuf()
                    If Not runner.RunBatch(batch, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False) Then
                        Dim text = batch.Trim()
                        Console.Error.WriteLine("schema batch {0} failed: {1}{2}    {3}", n, runner.LastError, vbLf, If(text.Length > 300, text.Substring(0, 300) & " ...", text))
                    End If
                Next
            Else
                Console.Error.WriteLine("schema file not found: " & SchemaPath)
            End If
        End Using
        File.Move(tmp, DbPath)
        Console.WriteLine("created " & DbPath)
    End Sub

    Private Function Connect(file As String) As SqliteConnection
        Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}.ToString())
        c.Open()
        c.CreateFunction(Of String)("GETDATE", Function() DateTime.Now.ToString(DateFmt, CultureInfo.InvariantCulture), False)
        c.CreateFunction(Of Object, Object, Object, String)("DATEADD", AddressOf DateAdd, True)
        c.CreateFunction(Of String)("CONCAT", Function(a As Object()) String.Concat(a.Select(Function(x) If(x Is Nothing OrElse IsDBNull(x), "", Convert.ToString(x, CultureInfo.InvariantCulture)))), True)
        Using cmd = c.CreateCommand()
            cmd.CommandText = "CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT)"
            cmd.ExecuteNonQuery()
        End Using
        Return c
    End Function

    ''' <summary>T-SQL DATEADD(part, n, date) on 'yyyy-MM-dd HH:mm:ss' text (the part arrives quoted, see TSql.Rewrite);
    ''' the schema adds months and years.</summary>
    Private Function DateAdd(part As Object, n As Object, d As Object) As String
        Dim dt As DateTime
        If d Is Nothing OrElse n Is Nothing OrElse IsDBNull(d) OrElse IsDBNull(n) OrElse Not ParseDate(Convert.ToString(d, CultureInfo.InvariantCulture), dt) Then Return Nothing
        Dim k = CInt(Convert.ToDouble(n, CultureInfo.InvariantCulture))
        Select Case Convert.ToString(part).ToLowerInvariant()
            Case "year", "yy", "yyyy" : dt = dt.AddYears(k)
            Case "month", "mm", "m" : dt = dt.AddMonths(k)
            Case Else : Return Nothing
        End Select
        Return dt.ToString(DateFmt, CultureInfo.InvariantCulture)
    End Function
End Module
