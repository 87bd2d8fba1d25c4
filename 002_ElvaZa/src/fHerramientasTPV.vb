''' <summary>
''' Presents the point-of-sale tools as a dialog in which each button records one Accion value in
''' _Accion, sets DialogResult to OK and closes the form. The caller reads AccionElegida once the
''' dialog returns and carries out the chosen action, since the form itself performs none of them.
''' Pressing Escape on the form or on any button closes it without recording a choice or setting OK.
''' The only state the handlers share is _Accion, which each click overwrites.
''' </summary>
Public Class fHerramientasTPV
    ''' <summary>
    ''' Holds the chosen action and starts at 0, which matches no Accion member because the
    ''' enumeration begins at 1, so 0 means no button has been clicked on this instance.
    ''' </summary>
    Private _Accion As fHerramientasTPV.Accion

    ''' <summary>
    ''' Gives the caller read-only access to _Accion, which is meaningful only when the dialog
    ''' returned OK because Escape leaves it unchanged.
    ''' </summary>
    Public ReadOnly Property AccionElegida() As fHerramientasTPV.Accion
        Get
            Return _Accion
        End Get
    End Property

    ''' <summary>
    ''' Explicit values 1 to 15 keep each number fixed even if members are reordered, and leaving
    ''' zero unused lets it act as the unset state of _Accion.
    ''' </summary>
    Enum Accion
        InfoArticulo = 1
        Articulos = 2
        Cantidad = 3
        Precio = 4
        Descuento = 5
        BuscarCliente = 6
        Cajon = 7
        TicketEnEspera = 8
        ImprimirTicket = 9
        ActivarTicket = 10
        BorrarTicket = 11
        RepetirLinea = 12
        EliminarLinea = 13
        FinalizarTicket = 14
        CierreCaja = 15
    End Enum

    ''' <summary>
    ''' Every button handler follows the same order of storing the action, then setting OK, then
    ''' closing, so by the time the caller sees OK the matching action is already in place.
    ''' </summary>
    Private Sub btnInfoArticulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfoArticulo.Click
        Try
            _Accion = Accion.InfoArticulo
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' Exceptions are shown in a message box instead of propagating out of the event
            ' handler.
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnArticulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulos.Click
        Try
            _Accion = Accion.Articulos
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnCierreCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCierreCaja.Click
        Try
            _Accion = Accion.CierreCaja
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnFinalizarTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalizarTicket.Click
        Try
            _Accion = Accion.FinalizarTicket
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The button and enum names differ here: btnBorrarLinea records EliminarLinea.
    ''' </summary>
    Private Sub btnBorrarLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarLinea.Click
        Try
            _Accion = Accion.EliminarLinea
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnRepetirLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepetirLinea.Click
        Try
            _Accion = Accion.RepetirLinea
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnBorrarTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarTicket.Click
        Try
            _Accion = Accion.BorrarTicket
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnActivarTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivarTicket.Click
        Try
            _Accion = Accion.ActivarTicket
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnImprimirTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimirTicket.Click
        Try
            _Accion = Accion.ImprimirTicket
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnTicketEnEspera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTicketEnEspera.Click
        Try
            _Accion = Accion.TicketEnEspera
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The button and enum names differ here: btnCaja records Cajon.
    ''' </summary>
    Private Sub btnCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCaja.Click
        Try
            _Accion = Accion.Cajon
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The button and enum names differ here: btnCliente records BuscarCliente.
    ''' </summary>
    Private Sub btnCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliente.Click
        Try
            _Accion = Accion.BuscarCliente
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnDescuento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDescuento.Click
        Try
            _Accion = Accion.Descuento
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnPrecio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrecio.Click
        Try
            _Accion = Accion.Precio
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnCantidad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCantidad.Click
        Try
            _Accion = Accion.Cantidad
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The handler is wired to the form and to all fifteen buttons so that Escape is caught
    ''' whichever control holds keyboard focus when it is pressed.
    ''' </summary>
    Private Sub fHerramientasTPV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, btnRepetirLinea.KeyPress, btnDescuento.KeyPress, btnFinalizarTicket.KeyPress, btnBorrarTicket.KeyPress, btnPrecio.KeyPress, btnImprimirTicket.KeyPress, btnActivarTicket.KeyPress, btnCierreCaja.KeyPress, btnTicketEnEspera.KeyPress, btnInfoArticulo.KeyPress, btnCliente.KeyPress, btnArticulos.KeyPress, btnBorrarLinea.KeyPress, btnCaja.KeyPress, btnCantidad.KeyPress
        Try
            Select Case e.KeyChar
                ' Keys.Escape has the value 27, the ASCII escape character, so converting it gives
                ' the character that KeyPress reports for the Esc key.
                Case Convert.ToChar(Keys.Escape)
                    ' Closes without assigning _Accion or DialogResult, so a modal dialog returns
                    ' Cancel and the caller should then ignore AccionElegida.
                    Me.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
