' Handles the events of a configuration form that drives a separate display form, p_pantalla3,
' which holds the message banner, video player, TV panel, ticket panel and logo. Most handlers
' write the new value to My.Settings, save it at once, and push it to the matching control on
' p_pantalla3. The layout sliders size those controls as a percentage of the display form's size.
' The preset layouts (diseno1 to diseno5) only assign slider and checkbox values, so the real work
' runs in the handlers of those controls. The monitor helpers reposition this configuration form
' itself. Errors go to log.WriteToLog, and the monitor helpers also show them in a message box.
Imports System.IO
Imports System.Speech.Synthesis
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports DShowNET
Imports System.Data.OleDb

Partial Public Class p_configurar3
    Inherits System.Windows.Forms.Form


#Region "mensajes"

    ''' <summary>
    ''' Shows or hides the banner on the display form right away and stores the choice so it carries
    ''' over to the next start.
    ''' </summary>
    Private Sub chkMostrarMensajes_CheckedChanged(sender As Object, e As EventArgs) Handles chkMostrarMensajes.CheckedChanged
        Try
            p_pantalla3.bannerMensajes.Visible = chkMostrarMensajes.Checked
            My.Settings.mostrarMensajesBanner = chkMostrarMensajes.Checked
            My.Settings.Save()
        Catch ex As Exception
            ' Errors are handled the same way throughout: a tagged line naming the handler is
            ' logged, then the exception. The error is not rethrown, so a failure part way through
            ' can leave a change half applied, for example the banner already hidden but the
            ' setting not saved.
            log.WriteToLog(TimeOfDay.ToString & "Error:(chkMostrarMensajes_CheckedChanged)")
            log.WriteToLog(ex)
        End Try

    End Sub
    Private Sub mensajes_font_Click(sender As Object, e As EventArgs) Handles mensajes_font.Click
        Try
            ' The dialog opens with the stored font, so Cancel changes nothing. Only OK updates
            ' the label as name plus size (for example "Arial 12"), stores the font and calls
            ' actualizarMensajes(True).
            Dim fuente As Font = My.Settings.mensajes_font
            FontDialog1.Font = fuente
            res = FontDialog1.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then
                lblFuenteMensajes.Text = FontDialog1.Font.Name & " " & FontDialog1.Font.Size
                My.Settings.mensajes_font = FontDialog1.Font
                My.Settings.Save()
                actualizarMensajes(True)
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(mensajes_font_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' This handler and the next one call actualizarMensajes(True) on every row change and on every
    ''' keystroke in the text box, so it runs often while typing.
    ''' </summary>
    Private Sub MensajesDataGridView_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles MensajesDataGridView.SelectionChanged
        actualizarMensajes(True)
    End Sub
    Private Sub TextoTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextoTextBox.TextChanged
        actualizarMensajes(True)
    End Sub
    ''' <summary>
    ''' Scroll fires for each step of the track bar. The speed is saved and the display form reloads
    ''' its messages for every intermediate value, not only when the thumb is released.
    ''' </summary>
    Private Sub velocidadMensajes_Scroll(sender As Object, e As EventArgs) Handles velocidadMensajes.Scroll
        My.Settings.mensajes_velocidad = velocidadMensajes.Value
        My.Settings.Save()
        p_pantalla3.cargarMensajes(True)
    End Sub

    ''' <summary>
    ''' ColorTranslator.ToHtml gives a name for known colours (Color.Red becomes "Red") and
    ''' "#RRGGBB" otherwise (R=18, G=52, B=86 becomes "#123456"). Nothing here writes the colour to
    ''' My.Settings.
    ''' </summary>
    Private Sub btn_color_Click(sender As Object, e As EventArgs) Handles btn_color.Click
        Try
            res = ColorfondoDialog.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then
                ColorTextBox.Text = ColorTranslator.ToHtml(ColorfondoDialog.Color)
                p_pantalla3.cargarMensajes(True)
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(btn_color_Click)")
            log.WriteToLog(ex)
        End Try

    End Sub
    ''' <summary>
    ''' The order matters. Validate commits the focused control's pending edit, EndEdit pushes the
    ''' current row into Ds_config, and only then does UpdateAll write the dataset's changes through
    ''' the table adapters. Without the first two steps, the row being typed would not be saved.
    ''' </summary>
    Private Sub MensajesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MensajesBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.MensajesBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Ds_config)
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(MensajesBindingNavigatorSaveItem_Click)")
            log.WriteToLog(ex)
        End Try

    End Sub
    ''' <summary>
    ''' NewIndex only points at the added row for ItemAdded, so the type test comes first, and
    ''' AndAlso keeps the cast and lookup from running for other change types.
    ''' </summary>
    Private Sub MensajesBindingSource_ListChanged(sender As Object, e As ComponentModel.ListChangedEventArgs) Handles MensajesBindingSource.ListChanged
        ' The navigator's new row becomes the current one (Mono's AddNew stays on the current row).
        If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso CType(MensajesBindingSource(e.NewIndex), DataRowView).IsNew Then MensajesBindingSource.Position = e.NewIndex
    End Sub
 
 
#End Region


#Region "mensajes"

    ''' <summary>
    ''' Nothing changes unless the dialog returns OK. Then the path is shown, stored, and the
    ''' display form reloads its videos.
    ''' </summary>
    Private Sub btnCarpetaVideos_Click(sender As Object, e As EventArgs) Handles btnCarpetaVideos.Click
        Try
            If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                carpetaVideos.Text = FolderBrowserDialog1.SelectedPath
                My.Settings.carpetaVideos = FolderBrowserDialog1.SelectedPath
                My.Settings.Save()
                p_pantalla3.cargarVideos(True)
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(btnCarpetaVideos_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The volume is applied to the live player before saving, so the change is heard at once. The
    ''' track bar value is passed straight through as the player volume.
    ''' </summary>
    Private Sub volumen_Scroll(sender As Object, e As EventArgs) Handles volumen.Scroll
        My.Settings.videoVolumen = volumen.Value
        p_pantalla3.playercontrol.settings.volume = volumen.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Switches the display between TV and video. The outgoing source's loader is called with False
    ''' and its control hidden before the incoming control is shown and its loader called with True,
    ''' so the two are never loaded at the same time.
    ''' </summary>
    Private Sub Play(ByVal tipo As tipoPantalla)
        If tipo = tipoPantalla.TV Then
            p_pantalla3.cargarVideos(False)
            p_pantalla3.playercontrol.Visible = False
            p_pantalla3.panelTV.Visible = True
            p_pantalla3.cargarTV(True)
        Else
            p_pantalla3.cargarTV(False)
            p_pantalla3.panelTV.Visible = False
            p_pantalla3.playercontrol.Visible = True
            p_pantalla3.cargarVideos(True)


        End If

    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so one click fires it twice: once for the button
    ''' being unchecked and once for the one being checked. Going from "Video" to TV, the Video call
    ''' fails the sender.Checked test, and the TV call finds "TV" different from "Video", so it
    ''' saves and calls Play. FlagConfigCargada skips the calls raised while the configuration
    ''' loads. sender.Checked is late-bound, so the sender must have a Checked property.
    ''' </summary>
    Private Sub ModoPantalla_CheckedChanged(sender As Object, e As EventArgs) Handles ModoPantallaTV.CheckedChanged, ModoPantallaVideo.CheckedChanged
        Dim modo As String = If(ModoPantallaTV.Checked, "TV", "Video")
        If FlagConfigCargada And sender.Checked And My.Settings.ModoPantalla <> modo Then
            My.Settings.ModoPantalla = modo
            My.Settings.Save()
            Play(If(ModoPantallaTV.Checked, tipoPantalla.TV, tipoPantalla.Video))
        End If
    End Sub

    ''' <summary>
    ''' These two pictures act as buttons: this one calls cargarVideos(True) and the next one
    ''' cargarVideos(False).
    ''' </summary>
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        p_pantalla3.cargarVideos(True)
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        p_pantalla3.cargarVideos(False)
    End Sub

    ''' <summary>
    ''' The Visible guard stops values assigned while the form is hidden from touching the display
    ''' or the settings. The player and the TV panel are mutually exclusive by stored mode. Checked
    ''' in "TV" mode shows only panelTV, checked in any other mode shows only the player, and
    ''' unchecked hides both.
    ''' </summary>
    Private Sub chkMostrarVideo_CheckedChanged(sender As Object, e As EventArgs) Handles chkMostrarVideo.CheckedChanged
        If Me.Visible = True Then
            p_pantalla3.playercontrol.Visible = chkMostrarVideo.Checked AndAlso My.Settings.ModoPantalla <> "TV"
            p_pantalla3.panelTV.Visible = chkMostrarVideo.Checked AndAlso My.Settings.ModoPantalla = "TV"
            My.Settings.mostrarVideo = chkMostrarVideo.Checked
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Looks for the screen whose trimmed DeviceName matches the selected text. The list index is
    ''' then used as an index into Screen.AllScreens, so the list must be in that same order. If the
    ''' selection is cleared, SelectedItem is Nothing and the resulting exception is caught and
    ''' logged.
    ''' </summary>
    Private Sub list_pantallas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles list_pantallas.SelectedIndexChanged
        Try
            Dim allScreens() As Screen = Screen.AllScreens
            For Each screen As Screen In allScreens
                If screen.DeviceName.Trim = list_pantallas.SelectedItem.ToString Then
                    txt_pantalla.Text = list_pantallas.SelectedIndex
                    ' The display form is set to Normal before the move and maximized again
                    ' afterwards. MoveToMonitor repositions this configuration form and stores
                    ' monitorInicial itself.
                    p_pantalla3.WindowState = FormWindowState.Normal
                    MoveToMonitor(list_pantallas.SelectedIndex)
                    p_pantalla3.WindowState = FormWindowState.Maximized
                    My.Settings.monitorInicial = list_pantallas.SelectedIndex
                    My.Settings.Save()
                End If
            Next
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(list_pantallas_SelectedIndexChanged)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saved on each keystroke, but only while the form is visible, so loading the stored text into
    ''' the box does not save it again.
    ''' </summary>
    Private Sub txtExtensionesVideo_TextChanged(sender As Object, e As EventArgs) Handles txtExtensionesVideo.TextChanged
        If Me.Visible = True Then
            My.Settings.extensionesVideo = txtExtensionesVideo.Text
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The videos are reloaded first because CargarPlayList reads p_pantalla3.Playlist and must see
    ''' the refreshed list.
    ''' </summary>
    Private Sub btnCargarVideos_Click(sender As Object, e As EventArgs) Handles btnCargarVideos.Click
        p_pantalla3.cargarVideos(True)
        CargarPlayList()
    End Sub
    ''' <summary>
    ''' Copies each playlist item's name, in order, into ListBox1. The list is cleared only when the
    ''' playlist has items, so an empty playlist leaves the previous names on screen.
    ''' </summary>
    Private Sub CargarPlayList()
        Try
            If p_pantalla3.Playlist.count > 0 Then
                ListBox1.Items.Clear()
                For i As Integer = 0 To p_pantalla3.Playlist.count - 1
                    ListBox1.Items.Add(p_pantalla3.Playlist.Item(i).name)
                Next
            End If
        Catch ex As Exception
            log.WriteToLog("Error:(cargarplaylist)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the full path of every image under carpetaBanners and its subfolders. The list is
    ''' cleared before the existence check, so a missing folder leaves it empty and shows a message
    ''' instead of the exception that Directory.GetFiles would raise.
    ''' </summary>
    Private Sub CargarBannerList()
        listImagenes.Items.Clear()
        Try
            If Directory.Exists(My.Settings.carpetaBanners) Then

                Dim parentDir As New DirectoryInfo(My.Settings.carpetaBanners)
                ' Results are added pattern by pattern. With "*.jpg|*.png|" the trailing empty
                ' entry is dropped, every jpg comes before every png, and a file matching two
                ' patterns appears twice.
                Dim files As String() = getFiles(My.Settings.carpetaBanners, My.Settings.extensionesImagenes, SearchOption.AllDirectories)
                Dim imageList1 As New ImageList

                For Each file As String In files
                    Dim childDir As New FileInfo(file)
                    Dim fileinf As New FileInfo(file)
                    listImagenes.Items.Add(childDir.FullName)
                Next

            Else


                MessageBox.Show("No se encuentra la carpeta de imagenes:" + My.Settings.carpetaBanners)

            End If
        Catch ex As Exception
            log.WriteToLog("Error:(cargarImagenes)")
            log.WriteToLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the files under SourceFolder that match any of the "|"-separated patterns (an empty
    ''' pattern, as from a trailing "|", is skipped: Mono's GetFiles refuses it).
    ''' Directory.GetFiles throws if the folder does not exist, which is why the caller checks
    ''' first.
    ''' </summary>
    Shared Function getFiles(SourceFolder As String,
                             Filter As String,
                             searchOption As System.IO.SearchOption) As String()

        ' ArrayList will hold all file names
        Dim alFiles As New ArrayList

        ' Create an array of filter string
        Dim MultipleFilters As String() = Filter.Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries)

        ' for each filter find mathes
        For Each FileFilter As String In MultipleFilters

            ' add found file names to array list
            alFiles.AddRange(Directory.GetFiles(SourceFolder, FileFilter, searchOption))

        Next

        ' returns string array of relevant file names
        Return alFiles.ToArray(Type.GetType("System.String"))

    End Function

    ''' <summary>
    ''' The voice is stored by the combo's displayed text. btnPrueba passes that text to
    ''' SelectVoice, which throws if no installed voice has that exact name.
    ''' </summary>
    Private Sub cboVoces_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TicketVoces.SelectedIndexChanged
        Try
            My.Settings.LecturaVoz = TicketVoces.Text
            My.Settings.Save()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(cboVoces_selectedindexchanged)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The test reads the track bars directly, not the saved settings. SpeechSynthesizer accepts
    ''' Volume from 0 to 100 and Rate from -10 to 10, so the track bars must stay within those
    ''' ranges or the assignment throws. SpeakAsync returns at once, and pressing the button again
    ''' queues another reading.
    ''' </summary>
    Private Sub btnPrueba_Click(sender As Object, e As EventArgs) Handles btnPrueba.Click
        Try
            p_objSynth.Volume = TicketVolumen.Value
            p_objSynth.Rate = TicketVelocidad.Value

            ' The voice comes from the saved setting rather than the combo, so it is whatever
            ' cboVoces_SelectedIndexChanged last stored.
            p_objSynth.SelectVoice(My.Settings.LecturaVoz)


            p_objSynth.SpeakAsync(Me.TicketTextoPrueba.Text)
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(btnPrueba_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the next each save on every step of the track bar. btnPrueba does not read
    ''' these stored values.
    ''' </summary>
    Private Sub trkVolumen_Scroll(sender As Object, e As EventArgs) Handles TicketVolumen.Scroll
        My.Settings.LecturaVolumen = TicketVolumen.Value
        My.Settings.Save()
    End Sub

    Private Sub trkVelocidad_Scroll(sender As Object, e As EventArgs) Handles TicketVelocidad.Scroll
        My.Settings.LecturaVelocidad = TicketVelocidad.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Saves the reading template on every keystroke, with no visibility guard, so assigning the
    ''' box's text while loading also saves it.
    ''' </summary>
    Private Sub txtTextoLectura_TextChanged(sender As Object, e As EventArgs) Handles TicketPlantilla.TextChanged
        My.Settings.Lecturaplantilla = TicketPlantilla.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The flag is changed in memory only and reaches disk with the next My.Settings.Save made by
    ''' any other handler.
    ''' </summary>
    Private Sub chk_leertickets_CheckedChanged(sender As Object, e As EventArgs) Handles TicketsLeerlostickets.CheckedChanged
        My.Settings.Lectura = TicketsLeerlostickets.Checked
    End Sub

    ''' <summary>
    ''' The ticket panel gets the new font at once. iniciar_pantalla and cargarTickets(True) run
    ''' only after the setting is saved.
    ''' </summary>
    Private Sub tickets_font_Click(sender As Object, e As EventArgs) Handles LinkLabel5.Click
        Try
            FontDialog1.Font = My.Settings.ticketsFuente
            res = FontDialog1.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then
                p_pantalla3.panelTicketsv3.Font = FontDialog1.Font
                My.Settings.ticketsFuente = FontDialog1.Font
                My.Settings.Save()

                p_pantalla3.iniciar_pantalla()
                p_pantalla3.cargarTickets(True)
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(tickets_font_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a sample from fixed ticket and counter text. A separator of "-" gives "CA-36 - CAJA
    ''' 1". The display's sample tickets are refreshed only while they are switched on.
    ''' </summary>
    Private Sub separador_TextChanged(sender As Object, e As EventArgs) Handles TicketsSeparador.TextChanged
        Try
            lblEjemploTicket.Text = "CA-36 " + Me.TicketsSeparador.Text + " CAJA 1"
            My.Settings.separador = TicketsSeparador.Text
            My.Settings.Save()
            If MostrarTicketsEjemplo.Checked = True Then
                p_pantalla3.MostrarTicketsEjemplo(MostrarTicketsEjemplo.Checked)
            End If

        Catch ex As Exception
            log.WriteToLog("Error:(tickets_separador)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stores both the BorderStyle (FixedSingle or None) and the plain flag. No display control is
    ''' changed here.
    ''' </summary>
    Private Sub TicketsBorde_CheckedChanged(sender As Object, e As EventArgs) Handles TicketsBorde.CheckedChanged
        Try
            If TicketsBorde.Checked = True Then
                My.Settings.ticketsBordes = BorderStyle.FixedSingle
            Else
                My.Settings.ticketsBordes = BorderStyle.None
            End If
            My.Settings.ticketsBordeMostrar = TicketsBorde.Checked
            My.Settings.Save()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(tickets_borde)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the checkbox state straight to the display form, which shows or hides its sample
    ''' tickets.
    ''' </summary>
    Private Sub MostrarTicketsEjemplo_CheckedChanged_2(sender As Object, e As EventArgs) Handles MostrarTicketsEjemplo.CheckedChanged

        p_pantalla3.MostrarTicketsEjemplo(MostrarTicketsEjemplo.Checked)

    End Sub

    ''' <summary>
    ''' The text box gets Color.ToString, for example "Color [Red]" or "Color [A=255, R=18, G=52,
    ''' B=86]". The display background changes immediately.
    ''' </summary>
    Private Sub btnColorFondo_Click(sender As Object, e As EventArgs) Handles btnColorFondo.Click
        Try
            res = Me.ColorfondoDialog.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then
                Me.fondo.Text = Me.ColorfondoDialog.Color.ToString
                p_pantalla3.BackColor = Me.ColorfondoDialog.Color
                My.Settings.colorFondo = Me.ColorfondoDialog.Color
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(btnColorFondo_click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The width is a percentage of the display form's width. With a 1920 px display and a value of
    ''' 75, the banner is 1920 * 75 / 100 = 1440. "/" is floating division and the result is rounded
    ''' on assignment, so 1366 * 33 / 100 = 450.78 becomes 451. The Visible guard keeps loading
    ''' values from resizing anything.
    ''' </summary>
    Private Sub mensajesWidth_Scroll(sender As Object, e As EventArgs) Handles mensajesWidth.ValueChanged
        Try
            If (Me.Visible = True) Then  'No se hace nada si la pantalla configuar está minimizada
                p_pantalla3.bannerMensajes.Width = p_pantalla3.Width * mensajesWidth.Value / 100
                Me.MensajesHorValor.Text = "Horizontal:" + mensajesWidth.Value.ToString
                My.Settings.mensajesWidth = mensajesWidth.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(mensajes_width_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The same percentage rule applied to height: a 1080 px display with a value of 10 gives a 108
    ''' px banner.
    ''' </summary>
    Private Sub mensajesHeight_Scroll(sender As Object, e As EventArgs) Handles mensajesHeight.ValueChanged
        Try
            If (Me.Visible = True) Then  'No se hace nada si la pantalla configuar está minimizada
                p_pantalla3.bannerMensajes.Height = p_pantalla3.Height * mensajesHeight.Value / 100
                Me.MensajesVerValor.Text = "Vertical:" + mensajesHeight.Value.ToString
                My.Settings.mensajesHeight = mensajesHeight.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(mensajesHeight_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The same rule sizes the video player's width from the display form's width.
    ''' </summary>
    Private Sub VideoHoriz_Scroll(sender As Object, e As EventArgs) Handles VideosWidth.ValueChanged
        Try
            If (Me.Visible = True) Then  'No se hace nada si la pantalla configuar está minimizada
                p_pantalla3.playercontrol.Width = p_pantalla3.Width * VideosWidth.Value / 100
                Me.VideoHorValor.Text = "Horizontal:" + VideosWidth.Value.ToString
                My.Settings.videoWidth = VideosWidth.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(VideoHor_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The video player's height follows the display height. With 1080 px and a value of 69, 745.2
    ''' rounds to 745.
    ''' </summary>
    Private Sub VideoVert_Scroll(sender As Object, e As EventArgs) Handles VideosHeight.ValueChanged
        Try
            If (Me.Visible = True) Then  'No se hace nada si la pantalla configuar está minimizada
                p_pantalla3.playercontrol.Height = p_pantalla3.Height * VideosHeight.Value / 100
                Me.VideoVerValor.Text = "Vertical:" + VideosHeight.Value.ToString
                My.Settings.videoHeight = VideosHeight.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(videoVert_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The same percentage rule for the ticket panel's width.
    ''' </summary>
    Private Sub ticketsHoriz_Scroll(sender As Object, e As EventArgs) Handles ticketsWidth.ValueChanged
        Try
            If (Me.Visible = True) Then  'No se hace nada si la pantalla configuar está minimizada
                p_pantalla3.panelTicketsv3.Width = p_pantalla3.Width * ticketsWidth.Value / 100
                Me.TicketsHorValor.Text = "Horizontal:" + ticketsWidth.Value.ToString
                My.Settings.ticketsWidth = ticketsWidth.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(ticketsHor_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The same percentage rule for the ticket panel's height. With 1080 px and a value of 20, the
    ''' panel is 216 px.
    ''' </summary>
    Private Sub ticketsVert_Scroll(sender As Object, e As EventArgs) Handles ticketsHeight.ValueChanged

        Try
            If (Me.Visible = True) Then  'No se hace nada si la pantalla configuar está minimizada
                p_pantalla3.panelTicketsv3.Height = p_pantalla3.Height * ticketsHeight.Value / 100
                Me.TicketsVerValor.Text = "Vertical:" + ticketsHeight.Value.ToString
                My.Settings.ticketsHeight = ticketsHeight.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(tickets_vert)")
            log.WriteToLog(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Preset layout. Each assignment fires that control's handler when the value actually changes,
    ''' and while the form is visible that handler resizes the display and saves its own setting.
    ''' The final Save covers the rest. The result is a 10% message strip, a 69% video and 20%
    ''' tickets in a 3 by 2 grid, stacked to 99% of the height.
    ''' </summary>
    Private Sub diseno1_DoubleClick(sender As Object, e As EventArgs) Handles diseno1.DoubleClick
        chkMostrarLogo.Checked = False
        'mensajes
        chkMostrarMensajes.Checked = True
        mensajesHeight.Value = 10
        mensajesWidth.Value = 100
        'videos
        chkMostrarVideo.Checked = True
        VideosHeight.Value = 69
        VideosWidth.Value = 100
        'Tickets
        chkMostrarTickets.Checked = True
        ticketsHeight.Value = 20
        ticketsWidth.Value = 100
        ticketsPanelColumnas.IntegerValue = 3
        ticketsPanelFilas.IntegerValue = 2
        'Banner
        chkMostrarBanner.Checked = False
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Side-by-side preset: the video is 60% wide next to a 39% wide ticket column with 1 column
    ''' and 5 rows, so the widths add to 99%.
    ''' </summary>
    Private Sub diseno2_DoubleClick(sender As Object, e As EventArgs) Handles diseno2.DoubleClick
        chkMostrarLogo.Checked = False
        'mensajes
        chkMostrarMensajes.Checked = True
        mensajesHeight.Value = 10
        mensajesWidth.Value = 100
        'videos
        chkMostrarVideo.Checked = True
        VideosHeight.Value = 85
        VideosWidth.Value = 60
        'Tickets
        chkMostrarTickets.Checked = True
        ticketsHeight.Value = 60
        ticketsWidth.Value = 39
        ticketsPanelColumnas.IntegerValue = 1
        ticketsPanelFilas.IntegerValue = 5
        'Banner
        chkMostrarBanner.Checked = False
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Like diseno2 but with a full-width banner 30% high. SetChildIndex moves the banner to
    ''' z-order position 6 in the display form's Controls, and posicionBanner records the same
    ''' index.
    ''' </summary>
    Private Sub diseno3_DoubleClick(sender As Object, e As EventArgs) Handles diseno3.DoubleClick
        chkMostrarLogo.Checked = False
        'mensajes
        chkMostrarMensajes.Checked = True
        mensajesHeight.Value = 10
        mensajesWidth.Value = 100
        'videos
        chkMostrarVideo.Checked = True
        VideosHeight.Value = 59
        VideosWidth.Value = 59
        'Tickets
        chkMostrarTickets.Checked = True
        ticketsHeight.Value = 59
        ticketsWidth.Value = 40
        ticketsPanelColumnas.IntegerValue = 1
        ticketsPanelFilas.IntegerValue = 5
        'Banner
        chkMostrarBanner.Checked = True
        bannerHeight.Value = 30
        bannerWidth.Value = 100
        p_pantalla3.Controls.SetChildIndex(p_pantalla3.bannerImagenes, 6)
        My.Settings.posicionBanner = 6
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' The banner is 40% wide beside a 59% square video (99% of the width), with a full-width
    ''' ticket strip 30% high below. The banner goes to child index 2 here, while diseno5 uses index
    ''' 3 for the same sizes.
    ''' </summary>
    Private Sub diseno4_DoubleClick(sender As Object, e As EventArgs) Handles diseno4.DoubleClick
        chkMostrarLogo.Checked = False
        'mensajes
        chkMostrarMensajes.Checked = True
        mensajesWidth.Value = 100
        mensajesHeight.Value = 10
        'Banner
        chkMostrarBanner.Checked = True
        bannerWidth.Value = 40
        bannerHeight.Value = 59
        p_pantalla3.Controls.SetChildIndex(p_pantalla3.bannerImagenes, 2)
        My.Settings.posicionBanner = 2
        'videos
        chkMostrarVideo.Checked = True
        VideosWidth.Value = 59
        VideosHeight.Value = 59
        'Tickets
        chkMostrarTickets.Checked = True
        ticketsWidth.Value = 100
        ticketsHeight.Value = 30
        ticketsPanelColumnas.IntegerValue = 3
        ticketsPanelFilas.IntegerValue = 2

        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' The same sizes as diseno4, but the banner takes child index 3, which changes only its
    ''' z-order position among the display's controls.
    ''' </summary>
    Private Sub diseno5_DoubleClick(sender As Object, e As EventArgs) Handles diseno5.DoubleClick
        chkMostrarLogo.Checked = False
        'mensajes
        chkMostrarMensajes.Checked = True
        mensajesHeight.Value = 10
        mensajesWidth.Value = 100
        'videos
        chkMostrarVideo.Checked = True
        VideosHeight.Value = 59
        VideosWidth.Value = 59
        'Banner
        chkMostrarBanner.Checked = True
        bannerHeight.Value = 59
        bannerWidth.Value = 40
        p_pantalla3.Controls.SetChildIndex(p_pantalla3.bannerImagenes, 3)
        My.Settings.posicionBanner = 3
        'Tickets
        chkMostrarTickets.Checked = True
        ticketsWidth.Value = 100
        ticketsHeight.Value = 30
        ticketsPanelColumnas.IntegerValue = 3
        ticketsPanelFilas.IntegerValue = 2
        My.Settings.Save()
    End Sub
#End Region

    ''' <summary>
    ''' Cambiar la pantalla que muestra
    ''' </summary>
    Protected Friend Sub CambiarPantalla()

        MoveToNextMonitor()

    End Sub


    ''' <summary>
    ''' Double-clicking the form or these controls, or pressing F2, moves this configuration form to
    ''' the next monitor.
    ''' </summary>
    Private Sub p_configurar3_DoubleClick(sender As Object, e As EventArgs) Handles MyBase.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Videos_DoubleClick(sender As Object, e As EventArgs) Handles Videos.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Mensajes_DoubleClick(sender As Object, e As EventArgs) Handles Mensajes.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Tickets_DoubleClick(sender As Object, e As EventArgs) Handles Tickets.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Diseño_DoubleClick(sender As Object, e As EventArgs) Handles Diseño.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub p_configurar3_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Masking with Keys.KeyCode removes the modifier bits, so Shift+F2 and Ctrl+F2 also
        ' trigger the move.
        If (e.KeyCode And Keys.KeyCode) = Keys.F2 Then
            CambiarPantalla()
        End If
    End Sub

    Private Sub Label19_DoubleClick(sender As Object, e As EventArgs) Handles Label19.DoubleClick
        CambiarPantalla()

    End Sub

    ''' <summary>
    ''' Moves this form to the next screen in Screen.AllScreens order, keeping its offset from the
    ''' screen's top-left corner. Example: the form is at (100,50) on a screen at (0,0), and the
    ''' next screen starts at X=1920, so the form goes to (2020,50). If that corner falls outside a
    ''' smaller screen, it is pulled back to the nearest edge. The size is then capped to the
    ''' screen.
    ''' </summary>
    Private Sub MoveToNextMonitor()
        Try
            Dim screens As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
            Dim currentScreen As System.Windows.Forms.Screen = System.Windows.Forms.Screen.FromControl(Me)
            ' With two screens and the current one at index 1, the next index is 2, which equals
            ' Length and wraps to 0.
            Dim nextIndex As Integer = Array.IndexOf(screens, currentScreen) + 1
            If nextIndex = screens.Length Then nextIndex = 0
            ' Position on next screen
            Dim offset As New System.Drawing.Point
            offset.X = Me.Location.X - currentScreen.Bounds.X
            offset.Y = Me.Location.Y - currentScreen.Bounds.Y
            Dim nextScreen As System.Windows.Forms.Screen = screens(nextIndex)
            Dim newPoint As New System.Drawing.Point
            newPoint.X = nextScreen.Bounds.X + offset.X
            newPoint.Y = nextScreen.Bounds.Y + offset.Y
            ' Only the top-left corner is tested, and Rectangle.Contains excludes the right and
            ' bottom edges. A corner that lands inside while the body overhangs the edge is left
            ' where it is.
            If Not nextScreen.Bounds.Contains(newPoint) Then
                ' Reset to origin
                If nextScreen.Bounds.Right < newPoint.X Then
                    newPoint.X = nextScreen.Bounds.Right - Me.Width
                ElseIf newPoint.X < nextScreen.Bounds.Left Then
                    newPoint.X = nextScreen.Bounds.Left
                End If
                If newPoint.Y < nextScreen.Bounds.Top Then
                    newPoint.Y = nextScreen.Bounds.Top
                ElseIf nextScreen.Bounds.Bottom < newPoint.Y Then
                    newPoint.Y = nextScreen.Bounds.Bottom - Me.Height
                End If
            End If
            ' The form is never left larger than the target screen's bounds.
            If Me.Width > nextScreen.Bounds.Width Then Me.Width = nextScreen.Bounds.Width
            If Me.Height > nextScreen.Bounds.Height Then Me.Height = nextScreen.Bounds.Height
            Me.Location = newPoint

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            log.WriteToLog("Error:(MoveToNextMonitor)")
            log.WriteToLog(ex)
        End Try


    End Sub
    ''' <summary>
    ''' Uses the same positioning as MoveToNextMonitor, but the target is the given index. A value
    ''' equal to the screen count wraps to 0. Anything larger, or negative, makes screens(nextIndex)
    ''' throw; the error is shown, logged, and leaves the form where it was.
    ''' </summary>
    Private Sub MoveToMonitor(ByVal vMonitor As Integer)

        Try
            Dim screens As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
            Dim currentScreen As System.Windows.Forms.Screen = System.Windows.Forms.Screen.FromControl(Me)
            Dim nextIndex As Integer = Array.IndexOf(screens, currentScreen)
            nextIndex = vMonitor
            If nextIndex = screens.Length Then nextIndex = 0
            ' Position on next screen
            Dim offset As New System.Drawing.Point
            offset.X = Me.Location.X - currentScreen.Bounds.X
            offset.Y = Me.Location.Y - currentScreen.Bounds.Y
            Dim nextScreen As System.Windows.Forms.Screen = screens(nextIndex)
            Dim newPoint As New System.Drawing.Point
            newPoint.X = nextScreen.Bounds.X + offset.X
            newPoint.Y = nextScreen.Bounds.Y + offset.Y
            If Not nextScreen.Bounds.Contains(newPoint) Then
                ' Reset to origin
                If nextScreen.Bounds.Right < newPoint.X Then
                    newPoint.X = nextScreen.Bounds.Right - Me.Width
                ElseIf newPoint.X < nextScreen.Bounds.Left Then
                    newPoint.X = nextScreen.Bounds.Left
                End If
                If newPoint.Y < nextScreen.Bounds.Top Then
                    newPoint.Y = nextScreen.Bounds.Top
                ElseIf nextScreen.Bounds.Bottom < newPoint.Y Then
                    newPoint.Y = nextScreen.Bounds.Bottom - Me.Height
                End If
            End If
            If Me.Width > nextScreen.Bounds.Width Then Me.Width = nextScreen.Bounds.Width
            If Me.Height > nextScreen.Bounds.Height Then Me.Height = nextScreen.Bounds.Height

            ' The index is stored before the move is applied, so monitorInicial is saved even if
            ' setting Location then fails.
            My.Settings.monitorInicial = nextIndex
            My.Settings.Save()

            Me.Location = newPoint
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            log.WriteToLog("Error:(MoveToMonitor)")
            log.WriteToLog(ex)
        End Try

    End Sub


    ''' <summary>
    ''' The dialog starts in the application folder when it exists. The chosen path is shown, handed
    ''' to the display's PictureBox through ImageLocation so it loads from the path, and saved from
    ''' the text box. Only the exception message is logged here.
    ''' </summary>
    Private Sub imagen1Boton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imagen1Boton.Click
        Try
            If IO.Directory.Exists(Application.StartupPath) Then
                OpenFileDialog1.InitialDirectory = Application.StartupPath
            End If

            res = OpenFileDialog1.ShowDialog()
            If res = Windows.Forms.DialogResult.OK AndAlso OpenFileDialog1.FileName <> String.Empty Then
                Me.imagen1Image.Text = OpenFileDialog1.FileName
                p_pantalla3.PictureBox1.ImageLocation = OpenFileDialog1.FileName



                My.Settings.imagen1Image = Me.imagen1Image.Text
                My.Settings.Save()
            End If


        Catch ex As Exception
            log.WriteToLog("Error:" + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the logo on the display form and stores the choice.
    ''' </summary>
    Private Sub chkMostrarLogo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMostrarLogo.CheckedChanged
        Try
            p_pantalla3.PictureBox1.Visible = Me.chkMostrarLogo.Checked
            My.Settings.imagen1Visible = Me.chkMostrarLogo.Checked
            My.Settings.Save()
        Catch ex As Exception
            log.WriteToLog("Error:(boton1_visible)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Both dimensions use the same percentage of the display form's size, so the logo takes the
    ''' display's aspect ratio: 1920x1080 at 20 gives 384x216. Both the pixel size and the raw
    ''' slider value are saved, and the pixel size depends on the display's size at the moment of
    ''' the change.
    ''' </summary>
    Private Sub imagen1size_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imagen1size.ValueChanged
        Try
            p_pantalla3.PictureBox1.Size = New System.Drawing.Size(p_pantalla3.Width * (Me.imagen1size.Value) / 100, p_pantalla3.Height * Me.imagen1size.Value / 100)
            Me.imagen1EtiWidth.Text = "Tamaño:" + Me.imagen1size.Value.ToString()

            My.Settings.imagen1Size = p_pantalla3.PictureBox1.Size
            My.Settings.imagen1scroll = Me.imagen1size.Value
            My.Settings.Save()

        Catch ex As Exception
            log.WriteToLog("Error:(botoin1widht_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub


    ''' <summary>
    ''' The log folder is under the user's roaming application data, named by My.Settings.logs. It
    ''' is created first so Explorer always gets an existing folder to open.
    ''' </summary>
    Private Sub botAbrirLogs_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles botAbrirLogs.ButtonClick

        Dim pathLog As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Settings.logs)

        If Not System.IO.Directory.Exists(pathLog) Then
            System.IO.Directory.CreateDirectory(pathLog)
        End If

        System.Diagnostics.Process.Start("explorer.exe", pathLog)

    End Sub

    ''' <summary>
    ''' Starts the system Character Map tool. Nothing is read back from it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        System.Diagnostics.Process.Start("charmap.exe")

    End Sub
End Class
