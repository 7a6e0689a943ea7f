' Loads and saves the settings form of a ticket queue: cargar_config fills the form's data sets
' from the database, copies user settings into the controls, starts the message preview, and sets
' flagCargado when every step succeeds. Almost every control has a change handler that writes its
' value straight back to My.Settings and saves at once. Because of this, each assignment
' cargar_config makes to such a control also runs that control's handler. The buttons on the
' message, operator, service, post, operation and button tabs edit rows through binding sources
' and send them to the database through TableAdapterManager.UpdateAll. Several of those save
' handlers then call cargar_config again to reload everything.
Imports ProntoFila_cliente.Utilidades
Partial Public Class configurar
    Inherits System.Windows.Forms.Form

#Region "Carga de configuraciones"
    ''' <summary>
    ''' Re-run after most saves and after a new connection, so every step must tolerate running more
    ''' than once. Any exception jumps to the outer Catch, shows the message and skips all later
    ''' steps. One example is a stored number outside a NumericUpDown's Minimum–Maximum, which
    ''' raises ArgumentOutOfRangeException. In that case the controls below keep their old values
    ''' and flagCargado is not set by this call.
    ''' </summary>
    Private Sub cargar_config()
        Try
            OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            OpenFileDialog2.InitialDirectory = My.Application.Info.DirectoryPath

            ' The connection chosen in the connection dialog is kept in conexion; it is copied to
            ' ConnectionString before the fills that follow.
            My.Settings.ConnectionString = My.Settings.conexion
            ' Each Fill reloads its table from the database, so rows saved by the tab buttons show
            ' up again here.
            Me.MensajesTableAdapter.Fill(Me.Ds_config.mensajes)
            Me.PersonasTableAdapter.Fill(Me.Ds_config.personas)
            Me.PersonasTableAdapter1.Fill(Me.Ds_cajeros.personas)
            Me.PuestosTableAdapter.Fill(Me.Ds_config.puestos)
            Me.ListacajerosdisponiblesTableAdapter.Fill(Me.Ds_cajeros.listacajerosdisponibles)
            Me.ServiciosTableAdapter.Fill(Me.Ds_config.servicios)

            Me.Servicios1TableAdapter.Fill(Me.Ds_config.servicios1)
            Me.OperacionesTableAdapter.Fill(Me.Ds_config.operaciones)
            Me.BotonesTableAdapter.Fill(Me.Ds_config.botones)

            ' mensaje1 carries the current message's text. Element 0 of the marquee is what the
            ' update below and MensajesBindingSource_CurrentItemChanged rewrite.
            mensaje1.Text = TextoTextBox.Text
            mensaje.Elements.Add(mensaje1)

            'TARJETA
            txtTarjetaIntervalo.Text = My.Settings.tarjeta_intervaloLectura

            'IMPRESOR
            txtTitulo.Text = My.Settings.imprimirTitulo
            txt_conexion.Text = My.Settings.colavirtualConnectionString
            txtSubtitulo.Text = My.Settings.imprimirSubtitulo
            txt_nro.Text = My.Settings.imprimirPrefijoNro
            txt_fecha.Text = My.Settings.imprimirPrefijoFecha
            txt_mensaje1.Text = My.Settings.imprimirMensaje1
            txt_mensaje2.Text = My.Settings.imprimirMensaje2
            txt_mensaje3.Text = My.Settings.imprimirMensaje3
            txtMarcaLicencia.Text = My.Settings.imprimirMarcaLicencia

            ' A stored value other than Left, Center or Right leaves all three radio buttons as
            ' they were.
            Select Case My.Settings.imprimirAlineacion
                Case Formato.Left
                    radAlinearIzquierda.Checked = True
                    radAlinearCentro.Checked = False
                    radAlinearDerecha.Checked = False
                Case Formato.Center
                    radAlinearIzquierda.Checked = False
                    radAlinearCentro.Checked = True
                    radAlinearDerecha.Checked = False
                Case Formato.Right
                    radAlinearIzquierda.Checked = False
                    radAlinearCentro.Checked = False
                    radAlinearDerecha.Checked = True
            End Select

            ' Each Value assignment raises ArgumentOutOfRangeException when the stored number is
            ' outside the control's range, which ends loading at the outer Catch.
            numImprimirAnchoPagina.Value = My.Settings.imprimirAnchoPagina
            numImprimirMargenHorizontal.Value = My.Settings.imprimirMargenHorizontal
            numImprimirMargenVertical.Value = My.Settings.imprimirMargenVertical

            chkPrioridadHabilitar.Checked = My.Settings.habilitar_prioridad
            ' Setting Checked raises chkTarjetaObligatorio.CheckedChanged when the value changes,
            ' and that handler stores it in tarjeta_obligatorio and saves: the saved value is read
            ' first, for the box under TARJETA.
            Dim tarjetaObligatorio As Boolean = My.Settings.tarjeta_obligatorio
            If My.Settings.modo_inicio = "tarjeta" Then
                chkTarjetaObligatorio.Checked = True
            Else
                chkTarjetaObligatorio.Checked = tarjetaObligatorio
            End If

            ' CheckBox3 holds whether ticket messages appear in a pop-up.
            CheckBox3.Checked = My.Settings.mensajeTicketsMostrarEmergente
            numPrioridadRelacion.Value = My.Settings.relacion_prioridad

            ' The preview takes the current message record's text and colour, and the font held in
            ' f.
            If BindingNavigator.Items.Count > 0 Then
                If mensaje.Elements.Count > 0 Then
                    mensaje.Elements(0).Text = TextoTextBox.Text
                    mensaje.Elements(0).Font = f
                    ' The colour is stored as ToHtml writes it. A stored text that is not a colour
                    ' leaves the preview's colour as it is, and loading goes on.
                    Try
                        mensaje.Elements(0).ForeColor = ColorTranslator.FromHtml(ColorTextBox.Text)
                    Catch ex As Exception
                        log.WriteToLog(TimeOfDay & "Error en cargar_config:" & ex.Message)
                    End Try
                End If
            End If

            'VISUALIZACION
            tamTitulo.Value = My.Settings.tamTitulo
            tamSubtitulo.Value = My.Settings.tamSubtitulo
            tamServicio.Value = My.Settings.tamServicio
            tamNroTicket.Value = My.Settings.tamNroTicket
            tamPrefijoTicket.Value = My.Settings.tamPrefijoTicket
            tamPrefijoFecha.Value = My.Settings.tamFecha

            tamMensaje1.Value = My.Settings.tamMensaje1
            tamMensaje2.Value = My.Settings.tamMensaje2
            tamMensaje3.Value = My.Settings.tamMensaje3
            tamMarca.Value = My.Settings.tamMarca

            ' Button size and screen margins for the touch screen are loaded here and are not
            ' written back in this file.
            botonAlto.Value = My.Settings.boton_alto
            botonAncho.Value = My.Settings.boton_ancho

            margenDer.Value = My.Settings.margen_der
            margenInf.Value = My.Settings.margen_inf
            margenIzq.Value = My.Settings.margen_izq
            margenSup.Value = My.Settings.margen_sup

            mensajesTicketsPosicionX.Value = My.Settings.mensajeTicketsPosicionX
            mensajesTicketsPosicionY.Value = My.Settings.mensajeTicketsPosicionY

            'TARJETA
            txtTarjetaMensaje.Text = My.Settings.tarjeta_mensaje
            ' The saved value, as it was before modo_inicio "tarjeta" checked the box above.
            chkTarjetaObligatorio.Checked = tarjetaObligatorio
            chkTarjetaMostrarNombre.Checked = My.Settings.tarjeta_mostrarNombre
            chkTarjetaSoloImprimirStaff.Checked = My.Settings.tarjeta_SoloImprimirStaff
            chkTarjetaHabilitarStaff.Checked = My.Settings.tarjeta_habilitarStaff
            txtTextoStaff.Text = My.Settings.tarjeta_textoIdentificador
            ' txtTarjetaIntervalo was already set under the first TARJETA block; assigning the
            ' same text again raises no TextChanged.
            txtTarjetaIntervalo.Text = My.Settings.tarjeta_intervaloLectura

            'GENERAL
            txtpassword.Text = My.Settings.adminpassword
            checkpedirpassword.Checked = My.Settings.adminpedirpassword

            txtTarjetaIP.Text = My.Settings.tarjeta_LectorIP
            txtTarjetaPort.Text = My.Settings.tarjeta_Puerto

            ' The restore interval is stored in seconds and the menu timer takes milliseconds: 30
            ' gives 30000.
            numIntervaloRestBotones.Value = My.Settings.menu_intervalorestaurar
            Touch.TimerMenu.Interval = My.Settings.menu_intervalorestaurar * 1000

            ' Only 1 selects vertical order; 0 or any other number selects horizontal.
            If My.Settings.ordenarBotones = 1 Then
                ordenarBotonesVertical.Checked = True
            Else
                ordenarBotonesHorizontal.Checked = True
            End If

            ' A saved background path whose file no longer exists falls back to the built-in
            ' resource image, so the preview never tries to load a missing file.
            If IO.File.Exists(My.Settings.touch_fondo) Then
                picFondoPantalla.ImageLocation = My.Settings.touch_fondo
            Else
                picFondoPantalla.Image = My.Resources.Blue71
            End If

            lblFuenteTickets.Font = My.Settings.boton_fuente

            chkPedirNumeroHabilitar.Checked = My.Settings.pedirnumero_habilitar
            ' The three colours are shown as the text of their ToString.
            txtPedirNumeroColorFondo.Text = My.Settings.pedirnumero_colorfondo.ToString
            txtPedirNumeroColorNumero.Text = My.Settings.pedirnumero_numero_color.ToString
            txtPedirNumeroColorTitulo.Text = My.Settings.pedirnumero_titulo_color.ToString
            numTiempoEsperaPedirNumero.Value = My.Settings.pedirnumero_tiempoParaVolver

            ' The operator options come from the database, not from My.Settings. TraerValorConfig
            ' looks each one up by section "OPERADOR" and a key. Its value is converted to the
            ' type each control needs.
            config_emergente.Value = CInt(daqueries.TraerValorConfig("OPERADOR", "EMERGENTE"))
            config_solicitarDatoCliente.Checked = daqueries.TraerValorConfig("OPERADOR", "DATOCLIENTE")
            configAutenticarWindows.Checked = daqueries.TraerValorConfig("OPERADOR", "AUTENTICAR_WINDOWS")
            ' Both boxes read the same AUTENTICAR_WINDOWS value, one negated, so
            ' configAutenticarUsuarios is checked exactly when configAutenticarWindows is not.
            configAutenticarUsuarios.Checked = Not CBool(daqueries.TraerValorConfig("OPERADOR", "AUTENTICAR_WINDOWS"))
            configAutenticarRol.Checked = daqueries.TraerValorConfig("OPERADOR", "SOLICITAR_ROL")
            configRol.Text = daqueries.TraerValorConfig("OPERADOR", "ROL")

            txtFondoPantalla.Text = My.Settings.touch_fondo
            ' Reached only when no step above threw.
            flagCargado = True

            ' The marquee starts only after its element text, font and colour are in place.
            mensaje.StartMarquee()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            log.WriteToLog(TimeOfDay & "Error en cargar_config:" & ex.Message)
        End Try
    End Sub

    Private Sub btn_color_Click(sender As Object, e As EventArgs) Handles btn_color.Click
        ' ToHtml writes a known colour by name and any other colour as hex. For example, RGB
        ' 255,128,0 becomes "#FF8000". FromHtml in cargar_config and
        ' MensajesBindingSource_CurrentItemChanged reads either form back.
        res = ColorDialog1.ShowDialog
        If res = Windows.Forms.DialogResult.OK Then
            ColorTextBox.Text = ColorTranslator.ToHtml(ColorDialog1.Color)
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' The decimal value is turned into text, so 3 shows as "3" in OrdenTextBox.
        OrdenTextBox.Text = NumericUpDown1.Value
        My.Settings.Save()
    End Sub

    Private Sub MensajesBindingSource_CurrentItemChanged(sender As Object, e As EventArgs) Handles MensajesBindingSource.CurrentItemChanged
        ' The font is rebuilt from the name and size saved by fontbutton_Click, always bold and
        ' with the size read as pixels.
        Dim fuente As New Font(My.Settings.mensajes_font, CSng(My.Settings.mensajes_size), FontStyle.Bold, GraphicsUnit.Pixel)
        ' Fires when the current message changes or its fields are edited, so the preview follows
        ' the selected record.
        If BindingNavigator.Items.Count > 0 Then
            If mensaje.Elements.Count > 0 Then
                mensaje.Elements(0).Text = TextoTextBox.Text
                mensaje.Elements(0).Font = fuente
                ' Text typed by hand may not be a colour, or not yet; then the preview keeps its
                ' colour.
                Try
                    mensaje.Elements(0).ForeColor = ColorTranslator.FromHtml(ColorTextBox.Text)
                Catch ex As Exception
                    log.WriteToLog(TimeOfDay & "Error en MensajesBindingSource_CurrentItemChanged:" & ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub fontbutton_Click(sender As Object, e As EventArgs) Handles fontbutton.Click
        Try
            res = FontDialog1.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then
                ' The font goes to the whole marquee at once, and its name and size are saved for
                ' MensajesBindingSource_CurrentItemChanged to rebuild.
                mensaje.Font = FontDialog1.Font
                mensaje.Refresh()
                My.Settings.mensajes_font = FontDialog1.Font.Name
                My.Settings.mensajes_size = FontDialog1.Font.Size
                My.Settings.Save()
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error:" & ex.Message)
        End Try
    End Sub

    Private Sub txtTarjetaIntervalo_TextChanged(sender As Object, e As EventArgs) Handles txtTarjetaIntervalo.TextChanged
        ' Text that is not a number, such as a half-typed value, is ignored and the last good
        ' interval stays in force.
        If Not IsNumeric(txtTarjetaIntervalo.Text) Then Exit Sub
        ' Saved as typed. The timer below gets twice the number in milliseconds: "5" gives 10000.
        ' CInt rounds half to even, so "2.5" gives 2 and then 4000.
        My.Settings.tarjeta_intervaloLectura = txtTarjetaIntervalo.Text
        Touch.TimerVaciarDatosTarjeta.Interval = CInt(txtTarjetaIntervalo.Text) * 2000
        My.Settings.Save()
    End Sub

    Private Sub txtTitulo_TextChanged(sender As Object, e As EventArgs) Handles txtTitulo.TextChanged
        ' The print text boxes each save on every keystroke, including when cargar_config fills
        ' them with the stored value.
        My.Settings.imprimirTitulo = txtTitulo.Text
        My.Settings.Save()
    End Sub

    Private Sub ToolStripDropDownButton1_Click(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.Click
        Dim dialog As New SQL_Connection_Dialog.SQL_Connection_Dialog()

        ' The dialog starts from colavirtualConnectionString. Its result is written to
        ' ConnectionString and conexion only, and txt_conexion shows colavirtualConnectionString.
        dialog.ConnectionString = My.Settings.colavirtualConnectionString
        dialog.Title = "Probar conexión"

        If dialog.ShowDialog() <> DialogResult.Cancel Then
            Try
                My.Settings.ConnectionString = dialog.ConnectionString
                My.Settings.conexion = dialog.ConnectionString
                My.Settings.Save()

                ' Everything is reloaded from the new server only when testConexion returns True;
                ' otherwise the new string stays saved but the form keeps its old data.
                If testConexion() Then
                    cargar_config()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                log.WriteToLog(TimeOfDay & "Error:" & ex.Message)
            End Try
            ' Logged whenever the dialog was not cancelled, including after an exception above.
            log.WriteToLog(TimeOfDay & "Nueva conexión en servidor:" & dialog.ConnectionString)
        End If
    End Sub

    Private Sub txtSubtitulo_TextChanged(sender As Object, e As EventArgs) Handles txtSubtitulo.TextChanged
        My.Settings.imprimirSubtitulo = txtSubtitulo.Text
        My.Settings.Save()
    End Sub

    Private Sub txt_nro_TextChanged(sender As Object, e As EventArgs) Handles txt_nro.TextChanged
        My.Settings.imprimirPrefijoNro = txt_nro.Text
        My.Settings.Save()
    End Sub

    Private Sub txt_fecha_TextChanged(sender As Object, e As EventArgs) Handles txt_fecha.TextChanged
        My.Settings.imprimirPrefijoFecha = txt_fecha.Text
        My.Settings.Save()
    End Sub

    Private Sub txt_mensaje1_TextChanged(sender As Object, e As EventArgs) Handles txt_mensaje1.TextChanged
        My.Settings.imprimirMensaje1 = txt_mensaje1.Text
        My.Settings.Save()
    End Sub

    Private Sub txt_mensaje2_TextChanged(sender As Object, e As EventArgs) Handles txt_mensaje2.TextChanged
        My.Settings.imprimirMensaje2 = txt_mensaje2.Text
        My.Settings.Save()
    End Sub

    Private Sub txt_mensaje3_TextChanged(sender As Object, e As EventArgs) Handles txt_mensaje3.TextChanged
        My.Settings.imprimirMensaje3 = txt_mensaje3.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Handles Leave and MouseClick rather than ValueChanged, so the ratio is saved when focus
    ''' leaves the box or the box is clicked. Convert.ToInt32 rounds half to even, so 2.5 is saved
    ''' as 2.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles numPrioridadRelacion.Leave, numPrioridadRelacion.MouseClick
        My.Settings.relacion_prioridad = Convert.ToInt32(numPrioridadRelacion.Value)
        My.Settings.Save()
    End Sub

    Private Sub chkPrioridadHabilitar_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrioridadHabilitar.CheckedChanged
        ' Also runs when cargar_config sets the box, storing the same value again.
        My.Settings.habilitar_prioridad = chkPrioridadHabilitar.Checked
        My.Settings.Save()
    End Sub

#End Region

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Nothing is removed unless the user answers Yes.
        If MsgBox("Esta operación eliminará sus tickets emitidos el día de hoy, esta seguro?", MsgBoxStyle.YesNo, "Esta seguro?") = MsgBoxResult.Yes Then
            daqueries.reiniciarContadores()
        End If
    End Sub

#Region "Configuración de Touchscreen"
    Private Sub btnNvoMensaje_Click(sender As Object, e As EventArgs) Handles btnNvoMensaje.Click
        ' MoveLast makes the new row current so the bound fields edit it; it reaches the database
        ' only through BtnGuardarMensaje_Click.
        MensajesBindingSource.AddNew()
        MensajesBindingSource.MoveLast()
    End Sub

    Private Sub BtnGuardarMensaje_Click(sender As Object, e As EventArgs) Handles BtnGuardarMensaje.Click
        ' EndEdit commits the field being edited into its row first; without it UpdateAll would
        ' not see the pending change.
        MensajesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
        ' Reloading re-fills every table, so values set by the database on insert appear in the
        ' form.
        cargar_config()
    End Sub

    Private Sub BtnElimMensaje_Click(sender As Object, e As EventArgs) Handles BtnElimMensaje.Click
        ' Position is -1 when the list is empty, so nothing is removed; UpdateAll still runs and
        ' sends any other pending changes.
        If MensajesBindingSource.Position >= 0 Then MensajesBindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
    End Sub


    Private Sub BtnNvoOperador_Click(sender As Object, e As EventArgs) Handles BtnNvoOperador.Click
        PersonasBindingSource.AddNew()
        PersonasBindingSource.MoveLast()
    End Sub

    Private Sub BtnGuardOperador_Click(sender As Object, e As EventArgs) Handles BtnGuardOperador.Click
        PersonasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
        cargar_config()
    End Sub

    Private Sub BtnElimOperador_Click(sender As Object, e As EventArgs) Handles BtnElimOperador.Click
        If PersonasBindingSource.Position >= 0 Then PersonasBindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
    End Sub

    Private Sub BtnNvoServicio_Click(sender As Object, e As EventArgs) Handles BtnNvoServicio.Click
        Servicios1BindingSource.AddNew()
        Servicios1BindingSource.MoveLast()
    End Sub

    Private Sub BtnGuardaServicio_Click(sender As Object, e As EventArgs) Handles BtnGuardaServicio.Click
        Servicios1BindingSource.EndEdit()
        ' After this Update succeeds, the servicios1 rows are marked unchanged, so UpdateAll sends
        ' no second write for them and handles the other tables.
        Me.Servicios1TableAdapter.Update(Me.Ds_config)
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
        cargar_config()
    End Sub

    Private Sub BtnElimServicio_Click(sender As Object, e As EventArgs) Handles BtnElimServicio.Click
        If Servicios1BindingSource.Position >= 0 Then Servicios1BindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
    End Sub

    Private Sub BtnNvoPuesto_Click(sender As Object, e As EventArgs) Handles BtnNvoPuesto.Click
        PuestosBindingSource.AddNew()
        PuestosBindingSource.MoveLast()
    End Sub

    Private Sub BtnGuardarPuesto_Click(sender As Object, e As EventArgs) Handles BtnGuardarPuesto.Click
        PuestosBindingSource.EndEdit()
        ' Unlike the message, operator and service saves, this save does not call cargar_config,
        ' so the tables are not re-filled.
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
    End Sub

    Private Sub BtnEliminarPuesto_Click(sender As Object, e As EventArgs) Handles BtnEliminarPuesto.Click
        If PuestosBindingSource.Position >= 0 Then PuestosBindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
    End Sub

    Private Sub BtnNvoOperaciones_Click(sender As Object, e As EventArgs) Handles BtnNvoOperaciones.Click
        OperacionesBindingSource.AddNew()
        OperacionesBindingSource.MoveLast()
    End Sub

    Private Sub BtnGuardOperaciones_Click(sender As Object, e As EventArgs) Handles BtnGuardOperaciones.Click
        OperacionesBindingSource.EndEdit()
        ' The same order as the service save: operaciones rows are written first, then UpdateAll
        ' sends the rest.
        Me.OperacionesTableAdapter.Update(Me.Ds_config)
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
    End Sub

    Private Sub BtnElimOperaciones_Click(sender As Object, e As EventArgs) Handles BtnElimOperaciones.Click
        If OperacionesBindingSource.Position >= 0 Then OperacionesBindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
    End Sub

    Private Sub botonesGuardarBtn_Click(sender As Object, e As EventArgs) Handles botonesGuardarBtn.Click
        Try
            Me.BotonesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Ds_config)
            ' After the reload, the touch screen rebuilds its buttons for the parent id in
            ' IdpadreTextBox. A failure anywhere here is shown and logged, and the remaining steps
            ' are skipped.
            cargar_config()
            Touch.crear_botones(IdpadreTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            log.WriteToLog(TimeOfDay & "Error:" & ex.Message)
        End Try
    End Sub

    Private Sub botonesEliminarBtn_Click(sender As Object, e As EventArgs) Handles botonesEliminarBtn.Click
        If BotonesBindingSource.Position >= 0 Then BotonesBindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.Ds_config)
        ' The touch screen's buttons are rebuilt so a removed button disappears without a reload
        ' of the form.
        Touch.crear_botones(IdpadreTextBox.Text)
    End Sub

    Private Sub botonesAddButton_Click(sender As Object, e As EventArgs) Handles botonesAddButton.Click
        ' The new button row is saved only by botonesGuardarBtn_Click.
        BotonesBindingSource.AddNew()
        BotonesBindingSource.MoveLast()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tabs are matched by control name. The navigator moves through the records of the tab now
        ' shown, and any other tab leaves it bound as before.
        If TabControl1.SelectedTab.Name = tab_mensajes.Name Then
            BindingNavigator.BindingSource = MensajesBindingSource
        ElseIf TabControl1.SelectedTab.Name = tab_operadores.Name Then
            BindingNavigator.BindingSource = PersonasBindingSource
        ElseIf TabControl1.SelectedTab.Name = tab_operaciones.Name Then
            BindingNavigator.BindingSource = OperacionesBindingSource
        ElseIf TabControl1.SelectedTab.Name = tab_puestos.Name Then
            BindingNavigator.BindingSource = PuestosBindingSource
        ElseIf TabControl1.SelectedTab.Name = tab_servicios.Name Then
            BindingNavigator.BindingSource = Servicios1BindingSource
        End If
    End Sub

#End Region

    Private Sub chkTarjetaObligatorio_CheckedChanged(sender As Object, e As EventArgs) Handles chkTarjetaObligatorio.CheckedChanged
        My.Settings.tarjeta_obligatorio = chkTarjetaObligatorio.Checked
        My.Settings.Save()
    End Sub

    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel1.Click
        System.Diagnostics.Process.Start("http://www.evtevan.com")
    End Sub

    Private Sub txtpassword_TextChanged(sender As Object, e As EventArgs) Handles txtpassword.TextChanged
        My.Settings.adminpassword = txtpassword.Text
        My.Settings.Save()
    End Sub

    Private Sub txtTarjetaMensaje_TextChanged(sender As Object, e As EventArgs) Handles txtTarjetaMensaje.TextChanged
        My.Settings.tarjeta_mensaje = txtTarjetaMensaje.Text
        My.Settings.Save()
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick_1(sender As Object, e As EventArgs) Handles ToolStripSplitButton1.ButtonClick
        ' The folder is built from the roaming application data folder, the logs setting and a
        ' trailing separator. For example, logs "Logs" gives "<AppData>\Logs\".
        Dim logDir As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & IO.Path.DirectorySeparatorChar & My.Settings.logs & IO.Path.DirectorySeparatorChar
        ' Creating the folder when missing lets explorer open it even before anything has been
        ' logged.
        If Not IO.Directory.Exists(logDir) Then
            IO.Directory.CreateDirectory(logDir)
        End If
        System.Diagnostics.Process.Start("explorer.exe", logDir)
    End Sub

    Private Sub chkTarjetaMostrarNombre_CheckedChanged(sender As Object, e As EventArgs) Handles chkTarjetaMostrarNombre.CheckedChanged
        My.Settings.tarjeta_mostrarNombre = chkTarjetaMostrarNombre.Checked
        My.Settings.Save()
    End Sub

    Private Sub chkTarjetaSoloImprimirStaff_CheckedChanged(sender As Object, e As EventArgs) Handles chkTarjetaSoloImprimirStaff.CheckedChanged
        My.Settings.tarjeta_SoloImprimirStaff = chkTarjetaSoloImprimirStaff.Checked
        My.Settings.Save()
    End Sub

    Private Sub chkTarjetaHabilitarStaff_CheckedChanged(sender As Object, e As EventArgs) Handles chkTarjetaHabilitarStaff.CheckedChanged
        My.Settings.tarjeta_habilitarStaff = chkTarjetaHabilitarStaff.Checked
        My.Settings.Save()
    End Sub

    Private Sub txtTextoStaff_TextChanged(sender As Object, e As EventArgs) Handles txtTextoStaff.TextChanged
        My.Settings.tarjeta_textoIdentificador = txtTextoStaff.Text
        My.Settings.Save()
    End Sub

    Private Sub txtTarjetaIP_TextChanged(sender As Object, e As EventArgs) Handles txtTarjetaIP.TextChanged
        My.Settings.tarjeta_LectorIP = txtTarjetaIP.Text
        My.Settings.Save()
    End Sub

    Private Sub txtTarjetaPort_TextChanged(sender As Object, e As EventArgs) Handles txtTarjetaPort.TextChanged
        My.Settings.tarjeta_Puerto = txtTarjetaPort.Text
        My.Settings.Save()
    End Sub

    Private Sub checkpedirpassword_CheckedChanged(sender As Object, e As EventArgs) Handles checkpedirpassword.CheckedChanged
        My.Settings.adminpedirpassword = checkpedirpassword.Checked
        My.Settings.Save()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try
            ' Same as btn_color_Click, but for ColorTextBox1. Here the whole exception is logged
            ' as well as a marker line.
            res = ColorDialog1.ShowDialog
            If res = Windows.Forms.DialogResult.OK Then
                ColorTextBox1.Text = ColorTranslator.ToHtml(ColorDialog1.Color)
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay.ToString & "Error:(ColorTextBox1)")
            log.WriteToLog(ex)
        End Try
    End Sub

    Private Sub btnImagenBoton_Click(sender As Object, e As EventArgs) Handles btnImagenBoton.Click
        Try
            ' Starts the picker in the program's folder each time, replacing the directory set in
            ' cargar_config.
            If IO.Directory.Exists(Application.StartupPath) Then
                OpenFileDialog1.InitialDirectory = Application.StartupPath
            End If

            res = OpenFileDialog1.ShowDialog()
            ' A cancelled dialog or an empty file name leaves the current path and preview
            ' unchanged; otherwise the preview loads the image from the new path.
            If res = Windows.Forms.DialogResult.OK AndAlso Not OpenFileDialog1.FileName = String.Empty Then
                FondoTextBox.Text = OpenFileDialog1.FileName
                PicBoton.ImageLocation = FondoTextBox.Text
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error:" & ex.Message)
        End Try
    End Sub

End Class
