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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14333;Initial Catalog=colavirtual;User ID=sa")>  _
        Public ReadOnly Property colavirtualConnectionString() As String
            Get
                If Not String.IsNullOrEmpty(Me.conexion) Then Return Me.conexion
                Return CType(Me("colavirtualConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14333;Initial Catalog=colavirtual;User ID=sa")>  _
        Public ReadOnly Property colavirtualConnectionString1() As String
            Get
                If Not String.IsNullOrEmpty(Me.conexion) Then Return Me.conexion
                Return CType(Me("colavirtualConnectionString1"),String)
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property intentosConexion() As Integer
            Get
                Return CType(Me("intentosConexion"),Integer)
            End Get
            Set
                Me("intentosConexion") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property empresa() As String
            Get
                Return CType(Me("empresa"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FilaVirtualLogs")>  _
        Public ReadOnly Property logs() As String
            Get
                Return CType(Me("logs"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property monitorInicial() As Integer
            Get
                Return CType(Me("monitorInicial"),Integer)
            End Get
            Set
                Me("monitorInicial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property recordarPantalla() As Boolean
            Get
                Return CType(Me("recordarPantalla"),Boolean)
            End Get
            Set
                Me("recordarPantalla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property colorFondo() As Global.System.Drawing.Color
            Get
                Return CType(Me("colorFondo"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colorFondo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property mensajesWidth() As Integer
            Get
                Return CType(Me("mensajesWidth"),Integer)
            End Get
            Set
                Me("mensajesWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property mensajesHeight() As Integer
            Get
                Return CType(Me("mensajesHeight"),Integer)
            End Get
            Set
                Me("mensajesHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("59")>  _
        Public Property videoWidth() As Integer
            Get
                Return CType(Me("videoWidth"),Integer)
            End Get
            Set
                Me("videoWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("59")>  _
        Public Property videoHeight() As Integer
            Get
                Return CType(Me("videoHeight"),Integer)
            End Get
            Set
                Me("videoHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property ticketsWidth() As Integer
            Get
                Return CType(Me("ticketsWidth"),Integer)
            End Get
            Set
                Me("ticketsWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("59")>  _
        Public Property ticketsHeight() As Integer
            Get
                Return CType(Me("ticketsHeight"),Integer)
            End Get
            Set
                Me("ticketsHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property bannerWidth() As Integer
            Get
                Return CType(Me("bannerWidth"),Integer)
            End Get
            Set
                Me("bannerWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property bannerHeight() As Integer
            Get
                Return CType(Me("bannerHeight"),Integer)
            End Get
            Set
                Me("bannerHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property posicionBanner() As Integer
            Get
                Return CType(Me("posicionBanner"),Integer)
            End Get
            Set
                Me("posicionBanner") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property imagen1Image() As String
            Get
                Return CType(Me("imagen1Image"),String)
            End Get
            Set
                Me("imagen1Image") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property imagen1Visible() As Boolean
            Get
                Return CType(Me("imagen1Visible"),Boolean)
            End Get
            Set
                Me("imagen1Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property imagen1scroll() As Integer
            Get
                Return CType(Me("imagen1scroll"),Integer)
            End Get
            Set
                Me("imagen1scroll") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")>  _
        Public Property imagen1Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("imagen1Size"),Global.System.Drawing.Size)
            End Get
            Set
                Me("imagen1Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property mostrarMensajesBanner() As Boolean
            Get
                Return CType(Me("mostrarMensajesBanner"),Boolean)
            End Get
            Set
                Me("mostrarMensajesBanner") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 28pt, style=Bold")>  _
        Public Property mensajes_font() As Global.System.Drawing.Font
            Get
                Return CType(Me("mensajes_font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("mensajes_font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("980")>  _
        Public Property mensajes_velocidad() As Integer
            Get
                Return CType(Me("mensajes_velocidad"),Integer)
            End Get
            Set
                Me("mensajes_velocidad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property mensajes_ColorFondo() As Global.System.Drawing.Color
            Get
                Return CType(Me("mensajes_ColorFondo"),Global.System.Drawing.Color)
            End Get
            Set
                Me("mensajes_ColorFondo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property mostrarTickets() As Boolean
            Get
                Return CType(Me("mostrarTickets"),Boolean)
            End Get
            Set
                Me("mostrarTickets") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property ticketsFilas() As Integer
            Get
                Return CType(Me("ticketsFilas"),Integer)
            End Get
            Set
                Me("ticketsFilas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ticketsColumnas() As Integer
            Get
                Return CType(Me("ticketsColumnas"),Integer)
            End Get
            Set
                Me("ticketsColumnas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 36pt, style=Bold")>  _
        Public Property ticketsFuente() As Global.System.Drawing.Font
            Get
                Return CType(Me("ticketsFuente"),Global.System.Drawing.Font)
            End Get
            Set
                Me("ticketsFuente") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Navy")>  _
        Public Property ticketsColorFondo() As Global.System.Drawing.Color
            Get
                Return CType(Me("ticketsColorFondo"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ticketsColorFondo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property ticketsColorFuente() As Global.System.Drawing.Color
            Get
                Return CType(Me("ticketsColorFuente"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ticketsColorFuente") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ticketsBordeMostrar() As Boolean
            Get
                Return CType(Me("ticketsBordeMostrar"),Boolean)
            End Get
            Set
                Me("ticketsBordeMostrar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FixedSingle")>  _
        Public Property ticketsBordes() As Global.System.Windows.Forms.BorderStyle
            Get
                Return CType(Me("ticketsBordes"),Global.System.Windows.Forms.BorderStyle)
            End Get
            Set
                Me("ticketsBordes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("=>")>  _
        Public Property separador() As String
            Get
                Return CType(Me("separador"),String)
            End Get
            Set
                Me("separador") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property grupoPantallas() As Integer
            Get
                Return CType(Me("grupoPantallas"),Integer)
            End Get
            Set
                Me("grupoPantallas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Lectura() As Boolean
            Get
                Return CType(Me("Lectura"),Boolean)
            End Get
            Set
                Me("Lectura") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LecturaVoz() As String
            Get
                Return CType(Me("LecturaVoz"),String)
            End Get
            Set
                Me("LecturaVoz") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property LecturaVolumen() As Integer
            Get
                Return CType(Me("LecturaVolumen"),Integer)
            End Get
            Set
                Me("LecturaVolumen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LecturaVelocidad() As Integer
            Get
                Return CType(Me("LecturaVelocidad"),Integer)
            End Get
            Set
                Me("LecturaVelocidad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(",ticket, <ticket>, pasar a <puesto>")>  _
        Public Property Lecturaplantilla() As String
            Get
                Return CType(Me("Lecturaplantilla"),String)
            End Get
            Set
                Me("Lecturaplantilla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property mostrarVideo() As Boolean
            Get
                Return CType(Me("mostrarVideo"),Boolean)
            End Get
            Set
                Me("mostrarVideo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Video")>  _
        Public Property ModoPantalla() As String
            Get
                Return CType(Me("ModoPantalla"),String)
            End Get
            Set
                Me("ModoPantalla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property carpetaVideos() As String
            Get
                Return CType(Me("carpetaVideos"),String)
            End Get
            Set
                Me("carpetaVideos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("*.mp4|*.avi|*.wmv|*.mpg|*.mkv")>  _
        Public Property extensionesVideo() As String
            Get
                Return CType(Me("extensionesVideo"),String)
            End Get
            Set
                Me("extensionesVideo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property videoVolumen() As Integer
            Get
                Return CType(Me("videoVolumen"),Integer)
            End Get
            Set
                Me("videoVolumen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property TvCanal() As Integer
            Get
                Return CType(Me("TvCanal"),Integer)
            End Get
            Set
                Me("TvCanal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TvInputType() As Integer
            Get
                Return CType(Me("TvInputType"),Integer)
            End Get
            Set
                Me("TvInputType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("720, 480")>  _
        Public Property TvFrameSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("TvFrameSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("TvFrameSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("591")>  _
        Public Property TvCountryCode() As Integer
            Get
                Return CType(Me("TvCountryCode"),Integer)
            End Get
            Set
                Me("TvCountryCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("84000000")>  _
        Public ReadOnly Property TvFrequency() As Integer
            Get
                Return CType(Me("TvFrequency"),Integer)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property mostrarBanner() As Boolean
            Get
                Return CType(Me("mostrarBanner"),Boolean)
            End Get
            Set
                Me("mostrarBanner") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property carpetaBanners() As String
            Get
                Return CType(Me("carpetaBanners"),String)
            End Get
            Set
                Me("carpetaBanners") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("*.jpg|*.jpeg|*.png|*.bmp|*.gif")>  _
        Public Property extensionesImagenes() As String
            Get
                Return CType(Me("extensionesImagenes"),String)
            End Get
            Set
                Me("extensionesImagenes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property timerBanner() As Integer
            Get
                Return CType(Me("timerBanner"),Integer)
            End Get
            Set
                Me("timerBanner") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.FilaVirtual_videos.My.MySettings
            Get
                Return Global.FilaVirtual_videos.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
