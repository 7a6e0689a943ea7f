Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14333;Initial Catalog=colavirtual;User ID=sa")>  _
        Public Property conexion() As String
            Get
                Return CType(Me("conexion"),String)
            End Get
            Set
                Me("conexion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14333;Initial Catalog=colavirtual;User ID=sa")>  _
        Public Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"),String)
            End Get
            Set
                Me("ConnectionString") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FilaVirtualLogs")>  _
        Public ReadOnly Property logs() As String
            Get
                Return CType(Me("logs"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("botones")>  _
        Public ReadOnly Property modo_inicio() As String
            Get
                Return CType(Me("modo_inicio"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property adminpassword() As String
            Get
                Return CType(Me("adminpassword"),String)
            End Get
            Set
                Me("adminpassword") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property adminpedirpassword() As Boolean
            Get
                Return CType(Me("adminpedirpassword"),Boolean)
            End Get
            Set
                Me("adminpedirpassword") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property touch_fondo() As String
            Get
                Return CType(Me("touch_fondo"),String)
            End Get
            Set
                Me("touch_fondo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property boton_ancho() As Integer
            Get
                Return CType(Me("boton_ancho"),Integer)
            End Get
            Set
                Me("boton_ancho") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property boton_alto() As Integer
            Get
                Return CType(Me("boton_alto"),Integer)
            End Get
            Set
                Me("boton_alto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 20pt, style=Bold")>  _
        Public Property boton_fuente() As Global.System.Drawing.Font
            Get
                Return CType(Me("boton_fuente"),Global.System.Drawing.Font)
            End Get
            Set
                Me("boton_fuente") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property margen_izq() As Integer
            Get
                Return CType(Me("margen_izq"),Integer)
            End Get
            Set
                Me("margen_izq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("130")>  _
        Public Property margen_sup() As Integer
            Get
                Return CType(Me("margen_sup"),Integer)
            End Get
            Set
                Me("margen_sup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property margen_der() As Integer
            Get
                Return CType(Me("margen_der"),Integer)
            End Get
            Set
                Me("margen_der") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property margen_inf() As Integer
            Get
                Return CType(Me("margen_inf"),Integer)
            End Get
            Set
                Me("margen_inf") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ordenarBotones() As Integer
            Get
                Return CType(Me("ordenarBotones"),Integer)
            End Get
            Set
                Me("ordenarBotones") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property volver_izq() As Integer
            Get
                Return CType(Me("volver_izq"),Integer)
            End Get
            Set
                Me("volver_izq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property volver_sup() As Integer
            Get
                Return CType(Me("volver_sup"),Integer)
            End Get
            Set
                Me("volver_sup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property menu_intervalorestaurar() As Integer
            Get
                Return CType(Me("menu_intervalorestaurar"),Integer)
            End Get
            Set
                Me("menu_intervalorestaurar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial")>  _
        Public Property mensajes_font() As String
            Get
                Return CType(Me("mensajes_font"),String)
            End Get
            Set
                Me("mensajes_font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("24")>  _
        Public Property mensajes_size() As Integer
            Get
                Return CType(Me("mensajes_size"),Integer)
            End Get
            Set
                Me("mensajes_size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-16777216")>  _
        Public Property mensajes_color() As Integer
            Get
                Return CType(Me("mensajes_color"),Integer)
            End Get
            Set
                Me("mensajes_color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property mensajeTicketsMostrarEmergente() As Boolean
            Get
                Return CType(Me("mensajeTicketsMostrarEmergente"),Boolean)
            End Get
            Set
                Me("mensajeTicketsMostrarEmergente") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 24pt, style=Bold")>  _
        Public Property mensajeTicketsFuente() As Global.System.Drawing.Font
            Get
                Return CType(Me("mensajeTicketsFuente"),Global.System.Drawing.Font)
            End Get
            Set
                Me("mensajeTicketsFuente") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property mensajeTicketsPosicionX() As Integer
            Get
                Return CType(Me("mensajeTicketsPosicionX"),Integer)
            End Get
            Set
                Me("mensajeTicketsPosicionX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property mensajeTicketsPosicionY() As Integer
            Get
                Return CType(Me("mensajeTicketsPosicionY"),Integer)
            End Get
            Set
                Me("mensajeTicketsPosicionY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property habilitar_prioridad() As Boolean
            Get
                Return CType(Me("habilitar_prioridad"),Boolean)
            End Get
            Set
                Me("habilitar_prioridad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property relacion_prioridad() As Integer
            Get
                Return CType(Me("relacion_prioridad"),Integer)
            End Get
            Set
                Me("relacion_prioridad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Bienvenido")>  _
        Public Property imprimirTitulo() As String
            Get
                Return CType(Me("imprimirTitulo"),String)
            End Get
            Set
                Me("imprimirTitulo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property imprimirSubtitulo() As String
            Get
                Return CType(Me("imprimirSubtitulo"),String)
            End Get
            Set
                Me("imprimirSubtitulo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nro: ")>  _
        Public Property imprimirPrefijoNro() As String
            Get
                Return CType(Me("imprimirPrefijoNro"),String)
            End Get
            Set
                Me("imprimirPrefijoNro") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fecha: ")>  _
        Public Property imprimirPrefijoFecha() As String
            Get
                Return CType(Me("imprimirPrefijoFecha"),String)
            End Get
            Set
                Me("imprimirPrefijoFecha") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Espere a ser llamado")>  _
        Public Property imprimirMensaje1() As String
            Get
                Return CType(Me("imprimirMensaje1"),String)
            End Get
            Set
                Me("imprimirMensaje1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property imprimirMensaje2() As String
            Get
                Return CType(Me("imprimirMensaje2"),String)
            End Get
            Set
                Me("imprimirMensaje2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property imprimirMensaje3() As String
            Get
                Return CType(Me("imprimirMensaje3"),String)
            End Get
            Set
                Me("imprimirMensaje3") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property imprimirMarcaLicencia() As String
            Get
                Return CType(Me("imprimirMarcaLicencia"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property imprimirAlineacion() As Integer
            Get
                Return CType(Me("imprimirAlineacion"),Integer)
            End Get
            Set
                Me("imprimirAlineacion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("280")>  _
        Public Property imprimirAnchoPagina() As Decimal
            Get
                Return CType(Me("imprimirAnchoPagina"),Decimal)
            End Get
            Set
                Me("imprimirAnchoPagina") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property imprimirMargenHorizontal() As Decimal
            Get
                Return CType(Me("imprimirMargenHorizontal"),Decimal)
            End Get
            Set
                Me("imprimirMargenHorizontal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property imprimirMargenVertical() As Decimal
            Get
                Return CType(Me("imprimirMargenVertical"),Decimal)
            End Get
            Set
                Me("imprimirMargenVertical") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property tamTitulo() As Integer
            Get
                Return CType(Me("tamTitulo"),Integer)
            End Get
            Set
                Me("tamTitulo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property tamSubtitulo() As Integer
            Get
                Return CType(Me("tamSubtitulo"),Integer)
            End Get
            Set
                Me("tamSubtitulo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property tamServicio() As Integer
            Get
                Return CType(Me("tamServicio"),Integer)
            End Get
            Set
                Me("tamServicio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property tamPrefijoTicket() As Integer
            Get
                Return CType(Me("tamPrefijoTicket"),Integer)
            End Get
            Set
                Me("tamPrefijoTicket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("28")>  _
        Public Property tamNroTicket() As Integer
            Get
                Return CType(Me("tamNroTicket"),Integer)
            End Get
            Set
                Me("tamNroTicket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property tamFecha() As Integer
            Get
                Return CType(Me("tamFecha"),Integer)
            End Get
            Set
                Me("tamFecha") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property tamMensaje1() As Integer
            Get
                Return CType(Me("tamMensaje1"),Integer)
            End Get
            Set
                Me("tamMensaje1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property tamMensaje2() As Integer
            Get
                Return CType(Me("tamMensaje2"),Integer)
            End Get
            Set
                Me("tamMensaje2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property tamMensaje3() As Integer
            Get
                Return CType(Me("tamMensaje3"),Integer)
            End Get
            Set
                Me("tamMensaje3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property tamMarca() As Integer
            Get
                Return CType(Me("tamMarca"),Integer)
            End Get
            Set
                Me("tamMarca") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property pedirnumero_habilitar() As Boolean
            Get
                Return CType(Me("pedirnumero_habilitar"),Boolean)
            End Get
            Set
                Me("pedirnumero_habilitar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property pedirnumero_tiempoParaVolver() As Integer
            Get
                Return CType(Me("pedirnumero_tiempoParaVolver"),Integer)
            End Get
            Set
                Me("pedirnumero_tiempoParaVolver") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property pedirnumero_colorfondo() As Global.System.Drawing.Color
            Get
                Return CType(Me("pedirnumero_colorfondo"),Global.System.Drawing.Color)
            End Get
            Set
                Me("pedirnumero_colorfondo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Número de celular")>  _
        Public Property pedirnumero_titulo_texto() As String
            Get
                Return CType(Me("pedirnumero_titulo_texto"),String)
            End Get
            Set
                Me("pedirnumero_titulo_texto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property pedirnumero_titulo_color() As Global.System.Drawing.Color
            Get
                Return CType(Me("pedirnumero_titulo_color"),Global.System.Drawing.Color)
            End Get
            Set
                Me("pedirnumero_titulo_color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 36pt, style=Bold")>  _
        Public Property pedirnumero_titulo_font() As Global.System.Drawing.Font
            Get
                Return CType(Me("pedirnumero_titulo_font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("pedirnumero_titulo_font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property pedirnumero_numero_color() As Global.System.Drawing.Color
            Get
                Return CType(Me("pedirnumero_numero_color"),Global.System.Drawing.Color)
            End Get
            Set
                Me("pedirnumero_numero_color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 48pt, style=Bold")>  _
        Public Property pedirnumero_numero_font() As Global.System.Drawing.Font
            Get
                Return CType(Me("pedirnumero_numero_font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("pedirnumero_numero_font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property tarjeta_obligatorio() As Boolean
            Get
                Return CType(Me("tarjeta_obligatorio"),Boolean)
            End Get
            Set
                Me("tarjeta_obligatorio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pase su tarjeta")>  _
        Public Property tarjeta_mensaje() As String
            Get
                Return CType(Me("tarjeta_mensaje"),String)
            End Get
            Set
                Me("tarjeta_mensaje") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property tarjeta_mostrarNombre() As Boolean
            Get
                Return CType(Me("tarjeta_mostrarNombre"),Boolean)
            End Get
            Set
                Me("tarjeta_mostrarNombre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property tarjeta_habilitarStaff() As Boolean
            Get
                Return CType(Me("tarjeta_habilitarStaff"),Boolean)
            End Get
            Set
                Me("tarjeta_habilitarStaff") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("staff")>  _
        Public Property tarjeta_textoIdentificador() As String
            Get
                Return CType(Me("tarjeta_textoIdentificador"),String)
            End Get
            Set
                Me("tarjeta_textoIdentificador") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property tarjeta_SoloImprimirStaff() As Boolean
            Get
                Return CType(Me("tarjeta_SoloImprimirStaff"),Boolean)
            End Get
            Set
                Me("tarjeta_SoloImprimirStaff") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property tarjeta_intervaloLectura() As Integer
            Get
                Return CType(Me("tarjeta_intervaloLectura"),Integer)
            End Get
            Set
                Me("tarjeta_intervaloLectura") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property tarjeta_LectorIP() As String
            Get
                Return CType(Me("tarjeta_LectorIP"),String)
            End Get
            Set
                Me("tarjeta_LectorIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property tarjeta_Puerto() As String
            Get
                Return CType(Me("tarjeta_Puerto"),String)
            End Get
            Set
                Me("tarjeta_Puerto") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=colavirtual;User ID=sa")>  _
        Public ReadOnly Property colavirtualConnectionString() As String
            Get
                If Not String.IsNullOrEmpty(Me.conexion) Then Return Me.conexion
                Return CType(Me("colavirtualConnectionString"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.FilaVirtual_tickets.My.MySettings
            Get
                Return Global.FilaVirtual_tickets.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
