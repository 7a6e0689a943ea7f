Imports System.Data.SqlClient
Imports FilaVirtual_tickets
Imports FilaVirtual_tickets.ds_configTableAdapters

''' <summary>The kiosk's typed datasets against the database stand-in. The TableAdapters open
''' My.Settings.colavirtualConnectionString, which follows the chosen connection (conexion): each test points it at the stand-in.</summary>
Public Class DataSetsTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly cs As String
    ''' <summary>
    ''' The field initializer runs before the constructor body, so this holds the connection the
    ''' settings had before the constructor replaced it, and Dispose puts it back.
    ''' </summary>
    Private ReadOnly anterior As String = FilaVirtual_tickets.My.MySettings.Default.conexion

    Public Sub New(server As StandInServer)
        cs = server.ConnectionString
        FilaVirtual_tickets.My.MySettings.Default.conexion = cs
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Restores the shared default settings so later test classes in the same process see the
        ' connection they expect.
        FilaVirtual_tickets.My.MySettings.Default.conexion = anterior
    End Sub

    Private Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using con As New SqlConnection(cs), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub MensajesAddedEditedAndDeletedThroughUpdateAll()
        ' The adapters and manager as configurar's designer wires them.
        Dim ds As New ds_config
        Dim ta As New mensajesTableAdapter
        Dim manager As New TableAdapterManager With {.mensajesTableAdapter = ta, .BackupDataSetBeforeUpdate = False,
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' Loads the saved messages first, so the row added next is the only one in the Added state
        ' and the first UpdateAll inserts just that row.
        ta.Fill(ds.mensajes)
        Dim row = ds.mensajes.AddmensajesRow("bienvenida", "Bienvenidos", "Blue", True, 1)
        manager.UpdateAll(ds)
        ' The id is read only after the insert: the test relies on UpdateAll writing the generated
        ' identity back into the row.
        Dim id = row.id
        Assert.True(id > 0)
        row.texto = "Gracias por esperar"
        manager.UpdateAll(ds)
        Assert.Equal("Gracias por esperar", Scalar("SELECT texto FROM mensajes WHERE id = @p0", id))
        ' Delete only marks the row; the DELETE is sent by the next UpdateAll, which then drops
        ' the row from the table, so no changes remain.
        row.Delete()
        manager.UpdateAll(ds)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM mensajes WHERE id = @p0", id)))
        Assert.False(ds.HasChanges())
    End Sub

    <Fact>
    Public Sub UpdateAllSavesNothingWhenOneTableFails()
        ' A new message and a service whose key the database already holds: the service's insert fails,
        ' so the one transaction takes the message back too, and the message stays to be saved again.
        Scalar("INSERT INTO servicios (id, descripcion, ticket) VALUES (@p0, @p1, 0)", "DUP", "existente")
        ' The service row with key "DUP" is seeded first through Scalar, so the adapter's insert
        ' of the same key must fail.
        Dim ds As New ds_config
        Dim manager As New TableAdapterManager With {.mensajesTableAdapter = New mensajesTableAdapter, .servicios1TableAdapter = New servicios1TableAdapter}
        Dim mensaje = ds.mensajes.AddmensajesRow("aviso", "Nunca guardado", "Red", True, 2)
        ds.servicios1.Addservicios1Row("DUP", "repetido", 0)
        ' Only a SqlException is caught; any other exception ends the test as a failure.
        Dim fallo As SqlException = Nothing
        Try
            manager.UpdateAll(ds)
        Catch ex As SqlException
            fallo = ex
        End Try
        Assert.NotNull(fallo)
        ' A count of zero shows that the message's insert was rolled back together with the failed
        ' service insert.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM mensajes WHERE texto = @p0", "Nunca guardado")))
        Assert.Equal(DataRowState.Added, mensaje.RowState)
    End Sub

    <Fact>
    Public Sub TraerValorConfigReadsWhatUpdateValorConfigWrote()
        Dim queries As New QueriesTableAdapter
        ' configurar passes a CheckBox's Checked.
        Assert.Equal(1, queries.UpdateValorConfig(True, "OPERADOR", "DATOCLIENTE"))
        Assert.Equal("True", queries.TraerValorConfig("OPERADOR", "DATOCLIENTE"))
        ' A key that is absent gives Nothing, not an empty string.
        Assert.Null(queries.TraerValorConfig("OPERADOR", "NO_EXISTE"))
    End Sub

    <Fact>
    Public Sub ReiniciarContadoresRemovesTodaysTicketsAndRestartsCounters()
        Dim tickets As New ds_ticketsTableAdapters.ticketsTableAdapter
        tickets.Insert(Nothing, Nothing, "R1", "REINICIO", False, False, Date.Now, Nothing, Nothing, False)
        ' Noon of yesterday lies clearly before today whatever the time of the run, so R0 must
        ' survive the reset while R1, emitted now, is removed.
        tickets.Insert(Nothing, Nothing, "R0", "REINICIO", False, False, Date.Today.AddDays(-1).AddHours(12), Nothing, Nothing, False)
        Dim servicios As New serviciosTableAdapter, ds As New ds_config
        servicios.Fill(ds.servicios)
        ' A counter of 7 rather than 0, so the reset to 0 can be observed.
        ds.servicios.AddserviciosRow("REINICIO", "Reinicio", 7)
        servicios.Update(ds.servicios)

        Call New QueriesTableAdapter().reiniciarContadores()

        Assert.Equal("R0", Scalar("SELECT nroticket FROM tickets WHERE servicio = @p0", "REINICIO"))
        Assert.Equal(0, CInt(Scalar("SELECT ticket FROM servicios WHERE id = @p0", "REINICIO")))
    End Sub

    <Fact>
    Public Sub KioskTicketsAdapterRoundTripsRows()
        Dim ta As New ds_ticketsTableAdapters.ticketsTableAdapter
        Dim table = ta.GetData()
        Dim row = table.NewticketsRow()
        row.nroticket = "T1"
        row.servicio = "CAJA"
        row.prioridad = True
        row.emitido = New Date(2024, 5, 6, 7, 8, 9, 123)
        table.AddticketsRow(row)
        ta.Update(table)
        Assert.True(row.id > 0)
        row.derivado = False
        row.atendido = row.emitido.AddMinutes(3)
        ta.Update(table)
        ' GetData reads fresh from the database, so the assertions check the stored row and not
        ' the in-memory one.
        Dim back = ta.GetData().FindByid(row.id)
        Assert.True(back.prioridad)
        Assert.Equal(row.atendido, back.atendido)
        ' The delete matches every original value (optimistic concurrency), nulls included.
        row.Delete()
        ' An Update count of 1 shows that the DELETE's WHERE clause matched the row.
        Assert.Equal(1, ta.Update(table))
        Assert.Null(ta.GetData().FindByid(back.id))
    End Sub

End Class
