' Declares, for one partial Windows Forms form, its labels, numeric inputs, radio buttons, picture
' boxes, and text boxes paired with buttons, plus form-level fields shared by the class's members.
' Code elsewhere in the class creates and arranges these controls.
Imports System.Data.OleDb
Imports System.Speech
Imports System.Speech.Synthesis
Imports MarqueControl.Entity

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class p_configurar
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods in this class attach to the control's events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents TvCanal As System.Windows.Forms.NumericUpDown
    Friend WithEvents ModoPantallaTV As System.Windows.Forms.RadioButton
    Friend WithEvents ModoPantallaVideo As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A PictureBox raises Click like a button does, so handlers can treat it as one.
    ''' </summary>
    Friend WithEvents btnStopTV As System.Windows.Forms.PictureBox
    Friend WithEvents btnPlayTV As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblfuenteticketsEjemplo As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these Private fields, so their values persist between calls to the
    ''' form's methods.
    ''' </summary>
    Dim res As DialogResult
    Dim s As Screen
    ''' <summary>
    ''' Holds zero until it is first assigned.
    ''' </summary>
    Dim CaptureResult As Integer
    Dim m As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Holds Nothing until assigned, because no value is given here.
    ''' </summary>
    Dim xsource As DirectX.Capture.Source
    Dim xfilter As DirectX.Capture.Filter

End Class
