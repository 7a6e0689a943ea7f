' Stands in for the MarqueControl library (SuperMarquee, TextElement), not served: a control that scrolls
' its text elements from right to left, one after another, each with its own font and colour.

Namespace Global.MarqueControl.Entity
    Public Class TextElement
        Public Property Text As String = ""
        Public Property Font As Font ' Nothing: the control's font
        Public Property ForeColor As Color = Color.Black
    End Class
End Namespace

Namespace Global.MarqueControl.Controls
    Public Class SuperMarquee
        Inherits Control

        Private Const Separacion As Single = 60
        Private WithEvents _timer As New Timer
        Private _desplazamiento, _ancho As Single
        Private _velocidad As Integer

        Public ReadOnly Property Elements As New List(Of Entity.TextElement)

        ''' <summary>0..999, higher is faster: the text moves 2 pixels every (1000 - MarqueeSpeed) ms.</summary>
        Public Property MarqueeSpeed As Integer
            Get
                Return _velocidad
            End Get
            Set(value As Integer)
                _velocidad = value
                _timer.Interval = Math.Max(1, 1000 - value)
            End Set
        End Property

        Public Sub New()
            DoubleBuffered = True
            MarqueeSpeed = 960
        End Sub

        Public Sub StartMarquee()
            _timer.Start()
        End Sub

        Private Sub _timer_Tick(sender As Object, e As EventArgs) Handles _timer.Tick
            _desplazamiento += 2
            If _desplazamiento > Width + _ancho Then _desplazamiento = 0
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x = Width - _desplazamiento
            _ancho = 0
            For Each el In Elements
                Dim f = If(el.Font, Font)
                Dim tam = e.Graphics.MeasureString(el.Text, f)
                Using pincel As New SolidBrush(el.ForeColor)
                    e.Graphics.DrawString(el.Text, f, pincel, x + _ancho, (Height - tam.Height) / 2)
                End Using
                _ancho += tam.Width + Separacion
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
