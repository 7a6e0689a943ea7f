' Loads the configuration form, copying the saved "conexion" setting into ConnectionString, and
' calls cargar_config only after a test open of the database succeeds; settings are saved when the
' form closes.
Option Strict Off
Option Explicit On

Partial Public Class configurar
    Inherits System.Windows.Forms.Form

  Private Shared log As New ApplicationLogFile(ApplicationLogFile.DateEncodingType.YYYYMMDD, True, DateFormat.GeneralDate)

  Private Sub configurar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' This also persists the ConnectionString value copied in at load.
    My.Settings.Save()
  End Sub


  Private Sub configurar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' This copy happens before testConexion runs.
      My.Settings.ConnectionString = My.Settings.conexion

      Me.Text = "Configurar - " & My.Settings.imprimirTitulo & " " & Application.ProductVersion

      Me.KeyPreview = True

      ' On failure cargar_config is skipped, and the status bar shows the error text.
      If testConexion() = True Then cargar_config()

    Catch ex As Exception
      ' Errors are only logged, and the form still opens.
      Call log.WriteToLog("Error:(load)")
      Call log.WriteToLog(ex)

    End Try
  End Sub


  Protected Function testConexion() As Boolean
    Try
      Dim ta As ds_configTableAdapters.mensajesTableAdapter
      ta = New ds_configTableAdapters.mensajesTableAdapter
      ' Opening and immediately closing only checks that a connection can be made, and any
      ' exception goes to the Catch.
      ta.Connection.Open()
      ta.Connection.Close()

      lbl_statusbar.Text = "Conectado..."
      flagConectado = True
      Return True
    Catch ex As Exception
      flagConectado = False
      lbl_statusbar.Text = "Error al conectar a la Base de datos!"

      Call log.WriteToLog("Error en :(testconexion)")
      Call log.WriteToLog(ex)

      Return False
    End Try
  End Function

End Class
