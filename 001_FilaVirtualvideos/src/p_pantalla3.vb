Imports System.IO
Imports System.Data.SqlClient
Imports System.Speech.Synthesis
Imports MarqueControl.Entity

''' <summary>
''' La pantalla de la sala de espera: mensajes, videos o TV, tickets llamados, banner de imágenes y
''' logo. p_configurar3 la maneja con estos mismos miembros.
''' </summary>
Public Class p_pantalla3

    Public flagConectado As Boolean
    Public Playlist As WMPLib.IWMPPlaylist
    Public Shadows capture As DirectX.Capture.Capture
    Public filters As New DirectX.Capture.Filters

    Private Shared log As New ApplicationLogFile(ApplicationLogFile.DateEncodingType.YYYYMMDD, True, DateFormat.GeneralDate)
    Dim p_objSynth As New SpeechSynthesizer
    ''' <summary>
    ''' Los tickets leídos de la base, del más nuevo al más viejo, ya armados como "número separador puesto".
    ''' </summary>
    Dim ticketsActuales As New List(Of String)
    ''' <summary>
    ''' idticket del ticket más nuevo ya mostrado; Nothing hasta la primera carga, que no se lee en voz alta.
    ''' </summary>
    Dim ultimoTicket As String
    Dim mostrandoEjemplo As Boolean
    Dim imagenesBanner As New List(Of String)
    Dim indiceBanner As Integer

    Private Sub p_pantalla3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If My.Settings.recordarPantalla AndAlso My.Settings.monitorInicial < Screen.AllScreens.Length Then
                Me.Bounds = Screen.AllScreens(My.Settings.monitorInicial).Bounds
            End If
            Me.WindowState = FormWindowState.Maximized
            iniciar_pantalla()

            flagConectado = testConexion()
            If My.Settings.ModoPantalla = "TV" Then
                cargarTV(My.Settings.mostrarVideo)
            Else
                cargarVideos(My.Settings.mostrarVideo)
            End If
            cargarBannerImagenes(My.Settings.mostrarBanner)
            If flagConectado Then actualizar()
            TimerTickets.Enabled = flagConectado
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(p_pantalla3_Load)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Function testConexion() As Boolean
        Try
            Using connection As New SqlConnection(My.Settings.colavirtualConnectionString1)
                connection.Open()
            End Using
            Return True
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & " Error en :(testconexion)")
            log.WriteToLog(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Arma la pantalla desde la configuración: tamaños en porcentaje del formulario, colores,
    ''' fuentes, áreas visibles, lugar del banner y la grilla de tickets.
    ''' </summary>
    Public Sub iniciar_pantalla()
        Try
            Me.BackColor = My.Settings.colorFondo
            bannerMensajes.Size = New Size(Me.Width * My.Settings.mensajesWidth / 100, Me.Height * My.Settings.mensajesHeight / 100)
            playercontrol.Size = New Size(Me.Width * My.Settings.videoWidth / 100, Me.Height * My.Settings.videoHeight / 100)
            panelTV.Size = playercontrol.Size
            panelTicketsv3.Size = New Size(Me.Width * My.Settings.ticketsWidth / 100, Me.Height * My.Settings.ticketsHeight / 100)
            bannerImagenes.Size = New Size(Me.Width * My.Settings.bannerWidth / 100, Me.Height * My.Settings.bannerHeight / 100)
            PictureBox1.Size = My.Settings.imagen1Size
            PictureBox1.ImageLocation = My.Settings.imagen1Image
            PictureBox1.Visible = My.Settings.imagen1Visible

            bannerMensajes.Visible = My.Settings.mostrarMensajesBanner
            playercontrol.Visible = My.Settings.mostrarVideo AndAlso My.Settings.ModoPantalla <> "TV"
            panelTV.Visible = My.Settings.mostrarVideo AndAlso My.Settings.ModoPantalla = "TV"
            panelTicketsv3.Visible = My.Settings.mostrarTickets
            bannerImagenes.Visible = My.Settings.mostrarBanner
            Me.Controls.SetChildIndex(bannerImagenes, My.Settings.posicionBanner)

            panelTicketsv3.BackColor = My.Settings.ticketsColorFondo
            panelTicketsv3.Font = My.Settings.ticketsFuente
            panelTicketsLayout.Columns = My.Settings.ticketsColumnas
            panelTicketsLayout.Rows = My.Settings.ticketsFilas
            TimerBanner.Interval = My.Settings.timerBanner * 1000
            mostrarTicketsEnPanel(ticketsActuales)
            Me.PerformLayout()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(iniciar_pantalla)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Las áreas se acomodan una tras otra en el orden de Controls, de izquierda a derecha, y pasan a
    ''' la fila siguiente cuando no caben; así el índice del banner (posicionBanner) elige su lugar. El logo
    ''' (PictureBox1) queda fijo en su esquina, delante de las demás.
    ''' </summary>
    Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
        MyBase.OnLayout(levent)
        Dim x, y, alto As Integer
        For Each area As Control In Me.Controls
            If area IsNot PictureBox1 AndAlso (area.Visible OrElse Not Me.Visible) Then
                If x > 0 AndAlso x + area.Width > Me.ClientSize.Width Then
                    x = 0
                    y += alto
                    alto = 0
                End If
                area.Location = New Point(x, y)
                x += area.Width
                alto = Math.Max(alto, area.Height)
            End If
        Next
    End Sub

    Private Sub p_pantalla3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.Visible Then iniciar_pantalla()
    End Sub

    Public Sub actualizar()
        cargarTickets(True)
        cargarMensajes(True)
    End Sub

    ''' <summary>
    ''' Lee los últimos tickets llamados (como p_pantalla2) y los muestra en la grilla; se deja afuera un ticket
    ''' cuyo servicio tiene botones del kiosco asignados a pantallas (idpantalla) y a ninguna de grupoPantallas. La consulta
    ''' queda suscripta con SqlDependency, así la lista se vuelve a cargar sola cuando se llama otro
    ''' ticket; cada ticket nuevo se lee en voz alta si Lectura está activa. Con False se vacía la grilla.
    ''' </summary>
    Public Sub cargarTickets(ByVal cargar As Boolean)
        Try
            Dim tickets As New List(Of String)
            Dim nuevos As New List(Of String())
            If cargar Then
                SqlDependency.Stop(My.Settings.colavirtualConnectionString1)
                SqlDependency.Start(My.Settings.colavirtualConnectionString1)
                Using connection As New SqlConnection(My.Settings.colavirtualConnectionString1)
                    Using command As SqlCommand = connection.CreateCommand
                        command.CommandText = "SELECT idticket, nroticket, puesto, servicio FROM temp_tickets_atendidos WHERE NOT EXISTS " &
                            "(SELECT b.id FROM tickets t JOIN botones b ON b.servicio = t.servicio WHERE t.id = temp_tickets_atendidos.idticket AND b.idpantalla <> 0) " &
                            "OR idticket IN (SELECT t.id FROM tickets t JOIN botones b ON b.servicio = t.servicio WHERE b.idpantalla = @grupo) ORDER BY hora DESC"
                        command.Parameters.AddWithValue("@grupo", My.Settings.grupoPantallas)
                        command.Notification = Nothing
                        Dim dep As New SqlDependency(command)
                        AddHandler dep.OnChange, AddressOf dep_onchange
                        connection.Open()
                        Dim cantidad As Integer = panelTicketsLayout.Columns * panelTicketsLayout.Rows
                        Dim anterior As String = ultimoTicket
                        Using reader As SqlDataReader = command.ExecuteReader
                            Do While tickets.Count < cantidad AndAlso reader.Read()
                                If tickets.Count = 0 Then ultimoTicket = reader("idticket").ToString
                                If anterior IsNot Nothing AndAlso reader("idticket").ToString = anterior Then anterior = Nothing
                                If anterior IsNot Nothing Then nuevos.Insert(0, New String() {reader("nroticket").ToString, reader("puesto").ToString, reader("servicio").ToString})
                                tickets.Add(reader("nroticket").ToString & " " & My.Settings.separador & " " & reader("puesto").ToString)
                            Loop
                        End Using
                    End Using
                End Using
            End If
            ticketsActuales = tickets
            If Not mostrandoEjemplo Then mostrarTicketsEnPanel(ticketsActuales)
            If My.Settings.Lectura Then
                For Each ticket As String() In nuevos
                    leerTicket(ticket(0), ticket(1), ticket(2))
                Next
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(cargarTickets)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub dep_onchange(ByVal sender As Object, ByVal e As SqlNotificationEventArgs)
        ' Como en p_pantalla2: el aviso llega en otro hilo y sirve una sola vez; cargarTickets se suscribe de nuevo.
        RemoveHandler CType(sender, SqlDependency).OnChange, AddressOf dep_onchange
        ' Una suscripción que el servidor rechazó no se renueva; TimerTickets sigue leyendo.
        If e.Type = SqlNotificationType.Subscribe Then Return
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(Sub() cargarTickets(True)))
        Else
            cargarTickets(True)
        End If
    End Sub

    ''' <summary>
    ''' Como el Timer1 de p_pantalla2: vuelve a leer cada dos segundos, porque otra ventana que detiene y
    ''' reinicia SqlDependency (p_pantalla2 lo hace en cada lectura) deja sin aviso a esta suscripción.
    ''' </summary>
    Private Sub TimerTickets_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTickets.Tick
        cargarTickets(True)
    End Sub

    Private Sub leerTicket(ByVal ticket As String, ByVal puesto As String, ByVal servicio As String)
        p_objSynth.Volume = My.Settings.LecturaVolumen
        p_objSynth.Rate = My.Settings.LecturaVelocidad
        If My.Settings.LecturaVoz <> "" Then p_objSynth.SelectVoice(My.Settings.LecturaVoz)
        p_objSynth.SpeakAsync(My.Settings.Lecturaplantilla.Replace("<ticket>", ticket).Replace("<puesto>", puesto).Replace("<servicio>", servicio))
    End Sub

    ''' <summary>
    ''' Una etiqueta por celda (filas x columnas del panelTicketsLayout), con el texto de cada ticket,
    ''' el color de fuente y el borde guardados; la fuente y el fondo son los del panel.
    ''' </summary>
    Private Sub mostrarTicketsEnPanel(ByVal textos As List(Of String))
        Dim cantidad As Integer = panelTicketsLayout.Columns * panelTicketsLayout.Rows
        While panelTicketsv3.Controls.Count < cantidad
            panelTicketsv3.Controls.Add(New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter})
        End While
        While panelTicketsv3.Controls.Count > cantidad
            panelTicketsv3.Controls(cantidad).Dispose()
        End While
        For i As Integer = 0 To cantidad - 1
            Dim celda As Label = panelTicketsv3.Controls(i)
            celda.BorderStyle = My.Settings.ticketsBordes
            celda.ForeColor = My.Settings.ticketsColorFuente
            celda.Text = If(i < textos.Count, textos(i), "")
        Next
    End Sub

    ''' <summary>
    ''' True llena la grilla con tickets de muestra como el ejemplo de p_configurar3 ("CA-36 - CAJA 1");
    ''' False vuelve a mostrar los tickets reales.
    ''' </summary>
    Public Sub MostrarTicketsEjemplo(ByVal mostrar As Boolean)
        mostrandoEjemplo = mostrar
        If mostrar Then
            Dim ejemplos As New List(Of String)
            For i As Integer = 1 To panelTicketsLayout.Columns * panelTicketsLayout.Rows
                ejemplos.Add("CA-" & (35 + i) & " " & My.Settings.separador & " CAJA " & i)
            Next
            mostrarTicketsEnPanel(ejemplos)
        Else
            mostrarTicketsEnPanel(ticketsActuales)
        End If
    End Sub

    ''' <summary>
    ''' Los mensajes habilitados, en su orden y color, pasan por bannerMensajes con la fuente, la
    ''' velocidad y el fondo guardados. Con False el banner queda vacío.
    ''' </summary>
    Public Sub cargarMensajes(ByVal cargar As Boolean)
        Try
            bannerMensajes.Elements.Clear()
            If cargar Then
                Using connection As New SqlConnection(My.Settings.colavirtualConnectionString1)
                    Using command As SqlCommand = connection.CreateCommand
                        command.CommandText = "SELECT texto, color FROM mensajes WHERE estado = 1 ORDER BY orden"
                        connection.Open()
                        Using reader As SqlDataReader = command.ExecuteReader
                            Do While reader.Read()
                                Dim mensaje As New TextElement
                                mensaje.Text = reader("texto").ToString
                                mensaje.Font = My.Settings.mensajes_font
                                mensaje.ForeColor = ColorTranslator.FromHtml(reader("color").ToString)
                                bannerMensajes.Elements.Add(mensaje)
                            Loop
                        End Using
                    End Using
                End Using
            End If
            bannerMensajes.Font = My.Settings.mensajes_font
            bannerMensajes.BackColor = My.Settings.mensajes_ColorFondo
            bannerMensajes.MarqueeSpeed = My.Settings.mensajes_velocidad
            bannerMensajes.StartMarquee()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(cargarMensajes)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Los archivos de carpetaVideos (y sus subcarpetas) que coinciden con extensionesVideo forman una
    ''' lista que playercontrol repite al volumen guardado. Con False se detiene.
    ''' </summary>
    Public Sub cargarVideos(ByVal cargar As Boolean)
        Try
            playercontrol.Ctlcontrols.stop()
            If cargar Then
                Playlist = playercontrol.newPlaylist("videos", "")
                For Each archivo As String In buscarArchivos(My.Settings.carpetaVideos, My.Settings.extensionesVideo)
                    Playlist.appendItem(playercontrol.newMedia(archivo))
                Next
                playercontrol.currentPlaylist = Playlist
                playercontrol.settings.setMode("loop", True)
                playercontrol.settings.volume = My.Settings.videoVolumen
                playercontrol.Ctlcontrols.play()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(cargarVideos)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' En modo TV, el primer dispositivo de video con el canal, la entrada, el tamaño de cuadro y el
    ''' país guardados, con su vista previa en panelTV. Con False se detiene y se libera.
    ''' </summary>
    Public Sub cargarTV(ByVal cargar As Boolean)
        Try
            If cargar Then
                cargarTV(False)
                If filters.VideoInputDevices.Count > 0 Then
                    capture = New DirectX.Capture.Capture(filters.VideoInputDevices(0), Nothing, True)
                    capture.Tuner.InputType = My.Settings.TvInputType
                    capture.Tuner.CountryCode = My.Settings.TvCountryCode
                    capture.Tuner.Channel = My.Settings.TvCanal
                    capture.FrameSize = My.Settings.TvFrameSize
                    capture.PreviewWindow = panelTV
                End If
            ElseIf capture IsNot Nothing Then
                capture.Stop()
                capture.Dispose()
                capture = Nothing
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(cargarTV)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Las imágenes de carpetaBanners que coinciden con extensionesImagenes; TimerBanner muestra la
    ''' siguiente cada timerBanner segundos. Con False el banner queda quieto y vacío.
    ''' </summary>
    Public Sub cargarBannerImagenes(ByVal cargar As Boolean)
        Try
            TimerBanner.Stop()
            imagenesBanner.Clear()
            bannerImagenes.ImageLocation = Nothing
            If cargar Then
                imagenesBanner = buscarArchivos(My.Settings.carpetaBanners, My.Settings.extensionesImagenes)
                indiceBanner = 0
                If imagenesBanner.Count > 0 Then
                    bannerImagenes.ImageLocation = imagenesBanner(0)
                    TimerBanner.Interval = My.Settings.timerBanner * 1000
                    TimerBanner.Start()
                End If
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(cargarBannerImagenes)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub TimerBanner_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBanner.Tick
        indiceBanner = (indiceBanner + 1) Mod imagenesBanner.Count
        bannerImagenes.ImageLocation = imagenesBanner(indiceBanner)
    End Sub

    ''' <summary>
    ''' Los archivos de la carpeta y sus subcarpetas que coinciden con alguno de los filtros separados
    ''' por "|" (por ejemplo "*.mp4|*.avi|", la barra final no cuenta); una carpeta que no existe no da ninguno.
    ''' </summary>
    Private Function buscarArchivos(ByVal carpeta As String, ByVal filtros As String) As List(Of String)
        Dim archivos As New List(Of String)
        If Directory.Exists(carpeta) Then archivos.AddRange(p_configurar3.getFiles(carpeta, filtros, SearchOption.AllDirectories))
        archivos.Sort()
        Return archivos
    End Function

    ''' <summary>
    ''' F1 abre la configuración y F12 la lista de los últimos tickets atendidos (p_pantalla2).
    ''' </summary>
    Private Sub p_pantalla3_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            My.Forms.p_configurar3.Show()
        ElseIf e.KeyCode = Keys.F12 Then
            My.Forms.p_pantalla2.Show()
        End If
    End Sub

    Private Sub p_pantalla3_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        SqlDependency.Stop(My.Settings.colavirtualConnectionString1)
        cargarTV(False)
        cargarVideos(False)
    End Sub

End Class
