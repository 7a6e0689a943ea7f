' Tests of the kiosk's main form Touch (002): menu, tickets, number pad, card and the way to configurar,
' each through Touch's own handlers, on the database stand-in.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports FilaVirtual_tickets

Public Class TouchTests
    Implements IClassFixture(Of StandInServer), IDisposable

    ReadOnly Cs As String
    ReadOnly Settings As FilaVirtual_tickets.My.MySettings = FilaVirtual_tickets.My.MySettings.Default
    ReadOnly Kiosco As Touch
    Dim impresos As Integer

    Public Sub New(server As StandInServer)
        Cs = server.ConnectionString
        ' Each test starts from the same rows: "Oculto" is disabled both as a message and as a
        ' button, and "atencion" has no service, so it acts as a submenu.
        Ejecutar("DELETE FROM tickets; DELETE FROM botones; DELETE FROM servicios; DELETE FROM tarjetas; DELETE FROM mensajes;" &
                 "INSERT INTO mensajes (texto, color, estado, orden) VALUES (N'Bienvenidos', N'Yellow', 1, 2), (N'Oculto', N'Red', 0, 1), (N'Horario', N'White', 1, 1);" &
                 "INSERT INTO servicios (id, descripcion, ticket) VALUES (N'CAJ', N'Caja', 0), (N'CON', N'Consultas', 0);" &
                 "INSERT INTO tarjetas (idusuario, nombre, tarjeta2, rol) VALUES (N'12345', N'Ana Perez', N'', N'cliente');" &
                 "INSERT INTO botones (nombre, prefijo, texto, idpadre, habilitado, servicio, orden) VALUES " &
                 "(N'caja', N'C', N'Caja', 0, 1, N'CAJ', 1), (N'oculto', N'O', N'Oculto', 0, 0, N'CAJ', 2), (N'atencion', NULL, N'Atencion', 0, 1, NULL, 3)")
        ' A separate statement because the child needs the generated id of "atencion", which
        ' INSERT…SELECT reads as its idpadre.
        Ejecutar("INSERT INTO botones (nombre, prefijo, texto, idpadre, habilitado, servicio, orden) " &
                 "SELECT N'consultas', N'A', N'Consultas', id, 1, N'CON', 1 FROM botones WHERE nombre = N'atencion'")
        ' Set before New Touch, since the form loads its buttons and messages from this connection
        ' when it is created and shown.
        Settings.conexion = Cs
        Settings.mensajeTicketsMostrarEmergente = True
        Kiosco = New Touch
        ' Printed pages go to a preview, not to a printer.
        Kiosco.PrintDocument1.PrintController = New PreviewPrintController
        ' EndPrint fires once per printed document, so impresos counts the tickets that were
        ' printed.
        AddHandler Kiosco.PrintDocument1.EndPrint, Sub() impresos += 1
        Kiosco.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kiosco.Dispose()
        Settings.Reload()
    End Sub

    Private Sub Ejecutar(sql As String)
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Tickets() As List(Of String)
        Dim lista As New List(Of String)
        ' Each ticket becomes one string of number, service and card flag in id order, as in "A-1
        ' CON False".
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand("SELECT nroticket, servicio, tarjeta FROM tickets ORDER BY id", cn)
            cn.Open()
            Using r = cmd.ExecuteReader()
                While r.Read()
                    lista.Add(r(0).ToString & " " & r(1).ToString & " " & r(2).ToString)
                End While
            End Using
        End Using
        Return lista
    End Function

    Private Function Textos() As String()
        Return Kiosco.panelBotones.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
    End Function

    Private Sub Pulsar(texto As String)
        ' Single throws when no button, or more than one, carries the text, which fails the test.
        Kiosco.boton_Click(Kiosco.panelBotones.Controls.Cast(Of Control).Single(Function(c) c.Text = texto), EventArgs.Empty)
    End Sub

    Private Sub Teclear(texto As String)
        For Each c In texto
            ' Each character goes to the form's KeyPress handler, as a card reader typing would.
            Kiosco.Touch_KeyPress(Kiosco, New KeyPressEventArgs(c))
        Next
    End Sub

    ''' <summary>Runs accion on the first open form of type T (not the kiosk) once the caller's modal loop is running.</summary>
    Private Sub CuandoSeAbra(Of T As Form)(accion As Action(Of T))
        ' A Windows Forms timer ticks only while messages are pumped, so it fires inside the modal
        ' loop that the caller's action opens.
        Dim reloj As New Timer With {.Interval = 300}
        AddHandler reloj.Tick, Sub()
                                   ' Kiosco is excluded because T may be Form itself, which the
                                   ' kiosk also is.
                                   Dim f = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x IsNot Kiosco)
                                   If f Is Nothing Then Return
                                   ' Disposing the timer stops it, so the action runs only once.
                                   reloj.Dispose()
                                   accion(f)
                               End Sub
        reloj.Start()
    End Sub

    <Fact>
    Public Sub AlIniciarMuestraLosBotonesYLosMensajesHabilitadosEnOrden()
        ' "Oculto" is disabled and absent; the width shows that buttons take boton_ancho from the
        ' settings.
        Assert.Equal({"Caja", "Atencion"}, Textos())
        Assert.Equal(Settings.boton_ancho, Kiosco.panelBotones.Controls(0).Width)
        ' Horario has orden 1 and Bienvenidos orden 2, and the disabled message is left out.
        Assert.Equal({"Horario", "Bienvenidos"}, Kiosco.mensaje.Elements.Select(Function(m) m.Text))
    End Sub

    <Fact>
    Public Sub UnSubmenuAbreSusHijosYVolverSubeUnNivel()
        Pulsar("Atencion")
        Assert.Equal({"Consultas"}, Textos())
        Kiosco.btnVolver_Click(Kiosco.btnVolver, EventArgs.Empty)
        Assert.Equal({"Caja", "Atencion"}, Textos())
    End Sub

    <Fact>
    Public Sub UnServicioGuardaElProximoNumeroEImprimeElTicket()
        Pulsar("Atencion")
        Pulsar("Consultas")
        ' Pressing twice shows that numbers run on per service, with the button's prefix: A-1,
        ' then A-2.
        Pulsar("Consultas")
        Assert.Equal({"A-1 CON False", "A-2 CON False"}, Tickets())
        Assert.Equal(2, impresos)
        Assert.True(Kiosco.mensajeTicketsPanel.Visible)
        ' The panel is shown because mensajeTicketsMostrarEmergente was set before the form was
        ' built.
        Assert.EndsWith("A-2", Kiosco.lblMensajeTickets.Text)
    End Sub

    <Fact>
    Public Sub SinPulsacionesVuelveAlMenuRaiz()
        Pulsar("Atencion")
        ' Calls the tick directly instead of waiting for the inactivity timer to elapse.
        Kiosco.TimerMenu_Tick(Kiosco.TimerMenu, EventArgs.Empty)
        Assert.Equal({"Caja", "Atencion"}, Textos())
    End Sub

    <Fact>
    Public Sub ConPedirNumeroElTicketSaleTrasElNumeroDelCliente()
        Settings.pedirnumero_habilitar = True
        ' Registered before Pulsar, because Pulsar blocks while the number pad is modal: 5, 1,
        ' then OK.
        CuandoSeAbra(Of formNumero)(Sub(f)
                                        f.bt5.PerformClick()
                                        f.bt1.PerformClick()
                                        f.btok.PerformClick()
                                    End Sub)
        Pulsar("Caja")
        Assert.Equal({"C-1 CAJ False"}, Tickets())
    End Sub

    <Fact>
    Public Sub SinNumeroElTecladoVuelveSoloYNoSacaTicket()
        Settings.pedirnumero_habilitar = True
        ' With a 1-second timeout and no input, the pad closes by itself and Pulsar returns
        ' without a ticket.
        Settings.pedirnumero_tiempoParaVolver = 1
        Pulsar("Caja")
        Assert.Empty(Tickets())
        Assert.Equal(0, impresos)
    End Sub

    <Fact>
    Public Sub UnaTarjetaConocidaSacaTicketConTarjetaHastaQueSeVacia()
        Settings.tarjeta_obligatorio = True
        ' cargar_config is called again so the kiosk picks up the setting just changed.
        Kiosco.cargar_config()
        Teclear("12345" & ChrW(Keys.Enter))
        Assert.Equal("Ana Perez", Kiosco.lblTarjeta.Text)
        Pulsar("Caja")
        ' Clearing the card data means the second press has no card, and with a card required it
        ' issues nothing, leaving one ticket.
        Kiosco.TimerVaciarDatosTarjeta_Tick(Kiosco.TimerVaciarDatosTarjeta, EventArgs.Empty)
        Pulsar("Caja")
        Assert.Equal({"C-1 CAJ True"}, Tickets())
        Assert.Equal(Settings.tarjeta_mensaje, Kiosco.lblTarjeta.Text)
    End Sub

    <Fact>
    Public Sub UnaTarjetaDesconocidaNoSacaTicket()
        Settings.tarjeta_obligatorio = True
        Kiosco.cargar_config()
        Teclear("999" & ChrW(Keys.Enter))
        Pulsar("Caja")
        Assert.Empty(Tickets())
    End Sub

    <Fact>
    Public Sub UnBotonConTarjetaPideTarjetaYElTicketLlevaSuPuesto()
        Ejecutar("UPDATE botones SET tarjeta = 1, idpuesto = 3 WHERE nombre = N'caja'")
        ' Rebuilds the root buttons so they reflect the row updated just before.
        Kiosco.crear_botones(0)
        Pulsar("Caja")
        ' The first press, without a card, only asks for one.
        Assert.Empty(Tickets())
        Assert.True(Kiosco.lblTarjeta.Visible)
        Teclear("12345" & ChrW(Keys.Enter))
        Pulsar("Caja")
        Assert.Equal({"C-1 CAJ True"}, Tickets())
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand("SELECT idpuesto FROM tickets", cn)
            cn.Open()
            Assert.Equal(3, cmd.ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub ElLectorDeRedEnviaLaTarjetaEnUnaLinea()
        ' Port 0 lets the system choose a free port, which is then given to the kiosk as the
        ' reader's port.
        Dim lector As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        lector.Start()
        Settings.tarjeta_obligatorio = True
        Settings.tarjeta_LectorIP = "127.0.0.1"
        Settings.tarjeta_Puerto = CType(lector.LocalEndpoint, Net.IPEndPoint).Port.ToString
        Kiosco.cargar_config()
        Dim aceptada = lector.AcceptTcpClientAsync()
        ' Waits up to 10 seconds for cargar_config to make the kiosk connect.
        Assert.True(aceptada.Wait(10000), "the kiosk did not connect to the reader")
        Using conexion = aceptada.Result, escritor As New IO.StreamWriter(conexion.GetStream)
            escritor.WriteLine("12345")
            escritor.Flush()
            Dim hasta = Date.Now.AddSeconds(10)
            ' Pumps messages until the kiosk has stored the card it read, for up to 10 seconds.
            While Kiosco.tarjetaLeida Is Nothing AndAlso Date.Now < hasta
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
        End Using
        lector.Stop()
        Pulsar("Caja")
        Assert.Equal({"C-1 CAJ True"}, Tickets())
    End Sub

    <Fact>
    Public Sub ConfigurarSeAbreSoloConLaContrasena()
        Settings.adminpedirpassword = True
        Settings.adminpassword = "clave"
        ' A wrong password is tried first, then the right one, each through the prompt the
        ' double-click opens.
        For Each intento In {"otra", "clave"}
            CuandoSeAbra(Of Form)(Sub(f)
                                      f.Controls.OfType(Of TextBox).Single().Text = intento
                                      f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                                  End Sub)
            ' The double-click blocks while the password prompt is modal; the timer registered
            ' above answers it.
            Kiosco.panelBotones_DoubleClick(Kiosco.panelBotones, EventArgs.Empty)
            Assert.Equal(intento = "clave", Application.OpenForms.OfType(Of configurar).Any())
        Next
        ' Closes the configurar window opened by the right password so it does not remain open.
        Application.OpenForms.OfType(Of configurar).Single().Close()
    End Sub

End Class
