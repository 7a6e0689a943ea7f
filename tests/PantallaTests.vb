' Tests of the display's main form p_pantalla3, through its own loaders, against the database stand-in.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading

Public Class PantallaTests
    Implements IClassFixture(Of StandInServer), IDisposable

    ReadOnly Cs As String
    ''' <summary>
    ''' The display program's shared default settings; tests change them freely, and Dispose calls
    ''' Reload to discard those changes.
    ''' </summary>
    ReadOnly Settings As FilaVirtual_videos.My.MySettings = FilaVirtual_videos.My.MySettings.Default
    ReadOnly Pantalla As New FilaVirtual_videos.p_pantalla3
    ''' <summary>
    ''' A unique temporary folder per test instance, created in the constructor and deleted with its
    ''' contents in Dispose.
    ''' </summary>
    ReadOnly Carpeta As String = Path.Combine(Path.GetTempPath(), "pantalla-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Shared, so the time keeps rising across all tests of the class; because the database
    ''' persists between them, each new call stays later than the rows earlier tests left behind and
    ''' is shown first.
    ''' </summary>
    Shared Hora As DateTime = DateTime.Now
    Shared Id As Integer

    Public Sub New(server As StandInServer)
        Cs = server.ConnectionString
        ' With "-" as the separator, each cell reads "number - puesto", as in "A-2 - CAJA 2".
        Settings.conexion = Cs
        Settings.separador = "-"
        Directory.CreateDirectory(Carpeta)
        Dim handle = Pantalla.Handle ' change notifications are then queued for the form's own thread, as in the program
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stops the SqlDependency listener for this connection so it does not outlive the form
        ' that used it.
        SqlDependency.Stop(Cs)
        Pantalla.Dispose()
        Settings.Reload()
        Directory.Delete(Carpeta, True)
    End Sub

    Private Sub Ejecutar(sql As String, ParamArray valores() As Object)
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>A called ticket, each one later than the one before; idticket names its row in tickets, if any.</summary>
    Private Sub Llamar(nro As String, puesto As String, Optional idticket As Integer = 0)
        ' Each call adds one minute: A-1, A-2 and B-3 get start+1, +2 and +3 minutes, so B-3 is
        ' the newest.
        Hora = Hora.AddMinutes(1)
        Id += 1
        ' With no idticket, the running Id gives each row a distinct value; the service is always
        ' 'Caja', which is what p_pantalla2 shows.
        Ejecutar("INSERT INTO temp_tickets_atendidos (hora, idticket, nroticket, puesto, servicio) VALUES (@p0, @p1, @p2, @p3, 'Caja')", Hora, If(idticket = 0, Id, idticket), nro, puesto)
    End Sub

    Private Function Celdas() As String()
        Return Pantalla.panelTicketsv3.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
    End Function

    ''' <summary>
    ''' The grid size must be set before iniciar_pantalla rebuilds the panel; cargarTickets then
    ''' fills the cells it created.
    ''' </summary>
    Private Function Grilla(filas As Integer, columnas As Integer) As FilaVirtual_videos.p_pantalla3
        Settings.ticketsFilas = filas
        Settings.ticketsColumnas = columnas
        Pantalla.iniciar_pantalla()
        Return Pantalla
    End Function

    <Fact>
    Public Sub CargarTicketsMuestraLosUltimosLlamadosComoNumeroSeparadorPuesto()
        Llamar("A-1", "CAJA 1")
        Llamar("A-2", "CAJA 2")
        Llamar("B-3", "CAJA 3")
        ' Two rows by one column leave room for two cells, newest first, so A-1 drops out.
        Grilla(2, 1).cargarTickets(True)
        Assert.Equal({"B-3 - CAJA 3", "A-2 - CAJA 2"}, Celdas())
    End Sub

    <Fact>
    Public Sub CadaGrupoDePantallaMuestraSusTicketsYLosDeServiciosSinPantalla()
        ' Kiosk buttons: S1 on display 1, S2 on display 2, S3 on none (0).
        Ejecutar("INSERT INTO botones (nombre, servicio, idpantalla) VALUES ('uno', 'S1', 1), ('dos', 'S2', 2), ('tres', 'S3', 0)")
        ' The ticket ids let the display link each call to its service and from there to the
        ' button's idpantalla.
        Ejecutar("INSERT INTO tickets (id, nroticket, servicio) VALUES (1001, 'U-1', 'S1'), (1002, 'D-1', 'S2'), (1003, 'T-1', 'S3')")
        Llamar("T-1", "CAJA 3", 1003)
        Llamar("U-1", "CAJA 1", 1001)
        Llamar("D-1", "CAJA 2", 1002)
        Settings.grupoPantallas = 1
        Grilla(2, 1).cargarTickets(True)
        ' Group 1 shows S1 and S3, the latter having idpantalla 0; D-1 belongs to display 2 and is
        ' left out, even though it was called last.
        Assert.Equal({"U-1 - CAJA 1", "T-1 - CAJA 3"}, Celdas())
        Settings.grupoPantallas = 2
        ' iniciar_pantalla is not called again: the existing grid is reused and only its contents
        ' change.
        Pantalla.cargarTickets(True)
        Assert.Equal({"D-1 - CAJA 2", "T-1 - CAJA 3"}, Celdas())
    End Sub

    <Fact>
    Public Sub SoloElTicketLlamadoDespuesDeLaPrimeraCargaSeLeeEnVozAlta()
        Dim wavs = Path.Combine(Carpeta, "wav")
        ' The previous value is saved and restored in Finally, so other tests keep the variable
        ' they had.
        Dim anterior = Environment.GetEnvironmentVariable("SPEECH_WAV_DIR")
        Environment.SetEnvironmentVariable("SPEECH_WAV_DIR", wavs)
        Try
            Settings.Lectura = True
            Llamar("C-7", "CAJA 2")
            ' C-7 is already called before the first load, so it is shown without being read
            ' aloud.
            Grilla(3, 1).cargarTickets(True)
            Llamar("C-8", "CAJA 4")
            Pantalla.cargarTickets(True)
            Dim limite = DateTime.Now.AddSeconds(20)
            ' Speech is written asynchronously, so the loop polls for up to 20 seconds and stops
            ' as soon as any file appears.
            While Not (Directory.Exists(wavs) AndAlso Directory.GetFiles(wavs).Length > 0) AndAlso DateTime.Now < limite
                Thread.Sleep(100)
            End While
            Assert.Single(Directory.GetFiles(wavs, "*.wav"))
            Assert.Equal("C-8 - CAJA 4", Celdas()(0))
        Finally
            Environment.SetEnvironmentVariable("SPEECH_WAV_DIR", anterior)
        End Try
    End Sub

    <Fact>
    Public Sub MostrarTicketsEjemploLlenaLaGrillaHastaQueSeApaga()
        Llamar("D-1", "CAJA 5")
        Grilla(1, 2).cargarTickets(True)
        Dim reales = Celdas()
        Pantalla.MostrarTicketsEjemplo(True)
        Pantalla.cargarTickets(True) ' a refresh while the samples are shown keeps them
        ' The sample numbers are fixed; a one-by-two grid shows the first two of them.
        Assert.Equal({"CA-36 - CAJA 1", "CA-37 - CAJA 2"}, Celdas())
        Pantalla.MostrarTicketsEjemplo(False)
        Assert.Equal(reales, Celdas())
    End Sub

    <Fact>
    Public Sub CargarMensajesPasaLosHabilitadosEnSuOrdenYColor()
        Ejecutar("DELETE FROM mensajes")
        Ejecutar("INSERT INTO mensajes (nombre, texto, color, estado, orden) VALUES (@p0, @p1, @p2, @p3, @p4)", "b", "Segundo", "#00FF00", True, 2)
        ' Orden 2 is inserted before orden 1, so the asserted order must come from orden and not
        ' from insertion; the row with estado False must not appear.
        Ejecutar("INSERT INTO mensajes (nombre, texto, color, estado, orden) VALUES (@p0, @p1, @p2, @p3, @p4)", "a", "Primero", "Red", True, 1)
        Ejecutar("INSERT INTO mensajes (nombre, texto, color, estado, orden) VALUES (@p0, @p1, @p2, @p3, @p4)", "c", "Apagado", "Blue", False, 0)
        Pantalla.cargarMensajes(True)
        Assert.Equal({"Primero", "Segundo"}, Pantalla.bannerMensajes.Elements.Select(Function(m) m.Text))
        ' Colors are compared by ARGB because a named Color and one built from "#00FF00" are not
        ' Equal even when the values match.
        Assert.Equal({Color.Red.ToArgb(), Color.Lime.ToArgb()}, Pantalla.bannerMensajes.Elements.Select(Function(m) m.ForeColor.ToArgb()))
    End Sub

    <Fact>
    Public Sub CargarVideosRepiteLosArchivosDeLaCarpetaYSusSubcarpetas()
        Directory.CreateDirectory(Path.Combine(Carpeta, "sub"))
        File.WriteAllText(Path.Combine(Carpeta, "uno.mp4"), "")
        File.WriteAllText(Path.Combine(Carpeta, "sub", "dos.avi"), "")
        File.WriteAllText(Path.Combine(Carpeta, "notas.txt"), "")
        Settings.carpetaVideos = Carpeta
        ' The trailing "|" leaves an empty pattern, and the expected list shows it adds no file;
        ' notas.txt matches neither extension.
        Settings.extensionesVideo = "*.mp4|*.avi|" ' the configuration window saves it as typed
        Pantalla.cargarVideos(True)
        ' Names are compared without their extensions, and dos.avi from the subfolder is included.
        Assert.Equal({"dos", "uno"}, Enumerable.Range(0, Pantalla.Playlist.count).Select(Function(i) Pantalla.Playlist.Item(i).name))
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, Pantalla.playercontrol.playState)
        Pantalla.cargarVideos(False)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, Pantalla.playercontrol.playState)
    End Sub

    <Fact>
    Public Sub CargarBannerImagenesMuestraLaPrimeraYArrancaTimerBanner()
        For Each nombre In {"a.png", "b.jpg"}
            ' Real image files are written so the picture box can load them; notas.txt checks that
            ' other extensions are skipped.
            Using imagen As New Bitmap(8, 8)
                imagen.Save(Path.Combine(Carpeta, nombre))
            End Using
        Next
        File.WriteAllText(Path.Combine(Carpeta, "notas.txt"), "")
        Settings.carpetaBanners = Carpeta
        Settings.extensionesImagenes = "*.png|*.jpg"
        Settings.timerBanner = 4
        Pantalla.cargarBannerImagenes(True)
        Assert.Equal(Path.Combine(Carpeta, "a.png"), Pantalla.bannerImagenes.ImageLocation)
        Assert.True(Pantalla.TimerBanner.Enabled)
        ' The setting is in seconds: 4 × 1000 gives an interval of 4000 ms.
        Assert.Equal(4000, Pantalla.TimerBanner.Interval)
    End Sub

    <Fact>
    Public Sub CargarBannerImagenesSinLaCarpetaNoMuestraNada()
        ' A missing folder must show no image and leave the timer off, not throw.
        Settings.carpetaBanners = Path.Combine(Carpeta, "no-existe")
        Pantalla.cargarBannerImagenes(True)
        Assert.Null(Pantalla.bannerImagenes.ImageLocation)
        Assert.False(Pantalla.TimerBanner.Enabled)
    End Sub

    <Fact>
    Public Sub PantallaDosMuestraLosTresUltimosAtendidosYSeRefrescaSola()
        Llamar("D-1", "CAJA 1")
        Llamar("D-2", "CAJA 2")
        Llamar("D-3", "CAJA 3")
        Llamar("D-4", "CAJA 4")
        Using p2 As New FilaVirtual_videos.p_pantalla2
            p2.Show()
            ' The three newest calls are shown first, each as the ticket number followed by its
            ' service.
            Assert.Equal({"D-4 Caja", "D-3 Caja", "D-2 Caja"}, p2.ListBox1.Items.Cast(Of String)().ToArray())
            ' This row is inserted after Show, so it can only appear through a change
            ' notification; DoEvents pumps the form's messages for up to 10 seconds while waiting
            ' for it.
            Llamar("D-5", "CAJA 5")
            Dim limite = DateTime.Now.AddSeconds(10)
            While CStr(p2.ListBox1.Items(0)) <> "D-5 Caja" AndAlso DateTime.Now < limite
                Application.DoEvents()
                Thread.Sleep(50)
            End While
            Assert.Equal("D-5 Caja", p2.ListBox1.Items(0))
        End Using
    End Sub

End Class
