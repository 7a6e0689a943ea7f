''' <summary>The connection chosen in the configuration windows (stored in conexion) is the one the TableAdapters open.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub ConexionElegidaLaUsanLosTableAdapters()
        Dim settings = FilaVirtual_tickets.My.MySettings.Default
        Dim anterior As String = settings.conexion
        Try
            settings.conexion = "Data Source=127.0.0.1,14334;Initial Catalog=colavirtual;User ID=sa"
            Dim adapter As New FilaVirtual_tickets.ds_ticketsTableAdapters.ticketsTableAdapter
            Assert.Equal(settings.conexion, adapter.Connection.ConnectionString)
        Finally
            settings.conexion = anterior
        End Try
    End Sub

End Class
