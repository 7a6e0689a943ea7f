' Stands in for Syncfusion's Windows Forms tools (IntegerTextBox, ImageStreamer, the XPMenus namespace):
' paid packages, not served. Only what p_configurar3 and its designer use.
Imports System.ComponentModel

Namespace Global.Syncfusion.Windows.Forms.Tools

    ''' <summary>A text box for whole numbers within MinValue..MaxValue; no events between BeginInit and EndInit.</summary>
    Public Class IntegerTextBox
        Inherits TextBox
        Implements ISupportInitialize

        Private _valor As Long
        Private _iniciando As Boolean
        Public Event IntegerValueChanged As EventHandler
        Public Property MinValue As Long = Long.MinValue
        Public Property MaxValue As Long = Long.MaxValue
        Public Property BeforeTouchSize As Size

        Public Property IntegerValue As Long
            Get
                Return _valor
            End Get
            Set(value As Long)
                value = Math.Max(MinValue, Math.Min(MaxValue, value))
                Text = value.ToString()
                Cambiar(value)
            End Set
        End Property

        Private Sub Cambiar(valor As Long)
            If valor = _valor Then Return
            _valor = valor
            If Not _iniciando Then RaiseEvent IntegerValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Digits, control keys and a leading minus when negatives are allowed.
            If Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse
                    (e.KeyChar = "-"c AndAlso MinValue < 0 AndAlso SelectionStart = 0)) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim v As Long
            If Long.TryParse(Text, v) AndAlso v >= MinValue AndAlso v <= MaxValue Then Cambiar(v)
        End Sub

        Protected Overrides Sub OnValidated(e As EventArgs)
            Text = _valor.ToString() ' text that was not a number in range goes back to the value
            MyBase.OnValidated(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _iniciando = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _iniciando = False
        End Sub
    End Class

    ''' <summary>Shows the images of ImageList one after another (navigator arrows step by hand) and streams its Text.</summary>
    Public Class ImageStreamer
        Inherits Control

        Public Enum TextStreamDirection
            DefaultDirection
            ReverseDirection
        End Enum

        Private Const TicksPorImagen As Integer = 75 ' 75 x 40 ms = 3 s per image
        Private WithEvents _timer As New Timer With {.Interval = 40}
        Private _indice, _ticks, _desplazamiento As Integer

        Public Property ImageList As ImageList
        Public Property AllowDragging As Boolean ' kept; this stand-in does not drag
        Public Property InternalBackColor As Color = Color.Transparent
        Public Property ShowNavigator As Boolean
        Public Property TextAnimation As Boolean
        Public Property TextAnimationDirection As TextStreamDirection

        Public Sub New()
            DoubleBuffered = True
            _timer.Start()
        End Sub

        Private Function Cantidad() As Integer
            Return If(ImageList Is Nothing, 0, ImageList.Images.Count)
        End Function

        Private Sub Avanzar(paso As Integer)
            If Cantidad() > 0 Then _indice = (_indice + paso + Cantidad()) Mod Cantidad()
            _ticks = 0
            Invalidate()
        End Sub

        Private Sub _timer_Tick(sender As Object, e As EventArgs) Handles _timer.Tick
            _ticks += 1
            If _ticks >= TicksPorImagen Then Avanzar(1)
            If TextAnimation Then
                _desplazamiento = (_desplazamiento + 2) Mod Math.Max(1, Width * 2)
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If ShowNavigator AndAlso e.Y > Height - 20 Then Avanzar(If(e.X < Width \ 2, -1, 1))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            If InternalBackColor <> Color.Transparent Then g.Clear(InternalBackColor)
            If Cantidad() > 0 Then
                Dim img = ImageList.Images(_indice Mod Cantidad())
                Dim escala = Math.Min(Width / img.Width, Height / img.Height)
                Dim w = CInt(img.Width * escala), h = CInt(img.Height * escala)
                g.DrawImage(img, (Width - w) \ 2, (Height - h) \ 2, w, h)
            End If
            Using pincel As New SolidBrush(ForeColor)
                If TextAnimation AndAlso Text <> "" Then
                    Dim x = If(TextAnimationDirection = TextStreamDirection.ReverseDirection, _desplazamiento - Width, Width - _desplazamiento)
                    g.DrawString(Text, Font, pincel, x, 2)
                End If
                If ShowNavigator Then
                    g.DrawString("<", Font, pincel, 2, Height - 18)
                    g.DrawString(">", Font, pincel, Width - 14, Height - 18)
                End If
            End Using
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

Namespace Global.Syncfusion.Windows.Forms.Tools.XPMenus
    ''' <summary>p_configurar3.2.vb imports this namespace and uses nothing from it; a namespace exists only with a type in it.</summary>
    Public NotInheritable Class Marcador
        Private Sub New()
        End Sub
    End Class
End Namespace
