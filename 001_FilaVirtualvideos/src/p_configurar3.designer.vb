Partial Class p_configurar3
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label22 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim EstadoLabel As System.Windows.Forms.Label
        Dim OrdenLabel As System.Windows.Forms.Label
        Dim ColorLabel As System.Windows.Forms.Label
        Dim NombreLabel As System.Windows.Forms.Label
        Dim VelocidadLabel As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(p_configurar3))
        Me.Label3 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ColorfondoDialog = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnCambiarConexion = New System.Windows.Forms.ToolStripDropDownButton
        Me.lbl_statusbar = New System.Windows.Forms.ToolStripStatusLabel
        Me.botAbrirLogs = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TicketPlantilla = New System.Windows.Forms.TextBox
        Me.TicketTextoPrueba = New System.Windows.Forms.TextBox
        Me.btnColorFondo = New System.Windows.Forms.Button
        Me.chkMostrarVideo = New System.Windows.Forms.CheckBox
        Me.chkMostrarBanner = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Diseño = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.list_pantallas = New System.Windows.Forms.ComboBox
        Me.txt_pantalla = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.grpImagen1 = New System.Windows.Forms.GroupBox
        Me.imagen1Boton = New System.Windows.Forms.Button
        Me.imagen1EtiWidth = New System.Windows.Forms.Label
        Me.imagen1size = New System.Windows.Forms.TrackBar
        Me.Label11 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.diseno1 = New System.Windows.Forms.PictureBox
        Me.diseno2 = New System.Windows.Forms.PictureBox
        Me.diseno3 = New System.Windows.Forms.PictureBox
        Me.diseno4 = New System.Windows.Forms.PictureBox
        Me.diseno5 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.MensajesVerValor = New System.Windows.Forms.Label
        Me.MensajesHorValor = New System.Windows.Forms.Label
        Me.fondo = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TicketsVerValor = New System.Windows.Forms.Label
        Me.TicketsHorValor = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.VideoVerValor = New System.Windows.Forms.Label
        Me.VideoHorValor = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Tickets = New System.Windows.Forms.TabPage
        Me.grupoPantalla = New Syncfusion.Windows.Forms.Tools.IntegerTextBox
        Me.MostrarTicketsEjemplo = New System.Windows.Forms.CheckBox
        Me.chkMostrarTickets = New System.Windows.Forms.CheckBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ticketsPanelFilas = New Syncfusion.Windows.Forms.Tools.IntegerTextBox
        Me.ticketsPanelColumnas = New Syncfusion.Windows.Forms.Tools.IntegerTextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.ticketsColorFuente = New System.Windows.Forms.TextBox
        Me.ticketsColorfondo = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.TicketsBorde = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TicketsSeparador = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblEjemploTicket = New System.Windows.Forms.Label
        Me.TicketsLeerlostickets = New System.Windows.Forms.CheckBox
        Me.grpLectura = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnPrueba = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.TicketVoces = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Mensajes = New System.Windows.Forms.TabPage
        Me.chkMostrarMensajes = New System.Windows.Forms.CheckBox
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.mensajesColorFondo = New System.Windows.Forms.TextBox
        Me.btnMensajesColorFondo = New System.Windows.Forms.Button
        Me.lblFuenteMensajes = New System.Windows.Forms.Label
        Me.mensajes_font = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.MensajesDataGridView = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrdenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EstadoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.MensajesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_config = New FilaVirtual_videos.ds_config
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.MensajesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MensajesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.btn_color = New System.Windows.Forms.Button
        Me.NombreTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextoTextBox = New System.Windows.Forms.TextBox
        Me.OrdenTextBox = New System.Windows.Forms.TextBox
        Me.ColorTextBox = New System.Windows.Forms.TextBox
        Me.EstadoCheckBox = New System.Windows.Forms.CheckBox
        Me.Videos = New System.Windows.Forms.TabPage
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ModoPantallaTV = New System.Windows.Forms.RadioButton
        Me.ModoPantallaVideo = New System.Windows.Forms.RadioButton
        Me.TabVideoOrigen = New System.Windows.Forms.TabControl
        Me.tabVideo = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.txtExtensionesVideoEjemplo = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.btnCargarVideos = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtExtensionesVideo = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCarpetaVideos = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.tabTV = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.btnTVConfigPredet = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.btnTVStop = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TvCanal = New System.Windows.Forms.NumericUpDown
        Me.btnTVplay = New System.Windows.Forms.PictureBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.btnTVprevisualizar = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnTVDetectar = New System.Windows.Forms.Button
        Me.cboFrameSizes = New System.Windows.Forms.ComboBox
        Me.cboVideoDevices = New System.Windows.Forms.ComboBox
        Me.cboVideoSources = New System.Windows.Forms.ComboBox
        Me.cboFrameRates = New System.Windows.Forms.ComboBox
        Me.cboInputType = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Banner = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.numBannerTimer = New System.Windows.Forms.NumericUpDown
        Me.ImageStreamer1 = New Syncfusion.Windows.Forms.Tools.ImageStreamer
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.btnCarpetaImagenes = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.listImagenes = New System.Windows.Forms.ListBox
        Me.MensajesTableAdapter = New FilaVirtual_videos.ds_configTableAdapters.mensajesTableAdapter
        Me.TableAdapterManager = New FilaVirtual_videos.ds_configTableAdapters.TableAdapterManager
        Me.recordarPantalla = New System.Windows.Forms.CheckBox
        Me.bannerHeight = New System.Windows.Forms.TrackBar
        Me.bannerWidth = New System.Windows.Forms.TrackBar
        Me.chkMostrarLogo = New System.Windows.Forms.CheckBox
        Me.imagen1Image = New System.Windows.Forms.TextBox
        Me.mensajesHeight = New System.Windows.Forms.TrackBar
        Me.mensajesWidth = New System.Windows.Forms.TrackBar
        Me.ticketsHeight = New System.Windows.Forms.TrackBar
        Me.ticketsWidth = New System.Windows.Forms.TrackBar
        Me.VideosHeight = New System.Windows.Forms.TrackBar
        Me.VideosWidth = New System.Windows.Forms.TrackBar
        Me.TicketVelocidad = New System.Windows.Forms.TrackBar
        Me.TicketVolumen = New System.Windows.Forms.TrackBar
        Me.volumen = New System.Windows.Forms.TrackBar
        Me.carpetaVideos = New System.Windows.Forms.TextBox
        Me.velocidadMensajes = New System.Windows.Forms.TrackBar
        Me.txtExtensionesBanner = New System.Windows.Forms.TextBox
        Me.carpetaImagenes = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Label22 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        EstadoLabel = New System.Windows.Forms.Label
        OrdenLabel = New System.Windows.Forms.Label
        ColorLabel = New System.Windows.Forms.Label
        NombreLabel = New System.Windows.Forms.Label
        VelocidadLabel = New System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.Diseño.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.grpImagen1.SuspendLayout()
        CType(Me.imagen1size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.diseno1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diseno2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diseno3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diseno4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diseno5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Tickets.SuspendLayout()
        CType(Me.grupoPantalla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ticketsPanelFilas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ticketsPanelColumnas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLectura.SuspendLayout()
        Me.Mensajes.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MensajesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MensajesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_config, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.MensajesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MensajesBindingNavigator.SuspendLayout()
        Me.Videos.SuspendLayout()
        Me.TabVideoOrigen.SuspendLayout()
        Me.tabVideo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTV.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.btnTVStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvCanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTVplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Banner.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.numBannerTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bannerHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bannerWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mensajesHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mensajesWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ticketsHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ticketsWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VideosHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VideosWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketVelocidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketVolumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.velocidadMensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(10, 115)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(78, 13)
        Label22.TabIndex = 99
        Label22.Text = "Color del fondo"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(143, 99)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(48, 13)
        Label8.TabIndex = 75
        Label8.Text = "Volumen"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(13, 99)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(104, 13)
        Label9.TabIndex = 77
        Label9.Text = "Velocidad de lectura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'EstadoLabel
        '
        EstadoLabel.AutoSize = True
        EstadoLabel.Location = New System.Drawing.Point(330, 47)
        EstadoLabel.Name = "EstadoLabel"
        EstadoLabel.Size = New System.Drawing.Size(54, 13)
        EstadoLabel.TabIndex = 53
        EstadoLabel.Text = "Habilitado"
        '
        'OrdenLabel
        '
        OrdenLabel.AutoSize = True
        OrdenLabel.Location = New System.Drawing.Point(291, 103)
        OrdenLabel.Name = "OrdenLabel"
        OrdenLabel.Size = New System.Drawing.Size(36, 13)
        OrdenLabel.TabIndex = 55
        OrdenLabel.Text = "Orden"
        '
        'ColorLabel
        '
        ColorLabel.AutoSize = True
        ColorLabel.Location = New System.Drawing.Point(31, 103)
        ColorLabel.Name = "ColorLabel"
        ColorLabel.Size = New System.Drawing.Size(74, 13)
        ColorLabel.TabIndex = 51
        ColorLabel.Text = "Color del texto"
        '
        'NombreLabel
        '
        NombreLabel.AutoSize = True
        NombreLabel.Location = New System.Drawing.Point(2, 47)
        NombreLabel.Name = "NombreLabel"
        NombreLabel.Size = New System.Drawing.Size(103, 13)
        NombreLabel.TabIndex = 48
        NombreLabel.Text = "Nombre del mensaje"
        '
        'VelocidadLabel
        '
        VelocidadLabel.AutoSize = True
        VelocidadLabel.Location = New System.Drawing.Point(4, 23)
        VelocidadLabel.Name = "VelocidadLabel"
        VelocidadLabel.Size = New System.Drawing.Size(54, 13)
        VelocidadLabel.TabIndex = 57
        VelocidadLabel.Text = "Velocidad"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(4, 54)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(78, 13)
        Label42.TabIndex = 105
        Label42.Text = "Color del fondo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 315)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 26
        '
        'ColorfondoDialog
        '
        Me.ColorfondoDialog.AnyColor = True
        Me.ColorfondoDialog.FullOpen = True
        Me.ColorfondoDialog.SolidColorOnly = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(19, 19)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCambiarConexion, Me.lbl_statusbar, Me.botAbrirLogs})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 495)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(646, 25)
        Me.StatusStrip1.TabIndex = 47
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnCambiarConexion
        '
        Me.btnCambiarConexion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCambiarConexion.Image = My.Resources.Resources.database_gear
        Me.btnCambiarConexion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCambiarConexion.Name = "btnCambiarConexion"
        Me.btnCambiarConexion.Size = New System.Drawing.Size(32, 23)
        Me.btnCambiarConexion.Text = "Cambiar conexion"
        '
        'lbl_statusbar
        '
        Me.lbl_statusbar.Name = "lbl_statusbar"
        Me.lbl_statusbar.Size = New System.Drawing.Size(0, 20)
        '
        'botAbrirLogs
        '
        Me.botAbrirLogs.BackColor = System.Drawing.Color.Transparent
        Me.botAbrirLogs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.botAbrirLogs.Image = My.Resources.Resources._error
        Me.botAbrirLogs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.botAbrirLogs.Name = "botAbrirLogs"
        Me.botAbrirLogs.Size = New System.Drawing.Size(35, 23)
        Me.botAbrirLogs.Text = "Abrir carpeta de logs"
        '
        'TicketPlantilla
        '
        Me.TicketPlantilla.Location = New System.Drawing.Point(12, 29)
        Me.TicketPlantilla.Name = "TicketPlantilla"
        Me.TicketPlantilla.Size = New System.Drawing.Size(240, 20)
        Me.TicketPlantilla.TabIndex = 3
        Me.TicketPlantilla.Text = ",ticket, <ticket>, pasar a <puesto>"
        Me.ToolTip1.SetToolTip(Me.TicketPlantilla, "tokens obligatorios: <ticket> <servicio>")
        '
        'TicketTextoPrueba
        '
        Me.TicketTextoPrueba.Location = New System.Drawing.Point(441, 29)
        Me.TicketTextoPrueba.Multiline = True
        Me.TicketTextoPrueba.Name = "TicketTextoPrueba"
        Me.TicketTextoPrueba.Size = New System.Drawing.Size(184, 36)
        Me.TicketTextoPrueba.TabIndex = 83
        Me.TicketTextoPrueba.Text = ",ticket, C,A, 3, pasar a escritorio, 2"
        Me.ToolTip1.SetToolTip(Me.TicketTextoPrueba, "tokens obligatorios: <ticket> <servicio>")
        '
        'btnColorFondo
        '
        Me.btnColorFondo.Image = My.Resources.Resources.color_wheel
        Me.btnColorFondo.Location = New System.Drawing.Point(211, 108)
        Me.btnColorFondo.Name = "btnColorFondo"
        Me.btnColorFondo.Size = New System.Drawing.Size(27, 27)
        Me.btnColorFondo.TabIndex = 98
        Me.ToolTip1.SetToolTip(Me.btnColorFondo, "Clic para seleccionar color")
        Me.btnColorFondo.UseVisualStyleBackColor = True
        '
        'chkMostrarVideo
        '
        Me.chkMostrarVideo.AutoSize = True
        Me.chkMostrarVideo.Checked = True
        Me.chkMostrarVideo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMostrarVideo.Location = New System.Drawing.Point(7, 7)
        Me.chkMostrarVideo.Name = "chkMostrarVideo"
        Me.chkMostrarVideo.Size = New System.Drawing.Size(61, 17)
        Me.chkMostrarVideo.TabIndex = 72
        Me.chkMostrarVideo.Text = "Mostrar"
        Me.ToolTip1.SetToolTip(Me.chkMostrarVideo, "Usar esta opcion para mostrar video desde otra fuente")
        Me.chkMostrarVideo.UseVisualStyleBackColor = True
        '
        'chkMostrarBanner
        '
        Me.chkMostrarBanner.AutoSize = True
        Me.chkMostrarBanner.Checked = True
        Me.chkMostrarBanner.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMostrarBanner.Location = New System.Drawing.Point(7, 13)
        Me.chkMostrarBanner.Name = "chkMostrarBanner"
        Me.chkMostrarBanner.Size = New System.Drawing.Size(177, 17)
        Me.chkMostrarBanner.TabIndex = 75
        Me.chkMostrarBanner.Text = "Mostrar diapositiva de imagenes"
        Me.ToolTip1.SetToolTip(Me.chkMostrarBanner, "Usar esta opcion para mostrar video desde otra fuente")
        Me.chkMostrarBanner.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(406, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(276, 13)
        Me.Label19.TabIndex = 91
        Me.Label19.Text = "F2 o doble clic para enviar esta ventana a la otra pantalla"
        '
        'Diseño
        '
        Me.Diseño.Controls.Add(Me.GroupBox5)
        Me.Diseño.Controls.Add(Me.GroupBox12)
        Me.Diseño.Controls.Add(Me.grpImagen1)
        Me.Diseño.Controls.Add(Me.Label11)
        Me.Diseño.Controls.Add(Me.FlowLayoutPanel3)
        Me.Diseño.Controls.Add(Me.GroupBox7)
        Me.Diseño.Controls.Add(Label22)
        Me.Diseño.Controls.Add(Me.fondo)
        Me.Diseño.Controls.Add(Me.btnColorFondo)
        Me.Diseño.Controls.Add(Me.GroupBox6)
        Me.Diseño.Controls.Add(Me.GroupBox4)
        Me.Diseño.Controls.Add(Me.Label18)
        Me.Diseño.Location = New System.Drawing.Point(4, 22)
        Me.Diseño.Name = "Diseño"
        Me.Diseño.Padding = New System.Windows.Forms.Padding(3)
        Me.Diseño.Size = New System.Drawing.Size(638, 469)
        Me.Diseño.TabIndex = 4
        Me.Diseño.Text = "Diseño"
        Me.Diseño.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.recordarPantalla)
        Me.GroupBox5.Controls.Add(Me.list_pantallas)
        Me.GroupBox5.Controls.Add(Me.txt_pantalla)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(353, 76)
        Me.GroupBox5.TabIndex = 107
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Seleccionar puerto de video para mostrar el modulo"
        '
        'list_pantallas
        '
        Me.list_pantallas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.list_pantallas.DropDownWidth = 150
        Me.list_pantallas.FormattingEnabled = True
        Me.list_pantallas.Items.AddRange(New Object() {"Seleccionar"})
        Me.list_pantallas.Location = New System.Drawing.Point(6, 17)
        Me.list_pantallas.Name = "list_pantallas"
        Me.list_pantallas.Size = New System.Drawing.Size(107, 21)
        Me.list_pantallas.TabIndex = 65
        '
        'txt_pantalla
        '
        Me.txt_pantalla.Location = New System.Drawing.Point(118, 19)
        Me.txt_pantalla.Name = "txt_pantalla"
        Me.txt_pantalla.Size = New System.Drawing.Size(227, 20)
        Me.txt_pantalla.TabIndex = 66
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label12.Location = New System.Drawing.Point(5, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(335, 13)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Elija uno de los puertos disponibles en la lista de pantallas conectadas"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label49)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.bannerHeight)
        Me.GroupBox12.Controls.Add(Me.bannerWidth)
        Me.GroupBox12.Location = New System.Drawing.Point(144, 258)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(118, 104)
        Me.GroupBox12.TabIndex = 98
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Banner de imagenes"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 45)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(42, 13)
        Me.Label49.TabIndex = 85
        Me.Label49.Text = "Vertical"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 15)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(54, 13)
        Me.Label51.TabIndex = 76
        Me.Label51.Text = "Horizontal"
        '
        'grpImagen1
        '
        Me.grpImagen1.Controls.Add(Me.chkMostrarLogo)
        Me.grpImagen1.Controls.Add(Me.imagen1Boton)
        Me.grpImagen1.Controls.Add(Me.imagen1Image)
        Me.grpImagen1.Controls.Add(Me.imagen1EtiWidth)
        Me.grpImagen1.Controls.Add(Me.imagen1size)
        Me.grpImagen1.Location = New System.Drawing.Point(9, 368)
        Me.grpImagen1.Name = "grpImagen1"
        Me.grpImagen1.Size = New System.Drawing.Size(254, 94)
        Me.grpImagen1.TabIndex = 86
        Me.grpImagen1.TabStop = False
        Me.grpImagen1.Text = "Imagen 1"
        Me.grpImagen1.Visible = False
        '
        'imagen1Boton
        '
        Me.imagen1Boton.Image = My.Resources.Resources.image
        Me.imagen1Boton.Location = New System.Drawing.Point(4, 50)
        Me.imagen1Boton.Name = "imagen1Boton"
        Me.imagen1Boton.Size = New System.Drawing.Size(26, 25)
        Me.imagen1Boton.TabIndex = 87
        Me.imagen1Boton.UseVisualStyleBackColor = True
        '
        'imagen1EtiWidth
        '
        Me.imagen1EtiWidth.AutoSize = True
        Me.imagen1EtiWidth.Location = New System.Drawing.Point(81, 12)
        Me.imagen1EtiWidth.Name = "imagen1EtiWidth"
        Me.imagen1EtiWidth.Size = New System.Drawing.Size(46, 13)
        Me.imagen1EtiWidth.TabIndex = 76
        Me.imagen1EtiWidth.Text = "Tamaño"
        '
        'imagen1size
        '
        Me.imagen1size.BackColor = System.Drawing.Color.White
        Me.imagen1size.Location = New System.Drawing.Point(58, 27)
        Me.imagen1size.Maximum = 100
        Me.imagen1size.Name = "imagen1size"
        Me.imagen1size.Size = New System.Drawing.Size(104, 45)
        Me.imagen1size.TabIndex = 91
        Me.imagen1size.TickFrequency = 5
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label11.Location = New System.Drawing.Point(398, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(235, 13)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "Doble clic en la imagen para cargar un prediseño"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel3.AutoScroll = True
        Me.FlowLayoutPanel3.Controls.Add(Me.diseno1)
        Me.FlowLayoutPanel3.Controls.Add(Me.diseno2)
        Me.FlowLayoutPanel3.Controls.Add(Me.diseno3)
        Me.FlowLayoutPanel3.Controls.Add(Me.diseno4)
        Me.FlowLayoutPanel3.Controls.Add(Me.diseno5)
        Me.FlowLayoutPanel3.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(480, 29)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(153, 426)
        Me.FlowLayoutPanel3.TabIndex = 106
        '
        'diseno1
        '
        Me.diseno1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.diseno1.Image = My.Resources.Resources.layout1_v2
        Me.diseno1.Location = New System.Drawing.Point(3, 3)
        Me.diseno1.Name = "diseno1"
        Me.diseno1.Size = New System.Drawing.Size(129, 111)
        Me.diseno1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.diseno1.TabIndex = 77
        Me.diseno1.TabStop = False
        '
        'diseno2
        '
        Me.diseno2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.diseno2.Image = My.Resources.Resources.layout2_v2
        Me.diseno2.Location = New System.Drawing.Point(3, 120)
        Me.diseno2.Name = "diseno2"
        Me.diseno2.Size = New System.Drawing.Size(129, 111)
        Me.diseno2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.diseno2.TabIndex = 78
        Me.diseno2.TabStop = False
        '
        'diseno3
        '
        Me.diseno3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.diseno3.Image = My.Resources.Resources.layout5_v2
        Me.diseno3.Location = New System.Drawing.Point(3, 237)
        Me.diseno3.Name = "diseno3"
        Me.diseno3.Size = New System.Drawing.Size(129, 111)
        Me.diseno3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.diseno3.TabIndex = 93
        Me.diseno3.TabStop = False
        '
        'diseno4
        '
        Me.diseno4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.diseno4.Image = My.Resources.Resources.layout3_v2
        Me.diseno4.Location = New System.Drawing.Point(3, 354)
        Me.diseno4.Name = "diseno4"
        Me.diseno4.Size = New System.Drawing.Size(129, 111)
        Me.diseno4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.diseno4.TabIndex = 91
        Me.diseno4.TabStop = False
        '
        'diseno5
        '
        Me.diseno5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.diseno5.Image = My.Resources.Resources.layout4_v2
        Me.diseno5.Location = New System.Drawing.Point(3, 471)
        Me.diseno5.Name = "diseno5"
        Me.diseno5.Size = New System.Drawing.Size(129, 111)
        Me.diseno5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.diseno5.TabIndex = 92
        Me.diseno5.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.layout_base
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(2, 587)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(130, 108)
        Me.Panel2.TabIndex = 108
        Me.Panel2.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.MensajesVerValor)
        Me.GroupBox7.Controls.Add(Me.MensajesHorValor)
        Me.GroupBox7.Controls.Add(Me.mensajesHeight)
        Me.GroupBox7.Controls.Add(Me.mensajesWidth)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 142)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(118, 101)
        Me.GroupBox7.TabIndex = 96
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Mensajes"
        '
        'MensajesVerValor
        '
        Me.MensajesVerValor.AutoSize = True
        Me.MensajesVerValor.Location = New System.Drawing.Point(7, 46)
        Me.MensajesVerValor.Name = "MensajesVerValor"
        Me.MensajesVerValor.Size = New System.Drawing.Size(42, 13)
        Me.MensajesVerValor.TabIndex = 83
        Me.MensajesVerValor.Text = "Vertical"
        '
        'MensajesHorValor
        '
        Me.MensajesHorValor.AutoSize = True
        Me.MensajesHorValor.Location = New System.Drawing.Point(7, 14)
        Me.MensajesHorValor.Name = "MensajesHorValor"
        Me.MensajesHorValor.Size = New System.Drawing.Size(54, 13)
        Me.MensajesHorValor.TabIndex = 81
        Me.MensajesHorValor.Text = "Horizontal"
        '
        'fondo
        '
        Me.fondo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fondo.Enabled = False
        Me.fondo.Location = New System.Drawing.Point(91, 111)
        Me.fondo.Name = "fondo"
        Me.fondo.Size = New System.Drawing.Size(115, 20)
        Me.fondo.TabIndex = 100
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TicketsVerValor)
        Me.GroupBox6.Controls.Add(Me.TicketsHorValor)
        Me.GroupBox6.Controls.Add(Me.ticketsHeight)
        Me.GroupBox6.Controls.Add(Me.ticketsWidth)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 258)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(118, 104)
        Me.GroupBox6.TabIndex = 97
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Franja de Tickets"
        '
        'TicketsVerValor
        '
        Me.TicketsVerValor.AutoSize = True
        Me.TicketsVerValor.Location = New System.Drawing.Point(7, 45)
        Me.TicketsVerValor.Name = "TicketsVerValor"
        Me.TicketsVerValor.Size = New System.Drawing.Size(42, 13)
        Me.TicketsVerValor.TabIndex = 85
        Me.TicketsVerValor.Text = "Vertical"
        '
        'TicketsHorValor
        '
        Me.TicketsHorValor.AutoSize = True
        Me.TicketsHorValor.Location = New System.Drawing.Point(7, 15)
        Me.TicketsHorValor.Name = "TicketsHorValor"
        Me.TicketsHorValor.Size = New System.Drawing.Size(54, 13)
        Me.TicketsHorValor.TabIndex = 76
        Me.TicketsHorValor.Text = "Horizontal"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.VideoVerValor)
        Me.GroupBox4.Controls.Add(Me.VideoHorValor)
        Me.GroupBox4.Controls.Add(Me.VideosHeight)
        Me.GroupBox4.Controls.Add(Me.VideosWidth)
        Me.GroupBox4.Location = New System.Drawing.Point(145, 141)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(118, 102)
        Me.GroupBox4.TabIndex = 95
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Videos/TV"
        '
        'VideoVerValor
        '
        Me.VideoVerValor.AutoSize = True
        Me.VideoVerValor.Location = New System.Drawing.Point(7, 45)
        Me.VideoVerValor.Name = "VideoVerValor"
        Me.VideoVerValor.Size = New System.Drawing.Size(42, 13)
        Me.VideoVerValor.TabIndex = 83
        Me.VideoVerValor.Text = "Vertical"
        '
        'VideoHorValor
        '
        Me.VideoHorValor.AutoSize = True
        Me.VideoHorValor.Location = New System.Drawing.Point(7, 15)
        Me.VideoHorValor.Name = "VideoHorValor"
        Me.VideoHorValor.Size = New System.Drawing.Size(54, 13)
        Me.VideoHorValor.TabIndex = 81
        Me.VideoHorValor.Text = "Horizontal"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(171, 13)
        Me.Label18.TabIndex = 94
        Me.Label18.Text = "Elegir distribución de los elementos"
        '
        'Tickets
        '
        Me.Tickets.Controls.Add(Me.Label58)
        Me.Tickets.Controls.Add(Me.grupoPantalla)
        Me.Tickets.Controls.Add(Me.MostrarTicketsEjemplo)
        Me.Tickets.Controls.Add(Me.chkMostrarTickets)
        Me.Tickets.Controls.Add(Me.Label44)
        Me.Tickets.Controls.Add(Me.Label21)
        Me.Tickets.Controls.Add(Me.Label20)
        Me.Tickets.Controls.Add(Me.GroupBox3)
        Me.Tickets.Controls.Add(Me.TicketsLeerlostickets)
        Me.Tickets.Controls.Add(Me.grpLectura)
        Me.Tickets.Location = New System.Drawing.Point(4, 22)
        Me.Tickets.Name = "Tickets"
        Me.Tickets.Size = New System.Drawing.Size(638, 469)
        Me.Tickets.TabIndex = 2
        Me.Tickets.Text = "Tickets"
        Me.Tickets.UseVisualStyleBackColor = True
        '
        'grupoPantalla
        '
        '
        '
        '
        Me.grupoPantalla.BeforeTouchSize = New System.Drawing.Size(39, 20)
        Me.grupoPantalla.IntegerValue = CType(1, Long)
        Me.grupoPantalla.Location = New System.Drawing.Point(126, 28)
        Me.grupoPantalla.Margin = New System.Windows.Forms.Padding(2)
        Me.grupoPantalla.MaxValue = CType(10, Long)
        Me.grupoPantalla.MinValue = CType(1, Long)
        Me.grupoPantalla.Name = "grupoPantalla"
        Me.grupoPantalla.Size = New System.Drawing.Size(68, 20)
        Me.grupoPantalla.TabIndex = 124
        Me.grupoPantalla.Text = "1"
        '
        'MostrarTicketsEjemplo
        '
        Me.MostrarTicketsEjemplo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MostrarTicketsEjemplo.AutoSize = True
        Me.MostrarTicketsEjemplo.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostrarTicketsEjemplo.Location = New System.Drawing.Point(513, 7)
        Me.MostrarTicketsEjemplo.Name = "MostrarTicketsEjemplo"
        Me.MostrarTicketsEjemplo.Size = New System.Drawing.Size(121, 20)
        Me.MostrarTicketsEjemplo.TabIndex = 116
        Me.MostrarTicketsEjemplo.Text = "Mostrar preview"
        Me.MostrarTicketsEjemplo.UseVisualStyleBackColor = True
        '
        'chkMostrarTickets
        '
        Me.chkMostrarTickets.AutoSize = True
        Me.chkMostrarTickets.Checked = True
        Me.chkMostrarTickets.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMostrarTickets.Location = New System.Drawing.Point(7, 7)
        Me.chkMostrarTickets.Name = "chkMostrarTickets"
        Me.chkMostrarTickets.Size = New System.Drawing.Size(95, 17)
        Me.chkMostrarTickets.TabIndex = 88
        Me.chkMostrarTickets.Text = "Mostrar tickets"
        Me.chkMostrarTickets.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMostrarTickets.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label44.Location = New System.Drawing.Point(19, 50)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(608, 37)
        Me.Label44.TabIndex = 87
        Me.Label44.Text = resources.GetString("Label44.Text")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Location = New System.Drawing.Point(198, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(235, 13)
        Me.Label21.TabIndex = 85
        Me.Label21.Text = "Mostrar solo los tickets asignados a esta pantalla"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(18, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 13)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "Grupo de pantalla #"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.LinkLabel5)
        Me.GroupBox3.Controls.Add(Me.LinkLabel4)
        Me.GroupBox3.Controls.Add(Me.LinkLabel3)
        Me.GroupBox3.Controls.Add(Me.ticketsPanelFilas)
        Me.GroupBox3.Controls.Add(Me.ticketsPanelColumnas)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.ticketsColorFuente)
        Me.GroupBox3.Controls.Add(Me.ticketsColorfondo)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.LinkLabel1)
        Me.GroupBox3.Controls.Add(Me.TicketsBorde)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.TicketsSeparador)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.lblEjemploTicket)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 99)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(626, 157)
        Me.GroupBox3.TabIndex = 64
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tickets"
        '
        'ticketsPanelFilas
        '
        '
        '
        '
        Me.ticketsPanelFilas.BeforeTouchSize = New System.Drawing.Size(39, 20)
        Me.ticketsPanelFilas.IntegerValue = CType(1, Long)
        Me.ticketsPanelFilas.Location = New System.Drawing.Point(153, 82)
        Me.ticketsPanelFilas.Margin = New System.Windows.Forms.Padding(2)
        Me.ticketsPanelFilas.MaxValue = CType(10, Long)
        Me.ticketsPanelFilas.MinValue = CType(1, Long)
        Me.ticketsPanelFilas.Name = "ticketsPanelFilas"
        Me.ticketsPanelFilas.Size = New System.Drawing.Size(39, 20)
        Me.ticketsPanelFilas.TabIndex = 123
        Me.ticketsPanelFilas.Text = "1"
        '
        'ticketsPanelColumnas
        '
        '
        '
        '
        Me.ticketsPanelColumnas.BeforeTouchSize = New System.Drawing.Size(39, 20)
        Me.ticketsPanelColumnas.IntegerValue = CType(1, Long)
        Me.ticketsPanelColumnas.Location = New System.Drawing.Point(153, 60)
        Me.ticketsPanelColumnas.Margin = New System.Windows.Forms.Padding(2)
        Me.ticketsPanelColumnas.MaxValue = CType(10, Long)
        Me.ticketsPanelColumnas.MinValue = CType(1, Long)
        Me.ticketsPanelColumnas.Name = "ticketsPanelColumnas"
        Me.ticketsPanelColumnas.Size = New System.Drawing.Size(39, 20)
        Me.ticketsPanelColumnas.TabIndex = 122
        Me.ticketsPanelColumnas.Text = "1"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label54.Location = New System.Drawing.Point(197, 82)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 13)
        Me.Label54.TabIndex = 119
        Me.Label54.Text = "Filas"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label52.Location = New System.Drawing.Point(197, 64)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(53, 13)
        Me.Label52.TabIndex = 117
        Me.Label52.Text = "Columnas"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(7, 58)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 13)
        Me.Label53.TabIndex = 116
        Me.Label53.Text = "Diseño de la tabla de ticket"
        '
        'ticketsColorFuente
        '
        Me.ticketsColorFuente.BackColor = My.MySettings.Default.ticketsColorFuente
        Me.ticketsColorFuente.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ticketsColorFuente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ticketsColorFuente.Enabled = False
        Me.ticketsColorFuente.Location = New System.Drawing.Point(77, 127)
        Me.ticketsColorFuente.Name = "ticketsColorFuente"
        Me.ticketsColorFuente.Size = New System.Drawing.Size(48, 20)
        Me.ticketsColorFuente.TabIndex = 115
        '
        'ticketsColorfondo
        '
        Me.ticketsColorfondo.BackColor = My.MySettings.Default.ticketsColorFondo
        Me.ticketsColorfondo.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ticketsColorFondo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ticketsColorfondo.Enabled = False
        Me.ticketsColorfondo.Location = New System.Drawing.Point(77, 102)
        Me.ticketsColorfondo.Name = "ticketsColorfondo"
        Me.ticketsColorfondo.Size = New System.Drawing.Size(48, 20)
        Me.ticketsColorfondo.TabIndex = 112
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label24.Location = New System.Drawing.Point(10, 37)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(276, 26)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "Unchecked muestra la lista de tickets pendientes en cola "
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(186, 17)
        Me.CheckBox1.TabIndex = 87
        Me.CheckBox1.Text = "Mostrar la lista de tickets llamados"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(431, 18)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(179, 13)
        Me.LinkLabel1.TabIndex = 85
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Mapa de caracteres para copiar otro"
        '
        'TicketsBorde
        '
        Me.TicketsBorde.AutoSize = True
        Me.TicketsBorde.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TicketsBorde.Location = New System.Drawing.Point(10, 78)
        Me.TicketsBorde.Name = "TicketsBorde"
        Me.TicketsBorde.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TicketsBorde.Size = New System.Drawing.Size(130, 17)
        Me.TicketsBorde.TabIndex = 84
        Me.TicketsBorde.Text = "Usar borde de la tabla"
        Me.TicketsBorde.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label14.Location = New System.Drawing.Point(292, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 13)
        Me.Label14.TabIndex = 82
        Me.Label14.Text = "entre el NRO de ticket y el PUESTO"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(370, 9)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(42, 27)
        Me.TextBox2.TabIndex = 75
        Me.TextBox2.Text = "→⇒"
        '
        'TicketsSeparador
        '
        Me.TicketsSeparador.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketsSeparador.Location = New System.Drawing.Point(345, 9)
        Me.TicketsSeparador.Name = "TicketsSeparador"
        Me.TicketsSeparador.Size = New System.Drawing.Size(19, 27)
        Me.TicketsSeparador.TabIndex = 74
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(283, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "Separador"
        '
        'lblEjemploTicket
        '
        Me.lblEjemploTicket.AutoSize = True
        Me.lblEjemploTicket.BackColor = My.MySettings.Default.ticketsColorFondo
        Me.lblEjemploTicket.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "ticketsFuente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblEjemploTicket.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "ticketsColorFondo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblEjemploTicket.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ticketsColorFuente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblEjemploTicket.Font = My.MySettings.Default.ticketsFuente
        Me.lblEjemploTicket.ForeColor = My.MySettings.Default.ticketsColorFuente
        Me.lblEjemploTicket.Location = New System.Drawing.Point(281, 86)
        Me.lblEjemploTicket.Name = "lblEjemploTicket"
        Me.lblEjemploTicket.Size = New System.Drawing.Size(337, 57)
        Me.lblEjemploTicket.TabIndex = 72
        Me.lblEjemploTicket.Text = "CA-36 => CAJA 1"
        '
        'TicketsLeerlostickets
        '
        Me.TicketsLeerlostickets.AutoSize = True
        Me.TicketsLeerlostickets.Checked = True
        Me.TicketsLeerlostickets.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TicketsLeerlostickets.Location = New System.Drawing.Point(7, 278)
        Me.TicketsLeerlostickets.Name = "TicketsLeerlostickets"
        Me.TicketsLeerlostickets.Size = New System.Drawing.Size(306, 17)
        Me.TicketsLeerlostickets.TabIndex = 80
        Me.TicketsLeerlostickets.Text = "Usar llamado de tickets en voz alta por audio de televisores"
        Me.TicketsLeerlostickets.UseVisualStyleBackColor = True
        '
        'grpLectura
        '
        Me.grpLectura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpLectura.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpLectura.Controls.Add(Me.Label57)
        Me.grpLectura.Controls.Add(Me.Label56)
        Me.grpLectura.Controls.Add(Me.TicketTextoPrueba)
        Me.grpLectura.Controls.Add(Me.Label25)
        Me.grpLectura.Controls.Add(Me.Label13)
        Me.grpLectura.Controls.Add(Me.btnPrueba)
        Me.grpLectura.Controls.Add(Me.TicketVelocidad)
        Me.grpLectura.Controls.Add(Label9)
        Me.grpLectura.Controls.Add(Label8)
        Me.grpLectura.Controls.Add(Me.TicketPlantilla)
        Me.grpLectura.Controls.Add(Me.TicketVolumen)
        Me.grpLectura.Controls.Add(Me.Label7)
        Me.grpLectura.Controls.Add(Me.TicketVoces)
        Me.grpLectura.Controls.Add(Me.Label5)
        Me.grpLectura.Location = New System.Drawing.Point(9, 295)
        Me.grpLectura.Name = "grpLectura"
        Me.grpLectura.Size = New System.Drawing.Size(629, 169)
        Me.grpLectura.TabIndex = 65
        Me.grpLectura.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(438, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Prueba de llamado"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Location = New System.Drawing.Point(10, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(241, 39)
        Me.Label13.TabIndex = 81
        Me.Label13.Text = "Incluir los tokens obligatorios: <ticket> <puesto>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El simbolo coma ( , ) sirve " & _
            "para agregar una pausa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ej: ticket, <ticket>, pasar a <puesto>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnPrueba
        '
        Me.btnPrueba.BackColor = System.Drawing.Color.Silver
        Me.btnPrueba.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrueba.Image = My.Resources.Resources.play
        Me.btnPrueba.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrueba.Location = New System.Drawing.Point(441, 94)
        Me.btnPrueba.Name = "btnPrueba"
        Me.btnPrueba.Size = New System.Drawing.Size(92, 44)
        Me.btnPrueba.TabIndex = 79
        Me.btnPrueba.Text = "Probar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "audio"
        Me.btnPrueba.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrueba.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Plantilla"
        '
        'TicketVoces
        '
        Me.TicketVoces.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TicketVoces.FormattingEnabled = True
        Me.TicketVoces.Location = New System.Drawing.Point(258, 29)
        Me.TicketVoces.Name = "TicketVoces"
        Me.TicketVoces.Size = New System.Drawing.Size(164, 21)
        Me.TicketVoces.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(257, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Voces disponibles en este equipo"
        '
        'Mensajes
        '
        Me.Mensajes.Controls.Add(Me.chkMostrarMensajes)
        Me.Mensajes.Controls.Add(Me.LinkLabel2)
        Me.Mensajes.Controls.Add(Me.GroupBox2)
        Me.Mensajes.Controls.Add(Me.MensajesDataGridView)
        Me.Mensajes.Controls.Add(Me.GroupBox8)
        Me.Mensajes.Location = New System.Drawing.Point(4, 22)
        Me.Mensajes.Name = "Mensajes"
        Me.Mensajes.Padding = New System.Windows.Forms.Padding(3)
        Me.Mensajes.Size = New System.Drawing.Size(638, 469)
        Me.Mensajes.TabIndex = 1
        Me.Mensajes.Text = "Mensajes"
        Me.Mensajes.UseVisualStyleBackColor = True
        '
        'chkMostrarMensajes
        '
        Me.chkMostrarMensajes.AutoSize = True
        Me.chkMostrarMensajes.Checked = True
        Me.chkMostrarMensajes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMostrarMensajes.Location = New System.Drawing.Point(8, 6)
        Me.chkMostrarMensajes.Name = "chkMostrarMensajes"
        Me.chkMostrarMensajes.Size = New System.Drawing.Size(108, 17)
        Me.chkMostrarMensajes.TabIndex = 75
        Me.chkMostrarMensajes.Text = "Mostrar mensajes"
        Me.chkMostrarMensajes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMostrarMensajes.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(532, 3)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(64, 13)
        Me.LinkLabel2.TabIndex = 83
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Restablecer"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Label42)
        Me.GroupBox2.Controls.Add(Me.mensajesColorFondo)
        Me.GroupBox2.Controls.Add(Me.btnMensajesColorFondo)
        Me.GroupBox2.Controls.Add(Me.lblFuenteMensajes)
        Me.GroupBox2.Controls.Add(Me.mensajes_font)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(VelocidadLabel)
        Me.GroupBox2.Controls.Add(Me.velocidadMensajes)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(610, 81)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        '
        'mensajesColorFondo
        '
        Me.mensajesColorFondo.Enabled = False
        Me.mensajesColorFondo.Location = New System.Drawing.Point(86, 51)
        Me.mensajesColorFondo.Name = "mensajesColorFondo"
        Me.mensajesColorFondo.Size = New System.Drawing.Size(115, 20)
        Me.mensajesColorFondo.TabIndex = 106
        '
        'btnMensajesColorFondo
        '
        Me.btnMensajesColorFondo.Image = My.Resources.Resources.color_wheel
        Me.btnMensajesColorFondo.Location = New System.Drawing.Point(206, 48)
        Me.btnMensajesColorFondo.Name = "btnMensajesColorFondo"
        Me.btnMensajesColorFondo.Size = New System.Drawing.Size(27, 27)
        Me.btnMensajesColorFondo.TabIndex = 104
        Me.btnMensajesColorFondo.UseVisualStyleBackColor = True
        '
        'lblFuenteMensajes
        '
        Me.lblFuenteMensajes.Location = New System.Drawing.Point(266, 14)
        Me.lblFuenteMensajes.Name = "lblFuenteMensajes"
        Me.lblFuenteMensajes.Size = New System.Drawing.Size(366, 50)
        Me.lblFuenteMensajes.TabIndex = 74
        Me.lblFuenteMensajes.Text = "Gracias por su preferencia"
        Me.lblFuenteMensajes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mensajes_font
        '
        Me.mensajes_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensajes_font.Image = My.Resources.Resources.font
        Me.mensajes_font.Location = New System.Drawing.Point(238, 11)
        Me.mensajes_font.Name = "mensajes_font"
        Me.mensajes_font.Size = New System.Drawing.Size(26, 26)
        Me.mensajes_font.TabIndex = 62
        Me.mensajes_font.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(191, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Fuente"
        '
        'MensajesDataGridView
        '
        ' Rows are added with the navigator: Mono's grid put its empty new row in the table, saved as a blank message.
        Me.MensajesDataGridView.AllowUserToAddRows = False
        Me.MensajesDataGridView.AllowUserToOrderColumns = True
        Me.MensajesDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MensajesDataGridView.AutoGenerateColumns = False
        Me.MensajesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.MensajesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.OrdenDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.TextoDataGridViewTextBoxColumn, Me.ColorDataGridViewTextBoxColumn, Me.EstadoDataGridViewCheckBoxColumn})
        Me.MensajesDataGridView.DataSource = Me.MensajesBindingSource
        Me.MensajesDataGridView.Location = New System.Drawing.Point(6, 244)
        Me.MensajesDataGridView.Name = "MensajesDataGridView"
        Me.MensajesDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.MensajesDataGridView.RowHeadersVisible = False
        Me.MensajesDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.MensajesDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MensajesDataGridView.Size = New System.Drawing.Size(609, 229)
        Me.MensajesDataGridView.TabIndex = 48
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        Me.IdDataGridViewTextBoxColumn.Width = 40
        '
        'OrdenDataGridViewTextBoxColumn
        '
        Me.OrdenDataGridViewTextBoxColumn.DataPropertyName = "orden"
        Me.OrdenDataGridViewTextBoxColumn.HeaderText = "orden"
        Me.OrdenDataGridViewTextBoxColumn.Name = "OrdenDataGridViewTextBoxColumn"
        Me.OrdenDataGridViewTextBoxColumn.Width = 35
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "nombre"
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "nombre"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        '
        'TextoDataGridViewTextBoxColumn
        '
        Me.TextoDataGridViewTextBoxColumn.DataPropertyName = "texto"
        Me.TextoDataGridViewTextBoxColumn.HeaderText = "texto"
        Me.TextoDataGridViewTextBoxColumn.Name = "TextoDataGridViewTextBoxColumn"
        Me.TextoDataGridViewTextBoxColumn.Width = 400
        '
        'ColorDataGridViewTextBoxColumn
        '
        Me.ColorDataGridViewTextBoxColumn.DataPropertyName = "color"
        Me.ColorDataGridViewTextBoxColumn.HeaderText = "color"
        Me.ColorDataGridViewTextBoxColumn.Name = "ColorDataGridViewTextBoxColumn"
        Me.ColorDataGridViewTextBoxColumn.Width = 50
        '
        'EstadoDataGridViewCheckBoxColumn
        '
        Me.EstadoDataGridViewCheckBoxColumn.DataPropertyName = "estado"
        Me.EstadoDataGridViewCheckBoxColumn.HeaderText = "estado"
        Me.EstadoDataGridViewCheckBoxColumn.Name = "EstadoDataGridViewCheckBoxColumn"
        Me.EstadoDataGridViewCheckBoxColumn.Width = 35
        '
        'MensajesBindingSource
        '
        Me.MensajesBindingSource.DataMember = "mensajes"
        Me.MensajesBindingSource.DataSource = Me.Ds_config
        '
        'Ds_config
        '
        Me.Ds_config.DataSetName = "ds_config"
        Me.Ds_config.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.MensajesBindingNavigator)
        Me.GroupBox8.Controls.Add(NombreLabel)
        Me.GroupBox8.Controls.Add(Me.btn_color)
        Me.GroupBox8.Controls.Add(Me.NombreTextBox)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.TextoTextBox)
        Me.GroupBox8.Controls.Add(Me.OrdenTextBox)
        Me.GroupBox8.Controls.Add(ColorLabel)
        Me.GroupBox8.Controls.Add(OrdenLabel)
        Me.GroupBox8.Controls.Add(Me.ColorTextBox)
        Me.GroupBox8.Controls.Add(Me.EstadoCheckBox)
        Me.GroupBox8.Controls.Add(EstadoLabel)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 102)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(609, 137)
        Me.GroupBox8.TabIndex = 84
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Mensaje"
        '
        'MensajesBindingNavigator
        '
        Me.MensajesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MensajesBindingNavigator.BindingSource = Me.MensajesBindingSource
        Me.MensajesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MensajesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MensajesBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.MensajesBindingNavigator.ImageScalingSize = New System.Drawing.Size(19, 19)
        Me.MensajesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MensajesBindingNavigatorSaveItem})
        Me.MensajesBindingNavigator.Location = New System.Drawing.Point(63, 15)
        Me.MensajesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MensajesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MensajesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MensajesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MensajesBindingNavigator.Name = "MensajesBindingNavigator"
        Me.MensajesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MensajesBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MensajesBindingNavigator.Size = New System.Drawing.Size(280, 26)
        Me.MensajesBindingNavigator.TabIndex = 6
        Me.MensajesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 23)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 23)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 23)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 23)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 23)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 26)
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 26)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 23)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 23)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 26)
        '
        'MensajesBindingNavigatorSaveItem
        '
        Me.MensajesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MensajesBindingNavigatorSaveItem.Image = CType(resources.GetObject("MensajesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MensajesBindingNavigatorSaveItem.Name = "MensajesBindingNavigatorSaveItem"
        Me.MensajesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.MensajesBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'btn_color
        '
        Me.btn_color.Image = My.Resources.Resources.color_wheel
        Me.btn_color.Location = New System.Drawing.Point(232, 97)
        Me.btn_color.Name = "btn_color"
        Me.btn_color.Size = New System.Drawing.Size(27, 27)
        Me.btn_color.TabIndex = 46
        Me.btn_color.UseVisualStyleBackColor = True
        '
        'NombreTextBox
        '
        ' The message's boxes write on change: Mono has no ContainerControl.Validate and its EndEdit pulls no control values.
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "nombre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NombreTextBox.Location = New System.Drawing.Point(111, 43)
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(213, 20)
        Me.NombreTextBox.TabIndex = 49
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Texto del Mensaje"
        '
        'TextoTextBox
        '
        Me.TextoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "texto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextoTextBox.Location = New System.Drawing.Point(111, 70)
        Me.TextoTextBox.MaxLength = 250
        Me.TextoTextBox.Multiline = True
        Me.TextoTextBox.Name = "TextoTextBox"
        Me.TextoTextBox.Size = New System.Drawing.Size(467, 20)
        Me.TextoTextBox.TabIndex = 50
        '
        'OrdenTextBox
        '
        ' FormattingEnabled again: Mono's Binding drops the constructor's, and an empty box then throws instead of failing the parse.
        Me.OrdenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "orden", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.OrdenTextBox.Location = New System.Drawing.Point(333, 100)
        Me.OrdenTextBox.Name = "OrdenTextBox"
        Me.OrdenTextBox.Size = New System.Drawing.Size(77, 20)
        Me.OrdenTextBox.TabIndex = 56
        '
        'ColorTextBox
        '
        Me.ColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MensajesBindingSource, "color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ColorTextBox.Location = New System.Drawing.Point(111, 100)
        Me.ColorTextBox.Name = "ColorTextBox"
        Me.ColorTextBox.Size = New System.Drawing.Size(115, 20)
        Me.ColorTextBox.TabIndex = 52
        '
        'EstadoCheckBox
        '
        Me.EstadoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MensajesBindingSource, "estado", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.EstadoCheckBox.Location = New System.Drawing.Point(390, 41)
        Me.EstadoCheckBox.Name = "EstadoCheckBox"
        Me.EstadoCheckBox.Size = New System.Drawing.Size(15, 24)
        Me.EstadoCheckBox.TabIndex = 54
        Me.EstadoCheckBox.UseVisualStyleBackColor = True
        '
        'Videos
        '
        Me.Videos.Controls.Add(Me.chkMostrarVideo)
        Me.Videos.Controls.Add(Me.RadioButton1)
        Me.Videos.Controls.Add(Me.ModoPantallaTV)
        Me.Videos.Controls.Add(Me.ModoPantallaVideo)
        Me.Videos.Controls.Add(Me.TabVideoOrigen)
        Me.Videos.Location = New System.Drawing.Point(4, 22)
        Me.Videos.Name = "Videos"
        Me.Videos.Padding = New System.Windows.Forms.Padding(3)
        Me.Videos.Size = New System.Drawing.Size(638, 469)
        Me.Videos.TabIndex = 0
        Me.Videos.Text = "Videos/TV"
        Me.Videos.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(302, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(140, 17)
        Me.RadioButton1.TabIndex = 51
        Me.RadioButton1.Text = "Ninguno (ocultar videos)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ModoPantallaTV
        '
        Me.ModoPantallaTV.AutoSize = True
        Me.ModoPantallaTV.Location = New System.Drawing.Point(200, 3)
        Me.ModoPantallaTV.Name = "ModoPantallaTV"
        Me.ModoPantallaTV.Size = New System.Drawing.Size(100, 17)
        Me.ModoPantallaTV.TabIndex = 50
        Me.ModoPantallaTV.Text = "TV Capturadora"
        Me.ModoPantallaTV.UseVisualStyleBackColor = True
        '
        'ModoPantallaVideo
        '
        Me.ModoPantallaVideo.AutoSize = True
        Me.ModoPantallaVideo.Checked = True
        Me.ModoPantallaVideo.Location = New System.Drawing.Point(85, 3)
        Me.ModoPantallaVideo.Name = "ModoPantallaVideo"
        Me.ModoPantallaVideo.Size = New System.Drawing.Size(116, 17)
        Me.ModoPantallaVideo.TabIndex = 49
        Me.ModoPantallaVideo.TabStop = True
        Me.ModoPantallaVideo.Text = "Archivos de Videos"
        Me.ModoPantallaVideo.UseVisualStyleBackColor = True
        '
        'TabVideoOrigen
        '
        Me.TabVideoOrigen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabVideoOrigen.Controls.Add(Me.tabVideo)
        Me.TabVideoOrigen.Controls.Add(Me.tabTV)
        Me.TabVideoOrigen.Location = New System.Drawing.Point(4, 27)
        Me.TabVideoOrigen.Name = "TabVideoOrigen"
        Me.TabVideoOrigen.SelectedIndex = 0
        Me.TabVideoOrigen.Size = New System.Drawing.Size(634, 439)
        Me.TabVideoOrigen.TabIndex = 48
        '
        'tabVideo
        '
        Me.tabVideo.Controls.Add(Me.GroupBox1)
        Me.tabVideo.Controls.Add(Me.ListBox1)
        Me.tabVideo.Location = New System.Drawing.Point(4, 22)
        Me.tabVideo.Name = "tabVideo"
        Me.tabVideo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVideo.Size = New System.Drawing.Size(626, 413)
        Me.tabVideo.TabIndex = 0
        Me.tabVideo.Text = "Archivos de Video"
        Me.tabVideo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.PictureBox9)
        Me.GroupBox1.Controls.Add(Me.PictureBox8)
        Me.GroupBox1.Controls.Add(Me.txtExtensionesVideoEjemplo)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.btnCargarVideos)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.txtExtensionesVideo)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.volumen)
        Me.GroupBox1.Controls.Add(Me.btnCarpetaVideos)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.carpetaVideos)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(614, 217)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Videos"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources._stop
        Me.PictureBox9.Location = New System.Drawing.Point(506, 54)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(40, 38)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 86
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.play
        Me.PictureBox8.Location = New System.Drawing.Point(548, 54)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(40, 38)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 85
        Me.PictureBox8.TabStop = False
        '
        'txtExtensionesVideoEjemplo
        '
        Me.txtExtensionesVideoEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExtensionesVideoEjemplo.Location = New System.Drawing.Point(296, 81)
        Me.txtExtensionesVideoEjemplo.Name = "txtExtensionesVideoEjemplo"
        Me.txtExtensionesVideoEjemplo.ReadOnly = True
        Me.txtExtensionesVideoEjemplo.Size = New System.Drawing.Size(100, 13)
        Me.txtExtensionesVideoEjemplo.TabIndex = 82
        Me.txtExtensionesVideoEjemplo.Text = "*.mp4|*.mpg|*.flv|*.avi|*.dat|"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Location = New System.Drawing.Point(164, 61)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(215, 13)
        Me.Label27.TabIndex = 81
        Me.Label27.Text = "escriba las extensiones de acuerdo al patron"
        '
        'btnCargarVideos
        '
        Me.btnCargarVideos.BackColor = System.Drawing.Color.DarkGray
        Me.btnCargarVideos.Location = New System.Drawing.Point(503, 12)
        Me.btnCargarVideos.Name = "btnCargarVideos"
        Me.btnCargarVideos.Size = New System.Drawing.Size(85, 38)
        Me.btnCargarVideos.TabIndex = 80
        Me.btnCargarVideos.Text = "Recargar Videos"
        Me.btnCargarVideos.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 61)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(158, 13)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "Extensiones de video permitidas"
        '
        'txtExtensionesVideo
        '
        Me.txtExtensionesVideo.Location = New System.Drawing.Point(10, 78)
        Me.txtExtensionesVideo.Name = "txtExtensionesVideo"
        Me.txtExtensionesVideo.Size = New System.Drawing.Size(282, 20)
        Me.txtExtensionesVideo.TabIndex = 77
        Me.txtExtensionesVideo.Text = "*.mp4|*.mpg|*.flv|*.avi|*.dat|"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label17.Location = New System.Drawing.Point(407, 142)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(198, 39)
        Me.Label17.TabIndex = 76
        Me.Label17.Text = "El volumen del video es independiente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "procure que sea menor al 60% para que " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la lectura de tickets sea más clara"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(407, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Volumen de video"
        '
        'btnCarpetaVideos
        '
        Me.btnCarpetaVideos.Image = My.Resources.Resources.folder1
        Me.btnCarpetaVideos.Location = New System.Drawing.Point(9, 19)
        Me.btnCarpetaVideos.Name = "btnCarpetaVideos"
        Me.btnCarpetaVideos.Size = New System.Drawing.Size(26, 25)
        Me.btnCarpetaVideos.TabIndex = 63
        Me.btnCarpetaVideos.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Location = New System.Drawing.Point(294, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(156, 26)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Carpeta de archivos multimedia " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(solo usar archivos multimedia)"
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(5, 232)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(616, 173)
        Me.ListBox1.TabIndex = 47
        '
        'tabTV
        '
        Me.tabTV.Controls.Add(Me.GroupBox9)
        Me.tabTV.Location = New System.Drawing.Point(4, 22)
        Me.tabTV.Name = "tabTV"
        Me.tabTV.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTV.Size = New System.Drawing.Size(606, 406)
        Me.tabTV.TabIndex = 1
        Me.tabTV.Text = "Capturadora TV"
        Me.tabTV.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Panel1)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.btnTVConfigPredet)
        Me.GroupBox9.Controls.Add(Me.GroupBox11)
        Me.GroupBox9.Controls.Add(Me.GroupBox10)
        Me.GroupBox9.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(650, 394)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "TV"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(387, 119)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 132)
        Me.Panel1.TabIndex = 77
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label33.Location = New System.Drawing.Point(143, 314)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(315, 39)
        Me.Label33.TabIndex = 76
        Me.Label33.Text = "Cargar al sistema la configuración predeterminada para la región." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Haga clic en PREVISUALIZAR para verificar " & _
            "si los parámetros son " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compatibles con su tarjeta capturadora"
        '
        'btnTVConfigPredet
        '
        Me.btnTVConfigPredet.Location = New System.Drawing.Point(22, 319)
        Me.btnTVConfigPredet.Name = "btnTVConfigPredet"
        Me.btnTVConfigPredet.Size = New System.Drawing.Size(110, 34)
        Me.btnTVConfigPredet.TabIndex = 27
        Me.btnTVConfigPredet.Text = "Configuración predeterminada"
        Me.btnTVConfigPredet.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.btnTVStop)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.TvCanal)
        Me.GroupBox11.Controls.Add(Me.btnTVplay)
        Me.GroupBox11.Location = New System.Drawing.Point(387, 22)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(204, 73)
        Me.GroupBox11.TabIndex = 73
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Controles"
        '
        'btnTVStop
        '
        Me.btnTVStop.Image = My.Resources.Resources._stop
        Me.btnTVStop.Location = New System.Drawing.Point(115, 20)
        Me.btnTVStop.Name = "btnTVStop"
        Me.btnTVStop.Size = New System.Drawing.Size(40, 38)
        Me.btnTVStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnTVStop.TabIndex = 88
        Me.btnTVStop.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label39.Location = New System.Drawing.Point(14, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 13)
        Me.Label39.TabIndex = 89
        Me.Label39.Text = "Cambiar canal "
        '
        'TvCanal
        '
        Me.TvCanal.Location = New System.Drawing.Point(14, 37)
        Me.TvCanal.Name = "TvCanal"
        Me.TvCanal.Size = New System.Drawing.Size(83, 20)
        Me.TvCanal.TabIndex = 78
        '
        'btnTVplay
        '
        Me.btnTVplay.Image = My.Resources.Resources.play
        Me.btnTVplay.Location = New System.Drawing.Point(158, 20)
        Me.btnTVplay.Name = "btnTVplay"
        Me.btnTVplay.Size = New System.Drawing.Size(40, 38)
        Me.btnTVplay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnTVplay.TabIndex = 87
        Me.btnTVplay.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.Label37)
        Me.GroupBox10.Controls.Add(Me.btnTVprevisualizar)
        Me.GroupBox10.Controls.Add(Me.Label36)
        Me.GroupBox10.Controls.Add(Me.Label35)
        Me.GroupBox10.Controls.Add(Me.btnTVDetectar)
        Me.GroupBox10.Controls.Add(Me.cboFrameSizes)
        Me.GroupBox10.Controls.Add(Me.cboVideoDevices)
        Me.GroupBox10.Controls.Add(Me.cboVideoSources)
        Me.GroupBox10.Controls.Add(Me.cboFrameRates)
        Me.GroupBox10.Controls.Add(Me.cboInputType)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Label32)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Location = New System.Drawing.Point(22, 22)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(359, 281)
        Me.GroupBox10.TabIndex = 72
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Configurar TV"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label41.Location = New System.Drawing.Point(215, 259)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 13)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "591 (Bolivia)"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(126, 255)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(83, 20)
        Me.NumericUpDown2.TabIndex = 90
        Me.NumericUpDown2.Value = New Decimal(New Integer() {591, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(10, 259)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 13)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "Codigo de Pais"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label34.Location = New System.Drawing.Point(214, 73)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(143, 26)
        Me.Label34.TabIndex = 77
        Me.Label34.Text = "Elija su tarjeta capturadora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o vuelva a instalar los drivers"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label38.Location = New System.Drawing.Point(214, 231)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 13)
        Me.Label38.TabIndex = 81
        Me.Label38.Text = "NTSC (usualmente)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label37.Location = New System.Drawing.Point(214, 192)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 13)
        Me.Label37.TabIndex = 80
        Me.Label37.Text = "Antena o Cable"
        '
        'btnTVprevisualizar
        '
        Me.btnTVprevisualizar.Location = New System.Drawing.Point(94, 27)
        Me.btnTVprevisualizar.Name = "btnTVprevisualizar"
        Me.btnTVprevisualizar.Size = New System.Drawing.Size(75, 23)
        Me.btnTVprevisualizar.TabIndex = 74
        Me.btnTVprevisualizar.Text = "Previsualizar"
        Me.btnTVprevisualizar.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label36.Location = New System.Drawing.Point(214, 153)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(108, 13)
        Me.Label36.TabIndex = 79
        Me.Label36.Text = "NTSC M (usualmente)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label35.Location = New System.Drawing.Point(214, 115)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(128, 13)
        Me.Label35.TabIndex = 78
        Me.Label35.Text = "TV o Composite para RCA"
        '
        'btnTVDetectar
        '
        Me.btnTVDetectar.Location = New System.Drawing.Point(13, 27)
        Me.btnTVDetectar.Name = "btnTVDetectar"
        Me.btnTVDetectar.Size = New System.Drawing.Size(75, 44)
        Me.btnTVDetectar.TabIndex = 26
        Me.btnTVDetectar.Text = "Detectar dispositivos"
        Me.btnTVDetectar.UseVisualStyleBackColor = True
        '
        'cboFrameSizes
        '
        Me.cboFrameSizes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrameSizes.FormattingEnabled = True
        Me.cboFrameSizes.Items.AddRange(New Object() {"NTSC 720x480", "PAL 640x480", "PAL 720x576", "PAL 768x576"})
        Me.cboFrameSizes.Location = New System.Drawing.Point(88, 228)
        Me.cboFrameSizes.Name = "cboFrameSizes"
        Me.cboFrameSizes.Size = New System.Drawing.Size(121, 21)
        Me.cboFrameSizes.TabIndex = 20
        '
        'cboVideoDevices
        '
        Me.cboVideoDevices.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVideoDevices.FormattingEnabled = True
        Me.cboVideoDevices.Location = New System.Drawing.Point(87, 73)
        Me.cboVideoDevices.Name = "cboVideoDevices"
        Me.cboVideoDevices.Size = New System.Drawing.Size(121, 21)
        Me.cboVideoDevices.TabIndex = 16
        '
        'cboVideoSources
        '
        Me.cboVideoSources.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVideoSources.FormattingEnabled = True
        Me.cboVideoSources.Location = New System.Drawing.Point(87, 112)
        Me.cboVideoSources.Name = "cboVideoSources"
        Me.cboVideoSources.Size = New System.Drawing.Size(121, 21)
        Me.cboVideoSources.TabIndex = 17
        '
        'cboFrameRates
        '
        Me.cboFrameRates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrameRates.FormattingEnabled = True
        Me.cboFrameRates.Items.AddRange(New Object() {"NTSC_433", "NTSC_M", "NTSC_M_J", "PAL_N", "PAL_M"})
        Me.cboFrameRates.Location = New System.Drawing.Point(88, 150)
        Me.cboFrameRates.Name = "cboFrameRates"
        Me.cboFrameRates.Size = New System.Drawing.Size(121, 21)
        Me.cboFrameRates.TabIndex = 18
        '
        'cboInputType
        '
        Me.cboInputType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputType.FormattingEnabled = True
        Me.cboInputType.Items.AddRange(New Object() {"Antena", "Cable"})
        Me.cboInputType.Location = New System.Drawing.Point(88, 189)
        Me.cboInputType.Name = "cboInputType"
        Me.cboInputType.Size = New System.Drawing.Size(121, 21)
        Me.cboInputType.TabIndex = 19
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 231)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 13)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "Frame Sizes"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 76)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 13)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Dispositivos"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 192)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 13)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "Input Types"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 115)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 13)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Video Sources"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 153)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 13)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "Frame Rates"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Diseño)
        Me.TabControl1.Controls.Add(Me.Tickets)
        Me.TabControl1.Controls.Add(Me.Videos)
        Me.TabControl1.Controls.Add(Me.Mensajes)
        Me.TabControl1.Controls.Add(Me.Banner)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(646, 495)
        Me.TabControl1.TabIndex = 81
        '
        'Banner
        '
        Me.Banner.Controls.Add(Me.chkMostrarBanner)
        Me.Banner.Controls.Add(Me.GroupBox14)
        Me.Banner.Controls.Add(Me.Button1)
        Me.Banner.Controls.Add(Me.listImagenes)
        Me.Banner.Location = New System.Drawing.Point(4, 22)
        Me.Banner.Margin = New System.Windows.Forms.Padding(2)
        Me.Banner.Name = "Banner"
        Me.Banner.Size = New System.Drawing.Size(638, 469)
        Me.Banner.TabIndex = 5
        Me.Banner.Text = "Banner Imagenes"
        Me.Banner.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.numBannerTimer)
        Me.GroupBox14.Controls.Add(Me.ImageStreamer1)
        Me.GroupBox14.Controls.Add(Me.TextBox5)
        Me.GroupBox14.Controls.Add(Me.Label43)
        Me.GroupBox14.Controls.Add(Me.Label46)
        Me.GroupBox14.Controls.Add(Me.txtExtensionesBanner)
        Me.GroupBox14.Controls.Add(Me.Label47)
        Me.GroupBox14.Controls.Add(Me.Label48)
        Me.GroupBox14.Controls.Add(Me.btnCarpetaImagenes)
        Me.GroupBox14.Controls.Add(Me.Label50)
        Me.GroupBox14.Controls.Add(Me.carpetaImagenes)
        Me.GroupBox14.Location = New System.Drawing.Point(7, 48)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(627, 203)
        Me.GroupBox14.TabIndex = 73
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Banner de imagenes"
        '
        'numBannerTimer
        '
        Me.numBannerTimer.Location = New System.Drawing.Point(11, 142)
        Me.numBannerTimer.Margin = New System.Windows.Forms.Padding(2)
        Me.numBannerTimer.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numBannerTimer.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numBannerTimer.Name = "numBannerTimer"
        Me.numBannerTimer.Size = New System.Drawing.Size(66, 20)
        Me.numBannerTimer.TabIndex = 84
        Me.numBannerTimer.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ImageStreamer1
        '
        Me.ImageStreamer1.AllowDragging = True
        Me.ImageStreamer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImageStreamer1.InternalBackColor = System.Drawing.Color.Transparent
        Me.ImageStreamer1.Location = New System.Drawing.Point(468, 15)
        Me.ImageStreamer1.Margin = New System.Windows.Forms.Padding(2)
        Me.ImageStreamer1.Name = "ImageStreamer1"
        Me.ImageStreamer1.ShowNavigator = True
        Me.ImageStreamer1.Size = New System.Drawing.Size(152, 160)
        Me.ImageStreamer1.TabIndex = 83
        Me.ImageStreamer1.Text = "ImageStreamer1"
        Me.ImageStreamer1.TextAnimation = True
        Me.ImageStreamer1.TextAnimationDirection = Syncfusion.Windows.Forms.Tools.ImageStreamer.TextStreamDirection.ReverseDirection
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(296, 94)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(100, 13)
        Me.TextBox5.TabIndex = 82
        Me.TextBox5.Text = "*.jpg|*.jpeg|*.gif|*.png|*.pdf|"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label43.Location = New System.Drawing.Point(192, 74)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(221, 13)
        Me.Label43.TabIndex = 81
        Me.Label43.Text = "escriba las extensiones de acuerdo al ejemplo"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(9, 74)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(177, 13)
        Me.Label46.TabIndex = 79
        Me.Label46.Text = "Extensiones de imagenes permitidas"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label47.Location = New System.Drawing.Point(82, 144)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(276, 13)
        Me.Label47.TabIndex = 76
        Me.Label47.Text = "tiempo de espera para cambiar de imagen  (en segundos)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(9, 126)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(109, 13)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "Cambiar imagen cada"
        '
        'btnCarpetaImagenes
        '
        Me.btnCarpetaImagenes.Image = My.Resources.Resources.folder1
        Me.btnCarpetaImagenes.Location = New System.Drawing.Point(9, 27)
        Me.btnCarpetaImagenes.Name = "btnCarpetaImagenes"
        Me.btnCarpetaImagenes.Size = New System.Drawing.Size(26, 25)
        Me.btnCarpetaImagenes.TabIndex = 63
        Me.btnCarpetaImagenes.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label50.Location = New System.Drawing.Point(294, 30)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(164, 26)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "Carpeta de archivos de imagenes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(solo usar archivos de imagenes)"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkGray
        Me.Button1.Location = New System.Drawing.Point(488, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 38)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "Recargar Imagenes"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'listImagenes
        '
        Me.listImagenes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.listImagenes.FormattingEnabled = True
        Me.listImagenes.Location = New System.Drawing.Point(6, 249)
        Me.listImagenes.Name = "listImagenes"
        Me.listImagenes.Size = New System.Drawing.Size(608, 212)
        Me.listImagenes.TabIndex = 74
        '
        'MensajesTableAdapter
        '
        Me.MensajesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.mensajesTableAdapter = Me.MensajesTableAdapter
        Me.TableAdapterManager.UpdateOrder = FilaVirtual_videos.ds_configTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'recordarPantalla
        '
        Me.recordarPantalla.AutoSize = True
        Me.recordarPantalla.Checked = My.MySettings.Default.recordarPantalla
        Me.recordarPantalla.CheckState = System.Windows.Forms.CheckState.Checked
        Me.recordarPantalla.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "recordarPantalla", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.recordarPantalla.Location = New System.Drawing.Point(7, 58)
        Me.recordarPantalla.Name = "recordarPantalla"
        Me.recordarPantalla.Size = New System.Drawing.Size(184, 17)
        Me.recordarPantalla.TabIndex = 89
        Me.recordarPantalla.Text = "Recordar pantalla antes de cerrar"
        Me.recordarPantalla.UseVisualStyleBackColor = True
        '
        'bannerHeight
        '
        Me.bannerHeight.BackColor = System.Drawing.Color.White
        Me.bannerHeight.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "bannerHeight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.bannerHeight.Location = New System.Drawing.Point(3, 53)
        Me.bannerHeight.Maximum = 100
        Me.bannerHeight.Name = "bannerHeight"
        Me.bannerHeight.Size = New System.Drawing.Size(109, 45)
        Me.bannerHeight.TabIndex = 84
        Me.bannerHeight.TickFrequency = 5
        Me.bannerHeight.Value = My.MySettings.Default.bannerHeight
        '
        'bannerWidth
        '
        Me.bannerWidth.BackColor = System.Drawing.Color.White
        Me.bannerWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "bannerWidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.bannerWidth.Location = New System.Drawing.Point(3, 22)
        Me.bannerWidth.Maximum = 100
        Me.bannerWidth.Name = "bannerWidth"
        Me.bannerWidth.Size = New System.Drawing.Size(112, 45)
        Me.bannerWidth.TabIndex = 75
        Me.bannerWidth.TickFrequency = 5
        Me.bannerWidth.Value = My.MySettings.Default.bannerWidth
        '
        'chkMostrarLogo
        '
        Me.chkMostrarLogo.AutoSize = True
        Me.chkMostrarLogo.Checked = My.MySettings.Default.imagen1Visible
        Me.chkMostrarLogo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "imagen1Visible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkMostrarLogo.Location = New System.Drawing.Point(6, 16)
        Me.chkMostrarLogo.Name = "chkMostrarLogo"
        Me.chkMostrarLogo.Size = New System.Drawing.Size(56, 17)
        Me.chkMostrarLogo.TabIndex = 88
        Me.chkMostrarLogo.Text = "Visible"
        Me.chkMostrarLogo.UseVisualStyleBackColor = True
        '
        'imagen1Image
        '
        Me.imagen1Image.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "imagen1Image", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.imagen1Image.Location = New System.Drawing.Point(34, 51)
        Me.imagen1Image.Multiline = True
        Me.imagen1Image.Name = "imagen1Image"
        Me.imagen1Image.Size = New System.Drawing.Size(128, 24)
        Me.imagen1Image.TabIndex = 86
        Me.imagen1Image.Text = My.MySettings.Default.imagen1Image
        '
        'mensajesHeight
        '
        Me.mensajesHeight.BackColor = System.Drawing.Color.White
        Me.mensajesHeight.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "mensajesHeight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.mensajesHeight.Location = New System.Drawing.Point(3, 52)
        Me.mensajesHeight.Maximum = 100
        Me.mensajesHeight.Name = "mensajesHeight"
        Me.mensajesHeight.Size = New System.Drawing.Size(109, 45)
        Me.mensajesHeight.TabIndex = 82
        Me.mensajesHeight.TickFrequency = 5
        Me.mensajesHeight.Value = My.MySettings.Default.mensajesHeight
        '
        'mensajesWidth
        '
        Me.mensajesWidth.BackColor = System.Drawing.Color.White
        Me.mensajesWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "mensajesWidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.mensajesWidth.Location = New System.Drawing.Point(4, 19)
        Me.mensajesWidth.Maximum = 100
        Me.mensajesWidth.Name = "mensajesWidth"
        Me.mensajesWidth.Size = New System.Drawing.Size(109, 45)
        Me.mensajesWidth.TabIndex = 80
        Me.mensajesWidth.TickFrequency = 5
        Me.ToolTip1.SetToolTip(Me.mensajesWidth, "{1}")
        Me.mensajesWidth.Value = My.MySettings.Default.mensajesWidth
        '
        'ticketsHeight
        '
        Me.ticketsHeight.BackColor = System.Drawing.Color.White
        Me.ticketsHeight.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ticketsHeight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ticketsHeight.Location = New System.Drawing.Point(3, 53)
        Me.ticketsHeight.Maximum = 100
        Me.ticketsHeight.Name = "ticketsHeight"
        Me.ticketsHeight.Size = New System.Drawing.Size(109, 45)
        Me.ticketsHeight.TabIndex = 84
        Me.ticketsHeight.TickFrequency = 5
        Me.ticketsHeight.Value = My.MySettings.Default.ticketsHeight
        '
        'ticketsWidth
        '
        Me.ticketsWidth.BackColor = System.Drawing.Color.White
        Me.ticketsWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ticketsWidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ticketsWidth.Location = New System.Drawing.Point(3, 22)
        Me.ticketsWidth.Maximum = 100
        Me.ticketsWidth.Name = "ticketsWidth"
        Me.ticketsWidth.Size = New System.Drawing.Size(112, 45)
        Me.ticketsWidth.TabIndex = 75
        Me.ticketsWidth.TickFrequency = 5
        Me.ticketsWidth.Value = My.MySettings.Default.ticketsWidth
        '
        'VideosHeight
        '
        Me.VideosHeight.BackColor = System.Drawing.Color.White
        Me.VideosHeight.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "videoHeight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideosHeight.Location = New System.Drawing.Point(3, 52)
        Me.VideosHeight.Maximum = 100
        Me.VideosHeight.Name = "VideosHeight"
        Me.VideosHeight.Size = New System.Drawing.Size(109, 45)
        Me.VideosHeight.TabIndex = 82
        Me.VideosHeight.TickFrequency = 5
        Me.VideosHeight.Value = My.MySettings.Default.videoHeight
        '
        'VideosWidth
        '
        Me.VideosWidth.BackColor = System.Drawing.Color.White
        Me.VideosWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "videoWidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideosWidth.Location = New System.Drawing.Point(3, 21)
        Me.VideosWidth.Maximum = 100
        Me.VideosWidth.Name = "VideosWidth"
        Me.VideosWidth.Size = New System.Drawing.Size(109, 45)
        Me.VideosWidth.TabIndex = 80
        Me.VideosWidth.TickFrequency = 5
        Me.VideosWidth.Value = My.MySettings.Default.videoWidth
        '
        'TicketVelocidad
        '
        Me.TicketVelocidad.BackColor = System.Drawing.Color.White
        Me.TicketVelocidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "LecturaVelocidad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TicketVelocidad.Location = New System.Drawing.Point(16, 115)
        Me.TicketVelocidad.Minimum = -10
        Me.TicketVelocidad.Name = "TicketVelocidad"
        Me.TicketVelocidad.Size = New System.Drawing.Size(110, 45)
        Me.TicketVelocidad.TabIndex = 78
        Me.TicketVelocidad.Value = My.MySettings.Default.LecturaVelocidad
        '
        'TicketVolumen
        '
        Me.TicketVolumen.BackColor = System.Drawing.Color.White
        Me.TicketVolumen.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "LecturaVolumen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TicketVolumen.Location = New System.Drawing.Point(141, 115)
        Me.TicketVolumen.Maximum = 100
        Me.TicketVolumen.Name = "TicketVolumen"
        Me.TicketVolumen.Size = New System.Drawing.Size(110, 45)
        Me.TicketVolumen.TabIndex = 76
        Me.TicketVolumen.TickFrequency = 5
        Me.TicketVolumen.Value = My.MySettings.Default.LecturaVolumen
        '
        'volumen
        '
        Me.volumen.BackColor = System.Drawing.Color.White
        Me.volumen.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "videoVolumen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.volumen.Location = New System.Drawing.Point(400, 113)
        Me.volumen.Maximum = 100
        Me.volumen.Name = "volumen"
        Me.volumen.Size = New System.Drawing.Size(162, 45)
        Me.volumen.TabIndex = 69
        Me.volumen.TickFrequency = 5
        Me.volumen.Value = My.MySettings.Default.videoVolumen
        '
        'carpetaVideos
        '
        Me.carpetaVideos.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "carpetaVideos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.carpetaVideos.Location = New System.Drawing.Point(41, 19)
        Me.carpetaVideos.Multiline = True
        Me.carpetaVideos.Name = "carpetaVideos"
        Me.carpetaVideos.Size = New System.Drawing.Size(251, 33)
        Me.carpetaVideos.TabIndex = 0
        Me.carpetaVideos.Text = My.MySettings.Default.carpetaVideos
        '
        'velocidadMensajes
        '
        Me.velocidadMensajes.BackColor = System.Drawing.Color.White
        Me.velocidadMensajes.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "mensajes_velocidad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.velocidadMensajes.Location = New System.Drawing.Point(59, 18)
        Me.velocidadMensajes.Maximum = 990
        Me.velocidadMensajes.Minimum = 960
        Me.velocidadMensajes.Name = "velocidadMensajes"
        Me.velocidadMensajes.Size = New System.Drawing.Size(126, 45)
        Me.velocidadMensajes.TabIndex = 73
        Me.velocidadMensajes.TickFrequency = 2
        Me.velocidadMensajes.Value = My.MySettings.Default.mensajes_velocidad
        '
        'txtExtensionesBanner
        '
        Me.txtExtensionesBanner.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "extensionesImagenes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtExtensionesBanner.Location = New System.Drawing.Point(10, 91)
        Me.txtExtensionesBanner.Name = "txtExtensionesBanner"
        Me.txtExtensionesBanner.Size = New System.Drawing.Size(282, 20)
        Me.txtExtensionesBanner.TabIndex = 77
        Me.txtExtensionesBanner.Text = My.MySettings.Default.extensionesImagenes
        '
        'carpetaImagenes
        '
        Me.carpetaImagenes.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "carpetaBanners", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.carpetaImagenes.Location = New System.Drawing.Point(41, 27)
        Me.carpetaImagenes.Multiline = True
        Me.carpetaImagenes.Name = "carpetaImagenes"
        Me.carpetaImagenes.Size = New System.Drawing.Size(251, 33)
        Me.carpetaImagenes.TabIndex = 0
        Me.carpetaImagenes.Text = My.MySettings.Default.carpetaBanners
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label56.Location = New System.Drawing.Point(257, 53)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(178, 26)
        Me.Label56.TabIndex = 84
        Me.Label56.Text = "Tipo de voz femeninas o masculinas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elija según el tono y región deseada" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label57.Location = New System.Drawing.Point(438, 65)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(154, 26)
        Me.Label57.TabIndex = 85
        Me.Label57.Text = "Texto para escuchar el llamado " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "según los parametros de voz"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label58.Location = New System.Drawing.Point(510, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 26)
        Me.Label58.TabIndex = 125
        Me.Label58.Text = "Mostrar tickets ficticios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para previsualizar config" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(7, 107)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(64, 13)
        Me.LinkLabel3.TabIndex = 124
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Color Fondo"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(8, 130)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel4.TabIndex = 125
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Color Letras"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(138, 130)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(105, 13)
        Me.LinkLabel5.TabIndex = 126
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Fuente de los tickets"
        '
        'p_configurar3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(646, 520)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "p_configurar3"
        Me.Text = "Configurar -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Diseño.ResumeLayout(False)
        Me.Diseño.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.grpImagen1.ResumeLayout(False)
        Me.grpImagen1.PerformLayout()
        CType(Me.imagen1size, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        CType(Me.diseno1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diseno2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diseno3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diseno4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diseno5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Tickets.ResumeLayout(False)
        Me.Tickets.PerformLayout()
        CType(Me.grupoPantalla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ticketsPanelFilas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ticketsPanelColumnas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLectura.ResumeLayout(False)
        Me.grpLectura.PerformLayout()
        Me.Mensajes.ResumeLayout(False)
        Me.Mensajes.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MensajesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_config, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.MensajesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MensajesBindingNavigator.ResumeLayout(False)
        Me.MensajesBindingNavigator.PerformLayout()
        Me.Videos.ResumeLayout(False)
        Me.Videos.PerformLayout()
        Me.TabVideoOrigen.ResumeLayout(False)
        Me.tabVideo.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTV.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.btnTVStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvCanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTVplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Banner.ResumeLayout(False)
        Me.Banner.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.numBannerTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bannerHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bannerWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mensajesHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mensajesWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ticketsHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ticketsWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VideosHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VideosWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketVelocidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketVolumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.volumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.velocidadMensajes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
