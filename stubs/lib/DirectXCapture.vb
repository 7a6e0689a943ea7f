' Stands in for the DirectX.Capture and DShowNET libraries (DirectShow TV capture, Windows only): one stand-in
' capture device with a tuner that keeps its settings and, once PreviewWindow is set, draws them in that control.

Namespace Global.DShowNET
    Public Enum TunerInputType
        Cable = 0
        Antenna = 1
    End Enum

    ''' <summary>
    ''' DirectShow's AnalogVideoStandard also has PAL_B to PAL_I and the SECAM standards; this stub
    ''' keeps only these.
    ''' </summary>
    Public Enum AnalogVideoStandard
        None = 0
        NTSC_M = 1
        NTSC_M_J = 2
        NTSC_433 = 4
        PAL_M = &H400
        PAL_N = &H800
    End Enum

    ''' <summary>
    ''' DirectShow also defines FM radio, AM radio and DSS tuner modes; this stub has only Default
    ''' and TV.
    ''' </summary>
    Public Enum AMTunerModeType
        [Default] = 0
        TV = 1
    End Enum
End Namespace

Namespace Global.DirectX.Capture
    Public Class Filter
        Public ReadOnly Property Name As String

        Friend Sub New(nombre As String)
            Name = nombre
        End Sub
    End Class

    Public Class Source
        Public ReadOnly Property Name As String

        Friend Sub New(nombre As String)
            Name = nombre
        End Sub
    End Class

    ''' <summary>
    ''' Here the list always holds one made-up device; the library fills it with the machine's video
    ''' input devices.
    ''' </summary>
    Public Class Filters
        ''' <summary>The one stand-in device.</summary>
        Public ReadOnly Property VideoInputDevices As New ObjectModel.ReadOnlyCollection(Of Filter)({New Filter("TV Tuner (stand-in)")})
    End Class

    Public Class DxUtils
        Private ReadOnly _captura As Capture
        Private _norma As DShowNET.AnalogVideoStandard

        Friend Sub New(captura As Capture)
            _captura = captura
        End Sub

        Public Property VideoStandard As DShowNET.AnalogVideoStandard
            Get
                Return _norma
            End Get
            Set(value As DShowNET.AnalogVideoStandard)
                _norma = value
                _captura.Redibujar()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Each setter here only stores its value and repaints the preview; the library passes channel,
    ''' country and input type to the device's tuner.
    ''' </summary>
    Public Class Tuner
        Private ReadOnly _captura As Capture
        Private _canal, _pais, _espacio, _frecuencia As Integer
        Private _entrada As DShowNET.TunerInputType

        Friend Sub New(captura As Capture)
            _captura = captura
        End Sub

        Public ReadOnly Property MinFrequency As Integer = 44000000
        Public ReadOnly Property MaxFrequency As Integer = 958000000

        Public Property Channel As Integer
            Get
                Return _canal
            End Get
            Set(value As Integer)
                _canal = value
                _captura.Redibujar()
            End Set
        End Property

        Public Property CountryCode As Integer
            Get
                Return _pais
            End Get
            Set(value As Integer)
                _pais = value
                _captura.Redibujar()
            End Set
        End Property

        Public Property TuningSpace As Integer
            Get
                Return _espacio
            End Get
            Set(value As Integer)
                _espacio = value
                _captura.Redibujar()
            End Set
        End Property

        Public Property InputType As DShowNET.TunerInputType
            Get
                Return _entrada
            End Get
            Set(value As DShowNET.TunerInputType)
                _entrada = value
                _captura.Redibujar()
            End Set
        End Property

        Public Sub SetFrequency(frecuencia As Integer)
            _frecuencia = frecuencia
            _captura.Redibujar()
        End Sub

        Friend ReadOnly Property Frecuencia As Integer
            Get
                Return _frecuencia
            End Get
        End Property
    End Class

    Public Class Capture
        Implements IDisposable

        Private _tamano As New Size(640, 480)
        Private _vista As Control
        Private _fuentes As ObjectModel.ReadOnlyCollection(Of Source)
        Private _fuente As Source

        Public ReadOnly Property VideoDevice As Filter
        Public ReadOnly Property AudioDevice As Filter
        Public ReadOnly Property Tuner As Tuner
        Public ReadOnly Property dxUtils As DxUtils

        ''' <summary>The third argument is kept; the stand-in has nothing it switches.</summary>
        Public Sub New(videoDevice As Filter, audioDevice As Filter, Optional opcion As Boolean = False)
            Me.VideoDevice = videoDevice
            Me.AudioDevice = audioDevice
            Tuner = New Tuner(Me)
            dxUtils = New DxUtils(Me)
        End Sub

        Public Property FrameSize As Size
            Get
                Return _tamano
            End Get
            Set(value As Size)
                _tamano = value
                Redibujar()
            End Set
        End Property

        ''' <summary>The device's inputs; setting Nothing makes the next read list them again.</summary>
        Public Property VideoSources As ObjectModel.ReadOnlyCollection(Of Source)
            Get
                If _fuentes Is Nothing Then _fuentes = New ObjectModel.ReadOnlyCollection(Of Source)({New Source("Video Tuner"), New Source("Video Composite"), New Source("Video SVideo")})
                Return _fuentes
            End Get
            Set(value As ObjectModel.ReadOnlyCollection(Of Source))
                _fuentes = value
            End Set
        End Property

        Public Property VideoSource As Source
            Get
                If _fuente Is Nothing Then _fuente = VideoSources(0)
                Return _fuente
            End Get
            Set(value As Source)
                _fuente = value
                Redibujar()
            End Set
        End Property

        Public Property PreviewWindow As Control
            Get
                Return _vista
            End Get
            Set(value As Control)
                [Stop]()
                _vista = value
                If _vista IsNot Nothing Then AddHandler _vista.Paint, AddressOf Dibujar
                Redibujar()
            End Set
        End Property

        Friend Sub Redibujar()
            If _vista IsNot Nothing Then _vista.Invalidate()
        End Sub

        Private Sub Dibujar(sender As Object, e As PaintEventArgs)
            ' Shows the settings as text on black, where the library renders the device's live
            ' video into the control.
            Dim texto = String.Format("{0}{1}{2}{1}Canal {3}  {4:0.00} MHz  {5}{1}{6}x{7}  {8}  país {9}",
                VideoDevice?.Name, vbCrLf, VideoSource.Name, Tuner.Channel, Tuner.Frecuencia / 1000000.0, Tuner.InputType,
                _tamano.Width, _tamano.Height, dxUtils.VideoStandard, Tuner.CountryCode)
            e.Graphics.Clear(Color.Black)
            Using f As New Font(FontFamily.GenericSansSerif, 12), formato As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                e.Graphics.DrawString(texto, f, Brushes.White, _vista.ClientRectangle, formato)
            End Using
        End Sub

        ''' <summary>Ends the preview: the window no longer shows the device.</summary>
        Public Sub [Stop]()
            If _vista Is Nothing Then Return
            RemoveHandler _vista.Paint, AddressOf Dibujar
            _vista.Invalidate()
            _vista = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            [Stop]()
        End Sub
    End Class
End Namespace
