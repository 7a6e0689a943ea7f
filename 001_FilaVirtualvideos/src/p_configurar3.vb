' Declares the controls and private state of the Windows Forms form p_configurar3. Its constructor
' only runs InitializeComponent, and its Dispose releases the components container before the base
' form. The control fields are Friend WithEvents, so any handlers declared with Handles on them
' are attached whenever a control instance is assigned to the field. The other fields hold a
' speech synthesizer, a DirectX.Capture Filters object and integer TV defaults.
Imports System.Speech.Synthesis
Imports MarqueControl.Entity
Imports DirectX.Capture
Imports System.Security.AccessControl
Imports System.Drawing
Imports System.Drawing.Drawing2D


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class p_configurar3
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents btnCarpetaImagenes As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents carpetaImagenes As System.Windows.Forms.TextBox
    Friend WithEvents listImagenes As System.Windows.Forms.ListBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ImageStreamer1 As Syncfusion.Windows.Forms.Tools.ImageStreamer
    Friend WithEvents numBannerTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents bannerHeight As System.Windows.Forms.TrackBar
    Friend WithEvents bannerWidth As System.Windows.Forms.TrackBar
    Friend WithEvents chkMostrarTickets As System.Windows.Forms.CheckBox
    Friend WithEvents MostrarTicketsEjemplo As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ticketsPanelFilas As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents ticketsPanelColumnas As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents grupoPantalla As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents list_pantallas As System.Windows.Forms.ComboBox
    Friend WithEvents txt_pantalla As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents recordarPantalla As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Field initializers like this run at the start of the constructor, before
    ''' InitializeComponent, so each form instance gets its own synthesizer.
    ''' </summary>
    Dim p_objSynth As New System.Speech.Synthesis.SpeechSynthesizer
    Dim mensaje1 As TextElement
    Dim res As DialogResult
    Dim f As Font
    Dim s As Screen
    ''' <summary>
    ''' Starts as False until code sets it.
    ''' </summary>
    Dim FlagConfigCargada As Boolean
    ''' <summary>
    ''' Starts as 0 until assigned.
    ''' </summary>
    Dim CaptureResult As Integer


    Private filters As New DirectX.Capture.Filters

    ''' <summary>
    ''' Holds its starting value until code assigns a new one.
    ''' </summary>
    Private LastTvFrequency As Integer = 84000000



    ' TV setup
    Private DefaultCountryCode As Integer = 591 ' Analog Cable
    Private DefaultTuningSpace As Integer = 1   ' Analog TV

    Dim m As MenuItem

    Dim xsource As Source
    Dim xfilter As Filter

    ''' <summary>
    ''' InitializeComponent must run here before any control field is used, since those fields are
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures MyBase.Dispose still runs even if disposing the container throws.
        Try
            ' Managed components are released only when disposing is True. The Nothing check
            ' covers forms whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


End Class
