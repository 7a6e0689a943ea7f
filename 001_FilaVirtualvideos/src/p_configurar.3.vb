Imports System.Data.SqlClient
Imports System.Media
Imports FilaVirtual_videos.p_pantalla
Imports DirectX.Capture
Imports System.Speech.Synthesis

Partial Public Class p_configurar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty playlist leaves the list box unchanged, because it is cleared only when there are
    ''' items to add.
    ''' </summary>
    Private Sub CargarPlayList()
        ' Any exception while reading the playlist is caught here and logged as two entries, a
        ' label and then the exception, so the list box may be left partly filled.
        Try
            If p_pantalla.Playlist.count > 0 Then
                ListBox1.Items.Clear()
                ' Items are added in playlist order from index 0 to count - 1, so a list box index
                ' matches the same index in p_pantalla.Playlist.
                For i = 0 To p_pantalla.Playlist.count - 1
                    ListBox1.Items.Add(p_pantalla.Playlist.Item(i).name)
                Next i
            End If
        Catch ex As Exception
            log.WriteToLog("Error:(cargarplaylist)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles TicketVoces. The selected text is stored as the voice name, which btnPrueba_Click
    ''' then passes to SelectVoice, so this text must be the exact name of an installed voice.
    ''' </summary>
    Private Sub cboVoces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketVoces.SelectedIndexChanged
        Try
            My.Settings.LecturaVoz = Me.TicketVoces.Text
            My.Settings.Save()
        Catch ex As Exception
            ' The time text is joined straight to "Error:" with no separator, so the log line
            ' reads as one run of text.
            log.WriteToLog(TimeOfDay.ToString() + "Error:(cboVoces_selectedindexchanged)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub btnPrueba_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrueba.Click
        ' Volume and rate come straight from the track bars, while the voice comes from the saved
        ' setting written by cboVoces_SelectedIndexChanged. A test therefore uses the sliders'
        ' current positions even if they were never saved.
        Try
            ' SpeechSynthesizer accepts Volume 0 to 100 and Rate -10 to 10 and throws outside those
            ' ranges, so the track bars must stay within them.
            p_objSynth.Volume = TicketVolumen.Value
            p_objSynth.Rate = TicketVelocidad.Value

            ' SelectVoice needs the exact name of an installed voice and throws otherwise.
            p_objSynth.SelectVoice(My.Settings.LecturaVoz) ' elige la voz

            ' SpeakAsync returns at once, so repeated clicks queue further prompts.
            p_objSynth.SpeakAsync(Me.TicketTextoPrueba.Text)
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(btnPrueba_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Scroll fires on each step of a drag, so dragging from 0 to 100 can write the settings file
    ''' many times.
    ''' </summary>
    Private Sub trkVolumen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketVolumen.Scroll
        My.Settings.LecturaVolumen = Me.TicketVolumen.Value
        My.Settings.Save()
    End Sub

    Private Sub trkVelocidad_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketVelocidad.Scroll
        ' The saved rate keeps the track bar's sign, for example -3 for slower speech, within the
        ' -10 to 10 range that btnPrueba_Click needs.
        My.Settings.LecturaVelocidad = Me.TicketVelocidad.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Saved on every keystroke.
    ''' </summary>
    Private Sub txtTextoLectura_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketPlantilla.TextChanged
        My.Settings.Lecturaplantilla = Me.TicketPlantilla.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Changed in memory only; it is persisted by the next My.Settings.Save() elsewhere.
    ''' </summary>
    Private Sub chk_leertickets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketsLeerlostickets.CheckedChanged
        ' Unlike the other handlers here, this one does not call Save.
        My.Settings.Lectura = Me.TicketsLeerlostickets.Checked
    End Sub

    Private Sub tickets_font_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tickets_font.Click
        Try
            ' The dialog opens on the saved font so that cancelling leaves everything as it was.
            FontDialog1.Font = My.Settings.ticketsFuente
            ' The result goes into res, which btnColorFondo_Click also uses. Each handler reads it
            ' right after its own dialog closes.
            res = FontDialog1.ShowDialog()
            ' Cancel or close skips every change, so the label, preview, setting and display all
            ' stay as they were.
            If res = Windows.Forms.DialogResult.OK Then
                ' Name and size are joined with a space, for example "Arial" and 12 give "Arial
                ' 12".
                Me.lblFuenteTickets.Text = FontDialog1.Font.Name & " " & FontDialog1.Font.Size
                Me.lblfuenteticketsEjemplo.Font = FontDialog1.Font


                ' The font is saved first and then the display is rebuilt and its tickets
                ' reloaded, so the new font shows at once.
                My.Settings.ticketsFuente = FontDialog1.Font
                My.Settings.Save()

                p_pantalla.iniciar_pantalla()
                p_pantalla.cargarTickets(True)
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(tickets_font_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The separator is saved on every keystroke. An emptied box stores an empty separator.
    ''' </summary>
    Private Sub separador_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketsSeparador.TextChanged

        Try

            My.Settings.separador = Me.TicketsSeparador.Text
            My.Settings.Save()


            ' The preview is refreshed only while sample tickets are shown.
            If Me.MostrarTicketsEjemplo.Checked Then
                ' The argument is always True here, so the sample tickets are drawn again with the
                ' new separator.
                p_pantalla.MostrarTicketsEjemplo(Me.MostrarTicketsEjemplo.Checked)
            End If
        Catch ex As Exception
            log.WriteToLog("Error:(tickets_separador)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub TicketsBorde_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketsBorde.CheckedChanged
        Try
            If Me.TicketsBorde.Checked Then

                ' Two settings describe the border, a BorderStyle and a Boolean. Both are written
                ' here so they stay in step.
                My.Settings.ticketsBordes = BorderStyle.FixedSingle
            Else
                My.Settings.ticketsBordes = BorderStyle.None

            End If

            ' The Boolean is saved with the same Save call as the BorderStyle, so the two values
            ' never reach disk apart.
            My.Settings.ticketsBordeMostrar = Me.TicketsBorde.Checked
            My.Settings.Save()

        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(tickets_borde)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checking shows the sample tickets and unchecking passes False. separador_TextChanged
    ''' refreshes through the same method.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostrarTicketsEjemplo.CheckedChanged
        p_pantalla.MostrarTicketsEjemplo(Me.MostrarTicketsEjemplo.Checked)
    End Sub

    Private Sub btnColorFondo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorFondo.Click

        Try
            ' Cancel leaves the display and the saved colour unchanged.
            res = Me.ColorfondoDialog.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then

                ' Shows Color.ToString() text, for example "Color [Red]" or "Color [A=255, R=10,
                ' G=20, B=30]".
                fondo.Text = ColorfondoDialog.Color.ToString()

                p_pantalla.BackColor = Color.Purple

                ' All four picture boxes on the display take the chosen colour, so they match one
                ' another.
                p_pantalla.PictureBox1.BackColor = ColorfondoDialog.Color
                p_pantalla.PictureBox2.BackColor = ColorfondoDialog.Color
                p_pantalla.PictureBox3.BackColor = ColorfondoDialog.Color
                p_pantalla.PictureBox4.BackColor = ColorfondoDialog.Color

                ' A Transparent BackColor makes the panel paint its parent's background rather
                ' than a colour of its own.
                p_pantalla.PanelPrincipal.BackColor = Color.Transparent

                ' The full Color is saved, including alpha, not the text shown in the fondo label.
                My.Settings.colorFondo = ColorfondoDialog.Color
                My.Settings.Save()
                ' Reload re-reads the values that Save has just written.
                My.Settings.Reload()

            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(btnColorFondo_click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This handler hooks ValueChanged despite its name, so it also runs when a preset sets Value
    ''' in code.
    ''' </summary>
    Private Sub mensajesWidth_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mensajesWidth.ValueChanged
        Try
            ' Sizes are a percentage of the display window. Example: width 1920 at 50 gives 960.
            ' The Double result is rounded when assigned, so 1366 at 33 gives 450.78, which
            ' becomes 451.
            p_pantalla.mensajes.Width = p_pantalla.Width * mensajesWidth.Value / 100
            ' The label shows the raw percentage, for example "Horizontal:50".
            Me.MensajesHorValor.Text = "Horizontal:" + Me.mensajesWidth.Value.ToString()

            My.Settings.mensajesWidth = mensajesWidth.Value
            My.Settings.Save()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(mensajes_width_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub
    Private Sub mensajesHeight_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mensajesHeight.ValueChanged
        Try
            ' Example: height 1080 at 10 gives 108. At 67 it gives 723.6, which becomes 724.
            p_pantalla.mensajes.Height = p_pantalla.Height * mensajesHeight.Value / 100
            Me.MensajesVerValor.Text = "Vertical:" + Me.mensajesHeight.Value.ToString()

            My.Settings.mensajesHeight = Me.mensajesHeight.Value
            My.Settings.Save()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(mensajesHeight_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The player control and panelTV get the same width, so the video and its panel stay aligned.
    ''' Example: width 1920 at 99 gives 1900.8, which becomes 1901.
    ''' </summary>
    Private Sub VideoHoriz_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosWidth.ValueChanged

        Try
            p_pantalla.playercontrol.Width = p_pantalla.Width * VideosWidth.Value / 100
            p_pantalla.panelTV.Width = p_pantalla.Width * VideosWidth.Value / 100

            Me.VideoHorValor.Text = "Horizontal:" + Me.VideosWidth.Value.ToString()
            ' Only this setting is changed here; it reaches disk with the next My.Settings.Save()
            ' from any handler, since Save writes every setting.
            My.Settings.videoWidth = VideosWidth.Value



        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(VideoHor_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub VideoVert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosHeight.ValueChanged
        Try

            ' Both video heights use the same percentage. Example: height 1080 at 65 gives 702.
            p_pantalla.playercontrol.Height = p_pantalla.Height * VideosHeight.Value / 100
            p_pantalla.panelTV.Height = p_pantalla.Height * VideosHeight.Value / 100
            Me.VideoVerValor.Text = "Vertical:" + Me.VideosHeight.Value.ToString()
            ' As with the width, no Save call follows. The value reaches disk only through another
            ' handler's Save.
            My.Settings.videoHeight = VideosHeight.Value

        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(videoVert_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub


    Private Sub ticketsHoriz_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ticketsWidth.ValueChanged
        Try
            ' The tickets panel width is a percentage of the display width, the same rule the
            ' message and video sizes use.
            p_pantalla.PanelTickets.Width = p_pantalla.Width * ticketsWidth.Value / 100
            Me.TicketsHorValor.Text = "Horizontal:" + Me.ticketsWidth.Value.ToString()

            My.Settings.ticketsWidth = ticketsWidth.Value
            My.Settings.Save()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(ticketsHor_scroll)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub ticketsVert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ticketsHeight.ValueChanged
        Try
            ' Example: height 1080 at 20 gives 216, and at 89 gives 961.2, which becomes 961.
            p_pantalla.PanelTickets.Height = p_pantalla.Height * ticketsHeight.Value / 100
            Me.TicketsVerValor.Text = "Vertical:" + Me.ticketsHeight.Value.ToString()
            My.Settings.ticketsHeight = ticketsHeight.Value
            My.Settings.Save()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString() + "Error:(tickets_vert)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Preset layouts, applied on double-click. Each Value assignment fires that control's
    ''' ValueChanged handler, which resizes the display and saves. The values must lie within each
    ''' control's Minimum..Maximum, because setting Value outside that range throws, and this
    ''' handler has no Try.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        ' ValueChanged fires only when the value actually changes. A control that already holds
        ' the preset value runs no handler, so nothing is resized or saved for it.
        Me.mensajesWidth.Value = 100
        Me.mensajesHeight.Value = 10
        Me.VideosWidth.Value = 99
        Me.VideosHeight.Value = 67
        Me.ticketsWidth.Value = 100
        Me.ticketsHeight.Value = 20
        ' This preset and the next one hide all four images, while every later preset shows
        ' exactly one image.
        Me.imagen1Visible.Checked = False
        Me.imagen2Visible.Checked = False
        Me.imagen3Visible.Checked = False
        Me.imagen4Visible.Checked = False
    End Sub

    ''' <summary>
    ''' Same handler pattern as the previous preset. Video 60 wide and tickets 38 wide are set side
    ''' by side at the same 89 percent height.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick
        Me.mensajesWidth.Value = 100
        Me.mensajesHeight.Value = 10
        Me.VideosWidth.Value = 60
        Me.VideosHeight.Value = 89
        Me.ticketsWidth.Value = 38
        Me.ticketsHeight.Value = 89

        Me.imagen1Visible.Checked = False
        Me.imagen2Visible.Checked = False
        Me.imagen3Visible.Checked = False
        Me.imagen4Visible.Checked = False
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.DoubleClick
        ' The image is checked and its size set before the other sizes. Each of the next presets
        ' follows this pattern for its own image.
        Me.imagen1Visible.Checked = True
        Me.imagen1size.Value = 20

        ' Messages take 70 percent of the width here instead of the full width.
        Me.mensajesWidth.Value = 70
        Me.mensajesHeight.Value = 10
        Me.VideosWidth.Value = 51
        Me.VideosHeight.Value = 88
        Me.ticketsWidth.Value = 48
        Me.ticketsHeight.Value = 88

        ' The other three images are unchecked after the sizes are set, which leaves only image 1
        ' checked.
        Me.imagen2Visible.Checked = False
        Me.imagen3Visible.Checked = False
        Me.imagen4Visible.Checked = False

    End Sub

    ''' <summary>
    ''' The image is chosen after the sizes in this preset. Any order works because each assignment
    ''' triggers only its own control's handler.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.DoubleClick
        Me.mensajesWidth.Value = 79
        Me.mensajesHeight.Value = 11
        Me.VideosWidth.Value = 60
        Me.VideosHeight.Value = 61
        Me.ticketsWidth.Value = 38
        Me.ticketsHeight.Value = 85
        Me.imagen2Visible.Checked = True
        Me.imagen2size.Value = 20

        Me.imagen1Visible.Checked = False
        Me.imagen3Visible.Checked = False
        Me.imagen4Visible.Checked = False

    End Sub

    ''' <summary>
    ''' The next three presets use the same message, video and ticket sizes with a size of 38. They
    ''' differ in which image is shown, and the last one also narrows the tickets to 38 by 65.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.DoubleClick
        Me.imagen2Visible.Checked = True
        Me.imagen2size.Value = 38
        Me.mensajesWidth.Value = 100
        Me.mensajesHeight.Value = 11
        Me.VideosWidth.Value = 61
        Me.VideosHeight.Value = 65
        Me.ticketsWidth.Value = 100
        Me.ticketsHeight.Value = 21

        Me.imagen1Visible.Checked = False
        Me.imagen3Visible.Checked = False
        Me.imagen4Visible.Checked = False
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.DoubleClick
        Me.imagen3Visible.Checked = True
        Me.imagen3size.Value = 38
        Me.mensajesWidth.Value = 100
        Me.mensajesHeight.Value = 11
        Me.VideosWidth.Value = 61
        Me.VideosHeight.Value = 65
        Me.ticketsWidth.Value = 100
        Me.ticketsHeight.Value = 21

        Me.imagen1Visible.Checked = False
        Me.imagen2Visible.Checked = False
        Me.imagen4Visible.Checked = False

    End Sub

    Private Sub PictureBox7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.DoubleClick
        Me.imagen4Visible.Checked = True
        Me.imagen4size.Value = 38
        Me.mensajesWidth.Value = 100
        Me.mensajesHeight.Value = 11
        Me.VideosWidth.Value = 61
        Me.VideosHeight.Value = 65
        Me.ticketsWidth.Value = 38
        Me.ticketsHeight.Value = 65

        Me.imagen1Visible.Checked = False
        Me.imagen2Visible.Checked = False
        Me.imagen3Visible.Checked = False
    End Sub


    ''' <summary>
    ''' The single entry point used by the double-click and F2 handlers to move the window.
    ''' </summary>
    Protected Friend Sub CambiarPantalla()
        MoveToNextMonitor()
    End Sub

    ''' <summary>
    ''' Double-clicking the form itself or the Videos, Mensajes, Tickets or Diseño controls forwards
    ''' to CambiarPantalla, so each one moves the window in the same way.
    ''' </summary>
    Private Sub p_configurar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Videos_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Videos.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Mensajes_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mensajes.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Tickets_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tickets.DoubleClick
        CambiarPantalla()
    End Sub

    Private Sub Diseño_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diseño.DoubleClick
        CambiarPantalla()
    End Sub

    ''' <summary>
    ''' A form-level KeyDown sees keys typed into child controls only when the form's KeyPreview is
    ''' set. Otherwise F2 works only while the form itself has focus.
    ''' </summary>
    Private Sub p_configurar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Masking with Keys.KeyCode drops modifier bits, so Shift+F2 or Ctrl+F2 also moves the
        ' window.
        If (e.KeyCode And Keys.KeyCode) = Keys.F2 Then CambiarPantalla()
    End Sub


    Private Sub Label19_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        CambiarPantalla()

    End Sub



    ''' <summary>
    ''' Only the display refresh runs here. No setting is stored for this value in this handler.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        p_pantalla.actualizar()
    End Sub



End Class
