' Copies each edit made on this settings form into My.Settings and, for many of them, applies it
' at once to the Touch form: the message panel position, the button panel padding and flow
' direction, the background images, the menu timer and the back button location. A few operator
' options go to the database instead, through daqueries.UpdateValorConfig, and only once
' flagCargado is True. Most handlers call My.Settings.Save on every change, but the margin
' trackbars only store in memory while scrolling and save on LostFocus. The dialog handlers share
' the res field and the single FontDialog1 and ColorDialog1 instances. They catch exceptions and
' send them to log.WriteToLog instead of raising them.
Partial Public Class configurar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the font dialog on the currently saved message font. If the user cancels, nothing
    ''' changes. On OK the label shows the name and size, for example "Arial 12", the font is saved,
    ''' and Touch.cargar_config reapplies the settings. A failure logs a tagged line and then the
    ''' exception.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Try
            FontDialog1.Font = My.Settings.mensajeTicketsFuente
            Me.res = FontDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.lblFuenteTickets.Text = FontDialog1.Font.Name & " " & FontDialog1.Font.Size
                My.Settings.mensajeTicketsFuente = FontDialog1.Font
                My.Settings.Save()
                Touch.cargar_config()
            End If
        Catch ex As Exception

            log.WriteToLog(TimeOfDay.ToString & "Error:(tickets_mensajeTicketsFuente)")
            log.WriteToLog(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Has no flagCargado check, so it stores the value on every change of the checkbox, including
    ''' changes made from code.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged

        My.Settings.mensajeTicketsMostrarEmergente = CheckBox3.Checked
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' The panel location is rebuilt from both saved coordinates, so moving X keeps the current Y.
    ''' With X=120 and a saved Y of 40, the panel moves to (120, 40).
    ''' </summary>
    Private Sub mensajesTicketsPosicionX_Scroll(sender As System.Object, e As System.EventArgs) Handles mensajesTicketsPosicionX.Scroll

        My.Settings.mensajeTicketsPosicionX = mensajesTicketsPosicionX.Value
        My.Settings.Save()
        Touch.mensajeTicketsPanel.Location = New System.Drawing.Point(My.Settings.mensajeTicketsPosicionX, My.Settings.mensajeTicketsPosicionY)

    End Sub

    ''' <summary>
    ''' The mirror of the X handler. Both coordinates are read back from My.Settings, so the two
    ''' trackbars always set a consistent point.
    ''' </summary>
    Private Sub mensajesTicketsPosicionY_Scroll(sender As System.Object, e As System.EventArgs) Handles mensajesTicketsPosicionY.Scroll

        My.Settings.mensajeTicketsPosicionY = mensajesTicketsPosicionY.Value
        My.Settings.Save()
        Touch.mensajeTicketsPanel.Location = New System.Drawing.Point(My.Settings.mensajeTicketsPosicionX, My.Settings.mensajeTicketsPosicionY)

    End Sub

    ''' <summary>
    ''' Pushes the saved settings to the Touch form on demand, without changing any value.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        Touch.cargar_config()
    End Sub

    ''' <summary>
    ''' While flagCargado is False, changes are not written to the database. The value is stored
    ''' under section "OPERADOR" with key "EMERGENTE".
    ''' </summary>
    Private Sub config_emergente_ValueChanged(sender As System.Object, e As System.EventArgs) Handles config_emergente.ValueChanged

        If flagCargado Then
            daqueries.UpdateValorConfig(config_emergente.Value, "OPERADOR", "EMERGENTE")
        End If

    End Sub

    ''' <summary>
    ''' Passes the Boolean Checked state as the value for key "DATOCLIENTE".
    ''' </summary>
    Private Sub config_solicitarDatoCliente_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles config_solicitarDatoCliente.CheckedChanged

        If flagCargado Then
            daqueries.UpdateValorConfig(config_solicitarDatoCliente.Checked, "OPERADOR", "DATOCLIENTE")
        End If

    End Sub

    ''' <summary>
    ''' Same gate as the other operator options: writes only when flagCargado is True.
    ''' </summary>
    Private Sub configAutenticarWindows_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles configAutenticarWindows.CheckedChanged
        If flagCargado Then
            daqueries.UpdateValorConfig(configAutenticarWindows.Checked, "OPERADOR", "AUTENTICAR_WINDOWS")
        End If
    End Sub

    Private Sub configAutenticarUsuarios_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles configAutenticarUsuarios.CheckedChanged
        If flagCargado Then
            daqueries.UpdateValorConfig(configAutenticarWindows.Checked, "OPERADOR", "AUTENTICAR_WINDOWS")
        End If
    End Sub

    ''' <summary>
    ''' Stores the checkbox state under key "SOLICITAR_ROL" in section "OPERADOR".
    ''' </summary>
    Private Sub configAutenticarRol_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles configAutenticarRol.CheckedChanged
        If flagCargado Then
            daqueries.UpdateValorConfig(configAutenticarRol.Checked, "OPERADOR", "SOLICITAR_ROL")
        End If
    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke, so once loading is done each character typed causes a
    ''' separate database write with the text at that point.
    ''' </summary>
    Private Sub configRol_TextChanged(sender As Object, e As System.EventArgs) Handles configRol.TextChanged
        If flagCargado Then
            daqueries.UpdateValorConfig(configRol.Text, "OPERADOR", "ROL")
        End If
    End Sub

    ''' <summary>
    ''' Bound to MouseClick rather than CheckedChanged, so the alignment code is stored only when
    ''' the button is clicked with the mouse. The codes are 0 for left, 1 for centre and 2 for
    ''' right.
    ''' </summary>
    Private Sub radAlinearIzquierda_CheckedChanged(sender As Object, e As EventArgs) Handles radAlinearIzquierda.MouseClick
        My.Settings.imprimirAlineacion = 0
        My.Settings.Save()
    End Sub

    Private Sub radAlinearCentro_CheckedChanged(sender As Object, e As EventArgs) Handles radAlinearCentro.MouseClick
        My.Settings.imprimirAlineacion = 1
        My.Settings.Save()
    End Sub

    Private Sub radAlinearDerecha_CheckedChanged(sender As Object, e As EventArgs) Handles radAlinearDerecha.MouseClick
        My.Settings.imprimirAlineacion = 2
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' MouseClick catches the spin arrows and Leave catches a value typed by hand, which is stored
    ''' when focus moves away. The Decimal Value is converted implicitly to the setting's type.
    ''' </summary>
    Private Sub numImprimirAnchoPagina_ValueChanged(sender As Object, e As EventArgs) Handles numImprimirAnchoPagina.MouseClick, numImprimirAnchoPagina.Leave
        My.Settings.imprimirAnchoPagina = numImprimirAnchoPagina.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same pattern as the page width: stored on a mouse click or when focus leaves the control.
    ''' </summary>
    Private Sub numMargenHorizontal_ValueChanged(sender As Object, e As EventArgs) Handles numImprimirMargenHorizontal.MouseClick, numImprimirMargenHorizontal.Leave
        My.Settings.imprimirMargenHorizontal = numImprimirMargenHorizontal.Value
        My.Settings.Save()
    End Sub

    Private Sub numMargenVertical_ValueChanged(sender As Object, e As EventArgs) Handles numImprimirMargenVertical.MouseClick, numImprimirMargenVertical.Leave
        My.Settings.imprimirMargenVertical = numImprimirMargenVertical.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Bound only to Leave, so the size is stored once focus leaves the control, not on each
    ''' change.
    ''' </summary>
    Private Sub tamTitulo_ValueChanged(sender As Object, e As EventArgs) Handles tamTitulo.Leave
        My.Settings.tamTitulo = tamTitulo.Value
        My.Settings.Save()
    End Sub

    Private Sub tamSubtitulo_ValueChanged(sender As Object, e As EventArgs) Handles tamSubtitulo.Leave
        My.Settings.tamSubtitulo = tamSubtitulo.Value
        My.Settings.Save()
    End Sub

    Private Sub tamPrefijoTicket_ValueChanged(sender As Object, e As EventArgs) Handles tamPrefijoTicket.Leave
        My.Settings.tamPrefijoTicket = tamPrefijoTicket.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The control is named tamPrefijoFecha, but the value goes to the tamFecha setting.
    ''' </summary>
    Private Sub tamPrefijoFecha_ValueChanged(sender As Object, e As EventArgs) Handles tamPrefijoFecha.Leave
        My.Settings.tamFecha = tamPrefijoFecha.Value
        My.Settings.Save()
    End Sub

    Private Sub tamMensaje1_ValueChanged(sender As Object, e As EventArgs) Handles tamMensaje1.Leave
        My.Settings.tamMensaje1 = tamMensaje1.Value
        My.Settings.Save()
    End Sub

    Private Sub tamMensaje2_ValueChanged(sender As Object, e As EventArgs) Handles tamMensaje2.Leave
        My.Settings.tamMensaje2 = tamMensaje2.Value
        My.Settings.Save()
    End Sub

    Private Sub tamMensaje3_ValueChanged(sender As Object, e As EventArgs) Handles tamMensaje3.Leave
        My.Settings.tamMensaje3 = tamMensaje3.Value
        My.Settings.Save()
    End Sub

    Private Sub tamMarca_ValueChanged(sender As Object, e As EventArgs) Handles tamMarca.Leave
        My.Settings.tamMarca = tamMarca.Value
        My.Settings.Save()
    End Sub

    Private Sub tamServicio_ValueChanged(sender As Object, e As EventArgs) Handles tamServicio.Leave
        My.Settings.tamServicio = tamServicio.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' All three tooltips show the full path. The preview loads only when the file exists;
    ''' otherwise ImageLocation is cleared so no image is left from an earlier path. Errors log only
    ''' the message.
    ''' </summary>
    Private Sub FondoTextBox_TextChanged(sender As Object, e As EventArgs) Handles FondoTextBox.TextChanged
        Try
            ToolTip1.SetToolTip(PicBoton, FondoTextBox.Text)
            ToolTip1.SetToolTip(btnImagenBoton, FondoTextBox.Text)
            ToolTip1.SetToolTip(txtFondoPantalla, FondoTextBox.Text)
            ' File.Exists returns False for an empty or invalid path instead of throwing, so a
            ' partly typed path just clears the preview.
            If IO.File.Exists(FondoTextBox.Text) Then
                PicBoton.ImageLocation = FondoTextBox.Text
            Else
                PicBoton.ImageLocation = String.Empty
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error:" & ex.Message)
        End Try
    End Sub

    Private Sub ordenarBotonesVertical_CheckedChanged_1(sender As Object, e As EventArgs) Handles ordenarBotonesVertical.CheckedChanged
        ' Changes raised while this form is hidden, for example while it is being filled before it
        ' is shown, are ignored. This keeps them from overwriting the saved order.
        If Me.Visible Then
            ' Code 1 means vertical, matching the TopDown flow set on the Touch button panel.
            My.Settings.ordenarBotones = 1
            Touch.panelBotones.FlowDirection = FlowDirection.TopDown
            My.Settings.Save()
        End If
    End Sub

    Private Sub ordenarBotonesHorizontal_CheckedChanged_1(sender As Object, e As EventArgs) Handles ordenarBotonesHorizontal.CheckedChanged
        If Me.Visible Then
            ' Code 0 means horizontal, matching the LeftToRight flow.
            My.Settings.ordenarBotones = 0
            Touch.panelBotones.FlowDirection = FlowDirection.LeftToRight
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Works like the button image preview, then repaints the Touch form so the change shows there
    ''' too.
    ''' </summary>
    Private Sub txtFondoPantalla_TextChanged(sender As Object, e As EventArgs) Handles txtFondoPantalla.TextChanged
        Try
            ToolTip1.SetToolTip(Me.picFondoPantalla, Me.txtFondoPantalla.Text)
            ToolTip1.SetToolTip(Me.btn_fondo, Me.txtFondoPantalla.Text)
            If IO.File.Exists(Me.txtFondoPantalla.Text) Then
                Me.picFondoPantalla.ImageLocation = Me.txtFondoPantalla.Text
            Else
                Me.picFondoPantalla.ImageLocation = String.Empty
            End If
            Touch.Refresh()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The value is in seconds and the timer needs milliseconds, so 30 becomes 30000. Setting
    ''' Enabled makes sure the timer runs with the new interval.
    ''' </summary>
    Private Sub numIntervaloRestBotones_ValueChanged(sender As Object, e As EventArgs) Handles numIntervaloRestBotones.ValueChanged
        My.Settings.menu_intervalorestaurar = numIntervaloRestBotones.Value
        My.Settings.Save()
        Touch.TimerMenu.Interval = numIntervaloRestBotones.Value * 1000
        Touch.TimerMenu.Enabled = True
    End Sub

    Private Sub btn_fondo_Click_1(sender As Object, e As EventArgs) Handles btn_fondo.Click
        Try
            ' Starts browsing in the application folder when that folder exists.
            If IO.Directory.Exists(Application.StartupPath) Then
                Me.OpenFileDialog1.InitialDirectory = Application.StartupPath
            End If
            Me.res = Me.OpenFileDialog1.ShowDialog()
            ' Both OK and a non-empty file name are required before anything changes.
            If Me.res = Windows.Forms.DialogResult.OK AndAlso Me.OpenFileDialog1.FileName <> String.Empty Then
                ' txtFondoPantalla_TextChanged loads the preview; a second load while the first runs throws under Mono.
                Me.txtFondoPantalla.Text = Me.OpenFileDialog1.FileName
                ' Stored in memory here; the file name also reaches the preview through the
                ' TextChanged handler.
                My.Settings.touch_fondo = Me.OpenFileDialog1.FileName
                ' The old images are kept so they can be disposed only after the new ones are in
                ' place. This way a control never holds a disposed image.
                Dim fondoAnterior As Image = Touch.BackgroundImage
                Dim panelAnterior As Image = Touch.panelBotones.BackgroundImage
                ' Two separate copies are loaded, so the form and the panel each own their own
                ' bitmap.
                Touch.BackgroundImage = cargarImagenSinBloqueo(Me.OpenFileDialog1.FileName)
                Touch.panelBotones.BackgroundImage = cargarImagenSinBloqueo(Me.OpenFileDialog1.FileName)
                If fondoAnterior IsNot Nothing Then fondoAnterior.Dispose()
                ' The panel's old image is disposed only if it is a different object from the
                ' form's old image, so one image is never disposed twice.
                If panelAnterior IsNot Nothing AndAlso panelAnterior IsNot fondoAnterior Then panelAnterior.Dispose()
                Touch.Refresh()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Image.FromFile keeps the file locked until the image is disposed. Copying it into a new
    ''' Bitmap and disposing the original inside Using releases the file, and the copy stays usable
    ''' after that.
    ''' </summary>
    Private Function cargarImagenSinBloqueo(ruta As String) As Image
        Using original As Image = Image.FromFile(ruta)
            Return New Bitmap(original)
        End Using
    End Function

    ''' <summary>
    ''' Same flow as the message font, but for boton_fuente, and it also reapplies the settings on
    ''' the Touch form.
    ''' </summary>
    Private Sub tickets_font_Click_1(sender As Object, e As EventArgs) Handles tickets_font.Click
        Try
            FontDialog1.Font = My.Settings.boton_fuente
            Me.res = FontDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.lblFuenteTickets.Text = FontDialog1.Font.Name & " " & FontDialog1.Font.Size
                My.Settings.boton_fuente = FontDialog1.Font
                My.Settings.Save()
                Touch.cargar_config()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(tickets_font_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The color is stored as a signed ARGB integer and shown the same way. For example, opaque red
    ''' (alpha 255, red 255) gives -65536.
    ''' </summary>
    Private Sub Button1_Click_2(sender As Object, e As EventArgs)

        Try
            Me.res = ColorDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.ColorTextBox.Text = Me.ColorDialog1.Color.ToArgb
                My.Settings.mensajes_color = Me.ColorDialog1.Color.ToArgb
                My.Settings.Save()
                Touch.cargar_config()
            End If
        Catch ex As Exception

            log.WriteToLog(TimeOfDay.ToString & "Error:(btn_color_Click)")
            log.WriteToLog(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the Touch buttons with argument 0, then saves the new width from the trackbar.
    ''' </summary>
    Private Sub botonAncho_Scroll(sender As Object, e As EventArgs) Handles botonAncho.Scroll
        Touch.crear_botones(0)
        My.Settings.boton_ancho = botonAncho.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same as the width handler, for the height setting boton_alto.
    ''' </summary>
    Private Sub botonAlto_Scroll(sender As Object, e As EventArgs) Handles botonAlto.Scroll
        Touch.crear_botones(0)
        My.Settings.boton_alto = botonAlto.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The Scroll handlers below change the margins only in memory. The write to disk happens here
    ''' when focus leaves, so dragging does not save on every tick.
    ''' </summary>
    Private Sub margenDer_LostFocus(sender As Object, e As EventArgs) Handles margenDer.LostFocus
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Padding takes left, top, right and bottom in that order. All four come from My.Settings, so
    ''' each trackbar changes only its own side.
    ''' </summary>
    Private Sub margenDer_Scroll(sender As Object, e As EventArgs) Handles margenDer.Scroll
        My.Settings.margen_der = margenDer.Value
        Touch.panelBotones.Padding = New Padding(My.Settings.margen_izq, My.Settings.margen_sup, My.Settings.margen_der, My.Settings.margen_inf)
    End Sub

    Private Sub margenIzq_LostFocus(sender As Object, e As EventArgs) Handles margenIzq.LostFocus
        My.Settings.Save()
    End Sub

    Private Sub margenIzq_Scroll(sender As Object, e As EventArgs) Handles margenIzq.Scroll
        My.Settings.margen_izq = margenIzq.Value
        Touch.panelBotones.Padding = New Padding(My.Settings.margen_izq, My.Settings.margen_sup, My.Settings.margen_der, My.Settings.margen_inf)
    End Sub

    Private Sub margenSup_LostFocus(sender As Object, e As EventArgs) Handles margenSup.LostFocus
        My.Settings.Save()
    End Sub

    Private Sub margenSup_Scroll(sender As Object, e As EventArgs) Handles margenSup.Scroll
        My.Settings.margen_sup = margenSup.Value
        Touch.panelBotones.Padding = New Padding(My.Settings.margen_izq, My.Settings.margen_sup, My.Settings.margen_der, My.Settings.margen_inf)
    End Sub

    Private Sub margenInf_LostFocus(sender As Object, e As EventArgs) Handles margenInf.LostFocus
        My.Settings.Save()
    End Sub

    Private Sub margenInf_Scroll(sender As Object, e As EventArgs) Handles margenInf.Scroll
        My.Settings.margen_inf = margenInf.Value
        Touch.panelBotones.Padding = New Padding(My.Settings.margen_izq, My.Settings.margen_sup, My.Settings.margen_der, My.Settings.margen_inf)
    End Sub

    ''' <summary>
    ''' Saves when focus leaves. The Scroll handler below also saves on every move.
    ''' </summary>
    Private Sub TrackBar2_LostFocus(sender As Object, e As EventArgs) Handles TrackBar2.LostFocus
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' TrackBar2 gives the X coordinate (volver_izq) and TrackBar1 the Y (volver_sup). Both are
    ''' read live so the back button moves to the combined point.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        Touch.btnVolver.Location = New System.Drawing.Point(TrackBar2.Value, TrackBar1.Value)
        Touch.btnVolver.Refresh()
        My.Settings.volver_izq = TrackBar2.Value
        My.Settings.Save()
    End Sub

    Private Sub TrackBar1_LostFocus(sender As Object, e As EventArgs) Handles TrackBar1.LostFocus
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The vertical counterpart: moves the back button to the combined point and stores the Y
    ''' value.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        Touch.btnVolver.Location = New System.Drawing.Point(TrackBar2.Value, TrackBar1.Value)
        Touch.btnVolver.Refresh()
        My.Settings.volver_sup = TrackBar1.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Saved on every change, with no visibility or load check.
    ''' </summary>
    Private Sub chkPedirNumeroHabilitar_CheckedChanged(sender As Object, e As EventArgs) Handles chkPedirNumeroHabilitar.CheckedChanged
        My.Settings.pedirnumero_habilitar = chkPedirNumeroHabilitar.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Stored directly from the numeric control each time its value changes.
    ''' </summary>
    Private Sub numTiempoEsperaPedirNumero_ValueChanged(sender As Object, e As EventArgs) Handles numTiempoEsperaPedirNumero.ValueChanged
        My.Settings.pedirnumero_tiempoParaVolver = numTiempoEsperaPedirNumero.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The text box shows the HTML form of the color, for example #1E90FF or a known color name.
    ''' The setting keeps the Color itself, not an ARGB integer.
    ''' </summary>
    Private Sub btnPedirNumeroColorFondo_Click(sender As Object, e As EventArgs) Handles btnPedirNumeroColorFondo.Click
        Try
            Me.res = ColorDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.txtPedirNumeroColorFondo.Text = System.Drawing.ColorTranslator.ToHtml(ColorDialog1.Color)
                My.Settings.pedirnumero_colorfondo = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(ColorTextBox1)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the background color, stored in pedirnumero_titulo_color.
    ''' </summary>
    Private Sub btnPedirNumeroColorTitulo_Click(sender As Object, e As EventArgs) Handles btnPedirNumeroColorTitulo.Click
        Try
            Me.res = ColorDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.txtPedirNumeroColorTitulo.Text = System.Drawing.ColorTranslator.ToHtml(ColorDialog1.Color)
                My.Settings.pedirnumero_titulo_color = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(ColorTextBox1)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow, stored in pedirnumero_numero_color.
    ''' </summary>
    Private Sub btnPedirNumeroColorNumero_Click(sender As Object, e As EventArgs) Handles btnPedirNumeroColorNumero.Click
        Try
            Me.res = ColorDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.txtPedirNumeroColorNumero.Text = System.Drawing.ColorTranslator.ToHtml(ColorDialog1.Color)
                My.Settings.pedirnumero_numero_color = ColorDialog1.Color
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(ColorTextBox1)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The dialog opens on boton_fuente, the selection is stored in pedirnumero_numero_font, and
    ''' the Touch settings are reapplied.
    ''' </summary>
    Private Sub btnPedirNumeroNumeroFont_Click(sender As Object, e As EventArgs) Handles btnPedirNumeroNumeroFont.Click
        Try
            FontDialog1.Font = My.Settings.boton_fuente
            Me.res = FontDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.lblFuenteTickets.Text = FontDialog1.Font.Name & " " & FontDialog1.Font.Size
                My.Settings.pedirnumero_numero_font = FontDialog1.Font
                My.Settings.Save()
                Touch.cargar_config()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(tickets_font_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The dialog opens on boton_fuente, the selection is stored in pedirnumero_titulo_font, and
    ''' the settings are reapplied.
    ''' </summary>
    Private Sub btnPedirNumeroSeleccionarTituloFont_Click(sender As Object, e As EventArgs) Handles btnPedirNumeroSeleccionarTituloFont.Click
        Try
            FontDialog1.Font = My.Settings.boton_fuente
            Me.res = FontDialog1.ShowDialog()
            If Me.res = Windows.Forms.DialogResult.OK Then
                Me.lblFuenteTickets.Text = FontDialog1.Font.Name & " " & FontDialog1.Font.Size
                My.Settings.pedirnumero_titulo_font = FontDialog1.Font
                My.Settings.Save()
                Touch.cargar_config()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(tickets_font_Click)")
            log.WriteToLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both Leave and Click, so the size is stored when focus leaves the control or when it
    ''' is clicked.
    ''' </summary>
    Private Sub tamNroTicket_Leave(sender As Object, e As EventArgs) Handles tamNroTicket.Leave, tamNroTicket.Click
        My.Settings.tamNroTicket = tamNroTicket.Value
        My.Settings.Save()
    End Sub

End Class
