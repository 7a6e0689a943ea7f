''' <summary>
''' A numeric keypad dialog that builds a digit string in txtNumero from digit button clicks or
''' typed digits. Backspace or the delete button removes the last digit, OK closes and keeps the
''' text, and Back or Escape clears it before closing. Colours and font come from settings on load.
''' </summary>
Public Class formNumero

    Public Numero As Integer

    Private Sub bt1_Click(sender As Object, e As EventArgs) Handles bt1.Click, bt2.Click, bt3.Click, bt4.Click, bt5.Click, bt6.Click, bt7.Click, bt8.Click, bt9.Click, bt0.Click
        ' The digit is the button's name with "bt" removed, so bt7 appends "7".
        txtNumero.Text &= Replace(sender.name, "bt", "") 'Cargo el nro
    End Sub
    Private Sub btBorrar_Click(sender As Object, e As EventArgs) Handles btBorrar.Click
        borrar() 'Borro el último dígito
    End Sub
    Private Sub btok_Click(sender As Object, e As EventArgs) Handles btok.Click
        Me.Close()
    End Sub
    Private Sub formNumero_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.pedirnumero_colorfondo
        txtNumero.ForeColor = My.Settings.pedirnumero_numero_color
        txtNumero.Font = My.Settings.pedirnumero_numero_font
        txtNumero.Text = String.Empty
    End Sub

    Private Sub btVolver_Click(sender As Object, e As EventArgs) Handles btVolver.Click
        cerrar()
    End Sub

    ''' <summary>
    ''' While any of these buttons has focus, typed keys arrive here, so typing acts like clicking.
    ''' </summary>
    Private Sub botones_KeyPress(sender As Object, e As KeyPressEventArgs) Handles btVolver.KeyPress, bt0.KeyPress, bt1.KeyPress, bt2.KeyPress, bt3.KeyPress, bt4.KeyPress, bt5.KeyPress, bt6.KeyPress, bt7.KeyPress, bt8.KeyPress, bt9.KeyPress, btok.KeyPress, IconButton1.KeyPress, btBorrar.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            txtNumero.Text &= e.KeyChar
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then 'Back es borrar
            borrar()
        End If
        If e.KeyChar = Convert.ToChar(Keys.Escape) Then 'Escape es cerrar el formulario
            cerrar()
        End If
    End Sub

    Public Sub borrar()
        ' The guard stops Substring from getting a length of -1 when the text is empty.
        If txtNumero.Text.Length > 0 Then
            txtNumero.Text = txtNumero.Text.Substring(0, txtNumero.Text.Length - 1)
        End If
    End Sub
    Public Sub cerrar()
        ' Clearing before Close means a cancelled entry leaves txtNumero empty, unlike OK.
        txtNumero.Text = String.Empty
        Me.Close()
    End Sub

End Class
