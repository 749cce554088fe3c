' Runs T-SQL batches on SQLite for the SQL Server stand-in (see Program.vb) and writes the answers as TDS tokens.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class SqlRunner
    Public ReadOnly Conn As SqliteConnection
    Public Output As TdsBuf
    Public LastError As String

    Public Sub New(conn As SqliteConnection)
        Me.Conn = conn
    End Sub

    ''' <summary>Runs a batch: each statement answers its result set and DONE (DONEINPROC inside an RPC).
    ''' Stops at the first failing statement (ERROR token, DONE with the error bit) and returns False.</summary>
    Public Function RunBatch(sql As String, params As Dictionary(Of String, Object), inProc As Boolean) As Boolean
        Dim doneToken = If(inProc, TdsBuf.DONEINPROC, TdsBuf.DONE)
        Dim toks = Tokenize(sql)
        If FirstWord(toks) = "CREATE" AndAlso (FirstWord(toks, 1) = "PROC" OrElse FirstWord(toks, 1) = "PROCEDURE") Then
            Try
                StoreProcedure(toks)
                Output.WriteDone(doneToken, 0, 0, 0)
                Return True
            Catch ex As Exception
                Return Failed(ex, doneToken)
            End Try
        End If
        For Each st In SplitStatements(toks)
            Dim kw = FirstWord(st)
            Try
                RunStatement(st, kw, params, doneToken)
            Catch ex As Exception
                Return Failed(ex, doneToken)
            End Try
        Next
        Return True
    End Function

    Private Function Failed(ex As Exception, doneToken As Integer) As Boolean
        LastError = ex.Message
        Output.WriteError(ex.Message)
        Output.WriteDone(doneToken, TdsBuf.DONE_ERROR, 0, 0)
        Return False
    End Function

    Private Sub RunStatement(st As List(Of Tok), kw As String, params As Dictionary(Of String, Object), doneToken As Integer)
        Dim used As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = Rewrite(st, params.Keys, used)
            For Each v In used
                If params.ContainsKey(v) Then cmd.Parameters.AddWithValue(v, ToSqlite(params(v)))
            Next
            Using r = cmd.ExecuteReader()
                If r.FieldCount > 0 Then
                    Dim rs As New ResultSet(r)
                    Output.WriteResultSet(rs)
                    Output.WriteDone(doneToken, 0, TdsBuf.CMD_SELECT, rs.Rows.Count) ' no DONE_COUNT: only I/U/D add to RecordsAffected
                ElseIf kw = "INSERT" OrElse kw = "UPDATE" OrElse kw = "DELETE" Then
                    Dim code = If(kw = "INSERT", TdsBuf.CMD_INSERT, If(kw = "UPDATE", TdsBuf.CMD_UPDATE, TdsBuf.CMD_DELETE))
                    Output.WriteDone(doneToken, TdsBuf.DONE_COUNT, code, r.RecordsAffected)
                Else
                    Output.WriteDone(doneToken, 0, 0, 0)
                End If
            End Using
        End Using
    End Sub

    ''' <summary>CREATE PROCEDURE: the body is kept in __procs and run by RunProcedure.</summary>
    Private Sub StoreProcedure(toks As List(Of Tok))
        Dim name As String = Nothing, ps As String = Nothing, body As String = Nothing
        If Not ParseCreateProcedure(toks, name, ps, body) Then Throw New InvalidOperationException("CREATE PROCEDURE: no procedure name")
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "INSERT OR REPLACE INTO __procs (name, params, body) VALUES (@n, @p, @b)"
            cmd.Parameters.AddWithValue("@n", name)
            cmd.Parameters.AddWithValue("@p", ps)
            cmd.Parameters.AddWithValue("@b", body)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs a stored procedure's body with the RPC's parameters (missing ones are NULL).
    ''' Returns False after writing an ERROR token.</summary>
    Public Function RunProcedure(name As String, args As Dictionary(Of String, Object)) As Boolean
        Dim ps As String = Nothing, body As String = Nothing
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT params, body FROM __procs WHERE name = @n"
            cmd.Parameters.AddWithValue("@n", ProcName(name))
            Using r = cmd.ExecuteReader()
                If r.Read() Then ps = r.GetString(0) : body = r.GetString(1)
            End Using
        End Using
        If body Is Nothing Then
            LastError = "Could not find stored procedure '" & name & "'."
            Output.WriteError(LastError, 2812)
            Return False
        End If
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each line In ps.Split(CChar(vbLf), StringSplitOptions.RemoveEmptyEntries)
            Dim p = line.Split(" "c)
            Dim v As Object = DBNull.Value
            If args.ContainsKey(p(0)) Then v = args(p(0))
            Dim l As Long
            If {"INT", "SMALLINT", "BIGINT", "TINYINT", "BIT"}.Contains(p(1)) AndAlso Long.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), l) Then v = l
            If p(1).Contains("CHAR") AndAlso Not IsDBNull(v) AndAlso Not TypeOf v Is DateTime Then v = Convert.ToString(v, CultureInfo.InvariantCulture)
            values(p(0)) = v
        Next
        Return RunBatch(body, values, True)
    End Function

    Public Sub Exec(sql As String)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return CDate(v).ToString(DateFmt, CultureInfo.InvariantCulture)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        Return v
    End Function
