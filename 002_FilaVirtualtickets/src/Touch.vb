Imports System.Drawing.Printing
Imports ProntoFila_cliente.Utilidades

''' <summary>
''' Pantalla del kiosco: los botones del menú de `botones`, el ticket de cada servicio (guardado en
''' `tickets` e impreso en la impresora predeterminada), el número del cliente y la tarjeta.
''' </summary>
Public Class Touch

    Private Shared log As New ApplicationLogFile(ApplicationLogFile.DateEncodingType.YYYYMMDD, True, DateFormat.GeneralDate)

    Friend idpadreActual As Integer
    Friend datosTarjeta As String = String.Empty
    Friend tarjetaLeida As ds_tickets.tarjetasRow
    Private formNumeroAbierto As formNumero
    Private lectorRed As Net.Sockets.TcpClient
    ' Lo que se imprime del ticket actual: servicio, número, fecha y número del cliente.
    Private ticketServicio, ticketNro, ticketCliente As String
    Private ticketFecha As Date

    Private Sub Touch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Pantalla completa también sin gestor de ventanas, donde Maximized no ocupa toda la pantalla.
        Me.Bounds = Screen.FromControl(Me).Bounds
        cargar_config()
    End Sub

    ''' <summary>Aplica el diseño guardado y muestra el menú raíz.</summary>
    Public Sub cargar_config()
        Try
            If IO.File.Exists(My.Settings.touch_fondo) Then
                Me.BackgroundImage = Image.FromFile(My.Settings.touch_fondo)
                panelBotones.BackgroundImage = Image.FromFile(My.Settings.touch_fondo)
            Else
                ' El mismo fondo que configurar muestra cuando no hay archivo.
                Me.BackgroundImage = My.Resources.Blue71
                panelBotones.BackgroundImage = My.Resources.Blue71
            End If
            panelBotones.Padding = New Padding(My.Settings.margen_izq, My.Settings.margen_sup, My.Settings.margen_der, My.Settings.margen_inf)
            If My.Settings.ordenarBotones = 1 Then
                panelBotones.FlowDirection = FlowDirection.TopDown
            Else
                panelBotones.FlowDirection = FlowDirection.LeftToRight
            End If
            btnVolver.Location = New Point(My.Settings.volver_izq, My.Settings.volver_sup)
            btnVolver.Font = My.Settings.boton_fuente
            TimerMenu.Interval = My.Settings.menu_intervalorestaurar * 1000
            TimerVaciarDatosTarjeta.Interval = CInt(My.Settings.tarjeta_intervaloLectura) * 2000
            mensajeTicketsPanel.Location = New Point(My.Settings.mensajeTicketsPosicionX, My.Settings.mensajeTicketsPosicionY)
            lblMensajeTickets.Font = My.Settings.mensajeTicketsFuente
            lblTarjeta.Visible = modoTarjeta()
            lblTarjeta.Text = My.Settings.tarjeta_mensaje
            cargar_mensajes()
            crear_botones(0)
            TimerMenu.Start()
            conectarLector()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error en cargar_config:" & ex.Message)
        End Try
    End Sub

    ''' <summary>Los mensajes habilitados de `mensajes`, en su orden, pasan por la barra superior.</summary>
    Private Sub cargar_mensajes()
        MensajesTableAdapter.Fill(Ds_config.mensajes)
        mensaje.Elements.Clear()
        For Each fila In Ds_config.mensajes.Where(Function(m) m("estado").Equals(True)).OrderBy(Function(m) Val(m("orden").ToString))
            mensaje.Elements.Add(New MarqueControl.Entity.TextElement With {.Text = fila("texto").ToString,
                .ForeColor = ColorTranslator.FromHtml(fila("color").ToString),
                .Font = New Font(My.Settings.mensajes_font, My.Settings.mensajes_size, FontStyle.Bold, GraphicsUnit.Pixel)})
        Next
        mensaje.BackColor = Color.FromArgb(My.Settings.mensajes_color)
        mensaje.Height = My.Settings.mensajes_size * 2
        mensaje.Visible = mensaje.Elements.Count > 0
        mensaje.StartMarquee()
    End Sub

    ''' <summary>Un botón por cada fila habilitada de `botones` con ese padre, en su orden.</summary>
    Public Sub crear_botones(ByVal idpadre As Integer)
        idpadreActual = idpadre
        While panelBotones.Controls.Count > 0
            panelBotones.Controls(0).Dispose()
        End While
        BotonesTableAdapter.FillByIdpadre(Ds_tickets.botones, idpadre)
        For Each fila As ds_tickets.botonesRow In Ds_tickets.botones
            Dim boton As New Button
            boton.Size = New Size(My.Settings.boton_ancho, My.Settings.boton_alto)
            boton.Font = My.Settings.boton_fuente
            boton.Text = fila("texto").ToString
            If fila("color").ToString <> String.Empty Then boton.BackColor = ColorTranslator.FromHtml(fila("color").ToString)
            If IO.File.Exists(fila("fondo").ToString) Then
                boton.BackgroundImage = Image.FromFile(fila("fondo").ToString)
                boton.BackgroundImageLayout = ImageLayout.Stretch
            End If
            boton.Tag = fila
            AddHandler boton.Click, AddressOf boton_Click
            panelBotones.Controls.Add(boton)
        Next
    End Sub

    ''' <summary>Un botón con hijos abre su menú; uno con servicio saca un ticket.</summary>
    Friend Sub boton_Click(sender As Object, e As EventArgs)
        Dim fila As ds_tickets.botonesRow = sender.Tag
        TimerMenu.Stop()
        TimerMenu.Start()
        Try
            If BotonesTableAdapter.GetDataByIdpadre(fila.id).Count > 0 Then
                crear_botones(fila.id)
            ElseIf fila("servicio").ToString <> String.Empty Then
                tomarTicket(fila)
            End If
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error al sacar ticket:" & ex.Message)
        End Try
    End Sub

    Friend Sub btnVolver_Click(sender As Object, e As EventArgs) Handles btnVolver.Click
        Try
            Dim padre = BotonesTableAdapter.traerIdpadre(idpadreActual)
            crear_botones(If(padre Is Nothing, 0, CInt(padre)))
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error en btnVolver_Click:" & ex.Message)
        End Try
    End Sub

    Friend Sub TimerMenu_Tick(sender As Object, e As EventArgs) Handles TimerMenu.Tick
        Try
            If idpadreActual <> 0 Then crear_botones(0)
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error en TimerMenu_Tick:" & ex.Message)
        End Try
    End Sub

    ''' <summary>Doble clic en un lugar libre de la pantalla abre configurar, con adminpassword si adminpedirpassword.</summary>
    Friend Sub panelBotones_DoubleClick(sender As Object, e As EventArgs) Handles panelBotones.DoubleClick
        If My.Settings.adminpedirpassword AndAlso InputBox("Contraseña", "Configurar") <> My.Settings.adminpassword Then Exit Sub
        configurar.Show()
    End Sub

    Private Function modoTarjeta() As Boolean
        Return My.Settings.tarjeta_obligatorio OrElse My.Settings.modo_inicio = "tarjeta"
    End Function

    ''' <summary>
    ''' Guarda el próximo número del servicio en `tickets`, con el puesto del botón, y lo imprime. En modo
    ''' tarjeta, o en un botón con tarjeta, hace falta una tarjeta conocida; con pedirnumero_habilitar, un número del cliente.
    ''' </summary>
    Friend Sub tomarTicket(fila As ds_tickets.botonesRow)
        If (modoTarjeta() OrElse fila("tarjeta").Equals(True)) AndAlso tarjetaLeida Is Nothing Then
            lblTarjeta.Text = My.Settings.tarjeta_mensaje
            lblTarjeta.Visible = True
            Exit Sub
        End If
        ticketCliente = String.Empty
        If My.Settings.pedirnumero_habilitar Then
            ticketCliente = pedirNumero()
            If ticketCliente = String.Empty Then Exit Sub
        End If

        ServiciosTableAdapter.Fill(Ds_config.servicios)
        Dim servicio As ds_config.serviciosRow = Ds_config.servicios.FindByid(fila.servicio)
        servicio("ticket") = Val(servicio("ticket").ToString) + 1
        ServiciosTableAdapter.Update(servicio)

        ticketNro = fila("prefijo").ToString & "-" & servicio("ticket").ToString
        ticketServicio = servicio("descripcion").ToString
        ticketFecha = Now
        Dim prioridad As Boolean = My.Settings.habilitar_prioridad AndAlso fila("prioridad").Equals(True)
        TicketsTableAdapter.Insert(If(fila.IsidpuestoNull, New Integer?, fila.idpuesto), Nothing, ticketNro, fila.servicio, tarjetaLeida IsNot Nothing, prioridad, ticketFecha, Nothing, Nothing, Nothing)

        If My.Settings.mensajeTicketsMostrarEmergente Then
            lblMensajeTickets.Text = ticketServicio & vbCrLf & ticketNro
            mensajeTicketsPanel.Visible = True
            mensajeTicketsPanel.BringToFront()
            TimerMensajeTickets.Stop()
            TimerMensajeTickets.Start()
        End If

        ' Con tarjeta_SoloImprimirStaff, de los que pasan tarjeta sólo el staff recibe el ticket impreso.
        Dim esStaff As Boolean = tarjetaLeida IsNot Nothing AndAlso My.Settings.tarjeta_habilitarStaff AndAlso
            tarjetaLeida("rol").ToString = My.Settings.tarjeta_textoIdentificador
        If tarjetaLeida Is Nothing OrElse Not My.Settings.tarjeta_SoloImprimirStaff OrElse esStaff Then imprimir()
    End Sub

    Private Sub TimerMensajeTickets_Tick(sender As Object, e As EventArgs) Handles TimerMensajeTickets.Tick
        TimerMensajeTickets.Stop()
        mensajeTicketsPanel.Visible = False
    End Sub

#Region "Número del cliente"
    ''' <summary>formNumero pide el número; vuelve solo tras pedirnumero_tiempoParaVolver segundos.</summary>
    Friend Function pedirNumero() As String
        Using f As New formNumero
            f.Titulo.Text = My.Settings.pedirnumero_titulo_texto
            f.Titulo.ForeColor = My.Settings.pedirnumero_titulo_color
            f.Titulo.Font = My.Settings.pedirnumero_titulo_font
            formNumeroAbierto = f
            TimerPedirNumero.Interval = My.Settings.pedirnumero_tiempoParaVolver * 1000
            TimerPedirNumero.Start()
            f.ShowDialog(Me)
            TimerPedirNumero.Stop()
            Return f.txtNumero.Text
        End Using
    End Function

    Private Sub TimerPedirNumero_Tick(sender As Object, e As EventArgs) Handles TimerPedirNumero.Tick
        TimerPedirNumero.Stop()
        formNumeroAbierto.cerrar()
    End Sub
#End Region

#Region "Tarjeta"
    ''' <summary>El lector de tarjetas teclea los dígitos y Enter.</summary>
    Friend Sub Touch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            datosTarjeta &= e.KeyChar
        ElseIf e.KeyChar = ChrW(Keys.Enter) Then
            leerTarjeta(datosTarjeta)
            datosTarjeta = String.Empty
        End If
    End Sub

    ' Enter no debe pulsar el botón que tiene el foco: es el fin de la lectura de la tarjeta.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If keyData <> Keys.Enter Then Return MyBase.ProcessCmdKey(msg, keyData)
        Touch_KeyPress(Me, New KeyPressEventArgs(ChrW(Keys.Enter)))
        Return True
    End Function

    Private Sub leerTarjeta(numero As String)
        Try
            TarjetasTableAdapter.FillByidusuario(Ds_tickets.tarjetas, numero)
            If Ds_tickets.tarjetas.Count = 0 Then
                tarjetaLeida = Nothing
                lblTarjeta.Text = "Tarjeta no registrada"
            Else
                tarjetaLeida = Ds_tickets.tarjetas(0)
                lblTarjeta.Text = If(My.Settings.tarjeta_mostrarNombre, tarjetaLeida("nombre").ToString, String.Empty)
            End If
            TimerVaciarDatosTarjeta.Stop()
            TimerVaciarDatosTarjeta.Start()
        Catch ex As Exception
            log.WriteToLog(TimeOfDay & "Error en leerTarjeta:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Con tarjeta_LectorIP y tarjeta_Puerto, el lector de red: cada línea que envía es una tarjeta, leída
    ''' como la del teclado. Se vuelve a conectar con cada cargar_config.
    ''' </summary>
    Private Sub conectarLector()
        If lectorRed IsNot Nothing Then lectorRed.Close()
        lectorRed = Nothing
        If My.Settings.tarjeta_LectorIP = String.Empty OrElse My.Settings.tarjeta_Puerto = String.Empty Then Exit Sub
        Dim lector As New Net.Sockets.TcpClient
        Dim ip As String = My.Settings.tarjeta_LectorIP
        Dim puerto As Integer = CInt(My.Settings.tarjeta_Puerto)
        lectorRed = lector
        Task.Run(Sub()
                     Try
                         lector.Connect(ip, puerto)
                         Using lectura As New IO.StreamReader(lector.GetStream)
                             Dim linea As String = lectura.ReadLine()
                             While linea IsNot Nothing
                                 Dim numero As String = linea.Trim
                                 Me.BeginInvoke(New MethodInvoker(Sub() leerTarjeta(numero)))
                                 linea = lectura.ReadLine()
                             End While
                         End Using
                     Catch ex As Exception
                         ' Cerrado por una nueva conexión: no es un error.
                         If lectorRed Is lector Then log.WriteToLog(TimeOfDay & "Error en el lector de tarjetas " & ip & ":" & puerto & ":" & ex.Message)
                     End Try
                 End Sub)
    End Sub

    Friend Sub TimerVaciarDatosTarjeta_Tick(sender As Object, e As EventArgs) Handles TimerVaciarDatosTarjeta.Tick
        TimerVaciarDatosTarjeta.Stop()
        tarjetaLeida = Nothing
        lblTarjeta.Text = My.Settings.tarjeta_mensaje
    End Sub
#End Region

#Region "Impresión"
    Private Function lineasTicket() As List(Of Tuple(Of String, Integer))
        Return New List(Of Tuple(Of String, Integer)) From {
            Tuple.Create(My.Settings.imprimirTitulo, My.Settings.tamTitulo),
            Tuple.Create(My.Settings.imprimirSubtitulo, My.Settings.tamSubtitulo),
            Tuple.Create(ticketServicio, My.Settings.tamServicio),
            Tuple.Create(My.Settings.imprimirPrefijoNro, My.Settings.tamPrefijoTicket),
            Tuple.Create(ticketNro, My.Settings.tamNroTicket),
            Tuple.Create(ticketCliente, My.Settings.tamServicio),
            Tuple.Create(My.Settings.imprimirPrefijoFecha & " " & ticketFecha.ToString("dd/MM/yyyy HH:mm"), My.Settings.tamFecha),
            Tuple.Create(My.Settings.imprimirMensaje1, My.Settings.tamMensaje1),
            Tuple.Create(My.Settings.imprimirMensaje2, My.Settings.tamMensaje2),
            Tuple.Create(My.Settings.imprimirMensaje3, My.Settings.tamMensaje3),
            Tuple.Create(My.Settings.imprimirMarcaLicencia, My.Settings.tamMarca)}
    End Function

    ''' <summary>Imprime el ticket actual en la impresora predeterminada, del ancho configurado.</summary>
    Private Sub imprimir()
        ' Alto de la página: cada línea ocupa 1,7 veces su tamaño en puntos (centésimas de pulgada).
        Dim alto As Integer = 2 * My.Settings.imprimirMargenVertical + lineasTicket().Sum(Function(l) If(l.Item1 = String.Empty, 0, CInt(l.Item2 * 1.7)))
        PrintDocument1.DocumentName = "Ticket " & ticketNro
        PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("Ticket", My.Settings.imprimirAnchoPagina, alto)
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim alineacion As New StringFormat
        Select Case My.Settings.imprimirAlineacion
            Case Formato.Left : alineacion.Alignment = StringAlignment.Near
            Case Formato.Center : alineacion.Alignment = StringAlignment.Center
            Case Formato.Right : alineacion.Alignment = StringAlignment.Far
        End Select
        ' En puntos: Mono no dibuja el texto en la unidad Display (centésimas de pulgada) de la impresora.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim x As Single = My.Settings.imprimirMargenHorizontal * 0.72F
        Dim y As Single = My.Settings.imprimirMargenVertical * 0.72F
        Dim ancho As Single = My.Settings.imprimirAnchoPagina * 0.72F - 2 * x
        For Each linea In lineasTicket()
            If linea.Item1 = String.Empty Then Continue For
            Using fuente As New Font("Arial", linea.Item2, FontStyle.Bold)
                Dim alto As Single = fuente.GetHeight(e.Graphics)
                e.Graphics.DrawString(linea.Item1, fuente, Brushes.Black, New RectangleF(x, y, ancho, alto), alineacion)
                y += alto
            End Using
        Next
    End Sub
#End Region

End Class
