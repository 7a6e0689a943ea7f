<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Touch
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.panelBotones = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnVolver = New System.Windows.Forms.Button()
        Me.mensajeTicketsPanel = New System.Windows.Forms.Panel()
        Me.lblMensajeTickets = New System.Windows.Forms.Label()
        Me.lblTarjeta = New System.Windows.Forms.Label()
        Me.mensaje = New MarqueControl.Controls.SuperMarquee()
        Me.TimerMenu = New System.Windows.Forms.Timer(Me.components)
        Me.TimerVaciarDatosTarjeta = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPedirNumero = New System.Windows.Forms.Timer(Me.components)
        Me.TimerMensajeTickets = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Ds_tickets = New FilaVirtual_tickets.ds_tickets()
        Me.Ds_config = New FilaVirtual_tickets.ds_config()
        Me.BotonesTableAdapter = New FilaVirtual_tickets.ds_ticketsTableAdapters.botonesTableAdapter()
        Me.TicketsTableAdapter = New FilaVirtual_tickets.ds_ticketsTableAdapters.ticketsTableAdapter()
        Me.TarjetasTableAdapter = New FilaVirtual_tickets.ds_ticketsTableAdapters.tarjetasTableAdapter()
        Me.ServiciosTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.serviciosTableAdapter()
        Me.MensajesTableAdapter = New FilaVirtual_tickets.ds_configTableAdapters.mensajesTableAdapter()
        Me.mensajeTicketsPanel.SuspendLayout()
        CType(Me.Ds_tickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_config, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelBotones
        '
        Me.panelBotones.AutoScroll = True
        Me.panelBotones.BackColor = System.Drawing.Color.MidnightBlue
        Me.panelBotones.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelBotones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelBotones.Name = "panelBotones"
        Me.panelBotones.TabIndex = 0
        '
        'btnVolver
        '
        Me.btnVolver.BackColor = System.Drawing.Color.Black
        Me.btnVolver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVolver.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnVolver.Location = New System.Drawing.Point(10, 10)
        Me.btnVolver.Name = "btnVolver"
        Me.btnVolver.Size = New System.Drawing.Size(160, 60)
        Me.btnVolver.TabIndex = 1
        Me.btnVolver.Text = "< Volver"
        Me.btnVolver.UseVisualStyleBackColor = False
        '
        'mensajeTicketsPanel
        '
        Me.mensajeTicketsPanel.BackColor = System.Drawing.Color.White
        Me.mensajeTicketsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mensajeTicketsPanel.Controls.Add(Me.lblMensajeTickets)
        Me.mensajeTicketsPanel.Name = "mensajeTicketsPanel"
        Me.mensajeTicketsPanel.Size = New System.Drawing.Size(560, 200)
        Me.mensajeTicketsPanel.TabIndex = 2
        Me.mensajeTicketsPanel.Visible = False
        '
        'lblMensajeTickets
        '
        Me.lblMensajeTickets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMensajeTickets.Name = "lblMensajeTickets"
        Me.lblMensajeTickets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTarjeta
        '
        Me.lblTarjeta.BackColor = System.Drawing.Color.Black
        Me.lblTarjeta.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblTarjeta.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold)
        Me.lblTarjeta.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTarjeta.Name = "lblTarjeta"
        Me.lblTarjeta.Size = New System.Drawing.Size(800, 70)
        Me.lblTarjeta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTarjeta.Visible = False
        '
        'mensaje
        '
        Me.mensaje.BackColor = System.Drawing.Color.Black
        Me.mensaje.Dock = System.Windows.Forms.DockStyle.Top
        Me.mensaje.Name = "mensaje"
        Me.mensaje.Size = New System.Drawing.Size(800, 50)
        Me.mensaje.Visible = False
        '
        'TimerMensajeTickets
        '
        Me.TimerMensajeTickets.Interval = 4000
        '
        'Ds_tickets
        '
        Me.Ds_tickets.DataSetName = "ds_tickets"
        Me.Ds_tickets.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds_config
        '
        Me.Ds_config.DataSetName = "ds_config"
        Me.Ds_config.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BotonesTableAdapter
        '
        Me.BotonesTableAdapter.ClearBeforeFill = True
        '
        'TicketsTableAdapter
        '
        Me.TicketsTableAdapter.ClearBeforeFill = True
        '
        'TarjetasTableAdapter
        '
        Me.TarjetasTableAdapter.ClearBeforeFill = True
        '
        'ServiciosTableAdapter
        '
        Me.ServiciosTableAdapter.ClearBeforeFill = True
        '
        'MensajesTableAdapter
        '
        Me.MensajesTableAdapter.ClearBeforeFill = True
        '
        'Touch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.btnVolver)
        Me.Controls.Add(Me.mensajeTicketsPanel)
        Me.Controls.Add(Me.panelBotones)
        Me.Controls.Add(Me.lblTarjeta)
        Me.Controls.Add(Me.mensaje)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Touch"
        Me.Text = "Touch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mensajeTicketsPanel.ResumeLayout(False)
        CType(Me.Ds_tickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_config, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panelBotones As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnVolver As System.Windows.Forms.Button
    Friend WithEvents mensajeTicketsPanel As System.Windows.Forms.Panel
    Friend WithEvents lblMensajeTickets As System.Windows.Forms.Label
    Friend WithEvents lblTarjeta As System.Windows.Forms.Label
    Friend WithEvents mensaje As MarqueControl.Controls.SuperMarquee
    Friend WithEvents TimerMenu As System.Windows.Forms.Timer
    Friend WithEvents TimerVaciarDatosTarjeta As System.Windows.Forms.Timer
    Friend WithEvents TimerPedirNumero As System.Windows.Forms.Timer
    Friend WithEvents TimerMensajeTickets As System.Windows.Forms.Timer
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Ds_tickets As FilaVirtual_tickets.ds_tickets
    Friend WithEvents Ds_config As FilaVirtual_tickets.ds_config
    Friend WithEvents BotonesTableAdapter As FilaVirtual_tickets.ds_ticketsTableAdapters.botonesTableAdapter
    Friend WithEvents TicketsTableAdapter As FilaVirtual_tickets.ds_ticketsTableAdapters.ticketsTableAdapter
    Friend WithEvents TarjetasTableAdapter As FilaVirtual_tickets.ds_ticketsTableAdapters.tarjetasTableAdapter
    Friend WithEvents ServiciosTableAdapter As FilaVirtual_tickets.ds_configTableAdapters.serviciosTableAdapter
    Friend WithEvents MensajesTableAdapter As FilaVirtual_tickets.ds_configTableAdapters.mensajesTableAdapter
End Class
