<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class p_pantalla3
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.bannerMensajes = New MarqueControl.Controls.SuperMarquee()
        Me.playercontrol = New AxWMPLib.AxWindowsMediaPlayer()
        Me.panelTV = New System.Windows.Forms.Panel()
        Me.panelTicketsv3 = New System.Windows.Forms.Panel()
        Me.bannerImagenes = New System.Windows.Forms.PictureBox()
        Me.panelTicketsLayout = New Syncfusion.Windows.Forms.Tools.GridLayout(Me.components)
        Me.TimerBanner = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTickets = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'bannerMensajes
        '
        Me.bannerMensajes.Name = "bannerMensajes"
        Me.bannerMensajes.Size = New System.Drawing.Size(800, 60)
        Me.bannerMensajes.TabIndex = 1
        '
        'playercontrol
        '
        Me.playercontrol.Name = "playercontrol"
        Me.playercontrol.Size = New System.Drawing.Size(470, 350)
        Me.playercontrol.TabIndex = 2
        '
        'panelTV
        '
        Me.panelTV.BackColor = System.Drawing.Color.Black
        Me.panelTV.Name = "panelTV"
        Me.panelTV.Size = New System.Drawing.Size(470, 350)
        Me.panelTV.TabIndex = 3
        Me.panelTV.Visible = False
        '
        'panelTicketsv3
        '
        Me.panelTicketsv3.Name = "panelTicketsv3"
        Me.panelTicketsv3.Size = New System.Drawing.Size(320, 350)
        Me.panelTicketsv3.TabIndex = 4
        '
        'bannerImagenes
        '
        Me.bannerImagenes.Name = "bannerImagenes"
        Me.bannerImagenes.Size = New System.Drawing.Size(800, 150)
        Me.bannerImagenes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.bannerImagenes.TabIndex = 5
        Me.bannerImagenes.TabStop = False
        Me.bannerImagenes.WaitOnLoad = True
        '
        'panelTicketsLayout
        '
        Me.panelTicketsLayout.ContainerControl = Me.panelTicketsv3
        Me.panelTicketsLayout.Columns = 1
        Me.panelTicketsLayout.Rows = 3
        '
        'TimerBanner
        '
        Me.TimerBanner.Interval = 5000
        '
        'TimerTickets
        '
        Me.TimerTickets.Interval = 2000
        '
        'p_pantalla3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.bannerMensajes)
        Me.Controls.Add(Me.playercontrol)
        Me.Controls.Add(Me.panelTV)
        Me.Controls.Add(Me.panelTicketsv3)
        Me.Controls.Add(Me.bannerImagenes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "p_pantalla3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pantalla"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents bannerMensajes As MarqueControl.Controls.SuperMarquee
    Friend WithEvents playercontrol As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents panelTV As System.Windows.Forms.Panel
    Friend WithEvents panelTicketsv3 As System.Windows.Forms.Panel
    Friend WithEvents bannerImagenes As System.Windows.Forms.PictureBox
    Friend WithEvents panelTicketsLayout As Syncfusion.Windows.Forms.Tools.GridLayout
    Friend WithEvents TimerBanner As System.Windows.Forms.Timer
    Friend WithEvents TimerTickets As System.Windows.Forms.Timer
End Class
