Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.Permissions

Public Class p_pantalla2

    Public Sub GetNames()

        If DoesUserHavePermission() Then

            ' Clear the contents of the listbox.
            ListBox1.Items.Clear()

            ' Ensure that the SqlDependency has been started.
            SqlDependency.Stop(My.Settings.colavirtualConnectionString1)
            ' Stop before Start keeps the listener's start count balanced, because GetNames runs
            ' on load, on every change and on every timer tick.
            SqlDependency.Start(My.Settings.colavirtualConnectionString1)

            ' Create a connection and command.
            Using connection As New SqlConnection(My.Settings.colavirtualConnectionString1)
                Using command As SqlCommand = connection.CreateCommand

                    ' Set the command text.
                    command.CommandType = CommandType.Text
                    command.CommandText = "SELECT TOP (3) hora, idticket, nroticket, puesto, servicio FROM dbo.temp_tickets_atendidos ORDER BY hora DESC"

                    ' Create a SqlDependency object and associate it with the SqlCommand.
                    command.Notification = Nothing
                    ' The dependency must exist before ExecuteReader, because the subscription is
                    ' registered when the command executes.
                    Dim dep As New SqlDependency(command)

                    ' Subscribe to the SqlDependency event.
                    AddHandler dep.OnChange, AddressOf dep_onchange

                    ' Open the connection and execute the reader.
                    connection.Open()
                    Using reader As SqlDataReader = command.ExecuteReader
                        Do While reader.Read()
                            ' Column 2 is nroticket and column 4 is servicio. A NULL servicio
                            ' makes GetString throw.
                            ListBox1.Items.Add(reader(2).ToString() + " " + reader.GetString(4))

                        Loop
                    End Using
                End Using
            End Using

        End If

    End Sub

    ' Handler method
    Private Sub dep_onchange(ByVal sender As Object, ByVal e As SqlNotificationEventArgs)

        ' A subscription that the server rejected is not resubscribed; the timer still refreshes.
        If e.Type = SqlNotificationType.Subscribe Then
            RemoveHandler CType(sender, SqlDependency).OnChange, AddressOf dep_onchange
            Return
        End If

        ' Make sure the application is on the correct thread.
        If Me.InvokeRequired Then
            ' OnChange arrives on a background thread. BeginInvoke queues the refresh on the UI
            ' thread without waiting.
            ListBox1.BeginInvoke(New MethodInvoker(AddressOf GetNames))
        Else
            GetNames()

        End If

        ' Because the notification can only be used once, remove the old notification 
        ' and subscribe to a new one.
        Dim dependency As SqlDependency = CType(sender, SqlDependency)
        ' Each dependency fires only once. GetNames has already created its replacement.
        RemoveHandler dependency.OnChange, AddressOf dep_onchange

    End Sub

    Private Sub p_pantalla2_FormClosing(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles _
           Me.FormClosing

        ' Release the dependency.
        SqlDependency.Stop(My.Settings.colavirtualConnectionString1)

    End Sub

    Private Function DoesUserHavePermission() As Boolean
        Try
            Dim perm As SqlClientPermission = _
                New SqlClientPermission(PermissionState.Unrestricted)
            ' Demand throws when the permission is missing. Any exception yields False, which
            ' skips the refresh.
            perm.Demand()

        Catch ex As Exception
            Return False
        End Try
        Return True

    End Function


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        GetNames()
        Timer1.Enabled = True

    End Sub

    Private Sub p_pantalla2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This first call creates the initial subscription. Without it, no change notification
        ' would ever arrive.
        GetNames()


    End Sub
End Class
