' Stands in for FontAwesome.Sharp (icon buttons drawn from the Font Awesome font), not served: a Button that
' draws a plain symbol for its IconChar. Only the icons formNumero's designer uses.

Namespace Global.FontAwesome.Sharp
    Public Enum IconChar
        None
        ArrowLeft
        ArrowCircleLeft
    End Enum

    Public Enum IconFont
        Auto
    End Enum

    Public Class IconButton
        Inherits Button

        Public Property IconChar As IconChar
        Public Property IconColor As Color = Color.Black
        Public Property IconFont As IconFont
        Public Property IconSize As Integer = 48

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim simbolo = {"", ChrW(&H2190), ChrW(&H21E6)}(IconChar)
            If simbolo = "" Then Return
            Using f As New Font(FontFamily.GenericSansSerif, IconSize, FontStyle.Bold, GraphicsUnit.Pixel),
                  pincel As New SolidBrush(IconColor),
                  formato As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                e.Graphics.DrawString(simbolo, f, pincel, ClientRectangle, formato)
            End Using
        End Sub
    End Class
End Namespace
