Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports FilaVirtual_videos

''' <summary>The display's configuration window p_configurar3, driven through its own handlers, against the display
''' p_pantalla3 and the database stand-in.</summary>
Public Class ConfigurarPantallaTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly cs As String
    Private ReadOnly ajustes As FilaVirtual_videos.My.MySettings = FilaVirtual_videos.My.MySettings.Default
    ''' <summary>
    ''' A per-instance temp folder with a GUID name in "N" format (32 hex digits, no dashes). It is
    ''' created while the field initialises, before the constructor body runs. It is used as banner
    ''' folder, video folder and WAV output, and is deleted recursively in Dispose.
    ''' </summary>
    Private ReadOnly carpeta As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "pconfig-" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly anterior As String = FilaVirtual_videos.My.MySettings.Default.conexion
    Private f As p_configurar3

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with the fixture's database,
    ''' the temp folder for banners and videos, PNG images and "Video" mode. Settings a test changes
    ''' beyond these are not reset.
    ''' </summary>
    Public Sub New(server As StandInServer)
        cs = server.ConnectionString
        ajustes.conexion = cs
        ajustes.carpetaBanners = carpeta
        ajustes.carpetaVideos = carpeta
        ajustes.extensionesImagenes = "*.png"
        ajustes.ModoPantalla = "Video"
    End Sub

    ''' <summary>
    ''' The My.Forms default instance, which is created on first access and reused. It is the same
    ''' display form the configuration window drives.
    ''' </summary>
    Private ReadOnly Property pantalla As p_pantalla3
        Get
            Return FilaVirtual_videos.My.MyProject.Forms.p_pantalla3
        End Get
    End Property

    ''' <summary>
    ''' DoEvents pumps the pending messages so the window's load handlers have run before a test
    ''' reads its controls.
    ''' </summary>
    Private Sub Abrir()
        f = New p_configurar3()
        f.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Invokes a non-public instance handler by name through reflection, with the window as sender
    ''' and EventArgs.Empty when no args are given. A misspelt name makes GetMethod return Nothing,
    ''' so Invoke throws NullReferenceException.
    ''' </summary>
    Private Sub Manejar(nombre As String, Optional e As EventArgs = Nothing)
        f.GetType().GetMethod(nombre, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, If(e, EventArgs.Empty)})
    End Sub

    <Fact>
    Public Sub Abre_con_los_valores_guardados_y_el_intervalo_del_banner_leido()
        ' These are set before Abrir because the window reads them while loading. The banner time
        ' is in seconds and the display's timer in milliseconds: 7 becomes 7000.
        ajustes.imagen1scroll = 35
        ajustes.timerBanner = 7
        ajustes.ModoPantalla = "TV"
        ajustes.extensionesVideo = "*.mp4"
        Abrir()
        Assert.Equal("Conectado...", f.lbl_statusbar.Text)
        Assert.Equal("*.mp4", ajustes.extensionesVideo)
        Assert.Equal(35, f.imagen1size.Value)
        Assert.True(f.ModoPantallaTV.Checked)
        Assert.Equal(7, f.numBannerTimer.Value)
        Assert.Equal(7000, pantalla.TimerBanner.Interval)
    End Sub

    <Fact>
    Public Sub Diseno_aplica_el_modelo_a_la_pantalla_y_lo_guarda()
        Abrir()
        ' The first layout model is expected to give messages 10, video 69 and two ticket rows,
        ' both on the display and in the saved settings.
        Manejar("diseno1_DoubleClick")
        Assert.Equal(10, ajustes.mensajesHeight)
        Assert.Equal(69, ajustes.videoHeight)
        Assert.Equal(2, pantalla.panelTicketsLayout.Rows)
        Assert.Equal(2, ajustes.ticketsFilas)
    End Sub

    <Fact>
    Public Sub Logo_guarda_el_porcentaje_que_se_vuelve_a_cargar()
        Abrir()
        ' Setting the value and unchecking the box fire the controls' own change handlers. A value
        ' of 40 sizes the logo to 40% of each display dimension; a 1000×500 display would give
        ' 400×200.
        f.imagen1size.Value = 40
        f.chkMostrarLogo.Checked = False
        Assert.Equal(New Size(CInt(pantalla.Width * 0.4), CInt(pantalla.Height * 0.4)), pantalla.PictureBox1.Size)
        Assert.Equal(40, ajustes.imagen1scroll)
        Assert.Equal(pantalla.PictureBox1.Size, ajustes.imagen1Size)
        Assert.False(ajustes.imagen1Visible)
    End Sub

    <Fact>
    Public Sub F2_y_doble_clic_en_el_aviso_llevan_la_ventana_al_siguiente_monitor_a_su_medida()
        Abrir()
        Dim pantallas = Screen.AllScreens
        ' Mod wraps past the last monitor. With a single screen, (0 + 1) Mod 1 = 0, so the "next"
        ' monitor is the same one.
        Dim siguiente = pantallas((Array.IndexOf(pantallas, Screen.FromControl(f)) + 1) Mod pantallas.Length)
        ' The width is wider than any screen, so the assertion shows that F2 resized the window to
        ' the target monitor's width and did not just move it.
        f.Width = 5000
        Manejar("p_configurar3_KeyDown", New KeyEventArgs(Keys.F2))
        Assert.Equal(siguiente.Bounds.Width, f.Width)
        Assert.True(siguiente.Bounds.Contains(f.Location))
        f.Height = 5000
        ' OnDoubleClick raises Label19's DoubleClick the way a real double click would, so the
        ' window's handler for it runs. The height of 5000 makes the assertion show the window was
        ' shrunk.
        f.Label19.GetType().GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.Label19, {EventArgs.Empty})
        Assert.True(f.Height <= Screen.FromControl(f).Bounds.Height)
    End Sub

    <Fact>
    Public Sub Tickets_separador_y_filas_cambian_la_pantalla_y_se_guardan()
        Abrir()
        f.TicketsSeparador.Text = "/"
        f.ticketsPanelFilas.IntegerValue = 4
        ' The sample ticket places the chosen separator between the sample number and desk, with a
        ' space on each side.
        Assert.Equal("CA-36 / CAJA 1", f.lblEjemploTicket.Text)
        Assert.Equal("/", ajustes.separador)
        Assert.Equal(4, pantalla.panelTicketsLayout.Rows)
        Assert.Equal(4, ajustes.ticketsFilas)
        ' The font colour leaves the tickets' background as it was.
        Dim fondo = pantalla.panelTicketsv3.BackColor
        ' The colour is preset on the dialog and the reply is registered before the click, because
        ' the dialog is modal. Only the font colour may change; the background is checked against
        ' its earlier value.
        f.ColorfondoDialog.Color = Color.Red
        Responder(Sub(d) d.DialogResult = DialogResult.OK)
        Manejar("btnTicketsColorFuente_Click")
        Assert.Equal(fondo, pantalla.panelTicketsv3.BackColor)
        Assert.Equal(Color.Red, ajustes.ticketsColorFuente)
    End Sub

    <Fact>
    Public Sub Tickets_la_voz_elegida_lee_el_texto_de_prueba()
        ' An empty saved voice makes the first test click take the error path.
        ajustes.LecturaVoz = ""
        Abrir()
        ' Without a saved voice the test button logs the error and the window stays.
        Manejar("btnPrueba_Click")
        f.TicketVoces.SelectedIndex = 0
        f.TicketTextoPrueba.Text = "Ticket A uno, caja dos"
        ' The WAV folder is set through the environment before the second click, so the spoken
        ' output lands in the temp folder.
        Environment.SetEnvironmentVariable("SPEECH_WAV_DIR", carpeta)
        Manejar("btnPrueba_Click")
        ' The file can appear after the handler returns, so this polls up to 100 times at 100 ms,
        ' about 10 seconds, before asserting.
        For i = 1 To 100
            If Directory.GetFiles(carpeta, "*.wav").Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(f.TicketVoces.Text, ajustes.LecturaVoz)
        Assert.NotEmpty(Directory.GetFiles(carpeta, "*.wav"))
    End Sub

    <Fact>
    Public Sub Mensajes_la_pestana_muestra_los_mensajes_y_lo_escrito_y_agregado_queda_en_la_base()
        ' The row is seeded before Abrir so the window's messages binding loads it.
        Sql("INSERT INTO mensajes (nombre, texto, color, estado, orden) VALUES ('m1', 'Hola', 'Red', 1, 1)")
        Abrir()
        f.TabControl1.SelectedTab = f.Mensajes
        ' DoEvents lets the tab switch finish loading its bound data before Position is set.
        Application.DoEvents()
        f.MensajesBindingSource.Position = 0
        Assert.Equal("Hola", f.TextoTextBox.Text)
        Assert.True(f.EstadoCheckBox.Checked)
        f.TextoTextBox.Text = "Hola editado"
        ' Adding a new row ends the edit on the first row, keeping "Hola editado" in its row.
        f.BindingNavigatorAddNewItem.PerformClick()
        f.TextoTextBox.Text = "Bienvenidos a la prueba"
        f.EstadoCheckBox.Checked = True
        f.OrdenTextBox.Focus()
        f.OrdenTextBox.Text = "9"
        f.MensajesBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM mensajes WHERE texto = 'Bienvenidos a la prueba' AND estado = 1 AND orden = 9")))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM mensajes WHERE texto = 'Hola editado'")))
        ' Exactly two rows are expected: the seeded one, now edited, and the one added.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM mensajes")))
    End Sub

    ''' <summary>
    ''' Opens a fresh connection for each call and returns the first column of the first row. A
    ''' statement with no result set yields Nothing.
    ''' </summary>
    Private Function Sql(texto As String) As Object
        Using con As New SqlConnection(cs), cmd As New SqlCommand(texto, con)
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub Videos_play_y_stop_cargan_la_lista_y_el_modo_TV_cambia_y_se_guarda()
        ' Only the file names matter. Both match "*.mp4", so the playlist should hold 2 entries.
        File.WriteAllBytes(Path.Combine(carpeta, "a.mp4"), {0})
        File.WriteAllBytes(Path.Combine(carpeta, "b.mp4"), {0})
        Abrir()
        f.txtExtensionesVideo.Text = "*.mp4"
        Manejar("PictureBox8_Click")
        Assert.Equal(2, pantalla.Playlist.count)
        ' The mode radio buttons save the mode at once. TV mode creates a capture and Video mode
        ' releases it.
        f.ModoPantallaTV.Checked = True
        Assert.Equal("TV", ajustes.ModoPantalla)
        Assert.NotNull(pantalla.capture)
        f.ModoPantallaVideo.Checked = True
        Assert.Equal("Video", ajustes.ModoPantalla)
        Assert.Null(pantalla.capture)
        f.chkMostrarVideo.Checked = False
        Assert.False(ajustes.mostrarVideo)
    End Sub

    <Fact>
    Public Sub TV_detecta_previsualiza_con_el_canal_y_vuelve_a_lo_predeterminado()
        Abrir()
        f.TvCanal.Value = 7
        pantalla.cargarTV(True)
        Dim capturaAnterior = pantalla.capture
        pantalla.cargarTV(True) ' one capture at a time: the running one is released
        Assert.Null(capturaAnterior.PreviewWindow)
        capturaAnterior = pantalla.capture
        Manejar("btnTVprevisualizar_Click")
        Assert.Null(capturaAnterior.PreviewWindow)
        ' The device list must hold the same names as the display's video input devices, in the
        ' same order.
        Assert.Equal(pantalla.filters.VideoInputDevices.Select(Function(d) d.Name), f.cboVideoDevices.Items.Cast(Of String))
        Assert.Equal(7, pantalla.capture.Tuner.Channel)
        Assert.Equal(591, pantalla.capture.Tuner.CountryCode)
        Assert.Same(pantalla.panelTV, pantalla.capture.PreviewWindow)
        ' A non-default country code is set first, so the default button is seen restoring 591 and
        ' a 720×480 frame.
        ajustes.TvCountryCode = 1
        Manejar("btnTVConfigPredet_Click")
        Assert.Equal(591, ajustes.TvCountryCode)
        Assert.Equal(New Size(720, 480), ajustes.TvFrameSize)
    End Sub

    <Fact>
    Public Sub Mostrar_en_modo_TV_muestra_u_oculta_el_panel_de_TV()
        ajustes.ModoPantalla = "TV"
        pantalla.Show() ' a control is visible only on a form that shows
        ' Finally closes the display even when an assertion fails. The default instance is then
        ' created anew on its next access.
        Try
            Abrir()
            f.chkMostrarVideo.Checked = False
            Assert.False(pantalla.panelTV.Visible)
            f.chkMostrarVideo.Checked = True
            Assert.True(pantalla.panelTV.Visible)
            Assert.False(pantalla.playercontrol.Visible)
        Finally
            pantalla.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Canal_en_modo_TV_cambia_el_sintonizador_y_se_guarda()
        ajustes.ModoPantalla = "TV"
        Abrir()
        ' The TV is loaded first so a tuner exists to receive the channel change.
        pantalla.cargarTV(True)
        f.TvCanal.Value = 12
        Assert.Equal(12, pantalla.capture.Tuner.Channel)
        Assert.Equal(12, ajustes.TvCanal)
    End Sub

    <Fact>
    Public Sub Banner_el_tiempo_cambia_el_intervalo_y_se_guarda()
        Abrir()
        ' 12 seconds gives 12000 ms.
        f.numBannerTimer.Value = 12
        Assert.Equal(12000, pantalla.TimerBanner.Interval)
        Assert.Equal(12, ajustes.timerBanner)
    End Sub

    <Fact>
    Public Sub Logs_el_boton_crea_la_carpeta_que_abre()
        Abrir()
        ' The user's logs value is kept and restored afterwards. Path.Combine returns its second
        ' argument when that is absolute, so logs resolves to the temp folder's "logs" and not to
        ' a folder under ApplicationData.
        Dim carpetaLogs = ajustes.logs
        ajustes("logs") = Path.Combine(carpeta, "logs") ' a folder of this test, not the user's logs
        Dim logs = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), ajustes.logs)
        Dim pantallaX = Environment.GetEnvironmentVariable("DISPLAY")
        Environment.SetEnvironmentVariable("DISPLAY", Nothing) ' explorer.exe's stand-in then only lists the folder
        Manejar("botAbrirLogs_ButtonClick")
        Environment.SetEnvironmentVariable("DISPLAY", pantallaX)
        ajustes("logs") = carpetaLogs
        Assert.True(Directory.Exists(logs))
    End Sub

    ''' <summary>
    ''' Releases TV and video before disposing the window, deletes the temp folder recursively and
    ''' restores only the connection setting.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        pantalla.cargarTV(False)
        pantalla.cargarVideos(False)
        If f IsNot Nothing Then f.Dispose()
        Directory.Delete(carpeta, True)
        ajustes.conexion = anterior
    End Sub
End Class
