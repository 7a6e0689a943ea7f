' Stands in for the Utilidades module of the other program of the system (ProntoFila_cliente), not part of this
' repository: the alignment codes that configurar stores in imprimirAlineacion.

Namespace Global.ProntoFila_cliente
    Public NotInheritable Class Utilidades
        Public Enum Formato
            Left = 0
            Center = 1
            Right = 2
        End Enum
    End Class
End Namespace
