' Loads saved application settings into the configuration form's controls and lets the user change
' the database connection. On load it copies the saved connection string into the active one and
' probes the database. Only if the probe succeeds does it fill the layout, ticket, video, message
' and banner sections, in that order. The probe also sets the status bar, a connection-attempt
' counter and p_pantalla3.flagConectado, so the display form sees the outcome. Changing the
' connection saves the new string, probes again, and then either reloads the layout and refreshes
' p_pantalla3 or asks p_pantalla3 to unload messages and tickets.
Imports FilaVirtual_videos.ds_config
Imports System.Data.SqlClient
Imports System
Imports Syncfusion.Windows.Forms.Tools.XPMenus

Imports System.Speech
Imports System.Speech.Synthesis


Partial Public Class p_configurar3
    Inherits System.Windows.Forms.Form

    Private Sub p_configurar3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Copying conexion into ConnectionString before testConexion makes the probe and the
            ' table adapters use the last saved connection.
            My.Settings.ConnectionString = My.Settings.conexion

            Me.Text = "Configurar - " & My.Settings.empresa & " " & Application.ProductVersion

            Me.KeyPreview = True
            If testConexion() Then
                Dim ticketsColumnas As Short = My.Settings.ticketsColumnas
                Dim ticketsFilas As Short = My.Settings.ticketsFilas

                ' Order matters: the video, message and banner loaders have no Try, so an
                ' exception in one jumps to the Catch below and skips those after it, while the
                ' layout and ticket loaders log their own errors and let loading go on.
                cargarLayoutConfig(True)
                cargarTicketsConfig(True)
                cargarVideosConfig(True)
                cargarMensajesConfig(True)
                cargarBannersConfig(True)
            End If

        Catch ex As Exception
            log.WriteToLog("Error:(load)")
            log.WriteToLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens and closes a connection on a mensajes table adapter only as a probe. Success resets
    ''' intentosConexion to 0 and sets flagConectado; failure increments the counter, clears the
    ''' flag, logs, and returns False rather than throwing.
    ''' </summary>
    Protected Function testConexion() As Boolean

        Try
            Dim tempAdapter As New ds_configTableAdapters.mensajesTableAdapter
            tempAdapter.Connection.Open()
            tempAdapter.Connection.Close()

            lbl_statusbar.Text = "Conectado..."
            My.Settings.intentosConexion = 0
            p_pantalla3.flagConectado = True
            Return True
        Catch ex As Exception

            p_pantalla3.flagConectado = False
            My.Settings.intentosConexion += 1
            lbl_statusbar.Text = "Error al conectar a la Base de datos!"
            log.WriteToLog(TimeOfDay.ToString + " Error en :(testconexion)")
            log.WriteToLog(ex)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' With cargar True this fills the controls from settings, refills the mensajes table and lists
    ''' the screens; with False it only clears the mensajes table.
    ''' </summary>
    Protected Sub cargarLayoutConfig(ByVal cargar As Boolean)
        Try
            If cargar Then
                ' Replaces the title set in p_configurar3_Load.
                Me.Text = "Configurar - v." & My.Application.Info.Version.ToString
                txt_pantalla.Text = My.Settings.monitorInicial

                mensajesHeight.Value = My.Settings.mensajesHeight
                mensajesWidth.Value = My.Settings.mensajesWidth

                ticketsHeight.Value = My.Settings.ticketsHeight
                ticketsWidth.Value = My.Settings.ticketsWidth

                VideosHeight.Value = My.Settings.videoHeight
                VideosWidth.Value = My.Settings.videoWidth

                bannerWidth.Value = My.Settings.bannerWidth
                bannerHeight.Value = My.Settings.bannerHeight

                imagen1Image.Text = My.Settings.imagen1Image
                chkMostrarLogo.Checked = My.Settings.imagen1Visible
                imagen1size.Value = My.Settings.imagen1scroll

                Me.MensajesTableAdapter.Fill(Me.Ds_config.mensajes)
                list_pantallas.Items.Clear()
                ' Adds one entry per connected display, by device name, in Screen.AllScreens
                ' order.
                For Each thisScreen As Screen In Screen.AllScreens
                    list_pantallas.Items.Add(thisScreen.DeviceName)
                Next
                fondo.Text = My.Settings.colorFondo.ToString

                ' The stored colour is shown as text and also preloaded into the dialog, so the
                ' dialog opens on the current value.
                ColorfondoDialog.Color = My.Settings.colorFondo

                CargarBannerList()
            Else
                Me.Ds_config.mensajes.Clear()

            End If

            ' Reached only when every step above succeeded; an exception leaves FlagConfigCargada
            ' as it was.
            FlagConfigCargada = True


        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString + "Error:(cargarDatos)")
            log.WriteToLog(ex)
        End Try
    End Sub
    Sub cargarTicketsConfig(ByVal cargar As Boolean)
        Try
            chkMostrarTickets.Checked = My.Settings.mostrarTickets
            TicketsLeerlostickets.Checked = My.Settings.Lectura
            TicketsSeparador.Text = My.Settings.separador


            ' The voice list is cleared first so that repeated calls do not duplicate the names
            ' added below.
            TicketVoces.Items.Clear()


            TicketsBorde.Checked = My.Settings.ticketsBordeMostrar
            ticketsPanelColumnas.IntegerValue = My.Settings.ticketsColumnas
            ticketsPanelFilas.IntegerValue = My.Settings.ticketsFilas

            Dim voces As Collections.ObjectModel.ReadOnlyCollection(Of System.Speech.Synthesis.InstalledVoice)


            Dim info As System.Speech.Synthesis.VoiceInfo
            voces = p_objSynth.GetInstalledVoices
            ' If no voice is installed, voces(0) throws, and the Catch leaves the speed, volume,
            ' template, colour and group controls unset.
            info = voces(0).VoiceInfo

            For Each InstanceVoice In voces
                info = InstanceVoice.VoiceInfo
                TicketVoces.Items.Add(info.Name.ToString)
            Next

            TicketVelocidad.Value = My.Settings.LecturaVelocidad
            TicketVolumen.Value = My.Settings.LecturaVolumen
            TicketPlantilla.Text = My.Settings.Lecturaplantilla

            ticketsColorfondo.Text = My.Settings.ticketsColorFondo.ToKnownColor
            ticketsColorFuente.Text = My.Settings.ticketsColorFuente.ToKnownColor


            grupoPantalla.IntegerValue = My.Settings.grupoPantallas

        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString + "Error:(cargarDatos)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' No Try here: an error goes to p_configurar3_Load's handler, and the message and banner loads
    ''' are then skipped.
    ''' </summary>
    Sub cargarVideosConfig(ByVal cargar As Boolean)
        chkMostrarVideo.Checked = My.Settings.mostrarVideo
        carpetaVideos.Text = My.Settings.carpetaVideos
        volumen.Value = My.Settings.videoVolumen
        txtExtensionesVideo.Text = My.Settings.extensionesVideo

        TvCanal.Value = My.Settings.TvCanal
        ' Only the exact string "TV" selects TV mode; any other value, including an empty one,
        ' falls back to video mode and its tab.
        If My.Settings.ModoPantalla = "TV" Then

            ModoPantallaTV.Checked = True
            TabVideoOrigen.SelectedTab = tabTV

        Else
            ModoPantallaVideo.Checked = True
            TabVideoOrigen.SelectedTab = tabVideo

        End If
    End Sub

    Sub cargarMensajesConfig(ByVal cargar As Boolean)
        chkMostrarMensajes.Checked = My.Settings.mostrarMensajesBanner
        ' Shows the font name followed by its size, so a 12-point Arial font reads "Arial 12".
        lblFuenteMensajes.Text = My.Settings.mensajes_font.Name & " " & My.Settings.mensajes_font.Size
        velocidadMensajes.Value = My.Settings.mensajes_velocidad
    End Sub

    Sub cargarBannersConfig(ByVal cargar As Boolean)
        chkMostrarBanner.Checked = My.Settings.mostrarBanner
        carpetaImagenes.Text = My.Settings.carpetaBanners
        txtExtensionesBanner.Text = My.Settings.extensionesImagenes
        numBannerTimer.Value = My.Settings.timerBanner
        ' The control holds seconds and Timer.Interval takes milliseconds, so 5 becomes 5000; this
        ' changes the display form's timer directly, and a value of 0 throws into the load
        ' handler.
        p_pantalla3.TimerBanner.Interval = numBannerTimer.Value * 1000
    End Sub

    Private Sub btnCambiarConexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCambiarConexion.Click
        Dim dialogo As New SQL_Connection_Dialog.SQL_Connection_Dialog
        Try
            dialogo.ConnectionString = My.Settings.colavirtualConnectionString1
            dialogo.Title = "Probar conexión"
            ' Any dialog result other than Cancel is treated as acceptance.
            If Not dialogo.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Both settings are written and saved, because the next load copies conexion into
                ' ConnectionString and would otherwise restore the old connection.
                My.Settings.ConnectionString = dialogo.ConnectionString
                My.Settings.conexion = dialogo.ConnectionString
                My.Settings.Save()
                ' The new connection is probed before anything reloads; on failure the display
                ' form is told to unload its messages and tickets instead.
                If testConexion() Then
                    cargarLayoutConfig(True)
                    actualizarMensajes(True)
                    p_pantalla3.actualizar()
                Else
                    p_pantalla3.cargarMensajes(False)
                    p_pantalla3.cargarTickets(False)
                End If
            End If
        Catch ex As Exception
            ' Unlike the load path, which only logs, errors here are also shown to the user.
            MessageBox.Show(ex.Message)
            log.WriteToLog(TimeOfDay.ToString + "Error en configurar conexion:(btnCambiarConexion_Click)")
            log.WriteToLog(ex)
        End Try


    End Sub


    ''' <summary>
    ''' Asks the display form to reload its messages by calling p_pantalla3.cargarMensajes with
    ''' True.
    ''' </summary>
    Private Sub actualizarMensajes(ByVal cargar As Boolean)

        p_pantalla3.cargarMensajes(True)

    End Sub

End Class
