' A sales delivery note as fAlbaranesVenta makes it: Nuevo, the customer, a line typed in
' the lines grid, Guardar.
Imports EnlaceDatos

Namespace EnlaceDatosTests

    ''' <summary>
    ''' The Documentos collection shares one Datos fixture: one database per test process, set up
    ''' and filled once. Its tests run one at a time against it, so the notes, invoices and counters
    ''' they save build up from test to test.
    ''' </summary>
    <Collection("Documentos")>
    Public Class AlbaranesVentaTests

        Private ReadOnly Datos As Datos

        ''' <summary>
        ''' Usar is called on every test because the thread culture is per thread. It sets the
        ''' connection, turns transactions off and sets the es-ES culture with a decimal point on
        ''' the thread that runs this test.
        ''' </summary>
        Public Sub New(Datos As Datos)
            Me.Datos = Datos
            Datos.Usar()
        End Sub

        ''' <summary>
        ''' Builds an unsaved note for the fixture's customer with one line of article 00001. The
        ''' DataView is filtered on this note's ID, so when several notes share the DataSet the new
        ''' line is added to this note only.
        ''' </summary>
        Private Function NuevoAlbaran(Albaranes As AlbaranesVentaDS, Cantidad As Decimal) As AlbaranesVentaDS.Albaranes_VentaRow
            Dim IDAlbaran As Integer = Albaranes.Nuevo(False)
            Dim Albaran As AlbaranesVentaDS.Albaranes_VentaRow = Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran)
            Albaran.ClienteID = Datos.IDCliente
            ' The lines grid: a new row from its view, then the code and the quantity typed in.
            Dim Lineas As New DataView(Albaranes.Albaranes_Venta_Lineas, "AlbaranVentaID=" & IDAlbaran, "", DataViewRowState.CurrentRows)
            Dim Linea As DataRowView = Albaranes.NuevaLinea(Lineas, IDAlbaran)
            Linea("TempCodigo") = "00001"
            Linea("Cantidad") = Cantidad
            ' Commits the typed code and quantity to the lines table. The tests read the note's
            ' totals only after this call.
            Linea.EndEdit()
            Return Albaran
        End Function

        <Fact>
        Public Sub Albaran_TomaElPrecioDeLaTarifa_SumaPortesEIVA_YAlGuardarDescuentaStock()
            Dim Albaranes As New AlbaranesVentaDS
            Dim Albaran As AlbaranesVentaDS.Albaranes_VentaRow = NuevoAlbaran(Albaranes, 3)

            ' 3 x 10.00 plus 5.00 shipping (under the customer's 100.00 free-shipping amount), all at 21 % VAT.
            Assert.Equal(1, Albaranes.Bases_Imponibles.Count)
            Dim Base As AlbaranesVentaDS.Bases_ImponiblesRow = Albaranes.Bases_Imponibles(0)
            ' 3 x 10.00 + 5.00 shipping = 35.00, and 35.00 x 21 % = 7.35.
            Assert.Equal(35D, Base.BaseImponible)
            Assert.Equal(7.35D, Base.ImporteIVA)
            Assert.Equal(30D, Albaran.TempNeto)
            ' 35.00 + 7.35 = 42.35; TempNeto holds only the lines' 30.00.
            Assert.Equal(42.35D, Albaran.TempImporteTotal)

            ' Stock is read from the database just before the save. Other tests in the collection
            ' also sell this article, so the check is relative: exactly 3 units less.
            Dim Stock As Decimal = New EstadoAlmacenDS().DameStock(Datos.IDArticulo)
            ' A result of -1 means the save failed.
            Assert.NotEqual(-1, Albaranes.Guardar())
            Assert.Equal(Stock - 3, New EstadoAlmacenDS().DameStock(Datos.IDArticulo))

            ' A fresh DataSet loaded from the database, so the total and the "AV" code checked
            ' here are the stored ones, not the in-memory rows.
            Dim Leido As New AlbaranesVentaDS
            Leido.Cargar(Albaran.IDAlbaranVenta)
            Assert.Equal(42.35D, Leido.Albaranes_Venta(0).ImporteSOLO_LISTADO)
            Assert.StartsWith("AV", Leido.Albaranes_Venta(0).Codigo)
        End Sub

        <Fact>
        Public Sub Linea_ConLaCantidadTecleadaAntesQueElCodigo_TomaElPrecioDeLaTarifa()
            Dim Albaranes As New AlbaranesVentaDS
            Dim IDAlbaran As Integer = Albaranes.Nuevo(False)
            Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).ClienteID = Datos.IDCliente
            Dim Linea As DataRowView = Albaranes.NuevaLinea(New DataView(Albaranes.Albaranes_Venta_Lineas, "AlbaranVentaID=" & IDAlbaran, "", DataViewRowState.CurrentRows), IDAlbaran)
            ' Quantity is set before the code; the price must still come from the 10.00 tariff,
            ' giving 3 x 10.00 = 30.00.
            Linea("Cantidad") = 3D
            Linea("TempCodigo") = "00001"
            Linea.EndEdit()

            Assert.Equal(30D, Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).TempNeto)
        End Sub

        <Fact>
        Public Sub Albaran_QueLlegaAlImporteSinPortes_NoCobraPortes()
            Dim Albaranes As New AlbaranesVentaDS
            Dim Albaran As AlbaranesVentaDS.Albaranes_VentaRow = NuevoAlbaran(Albaranes, 10)

            ' 10 x 10.00 = 100.00 reaches the customer's 100.00 free-shipping amount, so there is
            ' no 5.00 charge: base 100.00 and total 121.00.
            Assert.True(Albaran.PortesPagados)
            Assert.Equal(100D, Albaranes.Bases_Imponibles(0).BaseImponible)
            Assert.Equal(121D, Albaran.TempImporteTotal)
        End Sub

        <Fact>
        Public Sub FacturacionAutomatica_JuntaLosAlbaranesDelCliente_EnUnaFacturaConSuEfectoEnCartera()
            Dim Albaranes As New AlbaranesVentaDS
            Dim IDs As New ArrayList From {NuevoAlbaran(Albaranes, 2).IDAlbaranVenta, NuevoAlbaran(Albaranes, 1).IDAlbaranVenta}
            Albaranes.Guardar()
            ' The IDs passed to invoicing are read back from the DataSet after Guardar.
            IDs = Albaranes.DameIDsCargados()

            Dim Facturacion As New FacturasVentaDS
            Facturacion.FacturacionAutomatica(IDs, Date.Today)

            ' (20 + 5) and (10 + 5) at 21 %: 30.25 + 18.15.
            Dim Facturados As New AlbaranesVentaDS
            Facturados.Cargar(IDs)
            Dim IDFactura As Integer = Facturados.Albaranes_Venta(0).FacturaVentaID
            ' Both notes point to the same FacturaVentaID, so they were gathered into one invoice.
            Assert.Equal(IDFactura, Facturados.Albaranes_Venta(1).FacturaVentaID)
            Dim Factura As New FacturasVentaDS
            Factura.Cargar(IDFactura)
            Assert.Equal(48.4D, Factura.Facturas_Venta(0).ImporteSOLO_LISTADO)
            Dim Efectos As New EfectosDS
            Efectos.CargarIDFactura(New ArrayList From {IDFactura}, FacturasVentaDS.IDTipoDocumento)
            ' One effect covers the whole 48.40. It is in the portfolio situation and belongs to a
            ' customer.
            Assert.Equal(1, Efectos.Efectos.Count)
            Assert.Equal(48.4D, Efectos.Efectos(0).Importe)
            Assert.Equal(Comun.SituacionEfectoCarteraID, Efectos.Efectos(0).SituacionID)
            Assert.Equal(ClientesDS.IDTipoSujeto, Efectos.Efectos(0).TipoSujetoID)
        End Sub

        <Fact>
        Public Sub DosFacturasNuevas_GuardadasJuntas_TomanCodigosSeguidos()
            Dim Albaranes As New AlbaranesVentaDS
            NuevoAlbaran(Albaranes, 1)
            NuevoAlbaran(Albaranes, 1)
            Albaranes.Guardar()
            Dim IDs As ArrayList = Albaranes.DameIDsCargados()

            ' As fAlbaranesVenta invoices a note, twice, and one save for both
            Dim Facturas As New FacturasVentaDS
            Facturas.Nuevo(CInt(IDs(0)), False, -1)
            Facturas.Nuevo(CInt(IDs(1)), False, -1)
            Facturas.Guardar()

            Dim Codigos As List(Of String) = Facturas.Facturas_Venta.Rows.Cast(Of FacturasVentaDS.Facturas_VentaRow).Select(Function(f) f.Codigo).OrderBy(Function(c) c).ToList()
            Assert.Equal(2, Codigos.Count)
            ' Neither code may be the "----" placeholder, so both invoices got a real number when
            ' saved.
            Assert.DoesNotContain("----", Codigos)
            ' The last five digits of the sorted codes must differ by exactly one, e.g. ...00007
            ' and ...00008.
            Assert.Equal(CLng(Codigos(0).Substring(Codigos(0).Length - 5)) + 1, CLng(Codigos(1).Substring(Codigos(1).Length - 5)))
        End Sub

        ' A point-of-sale ticket (its line carries PrecioTPV, the price with VAT) of a customer who pays no shipping.
        Private Sub Ticket(Albaranes As AlbaranesVentaDS, Abono As Boolean, ClienteSinIva As Boolean)
            Dim Clientes As New ClientesDS
            ' Each call creates its own customer, named after its two flags, with no shipping
            ' charge, so two tickets in one test belong to different customers.
            With Clientes.Clientes.FindByIDCliente(Clientes.Nuevo())
                .NombreComercial = "Ticket " & Abono & ClienteSinIva
                .RazonSocial = .NombreComercial
                .CIF = "B87654321"
                .Portes = 0D
                .ClienteSinIva = ClienteSinIva
            End With
            Clientes.Guardar()
            ' EsTPV is set before Nuevo and NuevaLineaTicket, so the note is made as a ticket.
            Albaranes.EsTPV = True
            Dim IDAlbaran As Integer = Albaranes.Nuevo(Abono)
            ' The highest IDCliente is taken as the customer just saved by Clientes.Guardar.
            Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).ClienteID = CInt(Comun.ConsultaDevuelveValor("SELECT MAX(IDCliente) FROM Clientes", Comun.TipoValor.ID))
            Albaranes.NuevaLineaTicket(IDAlbaran, Datos.IDArticulo)
        End Sub

        <Fact>
        Public Sub FacturacionDeTickets_ElAbonoRestaElPrecioConIVA_YElClienteSinIVANoPagaIVA()
            Dim Albaranes As New AlbaranesVentaDS
            Ticket(Albaranes, True, False)
            Ticket(Albaranes, False, True)
            Albaranes.Guardar()
            Dim IDs As ArrayList = Albaranes.DameIDsCargados()

            Dim Facturacion As New FacturasVentaDS
            Facturacion.FacturacionAutomatica(IDs, Date.Today)

            ' One line of 10.00 (12.10 with 21 % VAT) each: the credit note gives back 12.10, the exempt customer pays 10.00
            ' (on the note too).
            Dim Facturados As New AlbaranesVentaDS
            Facturados.Cargar(IDs)
            Assert.Equal(2, Facturados.Albaranes_Venta.Count)
            Dim Factura As New FacturasVentaDS
            ' Each note is checked against its own invoice, whatever order Cargar returns them in.
            For Each Albaran As AlbaranesVentaDS.Albaranes_VentaRow In Facturados.Albaranes_Venta
                Factura.Cargar(Albaran.FacturaVentaID)
                Assert.Equal(If(Albaran.Abono, -12.1D, 10D), Factura.Facturas_Venta(0).ImporteSOLO_LISTADO)
                If Not Albaran.Abono Then Assert.Equal(10D, Albaran.ImporteSOLO_LISTADO)
            Next
        End Sub

    End Class

End Namespace
