Imports System.ComponentModel
Imports System.IO.Ports ' para conexion con el control T1781
Imports System.Text.RegularExpressions
Imports DirectX.Capture
Imports AxWMPLib

Partial Public Class p_configurar
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private mensaje1 As New MarqueControl.Entity.TextElement
    ''' <summary>
    ''' Read once at construction; later changes to the saved setting are not seen here.
    ''' </summary>
    Private f As Font = My.Settings.mensajes_font
    Private FlagConfigCargada As Boolean = False



End Class
