Imports System.Data.SqlClient
Imports System.IO
Imports FilaVirtual_tickets

''' <summary>The kiosk's configuration window: each tab's job through the form's own handlers, over the database stand-in.</summary>
Public Class ConfigurarTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly cs As String
    ''' <summary>
    ''' Declared with no type, so the property is Object and every member call through it is
    ''' late-bound. Each read returns the same Default settings instance.
    ''' </summary>
    Private ReadOnly Property ajustes
        Get
            Return FilaVirtual_tickets.My.MySettings.Default
        End Get
    End Property
    ''' <summary>
    ''' A snapshot of every setting by name, taken in the constructor and written back and saved in
    ''' Dispose.
    ''' </summary>
    Private ReadOnly antes As New Dictionary(Of String, Object)
    Private ReadOnly f As configurar

    ''' <summary>
    ''' Runs once per test: snapshot the settings, point the connection at the fixture, reset six
    ''' tables to one known row each, then open the window.
    ''' </summary>
    Public Sub New(server As StandInServer)
        cs = server.ConnectionString
        ' The handlers save My.Settings; what they change is put back when the test ends.
        For Each p As Configuration.SettingsProperty In ajustes.Properties
            antes(p.Name) = ajustes(p.Name)
        Next
        ajustes.conexion = cs
        ' One row in each table, so that a new row is added beside it.
        Valor("DELETE FROM mensajes; DELETE FROM personas; DELETE FROM puestos; DELETE FROM servicios; DELETE FROM operaciones; DELETE FROM botones;" &
              "INSERT INTO mensajes (nombre, texto, color, estado, orden) VALUES (N'fijo', N'Existente', N'Red', 1, 1);" &
              "INSERT INTO personas (nombre, usuario, habilitado) VALUES (N'Existente', N'luis', 1);" &
              "INSERT INTO puestos (nombre, habilitada) VALUES (N'Existente', 1);" &
              "INSERT INTO servicios (id, descripcion, ticket) VALUES (N'A', N'Existente', 0);" &
              "INSERT INTO operaciones (operacion, habilitado) VALUES (N'Existente', 1);" &
              "INSERT INTO botones (nombre, texto, idpadre, habilitado, orden) VALUES (N'fijo', N'Existente', 0, 1, 1)")
        ' The window is built after the rows exist, so its bindings load them when it opens.
        f = New configurar
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The buttons test closes the window itself, so Close is called only when it is still
        ' open.
        If Not f.IsDisposed Then f.Close()
        ' The kiosk that configurar drove goes too, with its timers.
        FilaVirtual_tickets.My.MyProject.Forms.Touch = Nothing
        For Each kv In antes
            ajustes(kv.Key) = kv.Value
        Next
        ' Save persists the restored values, so the settings file ends with the values it had
        ' before the test.
        ajustes.Save()
    End Sub

    ''' <summary>Types into a box and leaves it, which is when a box of whole numbers writes to its row.</summary>
    Private Shared Sub Escribir(caja As TextBox, texto As String)
        caja.Text = texto
        ' WriteValue pushes the text into the bound row now, without waiting for focus to leave
        ' the box.
        For Each b As Binding In caja.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Shared ReadOnly Property Kiosco As Touch
        Get
            Return FilaVirtual_tickets.My.MyProject.Forms.Touch
        End Get
    End Property

    Private Function Valor(sql As String, ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(cs), cmd As New SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The row that was there before a new one was added is still there as it was.</summary>
    Private Sub ExistenteIntacto(tabla As String, columna As String)
        ' Table and column names are joined into the text because identifiers cannot be
        ' parameters. This passes only when exactly one row still says "Existente".
        Assert.Equal(1, Cuenta("SELECT COUNT(*) FROM " & tabla & " WHERE " & columna & " = N'Existente'"))
    End Sub

    Private Function Cuenta(sql As String, ParamArray valores() As Object) As Integer
        Return CInt(Valor(sql, valores))
    End Function

    <Fact>
    Public Sub GeneralesGuardaLosAjustesDeImpresion()
        Assert.Equal(ajustes.imprimirTitulo, f.txtTitulo.Text)
        f.txtTitulo.Text = "Banco Central"
        f.txt_mensaje1.Text = "Gracias"
        f.numImprimirAnchoPagina.Value = 300
        ' Leave is raised after the value is set, as when the user tabs away, which is when these
        ' values are saved.
        Lanzar(f.numImprimirAnchoPagina, "OnLeave")
        f.tamNroTicket.Value = 40
        Lanzar(f.tamNroTicket, "OnLeave")
        ' A left click at (2,2) on the right-align option; the alignment is expected to be saved
        ' as 2.
        Lanzar(f.radAlinearDerecha, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
        ' Negating the saved value guarantees a change, whatever the value was.
        f.chkPrioridadHabilitar.Checked = Not ajustes.habilitar_prioridad

        ' Reload discards the in-memory values and rereads the stored ones, so the assertions show
        ' the handlers saved and did not only set properties.
        ajustes.Reload()
        Assert.Equal("Banco Central", ajustes.imprimirTitulo)
        Assert.Equal("Gracias", ajustes.imprimirMensaje1)
        Assert.Equal(300D, ajustes.imprimirAnchoPagina)
        Assert.Equal(40, ajustes.tamNroTicket)
        Assert.Equal(2, ajustes.imprimirAlineacion)
        Assert.Equal(f.chkPrioridadHabilitar.Checked, ajustes.habilitar_prioridad)
    End Sub

    <Fact>
    Public Sub MensajesSeAgreganEditanYEliminan()
        f.TabControl1.SelectedTab = f.tab_mensajes
        f.btnNvoMensaje.PerformClick()
        f.NombreTextBox.Text = "aviso"
        f.TextoTextBox.Text = "Mensaje de prueba"
        f.ColorTextBox.Text = "Green"
        f.NumericUpDown1.Value = 5
        f.EstadoCheckBox.Checked = True
        f.BtnGuardarMensaje.PerformClick()
        ' The new row is found by its text, order and enabled flag, which proves all three reached
        ' the database.
        Dim id = Valor("SELECT id FROM mensajes WHERE texto = @p0 AND orden = 5 AND estado = 1", "Mensaje de prueba")
        Assert.NotNull(id)
        ExistenteIntacto("mensajes", "texto")

        ' Find returns the index of the row with that id, and setting Position selects it for
        ' editing.
        f.MensajesBindingSource.Position = f.MensajesBindingSource.Find("id", id)
        f.TextoTextBox.Text = "Mensaje editado"
        f.BtnGuardarMensaje.PerformClick()
        Assert.Equal("Mensaje editado", Valor("SELECT texto FROM mensajes WHERE id = @p0", id))

        ' A message's colour as the colour button writes it (ToHtml) colours the preview.
        f.MensajesBindingSource.Position = 0
        ' "#FF8000" is red 255, green 128, blue 0. Comparing ToArgb checks only those channels and
        ' alpha, not how the Color was built.
        f.ColorTextBox.Text = "#FF8000"
        f.BtnGuardarMensaje.PerformClick()
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), f.mensaje.Elements(0).ForeColor.ToArgb())

        ' Sorted by a column header, the selected row is the one deleted; with none left, nothing is.
        f.MensajesBindingSource.Sort = "texto DESC"
        ' Under the descending sort, positions differ from table order. The test checks that the
        ' row removed is the selected one.
        f.MensajesBindingSource.Position = f.MensajesBindingSource.Find("id", id)
        f.BtnElimMensaje.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM mensajes WHERE id = @p0", id))
        ExistenteIntacto("mensajes", "texto")
        ' The first click removes "Existente" and the second finds no row, so it must delete
        ' nothing and throw nothing, leaving a count of 0.
        f.BtnElimMensaje.PerformClick()
        f.BtnElimMensaje.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM mensajes"))
    End Sub

    <Fact>
    Public Sub OperadoresSeGuardanYSusAjustesVanYVuelvenDeLaBase()
        f.TabControl1.SelectedTab = f.tab_operadores
        f.BtnNvoOperador.PerformClick()
        f.NombreTextBox2.Text = "Ana"
        f.UsuarioTextBox.Text = "ana"
        f.PasswordTextBox.Text = "clave"
        f.HabilitadoCheckBox.Checked = True
        f.BtnGuardOperador.PerformClick()
        Dim id = Valor("SELECT id FROM personas WHERE usuario = @p0 AND habilitado = 1", "ana")
        Assert.NotNull(id)
        ExistenteIntacto("personas", "nombre")
        f.PersonasBindingSource.Position = f.PersonasBindingSource.Find("id", id)
        f.BtnElimOperador.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM personas WHERE id = @p0", id))

        ' These values are stored as they change. A second window opened afterwards must read them
        ' back on load.
        f.config_emergente.Value = 7
        f.configAutenticarRol.Checked = Not f.configAutenticarRol.Checked
        f.configRol.Text = "cajero"
        ' Captured after the toggle, so the expected value is whichever state the box now shows.
        Dim rol = f.configAutenticarRol.Checked
        Using otra As New configurar
            otra.Show()
            Assert.Equal(7D, otra.config_emergente.Value)
            ' The role request is read under the name it is written.
            Assert.Equal(rol, otra.configAutenticarRol.Checked)
            Assert.Equal("cajero", otra.configRol.Text)
            otra.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PuestosSeAgreganYEliminan()
        f.TabControl1.SelectedTab = f.tab_puestos
        f.BtnNvoPuesto.PerformClick()
        f.NombreTextBox1.Text = "Caja 9"
        f.Atender_prioridadCheckBox.Checked = True
        f.BtnGuardarPuesto.PerformClick()
        ' The query also checks atender_prioridad, so the priority box must have reached the row.
        Dim id = Valor("SELECT id FROM puestos WHERE nombre = @p0 AND atender_prioridad = 1", "Caja 9")
        Assert.NotNull(id)
        ExistenteIntacto("puestos", "nombre")
        f.PuestosBindingSource.Position = f.PuestosBindingSource.Find("id", id)
        f.BtnEliminarPuesto.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM puestos WHERE id = @p0", id))
    End Sub

    <Fact>
    Public Sub ServiciosSeAgreganYEliminan()
        f.TabControl1.SelectedTab = f.tab_servicios
        f.BtnNvoServicio.PerformClick()
        ' A service id is typed in by the user, so the lookups use "Z" directly and not a
        ' generated id.
        f.IdTextBox2.Text = "Z"
        f.DescripcionTextBox.Text = "Consultas"
        f.BtnGuardaServicio.PerformClick()
        Assert.Equal("Consultas", Valor("SELECT descripcion FROM servicios WHERE id = @p0", "Z"))
        ExistenteIntacto("servicios", "descripcion")
        f.Servicios1BindingSource.Position = f.Servicios1BindingSource.Find("id", "Z")
        f.BtnElimServicio.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM servicios WHERE id = @p0", "Z"))
    End Sub

    <Fact>
    Public Sub OperacionesSeAgreganYEliminan()
        f.TabControl1.SelectedTab = f.tab_operaciones
        f.BtnNvoOperaciones.PerformClick()
        f.OperacionTextBox.Text = "Depósito"
        f.HabilitadoCheckBox1.Checked = True
        f.BtnGuardOperaciones.PerformClick()
        Dim id = Valor("SELECT id FROM operaciones WHERE operacion = @p0 AND habilitado = 1", "Depósito")
        Assert.NotNull(id)
        ExistenteIntacto("operaciones", "operacion")
        f.OperacionesBindingSource.Position = f.OperacionesBindingSource.Find("id", id)
        f.BtnElimOperaciones.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM operaciones WHERE id = @p0", id))
    End Sub

    <Fact>
    Public Sub BotonesGuardadosCambianLosBotonesDelKiosco()
        f.TabControl1.SelectedTab = f.tab_botones
        f.botonesAddButton.PerformClick()
        f.NombreTextBox3.Text = "Cajas"
        f.TextoTextBox1.Text = "Cajas"
        ' The parent id box holds whole numbers, so its value is written to the row explicitly, as
        ' leaving it would.
        Escribir(f.IdpadreTextBox, "0")
        f.ServicioTextBox1.Text = "A"
        f.OrdenNumericUpDown.Value = 1
        f.HabilitadoCheckBox2.Checked = True
        f.botonesGuardarBtn.PerformClick()
        Dim id = Valor("SELECT id FROM botones WHERE texto = @p0 AND idpadre = 0 AND habilitado = 1", "Cajas")
        Assert.NotNull(id)
        ExistenteIntacto("botones", "texto")
        ' Saving a button rebuilds the running kiosk's panel, so the new caption must appear there
        ' at once.
        Assert.True(Kiosco.panelBotones.Controls.Cast(Of Control)().Any(Function(b) b.Text = "Cajas"))

        f.BotonesBindingSource.Position = f.BotonesBindingSource.Find("id", id)
        f.botonesEliminarBtn.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM botones WHERE id = @p0", id))
        Assert.False(Kiosco.panelBotones.Controls.Cast(Of Control)().Any(Function(b) b.Text = "Cajas"))
        ' The remaining button has no desk: the window still closes.
        f.Close()
        ' Closing a window shown with Show disposes it, so IsDisposed shows the close was not
        ' cancelled.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ReiniciarContadoresSoloTrasElSi()
        ' Service "R" gets counter 7 and one ticket, so both the ticket delete and the counter
        ' reset can be checked.
        Valor("INSERT INTO servicios (id, descripcion, ticket) VALUES (@p0, @p1, 7)", "R", "Reinicio")
        Valor("INSERT INTO tickets (nroticket, servicio, emitido) VALUES (@p0, @p1, @p2)", "R-7", "R", Date.Now)
        ' The reply is registered before the click because the confirmation is modal. "No" must
        ' leave the ticket in place.
        Responder(Sub(d) d.DialogResult = DialogResult.No)
        f.Button3.PerformClick()
        Assert.Equal(1, Cuenta("SELECT COUNT(*) FROM tickets WHERE servicio = @p0", "R"))

        Responder(Sub(d) d.DialogResult = DialogResult.Yes)
        f.Button3.PerformClick()
        Assert.Equal(0, Cuenta("SELECT COUNT(*) FROM tickets WHERE servicio = @p0", "R"))
        Assert.Equal(0, Cuenta("SELECT ticket FROM servicios WHERE id = @p0", "R"))
    End Sub

    <Fact>
    Public Sub DisenoCambiaElKioscoEnMarcha()
        f.TabControl1.SelectedTab = f.ta_disenoPantalla
        ' Opening the window keeps the saved values.
        Assert.Equal(CDec(antes("menu_intervalorestaurar")), f.numIntervaloRestBotones.Value)
        Assert.Equal(CDec(antes("pedirnumero_tiempoParaVolver")), f.numTiempoEsperaPedirNumero.Value)
        Assert.Equal(CInt(antes("margen_izq")), f.margenIzq.Value)
        f.margenIzq.Value = 40
        ' Setting a TrackBar's Value raises ValueChanged but not Scroll, so Scroll is raised
        ' explicitly after each value.
        Lanzar(f.margenIzq, "OnScroll")
        f.TrackBar2.Value = 70
        Lanzar(f.TrackBar2, "OnScroll")
        f.mensajesTicketsPosicionY.Value = 90
        Lanzar(f.mensajesTicketsPosicionY, "OnScroll")
        f.botonAncho.Value = 250
        Lanzar(f.botonAncho, "OnScroll")
        f.numIntervaloRestBotones.Value = 45
        ' Both options are checked in turn and the vertical one, checked last, wins: saved as 1
        ' and shown as TopDown flow.
        f.ordenarBotonesHorizontal.Checked = True
        f.ordenarBotonesVertical.Checked = True
        f.CheckBox3.Checked = Not ajustes.mensajeTicketsMostrarEmergente
        ' A background dialog that is cancelled after an earlier choice changes nothing.
        ' In an empty folder: Mono's dialog can hang when it closes while it still draws thumbnails of images.
        f.OpenFileDialog1.FileName = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName, "elegido-antes.png")
        Responder(Sub(d) d.DialogResult = DialogResult.Cancel)
        f.btn_fondo.PerformClick()
        Assert.Equal(antes("touch_fondo"), ajustes.touch_fondo)

        Assert.Equal(40, Kiosco.panelBotones.Padding.Left)
        Assert.Equal(70, Kiosco.btnVolver.Left)
        Assert.Equal(90, Kiosco.mensajeTicketsPanel.Top)
        ' 45 seconds gives 45000 ms on the kiosk's menu timer.
        Assert.Equal(45000, Kiosco.TimerMenu.Interval)
        Assert.Equal(FlowDirection.TopDown, Kiosco.panelBotones.FlowDirection)
        ajustes.Reload()
        Assert.Equal(250, ajustes.boton_ancho)
        Assert.Equal(70, ajustes.volver_izq)
        Assert.Equal(1, ajustes.ordenarBotones)
        Assert.Equal(f.CheckBox3.Checked, ajustes.mensajeTicketsMostrarEmergente)
    End Sub

    <Fact>
    Public Sub TarjetaContrasenaYPedirNumeroSeGuardan()
        f.TabControl1.SelectedTab = f.ta_disenoPantalla
        f.chkTarjetaObligatorio.Checked = Not ajustes.tarjeta_obligatorio
        ' A reading interval of "3" is expected to set the kiosk's card-clearing timer to 6000 ms.
        f.txtTarjetaIntervalo.Text = "3"
        f.txtpassword.Text = "1234"
        f.checkpedirpassword.Checked = True
        f.chkPedirNumeroHabilitar.Checked = True
        f.numTiempoEsperaPedirNumero.Value = 12
        f.ColorDialog1.Color = Color.Orange
        Responder(Sub(d) d.DialogResult = DialogResult.OK)
        f.btnPedirNumeroColorFondo.PerformClick()

        Assert.Equal(6000, Kiosco.TimerVaciarDatosTarjeta.Interval)
        Dim obligatorio = f.chkTarjetaObligatorio.Checked
        ajustes.Reload()
        Assert.Equal(obligatorio, ajustes.tarjeta_obligatorio)
        Assert.Equal(3, ajustes.tarjeta_intervaloLectura)
        Assert.Equal("1234", ajustes.adminpassword)
        Assert.True(ajustes.adminpedirpassword)
        Assert.True(ajustes.pedirnumero_habilitar)
        Assert.Equal(12, ajustes.pedirnumero_tiempoParaVolver)
        ' ToArgb compares the colour channels only, since a colour read back from settings need
        ' not equal the named Orange.
        Assert.Equal(Color.Orange.ToArgb(), ajustes.pedirnumero_colorfondo.ToArgb())
    End Sub

    <Fact>
    Public Sub TarjetaObligatoriaSigueTrasGuardar()
        f.chkTarjetaObligatorio.Checked = True
        f.TabControl1.SelectedTab = f.tab_botones
        ' Saving on the buttons tab must not reset the mandatory-card box nor the stored value.
        f.botonesGuardarBtn.PerformClick()
        Assert.True(f.chkTarjetaObligatorio.Checked)
        ajustes.Reload()
        Assert.True(ajustes.tarjeta_obligatorio)

        ' The card start mode checks the box while loading; the saved choice is what it shows.
        f.chkTarjetaObligatorio.Checked = False
        ' In card start mode, loading checks the box. The assertions show the saved False is still
        ' what the box displays.
        ajustes("modo_inicio") = "tarjeta"
        f.botonesGuardarBtn.PerformClick()
        Assert.False(f.chkTarjetaObligatorio.Checked)
        ajustes.Reload()
        Assert.False(ajustes.tarjeta_obligatorio)
    End Sub

    <Fact>
    Public Sub ConexionElegidaSeGuardaYSeUsa()
        ' The added timeout makes the chosen string differ from cs, so the assertions prove the
        ' new string was stored in both settings.
        Dim elegida = cs & ";Connect Timeout=5"
        ' The reply fills the connection dialog's string and returns OK, as if the user had chosen
        ' a server.
        Responder(Sub(d)
                      CType(d, SQL_Connection_Dialog.SQL_Connection_Dialog).ConnectionString = elegida
                      d.DialogResult = DialogResult.OK
                  End Sub)
        f.ToolStripDropDownButton1.PerformClick()
        Assert.Equal(elegida, ajustes.conexion)
        Assert.Equal(elegida, ajustes.colavirtualConnectionString)
        Assert.Equal("Conectado...", f.lbl_statusbar.Text)
    End Sub

    <Fact>
    Public Sub LogsAbreLaCarpeta()
        Dim carpeta = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), ajustes.logs)
        ' Removed only when it exists and is empty, so the test shows the button creates it
        ' without deleting any user files.
        If Directory.Exists(carpeta) AndAlso Directory.GetFileSystemEntries(carpeta).Length = 0 Then Directory.Delete(carpeta)
        ' Without a display the explorer stand-in only lists the folder, and leaves no window open.
        Dim pantalla = Environment.GetEnvironmentVariable("DISPLAY")
        Environment.SetEnvironmentVariable("DISPLAY", Nothing)
        Try
            f.ToolStripSplitButton1.PerformButtonClick()
        Finally
            Environment.SetEnvironmentVariable("DISPLAY", pantalla)
        End Try
        Assert.True(Directory.Exists(carpeta))
    End Sub

End Class
