Imports FilaVirtual_tickets

''' <summary>
''' Tests that formNumero's keypad buttons build up txtNumero, that delete removes the last digit,
''' that OK hides the form and keeps the number, and that return hides it and clears the number.
''' Each scenario uses a fresh form, which Using disposes.
''' </summary>
Public Class formNumeroTests

    <Fact>
    Public Sub ElTecladoEscribeBorraAceptaYVolverDescarta()
        Using f As New formNumero()
            ' PerformClick has no effect on buttons that can't be selected, so the form must be
            ' shown first.
            f.Show()
            f.bt1.PerformClick()
            f.bt2.PerformClick()
            f.bt3.PerformClick()
            f.btBorrar.PerformClick()
            ' Trace: 1, 2 and 3 give "123", and delete leaves "12".
            Assert.Equal("12", f.txtNumero.Text)
            f.btok.PerformClick()
            Assert.False(f.Visible)
            Assert.Equal("12", f.txtNumero.Text)
        End Using
        Using f As New formNumero()
            f.Show()
            f.bt7.PerformClick()
            f.btVolver.PerformClick()
            Assert.False(f.Visible)
            ' Return discards the typed 7.
            Assert.Equal("", f.txtNumero.Text)
        End Using
        Using f As New formNumero()
            f.Show()
            f.bt5.PerformClick()
            f.btBorrar.PerformClick()
            ' The delete button keeps the focus after a click, so the next key reaches it.
            Lanzar(f.btBorrar, "OnKeyPress", New KeyPressEventArgs("7"c))
            ' Delete emptied "5", so "7" comes from the key press alone.
            Assert.Equal("7", f.txtNumero.Text)
        End Using
    End Sub

End Class
