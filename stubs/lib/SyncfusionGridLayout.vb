' Stands in for Syncfusion's GridLayout (Syncfusion.Windows.Forms.Tools; paid, not served): a layout component
' that arranges the controls of its ContainerControl in Rows x Columns equal cells, row after row.
Imports System.ComponentModel

Namespace Global.Syncfusion.Windows.Forms.Tools
    Public Class GridLayout
        Inherits Component

        Private _contenedor As Control
        Private _columnas As Integer = 1
        Private _filas As Integer = 1

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainerControl As Control
            Get
                Return _contenedor
            End Get
            Set(value As Control)
                If _contenedor IsNot Nothing Then RemoveHandler _contenedor.Layout, AddressOf Acomodar
                _contenedor = value
                If value IsNot Nothing Then AddHandler value.Layout, AddressOf Acomodar
                Acomodar(Nothing, Nothing)
            End Set
        End Property

        Public Property Columns As Integer
            Get
                Return _columnas
            End Get
            Set(value As Integer)
                _columnas = value
                Acomodar(Nothing, Nothing)
            End Set
        End Property

        Public Property Rows As Integer
            Get
                Return _filas
            End Get
            Set(value As Integer)
                _filas = value
                Acomodar(Nothing, Nothing)
            End Set
        End Property

        Private Sub Acomodar(sender As Object, e As LayoutEventArgs)
            If _contenedor Is Nothing OrElse _columnas < 1 OrElse _filas < 1 Then Return
            Dim ancho = _contenedor.ClientSize.Width / _columnas, alto = _contenedor.ClientSize.Height / _filas
            For i = 0 To _contenedor.Controls.Count - 1
                _contenedor.Controls(i).SetBounds(CInt((i Mod _columnas) * ancho), CInt((i \ _columnas) * alto), CInt(ancho), CInt(alto))
            Next
        End Sub
    End Class
End Namespace
