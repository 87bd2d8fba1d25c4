' Payment dialog for a till ticket. It takes the amount due, lets the user pick one of six payment
' methods, and builds the tendered amount from an on-screen keypad or the keyboard. The change is
' recomputed on every edit. The digit routines PulsaNum, PulsaCero, PulsaDobleCero, PulsaPunto and
' Borrar share three flags that track whether the next digit goes to the integer part, the tenths
' or the hundredths. Aceptar and btnAñadirFormaPago_Click copy the cash, change and method into
' fields, set DialogResult to OK and close. The caller then reads the read-only properties.
Imports EnlaceDatos.TicketsDS

Public Class fMovimientoCaja
    ''' <summary>
    ''' Amount due, set once by the constructor. It is compared against the tendered amount both
    ''' when computing change and when accepting.
    ''' </summary>
    Dim _Importe As Decimal
    ''' <summary>
    ''' Currently selected payment method; only CambiaFormaPagoTPV changes it, and it is returned
    ''' through FormaPago.
    ''' </summary>
    Dim _FormaPagoTPV As EnlaceDatos.TicketsDS.FormaPagoTPV
    ''' <summary>
    ''' Efectivo and Cambio only return the tendered amount and change after Aceptar or
    ''' btnAñadirFormaPago_Click stores them. After Escape, or when the dialog is left without
    ''' charging, both stay at zero.
    ''' </summary>
    Public ReadOnly Property Efectivo() As Decimal
        Get
            Return _Efectivo
        End Get
    End Property

    Public ReadOnly Property Cambio() As Decimal
        Get
            Return _Cambios
        End Get
    End Property
    Public ReadOnly Property FormaPago() As EnlaceDatos.TicketsDS.FormaPagoTPV
        Get
            Return _FormaPagoTPV
        End Get
    End Property
    ''' <summary>
    ''' Keypad state. Decimal1 means the next digit is tenths and Decimal2 that the one after is
    ''' hundredths. NumCompleto locks the integer part once the point has been pressed. All three
    ''' start False and only Borrar clears NumCompleto again.
    ''' </summary>
    Dim Decimal1 As Boolean = False
    Dim Decimal2 As Boolean = False
    Dim NumCompleto As Boolean = False
    ''' <summary>
    ''' Toggled by btnPasarAFactura. In Aceptar it enables the option to close with zero cash and
    ''' send the invoice to the portfolio.
    ''' </summary>
    Dim GeneraFactura As Boolean = False

    Dim _Efectivo As Decimal
    Dim _Cambios As Decimal
    ReadOnly Property PasarAFactura() As Boolean
        Get
            Return GeneraFactura
        End Get
    End Property

    ''' <summary>
    ''' Becomes True only when the user confirms, in Aceptar, that the invoice goes to the portfolio
    ''' without being charged now.
    ''' </summary>
    Dim _SalirSinCobrar As Boolean = False
    ReadOnly Property SalirSinCobrar() As Boolean
        Get
            Return _SalirSinCobrar
        End Get
    End Property
    ''' <summary>
    ''' Starts from the constructor argument and is flipped by btnImprimirTicket; the caller reads
    ''' the final choice through ImprimirTicket.
    ''' </summary>
    Dim _ImprimirTicket As Boolean = False

    ReadOnly Property ImprimirTicket() As Boolean
        Get
            Return _ImprimirTicket
        End Get
    End Property

    ''' <summary>
    ''' The amount and the initial ticket choice must be stored here before Load runs, because Load
    ''' displays both.
    ''' </summary>
    Public Sub New(ByVal Importe As Decimal, ByVal ImprimirTicket As Boolean)

        ' Llamada necesaria para el Diseñador
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _Importe = Importe
        _ImprimirTicket = ImprimirTicket
    End Sub
    ''' <summary>
    ''' Selecting the method that is already active does nothing, so a re-click does not wipe what
    ''' was typed. Otherwise all six buttons are reset to black and the chosen one is highlighted.
    ''' Cash resets the tendered amount to 0 so the user types it. Every other method pre-fills the
    ''' amount due, so Aceptar passes at once with zero change. For example, with Importe 12.50,
    ''' choosing card sets txtEfectivo to 12.50 and the change stays 0.
    ''' </summary>
    Private Sub CambiaFormaPagoTPV(ByVal FormaPago As FormaPagoTPV)

        Try
            If _FormaPagoTPV = FormaPago Then
            Else
                btnCheque.ForeColor = Color.Black
                btnContadoEfectivo.ForeColor = Color.Black
                btnImporteEnvases.ForeColor = Color.Black
                btnTarjetaCredito.ForeColor = Color.Black
                btnValePropio.ForeColor = Color.Black
                btnValeProveedor.ForeColor = Color.Black

                Select Case FormaPago
                    Case EnlaceDatos.TicketsDS.FormaPagoTPV.Cheque
                        btnCheque.ForeColor = Color.DarkMagenta
                        _FormaPagoTPV = EnlaceDatos.TicketsDS.FormaPagoTPV.Cheque
                    Case EnlaceDatos.TicketsDS.FormaPagoTPV.ContadoEfectivo
                        btnContadoEfectivo.ForeColor = Color.DarkMagenta
                        _FormaPagoTPV = EnlaceDatos.TicketsDS.FormaPagoTPV.ContadoEfectivo
                    Case EnlaceDatos.TicketsDS.FormaPagoTPV.ImporteEnvases
                        btnImporteEnvases.ForeColor = Color.DarkMagenta
                        _FormaPagoTPV = EnlaceDatos.TicketsDS.FormaPagoTPV.ImporteEnvases
                    Case EnlaceDatos.TicketsDS.FormaPagoTPV.TarjetaCredito
                        btnTarjetaCredito.ForeColor = Color.DarkMagenta
                        _FormaPagoTPV = EnlaceDatos.TicketsDS.FormaPagoTPV.TarjetaCredito
                    Case EnlaceDatos.TicketsDS.FormaPagoTPV.ValePropio
                        btnValePropio.ForeColor = Color.DarkMagenta
                        _FormaPagoTPV = EnlaceDatos.TicketsDS.FormaPagoTPV.ValePropio
                    Case EnlaceDatos.TicketsDS.FormaPagoTPV.ValeProveedor
                        btnValeProveedor.ForeColor = Color.DarkMagenta
                        _FormaPagoTPV = EnlaceDatos.TicketsDS.FormaPagoTPV.ValeProveedor
                End Select
                EnfocaEfectivo()
                ' Setting txtEfectivo.Text raises txtEfectivo_TextChanged, which recomputes
                ' txtCambios before the explicit reset below.
                If _FormaPagoTPV = FormaPagoTPV.ContadoEfectivo Then
                    txtEfectivo.Text = 0D
                Else
                    txtEfectivo.Text = _Importe
                End If

                txtCambios.Text = 0D
            End If
        Catch ex As Exception
            ' The exception goes back to the button or Load handler that called this, which
            ' reports it through Comun.MsgBox.
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' Shows the amount due and labels the ticket button from the constructor flag. It then selects
    ''' cash as the starting method, which also clears the tendered amount and gives it focus.
    ''' </summary>
    Private Sub fMovimientoCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtImporte.EditValue = _Importe
            If _ImprimirTicket Then btnImprimirTicket.Text = "Con Ticket" Else btnImprimirTicket.Text = "Sin Ticket"
            CambiaFormaPagoTPV(EnlaceDatos.TicketsDS.FormaPagoTPV.ContadoEfectivo)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub
    
    ''' <summary>
    ''' Change is the tendered amount minus the amount due when positive, otherwise 0. For example,
    ''' Importe 12.50 with 20 tendered gives 7.50, while 10 tendered gives 0. A value CDec cannot
    ''' convert raises an exception, which is shown in a message box.
    ''' </summary>
    Private Sub txtEfectivo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEfectivo.TextChanged
        Try

            If CDec(txtEfectivo.EditValue) > _Importe Then
                txtCambios.EditValue = (CDec(txtEfectivo.EditValue) - _Importe)
            Else
                txtCambios.EditValue = 0
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard input reuses the on-screen keypad routines. Character codes 49 to 57 are the digits
    ''' 1 to 9 and 48 is 0. Code 8 is backspace and clears the whole amount, 13 is Enter and
    ''' accepts, and 27 is Escape and closes without storing anything.
    ''' </summary>
    Private Sub txtEfectivo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEfectivo.KeyPress
        Try
            Select Case e.KeyChar
                Case Convert.ToChar(49)
                    PulsaNum(1)
                Case Convert.ToChar(50)
                    PulsaNum(2)
                Case Convert.ToChar(51)
                    PulsaNum(3)
                Case Convert.ToChar(52)
                    PulsaNum(4)
                Case Convert.ToChar(53)
                    PulsaNum(5)
                Case Convert.ToChar(54)
                    PulsaNum(6)
                Case Convert.ToChar(55)
                    PulsaNum(7)
                Case Convert.ToChar(56)
                    PulsaNum(8)
                Case Convert.ToChar(57)
                    PulsaNum(9)
                Case Convert.ToChar(48)
                    PulsaCero()
                Case "."c
                    PulsaPunto()
                Case Convert.ToChar(8)
                    Borrar()
                Case Convert.ToChar(13)
                    Aceptar()
                Case Convert.ToChar(27)
                    Me.Close()
            End Select
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

   
    ''' <summary>
    ''' The text colour shows the invoice state. Focus returns to the cash box only when cash is the
    ''' active method.
    ''' </summary>
    Private Sub btnPasarAFactura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPasarAFactura.Click
        Try
            If GeneraFactura Then
                GeneraFactura = False
                btnPasarAFactura.ForeColor = Color.Black
            Else
                GeneraFactura = True
                btnPasarAFactura.ForeColor = Color.DarkMagenta
            End If
            If _FormaPagoTPV = FormaPagoTPV.ContadoEfectivo Then EnfocaEfectivo()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Flips the print-ticket choice and shows it as the button caption, then returns focus to the
    ''' cash box.
    ''' </summary>
    Private Sub btnImprimirTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimirTicket.Click
        Try
            If _ImprimirTicket Then
                btnImprimirTicket.Text = "Sin Ticket"
                _ImprimirTicket = False
            Else
                btnImprimirTicket.Text = "Con Ticket"
                _ImprimirTicket = True
            End If
            EnfocaEfectivo()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Each method button funnels into CambiaFormaPagoTPV, which handles highlighting and
    ''' pre-filling the amount.
    ''' </summary>
    Private Sub btnContadoEfectivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContadoEfectivo.Click
        Try
            CambiaFormaPagoTPV(EnlaceDatos.TicketsDS.FormaPagoTPV.ContadoEfectivo)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnTarjetaCredito_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTarjetaCredito.Click
        Try
            CambiaFormaPagoTPV(EnlaceDatos.TicketsDS.FormaPagoTPV.TarjetaCredito)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub btnCheque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheque.Click
        Try
            CambiaFormaPagoTPV(EnlaceDatos.TicketsDS.FormaPagoTPV.Cheque)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub btnValeProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValeProveedor.Click
        Try
            CambiaFormaPagoTPV(EnlaceDatos.TicketsDS.FormaPagoTPV.ValeProveedor)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub btnImporteEnvases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImporteEnvases.Click
        Try
            CambiaFormaPagoTPV(EnlaceDatos.TicketsDS.FormaPagoTPV.ImporteEnvases)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub btnValePropio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValePropio.Click
        Try
            CambiaFormaPagoTPV(EnlaceDatos.TicketsDS.FormaPagoTPV.ValePropio)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub
    ''' <summary>
    ''' On-screen digit buttons feed the same routines as the keyboard handler, so both input paths
    ''' keep the shared decimal flags consistent.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Try
            PulsaNum(1)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Try
            PulsaNum(2)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Try
            PulsaNum(3)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Try
            PulsaNum(4)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Try
            PulsaNum(5)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Try
            PulsaNum(6)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Try
            PulsaNum(7)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Try
            PulsaNum(8)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Try
            PulsaNum(9)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Try
            PulsaCero()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The double-zero button has no keyboard equivalent in txtEfectivo_KeyPress.
    ''' </summary>
    Private Sub btn00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn00.Click
        Try
            PulsaDobleCero()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub btnPunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPunto.Click
        Try
            PulsaPunto()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
   
    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click
        Try
            Borrar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the caret at the end of the cash box so that typed keys keep arriving through
    ''' txtEfectivo_KeyPress after any button click.
    ''' </summary>
    Private Sub EnfocaEfectivo()
        Try

            txtEfectivo.Focus()
            ' Puts the caret after the last character with no selection.
            txtEfectivo.Select(txtEfectivo.Text.Length, 0)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Aceptar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Without a point, each digit shifts the integer part. With a current value of 0 the digit
    ''' replaces it, and 12 followed by 5 gives 125. After the point, the first digit adds Num/10
    ''' and clears Decimal1, and the second adds Num/100 and clears Decimal2. For example, 125 . 3 7
    ''' gives 125.37. Once both positions are used, NumCompleto is still True, so later digits are
    ''' ignored until Borrar.
    ''' </summary>
    Private Sub PulsaNum(ByVal Num As Integer)
        Try
            If Decimal1 = False Then
                If Decimal2 = False Then
                    If NumCompleto = False Then
                        ' The greater-than-0 test means a value of 0 is replaced rather than
                        ' multiplied, so the first digit never produces a leading zero.
                        If txtEfectivo.EditValue > 0 Then
                            txtEfectivo.EditValue = (txtEfectivo.EditValue * 10) + Num
                        Else
                            txtEfectivo.EditValue = Num
                        End If
                    End If
                Else
                    txtEfectivo.EditValue += (Num / 100)
                    Decimal2 = False
                End If
            Else
                txtEfectivo.EditValue += (Num / 10)
                Decimal1 = False
            End If
            EnfocaEfectivo()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' In integer mode a zero multiplies by 10, and only when the value is already above 0, so
    ''' leading zeros are dropped. After the point it only uses up the decimal position without
    ''' changing the value. For example, 125 . 0 5 gives 125.05.
    ''' </summary>
    Private Sub PulsaCero()
        Try
            If Decimal1 = False Then
                If Decimal2 = False Then
                    If NumCompleto = False Then
                        If txtEfectivo.EditValue > 0 Then
                            txtEfectivo.EditValue = (txtEfectivo.EditValue * 10)
                        End If
                    End If
                Else
                    Decimal2 = False
                End If
            Else
                Decimal1 = False
            End If
            EnfocaEfectivo()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' In integer mode the value is multiplied by 100, so 12 becomes 1200. Right after the point it
    ''' fills both decimal places with zero and clears both flags. After one decimal digit, Decimal1
    ''' is already False and Decimal2 is True, so nothing changes and the next digit still goes to
    ''' the hundredths.
    ''' </summary>
    Private Sub PulsaDobleCero()
        Try
            If Decimal1 = False Then
                If Decimal2 = False Then
                    If NumCompleto = False Then
                        If txtEfectivo.EditValue > 0 Then
                            txtEfectivo.EditValue = (txtEfectivo.EditValue * 100)
                        End If
                    End If
                End If
            Else
                Decimal1 = False
                Decimal2 = False
            End If
            EnfocaEfectivo()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Arms both decimal positions and locks the integer part. The value itself is not changed
    ''' until a digit follows.
    ''' </summary>
    Private Sub PulsaPunto()
        Try
            Decimal1 = True
            Decimal2 = True
            NumCompleto = True
            EnfocaEfectivo()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Clears the amount and every keypad flag. This is the only way to unlock the integer part
    ''' after the point has been pressed.
    ''' </summary>
    Private Sub Borrar()
        Try
            ' Setting EditValue changes the text, which triggers txtEfectivo_TextChanged and sets
            ' the change back to 0.
            txtEfectivo.EditValue = 0

            Decimal1 = False
            Decimal2 = False
            NumCompleto = False
            EnfocaEfectivo()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' If the tendered amount is below the amount due, the dialog stays open with a warning. The
    ''' exception is zero cash with the invoice option on, where the user may confirm sending the
    ''' invoice to the portfolio. That path returns OK with SalirSinCobrar True and Efectivo and
    ''' Cambio left at 0. Otherwise the cash and change are stored for the caller. For example,
    ''' Importe 12.50 with 10 tendered gives the warning, and with 20 it stores Efectivo 20 and
    ''' Cambio 7.50.
    ''' </summary>
    Private Sub Aceptar()
        Try
            If CDbl(txtEfectivo.Text) < _Importe Then

                If CDbl(txtEfectivo.Text) = 0 Then
                    If PasarAFactura Then
                        If MsgBox("¿Desea pasar la Factura a Cartera y no cobrarla en este momento?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                            _SalirSinCobrar = True
                            DialogResult = Windows.Forms.DialogResult.OK
                            Close()
                            ' Exit Sub skips the insufficient-cash warning once the dialog has
                            ' already been closed.
                            Exit Sub
                        End If

                    End If
                End If

                MsgBox("El Efectivo introducido es insuficiente.", MsgBoxStyle.OkOnly, Me.Text)
                EnfocaEfectivo()
            Else
                _Efectivo = txtEfectivo.EditValue
                _Cambios = txtCambios.EditValue
                _FormaPagoTPV = FormaPago
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Aceptar, any non-zero amount is accepted here, including one below the amount due, so
    ''' the caller can receive a partial payment in the chosen method. A zero amount leaves the
    ''' dialog open with no message.
    ''' </summary>
    Private Sub btnAñadirFormaPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadirFormaPago.Click
        Try
            If CDbl(txtEfectivo.Text) = 0 Then
            Else
                _Efectivo = txtEfectivo.EditValue
                _Cambios = txtCambios.EditValue
                _FormaPagoTPV = FormaPago
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
