' Tests of the SQL Server stand-in (stubs/sqlserver): Mono's SqlClient against the running server.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit

''' <summary>Starts the stand-in on a free port of 127.0.0.1 with a new database in a temporary folder.</summary>
Public Class StandInServer
    Implements IDisposable
    Public ReadOnly ConnectionString As String
    ReadOnly Server As Process, Folder As String

    Public Sub New()
        Dim root = TestEnvironment.RepoRoot
        Dim exe = Path.Combine(root, "stubs", "sqlserver", "bin", "Debug", "net48", "SqlServerStandIn.exe")
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Folder = Path.Combine(Path.GetTempPath(), "standin-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""", exe, port,
            Path.Combine(Folder, "colavirtual.db"), Path.Combine(root, "database", "colavirtual.sql"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        Server.StandardOutput.ReadLine() ' "... listening on ..." once the schema is in place
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=colavirtual;User ID=sa"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Server.Kill()
        Server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class

Public Class SqlServerStandInTests
    Implements IClassFixture(Of StandInServer)
    ReadOnly Cs As String

    Public Sub New(server As StandInServer)
        Cs = server.ConnectionString
    End Sub

    <Fact>
    Public Sub InsertReturnsIdentityAndOptimisticUpdateMatchesDatetimeAndBit()
        Using cn As New SqlConnection(Cs)
            cn.Open()
            Dim ins As New SqlCommand("INSERT INTO [dbo].[tickets] ([nroticket], [tarjeta], [emitido]) VALUES (@nro, @tarjeta, @emitido);" & vbCrLf &
                                      "SELECT id, nroticket, tarjeta, emitido FROM tickets WHERE (id = SCOPE_IDENTITY())", cn)
            ins.Parameters.Add("@nro", SqlDbType.NVarChar, 10).Value = "A001"
            ins.Parameters.Add("@tarjeta", SqlDbType.Bit).Value = True
            ins.Parameters.Add("@emitido", SqlDbType.DateTime).Value = New DateTime(2024, 5, 6, 7, 8, 9, 123)
            Dim id As Integer, emitido As DateTime
            Using r = ins.ExecuteReader()
                Assert.True(r.Read())
                id = r.GetInt32(0)
                emitido = r.GetDateTime(3)
                Assert.True(r.GetBoolean(2))
            End Using
            Assert.Equal(New DateTime(2024, 5, 6, 7, 8, 9, 123), emitido)

            Dim upd As New SqlCommand("UPDATE [dbo].[tickets] SET [nroticket] = @nro WHERE (([id] = @Original_id) AND " &
                                      "((@IsNull_emitido = 1 AND [emitido] IS NULL) OR ([emitido] = @Original_emitido)) AND ([tarjeta] = @Original_tarjeta))", cn)
            upd.Parameters.Add("@nro", SqlDbType.NVarChar, 10).Value = "A002"
            upd.Parameters.Add("@Original_id", SqlDbType.Int).Value = id
            upd.Parameters.Add("@IsNull_emitido", SqlDbType.Int).Value = 0
            upd.Parameters.Add("@Original_emitido", SqlDbType.DateTime).Value = emitido
            upd.Parameters.Add("@Original_tarjeta", SqlDbType.Bit).Value = True
            Assert.Equal(1, upd.ExecuteNonQuery())
        End Using
    End Sub

    <Fact>
    Public Sub FailingStatementRaisesSqlExceptionAndConnectionStaysUsable()
        Using cn As New SqlConnection(Cs)
            cn.Open()
            Dim ex = Assert.Throws(Of SqlException)(Sub() Call New SqlCommand("SELECT nocolumn FROM mensajes", cn).ExecuteScalar())
            Assert.Contains("nocolumn", ex.Message)
            Assert.Equal("EMERGENTE", New SqlCommand("SELECT TOP (1) clave FROM dbo.config WHERE clave = N'EMERGENTE'", cn).ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub SqlDependencyFiresOnChangeAfterInsert()
        Dim changed As New ManualResetEvent(False)
        SqlDependency.Start(Cs)
        Try
            Using cn As New SqlConnection(Cs)
                Dim cmd As New SqlCommand("SELECT TOP (3) hora, idticket, nroticket, puesto, servicio FROM temp_tickets_atendidos ORDER BY hora DESC", cn)
                Dim dep As New SqlDependency(cmd)
                AddHandler dep.OnChange, Sub(s, e) changed.Set()
                cn.Open()
                cmd.ExecuteReader().Close()
                Assert.False(changed.WaitOne(300))
                Call New SqlCommand("INSERT INTO temp_tickets_atendidos (hora, idticket, nroticket, puesto, servicio) VALUES (GETDATE(), 1, N'A001', N'Caja 1', N'Cajas')", cn).ExecuteNonQuery()
            End Using
            Assert.True(changed.WaitOne(10000))
        Finally
            SqlDependency.Stop(Cs)
        End Try
    End Sub
End Class
