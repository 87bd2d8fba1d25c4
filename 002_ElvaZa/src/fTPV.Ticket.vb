Imports DevExpress.XtraEditors

Partial Public Class fTPV
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
    ''' <summary>
    ''' Seller of the open till: the one who opens it here, or the last one with a movement in it.
    ''' </summary>
    Private IDVendedor As Integer
    Private _EstadoInput As EstadoInput = EstadoInput.Articulo
    ''' <summary>
    ''' Last ticket finished on this screen, the one Imprimir Ticket prints again.
    ''' </summary>
    Private IDUltimoTicket As Integer = -1
#End Region

#Region "Apertura de caja"
    ''' <summary>
    ''' Asks for the till. A closed till is opened (movement 1) by the seller chosen next; an open one
    ''' keeps its last seller. The tickets' delivery notes are kept in AlbaranesVentaDS1, the grid's
    ''' source.
    ''' </summary>
    Private Sub fTPV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            AlbaranesVentaDS1.EsTPV = True
            TicketsDS1.AlbaranesDS = AlbaranesVentaDS1

            Dim Cajas As New CajasDS
            Cajas.Cargar()
            Dim IDs As ArrayList = Comun.AbrirMantenimiento(Cajas, Me.Text, False, False)
            ' A form can't close inside its own Load, so the timer closes it.
            If IDs.Count = 0 Then tmrCerrarFormulario.Start() : Exit Sub
            IDCaja = CInt(IDs(0))

            If MovimientosCajaDS.DameEstadoCaja(IDCaja) = CajasDS.EstadoCaja.CajaAbierta Then
                IDVendedor = MovimientosCajaDS.DameUltimoVendedor(IDCaja)
            Else
                Dim Vendedores As New VendedoresDS
                Vendedores.Cargar()
                IDs = Comun.AbrirMantenimiento(Vendedores, Me.Text, False, False)
                If IDs.Count = 0 Then tmrCerrarFormulario.Start() : Exit Sub
                IDVendedor = CInt(IDs(0))
                Dim Apertura As New MovimientosCajaDS
                Apertura.Nuevo(1, IDCaja, IDVendedor)
                Apertura.Guardar()
            End If

            TicketsDS1.Nuevo(IDCaja, IDVendedor, CajasDS.DameClienteID(IDCaja))
            MuestraTicketActivo()
            tmrFechaHora.Start()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tmrCerrarFormulario_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrCerrarFormulario.Tick
        tmrCerrarFormulario.Stop()
        Me.Close()
    End Sub

    Private Sub tmrFechaHora_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrFechaHora.Tick
        lblFechaHora.Text = Now.ToString
    End Sub
#End Region

#Region "Ticket activo"
    Private Function TicketActivo() As TicketsDS.TicketsRow
        Return CType(CType(bsTickets.Current, DataRowView).Row, TicketsDS.TicketsRow)
    End Function

    Private Function LineaActual() As AlbaranesVentaDS.Albaranes_Venta_LineasRow
        If bsAlbaranesLineas.Count = 0 Then Return Nothing
        Return CType(CType(bsAlbaranesLineas.Current, DataRowView).Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)
    End Function

    ''' <summary>
    ''' Shows the active ticket (state 1) with its delivery note and customer and the count of
    ''' parked tickets, and leaves the entry box waiting for an article.
    ''' </summary>
    Private Sub MuestraTicketActivo()
        Try
            bsTickets.Filter = "EstadoTicketID=1"
            bsAlbaranes.Filter = "IDAlbaranVenta=" & TicketActivo.AlbaranVentaID
            lblTicketsEspera.Text = TicketsDS1.DameNumTicketsEnEspera
            MuestraCliente()
            CambiaEstadoInput(EstadoInput.Articulo)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub MuestraCliente()
        Try
            Dim Albaran As DataRowView = CType(bsAlbaranes.Current, DataRowView)
            lblIDCliente.Text = Albaran("ClienteID").ToString
            lblNombreComercial.Text = Albaran("NombreComercial").ToString
            lblCIF.Text = Albaran("CIF").ToString
            lblDireccion.Text = Albaran("Direccion").ToString
            lblPoblacion.Text = Albaran("Poblacion").ToString
            lblCodPostal.Text = Albaran("CodPostal").ToString
            lblTelefono1.Text = ClientesDS.DameTelefono(CInt(Albaran("ClienteID")))
            lblFormaPago.Text = FormasPagoDS.DameDescripcion(CInt(Albaran("FormaPagoID")))
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sets what the next Enter applies the typed value to, shown beside the entry box, and clears
    ''' the box.
    ''' </summary>
    Private Sub CambiaEstadoInput(ByVal Estado As EstadoInput)
        Try
            _EstadoInput = Estado
            If Estado = EstadoInput.Articulo Then lblInput.Text = "Artículo" Else lblInput.Text = Estado.ToString
            txtInput.Text = String.Empty
            EnfocaInput()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Enter applies the typed value: an article code, or the bar code of a single article, adds a
    ''' line; a number sets the focused line's quantity, price with VAT or discount. The box then
    ''' waits for an article again.
    ''' </summary>
    Private Sub ProcesaInput()
        Try
            Dim Valor As String = Trim(txtInput.Text)
            If Valor <> String.Empty Then
                If _EstadoInput = EstadoInput.Articulo Then
                    Dim IDArticulo As Integer = ArticulosDS.DameIDArticulo(Valor)
                    If IDArticulo = -1 Then
                        Dim IDsCodigoBarras As ArrayList = ArticulosDS.DameIDArticuloConCodigoBarras(Valor)
                        If IDsCodigoBarras.Count = 1 Then IDArticulo = CInt(IDsCodigoBarras(0))
                    End If
                    If IDArticulo = -1 Then
                        MsgBox("No existe el artículo " & Valor & ".", MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        AñadeArticulo(IDArticulo)
                    End If
                ElseIf Not IsNothing(LineaActual()) Then
                    ' The keypad types a point; a comma typed on the keyboard counts the same.
                    Dim Numero As Decimal = CDec(Val(Replace(Valor, ",", ".")))
                    With LineaActual()
                        Select Case _EstadoInput
                            Case EstadoInput.Cantidad
                                .Cantidad = Numero
                            Case EstadoInput.Precio
                                ' The till shows prices with VAT; the line keeps them without it.
                                .Precio = Numero / (1 + .TempPorcentajeIVA / 100)
                                .PrecioTPV = Math.Round(Numero - (Numero * .Dto / 100), 2)
                            Case EstadoInput.Descuento
                                .Dto = Numero
                        End Select
                    End With
                End If
            End If
            CambiaEstadoInput(EstadoInput.Articulo)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub AñadeArticulo(ByVal IDArticulo As Integer)
        Try
            ' The new line is the last one of the ticket.
            TicketsDS1.NuevaLinea(TicketActivo.IDTicket, IDArticulo)
            bsAlbaranesLineas.MoveLast()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The keypad's Enter: applies what was typed; with nothing typed while waiting for an article,
    ''' it totals the ticket and takes the payment.
    ''' </summary>
    Private Sub Total()
        Try
            If Trim(txtInput.Text) = String.Empty AndAlso _EstadoInput = EstadoInput.Articulo Then
                MovimientoCaja()
            Else
                ProcesaInput()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Teclado"
    ''' <summary>
    ''' Each keypad key adds its own caption (a digit, 00 or the point) to the entry box.
    ''' </summary>
    Private Sub btnTeclado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btn00.Click, btnPunto.Click
        Try
            txtInput.Text &= CType(sender, SimpleButton).Text
            EnfocaInput()
            txtInput.SelectionStart = txtInput.Text.Length
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click
        Try
            txtInput.Text = String.Empty
            EnfocaInput()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTotal.Click
        Try
            Total()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Enter works as the keypad's Enter; Escape drops what was typed and waits for an article.
    ''' </summary>
    Private Sub txtInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
        Try
            Select Case e.KeyChar
                Case Convert.ToChar(Keys.Return)
                    e.Handled = True
                    Total()
                Case Convert.ToChar(Keys.Escape)
                    e.Handled = True
                    CambiaEstadoInput(EstadoInput.Articulo)
            End Select
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The arrow keys move along the lines like the arrow buttons.
    ''' </summary>
    Private Sub txtInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInput.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.Up
                    e.Handled = True
                    bsAlbaranesLineas.MovePrevious()
                Case Keys.Down
                    e.Handled = True
                    bsAlbaranesLineas.MoveNext()
            End Select
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnArriba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArriba.Click
        Try
            bsAlbaranesLineas.MovePrevious()
            EnfocaInput()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAbajo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbajo.Click
        Try
            bsAlbaranesLineas.MoveNext()
            EnfocaInput()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Funciones"
    ''' <summary>
    ''' The function buttons run the same actions as the tools chooser.
    ''' </summary>
    Private Sub btnFunciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulos.Click, btnCliente.Click, btnCantidad.Click, btnPrecio.Click, btnDescuento.Click, btnTicketEnEspera.Click, btnImprimirTicket.Click, btnActivarTicket.Click, btnBorrarTicket.Click, btnRepetirLinea.Click, btnBorrarLinea.Click, btnFinalizarTicket.Click
        Try
            Select Case True
                Case sender Is btnArticulos : EjecutaAccion(fHerramientasTPV.Accion.Articulos)
                Case sender Is btnCliente : EjecutaAccion(fHerramientasTPV.Accion.BuscarCliente)
                Case sender Is btnCantidad : EjecutaAccion(fHerramientasTPV.Accion.Cantidad)
                Case sender Is btnPrecio : EjecutaAccion(fHerramientasTPV.Accion.Precio)
                Case sender Is btnDescuento : EjecutaAccion(fHerramientasTPV.Accion.Descuento)
                Case sender Is btnTicketEnEspera : EjecutaAccion(fHerramientasTPV.Accion.TicketEnEspera)
                Case sender Is btnImprimirTicket : EjecutaAccion(fHerramientasTPV.Accion.ImprimirTicket)
                Case sender Is btnActivarTicket : EjecutaAccion(fHerramientasTPV.Accion.ActivarTicket)
                Case sender Is btnBorrarTicket : EjecutaAccion(fHerramientasTPV.Accion.BorrarTicket)
                Case sender Is btnRepetirLinea : EjecutaAccion(fHerramientasTPV.Accion.RepetirLinea)
                Case sender Is btnBorrarLinea : EjecutaAccion(fHerramientasTPV.Accion.EliminarLinea)
                Case sender Is btnFinalizarTicket : EjecutaAccion(fHerramientasTPV.Accion.FinalizarTicket)
            End Select
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub Herramientas()
        Try
            Dim f As New fHerramientasTPV
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then EjecutaAccion(f.AccionElegida)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub EjecutaAccion(ByVal Accion As fHerramientasTPV.Accion)
        Try
            Select Case Accion
                Case fHerramientasTPV.Accion.InfoArticulo : InfoArticulo()
                Case fHerramientasTPV.Accion.Articulos : BuscaArticulo()
                Case fHerramientasTPV.Accion.Cantidad : CambiaEstadoInput(EstadoInput.Cantidad)
                Case fHerramientasTPV.Accion.Precio : CambiaEstadoInput(EstadoInput.Precio)
                Case fHerramientasTPV.Accion.Descuento : CambiaEstadoInput(EstadoInput.Descuento)
                Case fHerramientasTPV.Accion.BuscarCliente : BuscaCliente()
                Case fHerramientasTPV.Accion.Cajon : AbrirCajon()
                Case fHerramientasTPV.Accion.TicketEnEspera
                    TicketsDS1.TicketEnEspera(TicketActivo.IDTicket)
                    MuestraTicketActivo()
                Case fHerramientasTPV.Accion.ImprimirTicket
                    If IDUltimoTicket <> -1 Then Comun.AbrirInformeTicket(IDUltimoTicket, Me.MdiParent)
                Case fHerramientasTPV.Accion.ActivarTicket : ActivaTicket()
                Case fHerramientasTPV.Accion.BorrarTicket
                    TicketsDS1.BorraTicket(TicketActivo.IDTicket)
                    MuestraTicketActivo()
                Case fHerramientasTPV.Accion.RepetirLinea
                    If Not IsNothing(LineaActual()) Then
                        AlbaranesVentaDS1.RepetirLinea(LineaActual.IDAlbaranVentaLinea)
                        bsAlbaranesLineas.MoveLast()
                    End If
                Case fHerramientasTPV.Accion.EliminarLinea
                    If Not IsNothing(LineaActual()) Then AlbaranesVentaDS1.EliminaLinea(LineaActual.IDAlbaranVentaLinea)
                Case fHerramientasTPV.Accion.FinalizarTicket : MovimientoCaja()
                Case fHerramientasTPV.Accion.CierreCaja : CierraCaja()
            End Select
            EnfocaInput()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub BuscaArticulo()
        Try
            Dim Articulos As New ArticulosDS
            Articulos.CargarMantenimiento(False)
            Dim IDs As ArrayList = Comun.AbrirMantenimiento(Articulos, Me.Text, False, False)
            If IDs.Count > 0 Then AñadeArticulo(CInt(IDs(0)))
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub BuscaCliente()
        Try
            Dim Clientes As New ClientesDS
            Clientes.CargarMantenimiento()
            Dim IDs As ArrayList = Comun.AbrirMantenimiento(Clientes, Me.Text, False, False)
            If IDs.Count > 0 Then
                TicketsDS1.CambiaCliente(TicketActivo.IDTicket, CInt(IDs(0)))
                MuestraCliente()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Resumes a parked ticket; the active one is dropped by TicketsDS.ActivaTicket.
    ''' </summary>
    Private Sub ActivaTicket()
        Try
            Dim f As New fActivarTicket(TicketsDS1)
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TicketsDS1.ActivaTicket(f.IDTicket)
                MuestraTicketActivo()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub InfoArticulo()
        Try
            If Not IsNothing(LineaActual()) Then
                Dim f As New fInfoArticuloTPV(LineaActual.ArticuloID, CInt(CType(bsAlbaranes.Current, DataRowView)("ClienteID")), LineaActual.Cantidad)
                f.ShowDialog()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Cobro y cierre"
    ''' <summary>
    ''' Takes the payment of the active ticket in fMovimientoCaja, once per payment method until the
    ''' total is covered (Añadir Forma de Pago leaves part pending), then finishes the ticket, which
    ''' saves it with its delivery note and cash movements, and prints it when asked. Cancelling any
    ''' step leaves the ticket as it was.
    ''' </summary>
    Private Sub MovimientoCaja()
        Try
            If bsAlbaranesLineas.Count = 0 Then Exit Sub
            Dim Movimientos As New ArrayList
            Dim Pendiente As Decimal = TicketActivo.TempTotal
            Dim Imprimir As Boolean = CajasDS.DameImprimirTicket(IDCaja)
            Do
                Dim f As New fMovimientoCaja(Pendiente, Imprimir)
                If f.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Imprimir = f.ImprimirTicket
                ' Invoice left in the portfolio: the ticket is finished without a cash movement.
                If f.SalirSinCobrar Then Exit Do
                Dim Movimiento As TicketsDS.MovimientoCaja
                Movimiento.FormaPago = f.FormaPago
                Movimiento.Entrada = f.Efectivo
                Movimiento.Salida = f.Cambio
                Movimientos.Add(Movimiento)
                Pendiente -= f.Efectivo - f.Cambio
            Loop While Pendiente > 0

            Dim IDTicket As Integer = TicketsDS1.FinalizaTicket(TicketActivo.IDTicket, Movimientos)
            If IDTicket <> -1 Then
                IDUltimoTicket = IDTicket
                If Imprimir Then Comun.AbrirInformeTicket(IDTicket, Me.MdiParent)
            End If
            MuestraTicketActivo()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Closes the till (movement 2, by its seller), prints the closing report with the movements
    ''' since it was opened and closes the screen.
    ''' </summary>
    Private Sub CierraCaja()
        Try
            Dim Cierre As New MovimientosCajaDS
            Cierre.Nuevo(2, IDCaja, IDVendedor)
            Cierre.Guardar()
            Comun.AbrirInformeCierreCaja(IDCaja, Me.MdiParent)
            Me.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Eventos Dataset"
    Private Sub AlbaranesVentaDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles AlbaranesVentaDS1.onMovimientoMaterial
        Try
            Using f As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)
            If f.ShowDialog = DialogResult.OK Then
                movimientos = f.MaterialSeleccionado
            End If
            End Using
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub AlbaranesVentaDS1_AvisoClienteEfectosImpagados() Handles AlbaranesVentaDS1.onAvisoClienteEfectosImpagados
        Try
            MsgBox(Trim("ESTE CLIENTE TIENE EFECTOS IMPAGADOS !!"), MsgBoxStyle.OkOnly, "Aviso de CARTERA/FINANCIACIÓN")
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub AlbaranesVentaDS1_onAvisoPreparacion(ByVal Aviso As String) Handles AlbaranesVentaDS1.onAvisoPreparacion
        Try
            MsgBox(Trim(Aviso), MsgBoxStyle.OkOnly, "Aviso a Preparación")
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

End Class
