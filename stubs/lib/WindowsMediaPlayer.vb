' Stands in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer and the WMPLib types),
' Windows only: a control that keeps its playlist, plays it item after item (each stays SegundosPorElemento
' seconds; nothing is decoded), loops it when the "loop" mode is on, and paints the name of what it plays.
Imports System.ComponentModel
Imports System.IO

Namespace Global.WMPLib
    ''' <summary>
    ''' Only three states exist in this stub, while the real WMPPlayState also has paused,
    ''' buffering, media-ended and other values, none of which is ever reported here.
    ''' </summary>
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

    Public Interface IWMPMedia
        ReadOnly Property name As String
    End Interface

    Public Interface IWMPPlaylist
        ReadOnly Property count As Integer
        ReadOnly Property Item(lIndex As Integer) As IWMPMedia
        Sub appendItem(pIWMPMedia As IWMPMedia)
    End Interface

    Public Interface IWMPSettings
        Property volume As Integer
        Sub setMode(bstrMode As String, Optional varfMode As Boolean = True)
    End Interface

    ''' <summary>
    ''' The real IWMPControls also offers pause, next, previous and seeking through currentPosition;
    ''' this stub gives only play and stop.
    ''' </summary>
    Public Interface IWMPControls
        Sub play()
        Sub [stop]()
    End Interface

    Friend Class Medio
        Implements IWMPMedia
        Friend ReadOnly Ruta As String

        Friend Sub New(ruta As String)
            Me.Ruta = ruta
        End Sub

        Public ReadOnly Property name As String Implements IWMPMedia.name
            Get
                Return Path.GetFileNameWithoutExtension(Ruta)
            End Get
        End Property
    End Class

    Friend Class ListaReproduccion
        Implements IWMPPlaylist
        Private ReadOnly _medios As New List(Of IWMPMedia)

        Public ReadOnly Property count As Integer Implements IWMPPlaylist.count
            Get
                Return _medios.Count
            End Get
        End Property

        Public ReadOnly Property Item(lIndex As Integer) As IWMPMedia Implements IWMPPlaylist.Item
            Get
                Return _medios(lIndex)
            End Get
        End Property

        Public Sub appendItem(pIWMPMedia As IWMPMedia) Implements IWMPPlaylist.appendItem
            _medios.Add(pIWMPMedia)
        End Sub
    End Class
End Namespace

Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize, WMPLib.IWMPSettings, WMPLib.IWMPControls

        Public Const SegundosPorElemento As Integer = 10
        Private WithEvents _timer As New Timer With {.Interval = SegundosPorElemento * 1000}
        Private _lista As WMPLib.IWMPPlaylist = New WMPLib.ListaReproduccion()
        Private _indice, _volumen As Integer
        Private _repetir As Boolean
        Private _url As String = ""
        Private _estado As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined

        Public Property OcxState As AxHost.State ' kept; there is no ActiveX state to restore

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.Black
            ForeColor = Color.White
            _volumen = 50
        End Sub

        Public ReadOnly Property settings As WMPLib.IWMPSettings
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return _estado
            End Get
        End Property

        ''' <summary>Setting it plays that one file, as the player starts on its own.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                Dim lista = newPlaylist("", "")
                If value <> "" Then lista.appendItem(newMedia(value))
                currentPlaylist = lista
                _url = value
            End Set
        End Property

        ''' <summary>Setting it starts the new list from its first item.</summary>
        Public Property currentPlaylist As WMPLib.IWMPPlaylist
            Get
                Return _lista
            End Get
            Set(value As WMPLib.IWMPPlaylist)
                _lista = value
                _indice = 0
                play()
            End Set
        End Property

        ''' <summary>A new empty list; a playlist file in bstrURL is not read.</summary>
        Public Function newPlaylist(bstrName As String, bstrURL As String) As WMPLib.IWMPPlaylist
            Return New WMPLib.ListaReproduccion()
        End Function

        Public Function newMedia(bstrURL As String) As WMPLib.IWMPMedia
            Return New WMPLib.Medio(bstrURL)
        End Function

        Private Property volume As Integer Implements WMPLib.IWMPSettings.volume
            Get
                Return _volumen
            End Get
            Set(value As Integer)
                _volumen = Math.Max(0, Math.Min(100, value))
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Only the loop mode is kept here; any other mode name, such as shuffle or autoRewind, is
        ''' ignored, while the real player acts on those too.
        ''' </summary>
        Private Sub setMode(bstrMode As String, Optional varfMode As Boolean = True) Implements WMPLib.IWMPSettings.setMode
            If bstrMode = "loop" Then _repetir = varfMode
        End Sub

        Private Sub play() Implements WMPLib.IWMPControls.play
            If _lista Is Nothing OrElse _lista.count = 0 Then Return
            If _indice >= _lista.count Then _indice = 0
            _estado = WMPLib.WMPPlayState.wmppsPlaying
            _timer.Stop()
            _timer.Start()
            Invalidate()
        End Sub

        Private Sub [stop]() Implements WMPLib.IWMPControls.stop
            _timer.Stop()
            _indice = 0
            _estado = WMPLib.WMPPlayState.wmppsStopped
            Invalidate()
        End Sub

        Private Sub _timer_Tick(sender As Object, e As EventArgs) Handles _timer.Tick
            _indice += 1
            If _indice >= _lista.count Then
                If Not _repetir Then
                    [stop]()
                    Return
                End If
                _indice = 0
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim texto = If(_estado = WMPLib.WMPPlayState.wmppsPlaying,
                           String.Format("{0}{1}({2}/{3})  volumen {4}", _lista.Item(_indice).name, vbCrLf, _indice + 1, _lista.count, _volumen),
                           "(detenido)")
            Using pincel As New SolidBrush(ForeColor),
                  formato As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                e.Graphics.DrawString(texto, Font, pincel, ClientRectangle, formato)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
