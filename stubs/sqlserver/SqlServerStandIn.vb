' Stand-in for SQL Server: a small TDS 7.4 server on 127.0.0.1 that Mono's own System.Data.SqlClient talks to
' (PRELOGIN without encryption, LOGIN7, SQL batches, RPC sp_executesql, transactions, attention), handing the SQL
' to SqlEngine (SQLite). Start: mono SqlServerStandIn.exe <port> <sqlite-db-file> <path-to-colavirtual.sql>
' Client mode: mono SqlServerStandIn.exe query "<connection string>" "<sql>"   (SQLSTANDIN_LOG=1 logs each request)
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program
    Function Main(args() As String) As Integer
        If args.Length = 3 AndAlso args(0) = "query" Then Return Query(args(1), args(2))
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe <port> <sqlite-db-file> <colavirtual.sql> | query ""<connection string>"" ""<sql>""")
            Return 2
        End If
        Dim db = Path.GetFullPath(args(1))
        SqlEngine.CreateIfNew(db, args(2))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim s As New Session(client, db)
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    ''' <summary>Runs SQL through System.Data.SqlClient and prints each result set and the rows affected.</summary>
    Function Query(cs As String, sql As String) As Integer
        Try
            Using cn As New SqlConnection(cs), cmd As New SqlCommand(sql, cn)
                cn.Open()
                Using r = cmd.ExecuteReader()
                    Do
                        If r.FieldCount > 0 Then
                            Console.WriteLine(String.Join(vbTab, Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetName(i))))
                            While r.Read()
                                Console.WriteLine(String.Join(vbTab, Enumerable.Range(0, r.FieldCount).Select(Function(i) If(r.IsDBNull(i), "NULL",
                                    If(TypeOf r(i) Is Date, CDate(r(i)).ToString(SqlEngine.DateFormat), Convert.ToString(r(i), CultureInfo.InvariantCulture))))))
                            End While
                        End If
                    Loop While r.NextResult()
                    If r.RecordsAffected >= 0 Then Console.WriteLine("(" & r.RecordsAffected & " rows affected)")
                End Using
            End Using
            Return 0
        Catch ex As SqlException
            Console.Error.WriteLine(String.Join(Environment.NewLine, ex.Errors.Cast(Of SqlError).Select(Function(e) e.Message)))
            Return 1
        End Try
    End Function
End Module

''' <summary>Token stream writer (little-endian, UCS-2 strings).</summary>
Class Tokens
    Public ReadOnly Ms As New MemoryStream
    Public Sub B(x As Integer)
        Ms.WriteByte(CByte(x And &HFF))
    End Sub
    Public Sub Raw(x() As Byte)
        Ms.Write(x, 0, x.Length)
    End Sub
    Public Sub U16(x As Integer)
        Raw(BitConverter.GetBytes(CUShort(x And &HFFFF)))
    End Sub
    Public Sub I32(x As Integer)
        Raw(BitConverter.GetBytes(x))
    End Sub
    Public Sub I64(x As Long)
        Raw(BitConverter.GetBytes(x))
    End Sub
    Public Sub BStr(s As String)
        B(s.Length)
        Raw(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub
    ''' <summary>ENVCHANGE; chars: the values are B_VARCHAR strings, whose length byte counts characters.</summary>
    Public Sub EnvChange(type As Integer, newValue() As Byte, oldValue() As Byte, Optional chars As Boolean = False)
        Dim d = If(chars, 2, 1)
        B(&HE3) : U16(3 + newValue.Length + oldValue.Length) : B(type)
        B(newValue.Length \ d) : Raw(newValue) : B(oldValue.Length \ d) : Raw(oldValue)
    End Sub
End Class

''' <summary>Reader over one request's payload.</summary>
Class Reader
    Public Buf() As Byte, P As Integer
    Public Sub New(b() As Byte)
        Buf = b
    End Sub
    Public Function B() As Integer
        P += 1
        Return Buf(P - 1)
    End Function
    Public Function U16() As Integer
        P += 2
        Return BitConverter.ToUInt16(Buf, P - 2)
    End Function
    Public Function I32() As Integer
        P += 4
        Return BitConverter.ToInt32(Buf, P - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte : Array.Copy(Buf, P, r, 0, n) : P += n : Return r
    End Function
    Public Function Str(chars As Integer) As String
        P += chars * 2 : Return Encoding.Unicode.GetString(Buf, P - chars * 2, chars * 2)
    End Function
    ''' <summary>Partially length-prefixed value: chunks until a zero-length one (or Nothing for NULL).</summary>
    Public Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(Buf, P) : P += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = I32()
            If n = 0 Then Return ms.ToArray()
            ms.Write(Buf, P, n) : P += n
        Loop
    End Function
End Class

''' <summary>One client connection: reads TDS messages and answers them.</summary>
Class Session
    ReadOnly Client As TcpClient, Net As NetworkStream, DbPath As String
    Shared ReadOnly Log As Boolean = Environment.GetEnvironmentVariable("SQLSTANDIN_LOG") = "1"
    Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}
    Dim Engine As SqlEngine, PacketSize As Integer = 4096, InTran As Boolean, TranId As Long

    Sub New(c As TcpClient, db As String)
        Client = c : Net = c.GetStream() : DbPath = db
    End Sub

    Sub Run()
        Try
            Do
                Dim type, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' A reset-connection flag only rolls back an open transaction here; real SQL
                ' Server also resets the session's SET options, drops its temporary tables and
                ' clears other session state.
                If (status And 8) <> 0 AndAlso InTran Then Engine.Exec("ROLLBACK") : InTran = False ' reset connection
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : Login(New Reader(msg))
                    Case 1, 3 : Request(New Reader(msg), type = 3)
                    Case &HE : TransactionRequest(New Reader(msg))
                    Case 6 : Dim t As New Tokens : t.Done(&HFD, &H20, 0, 0) : Send(t)
                End Select
            Loop
        Catch ex As Exception ' the client went away or sent what the stand-in cannot read: drop this connection
            If Log AndAlso Not TypeOf ex Is IOException Then Console.Error.WriteLine("[connection] " & ex.Message)
        Finally
            If Engine IsNot Nothing Then Engine.Close()
            Client.Close()
        End Try
    End Sub

    Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If ms.Length = 0 Then type = h(0) : status = h(1)
            Dim body = ReadExact(h(2) * 256 + h(3) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = Net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Sends a token stream as tabular-result packets of the negotiated size.</summary>
    Sub Send(t As Tokens)
        Dim data = t.Ms.ToArray(), pos = 0, id = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pk(n + 7) As Byte
            pk(0) = 4 : pk(1) = CByte(If(last, 1, 0)) : pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And &HFF)
            pk(6) = CByte(id And &HFF) : id += 1
            Array.Copy(data, pos, pk, 8, n)
            Net.Write(pk, 0, pk.Length)
            pos += n
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>PRELOGIN answer: version 11.0, encryption not supported, no instance, no MARS.</summary>
    Sub Prelogin()
        Dim t As New Tokens
        Dim opts = {New Byte() {11, 0, 8, &H34, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim ids = {0, 1, 2, 4}, offset = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            t.B(ids(k)) : t.B(offset >> 8) : t.B(offset And &HFF) : t.B(0) : t.B(opts(k).Length)
            offset += opts(k).Length
        Next
        t.B(&HFF)
        For Each o In opts : t.Raw(o) : Next
        Send(t)
    End Sub

    ''' <summary>LOGIN7: any login is accepted; answers the database, collation and packet size, and LOGINACK.</summary>
    Sub Login(r As Reader)
        PacketSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(r.Buf, 8)))
        r.P = 68 : Dim dbOff = r.U16(), dbLen = r.U16()
        ' A login without a database name is answered as colavirtual, and every name opens the
        ' same SQLite file, while real SQL Server uses the login's default database, opens the one
        ' named and refuses the login for an unknown name.
        Dim db = If(dbLen > 0, Encoding.Unicode.GetString(r.Buf, dbOff, dbLen * 2), "colavirtual")
        Engine = New SqlEngine(DbPath)
        Dim t As New Tokens
        t.EnvChange(1, Ucs(db), Ucs("master"), True)
        t.EnvChange(7, Collation, {})
        t.EnvChange(4, Ucs(PacketSize.ToString()), Ucs("4096"), True)
        Dim prog = "Microsoft SQL Server"
        t.B(&HAD) : t.U16(1 + 4 + 1 + prog.Length * 2 + 4) : t.B(1) : t.Raw({&H74, 0, 0, 4}) : t.BStr(prog) : t.Raw({11, 0, 8, &H34})
        t.Done(&HFD, 0, 0, 0)
        Send(t)
    End Sub

    Shared Function Ucs(s As String) As Byte()
        Return Encoding.Unicode.GetBytes(s)
    End Function

    ''' <summary>ALL_HEADERS: returns the query-notification request if the command carries one.</summary>
    Function ReadHeaders(r As Reader) As NotifyRequest
        Dim start = r.P, total = r.I32(), n As NotifyRequest = Nothing
        While r.P < start + total
            Dim hStart = r.P, len = r.I32(), type = r.U16()
            ' Only the query-notification header (type 1) is read; the transaction descriptor
            ' (type 2) and trace activity (type 3) headers are skipped, so a request is not
            ' checked against the client's transaction as SQL Server checks it.
            If type = 1 Then
                n = New NotifyRequest
                n.Id = r.Str(r.U16() \ 2)
                n.Options = r.Str(r.U16() \ 2)
            End If
            r.P = hStart + len
        End While
        Return n
    End Function

    ''' <summary>SQL batch (rpc = False) or RPC sp_executesql with typed parameters.</summary>
    Sub Request(r As Reader, rpc As Boolean)
        Dim notify = ReadHeaders(r)
        Dim sql As String, prm As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), outs As New List(Of String)
        Dim t As New Tokens, ok = True, attn = False
        Try
            If Not rpc Then
                sql = Encoding.Unicode.GetString(r.Buf, r.P, r.Buf.Length - r.P)
            Else
                Dim nameLen = r.U16()
                Dim proc = If(nameLen = &HFFFF, CStr(r.U16()), r.Str(nameLen))
                r.U16()
                Dim values As New List(Of Object)
                While r.P < r.Buf.Length AndAlso r.Buf(r.P) <> &H80 AndAlso r.Buf(r.P) <> &HFF
                    Dim name = r.Str(r.B())
                    Dim status = r.B()
                    Dim v = ReadValue(r)
                    values.Add(v)
                    If name <> "" AndAlso values.Count > 2 Then prm(name) = v
                    If (status And 1) <> 0 Then outs.Add(name)
                End While
                If proc <> "10" AndAlso Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    Throw New NotSupportedException("procedure " & proc & " is not supported by the stand-in")
                End If
                sql = CStr(values(0))
            End If
            If Log Then Console.Error.WriteLine("[" & If(rpc, "rpc", "batch") & "] " & sql & If(prm.Count > 0, "  {" & String.Join(", ", prm.Select(Function(p) p.Key & "=" & Convert.ToString(p.Value))) & "}", "") &
                                               If(notify IsNot Nothing, "  <notify id=" & notify.Id & " " & notify.Options & ">", ""))
            Engine.Run(sql, prm, notify, Sub(res) WriteResult(t, res, rpc), AddressOf AttentionArrived)
        Catch ex As AttentionException
            attn = True
        Catch ex As Exception
            If Log Then Console.Error.WriteLine("[error] " & ex.Message)
            ' The first failing statement ends the whole batch here, and the statements after it
            ' never run; SQL Server, for statement-level errors such as a constraint violation,
            ' goes on with the next statement of the batch.
            WriteError(t, ex) : ok = False
        End Try
        If attn Then
            t.Done(&HFD, &H20, 0, 0)
        ElseIf rpc Then
            t.B(&H79) : t.I32(If(ok, 0, 1))
            For k = 0 To outs.Count - 1
                Dim v = If(prm.ContainsKey(outs(k)), prm(outs(k)), Nothing)
                Dim c = KindOf(v)
                t.B(&HAC) : t.U16(k) : t.BStr(outs(k)) : t.B(1) : t.I32(0) : t.U16(1)
                WriteTypeInfo(t, c) : WriteValue(t, c, v)
            Next
            t.Done(&HFE, If(ok, 0, 2), 0, 0)
        Else
            t.Done(&HFD, If(ok, 0, 2), 0, 0)
        End If
        Send(t)
    End Sub

    ''' <summary>Polled while a RECEIVE waits: true when the client has sent an attention (cancel).</summary>
    Function AttentionArrived() As Boolean
        If Not Client.Client.Poll(0, SelectMode.SelectRead) Then Return False
        Dim type, status As Integer
        If ReadMessage(type, status) Is Nothing Then Throw New IOException("client closed")
        Return type = 6
    End Function

    Sub WriteResult(t As Tokens, r As Result, rpc As Boolean)
        If r.Cols IsNot Nothing Then
            t.B(&H81) : t.U16(r.Cols.Count)
            For Each c In r.Cols
                t.I32(0) : t.U16(&H9) : WriteTypeInfo(t, c) : t.BStr(c.Name)
            Next
            For Each row In r.Rows
                t.B(&HD1)
                For k = 0 To r.Cols.Count - 1 : WriteValue(t, r.Cols(k), row(k)) : Next
            Next
        End If
        t.Done(If(rpc, &HFF, &HFD), 1 Or If(r.HasCount, &H10, 0), r.CurCmd, r.Count)
    End Sub

    Shared Function KindOf(v As Object) As Col
        If TypeOf v Is Guid Then Return New Col("", "uniqueidentifier")
        If TypeOf v Is Boolean Then Return New Col("", "bit")
        If TypeOf v Is Date Then Return New Col("", "datetime")
        If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return New Col("", "float")
        If TypeOf v Is Long Then Return New Col("", "bigint")
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return New Col("", "int")
        Return New Col("", "nvarchar")
    End Function

    Shared Sub WriteTypeInfo(t As Tokens, c As Col)
        Select Case c.Kind
            Case "int" : t.B(&H26) : t.B(4)
            Case "bigint" : t.B(&H26) : t.B(8)
            Case "smallint" : t.B(&H26) : t.B(2)
            Case "tinyint" : t.B(&H26) : t.B(1)
            Case "bit" : t.B(&H68) : t.B(1)
            Case "datetime" : t.B(&H6F) : t.B(8)
            Case "float" : t.B(&H6D) : t.B(8)
            Case "uniqueidentifier" : t.B(&H24) : t.B(16)
            Case "xml" : t.B(&HF1) : t.B(0)
            Case Else : t.B(&HE7) : t.U16(If(c.Size < 0 OrElse c.Size > 4000, &HFFFF, c.Size * 2)) : t.Raw(Collation)
        End Select
    End Sub

    Shared Sub WriteValue(t As Tokens, c As Col, v As Object)
        Dim inv = CultureInfo.InvariantCulture
        Dim isNull = v Is Nothing OrElse IsDBNull(v)
        Select Case c.Kind
            Case "int", "bigint", "smallint", "tinyint"
                Dim n = If(c.Kind = "int", 4, If(c.Kind = "bigint", 8, If(c.Kind = "smallint", 2, 1)))
                If isNull Then t.B(0) Else t.B(n) : t.Raw(BitConverter.GetBytes(Convert.ToInt64(v, inv)).Take(n).ToArray())
            Case "bit"
                If isNull Then t.B(0) Else t.B(1) : t.B(If(If(TypeOf v Is String, Not {"0", "false", ""}.Contains(CStr(v).Trim().ToLowerInvariant()), Convert.ToBoolean(v, inv)), 1, 0))
            Case "float"
                If isNull Then t.B(0) Else t.B(8) : t.Raw(BitConverter.GetBytes(Convert.ToDouble(v, inv)))
            Case "uniqueidentifier"
                If isNull Then t.B(0) Else t.B(16) : t.Raw(If(TypeOf v Is Guid, CType(v, Guid), Guid.Parse(v.ToString())).ToByteArray())
            Case "datetime"
                If isNull Then t.B(0) : Return
                Dim d As Date
                If TypeOf v Is Date Then
                    d = CDate(v)
                ElseIf TypeOf v Is String Then
                    d = Date.Parse(CStr(v), inv)
                Else
                    d = New Date(1900, 1, 1).AddDays(Convert.ToDouble(v, inv))
                End If
                Dim days = CInt((d.Date - New Date(1900, 1, 1)).TotalDays), ticks = CInt(Math.Round((d - d.Date).Ticks / 10000D * 0.3D))
                If ticks >= 25920000 Then days += 1 : ticks = 0 ' 23:59:59.999 rounds up to the next day, as in SQL Server
                t.B(8) : t.I32(days) : t.I32(ticks)
            Case Else ' nvarchar, xml
                Dim plp = c.Kind = "xml" OrElse c.Size < 0 OrElse c.Size > 4000
                If isNull Then
                    If plp Then t.I64(-1) Else t.U16(&HFFFF)
                    Return
                End If
                Dim b = Encoding.Unicode.GetBytes(If(TypeOf v Is Double, CDbl(v).ToString("R", inv), Convert.ToString(v, inv)))
                If plp Then
                    t.I64(b.Length)
                    If b.Length > 0 Then t.I32(b.Length) : t.Raw(b)
                    t.I32(0)
                Else
                    t.U16(b.Length) : t.Raw(b)
                End If
        End Select
    End Sub

    ''' <summary>One RPC parameter's TYPE_INFO and value.</summary>
    Shared Function ReadValue(r As Reader) As Object
        Dim type = r.B()
        Select Case type
            Case &H26, &H68, &H6D, &H6F, &H24, &H6E, &H6A, &H6C ' INTN BITN FLTN DATETIMN GUIDN MONEYN DECIMALN NUMERICN
                r.B()
                Dim scale = 0
                If type = &H6A OrElse type = &H6C Then r.B() : scale = r.B()
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Dim b = r.Bytes(n)
                Select Case type
                    Case &H26 : Return If(n = 1, CInt(b(0)), If(n = 2, CInt(BitConverter.ToInt16(b, 0)), If(n = 4, BitConverter.ToInt32(b, 0), CObj(BitConverter.ToInt64(b, 0)))))
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H24 : Return New Guid(b)
                    Case &H6E : Return If(n = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case &H6F
                        If n = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
                    Case Else
                        Dim d As New Decimal(BitConverter.ToInt32(b, 1), If(n > 5, BitConverter.ToInt32(b, 5), 0), If(n > 9, BitConverter.ToInt32(b, 9), 0), b(0) = 0, CByte(scale))
                        Return d
                End Select
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR NCHAR VARCHAR CHAR
                Dim max = r.U16() : r.Bytes(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = r.Plp()
                Else
                    Dim n = r.U16()
                    b = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                If b Is Nothing Then Return DBNull.Value
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(b), Encoding.GetEncoding(28591).GetString(b))
            Case &H30 : Return r.B()
            Case &H32 : Return r.B() <> 0
            Case &H34 : Return CInt(BitConverter.ToInt16(r.Bytes(2), 0))
            Case &H38 : Return r.I32()
            Case &H7F : Return BitConverter.ToInt64(r.Bytes(8), 0)
            Case &H3E : Return BitConverter.ToDouble(r.Bytes(8), 0)
            Case &H1F : Return DBNull.Value
        End Select
        Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported by the stand-in")
    End Function

    Shared Sub WriteError(t As Tokens, ex As Exception)
        Dim msg = Text.RegularExpressions.Regex.Replace(ex.Message, "^SQLite error\s*", "").Replace(vbCr, " ").Replace(vbLf, " ")
        If msg.Length > 2000 Then msg = msg.Substring(0, 2000)
        ' Only SQLite's UNIQUE and NOT NULL failures get SQL Server numbers, 2627 and 515, and
        ' every other error gets 50000, the number real SQL Server gives a RAISERROR text message;
        ' a duplicate in a unique index, which SQL Server reports as 2601, also comes out as 2627.
        Dim number = If(msg.Contains("UNIQUE constraint"), 2627, If(msg.Contains("NOT NULL constraint"), 515, 50000))
        Dim server = "standin"
        t.B(&HAA) : t.U16(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        t.I32(number) : t.B(1) : t.B(16) : t.U16(msg.Length) : t.Raw(Encoding.Unicode.GetBytes(msg)) : t.BStr(server) : t.B(0) : t.I32(1)
    End Sub

    ''' <summary>Transaction manager request: begin, commit, rollback (SQLite BEGIN/COMMIT/ROLLBACK).</summary>
    Sub TransactionRequest(r As Reader)
        ReadHeaders(r)
        Dim kind = r.U16(), t As New Tokens
        Dim id = BitConverter.GetBytes(TranId)
        Try
            ' Only the request kind is read: the isolation level and transaction name after it are
            ' ignored, and so is the flag that asks a commit or rollback to begin a new
            ' transaction. Any other kind, such as a savepoint, gets only a DONE.
            Select Case kind
                Case 5 : Engine.Exec("BEGIN") : InTran = True : TranId += 1 : t.EnvChange(8, BitConverter.GetBytes(TranId), {})
                Case 7 : Engine.Exec("COMMIT") : InTran = False : t.EnvChange(9, {}, id)
                Case 8 : Engine.Exec("ROLLBACK") : InTran = False : t.EnvChange(10, {}, id)
            End Select
            t.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            WriteError(t, ex) : t.Done(&HFD, 2, 0, 0)
        End Try
        Send(t)
    End Sub
End Class
