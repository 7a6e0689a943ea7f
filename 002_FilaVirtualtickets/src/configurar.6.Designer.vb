Partial Class configurar
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim TamanoLabel As System.Windows.Forms.Label
        Dim tamTituloLabel As System.Windows.Forms.Label
        Dim tamSubtituloLabel As System.Windows.Forms.Label
        Dim tamServicioLabel As System.Windows.Forms.Label
        Dim tamPrefijoTicketLabel As System.Windows.Forms.Label
        Dim tamNroTicketLabel As System.Windows.Forms.Label
        Dim tamPrefijoFechaLabel As System.Windows.Forms.Label
        Dim tamMensaje1Label As System.Windows.Forms.Label
        Dim tamMensaje2Label As System.Windows.Forms.Label
        Dim tamMensaje3Label As System.Windows.Forms.Label
        Dim tamMarcaLabel As System.Windows.Forms.Label
        Dim AlineacionLabel As System.Windows.Forms.Label
        Dim numImprimirAnchoPaginaLabel As System.Windows.Forms.Label
        Dim numImprimirMargenHorizontalLabel As System.Windows.Forms.Label
        Dim numImprimirMargenVerticalLabel As System.Windows.Forms.Label
        Dim numPrioridadRelacionLabel As System.Windows.Forms.Label
        Dim txtpasswordLabel As System.Windows.Forms.Label
        Dim txtTarjetaMensajeLabel As System.Windows.Forms.Label
        Dim txtTarjetaIntervaloLabel As System.Windows.Forms.Label
        Dim txtTextoStaffLabel As System.Windows.Forms.Label
        Dim txtTarjetaIPLabel As System.Windows.Forms.Label
        Dim txtTarjetaPortLabel As System.Windows.Forms.Label
        Dim NombreTextBoxLabel As System.Windows.Forms.Label
        Dim TextoTextBoxLabel As System.Windows.Forms.Label
        Dim ColorTextBoxLabel As System.Windows.Forms.Label
        Dim OrdenTextBoxLabel As System.Windows.Forms.Label
        Dim IdTextBox1Label As System.Windows.Forms.Label
        Dim NombreTextBox2Label As System.Windows.Forms.Label
        Dim UsuarioTextBoxLabel As System.Windows.Forms.Label
        Dim PasswordTextBoxLabel As System.Windows.Forms.Label
        Dim RegistroLabel As System.Windows.Forms.Label
        Dim config_emergenteLabel As System.Windows.Forms.Label
        Dim configRolLabel As System.Windows.Forms.Label
        Dim IdTextBoxLabel As System.Windows.Forms.Label
        Dim NombreTextBox1Label As System.Windows.Forms.Label
        Dim IdTextBox2Label As System.Windows.Forms.Label
        Dim DescripcionTextBoxLabel As System.Windows.Forms.Label
        Dim IdTextBox3Label As System.Windows.Forms.Label
        Dim OperacionTextBoxLabel As System.Windows.Forms.Label
        Dim IdTextBox5Label As System.Windows.Forms.Label
        Dim NombreTextBox3Label As System.Windows.Forms.Label
        Dim PrefijoTextBoxLabel As System.Windows.Forms.Label
        Dim TextoTextBox1Label As System.Windows.Forms.Label
        Dim ColorTextBox1Label As System.Windows.Forms.Label
        Dim FondoTextBoxLabel As System.Windows.Forms.Label
        Dim IdpadreTextBoxLabel As System.Windows.Forms.Label
        Dim ServicioTextBox1Label As System.Windows.Forms.Label
        Dim IdpuestoTextBoxLabel As System.Windows.Forms.Label
        Dim OrdenNumericUpDownLabel As System.Windows.Forms.Label
        Dim IdpantallaNumericUpDownLabel As System.Windows.Forms.Label
        Dim botonAnchoLabel As System.Windows.Forms.Label
        Dim botonAltoLabel As System.Windows.Forms.Label
        Dim margenIzqLabel As System.Windows.Forms.Label
        Dim margenSupLabel As System.Windows.Forms.Label
        Dim margenDerLabel As System.Windows.Forms.Label
        Dim margenInfLabel As System.Windows.Forms.Label
        Dim TrackBar2Label As System.Windows.Forms.Label
        Dim TrackBar1Label As System.Windows.Forms.Label
        Dim numIntervaloRestBotonesLabel As System.Windows.Forms.Label
        Dim mensajesTicketsPosicionXLabel As System.Windows.Forms.Label
        Dim mensajesTicketsPosicionYLabel As System.Windows.Forms.Label
        Dim numTiempoEsperaPedirNumeroLabel As System.Windows.Forms.Label
        Dim txtPedirNumeroColorFondoLabel As System.Windows.Forms.Label
        Dim txtPedirNumeroColorTituloLabel As System.Windows.Forms.Label
        Dim txtPedirNumeroColorNumeroLabel As System.Windows.Forms.Label
        Dim txtPedirNumeroTituloTextoLabel As System.Windows.Forms.Label
        Me.Ds_config = New FilaVirtual_tickets.ds_config
        Me.Ds_cajeros = New FilaVirtual_tickets.ds_cajeros
        Me.MensajesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PersonasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Servicios1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OperacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BotonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PuestosBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServiciosBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MensajesTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.mensajesTableAdapter
        Me.PersonasTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.personasTableAdapter
        Me.PersonasTableAdapter1 = New FilaVirtual_tickets.ds_cajerosTableAdapters.personasTableAdapter
        Me.PuestosTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.puestosTableAdapter
        Me.ListacajerosdisponiblesTableAdapter = New FilaVirtual_tickets.ds_cajerosTableAdapters.listacajerosdisponiblesTableAdapter
        Me.ServiciosTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.serviciosTableAdapter
        Me.Servicios1TableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.servicios1TableAdapter
        Me.OperacionesTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.operacionesTableAdapter
        Me.BotonesTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.botonesTableAdapter
        Me.TableAdapterManager = New FilaVirtual_tickets.ds_configTableAdapters.TableAdapterManager
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.lbl_statusbar = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tab_generales = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        TamanoLabel = New System.Windows.Forms.Label
        tamTituloLabel = New System.Windows.Forms.Label
        Me.txtTitulo = New System.Windows.Forms.TextBox
        Me.tamTitulo = New System.Windows.Forms.NumericUpDown
        tamSubtituloLabel = New System.Windows.Forms.Label
        Me.txtSubtitulo = New System.Windows.Forms.TextBox
        Me.tamSubtitulo = New System.Windows.Forms.NumericUpDown
        tamServicioLabel = New System.Windows.Forms.Label
        Me.tamServicio = New System.Windows.Forms.NumericUpDown
        tamPrefijoTicketLabel = New System.Windows.Forms.Label
        Me.txt_nro = New System.Windows.Forms.TextBox
        Me.tamPrefijoTicket = New System.Windows.Forms.NumericUpDown
        tamNroTicketLabel = New System.Windows.Forms.Label
        Me.tamNroTicket = New System.Windows.Forms.NumericUpDown
        tamPrefijoFechaLabel = New System.Windows.Forms.Label
        Me.txt_fecha = New System.Windows.Forms.TextBox
        Me.tamPrefijoFecha = New System.Windows.Forms.NumericUpDown
        tamMensaje1Label = New System.Windows.Forms.Label
        Me.txt_mensaje1 = New System.Windows.Forms.TextBox
        Me.tamMensaje1 = New System.Windows.Forms.NumericUpDown
        tamMensaje2Label = New System.Windows.Forms.Label
        Me.txt_mensaje2 = New System.Windows.Forms.TextBox
        Me.tamMensaje2 = New System.Windows.Forms.NumericUpDown
        tamMensaje3Label = New System.Windows.Forms.Label
        Me.txt_mensaje3 = New System.Windows.Forms.TextBox
        Me.tamMensaje3 = New System.Windows.Forms.NumericUpDown
        tamMarcaLabel = New System.Windows.Forms.Label
        Me.txtMarcaLicencia = New System.Windows.Forms.TextBox
        Me.tamMarca = New System.Windows.Forms.NumericUpDown
        AlineacionLabel = New System.Windows.Forms.Label
        Me.radAlinearIzquierda = New System.Windows.Forms.RadioButton
        Me.radAlinearCentro = New System.Windows.Forms.RadioButton
        Me.radAlinearDerecha = New System.Windows.Forms.RadioButton
        numImprimirAnchoPaginaLabel = New System.Windows.Forms.Label
        Me.numImprimirAnchoPagina = New System.Windows.Forms.NumericUpDown
        numImprimirMargenHorizontalLabel = New System.Windows.Forms.Label
        Me.numImprimirMargenHorizontal = New System.Windows.Forms.NumericUpDown
        numImprimirMargenVerticalLabel = New System.Windows.Forms.Label
        Me.numImprimirMargenVertical = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.chkPrioridadHabilitar = New System.Windows.Forms.CheckBox
        numPrioridadRelacionLabel = New System.Windows.Forms.Label
        Me.numPrioridadRelacion = New System.Windows.Forms.NumericUpDown
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        txtpasswordLabel = New System.Windows.Forms.Label
        Me.txtpassword = New System.Windows.Forms.TextBox
        Me.checkpedirpassword = New System.Windows.Forms.CheckBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.chkTarjetaObligatorio = New System.Windows.Forms.CheckBox
        txtTarjetaMensajeLabel = New System.Windows.Forms.Label
        Me.txtTarjetaMensaje = New System.Windows.Forms.TextBox
        txtTarjetaIntervaloLabel = New System.Windows.Forms.Label
        Me.txtTarjetaIntervalo = New System.Windows.Forms.TextBox
        Me.chkTarjetaMostrarNombre = New System.Windows.Forms.CheckBox
        Me.chkTarjetaHabilitarStaff = New System.Windows.Forms.CheckBox
        txtTextoStaffLabel = New System.Windows.Forms.Label
        Me.txtTextoStaff = New System.Windows.Forms.TextBox
        Me.chkTarjetaSoloImprimirStaff = New System.Windows.Forms.CheckBox
        txtTarjetaIPLabel = New System.Windows.Forms.Label
        Me.txtTarjetaIP = New System.Windows.Forms.TextBox
        txtTarjetaPortLabel = New System.Windows.Forms.Label
        Me.txtTarjetaPort = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txt_conexion = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.tab_mensajes = New System.Windows.Forms.TabPage
        Me.MensajesDataGridView = New System.Windows.Forms.DataGridView
        NombreTextBoxLabel = New System.Windows.Forms.Label
        Me.NombreTextBox = New System.Windows.Forms.TextBox
        TextoTextBoxLabel = New System.Windows.Forms.Label
        Me.TextoTextBox = New System.Windows.Forms.TextBox
        ColorTextBoxLabel = New System.Windows.Forms.Label
        Me.ColorTextBox = New System.Windows.Forms.TextBox
        Me.btn_color = New System.Windows.Forms.Button
        OrdenTextBoxLabel = New System.Windows.Forms.Label
        Me.OrdenTextBox = New System.Windows.Forms.TextBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.EstadoCheckBox = New System.Windows.Forms.CheckBox
        Me.fontbutton = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.btnNvoMensaje = New System.Windows.Forms.Button
        Me.BtnGuardarMensaje = New System.Windows.Forms.Button
        Me.BtnElimMensaje = New System.Windows.Forms.Button
        Me.mensaje = New MarqueControl.Controls.SuperMarquee
        Me.tab_operadores = New System.Windows.Forms.TabPage
        Me.PersonasDataGridView = New System.Windows.Forms.DataGridView
        IdTextBox1Label = New System.Windows.Forms.Label
        Me.IdTextBox1 = New System.Windows.Forms.TextBox
        NombreTextBox2Label = New System.Windows.Forms.Label
        Me.NombreTextBox2 = New System.Windows.Forms.TextBox
        UsuarioTextBoxLabel = New System.Windows.Forms.Label
        Me.UsuarioTextBox = New System.Windows.Forms.TextBox
        PasswordTextBoxLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        RegistroLabel = New System.Windows.Forms.Label
        Me.RegistroDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.HabilitadoCheckBox = New System.Windows.Forms.CheckBox
        Me.LibreCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.BtnNvoOperador = New System.Windows.Forms.Button
        Me.BtnGuardOperador = New System.Windows.Forms.Button
        Me.BtnElimOperador = New System.Windows.Forms.Button
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        config_emergenteLabel = New System.Windows.Forms.Label
        Me.config_emergente = New System.Windows.Forms.NumericUpDown
        Me.config_solicitarDatoCliente = New System.Windows.Forms.CheckBox
        Me.configAutenticarWindows = New System.Windows.Forms.RadioButton
        Me.configAutenticarUsuarios = New System.Windows.Forms.RadioButton
        Me.configAutenticarRol = New System.Windows.Forms.CheckBox
        configRolLabel = New System.Windows.Forms.Label
        Me.configRol = New System.Windows.Forms.TextBox
        Me.tab_puestos = New System.Windows.Forms.TabPage
        Me.PuestosDataGridView = New System.Windows.Forms.DataGridView
        IdTextBoxLabel = New System.Windows.Forms.Label
        Me.IdTextBox = New System.Windows.Forms.TextBox
        NombreTextBox1Label = New System.Windows.Forms.Label
        Me.NombreTextBox1 = New System.Windows.Forms.TextBox
        Me.HabilitadaCheckBox = New System.Windows.Forms.CheckBox
        Me.Atender_prioridadCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.BtnNvoPuesto = New System.Windows.Forms.Button
        Me.BtnGuardarPuesto = New System.Windows.Forms.Button
        Me.BtnEliminarPuesto = New System.Windows.Forms.Button
        Me.tab_servicios = New System.Windows.Forms.TabPage
        Me.Servicios1DataGridView = New System.Windows.Forms.DataGridView
        IdTextBox2Label = New System.Windows.Forms.Label
        Me.IdTextBox2 = New System.Windows.Forms.TextBox
        DescripcionTextBoxLabel = New System.Windows.Forms.Label
        Me.DescripcionTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.BtnNvoServicio = New System.Windows.Forms.Button
        Me.BtnGuardaServicio = New System.Windows.Forms.Button
        Me.BtnElimServicio = New System.Windows.Forms.Button
        Me.tab_operaciones = New System.Windows.Forms.TabPage
        Me.OperacionesDataGridView = New System.Windows.Forms.DataGridView
        IdTextBox3Label = New System.Windows.Forms.Label
        Me.IdTextBox3 = New System.Windows.Forms.TextBox
        OperacionTextBoxLabel = New System.Windows.Forms.Label
        Me.OperacionTextBox = New System.Windows.Forms.TextBox
        Me.HabilitadoCheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.BtnNvoOperaciones = New System.Windows.Forms.Button
        Me.BtnGuardOperaciones = New System.Windows.Forms.Button
        Me.BtnElimOperaciones = New System.Windows.Forms.Button
        Me.tab_botones = New System.Windows.Forms.TabPage
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.botonesAddButton = New System.Windows.Forms.ToolStripButton
        Me.botonesGuardarBtn = New System.Windows.Forms.ToolStripButton
        Me.botonesEliminarBtn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.BotonesDataGridView = New System.Windows.Forms.DataGridView
        IdTextBox5Label = New System.Windows.Forms.Label
        Me.IdTextBox5 = New System.Windows.Forms.TextBox
        NombreTextBox3Label = New System.Windows.Forms.Label
        Me.NombreTextBox3 = New System.Windows.Forms.TextBox
        PrefijoTextBoxLabel = New System.Windows.Forms.Label
        Me.PrefijoTextBox = New System.Windows.Forms.TextBox
        TextoTextBox1Label = New System.Windows.Forms.Label
        Me.TextoTextBox1 = New System.Windows.Forms.TextBox
        ColorTextBox1Label = New System.Windows.Forms.Label
        Me.ColorTextBox1 = New System.Windows.Forms.TextBox
        Me.Button15 = New System.Windows.Forms.Button
        FondoTextBoxLabel = New System.Windows.Forms.Label
        Me.FondoTextBox = New System.Windows.Forms.TextBox
        Me.btnImagenBoton = New System.Windows.Forms.Button
        IdpadreTextBoxLabel = New System.Windows.Forms.Label
        Me.IdpadreTextBox = New System.Windows.Forms.TextBox
        ServicioTextBox1Label = New System.Windows.Forms.Label
        Me.ServicioTextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        IdpuestoTextBoxLabel = New System.Windows.Forms.Label
        Me.IdpuestoTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        OrdenNumericUpDownLabel = New System.Windows.Forms.Label
        Me.OrdenNumericUpDown = New System.Windows.Forms.NumericUpDown
        IdpantallaNumericUpDownLabel = New System.Windows.Forms.Label
        Me.IdpantallaNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.HabilitadoCheckBox2 = New System.Windows.Forms.CheckBox
        Me.PrioridadCheckBox = New System.Windows.Forms.CheckBox
        Me.TarjetaCheckBox = New System.Windows.Forms.CheckBox
        Me.PicBoton = New System.Windows.Forms.PictureBox
        Me.ta_disenoPantalla = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtFondoPantalla = New System.Windows.Forms.TextBox
        Me.btn_fondo = New System.Windows.Forms.Button
        Me.picFondoPantalla = New System.Windows.Forms.PictureBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.tickets_font = New System.Windows.Forms.Button
        Me.lblFuenteTickets = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        botonAnchoLabel = New System.Windows.Forms.Label
        Me.botonAncho = New System.Windows.Forms.TrackBar
        botonAltoLabel = New System.Windows.Forms.Label
        Me.botonAlto = New System.Windows.Forms.TrackBar
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        margenIzqLabel = New System.Windows.Forms.Label
        Me.margenIzq = New System.Windows.Forms.TrackBar
        margenSupLabel = New System.Windows.Forms.Label
        Me.margenSup = New System.Windows.Forms.TrackBar
        margenDerLabel = New System.Windows.Forms.Label
        Me.margenDer = New System.Windows.Forms.TrackBar
        margenInfLabel = New System.Windows.Forms.Label
        Me.margenInf = New System.Windows.Forms.TrackBar
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.ordenarBotonesHorizontal = New System.Windows.Forms.RadioButton
        Me.ordenarBotonesVertical = New System.Windows.Forms.RadioButton
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        TrackBar2Label = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        TrackBar1Label = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        numIntervaloRestBotonesLabel = New System.Windows.Forms.Label
        Me.numIntervaloRestBotones = New System.Windows.Forms.NumericUpDown
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        mensajesTicketsPosicionXLabel = New System.Windows.Forms.Label
        Me.mensajesTicketsPosicionX = New System.Windows.Forms.TrackBar
        mensajesTicketsPosicionYLabel = New System.Windows.Forms.Label
        Me.mensajesTicketsPosicionY = New System.Windows.Forms.TrackBar
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.chkPedirNumeroHabilitar = New System.Windows.Forms.CheckBox
        numTiempoEsperaPedirNumeroLabel = New System.Windows.Forms.Label
        Me.numTiempoEsperaPedirNumero = New System.Windows.Forms.NumericUpDown
        txtPedirNumeroColorFondoLabel = New System.Windows.Forms.Label
        Me.txtPedirNumeroColorFondo = New System.Windows.Forms.TextBox
        Me.btnPedirNumeroColorFondo = New System.Windows.Forms.Button
        txtPedirNumeroColorTituloLabel = New System.Windows.Forms.Label
        Me.txtPedirNumeroColorTitulo = New System.Windows.Forms.TextBox
        Me.btnPedirNumeroColorTitulo = New System.Windows.Forms.Button
        txtPedirNumeroColorNumeroLabel = New System.Windows.Forms.Label
        Me.txtPedirNumeroColorNumero = New System.Windows.Forms.TextBox
        Me.btnPedirNumeroColorNumero = New System.Windows.Forms.Button
        txtPedirNumeroTituloTextoLabel = New System.Windows.Forms.Label
        Me.txtPedirNumeroTituloTexto = New System.Windows.Forms.TextBox
        Me.btnPedirNumeroSeleccionarTituloFont = New System.Windows.Forms.Button
        Me.btnPedirNumeroNumeroFont = New System.Windows.Forms.Button
        CType(Me.Ds_config, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_cajeros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Servicios1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BotonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestosBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiciosBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamSubtitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamServicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamPrefijoTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamNroTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamPrefijoFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamMensaje1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamMensaje2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamMensaje3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImprimirAnchoPagina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImprimirMargenHorizontal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImprimirMargenVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPrioridadRelacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.config_emergente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Servicios1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacionesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BotonesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdenNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdpantallaNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFondoPantalla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.botonAncho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.botonAlto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.margenIzq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.margenSup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.margenDer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.margenInf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntervaloRestBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mensajesTicketsPosicionX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mensajesTicketsPosicionY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTiempoEsperaPedirNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tab_generales.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tab_mensajes.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.tab_operadores.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.tab_puestos.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.tab_servicios.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.tab_operaciones.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.tab_botones.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ta_disenoPantalla.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        '
        'Ds_config
        '
        Me.Ds_config.DataSetName = "ds_config"
        Me.Ds_config.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds_cajeros
        '
        Me.Ds_cajeros.DataSetName = "ds_cajeros"
        Me.Ds_cajeros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MensajesBindingSource
        '
        Me.MensajesBindingSource.DataMember = "mensajes"
        Me.MensajesBindingSource.DataSource = Me.Ds_config
        '
        'PersonasBindingSource
        '
        Me.PersonasBindingSource.DataMember = "personas"
        Me.PersonasBindingSource.DataSource = Me.Ds_config
        '
        'PuestosBindingSource
        '
        Me.PuestosBindingSource.DataMember = "puestos"
        Me.PuestosBindingSource.DataSource = Me.Ds_config
        '
        'Servicios1BindingSource
        '
        Me.Servicios1BindingSource.DataMember = "servicios1"
        Me.Servicios1BindingSource.DataSource = Me.Ds_config
        '
        'OperacionesBindingSource
        '
        Me.OperacionesBindingSource.DataMember = "operaciones"
        Me.OperacionesBindingSource.DataSource = Me.Ds_config
        '
        'BotonesBindingSource
        '
        Me.BotonesBindingSource.DataMember = "botones"
        Me.BotonesBindingSource.DataSource = Me.Ds_config
        '
        'PuestosBindingSource2
        '
        Me.PuestosBindingSource2.DataMember = "puestos"
        Me.PuestosBindingSource2.DataSource = Me.Ds_config
        '
        'ServiciosBindingSource3
        '
        Me.ServiciosBindingSource3.DataMember = "servicios"
        Me.ServiciosBindingSource3.DataSource = Me.Ds_config
        '
        'MensajesTableAdapter
        '
        Me.MensajesTableAdapter.ClearBeforeFill = True
        '
        'PersonasTableAdapter
        '
        Me.PersonasTableAdapter.ClearBeforeFill = True
        '
        'PersonasTableAdapter1
        '
        Me.PersonasTableAdapter1.ClearBeforeFill = True
        '
        'PuestosTableAdapter
        '
        Me.PuestosTableAdapter.ClearBeforeFill = True
        '
        'ListacajerosdisponiblesTableAdapter
        '
        Me.ListacajerosdisponiblesTableAdapter.ClearBeforeFill = True
        '
        'ServiciosTableAdapter
        '
        Me.ServiciosTableAdapter.ClearBeforeFill = True
        '
        'Servicios1TableAdapter
        '
        Me.Servicios1TableAdapter.ClearBeforeFill = True
        '
        'OperacionesTableAdapter
        '
        Me.OperacionesTableAdapter.ClearBeforeFill = True
        '
        'BotonesTableAdapter
        '
        Me.BotonesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.botonesTableAdapter = Me.BotonesTableAdapter
        Me.TableAdapterManager.mensajesTableAdapter = Me.MensajesTableAdapter
        Me.TableAdapterManager.operacionesTableAdapter = Me.OperacionesTableAdapter
        Me.TableAdapterManager.personasTableAdapter = Me.PersonasTableAdapter
        Me.TableAdapterManager.puestosTableAdapter = Me.PuestosTableAdapter
        Me.TableAdapterManager.servicios1TableAdapter = Me.Servicios1TableAdapter
        Me.TableAdapterManager.serviciosTableAdapter = Me.ServiciosTableAdapter
        Me.TableAdapterManager.UpdateOrder = FilaVirtual_tickets.ds_configTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ColorDialog1
        '
        '
        'FontDialog1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Imágenes|*.jpg;*.jpeg;*.png;*.bmp;*.gif|Todos|*.*"
        '
        'OpenFileDialog2
        '
        '
        'ToolTip1
        '
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.BindingSource = Me.MensajesBindingSource
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.DeleteItem = Nothing
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator.Size = New System.Drawing.Size(880, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.lbl_statusbar, Me.ToolStripSplitButton1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 606)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(880, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Text = "Conexión"
        Me.ToolStripDropDownButton1.ToolTipText = "Cambiar la conexión a la base de datos"
        '
        'lbl_statusbar
        '
        Me.lbl_statusbar.Name = "lbl_statusbar"
        Me.lbl_statusbar.Spring = True
        Me.lbl_statusbar.Text = ""
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Text = "Logs"
        Me.ToolStripSplitButton1.ToolTipText = "Abrir la carpeta de logs"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tab_generales)
        Me.TabControl1.Controls.Add(Me.tab_mensajes)
        Me.TabControl1.Controls.Add(Me.tab_operadores)
        Me.TabControl1.Controls.Add(Me.tab_puestos)
        Me.TabControl1.Controls.Add(Me.tab_servicios)
        Me.TabControl1.Controls.Add(Me.tab_operaciones)
        Me.TabControl1.Controls.Add(Me.tab_botones)
        Me.TabControl1.Controls.Add(Me.ta_disenoPantalla)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 2
        '
        'tab_generales
        '
        Me.tab_generales.Controls.Add(Me.GroupBox6)
        Me.tab_generales.Controls.Add(Me.GroupBox8)
        Me.tab_generales.Controls.Add(Me.GroupBox14)
        Me.tab_generales.Controls.Add(Me.GroupBox23)
        Me.tab_generales.Controls.Add(Me.GroupBox3)
        Me.tab_generales.Location = New System.Drawing.Point(4, 22)
        Me.tab_generales.Name = "tab_generales"
        Me.tab_generales.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_generales.Size = New System.Drawing.Size(872, 554)
        Me.tab_generales.TabIndex = 3
        Me.tab_generales.Text = "Generales"
        Me.tab_generales.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(TamanoLabel)
        Me.GroupBox6.Controls.Add(tamTituloLabel)
        Me.GroupBox6.Controls.Add(Me.txtTitulo)
        Me.GroupBox6.Controls.Add(Me.tamTitulo)
        Me.GroupBox6.Controls.Add(tamSubtituloLabel)
        Me.GroupBox6.Controls.Add(Me.txtSubtitulo)
        Me.GroupBox6.Controls.Add(Me.tamSubtitulo)
        Me.GroupBox6.Controls.Add(tamServicioLabel)
        Me.GroupBox6.Controls.Add(Me.tamServicio)
        Me.GroupBox6.Controls.Add(tamPrefijoTicketLabel)
        Me.GroupBox6.Controls.Add(Me.txt_nro)
        Me.GroupBox6.Controls.Add(Me.tamPrefijoTicket)
        Me.GroupBox6.Controls.Add(tamNroTicketLabel)
        Me.GroupBox6.Controls.Add(Me.tamNroTicket)
        Me.GroupBox6.Controls.Add(tamPrefijoFechaLabel)
        Me.GroupBox6.Controls.Add(Me.txt_fecha)
        Me.GroupBox6.Controls.Add(Me.tamPrefijoFecha)
        Me.GroupBox6.Controls.Add(tamMensaje1Label)
        Me.GroupBox6.Controls.Add(Me.txt_mensaje1)
        Me.GroupBox6.Controls.Add(Me.tamMensaje1)
        Me.GroupBox6.Controls.Add(tamMensaje2Label)
        Me.GroupBox6.Controls.Add(Me.txt_mensaje2)
        Me.GroupBox6.Controls.Add(Me.tamMensaje2)
        Me.GroupBox6.Controls.Add(tamMensaje3Label)
        Me.GroupBox6.Controls.Add(Me.txt_mensaje3)
        Me.GroupBox6.Controls.Add(Me.tamMensaje3)
        Me.GroupBox6.Controls.Add(tamMarcaLabel)
        Me.GroupBox6.Controls.Add(Me.txtMarcaLicencia)
        Me.GroupBox6.Controls.Add(Me.tamMarca)
        Me.GroupBox6.Controls.Add(AlineacionLabel)
        Me.GroupBox6.Controls.Add(Me.radAlinearIzquierda)
        Me.GroupBox6.Controls.Add(Me.radAlinearCentro)
        Me.GroupBox6.Controls.Add(Me.radAlinearDerecha)
        Me.GroupBox6.Controls.Add(numImprimirAnchoPaginaLabel)
        Me.GroupBox6.Controls.Add(Me.numImprimirAnchoPagina)
        Me.GroupBox6.Controls.Add(numImprimirMargenHorizontalLabel)
        Me.GroupBox6.Controls.Add(Me.numImprimirMargenHorizontal)
        Me.GroupBox6.Controls.Add(numImprimirMargenVerticalLabel)
        Me.GroupBox6.Controls.Add(Me.numImprimirMargenVertical)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(430, 400)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Impresión del ticket"
        '
        'TamanoLabel
        '
        TamanoLabel.AutoSize = True
        TamanoLabel.Location = New System.Drawing.Point(370, 17)
        TamanoLabel.Name = "TamanoLabel"
        TamanoLabel.TabIndex = 5
        TamanoLabel.Text = "Tamaño"
        '
        'tamTituloLabel
        '
        tamTituloLabel.AutoSize = True
        tamTituloLabel.Location = New System.Drawing.Point(8, 37)
        tamTituloLabel.Name = "tamTituloLabel"
        tamTituloLabel.TabIndex = 6
        tamTituloLabel.Text = "Título"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New System.Drawing.Point(110, 34)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(250, 20)
        Me.txtTitulo.TabIndex = 7
        '
        'tamTitulo
        '
        Me.tamTitulo.Location = New System.Drawing.Point(370, 34)
        Me.tamTitulo.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamTitulo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamTitulo.Name = "tamTitulo"
        Me.tamTitulo.Size = New System.Drawing.Size(50, 20)
        Me.tamTitulo.TabIndex = 8
        '
        'tamSubtituloLabel
        '
        tamSubtituloLabel.AutoSize = True
        tamSubtituloLabel.Location = New System.Drawing.Point(8, 63)
        tamSubtituloLabel.Name = "tamSubtituloLabel"
        tamSubtituloLabel.TabIndex = 9
        tamSubtituloLabel.Text = "Subtítulo"
        '
        'txtSubtitulo
        '
        Me.txtSubtitulo.Location = New System.Drawing.Point(110, 60)
        Me.txtSubtitulo.Name = "txtSubtitulo"
        Me.txtSubtitulo.Size = New System.Drawing.Size(250, 20)
        Me.txtSubtitulo.TabIndex = 10
        '
        'tamSubtitulo
        '
        Me.tamSubtitulo.Location = New System.Drawing.Point(370, 60)
        Me.tamSubtitulo.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamSubtitulo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamSubtitulo.Name = "tamSubtitulo"
        Me.tamSubtitulo.Size = New System.Drawing.Size(50, 20)
        Me.tamSubtitulo.TabIndex = 11
        '
        'tamServicioLabel
        '
        tamServicioLabel.AutoSize = True
        tamServicioLabel.Location = New System.Drawing.Point(8, 89)
        tamServicioLabel.Name = "tamServicioLabel"
        tamServicioLabel.TabIndex = 12
        tamServicioLabel.Text = "Servicio"
        '
        'tamServicio
        '
        Me.tamServicio.Location = New System.Drawing.Point(370, 86)
        Me.tamServicio.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamServicio.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamServicio.Name = "tamServicio"
        Me.tamServicio.Size = New System.Drawing.Size(50, 20)
        Me.tamServicio.TabIndex = 13
        '
        'tamPrefijoTicketLabel
        '
        tamPrefijoTicketLabel.AutoSize = True
        tamPrefijoTicketLabel.Location = New System.Drawing.Point(8, 115)
        tamPrefijoTicketLabel.Name = "tamPrefijoTicketLabel"
        tamPrefijoTicketLabel.TabIndex = 14
        tamPrefijoTicketLabel.Text = "Prefijo número"
        '
        'txt_nro
        '
        Me.txt_nro.Location = New System.Drawing.Point(110, 112)
        Me.txt_nro.Name = "txt_nro"
        Me.txt_nro.Size = New System.Drawing.Size(250, 20)
        Me.txt_nro.TabIndex = 15
        '
        'tamPrefijoTicket
        '
        Me.tamPrefijoTicket.Location = New System.Drawing.Point(370, 112)
        Me.tamPrefijoTicket.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamPrefijoTicket.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamPrefijoTicket.Name = "tamPrefijoTicket"
        Me.tamPrefijoTicket.Size = New System.Drawing.Size(50, 20)
        Me.tamPrefijoTicket.TabIndex = 16
        '
        'tamNroTicketLabel
        '
        tamNroTicketLabel.AutoSize = True
        tamNroTicketLabel.Location = New System.Drawing.Point(8, 141)
        tamNroTicketLabel.Name = "tamNroTicketLabel"
        tamNroTicketLabel.TabIndex = 17
        tamNroTicketLabel.Text = "Número"
        '
        'tamNroTicket
        '
        Me.tamNroTicket.Location = New System.Drawing.Point(370, 138)
        Me.tamNroTicket.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamNroTicket.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamNroTicket.Name = "tamNroTicket"
        Me.tamNroTicket.Size = New System.Drawing.Size(50, 20)
        Me.tamNroTicket.TabIndex = 18
        '
        'tamPrefijoFechaLabel
        '
        tamPrefijoFechaLabel.AutoSize = True
        tamPrefijoFechaLabel.Location = New System.Drawing.Point(8, 167)
        tamPrefijoFechaLabel.Name = "tamPrefijoFechaLabel"
        tamPrefijoFechaLabel.TabIndex = 19
        tamPrefijoFechaLabel.Text = "Prefijo fecha"
        '
        'txt_fecha
        '
        Me.txt_fecha.Location = New System.Drawing.Point(110, 164)
        Me.txt_fecha.Name = "txt_fecha"
        Me.txt_fecha.Size = New System.Drawing.Size(250, 20)
        Me.txt_fecha.TabIndex = 20
        '
        'tamPrefijoFecha
        '
        Me.tamPrefijoFecha.Location = New System.Drawing.Point(370, 164)
        Me.tamPrefijoFecha.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamPrefijoFecha.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamPrefijoFecha.Name = "tamPrefijoFecha"
        Me.tamPrefijoFecha.Size = New System.Drawing.Size(50, 20)
        Me.tamPrefijoFecha.TabIndex = 21
        '
        'tamMensaje1Label
        '
        tamMensaje1Label.AutoSize = True
        tamMensaje1Label.Location = New System.Drawing.Point(8, 193)
        tamMensaje1Label.Name = "tamMensaje1Label"
        tamMensaje1Label.TabIndex = 22
        tamMensaje1Label.Text = "Mensaje 1"
        '
        'txt_mensaje1
        '
        Me.txt_mensaje1.Location = New System.Drawing.Point(110, 190)
        Me.txt_mensaje1.Name = "txt_mensaje1"
        Me.txt_mensaje1.Size = New System.Drawing.Size(250, 20)
        Me.txt_mensaje1.TabIndex = 23
        '
        'tamMensaje1
        '
        Me.tamMensaje1.Location = New System.Drawing.Point(370, 190)
        Me.tamMensaje1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamMensaje1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamMensaje1.Name = "tamMensaje1"
        Me.tamMensaje1.Size = New System.Drawing.Size(50, 20)
        Me.tamMensaje1.TabIndex = 24
        '
        'tamMensaje2Label
        '
        tamMensaje2Label.AutoSize = True
        tamMensaje2Label.Location = New System.Drawing.Point(8, 219)
        tamMensaje2Label.Name = "tamMensaje2Label"
        tamMensaje2Label.TabIndex = 25
        tamMensaje2Label.Text = "Mensaje 2"
        '
        'txt_mensaje2
        '
        Me.txt_mensaje2.Location = New System.Drawing.Point(110, 216)
        Me.txt_mensaje2.Name = "txt_mensaje2"
        Me.txt_mensaje2.Size = New System.Drawing.Size(250, 20)
        Me.txt_mensaje2.TabIndex = 26
        '
        'tamMensaje2
        '
        Me.tamMensaje2.Location = New System.Drawing.Point(370, 216)
        Me.tamMensaje2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamMensaje2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamMensaje2.Name = "tamMensaje2"
        Me.tamMensaje2.Size = New System.Drawing.Size(50, 20)
        Me.tamMensaje2.TabIndex = 27
        '
        'tamMensaje3Label
        '
        tamMensaje3Label.AutoSize = True
        tamMensaje3Label.Location = New System.Drawing.Point(8, 245)
        tamMensaje3Label.Name = "tamMensaje3Label"
        tamMensaje3Label.TabIndex = 28
        tamMensaje3Label.Text = "Mensaje 3"
        '
        'txt_mensaje3
        '
        Me.txt_mensaje3.Location = New System.Drawing.Point(110, 242)
        Me.txt_mensaje3.Name = "txt_mensaje3"
        Me.txt_mensaje3.Size = New System.Drawing.Size(250, 20)
        Me.txt_mensaje3.TabIndex = 29
        '
        'tamMensaje3
        '
        Me.tamMensaje3.Location = New System.Drawing.Point(370, 242)
        Me.tamMensaje3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamMensaje3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamMensaje3.Name = "tamMensaje3"
        Me.tamMensaje3.Size = New System.Drawing.Size(50, 20)
        Me.tamMensaje3.TabIndex = 30
        '
        'tamMarcaLabel
        '
        tamMarcaLabel.AutoSize = True
        tamMarcaLabel.Location = New System.Drawing.Point(8, 271)
        tamMarcaLabel.Name = "tamMarcaLabel"
        tamMarcaLabel.TabIndex = 31
        tamMarcaLabel.Text = "Marca"
        '
        'txtMarcaLicencia
        '
        Me.txtMarcaLicencia.Location = New System.Drawing.Point(110, 268)
        Me.txtMarcaLicencia.Name = "txtMarcaLicencia"
        Me.txtMarcaLicencia.Size = New System.Drawing.Size(250, 20)
        Me.txtMarcaLicencia.TabIndex = 32
        '
        'tamMarca
        '
        Me.tamMarca.Location = New System.Drawing.Point(370, 268)
        Me.tamMarca.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.tamMarca.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tamMarca.Name = "tamMarca"
        Me.tamMarca.Size = New System.Drawing.Size(50, 20)
        Me.tamMarca.TabIndex = 33
        '
        'AlineacionLabel
        '
        AlineacionLabel.AutoSize = True
        AlineacionLabel.Location = New System.Drawing.Point(8, 297)
        AlineacionLabel.Name = "AlineacionLabel"
        AlineacionLabel.TabIndex = 34
        AlineacionLabel.Text = "Alineación"
        '
        'radAlinearIzquierda
        '
        Me.radAlinearIzquierda.Location = New System.Drawing.Point(110, 294)
        Me.radAlinearIzquierda.Name = "radAlinearIzquierda"
        Me.radAlinearIzquierda.Size = New System.Drawing.Size(85, 17)
        Me.radAlinearIzquierda.TabIndex = 35
        Me.radAlinearIzquierda.Text = "Izquierda"
        Me.radAlinearIzquierda.UseVisualStyleBackColor = True
        '
        'radAlinearCentro
        '
        Me.radAlinearCentro.Location = New System.Drawing.Point(200, 294)
        Me.radAlinearCentro.Name = "radAlinearCentro"
        Me.radAlinearCentro.Size = New System.Drawing.Size(85, 17)
        Me.radAlinearCentro.TabIndex = 36
        Me.radAlinearCentro.Text = "Centro"
        Me.radAlinearCentro.UseVisualStyleBackColor = True
        '
        'radAlinearDerecha
        '
        Me.radAlinearDerecha.Location = New System.Drawing.Point(290, 294)
        Me.radAlinearDerecha.Name = "radAlinearDerecha"
        Me.radAlinearDerecha.Size = New System.Drawing.Size(85, 17)
        Me.radAlinearDerecha.TabIndex = 37
        Me.radAlinearDerecha.Text = "Derecha"
        Me.radAlinearDerecha.UseVisualStyleBackColor = True
        '
        'numImprimirAnchoPaginaLabel
        '
        numImprimirAnchoPaginaLabel.AutoSize = True
        numImprimirAnchoPaginaLabel.Location = New System.Drawing.Point(8, 323)
        numImprimirAnchoPaginaLabel.Name = "numImprimirAnchoPaginaLabel"
        numImprimirAnchoPaginaLabel.TabIndex = 38
        numImprimirAnchoPaginaLabel.Text = "Ancho de página"
        '
        'numImprimirAnchoPagina
        '
        Me.numImprimirAnchoPagina.Location = New System.Drawing.Point(160, 320)
        Me.numImprimirAnchoPagina.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numImprimirAnchoPagina.Name = "numImprimirAnchoPagina"
        Me.numImprimirAnchoPagina.Size = New System.Drawing.Size(60, 20)
        Me.numImprimirAnchoPagina.TabIndex = 39
        '
        'numImprimirMargenHorizontalLabel
        '
        numImprimirMargenHorizontalLabel.AutoSize = True
        numImprimirMargenHorizontalLabel.Location = New System.Drawing.Point(8, 349)
        numImprimirMargenHorizontalLabel.Name = "numImprimirMargenHorizontalLabel"
        numImprimirMargenHorizontalLabel.TabIndex = 40
        numImprimirMargenHorizontalLabel.Text = "Margen horizontal"
        '
        'numImprimirMargenHorizontal
        '
        Me.numImprimirMargenHorizontal.Location = New System.Drawing.Point(160, 346)
        Me.numImprimirMargenHorizontal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numImprimirMargenHorizontal.Name = "numImprimirMargenHorizontal"
        Me.numImprimirMargenHorizontal.Size = New System.Drawing.Size(60, 20)
        Me.numImprimirMargenHorizontal.TabIndex = 41
        '
        'numImprimirMargenVerticalLabel
        '
        numImprimirMargenVerticalLabel.AutoSize = True
        numImprimirMargenVerticalLabel.Location = New System.Drawing.Point(8, 375)
        numImprimirMargenVerticalLabel.Name = "numImprimirMargenVerticalLabel"
        numImprimirMargenVerticalLabel.TabIndex = 42
        numImprimirMargenVerticalLabel.Text = "Margen vertical"
        '
        'numImprimirMargenVertical
        '
        Me.numImprimirMargenVertical.Location = New System.Drawing.Point(160, 372)
        Me.numImprimirMargenVertical.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numImprimirMargenVertical.Name = "numImprimirMargenVertical"
        Me.numImprimirMargenVertical.Size = New System.Drawing.Size(60, 20)
        Me.numImprimirMargenVertical.TabIndex = 43
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkPrioridadHabilitar)
        Me.GroupBox8.Controls.Add(numPrioridadRelacionLabel)
        Me.GroupBox8.Controls.Add(Me.numPrioridadRelacion)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 412)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(430, 50)
        Me.GroupBox8.TabIndex = 44
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Prioridad"
        '
        'chkPrioridadHabilitar
        '
        Me.chkPrioridadHabilitar.AutoSize = True
        Me.chkPrioridadHabilitar.Location = New System.Drawing.Point(8, 20)
        Me.chkPrioridadHabilitar.Name = "chkPrioridadHabilitar"
        Me.chkPrioridadHabilitar.TabIndex = 45
        Me.chkPrioridadHabilitar.Text = "Habilitar prioridad"
        Me.chkPrioridadHabilitar.UseVisualStyleBackColor = True
        '
        'numPrioridadRelacionLabel
        '
        numPrioridadRelacionLabel.AutoSize = True
        numPrioridadRelacionLabel.Location = New System.Drawing.Point(230, 21)
        numPrioridadRelacionLabel.Name = "numPrioridadRelacionLabel"
        numPrioridadRelacionLabel.TabIndex = 46
        numPrioridadRelacionLabel.Text = "Relación"
        '
        'numPrioridadRelacion
        '
        Me.numPrioridadRelacion.Location = New System.Drawing.Point(300, 18)
        Me.numPrioridadRelacion.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numPrioridadRelacion.Name = "numPrioridadRelacion"
        Me.numPrioridadRelacion.Size = New System.Drawing.Size(60, 20)
        Me.numPrioridadRelacion.TabIndex = 47
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(txtpasswordLabel)
        Me.GroupBox14.Controls.Add(Me.txtpassword)
        Me.GroupBox14.Controls.Add(Me.checkpedirpassword)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 468)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(430, 50)
        Me.GroupBox14.TabIndex = 48
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Administrador"
        '
        'txtpasswordLabel
        '
        txtpasswordLabel.AutoSize = True
        txtpasswordLabel.Location = New System.Drawing.Point(8, 21)
        txtpasswordLabel.Name = "txtpasswordLabel"
        txtpasswordLabel.TabIndex = 49
        txtpasswordLabel.Text = "Contraseña"
        '
        'txtpassword
        '
        Me.txtpassword.Location = New System.Drawing.Point(80, 18)
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.Size = New System.Drawing.Size(150, 20)
        Me.txtpassword.TabIndex = 50
        Me.txtpassword.UseSystemPasswordChar = True
        '
        'checkpedirpassword
        '
        Me.checkpedirpassword.AutoSize = True
        Me.checkpedirpassword.Location = New System.Drawing.Point(245, 20)
        Me.checkpedirpassword.Name = "checkpedirpassword"
        Me.checkpedirpassword.TabIndex = 51
        Me.checkpedirpassword.Text = "Pedir contraseña"
        Me.checkpedirpassword.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.chkTarjetaObligatorio)
        Me.GroupBox23.Controls.Add(txtTarjetaMensajeLabel)
        Me.GroupBox23.Controls.Add(Me.txtTarjetaMensaje)
        Me.GroupBox23.Controls.Add(txtTarjetaIntervaloLabel)
        Me.GroupBox23.Controls.Add(Me.txtTarjetaIntervalo)
        Me.GroupBox23.Controls.Add(Me.chkTarjetaMostrarNombre)
        Me.GroupBox23.Controls.Add(Me.chkTarjetaHabilitarStaff)
        Me.GroupBox23.Controls.Add(txtTextoStaffLabel)
        Me.GroupBox23.Controls.Add(Me.txtTextoStaff)
        Me.GroupBox23.Controls.Add(Me.chkTarjetaSoloImprimirStaff)
        Me.GroupBox23.Controls.Add(txtTarjetaIPLabel)
        Me.GroupBox23.Controls.Add(Me.txtTarjetaIP)
        Me.GroupBox23.Controls.Add(txtTarjetaPortLabel)
        Me.GroupBox23.Controls.Add(Me.txtTarjetaPort)
        Me.GroupBox23.Location = New System.Drawing.Point(446, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(420, 270)
        Me.GroupBox23.TabIndex = 52
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Tarjeta"
        '
        'chkTarjetaObligatorio
        '
        Me.chkTarjetaObligatorio.AutoSize = True
        Me.chkTarjetaObligatorio.Location = New System.Drawing.Point(8, 20)
        Me.chkTarjetaObligatorio.Name = "chkTarjetaObligatorio"
        Me.chkTarjetaObligatorio.TabIndex = 53
        Me.chkTarjetaObligatorio.Text = "Tarjeta obligatoria"
        Me.chkTarjetaObligatorio.UseVisualStyleBackColor = True
        '
        'txtTarjetaMensajeLabel
        '
        txtTarjetaMensajeLabel.AutoSize = True
        txtTarjetaMensajeLabel.Location = New System.Drawing.Point(8, 47)
        txtTarjetaMensajeLabel.Name = "txtTarjetaMensajeLabel"
        txtTarjetaMensajeLabel.TabIndex = 54
        txtTarjetaMensajeLabel.Text = "Mensaje"
        '
        'txtTarjetaMensaje
        '
        Me.txtTarjetaMensaje.Location = New System.Drawing.Point(130, 44)
        Me.txtTarjetaMensaje.Name = "txtTarjetaMensaje"
        Me.txtTarjetaMensaje.Size = New System.Drawing.Size(280, 20)
        Me.txtTarjetaMensaje.TabIndex = 55
        '
        'txtTarjetaIntervaloLabel
        '
        txtTarjetaIntervaloLabel.AutoSize = True
        txtTarjetaIntervaloLabel.Location = New System.Drawing.Point(8, 73)
        txtTarjetaIntervaloLabel.Name = "txtTarjetaIntervaloLabel"
        txtTarjetaIntervaloLabel.TabIndex = 56
        txtTarjetaIntervaloLabel.Text = "Intervalo de lectura"
        '
        'txtTarjetaIntervalo
        '
        Me.txtTarjetaIntervalo.Location = New System.Drawing.Point(130, 70)
        Me.txtTarjetaIntervalo.Name = "txtTarjetaIntervalo"
        Me.txtTarjetaIntervalo.Size = New System.Drawing.Size(60, 20)
        Me.txtTarjetaIntervalo.TabIndex = 57
        '
        'chkTarjetaMostrarNombre
        '
        Me.chkTarjetaMostrarNombre.AutoSize = True
        Me.chkTarjetaMostrarNombre.Location = New System.Drawing.Point(8, 98)
        Me.chkTarjetaMostrarNombre.Name = "chkTarjetaMostrarNombre"
        Me.chkTarjetaMostrarNombre.TabIndex = 58
        Me.chkTarjetaMostrarNombre.Text = "Mostrar el nombre"
        Me.chkTarjetaMostrarNombre.UseVisualStyleBackColor = True
        '
        'chkTarjetaHabilitarStaff
        '
        Me.chkTarjetaHabilitarStaff.AutoSize = True
        Me.chkTarjetaHabilitarStaff.Location = New System.Drawing.Point(8, 122)
        Me.chkTarjetaHabilitarStaff.Name = "chkTarjetaHabilitarStaff"
        Me.chkTarjetaHabilitarStaff.TabIndex = 59
        Me.chkTarjetaHabilitarStaff.Text = "Habilitar staff"
        Me.chkTarjetaHabilitarStaff.UseVisualStyleBackColor = True
        '
        'txtTextoStaffLabel
        '
        txtTextoStaffLabel.AutoSize = True
        txtTextoStaffLabel.Location = New System.Drawing.Point(8, 149)
        txtTextoStaffLabel.Name = "txtTextoStaffLabel"
        txtTextoStaffLabel.TabIndex = 60
        txtTextoStaffLabel.Text = "Identificador staff"
        '
        'txtTextoStaff
        '
        Me.txtTextoStaff.Location = New System.Drawing.Point(130, 146)
        Me.txtTextoStaff.Name = "txtTextoStaff"
        Me.txtTextoStaff.Size = New System.Drawing.Size(150, 20)
        Me.txtTextoStaff.TabIndex = 61
        '
        'chkTarjetaSoloImprimirStaff
        '
        Me.chkTarjetaSoloImprimirStaff.AutoSize = True
        Me.chkTarjetaSoloImprimirStaff.Location = New System.Drawing.Point(8, 174)
        Me.chkTarjetaSoloImprimirStaff.Name = "chkTarjetaSoloImprimirStaff"
        Me.chkTarjetaSoloImprimirStaff.TabIndex = 62
        Me.chkTarjetaSoloImprimirStaff.Text = "Solo imprimir staff"
        Me.chkTarjetaSoloImprimirStaff.UseVisualStyleBackColor = True
        '
        'txtTarjetaIPLabel
        '
        txtTarjetaIPLabel.AutoSize = True
        txtTarjetaIPLabel.Location = New System.Drawing.Point(8, 203)
        txtTarjetaIPLabel.Name = "txtTarjetaIPLabel"
        txtTarjetaIPLabel.TabIndex = 63
        txtTarjetaIPLabel.Text = "IP del lector"
        '
        'txtTarjetaIP
        '
        Me.txtTarjetaIP.Location = New System.Drawing.Point(130, 200)
        Me.txtTarjetaIP.Name = "txtTarjetaIP"
        Me.txtTarjetaIP.Size = New System.Drawing.Size(150, 20)
        Me.txtTarjetaIP.TabIndex = 64
        '
        'txtTarjetaPortLabel
        '
        txtTarjetaPortLabel.AutoSize = True
        txtTarjetaPortLabel.Location = New System.Drawing.Point(8, 229)
        txtTarjetaPortLabel.Name = "txtTarjetaPortLabel"
        txtTarjetaPortLabel.TabIndex = 65
        txtTarjetaPortLabel.Text = "Puerto"
        '
        'txtTarjetaPort
        '
        Me.txtTarjetaPort.Location = New System.Drawing.Point(130, 226)
        Me.txtTarjetaPort.Name = "txtTarjetaPort"
        Me.txtTarjetaPort.Size = New System.Drawing.Size(60, 20)
        Me.txtTarjetaPort.TabIndex = 66
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txt_conexion)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Location = New System.Drawing.Point(446, 282)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(420, 80)
        Me.GroupBox3.TabIndex = 67
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Base de datos"
        '
        'txt_conexion
        '
        Me.txt_conexion.Location = New System.Drawing.Point(8, 20)
        Me.txt_conexion.Name = "txt_conexion"
        Me.txt_conexion.ReadOnly = True
        Me.txt_conexion.Size = New System.Drawing.Size(404, 20)
        Me.txt_conexion.TabIndex = 68
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(8, 46)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 23)
        Me.Button3.TabIndex = 69
        Me.Button3.Text = "Reiniciar contadores de hoy"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'tab_mensajes
        '
        Me.tab_mensajes.Controls.Add(Me.MensajesDataGridView)
        Me.tab_mensajes.Controls.Add(NombreTextBoxLabel)
        Me.tab_mensajes.Controls.Add(Me.NombreTextBox)
        Me.tab_mensajes.Controls.Add(TextoTextBoxLabel)
        Me.tab_mensajes.Controls.Add(Me.TextoTextBox)
        Me.tab_mensajes.Controls.Add(ColorTextBoxLabel)
        Me.tab_mensajes.Controls.Add(Me.ColorTextBox)
        Me.tab_mensajes.Controls.Add(Me.btn_color)
        Me.tab_mensajes.Controls.Add(OrdenTextBoxLabel)
        Me.tab_mensajes.Controls.Add(Me.OrdenTextBox)
        Me.tab_mensajes.Controls.Add(Me.NumericUpDown1)
        Me.tab_mensajes.Controls.Add(Me.EstadoCheckBox)
        Me.tab_mensajes.Controls.Add(Me.fontbutton)
        Me.tab_mensajes.Controls.Add(Me.GroupBox9)
        Me.tab_mensajes.Controls.Add(Me.mensaje)
        Me.tab_mensajes.Location = New System.Drawing.Point(4, 22)
        Me.tab_mensajes.Name = "tab_mensajes"
        Me.tab_mensajes.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_mensajes.Size = New System.Drawing.Size(872, 554)
        Me.tab_mensajes.TabIndex = 70
        Me.tab_mensajes.Text = "Mensajes"
        Me.tab_mensajes.UseVisualStyleBackColor = True
        '
        'MensajesDataGridView
        '
        Me.MensajesDataGridView.AllowUserToAddRows = False
        Me.MensajesDataGridView.AutoGenerateColumns = True
        Me.MensajesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MensajesDataGridView.DataSource = Me.MensajesBindingSource
        Me.MensajesDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.MensajesDataGridView.Name = "MensajesDataGridView"
        Me.MensajesDataGridView.ReadOnly = True
        Me.MensajesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MensajesDataGridView.Size = New System.Drawing.Size(430, 400)
        Me.MensajesDataGridView.TabIndex = 71
        '
        'NombreTextBoxLabel
        '
        NombreTextBoxLabel.AutoSize = True
        NombreTextBoxLabel.Location = New System.Drawing.Point(446, 9)
        NombreTextBoxLabel.Name = "NombreTextBoxLabel"
        NombreTextBoxLabel.TabIndex = 72
        NombreTextBoxLabel.Text = "Nombre"
        '
        'NombreTextBox
        '
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "nombre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NombreTextBox.Location = New System.Drawing.Point(550, 6)
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(300, 20)
        Me.NombreTextBox.TabIndex = 73
        '
        'TextoTextBoxLabel
        '
        TextoTextBoxLabel.AutoSize = True
        TextoTextBoxLabel.Location = New System.Drawing.Point(446, 35)
        TextoTextBoxLabel.Name = "TextoTextBoxLabel"
        TextoTextBoxLabel.TabIndex = 74
        TextoTextBoxLabel.Text = "Texto"
        '
        'TextoTextBox
        '
        Me.TextoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "texto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextoTextBox.Location = New System.Drawing.Point(550, 32)
        Me.TextoTextBox.Name = "TextoTextBox"
        Me.TextoTextBox.Size = New System.Drawing.Size(300, 20)
        Me.TextoTextBox.TabIndex = 75
        '
        'ColorTextBoxLabel
        '
        ColorTextBoxLabel.AutoSize = True
        ColorTextBoxLabel.Location = New System.Drawing.Point(446, 61)
        ColorTextBoxLabel.Name = "ColorTextBoxLabel"
        ColorTextBoxLabel.TabIndex = 76
        ColorTextBoxLabel.Text = "Color"
        '
        'ColorTextBox
        '
        Me.ColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ColorTextBox.Location = New System.Drawing.Point(550, 58)
        Me.ColorTextBox.Name = "ColorTextBox"
        Me.ColorTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ColorTextBox.TabIndex = 77
        '
        'btn_color
        '
        Me.btn_color.Location = New System.Drawing.Point(706, 57)
        Me.btn_color.Name = "btn_color"
        Me.btn_color.Size = New System.Drawing.Size(30, 23)
        Me.btn_color.TabIndex = 78
        Me.btn_color.Text = "..."
        Me.btn_color.UseVisualStyleBackColor = True
        '
        'OrdenTextBoxLabel
        '
        OrdenTextBoxLabel.AutoSize = True
        OrdenTextBoxLabel.Location = New System.Drawing.Point(446, 87)
        OrdenTextBoxLabel.Name = "OrdenTextBoxLabel"
        OrdenTextBoxLabel.TabIndex = 79
        OrdenTextBoxLabel.Text = "Orden"
        '
        'OrdenTextBox
        '
        Me.OrdenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "orden", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.OrdenTextBox.Location = New System.Drawing.Point(550, 84)
        Me.OrdenTextBox.Name = "OrdenTextBox"
        Me.OrdenTextBox.ReadOnly = True
        Me.OrdenTextBox.Size = New System.Drawing.Size(60, 20)
        Me.OrdenTextBox.TabIndex = 80
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MensajesBindingSource, "orden", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0D))
        Me.NumericUpDown1.Location = New System.Drawing.Point(616, 84)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown1.TabIndex = 81
        '
        'EstadoCheckBox
        '
        Me.EstadoCheckBox.AutoSize = True
        Me.EstadoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MensajesBindingSource, "estado", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.EstadoCheckBox.Location = New System.Drawing.Point(550, 110)
        Me.EstadoCheckBox.Name = "EstadoCheckBox"
        Me.EstadoCheckBox.TabIndex = 82
        Me.EstadoCheckBox.Text = "Habilitado"
        Me.EstadoCheckBox.UseVisualStyleBackColor = True
        '
        'fontbutton
        '
        Me.fontbutton.Location = New System.Drawing.Point(550, 136)
        Me.fontbutton.Name = "fontbutton"
        Me.fontbutton.Size = New System.Drawing.Size(150, 23)
        Me.fontbutton.TabIndex = 83
        Me.fontbutton.Text = "Fuente de los mensajes"
        Me.fontbutton.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnNvoMensaje)
        Me.GroupBox9.Controls.Add(Me.BtnGuardarMensaje)
        Me.GroupBox9.Controls.Add(Me.BtnElimMensaje)
        Me.GroupBox9.Location = New System.Drawing.Point(446, 170)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(270, 50)
        Me.GroupBox9.TabIndex = 84
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Registro"
        '
        'btnNvoMensaje
        '
        Me.btnNvoMensaje.Location = New System.Drawing.Point(6, 19)
        Me.btnNvoMensaje.Name = "btnNvoMensaje"
        Me.btnNvoMensaje.Size = New System.Drawing.Size(80, 23)
        Me.btnNvoMensaje.TabIndex = 85
        Me.btnNvoMensaje.Text = "Nuevo"
        Me.btnNvoMensaje.UseVisualStyleBackColor = True
        '
        'BtnGuardarMensaje
        '
        Me.BtnGuardarMensaje.Location = New System.Drawing.Point(92, 19)
        Me.BtnGuardarMensaje.Name = "BtnGuardarMensaje"
        Me.BtnGuardarMensaje.Size = New System.Drawing.Size(80, 23)
        Me.BtnGuardarMensaje.TabIndex = 86
        Me.BtnGuardarMensaje.Text = "Guardar"
        Me.BtnGuardarMensaje.UseVisualStyleBackColor = True
        '
        'BtnElimMensaje
        '
        Me.BtnElimMensaje.Location = New System.Drawing.Point(178, 19)
        Me.BtnElimMensaje.Name = "BtnElimMensaje"
        Me.BtnElimMensaje.Size = New System.Drawing.Size(80, 23)
        Me.BtnElimMensaje.TabIndex = 87
        Me.BtnElimMensaje.Text = "Eliminar"
        Me.BtnElimMensaje.UseVisualStyleBackColor = True
        '
        'mensaje
        '
        Me.mensaje.BackColor = System.Drawing.Color.White
        Me.mensaje.Location = New System.Drawing.Point(6, 420)
        Me.mensaje.Name = "mensaje"
        Me.mensaje.Size = New System.Drawing.Size(860, 60)
        Me.mensaje.TabIndex = 88
        '
        'tab_operadores
        '
        Me.tab_operadores.Controls.Add(Me.PersonasDataGridView)
        Me.tab_operadores.Controls.Add(IdTextBox1Label)
        Me.tab_operadores.Controls.Add(Me.IdTextBox1)
        Me.tab_operadores.Controls.Add(NombreTextBox2Label)
        Me.tab_operadores.Controls.Add(Me.NombreTextBox2)
        Me.tab_operadores.Controls.Add(UsuarioTextBoxLabel)
        Me.tab_operadores.Controls.Add(Me.UsuarioTextBox)
        Me.tab_operadores.Controls.Add(PasswordTextBoxLabel)
        Me.tab_operadores.Controls.Add(Me.PasswordTextBox)
        Me.tab_operadores.Controls.Add(RegistroLabel)
        Me.tab_operadores.Controls.Add(Me.RegistroDateTimePicker)
        Me.tab_operadores.Controls.Add(Me.HabilitadoCheckBox)
        Me.tab_operadores.Controls.Add(Me.LibreCheckBox)
        Me.tab_operadores.Controls.Add(Me.GroupBox10)
        Me.tab_operadores.Controls.Add(Me.GroupBox24)
        Me.tab_operadores.Location = New System.Drawing.Point(4, 22)
        Me.tab_operadores.Name = "tab_operadores"
        Me.tab_operadores.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_operadores.Size = New System.Drawing.Size(872, 554)
        Me.tab_operadores.TabIndex = 89
        Me.tab_operadores.Text = "Operadores"
        Me.tab_operadores.UseVisualStyleBackColor = True
        '
        'PersonasDataGridView
        '
        Me.PersonasDataGridView.AllowUserToAddRows = False
        Me.PersonasDataGridView.AutoGenerateColumns = True
        Me.PersonasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PersonasDataGridView.DataSource = Me.PersonasBindingSource
        Me.PersonasDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.PersonasDataGridView.Name = "PersonasDataGridView"
        Me.PersonasDataGridView.ReadOnly = True
        Me.PersonasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PersonasDataGridView.Size = New System.Drawing.Size(430, 400)
        Me.PersonasDataGridView.TabIndex = 90
        '
        'IdTextBox1Label
        '
        IdTextBox1Label.AutoSize = True
        IdTextBox1Label.Location = New System.Drawing.Point(446, 9)
        IdTextBox1Label.Name = "IdTextBox1Label"
        IdTextBox1Label.TabIndex = 91
        IdTextBox1Label.Text = "Id"
        '
        'IdTextBox1
        '
        Me.IdTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonasBindingSource, "id", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IdTextBox1.Location = New System.Drawing.Point(550, 6)
        Me.IdTextBox1.Name = "IdTextBox1"
        Me.IdTextBox1.ReadOnly = True
        Me.IdTextBox1.Size = New System.Drawing.Size(60, 20)
        Me.IdTextBox1.TabIndex = 92
        '
        'NombreTextBox2Label
        '
        NombreTextBox2Label.AutoSize = True
        NombreTextBox2Label.Location = New System.Drawing.Point(446, 35)
        NombreTextBox2Label.Name = "NombreTextBox2Label"
        NombreTextBox2Label.TabIndex = 93
        NombreTextBox2Label.Text = "Nombre"
        '
        'NombreTextBox2
        '
        Me.NombreTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonasBindingSource, "nombre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NombreTextBox2.Location = New System.Drawing.Point(550, 32)
        Me.NombreTextBox2.Name = "NombreTextBox2"
        Me.NombreTextBox2.Size = New System.Drawing.Size(300, 20)
        Me.NombreTextBox2.TabIndex = 94
        '
        'UsuarioTextBoxLabel
        '
        UsuarioTextBoxLabel.AutoSize = True
        UsuarioTextBoxLabel.Location = New System.Drawing.Point(446, 61)
        UsuarioTextBoxLabel.Name = "UsuarioTextBoxLabel"
        UsuarioTextBoxLabel.TabIndex = 95
        UsuarioTextBoxLabel.Text = "Usuario"
        '
        'UsuarioTextBox
        '
        Me.UsuarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonasBindingSource, "usuario", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UsuarioTextBox.Location = New System.Drawing.Point(550, 58)
        Me.UsuarioTextBox.Name = "UsuarioTextBox"
        Me.UsuarioTextBox.Size = New System.Drawing.Size(150, 20)
        Me.UsuarioTextBox.TabIndex = 96
        '
        'PasswordTextBoxLabel
        '
        PasswordTextBoxLabel.AutoSize = True
        PasswordTextBoxLabel.Location = New System.Drawing.Point(446, 87)
        PasswordTextBoxLabel.Name = "PasswordTextBoxLabel"
        PasswordTextBoxLabel.TabIndex = 97
        PasswordTextBoxLabel.Text = "Contraseña"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonasBindingSource, "password", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PasswordTextBox.Location = New System.Drawing.Point(550, 84)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PasswordTextBox.TabIndex = 98
        Me.PasswordTextBox.UseSystemPasswordChar = True
        '
        'RegistroLabel
        '
        RegistroLabel.AutoSize = True
        RegistroLabel.Location = New System.Drawing.Point(446, 113)
        RegistroLabel.Name = "RegistroLabel"
        RegistroLabel.TabIndex = 99
        RegistroLabel.Text = "Registro"
        '
        'RegistroDateTimePicker
        '
        Me.RegistroDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PersonasBindingSource, "registro", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today))
        Me.RegistroDateTimePicker.Location = New System.Drawing.Point(550, 110)
        Me.RegistroDateTimePicker.Name = "RegistroDateTimePicker"
        Me.RegistroDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RegistroDateTimePicker.TabIndex = 100
        '
        'HabilitadoCheckBox
        '
        Me.HabilitadoCheckBox.AutoSize = True
        Me.HabilitadoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonasBindingSource, "habilitado", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.HabilitadoCheckBox.Location = New System.Drawing.Point(550, 136)
        Me.HabilitadoCheckBox.Name = "HabilitadoCheckBox"
        Me.HabilitadoCheckBox.TabIndex = 101
        Me.HabilitadoCheckBox.Text = "Habilitado"
        Me.HabilitadoCheckBox.UseVisualStyleBackColor = True
        '
        'LibreCheckBox
        '
        Me.LibreCheckBox.AutoSize = True
        Me.LibreCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonasBindingSource, "libre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.LibreCheckBox.Location = New System.Drawing.Point(660, 136)
        Me.LibreCheckBox.Name = "LibreCheckBox"
        Me.LibreCheckBox.TabIndex = 102
        Me.LibreCheckBox.Text = "Libre"
        Me.LibreCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.BtnNvoOperador)
        Me.GroupBox10.Controls.Add(Me.BtnGuardOperador)
        Me.GroupBox10.Controls.Add(Me.BtnElimOperador)
        Me.GroupBox10.Location = New System.Drawing.Point(446, 162)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(270, 50)
        Me.GroupBox10.TabIndex = 103
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Registro"
        '
        'BtnNvoOperador
        '
        Me.BtnNvoOperador.Location = New System.Drawing.Point(6, 19)
        Me.BtnNvoOperador.Name = "BtnNvoOperador"
        Me.BtnNvoOperador.Size = New System.Drawing.Size(80, 23)
        Me.BtnNvoOperador.TabIndex = 104
        Me.BtnNvoOperador.Text = "Nuevo"
        Me.BtnNvoOperador.UseVisualStyleBackColor = True
        '
        'BtnGuardOperador
        '
        Me.BtnGuardOperador.Location = New System.Drawing.Point(92, 19)
        Me.BtnGuardOperador.Name = "BtnGuardOperador"
        Me.BtnGuardOperador.Size = New System.Drawing.Size(80, 23)
        Me.BtnGuardOperador.TabIndex = 105
        Me.BtnGuardOperador.Text = "Guardar"
        Me.BtnGuardOperador.UseVisualStyleBackColor = True
        '
        'BtnElimOperador
        '
        Me.BtnElimOperador.Location = New System.Drawing.Point(178, 19)
        Me.BtnElimOperador.Name = "BtnElimOperador"
        Me.BtnElimOperador.Size = New System.Drawing.Size(80, 23)
        Me.BtnElimOperador.TabIndex = 106
        Me.BtnElimOperador.Text = "Eliminar"
        Me.BtnElimOperador.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(config_emergenteLabel)
        Me.GroupBox24.Controls.Add(Me.config_emergente)
        Me.GroupBox24.Controls.Add(Me.config_solicitarDatoCliente)
        Me.GroupBox24.Controls.Add(Me.configAutenticarWindows)
        Me.GroupBox24.Controls.Add(Me.configAutenticarUsuarios)
        Me.GroupBox24.Controls.Add(Me.configAutenticarRol)
        Me.GroupBox24.Controls.Add(configRolLabel)
        Me.GroupBox24.Controls.Add(Me.configRol)
        Me.GroupBox24.Location = New System.Drawing.Point(446, 220)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(420, 160)
        Me.GroupBox24.TabIndex = 107
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Configuración de los operadores"
        '
        'config_emergenteLabel
        '
        config_emergenteLabel.AutoSize = True
        config_emergenteLabel.Location = New System.Drawing.Point(8, 23)
        config_emergenteLabel.Name = "config_emergenteLabel"
        config_emergenteLabel.TabIndex = 108
        config_emergenteLabel.Text = "Emergente"
        '
        'config_emergente
        '
        Me.config_emergente.Location = New System.Drawing.Point(150, 20)
        Me.config_emergente.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.config_emergente.Name = "config_emergente"
        Me.config_emergente.Size = New System.Drawing.Size(60, 20)
        Me.config_emergente.TabIndex = 109
        '
        'config_solicitarDatoCliente
        '
        Me.config_solicitarDatoCliente.AutoSize = True
        Me.config_solicitarDatoCliente.Location = New System.Drawing.Point(8, 46)
        Me.config_solicitarDatoCliente.Name = "config_solicitarDatoCliente"
        Me.config_solicitarDatoCliente.TabIndex = 110
        Me.config_solicitarDatoCliente.Text = "Solicitar dato del cliente"
        Me.config_solicitarDatoCliente.UseVisualStyleBackColor = True
        '
        'configAutenticarWindows
        '
        Me.configAutenticarWindows.Location = New System.Drawing.Point(8, 70)
        Me.configAutenticarWindows.Name = "configAutenticarWindows"
        Me.configAutenticarWindows.Size = New System.Drawing.Size(180, 17)
        Me.configAutenticarWindows.TabIndex = 111
        Me.configAutenticarWindows.Text = "Autenticar con Windows"
        Me.configAutenticarWindows.UseVisualStyleBackColor = True
        '
        'configAutenticarUsuarios
        '
        Me.configAutenticarUsuarios.Location = New System.Drawing.Point(200, 70)
        Me.configAutenticarUsuarios.Name = "configAutenticarUsuarios"
        Me.configAutenticarUsuarios.Size = New System.Drawing.Size(180, 17)
        Me.configAutenticarUsuarios.TabIndex = 112
        Me.configAutenticarUsuarios.Text = "Autenticar con usuarios"
        Me.configAutenticarUsuarios.UseVisualStyleBackColor = True
        '
        'configAutenticarRol
        '
        Me.configAutenticarRol.AutoSize = True
        Me.configAutenticarRol.Location = New System.Drawing.Point(8, 96)
        Me.configAutenticarRol.Name = "configAutenticarRol"
        Me.configAutenticarRol.TabIndex = 113
        Me.configAutenticarRol.Text = "Solicitar rol"
        Me.configAutenticarRol.UseVisualStyleBackColor = True
        '
        'configRolLabel
        '
        configRolLabel.AutoSize = True
        configRolLabel.Location = New System.Drawing.Point(8, 125)
        configRolLabel.Name = "configRolLabel"
        configRolLabel.TabIndex = 114
        configRolLabel.Text = "Rol"
        '
        'configRol
        '
        Me.configRol.Location = New System.Drawing.Point(150, 122)
        Me.configRol.Name = "configRol"
        Me.configRol.Size = New System.Drawing.Size(200, 20)
        Me.configRol.TabIndex = 115
        '
        'tab_puestos
        '
        Me.tab_puestos.Controls.Add(Me.PuestosDataGridView)
        Me.tab_puestos.Controls.Add(IdTextBoxLabel)
        Me.tab_puestos.Controls.Add(Me.IdTextBox)
        Me.tab_puestos.Controls.Add(NombreTextBox1Label)
        Me.tab_puestos.Controls.Add(Me.NombreTextBox1)
        Me.tab_puestos.Controls.Add(Me.HabilitadaCheckBox)
        Me.tab_puestos.Controls.Add(Me.Atender_prioridadCheckBox)
        Me.tab_puestos.Controls.Add(Me.GroupBox12)
        Me.tab_puestos.Location = New System.Drawing.Point(4, 22)
        Me.tab_puestos.Name = "tab_puestos"
        Me.tab_puestos.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_puestos.Size = New System.Drawing.Size(872, 554)
        Me.tab_puestos.TabIndex = 116
        Me.tab_puestos.Text = "Puestos"
        Me.tab_puestos.UseVisualStyleBackColor = True
        '
        'PuestosDataGridView
        '
        Me.PuestosDataGridView.AllowUserToAddRows = False
        Me.PuestosDataGridView.AutoGenerateColumns = True
        Me.PuestosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PuestosDataGridView.DataSource = Me.PuestosBindingSource
        Me.PuestosDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.PuestosDataGridView.Name = "PuestosDataGridView"
        Me.PuestosDataGridView.ReadOnly = True
        Me.PuestosDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PuestosDataGridView.Size = New System.Drawing.Size(430, 400)
        Me.PuestosDataGridView.TabIndex = 117
        '
        'IdTextBoxLabel
        '
        IdTextBoxLabel.AutoSize = True
        IdTextBoxLabel.Location = New System.Drawing.Point(446, 9)
        IdTextBoxLabel.Name = "IdTextBoxLabel"
        IdTextBoxLabel.TabIndex = 118
        IdTextBoxLabel.Text = "Id"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuestosBindingSource, "id", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IdTextBox.Location = New System.Drawing.Point(550, 6)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.ReadOnly = True
        Me.IdTextBox.Size = New System.Drawing.Size(60, 20)
        Me.IdTextBox.TabIndex = 119
        '
        'NombreTextBox1Label
        '
        NombreTextBox1Label.AutoSize = True
        NombreTextBox1Label.Location = New System.Drawing.Point(446, 35)
        NombreTextBox1Label.Name = "NombreTextBox1Label"
        NombreTextBox1Label.TabIndex = 120
        NombreTextBox1Label.Text = "Nombre"
        '
        'NombreTextBox1
        '
        Me.NombreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuestosBindingSource, "nombre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NombreTextBox1.Location = New System.Drawing.Point(550, 32)
        Me.NombreTextBox1.Name = "NombreTextBox1"
        Me.NombreTextBox1.Size = New System.Drawing.Size(300, 20)
        Me.NombreTextBox1.TabIndex = 121
        '
        'HabilitadaCheckBox
        '
        Me.HabilitadaCheckBox.AutoSize = True
        Me.HabilitadaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PuestosBindingSource, "habilitada", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.HabilitadaCheckBox.Location = New System.Drawing.Point(550, 58)
        Me.HabilitadaCheckBox.Name = "HabilitadaCheckBox"
        Me.HabilitadaCheckBox.TabIndex = 122
        Me.HabilitadaCheckBox.Text = "Habilitada"
        Me.HabilitadaCheckBox.UseVisualStyleBackColor = True
        '
        'Atender_prioridadCheckBox
        '
        Me.Atender_prioridadCheckBox.AutoSize = True
        Me.Atender_prioridadCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PuestosBindingSource, "atender_prioridad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.Atender_prioridadCheckBox.Location = New System.Drawing.Point(660, 58)
        Me.Atender_prioridadCheckBox.Name = "Atender_prioridadCheckBox"
        Me.Atender_prioridadCheckBox.TabIndex = 123
        Me.Atender_prioridadCheckBox.Text = "Atender prioridad"
        Me.Atender_prioridadCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.BtnNvoPuesto)
        Me.GroupBox12.Controls.Add(Me.BtnGuardarPuesto)
        Me.GroupBox12.Controls.Add(Me.BtnEliminarPuesto)
        Me.GroupBox12.Location = New System.Drawing.Point(446, 84)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(270, 50)
        Me.GroupBox12.TabIndex = 124
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Registro"
        '
        'BtnNvoPuesto
        '
        Me.BtnNvoPuesto.Location = New System.Drawing.Point(6, 19)
        Me.BtnNvoPuesto.Name = "BtnNvoPuesto"
        Me.BtnNvoPuesto.Size = New System.Drawing.Size(80, 23)
        Me.BtnNvoPuesto.TabIndex = 125
        Me.BtnNvoPuesto.Text = "Nuevo"
        Me.BtnNvoPuesto.UseVisualStyleBackColor = True
        '
        'BtnGuardarPuesto
        '
        Me.BtnGuardarPuesto.Location = New System.Drawing.Point(92, 19)
        Me.BtnGuardarPuesto.Name = "BtnGuardarPuesto"
        Me.BtnGuardarPuesto.Size = New System.Drawing.Size(80, 23)
        Me.BtnGuardarPuesto.TabIndex = 126
        Me.BtnGuardarPuesto.Text = "Guardar"
        Me.BtnGuardarPuesto.UseVisualStyleBackColor = True
        '
        'BtnEliminarPuesto
        '
        Me.BtnEliminarPuesto.Location = New System.Drawing.Point(178, 19)
        Me.BtnEliminarPuesto.Name = "BtnEliminarPuesto"
        Me.BtnEliminarPuesto.Size = New System.Drawing.Size(80, 23)
        Me.BtnEliminarPuesto.TabIndex = 127
        Me.BtnEliminarPuesto.Text = "Eliminar"
        Me.BtnEliminarPuesto.UseVisualStyleBackColor = True
        '
        'tab_servicios
        '
        Me.tab_servicios.Controls.Add(Me.Servicios1DataGridView)
        Me.tab_servicios.Controls.Add(IdTextBox2Label)
        Me.tab_servicios.Controls.Add(Me.IdTextBox2)
        Me.tab_servicios.Controls.Add(DescripcionTextBoxLabel)
        Me.tab_servicios.Controls.Add(Me.DescripcionTextBox)
        Me.tab_servicios.Controls.Add(Me.GroupBox11)
        Me.tab_servicios.Location = New System.Drawing.Point(4, 22)
        Me.tab_servicios.Name = "tab_servicios"
        Me.tab_servicios.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_servicios.Size = New System.Drawing.Size(872, 554)
        Me.tab_servicios.TabIndex = 128
        Me.tab_servicios.Text = "Servicios"
        Me.tab_servicios.UseVisualStyleBackColor = True
        '
        'Servicios1DataGridView
        '
        Me.Servicios1DataGridView.AllowUserToAddRows = False
        Me.Servicios1DataGridView.AutoGenerateColumns = True
        Me.Servicios1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Servicios1DataGridView.DataSource = Me.Servicios1BindingSource
        Me.Servicios1DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Servicios1DataGridView.Name = "Servicios1DataGridView"
        Me.Servicios1DataGridView.ReadOnly = True
        Me.Servicios1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Servicios1DataGridView.Size = New System.Drawing.Size(430, 400)
        Me.Servicios1DataGridView.TabIndex = 129
        '
        'IdTextBox2Label
        '
        IdTextBox2Label.AutoSize = True
        IdTextBox2Label.Location = New System.Drawing.Point(446, 9)
        IdTextBox2Label.Name = "IdTextBox2Label"
        IdTextBox2Label.TabIndex = 130
        IdTextBox2Label.Text = "Id"
        '
        'IdTextBox2
        '
        Me.IdTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Servicios1BindingSource, "id", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IdTextBox2.Location = New System.Drawing.Point(550, 6)
        Me.IdTextBox2.Name = "IdTextBox2"
        Me.IdTextBox2.Size = New System.Drawing.Size(60, 20)
        Me.IdTextBox2.TabIndex = 131
        '
        'DescripcionTextBoxLabel
        '
        DescripcionTextBoxLabel.AutoSize = True
        DescripcionTextBoxLabel.Location = New System.Drawing.Point(446, 35)
        DescripcionTextBoxLabel.Name = "DescripcionTextBoxLabel"
        DescripcionTextBoxLabel.TabIndex = 132
        DescripcionTextBoxLabel.Text = "Descripción"
        '
        'DescripcionTextBox
        '
        Me.DescripcionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Servicios1BindingSource, "descripcion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DescripcionTextBox.Location = New System.Drawing.Point(550, 32)
        Me.DescripcionTextBox.Name = "DescripcionTextBox"
        Me.DescripcionTextBox.Size = New System.Drawing.Size(300, 20)
        Me.DescripcionTextBox.TabIndex = 133
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.BtnNvoServicio)
        Me.GroupBox11.Controls.Add(Me.BtnGuardaServicio)
        Me.GroupBox11.Controls.Add(Me.BtnElimServicio)
        Me.GroupBox11.Location = New System.Drawing.Point(446, 58)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(270, 50)
        Me.GroupBox11.TabIndex = 134
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Registro"
        '
        'BtnNvoServicio
        '
        Me.BtnNvoServicio.Location = New System.Drawing.Point(6, 19)
        Me.BtnNvoServicio.Name = "BtnNvoServicio"
        Me.BtnNvoServicio.Size = New System.Drawing.Size(80, 23)
        Me.BtnNvoServicio.TabIndex = 135
        Me.BtnNvoServicio.Text = "Nuevo"
        Me.BtnNvoServicio.UseVisualStyleBackColor = True
        '
        'BtnGuardaServicio
        '
        Me.BtnGuardaServicio.Location = New System.Drawing.Point(92, 19)
        Me.BtnGuardaServicio.Name = "BtnGuardaServicio"
        Me.BtnGuardaServicio.Size = New System.Drawing.Size(80, 23)
        Me.BtnGuardaServicio.TabIndex = 136
        Me.BtnGuardaServicio.Text = "Guardar"
        Me.BtnGuardaServicio.UseVisualStyleBackColor = True
        '
        'BtnElimServicio
        '
        Me.BtnElimServicio.Location = New System.Drawing.Point(178, 19)
        Me.BtnElimServicio.Name = "BtnElimServicio"
        Me.BtnElimServicio.Size = New System.Drawing.Size(80, 23)
        Me.BtnElimServicio.TabIndex = 137
        Me.BtnElimServicio.Text = "Eliminar"
        Me.BtnElimServicio.UseVisualStyleBackColor = True
        '
        'tab_operaciones
        '
        Me.tab_operaciones.Controls.Add(Me.OperacionesDataGridView)
        Me.tab_operaciones.Controls.Add(IdTextBox3Label)
        Me.tab_operaciones.Controls.Add(Me.IdTextBox3)
        Me.tab_operaciones.Controls.Add(OperacionTextBoxLabel)
        Me.tab_operaciones.Controls.Add(Me.OperacionTextBox)
        Me.tab_operaciones.Controls.Add(Me.HabilitadoCheckBox1)
        Me.tab_operaciones.Controls.Add(Me.GroupBox13)
        Me.tab_operaciones.Location = New System.Drawing.Point(4, 22)
        Me.tab_operaciones.Name = "tab_operaciones"
        Me.tab_operaciones.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_operaciones.Size = New System.Drawing.Size(872, 554)
        Me.tab_operaciones.TabIndex = 138
        Me.tab_operaciones.Text = "Operaciones"
        Me.tab_operaciones.UseVisualStyleBackColor = True
        '
        'OperacionesDataGridView
        '
        Me.OperacionesDataGridView.AllowUserToAddRows = False
        Me.OperacionesDataGridView.AutoGenerateColumns = True
        Me.OperacionesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OperacionesDataGridView.DataSource = Me.OperacionesBindingSource
        Me.OperacionesDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.OperacionesDataGridView.Name = "OperacionesDataGridView"
        Me.OperacionesDataGridView.ReadOnly = True
        Me.OperacionesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OperacionesDataGridView.Size = New System.Drawing.Size(430, 400)
        Me.OperacionesDataGridView.TabIndex = 139
        '
        'IdTextBox3Label
        '
        IdTextBox3Label.AutoSize = True
        IdTextBox3Label.Location = New System.Drawing.Point(446, 9)
        IdTextBox3Label.Name = "IdTextBox3Label"
        IdTextBox3Label.TabIndex = 140
        IdTextBox3Label.Text = "Id"
        '
        'IdTextBox3
        '
        Me.IdTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperacionesBindingSource, "id", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IdTextBox3.Location = New System.Drawing.Point(550, 6)
        Me.IdTextBox3.Name = "IdTextBox3"
        Me.IdTextBox3.ReadOnly = True
        Me.IdTextBox3.Size = New System.Drawing.Size(60, 20)
        Me.IdTextBox3.TabIndex = 141
        '
        'OperacionTextBoxLabel
        '
        OperacionTextBoxLabel.AutoSize = True
        OperacionTextBoxLabel.Location = New System.Drawing.Point(446, 35)
        OperacionTextBoxLabel.Name = "OperacionTextBoxLabel"
        OperacionTextBoxLabel.TabIndex = 142
        OperacionTextBoxLabel.Text = "Operación"
        '
        'OperacionTextBox
        '
        Me.OperacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperacionesBindingSource, "operacion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OperacionTextBox.Location = New System.Drawing.Point(550, 32)
        Me.OperacionTextBox.Name = "OperacionTextBox"
        Me.OperacionTextBox.Size = New System.Drawing.Size(300, 20)
        Me.OperacionTextBox.TabIndex = 143
        '
        'HabilitadoCheckBox1
        '
        Me.HabilitadoCheckBox1.AutoSize = True
        Me.HabilitadoCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OperacionesBindingSource, "habilitado", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.HabilitadoCheckBox1.Location = New System.Drawing.Point(550, 58)
        Me.HabilitadoCheckBox1.Name = "HabilitadoCheckBox1"
        Me.HabilitadoCheckBox1.TabIndex = 144
        Me.HabilitadoCheckBox1.Text = "Habilitado"
        Me.HabilitadoCheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.BtnNvoOperaciones)
        Me.GroupBox13.Controls.Add(Me.BtnGuardOperaciones)
        Me.GroupBox13.Controls.Add(Me.BtnElimOperaciones)
        Me.GroupBox13.Location = New System.Drawing.Point(446, 84)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(270, 50)
        Me.GroupBox13.TabIndex = 145
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Registro"
        '
        'BtnNvoOperaciones
        '
        Me.BtnNvoOperaciones.Location = New System.Drawing.Point(6, 19)
        Me.BtnNvoOperaciones.Name = "BtnNvoOperaciones"
        Me.BtnNvoOperaciones.Size = New System.Drawing.Size(80, 23)
        Me.BtnNvoOperaciones.TabIndex = 146
        Me.BtnNvoOperaciones.Text = "Nuevo"
        Me.BtnNvoOperaciones.UseVisualStyleBackColor = True
        '
        'BtnGuardOperaciones
        '
        Me.BtnGuardOperaciones.Location = New System.Drawing.Point(92, 19)
        Me.BtnGuardOperaciones.Name = "BtnGuardOperaciones"
        Me.BtnGuardOperaciones.Size = New System.Drawing.Size(80, 23)
        Me.BtnGuardOperaciones.TabIndex = 147
        Me.BtnGuardOperaciones.Text = "Guardar"
        Me.BtnGuardOperaciones.UseVisualStyleBackColor = True
        '
        'BtnElimOperaciones
        '
        Me.BtnElimOperaciones.Location = New System.Drawing.Point(178, 19)
        Me.BtnElimOperaciones.Name = "BtnElimOperaciones"
        Me.BtnElimOperaciones.Size = New System.Drawing.Size(80, 23)
        Me.BtnElimOperaciones.TabIndex = 148
        Me.BtnElimOperaciones.Text = "Eliminar"
        Me.BtnElimOperaciones.UseVisualStyleBackColor = True
        '
        'tab_botones
        '
        Me.tab_botones.Controls.Add(Me.ToolStrip1)
        Me.tab_botones.Controls.Add(Me.BotonesDataGridView)
        Me.tab_botones.Controls.Add(IdTextBox5Label)
        Me.tab_botones.Controls.Add(Me.IdTextBox5)
        Me.tab_botones.Controls.Add(NombreTextBox3Label)
        Me.tab_botones.Controls.Add(Me.NombreTextBox3)
        Me.tab_botones.Controls.Add(PrefijoTextBoxLabel)
        Me.tab_botones.Controls.Add(Me.PrefijoTextBox)
        Me.tab_botones.Controls.Add(TextoTextBox1Label)
        Me.tab_botones.Controls.Add(Me.TextoTextBox1)
        Me.tab_botones.Controls.Add(ColorTextBox1Label)
        Me.tab_botones.Controls.Add(Me.ColorTextBox1)
        Me.tab_botones.Controls.Add(Me.Button15)
        Me.tab_botones.Controls.Add(FondoTextBoxLabel)
        Me.tab_botones.Controls.Add(Me.FondoTextBox)
        Me.tab_botones.Controls.Add(Me.btnImagenBoton)
        Me.tab_botones.Controls.Add(IdpadreTextBoxLabel)
        Me.tab_botones.Controls.Add(Me.IdpadreTextBox)
        Me.tab_botones.Controls.Add(ServicioTextBox1Label)
        Me.tab_botones.Controls.Add(Me.ServicioTextBox1)
        Me.tab_botones.Controls.Add(Me.ComboBox4)
        Me.tab_botones.Controls.Add(IdpuestoTextBoxLabel)
        Me.tab_botones.Controls.Add(Me.IdpuestoTextBox)
        Me.tab_botones.Controls.Add(Me.ComboBox3)
        Me.tab_botones.Controls.Add(OrdenNumericUpDownLabel)
        Me.tab_botones.Controls.Add(Me.OrdenNumericUpDown)
        Me.tab_botones.Controls.Add(IdpantallaNumericUpDownLabel)
        Me.tab_botones.Controls.Add(Me.IdpantallaNumericUpDown)
        Me.tab_botones.Controls.Add(Me.HabilitadoCheckBox2)
        Me.tab_botones.Controls.Add(Me.PrioridadCheckBox)
        Me.tab_botones.Controls.Add(Me.TarjetaCheckBox)
        Me.tab_botones.Controls.Add(Me.PicBoton)
        Me.tab_botones.Location = New System.Drawing.Point(4, 22)
        Me.tab_botones.Name = "tab_botones"
        Me.tab_botones.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_botones.Size = New System.Drawing.Size(872, 554)
        Me.tab_botones.TabIndex = 149
        Me.tab_botones.Text = "Botones"
        Me.tab_botones.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.botonesAddButton, Me.botonesGuardarBtn, Me.botonesEliminarBtn, Me.ToolStripSeparator1, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(866, 25)
        Me.ToolStrip1.TabIndex = 150
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'botonesAddButton
        '
        Me.botonesAddButton.Name = "botonesAddButton"
        Me.botonesAddButton.Text = "Nuevo"
        '
        'botonesGuardarBtn
        '
        Me.botonesGuardarBtn.Name = "botonesGuardarBtn"
        Me.botonesGuardarBtn.Text = "Guardar"
        '
        'botonesEliminarBtn
        '
        Me.botonesEliminarBtn.Name = "botonesEliminarBtn"
        Me.botonesEliminarBtn.Text = "Eliminar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Aplicar en el kiosco"
        '
        'BotonesDataGridView
        '
        Me.BotonesDataGridView.AllowUserToAddRows = False
        Me.BotonesDataGridView.AutoGenerateColumns = True
        Me.BotonesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BotonesDataGridView.DataSource = Me.BotonesBindingSource
        Me.BotonesDataGridView.Location = New System.Drawing.Point(6, 32)
        Me.BotonesDataGridView.Name = "BotonesDataGridView"
        Me.BotonesDataGridView.ReadOnly = True
        Me.BotonesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BotonesDataGridView.Size = New System.Drawing.Size(430, 480)
        Me.BotonesDataGridView.TabIndex = 151
        '
        'IdTextBox5Label
        '
        IdTextBox5Label.AutoSize = True
        IdTextBox5Label.Location = New System.Drawing.Point(446, 35)
        IdTextBox5Label.Name = "IdTextBox5Label"
        IdTextBox5Label.TabIndex = 152
        IdTextBox5Label.Text = "Id"
        '
        'IdTextBox5
        '
        Me.IdTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "id", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IdTextBox5.Location = New System.Drawing.Point(550, 32)
        Me.IdTextBox5.Name = "IdTextBox5"
        Me.IdTextBox5.ReadOnly = True
        Me.IdTextBox5.Size = New System.Drawing.Size(60, 20)
        Me.IdTextBox5.TabIndex = 153
        '
        'NombreTextBox3Label
        '
        NombreTextBox3Label.AutoSize = True
        NombreTextBox3Label.Location = New System.Drawing.Point(446, 61)
        NombreTextBox3Label.Name = "NombreTextBox3Label"
        NombreTextBox3Label.TabIndex = 154
        NombreTextBox3Label.Text = "Nombre"
        '
        'NombreTextBox3
        '
        Me.NombreTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "nombre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NombreTextBox3.Location = New System.Drawing.Point(550, 58)
        Me.NombreTextBox3.Name = "NombreTextBox3"
        Me.NombreTextBox3.Size = New System.Drawing.Size(300, 20)
        Me.NombreTextBox3.TabIndex = 155
        '
        'PrefijoTextBoxLabel
        '
        PrefijoTextBoxLabel.AutoSize = True
        PrefijoTextBoxLabel.Location = New System.Drawing.Point(446, 87)
        PrefijoTextBoxLabel.Name = "PrefijoTextBoxLabel"
        PrefijoTextBoxLabel.TabIndex = 156
        PrefijoTextBoxLabel.Text = "Prefijo"
        '
        'PrefijoTextBox
        '
        Me.PrefijoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "prefijo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PrefijoTextBox.Location = New System.Drawing.Point(550, 84)
        Me.PrefijoTextBox.Name = "PrefijoTextBox"
        Me.PrefijoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.PrefijoTextBox.TabIndex = 157
        '
        'TextoTextBox1Label
        '
        TextoTextBox1Label.AutoSize = True
        TextoTextBox1Label.Location = New System.Drawing.Point(446, 113)
        TextoTextBox1Label.Name = "TextoTextBox1Label"
        TextoTextBox1Label.TabIndex = 158
        TextoTextBox1Label.Text = "Texto"
        '
        'TextoTextBox1
        '
        Me.TextoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "texto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextoTextBox1.Location = New System.Drawing.Point(550, 110)
        Me.TextoTextBox1.Name = "TextoTextBox1"
        Me.TextoTextBox1.Size = New System.Drawing.Size(300, 20)
        Me.TextoTextBox1.TabIndex = 159
        '
        'ColorTextBox1Label
        '
        ColorTextBox1Label.AutoSize = True
        ColorTextBox1Label.Location = New System.Drawing.Point(446, 139)
        ColorTextBox1Label.Name = "ColorTextBox1Label"
        ColorTextBox1Label.TabIndex = 160
        ColorTextBox1Label.Text = "Color"
        '
        'ColorTextBox1
        '
        Me.ColorTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ColorTextBox1.Location = New System.Drawing.Point(550, 136)
        Me.ColorTextBox1.Name = "ColorTextBox1"
        Me.ColorTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.ColorTextBox1.TabIndex = 161
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(706, 135)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(30, 23)
        Me.Button15.TabIndex = 162
        Me.Button15.Text = "..."
        Me.Button15.UseVisualStyleBackColor = True
        '
        'FondoTextBoxLabel
        '
        FondoTextBoxLabel.AutoSize = True
        FondoTextBoxLabel.Location = New System.Drawing.Point(446, 165)
        FondoTextBoxLabel.Name = "FondoTextBoxLabel"
        FondoTextBoxLabel.TabIndex = 163
        FondoTextBoxLabel.Text = "Imagen"
        '
        'FondoTextBox
        '
        Me.FondoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "fondo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FondoTextBox.Location = New System.Drawing.Point(550, 162)
        Me.FondoTextBox.Name = "FondoTextBox"
        Me.FondoTextBox.Size = New System.Drawing.Size(250, 20)
        Me.FondoTextBox.TabIndex = 164
        '
        'btnImagenBoton
        '
        Me.btnImagenBoton.Location = New System.Drawing.Point(806, 161)
        Me.btnImagenBoton.Name = "btnImagenBoton"
        Me.btnImagenBoton.Size = New System.Drawing.Size(30, 23)
        Me.btnImagenBoton.TabIndex = 165
        Me.btnImagenBoton.Text = "..."
        Me.btnImagenBoton.UseVisualStyleBackColor = True
        '
        'IdpadreTextBoxLabel
        '
        IdpadreTextBoxLabel.AutoSize = True
        IdpadreTextBoxLabel.Location = New System.Drawing.Point(446, 191)
        IdpadreTextBoxLabel.Name = "IdpadreTextBoxLabel"
        IdpadreTextBoxLabel.TabIndex = 166
        IdpadreTextBoxLabel.Text = "Id del padre"
        '
        'IdpadreTextBox
        '
        Me.IdpadreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "idpadre", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.IdpadreTextBox.Location = New System.Drawing.Point(550, 188)
        Me.IdpadreTextBox.Name = "IdpadreTextBox"
        Me.IdpadreTextBox.Size = New System.Drawing.Size(60, 20)
        Me.IdpadreTextBox.TabIndex = 167
        '
        'ServicioTextBox1Label
        '
        ServicioTextBox1Label.AutoSize = True
        ServicioTextBox1Label.Location = New System.Drawing.Point(446, 217)
        ServicioTextBox1Label.Name = "ServicioTextBox1Label"
        ServicioTextBox1Label.TabIndex = 168
        ServicioTextBox1Label.Text = "Servicio"
        '
        'ServicioTextBox1
        '
        Me.ServicioTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "servicio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ServicioTextBox1.Location = New System.Drawing.Point(550, 214)
        Me.ServicioTextBox1.Name = "ServicioTextBox1"
        Me.ServicioTextBox1.Size = New System.Drawing.Size(60, 20)
        Me.ServicioTextBox1.TabIndex = 169
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BotonesBindingSource, "servicio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox4.DataSource = Me.ServiciosBindingSource3
        Me.ComboBox4.DisplayMember = "descripcion"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Location = New System.Drawing.Point(616, 214)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox4.TabIndex = 170
        Me.ComboBox4.ValueMember = "id"
        '
        'IdpuestoTextBoxLabel
        '
        IdpuestoTextBoxLabel.AutoSize = True
        IdpuestoTextBoxLabel.Location = New System.Drawing.Point(446, 243)
        IdpuestoTextBoxLabel.Name = "IdpuestoTextBoxLabel"
        IdpuestoTextBoxLabel.TabIndex = 171
        IdpuestoTextBoxLabel.Text = "Id del puesto"
        '
        'IdpuestoTextBox
        '
        Me.IdpuestoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BotonesBindingSource, "idpuesto", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IdpuestoTextBox.Location = New System.Drawing.Point(550, 240)
        Me.IdpuestoTextBox.Name = "IdpuestoTextBox"
        Me.IdpuestoTextBox.ReadOnly = True
        Me.IdpuestoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.IdpuestoTextBox.TabIndex = 172
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BotonesBindingSource, "idpuesto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox3.DataSource = Me.PuestosBindingSource2
        Me.ComboBox3.DisplayMember = "nombre"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(616, 240)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox3.TabIndex = 173
        Me.ComboBox3.ValueMember = "id"
        '
        'OrdenNumericUpDownLabel
        '
        OrdenNumericUpDownLabel.AutoSize = True
        OrdenNumericUpDownLabel.Location = New System.Drawing.Point(446, 269)
        OrdenNumericUpDownLabel.Name = "OrdenNumericUpDownLabel"
        OrdenNumericUpDownLabel.TabIndex = 174
        OrdenNumericUpDownLabel.Text = "Orden"
        '
        'OrdenNumericUpDown
        '
        Me.OrdenNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BotonesBindingSource, "orden", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0D))
        Me.OrdenNumericUpDown.Location = New System.Drawing.Point(550, 266)
        Me.OrdenNumericUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.OrdenNumericUpDown.Name = "OrdenNumericUpDown"
        Me.OrdenNumericUpDown.Size = New System.Drawing.Size(60, 20)
        Me.OrdenNumericUpDown.TabIndex = 175
        '
        'IdpantallaNumericUpDownLabel
        '
        IdpantallaNumericUpDownLabel.AutoSize = True
        IdpantallaNumericUpDownLabel.Location = New System.Drawing.Point(446, 295)
        IdpantallaNumericUpDownLabel.Name = "IdpantallaNumericUpDownLabel"
        IdpantallaNumericUpDownLabel.TabIndex = 176
        IdpantallaNumericUpDownLabel.Text = "Pantalla"
        '
        'IdpantallaNumericUpDown
        '
        Me.IdpantallaNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BotonesBindingSource, "idpantalla", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, 0D))
        Me.IdpantallaNumericUpDown.Location = New System.Drawing.Point(550, 292)
        Me.IdpantallaNumericUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.IdpantallaNumericUpDown.Name = "IdpantallaNumericUpDown"
        Me.IdpantallaNumericUpDown.Size = New System.Drawing.Size(60, 20)
        Me.IdpantallaNumericUpDown.TabIndex = 177
        '
        'HabilitadoCheckBox2
        '
        Me.HabilitadoCheckBox2.AutoSize = True
        Me.HabilitadoCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BotonesBindingSource, "habilitado", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.HabilitadoCheckBox2.Location = New System.Drawing.Point(550, 318)
        Me.HabilitadoCheckBox2.Name = "HabilitadoCheckBox2"
        Me.HabilitadoCheckBox2.TabIndex = 178
        Me.HabilitadoCheckBox2.Text = "Habilitado"
        Me.HabilitadoCheckBox2.UseVisualStyleBackColor = True
        '
        'PrioridadCheckBox
        '
        Me.PrioridadCheckBox.AutoSize = True
        Me.PrioridadCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BotonesBindingSource, "prioridad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PrioridadCheckBox.Location = New System.Drawing.Point(650, 318)
        Me.PrioridadCheckBox.Name = "PrioridadCheckBox"
        Me.PrioridadCheckBox.TabIndex = 179
        Me.PrioridadCheckBox.Text = "Prioridad"
        Me.PrioridadCheckBox.UseVisualStyleBackColor = True
        '
        'TarjetaCheckBox
        '
        Me.TarjetaCheckBox.AutoSize = True
        Me.TarjetaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BotonesBindingSource, "tarjeta", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TarjetaCheckBox.Location = New System.Drawing.Point(750, 318)
        Me.TarjetaCheckBox.Name = "TarjetaCheckBox"
        Me.TarjetaCheckBox.TabIndex = 180
        Me.TarjetaCheckBox.Text = "Tarjeta"
        Me.TarjetaCheckBox.UseVisualStyleBackColor = True
        '
        'PicBoton
        '
        Me.PicBoton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBoton.Location = New System.Drawing.Point(550, 348)
        Me.PicBoton.Name = "PicBoton"
        Me.PicBoton.Size = New System.Drawing.Size(160, 100)
        Me.PicBoton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoton.TabIndex = 181
        Me.PicBoton.TabStop = False
        '
        'ta_disenoPantalla
        '
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox5)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox15)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox18)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox16)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox17)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox19)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox22)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox20)
        Me.ta_disenoPantalla.Controls.Add(Me.GroupBox26)
        Me.ta_disenoPantalla.Location = New System.Drawing.Point(4, 22)
        Me.ta_disenoPantalla.Name = "ta_disenoPantalla"
        Me.ta_disenoPantalla.Padding = New System.Windows.Forms.Padding(3)
        Me.ta_disenoPantalla.Size = New System.Drawing.Size(872, 554)
        Me.ta_disenoPantalla.TabIndex = 182
        Me.ta_disenoPantalla.Text = "Diseño de pantalla"
        Me.ta_disenoPantalla.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtFondoPantalla)
        Me.GroupBox5.Controls.Add(Me.btn_fondo)
        Me.GroupBox5.Controls.Add(Me.picFondoPantalla)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(280, 150)
        Me.GroupBox5.TabIndex = 183
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fondo de pantalla"
        '
        'txtFondoPantalla
        '
        Me.txtFondoPantalla.Location = New System.Drawing.Point(8, 20)
        Me.txtFondoPantalla.Name = "txtFondoPantalla"
        Me.txtFondoPantalla.Size = New System.Drawing.Size(225, 20)
        Me.txtFondoPantalla.TabIndex = 184
        '
        'btn_fondo
        '
        Me.btn_fondo.Location = New System.Drawing.Point(240, 19)
        Me.btn_fondo.Name = "btn_fondo"
        Me.btn_fondo.Size = New System.Drawing.Size(30, 23)
        Me.btn_fondo.TabIndex = 185
        Me.btn_fondo.Text = "..."
        Me.btn_fondo.UseVisualStyleBackColor = True
        '
        'picFondoPantalla
        '
        Me.picFondoPantalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFondoPantalla.Location = New System.Drawing.Point(8, 46)
        Me.picFondoPantalla.Name = "picFondoPantalla"
        Me.picFondoPantalla.Size = New System.Drawing.Size(160, 96)
        Me.picFondoPantalla.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picFondoPantalla.TabIndex = 186
        Me.picFondoPantalla.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.tickets_font)
        Me.GroupBox15.Controls.Add(Me.lblFuenteTickets)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 162)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(280, 60)
        Me.GroupBox15.TabIndex = 187
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Fuente de los botones"
        '
        'tickets_font
        '
        Me.tickets_font.Location = New System.Drawing.Point(8, 22)
        Me.tickets_font.Name = "tickets_font"
        Me.tickets_font.Size = New System.Drawing.Size(80, 23)
        Me.tickets_font.TabIndex = 188
        Me.tickets_font.Text = "Fuente"
        Me.tickets_font.UseVisualStyleBackColor = True
        '
        'lblFuenteTickets
        '
        Me.lblFuenteTickets.Location = New System.Drawing.Point(96, 22)
        Me.lblFuenteTickets.Name = "lblFuenteTickets"
        Me.lblFuenteTickets.Size = New System.Drawing.Size(176, 30)
        Me.lblFuenteTickets.TabIndex = 189
        Me.lblFuenteTickets.Text = "AaBbCc 123"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(botonAnchoLabel)
        Me.GroupBox18.Controls.Add(Me.botonAncho)
        Me.GroupBox18.Controls.Add(botonAltoLabel)
        Me.GroupBox18.Controls.Add(Me.botonAlto)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 228)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(280, 90)
        Me.GroupBox18.TabIndex = 190
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Tamaño de los botones"
        '
        'botonAnchoLabel
        '
        botonAnchoLabel.AutoSize = True
        botonAnchoLabel.Location = New System.Drawing.Point(8, 25)
        botonAnchoLabel.Name = "botonAnchoLabel"
        botonAnchoLabel.TabIndex = 191
        botonAnchoLabel.Text = "Ancho"
        '
        'botonAncho
        '
        Me.botonAncho.AutoSize = False
        Me.botonAncho.Location = New System.Drawing.Point(70, 18)
        Me.botonAncho.Maximum = 2000
        Me.botonAncho.Minimum = 10
        Me.botonAncho.Name = "botonAncho"
        Me.botonAncho.Size = New System.Drawing.Size(200, 30)
        Me.botonAncho.TabIndex = 192
        Me.botonAncho.TickFrequency = 50
        '
        'botonAltoLabel
        '
        botonAltoLabel.AutoSize = True
        botonAltoLabel.Location = New System.Drawing.Point(8, 59)
        botonAltoLabel.Name = "botonAltoLabel"
        botonAltoLabel.TabIndex = 193
        botonAltoLabel.Text = "Alto"
        '
        'botonAlto
        '
        Me.botonAlto.AutoSize = False
        Me.botonAlto.Location = New System.Drawing.Point(70, 52)
        Me.botonAlto.Maximum = 2000
        Me.botonAlto.Minimum = 10
        Me.botonAlto.Name = "botonAlto"
        Me.botonAlto.Size = New System.Drawing.Size(200, 30)
        Me.botonAlto.TabIndex = 194
        Me.botonAlto.TickFrequency = 50
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(margenIzqLabel)
        Me.GroupBox16.Controls.Add(Me.margenIzq)
        Me.GroupBox16.Controls.Add(margenSupLabel)
        Me.GroupBox16.Controls.Add(Me.margenSup)
        Me.GroupBox16.Controls.Add(margenDerLabel)
        Me.GroupBox16.Controls.Add(Me.margenDer)
        Me.GroupBox16.Controls.Add(margenInfLabel)
        Me.GroupBox16.Controls.Add(Me.margenInf)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 324)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(280, 160)
        Me.GroupBox16.TabIndex = 195
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Márgenes del panel de botones"
        '
        'margenIzqLabel
        '
        margenIzqLabel.AutoSize = True
        margenIzqLabel.Location = New System.Drawing.Point(8, 25)
        margenIzqLabel.Name = "margenIzqLabel"
        margenIzqLabel.TabIndex = 196
        margenIzqLabel.Text = "Izquierdo"
        '
        'margenIzq
        '
        Me.margenIzq.AutoSize = False
        Me.margenIzq.Location = New System.Drawing.Point(70, 18)
        Me.margenIzq.Maximum = 1000
        Me.margenIzq.Name = "margenIzq"
        Me.margenIzq.Size = New System.Drawing.Size(200, 30)
        Me.margenIzq.TabIndex = 197
        Me.margenIzq.TickFrequency = 50
        '
        'margenSupLabel
        '
        margenSupLabel.AutoSize = True
        margenSupLabel.Location = New System.Drawing.Point(8, 59)
        margenSupLabel.Name = "margenSupLabel"
        margenSupLabel.TabIndex = 198
        margenSupLabel.Text = "Superior"
        '
        'margenSup
        '
        Me.margenSup.AutoSize = False
        Me.margenSup.Location = New System.Drawing.Point(70, 52)
        Me.margenSup.Maximum = 1000
        Me.margenSup.Name = "margenSup"
        Me.margenSup.Size = New System.Drawing.Size(200, 30)
        Me.margenSup.TabIndex = 199
        Me.margenSup.TickFrequency = 50
        '
        'margenDerLabel
        '
        margenDerLabel.AutoSize = True
        margenDerLabel.Location = New System.Drawing.Point(8, 93)
        margenDerLabel.Name = "margenDerLabel"
        margenDerLabel.TabIndex = 200
        margenDerLabel.Text = "Derecho"
        '
        'margenDer
        '
        Me.margenDer.AutoSize = False
        Me.margenDer.Location = New System.Drawing.Point(70, 86)
        Me.margenDer.Maximum = 1000
        Me.margenDer.Name = "margenDer"
        Me.margenDer.Size = New System.Drawing.Size(200, 30)
        Me.margenDer.TabIndex = 201
        Me.margenDer.TickFrequency = 50
        '
        'margenInfLabel
        '
        margenInfLabel.AutoSize = True
        margenInfLabel.Location = New System.Drawing.Point(8, 127)
        margenInfLabel.Name = "margenInfLabel"
        margenInfLabel.TabIndex = 202
        margenInfLabel.Text = "Inferior"
        '
        'margenInf
        '
        Me.margenInf.AutoSize = False
        Me.margenInf.Location = New System.Drawing.Point(70, 120)
        Me.margenInf.Maximum = 1000
        Me.margenInf.Name = "margenInf"
        Me.margenInf.Size = New System.Drawing.Size(200, 30)
        Me.margenInf.TabIndex = 203
        Me.margenInf.TickFrequency = 50
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ordenarBotonesHorizontal)
        Me.GroupBox17.Controls.Add(Me.ordenarBotonesVertical)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 490)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(280, 50)
        Me.GroupBox17.TabIndex = 204
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Orden de los botones"
        '
        'ordenarBotonesHorizontal
        '
        Me.ordenarBotonesHorizontal.Location = New System.Drawing.Point(8, 20)
        Me.ordenarBotonesHorizontal.Name = "ordenarBotonesHorizontal"
        Me.ordenarBotonesHorizontal.Size = New System.Drawing.Size(85, 17)
        Me.ordenarBotonesHorizontal.TabIndex = 205
        Me.ordenarBotonesHorizontal.Text = "Horizontal"
        Me.ordenarBotonesHorizontal.UseVisualStyleBackColor = True
        '
        'ordenarBotonesVertical
        '
        Me.ordenarBotonesVertical.Location = New System.Drawing.Point(120, 20)
        Me.ordenarBotonesVertical.Name = "ordenarBotonesVertical"
        Me.ordenarBotonesVertical.Size = New System.Drawing.Size(85, 17)
        Me.ordenarBotonesVertical.TabIndex = 206
        Me.ordenarBotonesVertical.Text = "Vertical"
        Me.ordenarBotonesVertical.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(TrackBar2Label)
        Me.GroupBox19.Controls.Add(Me.TrackBar2)
        Me.GroupBox19.Controls.Add(TrackBar1Label)
        Me.GroupBox19.Controls.Add(Me.TrackBar1)
        Me.GroupBox19.Location = New System.Drawing.Point(296, 6)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(280, 90)
        Me.GroupBox19.TabIndex = 207
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Posición del botón volver"
        '
        'TrackBar2Label
        '
        TrackBar2Label.AutoSize = True
        TrackBar2Label.Location = New System.Drawing.Point(8, 25)
        TrackBar2Label.Name = "TrackBar2Label"
        TrackBar2Label.TabIndex = 208
        TrackBar2Label.Text = "Izquierda"
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.Location = New System.Drawing.Point(70, 18)
        Me.TrackBar2.Maximum = 3000
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "volver_izq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar2.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar2.TabIndex = 209
        Me.TrackBar2.TickFrequency = 100
        '
        'TrackBar1Label
        '
        TrackBar1Label.AutoSize = True
        TrackBar1Label.Location = New System.Drawing.Point(8, 59)
        TrackBar1Label.Name = "TrackBar1Label"
        TrackBar1Label.TabIndex = 210
        TrackBar1Label.Text = "Arriba"
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.Location = New System.Drawing.Point(70, 52)
        Me.TrackBar1.Maximum = 3000
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "volver_sup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar1.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar1.TabIndex = 211
        Me.TrackBar1.TickFrequency = 100
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(numIntervaloRestBotonesLabel)
        Me.GroupBox22.Controls.Add(Me.numIntervaloRestBotones)
        Me.GroupBox22.Location = New System.Drawing.Point(296, 102)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(280, 50)
        Me.GroupBox22.TabIndex = 212
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Volver al menú principal"
        '
        'numIntervaloRestBotonesLabel
        '
        numIntervaloRestBotonesLabel.AutoSize = True
        numIntervaloRestBotonesLabel.Location = New System.Drawing.Point(8, 23)
        numIntervaloRestBotonesLabel.Name = "numIntervaloRestBotonesLabel"
        numIntervaloRestBotonesLabel.TabIndex = 213
        numIntervaloRestBotonesLabel.Text = "Segundos sin uso"
        '
        'numIntervaloRestBotones
        '
        Me.numIntervaloRestBotones.Location = New System.Drawing.Point(150, 20)
        Me.numIntervaloRestBotones.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numIntervaloRestBotones.Name = "numIntervaloRestBotones"
        Me.numIntervaloRestBotones.Size = New System.Drawing.Size(60, 20)
        Me.numIntervaloRestBotones.TabIndex = 214
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.CheckBox3)
        Me.GroupBox20.Controls.Add(mensajesTicketsPosicionXLabel)
        Me.GroupBox20.Controls.Add(Me.mensajesTicketsPosicionX)
        Me.GroupBox20.Controls.Add(mensajesTicketsPosicionYLabel)
        Me.GroupBox20.Controls.Add(Me.mensajesTicketsPosicionY)
        Me.GroupBox20.Controls.Add(Me.Button1)
        Me.GroupBox20.Location = New System.Drawing.Point(296, 158)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(280, 150)
        Me.GroupBox20.TabIndex = 215
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Mensaje al emitir un ticket"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(8, 20)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 216
        Me.CheckBox3.Text = "Mostrar mensaje emergente"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'mensajesTicketsPosicionXLabel
        '
        mensajesTicketsPosicionXLabel.AutoSize = True
        mensajesTicketsPosicionXLabel.Location = New System.Drawing.Point(8, 51)
        mensajesTicketsPosicionXLabel.Name = "mensajesTicketsPosicionXLabel"
        mensajesTicketsPosicionXLabel.TabIndex = 217
        mensajesTicketsPosicionXLabel.Text = "Posición X"
        '
        'mensajesTicketsPosicionX
        '
        Me.mensajesTicketsPosicionX.AutoSize = False
        Me.mensajesTicketsPosicionX.Location = New System.Drawing.Point(70, 44)
        Me.mensajesTicketsPosicionX.Maximum = 3000
        Me.mensajesTicketsPosicionX.Name = "mensajesTicketsPosicionX"
        Me.mensajesTicketsPosicionX.Size = New System.Drawing.Size(200, 30)
        Me.mensajesTicketsPosicionX.TabIndex = 218
        Me.mensajesTicketsPosicionX.TickFrequency = 100
        '
        'mensajesTicketsPosicionYLabel
        '
        mensajesTicketsPosicionYLabel.AutoSize = True
        mensajesTicketsPosicionYLabel.Location = New System.Drawing.Point(8, 85)
        mensajesTicketsPosicionYLabel.Name = "mensajesTicketsPosicionYLabel"
        mensajesTicketsPosicionYLabel.TabIndex = 219
        mensajesTicketsPosicionYLabel.Text = "Posición Y"
        '
        'mensajesTicketsPosicionY
        '
        Me.mensajesTicketsPosicionY.AutoSize = False
        Me.mensajesTicketsPosicionY.Location = New System.Drawing.Point(70, 78)
        Me.mensajesTicketsPosicionY.Maximum = 3000
        Me.mensajesTicketsPosicionY.Name = "mensajesTicketsPosicionY"
        Me.mensajesTicketsPosicionY.Size = New System.Drawing.Size(200, 30)
        Me.mensajesTicketsPosicionY.TabIndex = 220
        Me.mensajesTicketsPosicionY.TickFrequency = 100
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 116)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 221
        Me.Button1.Text = "Fuente del mensaje"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.chkPedirNumeroHabilitar)
        Me.GroupBox26.Controls.Add(numTiempoEsperaPedirNumeroLabel)
        Me.GroupBox26.Controls.Add(Me.numTiempoEsperaPedirNumero)
        Me.GroupBox26.Controls.Add(txtPedirNumeroColorFondoLabel)
        Me.GroupBox26.Controls.Add(Me.txtPedirNumeroColorFondo)
        Me.GroupBox26.Controls.Add(Me.btnPedirNumeroColorFondo)
        Me.GroupBox26.Controls.Add(txtPedirNumeroColorTituloLabel)
        Me.GroupBox26.Controls.Add(Me.txtPedirNumeroColorTitulo)
        Me.GroupBox26.Controls.Add(Me.btnPedirNumeroColorTitulo)
        Me.GroupBox26.Controls.Add(txtPedirNumeroColorNumeroLabel)
        Me.GroupBox26.Controls.Add(Me.txtPedirNumeroColorNumero)
        Me.GroupBox26.Controls.Add(Me.btnPedirNumeroColorNumero)
        Me.GroupBox26.Controls.Add(txtPedirNumeroTituloTextoLabel)
        Me.GroupBox26.Controls.Add(Me.txtPedirNumeroTituloTexto)
        Me.GroupBox26.Controls.Add(Me.btnPedirNumeroSeleccionarTituloFont)
        Me.GroupBox26.Controls.Add(Me.btnPedirNumeroNumeroFont)
        Me.GroupBox26.Location = New System.Drawing.Point(586, 6)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(280, 262)
        Me.GroupBox26.TabIndex = 222
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Pedir número"
        '
        'chkPedirNumeroHabilitar
        '
        Me.chkPedirNumeroHabilitar.AutoSize = True
        Me.chkPedirNumeroHabilitar.Location = New System.Drawing.Point(8, 20)
        Me.chkPedirNumeroHabilitar.Name = "chkPedirNumeroHabilitar"
        Me.chkPedirNumeroHabilitar.TabIndex = 223
        Me.chkPedirNumeroHabilitar.Text = "Pedir número al cliente"
        Me.chkPedirNumeroHabilitar.UseVisualStyleBackColor = True
        '
        'numTiempoEsperaPedirNumeroLabel
        '
        numTiempoEsperaPedirNumeroLabel.AutoSize = True
        numTiempoEsperaPedirNumeroLabel.Location = New System.Drawing.Point(8, 47)
        numTiempoEsperaPedirNumeroLabel.Name = "numTiempoEsperaPedirNumeroLabel"
        numTiempoEsperaPedirNumeroLabel.TabIndex = 224
        numTiempoEsperaPedirNumeroLabel.Text = "Segundos para volver"
        '
        'numTiempoEsperaPedirNumero
        '
        Me.numTiempoEsperaPedirNumero.Location = New System.Drawing.Point(150, 44)
        Me.numTiempoEsperaPedirNumero.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numTiempoEsperaPedirNumero.Name = "numTiempoEsperaPedirNumero"
        Me.numTiempoEsperaPedirNumero.Size = New System.Drawing.Size(60, 20)
        Me.numTiempoEsperaPedirNumero.TabIndex = 225
        '
        'txtPedirNumeroColorFondoLabel
        '
        txtPedirNumeroColorFondoLabel.AutoSize = True
        txtPedirNumeroColorFondoLabel.Location = New System.Drawing.Point(8, 73)
        txtPedirNumeroColorFondoLabel.Name = "txtPedirNumeroColorFondoLabel"
        txtPedirNumeroColorFondoLabel.TabIndex = 226
        txtPedirNumeroColorFondoLabel.Text = "Color de fondo"
        '
        'txtPedirNumeroColorFondo
        '
        Me.txtPedirNumeroColorFondo.Location = New System.Drawing.Point(110, 70)
        Me.txtPedirNumeroColorFondo.Name = "txtPedirNumeroColorFondo"
        Me.txtPedirNumeroColorFondo.ReadOnly = True
        Me.txtPedirNumeroColorFondo.Size = New System.Drawing.Size(120, 20)
        Me.txtPedirNumeroColorFondo.TabIndex = 227
        '
        'btnPedirNumeroColorFondo
        '
        Me.btnPedirNumeroColorFondo.Location = New System.Drawing.Point(236, 69)
        Me.btnPedirNumeroColorFondo.Name = "btnPedirNumeroColorFondo"
        Me.btnPedirNumeroColorFondo.Size = New System.Drawing.Size(30, 23)
        Me.btnPedirNumeroColorFondo.TabIndex = 228
        Me.btnPedirNumeroColorFondo.Text = "..."
        Me.btnPedirNumeroColorFondo.UseVisualStyleBackColor = True
        '
        'txtPedirNumeroColorTituloLabel
        '
        txtPedirNumeroColorTituloLabel.AutoSize = True
        txtPedirNumeroColorTituloLabel.Location = New System.Drawing.Point(8, 99)
        txtPedirNumeroColorTituloLabel.Name = "txtPedirNumeroColorTituloLabel"
        txtPedirNumeroColorTituloLabel.TabIndex = 229
        txtPedirNumeroColorTituloLabel.Text = "Color del título"
        '
        'txtPedirNumeroColorTitulo
        '
        Me.txtPedirNumeroColorTitulo.Location = New System.Drawing.Point(110, 96)
        Me.txtPedirNumeroColorTitulo.Name = "txtPedirNumeroColorTitulo"
        Me.txtPedirNumeroColorTitulo.ReadOnly = True
        Me.txtPedirNumeroColorTitulo.Size = New System.Drawing.Size(120, 20)
        Me.txtPedirNumeroColorTitulo.TabIndex = 230
        '
        'btnPedirNumeroColorTitulo
        '
        Me.btnPedirNumeroColorTitulo.Location = New System.Drawing.Point(236, 95)
        Me.btnPedirNumeroColorTitulo.Name = "btnPedirNumeroColorTitulo"
        Me.btnPedirNumeroColorTitulo.Size = New System.Drawing.Size(30, 23)
        Me.btnPedirNumeroColorTitulo.TabIndex = 231
        Me.btnPedirNumeroColorTitulo.Text = "..."
        Me.btnPedirNumeroColorTitulo.UseVisualStyleBackColor = True
        '
        'txtPedirNumeroColorNumeroLabel
        '
        txtPedirNumeroColorNumeroLabel.AutoSize = True
        txtPedirNumeroColorNumeroLabel.Location = New System.Drawing.Point(8, 125)
        txtPedirNumeroColorNumeroLabel.Name = "txtPedirNumeroColorNumeroLabel"
        txtPedirNumeroColorNumeroLabel.TabIndex = 232
        txtPedirNumeroColorNumeroLabel.Text = "Color del número"
        '
        'txtPedirNumeroColorNumero
        '
        Me.txtPedirNumeroColorNumero.Location = New System.Drawing.Point(110, 122)
        Me.txtPedirNumeroColorNumero.Name = "txtPedirNumeroColorNumero"
        Me.txtPedirNumeroColorNumero.ReadOnly = True
        Me.txtPedirNumeroColorNumero.Size = New System.Drawing.Size(120, 20)
        Me.txtPedirNumeroColorNumero.TabIndex = 233
        '
        'btnPedirNumeroColorNumero
        '
        Me.btnPedirNumeroColorNumero.Location = New System.Drawing.Point(236, 121)
        Me.btnPedirNumeroColorNumero.Name = "btnPedirNumeroColorNumero"
        Me.btnPedirNumeroColorNumero.Size = New System.Drawing.Size(30, 23)
        Me.btnPedirNumeroColorNumero.TabIndex = 234
        Me.btnPedirNumeroColorNumero.Text = "..."
        Me.btnPedirNumeroColorNumero.UseVisualStyleBackColor = True
        '
        'txtPedirNumeroTituloTextoLabel
        '
        txtPedirNumeroTituloTextoLabel.AutoSize = True
        txtPedirNumeroTituloTextoLabel.Location = New System.Drawing.Point(8, 151)
        txtPedirNumeroTituloTextoLabel.Name = "txtPedirNumeroTituloTextoLabel"
        txtPedirNumeroTituloTextoLabel.TabIndex = 235
        txtPedirNumeroTituloTextoLabel.Text = "Título"
        '
        'txtPedirNumeroTituloTexto
        '
        Me.txtPedirNumeroTituloTexto.Location = New System.Drawing.Point(110, 148)
        Me.txtPedirNumeroTituloTexto.Name = "txtPedirNumeroTituloTexto"
        Me.txtPedirNumeroTituloTexto.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "pedirnumero_titulo_texto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPedirNumeroTituloTexto.Size = New System.Drawing.Size(156, 20)
        Me.txtPedirNumeroTituloTexto.TabIndex = 236
        '
        'btnPedirNumeroSeleccionarTituloFont
        '
        Me.btnPedirNumeroSeleccionarTituloFont.Location = New System.Drawing.Point(8, 178)
        Me.btnPedirNumeroSeleccionarTituloFont.Name = "btnPedirNumeroSeleccionarTituloFont"
        Me.btnPedirNumeroSeleccionarTituloFont.Size = New System.Drawing.Size(125, 23)
        Me.btnPedirNumeroSeleccionarTituloFont.TabIndex = 237
        Me.btnPedirNumeroSeleccionarTituloFont.Text = "Fuente del título"
        Me.btnPedirNumeroSeleccionarTituloFont.UseVisualStyleBackColor = True
        '
        'btnPedirNumeroNumeroFont
        '
        Me.btnPedirNumeroNumeroFont.Location = New System.Drawing.Point(141, 178)
        Me.btnPedirNumeroNumeroFont.Name = "btnPedirNumeroNumeroFont"
        Me.btnPedirNumeroNumeroFont.Size = New System.Drawing.Size(125, 23)
        Me.btnPedirNumeroNumeroFont.TabIndex = 238
        Me.btnPedirNumeroNumeroFont.Text = "Fuente del número"
        Me.btnPedirNumeroNumeroFont.UseVisualStyleBackColor = True
        '
        'configurar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 628)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "configurar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurar"
        CType(Me.Ds_config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_cajeros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Servicios1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BotonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestosBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiciosBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamSubtitulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamServicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamPrefijoTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamNroTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamPrefijoFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamMensaje1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamMensaje2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamMensaje3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamMarca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImprimirAnchoPagina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImprimirMargenHorizontal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImprimirMargenVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPrioridadRelacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.config_emergente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Servicios1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacionesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BotonesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdenNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdpantallaNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFondoPantalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.botonAncho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.botonAlto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.margenIzq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.margenSup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.margenDer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.margenInf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntervaloRestBotones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mensajesTicketsPosicionX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mensajesTicketsPosicionY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTiempoEsperaPedirNumero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ta_disenoPantalla.ResumeLayout(False)
        Me.ta_disenoPantalla.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tab_botones.ResumeLayout(False)
        Me.tab_botones.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.tab_operaciones.ResumeLayout(False)
        Me.tab_operaciones.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.tab_servicios.ResumeLayout(False)
        Me.tab_servicios.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.tab_puestos.ResumeLayout(False)
        Me.tab_puestos.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.tab_operadores.ResumeLayout(False)
        Me.tab_operadores.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.tab_mensajes.ResumeLayout(False)
        Me.tab_mensajes.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.tab_generales.ResumeLayout(False)
        Me.tab_generales.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
