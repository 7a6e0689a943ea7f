' Stand-in for SQL Server (with SqlServerStandIn.vb): runs the T-SQL that the clients send on SQLite
' (Mono.Data.Sqlite), translating the few T-SQL forms the project's SQL uses, and keeps the query
' notification subscriptions and queues that SqlDependency's listener reads with WAITFOR(RECEIVE ...).
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>A column of an answer: name, TDS kind (int, bigint, smallint, tinyint, bit, datetime, float, nvarchar,
''' uniqueidentifier, xml) and, for nvarchar, its length in characters (-1 = max).</summary>
Public Class Col
    Public Name As String, Kind As String, Size As Integer
    Public Sub New(name As String, kind As String, Optional size As Integer = 4000)
        Me.Name = name : Me.Kind = kind : Me.Size = size
    End Sub
End Class

''' <summary>What one statement answers: rows (Cols not Nothing) or a count of changed rows.</summary>
Public Class Result
    Public Cols As List(Of Col), Rows As New List(Of Object())
    Public Count As Long, CurCmd As Integer, HasCount As Boolean
End Class

''' <summary>The query-notification request a command carries in its ALL_HEADERS.</summary>
Public Class NotifyRequest
    Public Id As String, Options As String
End Class

Public Class AttentionException
    Inherits Exception
End Class

<SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class GetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Now.ToString(SqlEngine.DateFormat, CultureInfo.InvariantCulture)
    End Function
End Class

Public Class SqlEngine
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Const I As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Const QnType As String = "http://schemas.microsoft.com/SQL/Notifications/QueryNotification"

    ' Service Broker state shared by all sessions: queues by name and the pending subscriptions.
    Shared ReadOnly Gate As New Object
    Shared ReadOnly Queues As New Dictionary(Of String, Queue(Of Object()))(StringComparer.OrdinalIgnoreCase)
    Shared ReadOnly Subs As New List(Of Tuple(Of String, String, HashSet(Of String)))  ' id, service, tables
    Shared MessageNo As Integer

    ReadOnly Conn As SqliteConnection

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(GetDateFunction))
    End Sub

    Public Sub New(dbPath As String)
        Conn = New SqliteConnection("Data Source=" & dbPath & ";Default Timeout=30")
        Conn.Open()
    End Sub

    Public Sub Close()
        Conn.Dispose()
    End Sub

    ''' <summary>Creates the database file from the T-SQL script (batches separated by GO lines) when it is new.</summary>
    Public Shared Sub CreateIfNew(dbPath As String, scriptPath As String)
        If File.Exists(dbPath) Then Return
        Dim e As New SqlEngine(dbPath)
        Try
            e.Exec("PRAGMA journal_mode=WAL")
            For Each batch In Regex.Split(File.ReadAllText(scriptPath), "^\s*GO\s*$", RegexOptions.Multiline Or I)
                For Each st In SplitStatements(batch)
                    e.Exec(Translate(st))
                Next
            Next
            e.Close()
        Catch
            e.Close()
            File.Delete(dbPath) ' so that the next start creates it again
            Throw
        End Try
    End Sub

    Public Sub Exec(sql As String)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs a batch: each statement's answer goes to emit. prm holds the RPC parameters (output ones are set
    ''' here); attention tells whether the client cancelled while a RECEIVE waits.</summary>
    Public Sub Run(batch As String, prm As Dictionary(Of String, Object), notify As NotifyRequest,
                   emit As Action(Of Result), attention As Func(Of Boolean))
        Dim t = batch.Trim()
        ' SqlDependency's listener set-up: a procedure that drops its queue, then queue, service and dialog.
        If Regex.IsMatch(t, "^CREATE\s+PROCEDURE\b", I) Then emit(New Result) : Return
        Dim m = Regex.Match(t, "\bCREATE\s+QUEUE\s+(\[[^\]]+\]|\S+)", I)
        If m.Success Then
            Dim queue = Bare(m.Groups(1).Value)
            SyncLock Gate
                If Not Queues.ContainsKey(queue) Then Queues(queue) = New Queue(Of Object())
            End SyncLock
            If prm.ContainsKey("@dialog_handle") Then prm("@dialog_handle") = Guid.NewGuid()
            emit(New Result) : Return
        End If
        Dim read As New HashSet(Of String)
        For Each st In SplitStatements(t)
            RunStatement(st, prm, emit, attention, read)
        Next
        If notify IsNot Nothing AndAlso read.Count > 0 Then
            Dim svc = Regex.Match(If(notify.Options, ""), "service=([^;]+)", RegexOptions.IgnoreCase).Groups(1).Value
            SyncLock Gate
                Subs.Add(Tuple.Create(notify.Id, Bare(svc), read))
            End SyncLock
        End If
    End Sub

    Sub RunStatement(st As String, prm As Dictionary(Of String, Object), emit As Action(Of Result),
                     attention As Func(Of Boolean), read As HashSet(Of String))
        Dim m As Match
        If Regex.IsMatch(st, "^select\s+is_broker_enabled\s+from\s+sys\.databases\b", I) Then
            Dim r As New Result With {.Cols = New List(Of Col) From {New Col("is_broker_enabled", "bit")}, .HasCount = True, .Count = 1, .CurCmd = &HC1}
            r.Rows.Add(New Object() {True})
            emit(r) : Return
        End If
        If Regex.IsMatch(st, "^(SET\s|BEGIN\s+CONVERSATION\s+TIMER\b|END\s+CONVERSATION\b|DROP\s+(SERVICE|PROCEDURE)\b)", I) Then emit(New Result) : Return
        m = Regex.Match(st, "^DROP\s+QUEUE\s+(\[[^\]]+\]|\S+)", I)
        If m.Success Then
            SyncLock Gate
                Queues.Remove(Bare(m.Groups(1).Value))
            End SyncLock
            emit(New Result) : Return
        End If
        m = Regex.Match(st, "^WAITFOR\s*\(\s*RECEIVE\b.*?\bFROM\s+(\[[^\]]+\]|[^\s)]+)\s*\)\s*,\s*TIMEOUT\s+(@\w+|\d+)", I)
        If m.Success Then
            Dim tv = m.Groups(2).Value
            emit(Receive(Bare(m.Groups(1).Value), CInt(If(tv.StartsWith("@"), prm(tv), tv)), attention)) : Return
        End If

        Using cmd = Conn.CreateCommand()
            cmd.CommandText = Translate(st)
            For Each p In prm
                cmd.Parameters.Add(New SqliteParameter(p.Key, ToSqlite(p.Value)))
            Next
            Using rd = cmd.ExecuteReader()
                Dim r As New Result With {.HasCount = True}
                If rd.FieldCount > 0 Then
                    r.CurCmd = &HC1
                    While rd.Read()
                        Dim row(rd.FieldCount - 1) As Object
                        rd.GetValues(row)
                        r.Rows.Add(row)
                    End While
                    r.Cols = New List(Of Col)
                    For c = 0 To rd.FieldCount - 1
                        r.Cols.Add(ColumnOf(rd.GetName(c), rd.GetDataTypeName(c), r.Rows, c))
                    Next
                    r.Count = r.Rows.Count
                    For Each tm As Match In Regex.Matches(st, "\b(?:FROM|JOIN)\s+(\[[^\]]+\]\.)?(\[[^\]]+\]|\w+)", I)
                        read.Add(Bare(tm.Groups(2).Value))
                    Next
                Else
                    Dim dm = Regex.Match(st, "^(INSERT|UPDATE|DELETE)\s+(?:INTO\s+|FROM\s+)?(\[dbo\]\.|dbo\.)?(\[[^\]]+\]|\w+)", I)
                    r.HasCount = dm.Success
                    If dm.Success Then
                        r.Count = rd.RecordsAffected
                        r.CurCmd = Array.IndexOf({"INSERT", "DELETE", "UPDATE"}, dm.Groups(1).Value.ToUpperInvariant()) + &HC3
                        If r.Count > 0 Then Changed(Bare(dm.Groups(3).Value), dm.Groups(1).Value.ToLowerInvariant())
                    End If
                End If
                emit(r)
            End Using
        End Using
    End Sub

    ''' <summary>The column's TDS kind: from the declared T-SQL type (kept by Translate as T_TYPE), else by value.</summary>
    Shared Function ColumnOf(name As String, decl As String, rows As List(Of Object()), c As Integer) As Col
        Dim m = Regex.Match(If(decl, ""), "^(?:T_)?(\w+)\s*(?:\(\s*(\d+|MAX))?", RegexOptions.IgnoreCase)
        Select Case m.Groups(1).Value.ToUpperInvariant()
            Case "INT", "INTEGER" : Return New Col(name, "int")
            Case "BIGINT" : Return New Col(name, "bigint")
            Case "SMALLINT" : Return New Col(name, "smallint")
            Case "TINYINT" : Return New Col(name, "tinyint")
            Case "BIT" : Return New Col(name, "bit")
            Case "DATETIME", "DATE", "SMALLDATETIME" : Return New Col(name, "datetime")
            Case "FLOAT", "REAL" : Return New Col(name, "float")
            Case "NVARCHAR", "VARCHAR", "NCHAR", "CHAR", "TEXT", "NTEXT"
                Dim n = m.Groups(2).Value
                Return New Col(name, "nvarchar", If(n = "" OrElse n.ToUpperInvariant() = "MAX", -1, CInt(n)))
        End Select
        Dim v = rows.Select(Function(r) r(c)).FirstOrDefault(Function(x) Not IsDBNull(x))
        If TypeOf v Is Long Then
            Return New Col(name, If(rows.All(Function(r) IsDBNull(r(c)) OrElse Math.Abs(CLng(r(c))) <= Integer.MaxValue), "int", "bigint"))
        End If
        If TypeOf v Is Double Then Return New Col(name, "float")
        Return New Col(name, "nvarchar", If(rows.Any(Function(r) Convert.ToString(r(c)).Length > 4000), -1, 4000))
    End Function

    Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Date Then Return CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
        If TypeOf v Is Guid Then Return v.ToString()
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer Then Return Convert.ToInt64(v)
        Return v
    End Function

    ''' <summary>T-SQL to SQLite, outside string literals only: dbo prefixes, N'..', TOP (n), SCOPE_IDENTITY(),
    ''' and in CREATE TABLE the identity key and the declared types (kept as T_TYPE so answers can follow them).</summary>
    Public Shared Function Translate(st As String) As String
        Dim parts = Regex.Split(st, "('(?:[^']|'')*')")
        Dim limit As String = Nothing
        Dim create = Regex.IsMatch(st, "^\s*CREATE\s+TABLE\b", I)
        For k = 0 To parts.Length - 1 Step 2
            Dim c = Regex.Replace(parts(k), "(\[dbo\]|\bdbo)\.", "", I)
            c = Regex.Replace(c, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", I)
            Dim top = Regex.Match(c, "\bTOP\s*\(?\s*(\d+|@\w+)\s*\)?", I)
            If top.Success Then limit = top.Groups(1).Value : c = c.Remove(top.Index, top.Length)
            If k + 1 < parts.Length Then c = Regex.Replace(c, "\bN$", "")
            If create Then
                c = Regex.Replace(c, "\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", I)
                c = Regex.Replace(c, "(\]\s+)(BIGINT|SMALLINT|TINYINT|INT|BIT|DATETIME|DATE|FLOAT|REAL|(N?VAR|N)?CHAR)\b(\s*\(\s*(\d+|MAX)\s*\))?",
                                  Function(x) x.Groups(1).Value & "T_" & x.Groups(2).Value & x.Groups(4).Value.Replace(" ", "") &
                                              If(x.Groups(2).Value.ToUpperInvariant().EndsWith("CHAR"), " COLLATE NOCASE", ""), I)
            End If
            parts(k) = c
        Next
        Dim sql = String.Concat(parts).Trim().TrimEnd(";"c)
        Return If(limit Is Nothing, sql, sql & " LIMIT " & limit)
    End Function

    ''' <summary>Splits a batch at the semicolons outside quotes, brackets and comments; drops the comments.</summary>
    Public Shared Function SplitStatements(batch As String) As List(Of String)
        Dim list As New List(Of String), sb As New Text.StringBuilder
        Dim p = 0
        While p < batch.Length
            Dim ch = batch(p)
            If ch = "'"c OrElse ch = "["c OrElse ch = """"c Then
                Dim close = If(ch = "["c, "]"c, ch)
                Dim e = batch.IndexOf(close, p + 1)
                While e >= 0 AndAlso e + 1 < batch.Length AndAlso batch(e + 1) = close
                    e = batch.IndexOf(close, e + 2)
                End While
                If e < 0 Then e = batch.Length - 1
                sb.Append(batch, p, e - p + 1) : p = e + 1
            ElseIf ch = "-"c AndAlso p + 1 < batch.Length AndAlso batch(p + 1) = "-"c Then
                Dim e = batch.IndexOf(vbLf, p)
                p = If(e < 0, batch.Length, e)
            ElseIf ch = "/"c AndAlso p + 1 < batch.Length AndAlso batch(p + 1) = "*"c Then
                Dim e = batch.IndexOf("*/", p + 2)
                p = If(e < 0, batch.Length, e + 2)
            ElseIf ch = ";"c Then
                If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
                sb.Clear() : p += 1
            Else
                sb.Append(ch) : p += 1
            End If
        End While
        If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
        Return list
    End Function

    Shared Function Bare(name As String) As String
        Return name.Trim().Trim("["c, "]"c, """"c).ToLowerInvariant()
    End Function

    ''' <summary>A change to a table ends the subscriptions of the queries that read it: each one becomes a
    ''' query-notification message on its service's queue.</summary>
    Shared Sub Changed(table As String, info As String)
        SyncLock Gate
            For Each s In Subs.Where(Function(x) x.Item3.Contains(table)).ToList()
                Subs.Remove(s)
                If Not Queues.ContainsKey(s.Item2) Then Continue For
                MessageNo += 1
                Dim body = "<qn:QueryNotification xmlns:qn=""" & QnType & """ id=""" & MessageNo & """ type=""change"" source=""data"" info=""" & info &
                           """ database_id=""5"" sid=""0x01""><qn:Message>" & Security.SecurityElement.Escape(s.Item1) & "</qn:Message></qn:QueryNotification>"
                Queues(s.Item2).Enqueue(New Object() {QnType, Guid.NewGuid(), body})
            Next
            Monitor.PulseAll(Gate)
        End SyncLock
    End Sub

    ''' <summary>WAITFOR(RECEIVE TOP (1) ...): the next message of the queue, waiting up to timeoutMs for one.</summary>
    Shared Function Receive(queue As String, timeoutMs As Integer, attention As Func(Of Boolean)) As Result
        Dim r As New Result With {.HasCount = True, .CurCmd = &HC1, .Cols = New List(Of Col) From {
            New Col("message_type_name", "nvarchar", 256), New Col("conversation_handle", "uniqueidentifier"), New Col("message_body", "xml")}}
        ' At most a second: SqlDependency.Stop, called from OnChange while the listener queues its next RECEIVE,
        ' cancels nothing and waits for that RECEIVE to end; an empty answer is a timeout, and the listener asks again.
        Dim deadline = DateTime.UtcNow.AddMilliseconds(Math.Min(timeoutMs, 1000))
        SyncLock Gate
            Do
                Dim q As Queue(Of Object()) = Nothing
                If Queues.TryGetValue(queue, q) AndAlso q.Count > 0 Then r.Rows.Add(q.Dequeue()) : Exit Do
                Dim left = (deadline - DateTime.UtcNow).TotalMilliseconds
                If left <= 0 Then Exit Do
                Monitor.Wait(Gate, CInt(Math.Min(left, 50)))
                If attention() Then Throw New AttentionException
            Loop
        End SyncLock
        r.Count = r.Rows.Count
        Return r
    End Function
End Class
