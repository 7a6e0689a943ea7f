Imports System.ComponentModel
Imports System.IO.Ports ' para conexion con el control T1781
Imports System.Text.RegularExpressions
Imports DirectX.Capture
Imports AxWMPLib

Partial Public Class p_configurar
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Dim p_objSynth As New System.Speech.Synthesis.SpeechSynthesizer
    Private mensaje1 As New MarqueControl.Entity.TextElement
    ''' <summary>
    ''' Read once at construction; later changes to the saved setting are not seen here.
    ''' </summary>
    Private f As Font = My.Settings.mensajes_font
    Private FlagConfigCargada As Boolean = False

    Private filters As New DirectX.Capture.Filters
    ''' <summary>
    ''' Shared, so every instance of this window uses one log object.
    ''' </summary>
    Private Shared log As New ApplicationLogFile(ApplicationLogFile.DateEncodingType.YYYYMMDD, True, DateFormat.GeneralDate)

    ' Configuración TV
    Private LastTvFrequency As Integer = 84000000
    Private DefaultCountryCode As Integer = 591 ' Analog Cable
    Private DefaultTuningSpace As Integer = 1   ' Analog TV

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
