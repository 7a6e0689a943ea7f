' Stands in for the SQL_Connection_Dialog library (a connection-string dialog), not served: shows the
' connection string to edit, tests it by opening a SqlConnection, and closes with OK or Cancel.
Imports System.Data.SqlClient

Namespace Global.SQL_Connection_Dialog
    Public Class SQL_Connection_Dialog
        Inherits Form

        Private ReadOnly txtCadena As New TextBox With {.Multiline = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Vertical}
        Private WithEvents btnProbar As New Button With {.Text = "Probar", .AutoSize = True}

        Public Sub New()
            Size = New Size(520, 200)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MinimizeBox = False
            MaximizeBox = False
            Dim btnAceptar As New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK, .AutoSize = True}
            Dim btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel, .AutoSize = True}
            Dim botones As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
            botones.Controls.AddRange({btnCancelar, btnAceptar, btnProbar})
            Controls.Add(txtCadena)
            Controls.Add(botones)
            AcceptButton = btnAceptar
            CancelButton = btnCancelar
        End Sub

        Public Property ConnectionString As String
            Get
                Return txtCadena.Text
            End Get
            Set(value As String)
                txtCadena.Text = value
            End Set
        End Property

        Public Property Title As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Private Sub btnProbar_Click(sender As Object, e As EventArgs) Handles btnProbar.Click
            Try
                Using cn As New SqlConnection(txtCadena.Text)
                    cn.Open()
                End Using
                MessageBox.Show(Me, "Conexión correcta.", Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub
    End Class
End Namespace