End Class

Public Enum ColType
    Int
    SmallInt
    BigInt
    Bit
    Float
    DateTime
    NVarChar
    NVarCharMax
End Enum

''' <summary>A SELECT's rows, with each column's TDS type from its declared type, or from its values when it has none.</summary>
Public Class ResultSet
    Public ReadOnly Names As New List(Of String)
    Public ReadOnly Types As New List(Of ColType)
    Public ReadOnly Rows As New List(Of Object())
    Private Shared ReadOnly DateText As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}$")

    Public Sub New(r As SqliteDataReader)
        Dim n = r.FieldCount
        Dim decl(n - 1) As String
        For i = 0 To n - 1
            Names.Add(r.GetName(i))
            decl(i) = r.GetDataTypeName(i)
        Next
        While r.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                row(i) = r.GetValue(i)
            Next
            Rows.Add(row)
        End While
        For i = 0 To n - 1
            Dim c = i
            Dim values = Rows.Select(Function(x) x(c)).Where(Function(x) Not IsDBNull(x)).ToList()
            Dim t = DeclaredType(decl(i))
            If t Is Nothing OrElse Not values.All(Function(x) Fits(t.Value, x)) Then t = Infer(values)
            If t.Value = ColType.NVarChar AndAlso values.Any(Function(x) TypeOf x Is String AndAlso CStr(x).Length > 4000) Then t = ColType.NVarCharMax
            Types.Add(t.Value)
        Next
    End Sub

    Private Shared Function DeclaredType(decl As String) As ColType?
        Dim d = If(decl, "").ToUpperInvariant()
        Select Case d
            ' TINYINT is answered as a 4-byte int, unlike SQL Server, which sends tinyint as a
            ' 1-byte type, so the client reads Integer instead of Byte.
            Case "INT", "TINYINT" : Return ColType.Int
            Case "SMALLINT" : Return ColType.SmallInt
            Case "BIGINT" : Return ColType.BigInt
            Case "BIT" : Return ColType.Bit
            ' DECIMAL, NUMERIC, MONEY and SMALLMONEY columns are answered as float in this stub,
            ' unlike SQL Server, which sends them as its exact decimal and money types; the client
            ' therefore reads Double rather than Decimal and can see rounding in values such as
            ' prices.
            Case "FLOAT", "DECIMAL", "NUMERIC", "MONEY", "SMALLMONEY" : Return ColType.Float
            Case "DATETIME", "SMALLDATETIME", "DATETIME2", "DATE" : Return ColType.DateTime
        End Select
        If d.Contains("CHAR") OrElse d = "NTEXT" Then Return ColType.NVarChar
        Return Nothing ' INTEGER/REAL/TEXT/BLOB or none: decided by the values
    End Function

    Private Shared Function Fits(t As ColType, v As Object) As Boolean
        Select Case t
            Case ColType.Int : Return TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue
            Case ColType.SmallInt : Return TypeOf v Is Long AndAlso CLng(v) >= Short.MinValue AndAlso CLng(v) <= Short.MaxValue
            Case ColType.BigInt, ColType.Bit : Return TypeOf v Is Long
            Case ColType.Float : Return TypeOf v Is Long OrElse TypeOf v Is Double
            Case ColType.DateTime
                Dim d As DateTime
                Return TypeOf v Is String AndAlso ParseDate(CStr(v), d)
        End Select
        Return True
    End Function

    Private Shared Function Infer(values As List(Of Object)) As ColType
        If values.Count = 0 Then Return ColType.NVarChar
        If values.All(Function(x) TypeOf x Is Long) Then Return If(values.All(Function(x) Fits(ColType.Int, x)), ColType.Int, ColType.BigInt)
        If values.All(Function(x) TypeOf x Is Long OrElse TypeOf x Is Double) Then Return ColType.Float
        If values.All(Function(x) TypeOf x Is String AndAlso DateText.IsMatch(CStr(x))) Then Return ColType.DateTime
        Return ColType.NVarChar
    End Function
End Class
