' Connects the settings form's controls to the live display form p_pantalla3. Each handler pushes
' a control's value onto p_pantalla3, which means its DirectX capture device and tuner, its image
' banner, its message banner or its ticket panel, and most handlers also store the value in
' My.Settings. The TV handlers act only once FlagConfigCargada is set and TV mode is checked. Most
' banner and ticket handlers act only while this form is visible. Errors caught in the handlers go
' to one shared log. The index-based device and source handlers depend on detectar having filled
' their combo boxes in the same order as the lists they index.
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports DirectX.Capture
Imports DShowNET.AMTunerModeType
Imports DShowNET.TunerInputType
Partial Public Class p_configurar3
    Inherits System.Windows.Forms.Form

    Enum tipoPantalla
        TV
        Video
        Ninguno
    End Enum

    ''' <summary>
    ''' Shared, so every instance of the form writes to one log; handlers reach it either as
    ''' p_configurar3.log or as plain log.
    ''' </summary>
    Private Shared log As New ApplicationLogFile(ApplicationLogFile.DateEncodingType.YYYYMMDD, True, DateFormat.GeneralDate)

    Private Sub cboInputType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboInputType.SelectedIndexChanged

        ' And evaluates both operands here, and both are Booleans. Until configuration loading
        ' sets the flag, filling this combo changes nothing on the tuner.
        If FlagConfigCargada And ModoPantallaTV.Checked = True Then
            Try
                ' Only the exact texts "Antena" and "Cable" change the tuner; any other text
                ' leaves InputType as it was, and the next line stores that unchanged value.
                If cboInputType.Text = "Antena" Then
                    p_pantalla3.capture.Tuner.InputType = DShowNET.TunerInputType.Antenna
                ElseIf cboInputType.Text = "Cable" Then
                    p_pantalla3.capture.Tuner.InputType = DShowNET.TunerInputType.Cable
                End If
                ' The setting takes the value read back from the tuner, not the combo text. It is
                ' not saved here, so it reaches disk only when a later My.Settings.Save call runs.
                My.Settings.TvInputType = p_pantalla3.capture.Tuner.InputType
            Catch ex As Exception
                p_configurar3.log.WriteToLog("Error:(cboInputType_SelectedIndexChanged)")
                p_configurar3.log.WriteToLog(ex)
            End Try
        End If
    End Sub

    Private Sub cboFrameSizes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFrameSizes.SelectedIndexChanged

        If FlagConfigCargada And ModoPantallaTV.Checked = True Then
            Try
                ' If nothing is selected, SelectedItem is Nothing and ToString throws; the Catch
                ' below logs it. An item matching no Case leaves FrameSize unchanged, and that
                ' unchanged size is still copied into the setting.
                Select Case cboFrameSizes.SelectedItem.ToString
                    Case "NTSC 720x480"
                        p_pantalla3.capture.FrameSize = New Size(720, 480)
                    Case "PAL 720x576"
                        p_pantalla3.capture.FrameSize = New Size(720, 576)
                    Case "PAL 640x480"
                        p_pantalla3.capture.FrameSize = New Size(640, 480)
                    Case "PAL 768x576"
                        p_pantalla3.capture.FrameSize = New Size(768, 576)
                End Select
                ' As with the input type, the stored size is the one read back from the capture
                ' device, and it is written to disk only by a later Save.
                My.Settings.TvFrameSize = p_pantalla3.capture.FrameSize
            Catch ex As Exception
                p_configurar3.log.WriteToLog("Error:(cboInputType_SelectedIndexChanged)")
                p_configurar3.log.WriteToLog(ex)
            End Try
        End If
    End Sub

    Private Sub TvCanal_ValueChanged(sender As Object, e As EventArgs) Handles TvCanal.ValueChanged
        If FlagConfigCargada And ModoPantallaTV.Checked = True Then
            Try
                ' The channel is saved before the tuner is changed, so the new value stays
                ' persisted even if the Channel assignment throws.
                My.Settings.TvCanal = TvCanal.Value
                My.Settings.Save()
                p_pantalla3.capture.Tuner.Channel = TvCanal.Value
            Catch ex As Exception
                p_configurar3.log.WriteToLog("Error:(TvCanal_ValueChanged)")
                p_configurar3.log.WriteToLog(ex)
            End Try
        End If
    End Sub

    Private Sub cboFrameRates_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFrameRates.SelectedIndexChanged
        If FlagConfigCargada And ModoPantallaTV.Checked = True Then
            Try
                ' Enum.Parse needs the combo text to match a member name of
                ' DShowNET.AnalogVideoStandard exactly, e.g. "NTSC_M" as chosen by the defaults
                ' button; other text throws ArgumentException and is logged. The standard is not
                ' written to My.Settings.
                p_pantalla3.capture.dxUtils.VideoStandard = [Enum].Parse(GetType(DShowNET.AnalogVideoStandard), cboFrameRates.Text)
            Catch ex As Exception
                p_configurar3.log.WriteToLog("Error:(cboFrameRates_SelectedIndexChanged)")
                p_configurar3.log.WriteToLog(ex)
            End Try
        End If
    End Sub

    Private Sub cboVideoDevices_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVideoDevices.SelectedIndexChanged
        If FlagConfigCargada And ModoPantallaTV.Checked = True Then
            Try
                ' The combo index maps straight into VideoInputDevices because detectar adds the
                ' device names in that list's order.
                xfilter = p_pantalla3.filters.VideoInputDevices(cboVideoDevices.SelectedIndex)
                ' The device counts as changed only when its Name differs, so selecting a device
                ' with the same name as the current one keeps the existing capture object.
                If p_pantalla3.capture Is Nothing OrElse p_pantalla3.capture.VideoDevice.Name <> xfilter.Name Then
                    ' The current TV output is stopped, with the same call the Stop button uses,
                    ' before the capture object is replaced.
                    p_pantalla3.cargarTV(False)
                    p_pantalla3.capture = New DirectX.Capture.Capture(xfilter, Nothing, True)
                    ' The new capture's preview is drawn into the display form's TV panel.
                    p_pantalla3.capture.PreviewWindow = p_pantalla3.panelTV
                End If
            Catch ex As Exception
                p_configurar3.log.WriteToLog("Error:(cboVideoDevices_SelectedIndexChanged)")
                p_configurar3.log.WriteToLog(ex)
            End Try
        End If
    End Sub

    Private Sub cboVideoSources_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVideoSources.SelectedIndexChanged
        If FlagConfigCargada And ModoPantallaTV.Checked = True Then
            Try
                ' The index matches because detectar lists the source names in the order of
                ' capture.VideoSources.
                xsource = p_pantalla3.capture.VideoSources(cboVideoSources.SelectedIndex)
                p_pantalla3.capture.VideoSource = xsource
            Catch ex As Exception
                p_configurar3.log.WriteToLog("Error:(cboVideoSources_SelectedIndexChanged)")
                p_configurar3.log.WriteToLog(ex)
            End Try
        End If
    End Sub

    Private Sub btnTVDetectar_Click(sender As Object, e As EventArgs) Handles btnTVDetectar.Click
        detectar()
    End Sub

    Private Sub btnTVprevisualizar_Click(sender As Object, e As EventArgs) Handles btnTVprevisualizar.Click
        IniciarTVpreview()
    End Sub

    Private Sub btnTVplay_Click(sender As Object, e As EventArgs) Handles btnTVplay.Click
        ' Starts TV output on the display form; the Stop button calls the same method with False.
        p_pantalla3.cargarTV(True)
    End Sub

    Private Sub btnTVStop_Click(sender As Object, e As EventArgs) Handles btnTVStop.Click
        p_pantalla3.cargarTV(False)
    End Sub

    ''' <summary>
    ''' Loads the region's defaults (Label33): country code, NTSC M and the NTSC frame size.
    ''' </summary>
    Private Sub btnTVConfigPredet_Click(sender As Object, e As EventArgs) Handles btnTVConfigPredet.Click
        ' The settings are saved first. The control assignments below then raise their own
        ' handlers, which, with configuration loaded and TV mode on, push the same values onto the
        ' capture device.
        My.Settings.TvCountryCode = DefaultCountryCode
        My.Settings.TvFrameSize = New Size(720, 480)
        My.Settings.Save()
        NumericUpDown2.Value = DefaultCountryCode
        cboFrameRates.SelectedItem = "NTSC_M"
        cboFrameSizes.SelectedItem = "NTSC 720x480"
    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged

        If FlagConfigCargada And ModoPantallaTV.Checked = True Then
            ' The tuner is changed first and the setting afterwards; the setting is not saved to
            ' disk here.
            p_pantalla3.capture.Tuner.CountryCode = Convert.ToInt32(NumericUpDown2.Value)
            My.Settings.TvCountryCode = Convert.ToInt32(NumericUpDown2.Value)
        End If


    End Sub

    Private Sub btnTicketsColorFondo_Click(sender As Object, e As EventArgs) Handles LinkLabel3.Click
        Try
            ' All three color buttons share ColorfondoDialog, and a ColorDialog keeps its Color,
            ' so it opens on whichever color was picked last.
            res = ColorfondoDialog.ShowDialog
            If res = Windows.Forms.DialogResult.OK Then
                ' Color.ToString gives text such as "Color [Red]", whereas the message-banner
                ' handler shows the HTML form such as "#FF0000".
                ticketsColorfondo.Text = ColorfondoDialog.Color.ToString
                p_pantalla3.panelTicketsv3.BackColor = ColorfondoDialog.Color
                My.Settings.ticketsColorFondo = ColorfondoDialog.Color
                My.Settings.Save()
            End If
        Catch ex As Exception
            p_configurar3.log.WriteToLog(TimeOfDay.ToString & "Error:(btnTicketsColorFondo_Click)")
            p_configurar3.log.WriteToLog(ex)
        End Try

    End Sub

    ''' <summary>
    ''' This one sets the ticket panel's text color but reuses the background color dialog.
    ''' </summary>
    Private Sub btnTicketsColorFuente_Click(sender As Object, e As EventArgs) Handles LinkLabel4.Click
        Try
            res = ColorfondoDialog.ShowDialog
            If res = Windows.Forms.DialogResult.OK Then
                ticketsColorFuente.Text = ColorfondoDialog.Color.ToString
                p_pantalla3.panelTicketsv3.ForeColor = ColorfondoDialog.Color
                My.Settings.ticketsColorFuente = ColorfondoDialog.Color
                My.Settings.Save()
            End If
        Catch ex As Exception
            p_configurar3.log.WriteToLog(TimeOfDay.ToString & "Error:(btnTicketsColorFuente_Click)")
            p_configurar3.log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub btnCarpetaImagenes_Click(sender As Object, e As EventArgs) Handles btnCarpetaImagenes.Click
        Try
            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                carpetaVideos.Text = FolderBrowserDialog1.SelectedPath
                My.Settings.carpetaBanners = FolderBrowserDialog1.SelectedPath
                My.Settings.Save()
                ' The banner is reloaded right away from the newly chosen folder.
                p_pantalla3.cargarBannerImagenes(True)
            End If
        Catch ex As Exception
            p_configurar3.log.WriteToLog(TimeOfDay.ToString & "Error:(btnCarpetaImagenes_Click)")
            p_configurar3.log.WriteToLog(ex)
        End Try
    End Sub

    '==============================================================================
    ' EVENTOS IMAGENES BANNER
    '==============================================================================
    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click
        ' The display banner is reloaded first, and then this form's banner list is refreshed.
        p_pantalla3.cargarBannerImagenes(True)
        CargarBannerList()
    End Sub

    ''' <summary>
    ''' Bound to Leave, not TextChanged, so the extension list is saved once when focus leaves the
    ''' box rather than on every keystroke.
    ''' </summary>
    Private Sub txtExtensionesBanner_TextChanged(sender As Object, e As EventArgs) Handles txtExtensionesBanner.Leave

        If Me.Visible = True Then
            My.Settings.extensionesImagenes = txtExtensionesBanner.Text
            My.Settings.Save()
        End If
    End Sub

    Private Sub numBannerTimer_ValueChanged(sender As Object, e As EventArgs) Handles numBannerTimer.ValueChanged
        If Me.Visible = True Then
            ' The control holds seconds and Interval takes milliseconds; for example, 5 becomes
            ' 5000.
            p_pantalla3.TimerBanner.Interval = numBannerTimer.Value * 1000
            My.Settings.timerBanner = numBannerTimer.Value
            My.Settings.Save()
        End If
    End Sub

    Private Sub chkMostrarBanner_CheckedChanged(sender As Object, e As EventArgs) Handles chkMostrarBanner.CheckedChanged
        If Me.Visible = True Then
            p_pantalla3.bannerImagenes.Visible = chkMostrarBanner.Checked
            My.Settings.mostrarBanner = chkMostrarBanner.Checked
            My.Settings.Save()
        End If
    End Sub

    Private Sub btnMensajesColorFondo_Click(sender As Object, e As EventArgs) Handles btnMensajesColorFondo.Click
        Try
            res = ColorfondoDialog.ShowDialog
            If res = Windows.Forms.DialogResult.OK Then
                mensajesColorFondo.Text = System.Drawing.ColorTranslator.ToHtml(ColorfondoDialog.Color)
                p_pantalla3.bannerMensajes.BackColor = ColorfondoDialog.Color
                My.Settings.mensajes_ColorFondo = ColorfondoDialog.Color
                My.Settings.Save()
            End If
        Catch ex As Exception
            p_configurar3.log.WriteToLog(TimeOfDay.ToString & "Error:(btnMensajesColorFondo_Click)")
            p_configurar3.log.WriteToLog(ex)
        End Try
    End Sub

    '==============================================================================
    ' EVENTOS DE TICKETS
    '==============================================================================

    Private Sub bannerWidth_ValueChanged(sender As Object, e As EventArgs) Handles bannerWidth.ValueChanged
        Try
            If Me.Visible = True Then
                ' The control is a percentage of the display's width. For example, with a width of
                ' 1366 at 25, the Decimal result is 341.5, which CInt rounds to the even number
                ' 342.
                p_pantalla3.bannerImagenes.Width = CInt(p_pantalla3.Width * bannerWidth.Value / 100)
                My.Settings.bannerWidth = bannerWidth.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            p_configurar3.log.WriteToLog(TimeOfDay.ToString & "Error:(bannerWidth_ValueChanged)")
            p_configurar3.log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub bannerHeight_ValueChanged(sender As Object, e As EventArgs) Handles bannerHeight.ValueChanged
        Try
            If Me.Visible = True Then
                ' Same percentage rule for height: a height of 768 at 30 gives 230.4, which rounds
                ' to 230.
                p_pantalla3.bannerImagenes.Height = CInt(p_pantalla3.Height * bannerHeight.Value / 100)
                My.Settings.bannerHeight = bannerHeight.Value
                My.Settings.Save()
            End If
        Catch ex As Exception
            p_configurar3.log.WriteToLog(TimeOfDay.ToString & "Error:(bannerHeight_ValueChanged)")
            p_configurar3.log.WriteToLog(ex)
        End Try

    End Sub

    Private Sub chkMostrarTickets_CheckedChanged(sender As Object, e As EventArgs) Handles chkMostrarTickets.CheckedChanged
        If Me.Visible Then
            My.Settings.mostrarTickets = chkMostrarTickets.Checked
            p_pantalla3.panelTicketsv3.Visible = chkMostrarTickets.Checked
            My.Settings.Save()
        End If
    End Sub

    Private Sub tablaTicketsColumnas_ValueChanged(sender As Object, e As EventArgs) Handles ticketsPanelColumnas.IntegerValueChanged
        If Me.Visible Then
            ' IntegerValue is converted with CInt and then used both for the live layout and for
            ' the saved setting.
            p_pantalla3.panelTicketsLayout.Columns = CInt(ticketsPanelColumnas.IntegerValue)
            My.Settings.ticketsColumnas = CInt(ticketsPanelColumnas.IntegerValue)
            My.Settings.Save()
        End If

    End Sub

    Private Sub tablaTicketsCantFilas_ValueChanged(sender As Object, e As EventArgs) Handles ticketsPanelFilas.IntegerValueChanged
        If Me.Visible Then
            p_pantalla3.panelTicketsLayout.Rows = CInt(ticketsPanelFilas.IntegerValue)
            My.Settings.ticketsFilas = CInt(ticketsPanelFilas.IntegerValue)
            My.Settings.Save()
            Dim indexTicketTicker As Short = CShort(My.Settings.ticketsFilas)
        End If
    End Sub

    Private Sub grupoPantalla_IntegerValueChanged(sender As Object, e As EventArgs) Handles grupoPantalla.IntegerValueChanged
        ' Unlike the banner and ticket handlers, this one has no visibility guard. Any change,
        ' including one made while the form is hidden, is saved and triggers
        ' p_pantalla3.actualizar.
        My.Settings.grupoPantallas = CInt(grupoPantalla.IntegerValue)
        My.Settings.Save()
        p_pantalla3.actualizar()
    End Sub

    Private Sub recordarPantalla_CheckedChanged(sender As Object, e As EventArgs) Handles recordarPantalla.CheckedChanged

        ' Also unguarded, so the setting is saved whenever the check state changes, even during
        ' loading.
        My.Settings.recordarPantalla = recordarPantalla.Checked
        My.Settings.Save()

    End Sub



    Protected Sub IniciarTVpreview()
        ' The preview needs at least one input device; with none, only the message box below
        ' appears.
        If filters.VideoInputDevices.Count > 0 Then
            ' detectar runs before the new capture object is built, so the source list it fills
            ' comes from the previous capture.
            detectar()
            p_pantalla3.cargarTV(False)
            ' The preview always uses the first device, whatever is selected in cboVideoDevices.
            p_pantalla3.capture = New DirectX.Capture.Capture(filters.VideoInputDevices(0), Nothing, True)
            ' The preview uses DefaultCountryCode and NTSC_M rather than the saved country code or
            ' the frame-rate combo, but it takes the frame size from settings and the channel from
            ' TvCanal.
            p_pantalla3.capture.Tuner.CountryCode = DefaultCountryCode
            p_pantalla3.capture.Tuner.TuningSpace = 1
            p_pantalla3.capture.Tuner.SetFrequency(LastTvFrequency)
            p_pantalla3.capture.Tuner.Channel = TvCanal.Value
            p_pantalla3.capture.FrameSize = My.Settings.TvFrameSize
            p_pantalla3.capture.dxUtils.VideoStandard = DShowNET.AnalogVideoStandard.NTSC_M
            p_pantalla3.capture.PreviewWindow = p_pantalla3.panelTV
        Else
            MsgBox("No se encuentra un dispositivo de captura de TV", MsgBoxStyle.Exclamation, "Error al detectar TV")
        End If
    End Sub

    ''' <summary>
    ''' Fills the device and source lists. Device names come from p_pantalla3.filters. The source
    ''' list reads p_pantalla3.capture, so any exception there is only logged and leaves the source
    ''' list empty.
    ''' </summary>
    Protected Friend Sub detectar()
        Try
            If p_pantalla3.capture IsNot Nothing Then
                Dim dispositivoActual As Filter = p_pantalla3.capture.VideoDevice
            End If
            cboVideoDevices.Items.Clear()
            Dim fuente As Source
            Dim dispositivo As Filter
            ' Device names are added in VideoInputDevices order, which is what lets
            ' cboVideoDevices.SelectedIndex index that list directly.
            For i = 0 To p_pantalla3.filters.VideoInputDevices.Count - 1
                dispositivo = p_pantalla3.filters.VideoInputDevices(i)
                cboVideoDevices.Items.Add(dispositivo.Name)
            Next i

            cboVideoSources.Items.Clear()
            p_pantalla3.capture.VideoSources = Nothing
            Dim fuenteActual As Source = p_pantalla3.capture.VideoSource
            ' Source names are added in VideoSources order, so cboVideoSources.SelectedIndex maps
            ' back to the same source.
            For j = 0 To p_pantalla3.capture.VideoSources.Count - 1
                fuente = p_pantalla3.capture.VideoSources(j)
                cboVideoSources.Items.Add(fuente.Name)
            Next j
        Catch ex As Exception
            log.WriteToLog("Error:(detectar)")
            log.WriteToLog(ex)
        End Try
    End Sub
End Class
