' The TDS side of the SQL Server stand-in (see Program.vb): one session per client connection, the messages the
' managed SqlClient sends (PRELOGIN, LOGIN7, SQL batch, RPC, transaction manager request) and the tokens
' it reads back. Layouts follow the MS-TDS specification (TDS 7.4).
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite

''' <summary>Token stream of one answer. Every DONE is written with DONE_MORE; Finish clears it on the last one.</summary>
Public Class TdsBuf
    Public Const DONE As Integer = &HFD, DONEPROC As Integer = &HFE, DONEINPROC As Integer = &HFF
    Public Const DONE_MORE As Integer = 1, DONE_ERROR As Integer = 2, DONE_COUNT As Integer = &H10
    Public Const CMD_SELECT As Integer = &HC1, CMD_INSERT As Integer = &HC3, CMD_DELETE As Integer = &HC4, CMD_UPDATE As Integer = &HC5
    ' SQL_Latin1_General_CP1_CI_AS; only NVARCHAR data is ever sent, so the code page is not used for data
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly S As New MemoryStream()
    Public LastDonePos As Integer = -1

    Public Sub B(v As Integer)
        S.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Public Sub U16BE(v As Integer)
        B(v >> 8) : B(v)
    End Sub
    Public Sub I32(v As Integer)
        S.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub I64(v As Long)
        S.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Bytes(v As Byte())
        S.Write(v, 0, v.Length)
    End Sub
    Public Sub BVarChar(v As String)
        B(v.Length) : Bytes(Encoding.Unicode.GetBytes(v))
    End Sub

    Public Sub WriteDone(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token)
        LastDonePos = CInt(S.Position)
        U16(status Or DONE_MORE) : U16(curCmd) : I64(count)
    End Sub

    Public Sub WriteError(message As String, Optional number As Integer = 50000)
        Const server As String = "SqlServerStandIn"
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        B(&HAA)
        U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        I32(number) : B(1) : B(16)
        U16(message.Length) : Bytes(Encoding.Unicode.GetBytes(message))
        BVarChar(server) : BVarChar("") : I32(1)
    End Sub

    Public Sub WriteEnvChange(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(3 + newValue.Length * 2 + oldValue.Length * 2)
        B(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub WriteEnvChange(type As Integer, newValue As Byte(), oldValue As Byte())
        B(&HE3) : U16(3 + newValue.Length + oldValue.Length)
        B(type) : B(newValue.Length) : Bytes(newValue) : B(oldValue.Length) : Bytes(oldValue)
    End Sub

    Public Sub WriteLoginAck()
        Const prog As String = "Microsoft SQL Server"
        B(&HAD) : U16(1 + 4 + 1 + prog.Length * 2 + 4)
        B(1) : Bytes({&H74, 0, 0, 4}) : BVarChar(prog) : Bytes({11, 0, &HB, &HB8})
    End Sub

    Public Sub WriteReturnStatus(v As Integer)
        B(&H79) : I32(v)
    End Sub

    Public Sub WriteResultSet(rs As ResultSet)
        B(&H81) : U16(rs.Names.Count)
        For i = 0 To rs.Names.Count - 1
            ' Every column is flagged nullable whatever its real definition. SQL Server reports
            ' each column's actual nullability.
            I32(0) : U16(&H9) ' user type; flags: nullable, updatability unknown
            Select Case rs.Types(i)
                Case ColType.Int : B(&H26) : B(4)
                Case ColType.SmallInt : B(&H26) : B(2)
                Case ColType.BigInt : B(&H26) : B(8)
                Case ColType.Bit : B(&H68) : B(1)
                Case ColType.Float : B(&H6D) : B(8)
                Case ColType.DateTime : B(&H6F) : B(8)
                Case ColType.NVarChar : B(&HE7) : U16(8000) : Bytes(Collation)
                Case ColType.NVarCharMax : B(&HE7) : U16(&HFFFF) : Bytes(Collation)
            End Select
            Dim name = rs.Names(i)
            BVarChar(If(name.Length > 128, name.Substring(0, 128), name))
        Next
        For Each row In rs.Rows
            B(&HD1)
            For i = 0 To row.Length - 1
                WriteValue(rs.Types(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(t As ColType, v As Object)
        If IsDBNull(v) Then
            If t = ColType.NVarChar Then U16(&HFFFF) Else If t = ColType.NVarCharMax Then I64(-1) Else B(0)
            Return
        End If
        Select Case t
            Case ColType.Int : B(4) : I32(CInt(v))
            Case ColType.SmallInt : B(2) : U16(CShort(v))
            Case ColType.BigInt : B(8) : I64(CLng(v))
            Case ColType.Bit : B(1) : B(If(CLng(v) <> 0, 1, 0))
            Case ColType.Float : B(8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v, CultureInfo.InvariantCulture)))
            Case ColType.DateTime
                Dim d As DateTime
                ParseDate(CStr(v), d)
                B(8) : I32((d.Date - New DateTime(1900, 1, 1)).Days) : I32(CInt(Math.Round(d.TimeOfDay.Ticks / 10000.0 * 0.3)))
            Case Else
                Dim data = Encoding.Unicode.GetBytes(Text(v))
                If t = ColType.NVarChar Then
                    U16(data.Length) : Bytes(data)
                Else
                    I64(data.Length)
                    If data.Length > 0 Then I32(data.Length) : Bytes(data)
                    I32(0)
                End If
        End Select
    End Sub

    Private Shared Function Text(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
        If TypeOf v Is Byte() Then Return BitConverter.ToString(CType(v, Byte())).Replace("-", "")
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Public Function Finish() As Byte()
        Dim data = S.ToArray()
        If LastDonePos >= 0 Then data(LastDonePos) = CByte(data(LastDonePos) And Not DONE_MORE)
        Return data
    End Function
End Class

''' <summary>Reads a client message: RPC parameters and their values (TYPE_INFO + value).</summary>
Public Class TdsReader
    Private ReadOnly D As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), pos As Integer)
        D = data
        Me.Pos = pos
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= D.Length
        End Get
    End Property
    Public Function Peek() As Integer
        Return D(Pos)
    End Function
    Public Function B() As Integer
        Pos += 1
        Return D(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(D, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(D, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(D, Pos, r, 0, n)
        Pos += n
        Return r
    End Function
    Public Function UStr(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(D, Pos)
        Pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(D, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>A parameter's TYPE_INFO and value: Long, Boolean, DateTime, String or DBNull (the program sends int, bit,
    ''' datetime and nvarchar/nchar parameters).</summary>
    Public Function ParamValue() As Object
        Dim t = B()
        Select Case t
            Case &H26, &H68, &H6F ' INTN BITN DATETIMN
                B()
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Dim v = Bytes(n)
                Select Case t
                    Case &H26
                        Select Case n
                            Case 1 : Return CLng(v(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(v, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(v, 0))
                            Case Else : Return BitConverter.ToInt64(v, 0)
                        End Select
                    Case &H68 : Return v(0) <> 0
                    Case Else
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(v, 4) / 0.3))
                End Select
            Case &HE7, &HEF ' NVARCHAR NCHAR
                Dim maxLen = U16()
                Pos += 5 ' collation
                Dim v As Byte()
                If maxLen = &HFFFF Then
                    v = Plp()
                Else
                    Dim n = U16()
                    v = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                If v Is Nothing Then Return DBNull.Value
                Return Encoding.Unicode.GetString(v)
        End Select
        Throw New NotSupportedException("parameter of TDS type 0x" & t.ToString("X2") & " is not supported by the stand-in")
    End Function
End Class

Public Class TdsSession
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private PacketId As Integer = 1
    Private Runner As SqlRunner
    Private TxnId As Long = 0
    Private Shared NextTxnId As Long = 0

    Public Sub New(client As TcpClient)
        Me.Client = client
        Net = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' Either reset bit only rolls back a transaction the session still has open. SQL
                ' Server also resets other session state, and with the skip-transaction bit it
                ' keeps the open transaction rather than ending it.
                If (status And &H18) <> 0 AndAlso TxnId <> 0 Then ' the pool resets the session: end what the client left open
                    Try : Runner.Exec("ROLLBACK") : Catch : End Try
                    TxnId = 0
                End If
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : Login(msg)
                    Case &H1 : SqlBatch(msg)
                    Case &H3 : Rpc(msg)
                    Case &HE : TransactionRequest(msg)
                    Case Else
                        ' An attention (cancel) message also ends up here and closes the session.
                        ' SQL Server instead answers it with a DONE token carrying the attention
                        ' flag.
                        Console.Error.WriteLine("unsupported TDS message type 0x" & type.ToString("X2"))
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session ended: " & ex.ToString())
        Finally
            If Runner IsNot Nothing Then Runner.Conn.Dispose()
            Client.Close()
        End Try
    End Sub

    Private Function ReadFull(buf As Byte(), count As Integer) As Boolean
        Dim got As Integer = 0
        While got < count
            Dim n = Net.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>One client message (all its packets up to the one marked end-of-message); Nothing when the client left.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream()
        Dim hdr(7) As Byte
        status = 0
        Do
            If Not ReadFull(hdr, 8) Then Return Nothing
            type = hdr(0)
            status = status Or hdr(1)
            Dim len = ((CInt(hdr(2)) << 8) Or hdr(3)) - 8
            Dim body(Math.Max(len, 0) - 1) As Byte
            If Not ReadFull(body, len) Then Return Nothing
            ms.Write(body, 0, len)
            If (hdr(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Sub Send(o As TdsBuf)
        Dim data = o.Finish()
        Dim max = PacketSize - 8
        Dim off As Integer = 0
        Dim last As Boolean
        Do
            Dim n = Math.Min(max, data.Length - off)
            last = off + n >= data.Length
            Dim pk(n + 7) As Byte
            pk(0) = 4 : pk(1) = CByte(If(last, 1, 0))
            pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And &HFF)
            pk(5) = 51 : pk(6) = CByte(PacketId And &HFF)
            PacketId += 1
            Buffer.BlockCopy(data, off, pk, 8, n)
            Net.Write(pk, 0, pk.Length)
            off += n
        Loop Until last
    End Sub

    Private Sub Prelogin()
        Dim o As New TdsBuf()
        ' options VERSION, ENCRYPTION (NOT_SUP), INSTOPT, MARS (off); their data follows the option table (21 bytes)
        o.B(0) : o.U16BE(21) : o.U16BE(6)
        o.B(1) : o.U16BE(27) : o.U16BE(1)
        o.B(2) : o.U16BE(28) : o.U16BE(1)
        o.B(4) : o.U16BE(29) : o.U16BE(1)
        o.B(&HFF)
        o.Bytes({11, 0, &HB, &HB8, 0, 0, 2, 0, 0})
        Send(o)
    End Sub

    Private Sub Login(msg As Byte())
        Dim size = BitConverter.ToInt32(msg, 8)
        If size < 512 OrElse size > 32767 Then size = 4096
        ' Only the packet size and database name are read from LOGIN7, so the user name and
        ' password are never checked as SQL Server would. The database name is only echoed in the
        ' ENVCHANGE, because OpenDatabase takes no argument.
        Dim db = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        Dim o As New TdsBuf()
        Try
            Runner = New SqlRunner(OpenDatabase())
        Catch ex As Exception
            o.WriteError("Cannot open database: " & ex.Message, 4060)
            o.WriteDone(TdsBuf.DONE, TdsBuf.DONE_ERROR, 0, 0)
            Send(o)
            Return
        End Try
        o.WriteEnvChange(1, If(db = "", "master", db), "master")
        o.WriteEnvChange(7, TdsBuf.Collation, New Byte() {})
        o.WriteLoginAck()
        o.WriteEnvChange(4, size.ToString(CultureInfo.InvariantCulture), "4096")
        o.WriteDone(TdsBuf.DONE, 0, 0, 0)
        Send(o)
        PacketSize = size
    End Sub

    Private Sub SqlBatch(msg As Byte())
        Dim start = BitConverter.ToInt32(msg, 0) ' ALL_HEADERS
        Runner.Output = New TdsBuf()
        Runner.RunBatch(Encoding.Unicode.GetString(msg, start, msg.Length - start), New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False)
        If Runner.Output.LastDonePos < 0 Then Runner.Output.WriteDone(TdsBuf.DONE, 0, 0, 0)
        Send(Runner.Output)
    End Sub

    ''' <summary>RPC: sp_executesql (statement, declarations, values) or a stored procedure by name.</summary>
    Private Sub Rpc(msg As Byte())
        Dim rd As New TdsReader(msg, BitConverter.ToInt32(msg, 0))
        Dim o As New TdsBuf()
        Runner.Output = o
        While Not rd.AtEnd
            Dim ok As Boolean
            Try
                Dim nameLen = rd.U16()
                Dim procId As Integer = 0
                Dim name As String = Nothing
                If nameLen = &HFFFF Then procId = rd.U16() Else name = rd.UStr(nameLen)
                rd.U16() ' option flags
                Dim names As New List(Of String)
                Dim values As New List(Of Object)
                While Not rd.AtEnd AndAlso rd.Peek() <> &HFF
                    names.Add(rd.UStr(rd.B()))
                    rd.B() ' status flags
                    values.Add(rd.ParamValue())
                End While
                If Not rd.AtEnd Then rd.B() ' batch separator
                Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                If procId = 10 OrElse (name IsNot Nothing AndAlso ProcName(name).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)) Then
                    For k = 2 To values.Count - 1
                        args(names(k)) = values(k)
                    Next
                    ok = Runner.RunBatch(CStr(values(0)), args, True)
                ElseIf name IsNot Nothing Then
                    For k = 0 To values.Count - 1
                        args(names(k)) = values(k)
                    Next
                    ok = Runner.RunProcedure(name, args)
                Else
                    o.WriteError("RPC procedure id " & procId & " is not supported by the stand-in")
                    ok = False
                End If
            Catch ex As Exception
                o.WriteError(ex.Message)
                rd.Pos = msg.Length
                ok = False
            End Try
            ' The return status is always 0, even for a failed call. SQL Server sends the value
            ' the procedure returned.
            o.WriteReturnStatus(0)
            o.WriteDone(TdsBuf.DONEPROC, If(ok, 0, TdsBuf.DONE_ERROR), 0, 0)
        End While
        Send(o)
    End Sub

    ''' <summary>BeginTransaction / Commit / Rollback: SQLite BEGIN/COMMIT/ROLLBACK and the ENVCHANGE the client waits for.</summary>
    Private Sub TransactionRequest(msg As Byte())
        Dim request = BitConverter.ToUInt16(msg, BitConverter.ToInt32(msg, 0))
        Dim o As New TdsBuf()
        Dim status As Integer = 0
        Try
            ' Only begin, commit and rollback are handled, and the isolation level and transaction
            ' name in the request are ignored. Any other request, such as saving a transaction,
            ' gets a plain DONE with no effect, whereas SQL Server carries it out.
            Select Case request
                Case 5 ' begin
                    Runner.Exec("BEGIN")
                    TxnId = Threading.Interlocked.Increment(NextTxnId)
                    o.WriteEnvChange(8, BitConverter.GetBytes(TxnId), New Byte() {})
                Case 7, 8 ' commit, rollback
                    Dim old = TxnId
                    TxnId = 0
                    If request = 7 Then
                        Runner.Exec("COMMIT")
                    Else
                        Try : Runner.Exec("ROLLBACK") : Catch ex As SqliteException : End Try
                    End If
                    o.WriteEnvChange(If(request = 7, 9, 10), New Byte() {}, BitConverter.GetBytes(old))
            End Select
        Catch ex As Exception
            o.WriteError(ex.Message)
            status = TdsBuf.DONE_ERROR
        End Try
        o.WriteDone(TdsBuf.DONE, status, 0, 0)
        Send(o)
    End Sub
End Class
