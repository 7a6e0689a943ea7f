' Declares the controls and data components of a Windows Forms configuration window, plus a few
' private state fields, as one part of a partial class whose other parts share every field here.
' The Friend WithEvents members let any part of the class attach handlers to their events with
' Handles clauses, and let other code in the same assembly reach them directly. Data moves through
' typed-dataset table adapters from ds_cajeros and ds_config, with BindingSource objects between
' those adapters and bound controls such as Servicios1DataGridView. The private fields at the end
' hold Boolean flags, an error code, a working services table and row, a font and a reused dialog
' result.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class configurar
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Typed adapter from the ds_cajeros dataset, unlike most adapters declared here, which come
    ''' from ds_config.
    ''' </summary>
    Friend WithEvents PersonasTableAdapter1 As ds_cajerosTableAdapters.personasTableAdapter
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' OpenFileDialog1 and OpenFileDialog2 are separate instances, so each keeps its own FileName
    ''' and InitialDirectory between ShowDialog calls.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txt_nro As System.Windows.Forms.TextBox
    Friend WithEvents txtSubtitulo As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txt_fecha As System.Windows.Forms.TextBox
    Friend WithEvents txtMarcaLicencia As System.Windows.Forms.TextBox
    Friend WithEvents txt_mensaje3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_mensaje2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_mensaje1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' This TableAdapterManager belongs to ds_cajeros, so its coordinated updates cover that
    ''' dataset's adapters and not the ds_config adapters declared in this class.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As ds_cajerosTableAdapters.TableAdapterManager
    Friend WithEvents tab_servicios As TabPage
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' ServiciosTableAdapter and Servicios1TableAdapter are distinct adapter types over ds_config,
    ''' so each one fills its own table type, and each binding source follows only the table it is
    ''' given.
    ''' </summary>
    Friend WithEvents ServiciosBindingSource As BindingSource
    Friend WithEvents ServiciosTableAdapter As ds_configTableAdapters.serviciosTableAdapter
    Friend WithEvents Servicios1BindingSource As BindingSource
    Friend WithEvents Servicios1TableAdapter As ds_configTableAdapters.servicios1TableAdapter
    Friend WithEvents Servicios1DataGridView As DataGridView
    Friend WithEvents IdTextBox2 As TextBox
    Friend WithEvents DescripcionTextBox As TextBox
    ''' <summary>
    ''' No adapter is declared beside PuestosBindingSource1, ServiciosBindingSource1 or
    ''' ServiciosBindingSource2, so they show whatever DataSource they are assigned rather than data
    ''' from a paired adapter here.
    ''' </summary>
    Friend WithEvents PuestosBindingSource1 As BindingSource
    Friend WithEvents ServiciosBindingSource1 As BindingSource
    Friend WithEvents ServiciosBindingSource2 As BindingSource
    Friend WithEvents tab_operaciones As TabPage
    Friend WithEvents OperacionesBindingSource As BindingSource
    Friend WithEvents OperacionesTableAdapter As ds_configTableAdapters.operacionesTableAdapter
    Friend WithEvents IdTextBox3 As TextBox
    Friend WithEvents Label105 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents GroupBox25 As GroupBox
    Friend WithEvents Label109 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents GroupBox21 As GroupBox
    Friend WithEvents GroupBox20 As GroupBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    ''' <summary>
    ''' TrackBar.Value is an Integer held within Minimum..Maximum, and assigning a value outside
    ''' that range throws ArgumentOutOfRangeException, so stored positions must lie in range before
    ''' they are loaded into these controls.
    ''' </summary>
    Friend WithEvents mensajesTicketsPosicionY As TrackBar
    Friend WithEvents mensajesTicketsPosicionX As TrackBar
    Friend WithEvents Label25 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox26 As GroupBox
    Friend WithEvents Label113 As Label
    Friend WithEvents chkPedirNumeroHabilitar As CheckBox
    Friend WithEvents Label116 As Label
    Friend WithEvents txtPedirNumeroTituloTexto As TextBox
    Friend WithEvents Label117 As Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so an Integer setting needs a conversion when read, and
    ''' assigning a value outside Minimum..Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents numTiempoEsperaPedirNumero As NumericUpDown
    Friend WithEvents Label114 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents lblPedirNumeroTituloFont As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents btnPedirNumeroSeleccionarTituloFont As Button
    Friend WithEvents Label118 As Label
    Friend WithEvents txtPedirNumeroColorFondo As TextBox
    Friend WithEvents btnPedirNumeroColorFondo As Button
    Friend WithEvents Label124 As Label
    Friend WithEvents txtPedirNumeroColorNumero As TextBox
    Friend WithEvents btnPedirNumeroColorNumero As Button
    Friend WithEvents lblPedirNumeroNumeroFont As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents btnPedirNumeroNumeroFont As Button
    Friend WithEvents Label122 As Label
    Friend WithEvents txtPedirNumeroColorTitulo As TextBox
    Friend WithEvents btnPedirNumeroColorTitulo As Button
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Label18 As Label
    Friend WithEvents chkPrioridadHabilitar As CheckBox
    Friend WithEvents numPrioridadRelacion As NumericUpDown
    Friend WithEvents Label17 As Label

    'public para poder verificar el estado de la tarjeta controladora
    Public flagConectado As Boolean
    ''' <summary>
    ''' Declared without New, so this is Nothing until assigned, and any call on it before then
    ''' raises NullReferenceException; daqueries, by contrast, is created along with each form
    ''' instance.
    ''' </summary>
    Dim daservicios As ds_configTableAdapters.serviciosTableAdapter
    ''' <summary>
    ''' The working table and row start as Nothing and hold data only after code in the class
    ''' assigns them.
    ''' </summary>
    Dim dtservicios As ds_config.serviciosDataTable
    Dim drservicios As ds_config.serviciosRow
    Dim dtmensajes As ds_config.mensajesDataTable
    Dim daqueries As New ds_configTableAdapters.QueriesTableAdapter
    ''' <summary>
    ''' Created once per form instance, so the same TextElement object is reused for the life of the
    ''' form instead of being rebuilt.
    ''' </summary>
    Dim mensaje1 As New MarqueControl.Entity.TextElement
    ''' <summary>
    ''' Starts as DialogResult.None, the enum's zero value, until a dialog's result is stored here.
    ''' </summary>
    Dim res As DialogResult
    ''' <summary>
    ''' Nothing until a font is assigned, so code that reads it first must check for Nothing.
    ''' </summary>
    Dim f As Font

    ''' <summary>
    ''' Unlike flagConectado, these fields are private to this class; the Booleans start as False
    ''' and zkerror starts at 0.
    ''' </summary>
    Private zkConectado As Boolean
    Private zkerror As Integer
    Private bIsConnected As Boolean
    Private flagCargado As Boolean

End Class
