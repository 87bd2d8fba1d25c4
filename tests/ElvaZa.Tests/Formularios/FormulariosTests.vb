' The forms that the menus of fPrincipal open, each driven as its menu entry drives it, on rows made in
' the test database.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports EnlaceDatos
Imports ElvaZa

Namespace FormulariosTests

    ''' <summary>
    ''' xUnit runs the tests of one collection one after another, so these tests never drive forms
    ''' at the same time as the other "WinForms" classes.
    ''' </summary>
    <Collection("WinForms")>
    Public Class FormulariosTests
        Implements IClassFixture(Of BaseFormularios)

        Private ReadOnly Base As BaseFormularios

        ''' <summary>
        ''' xUnit builds a new instance per test around the single BaseFormularios, so Usar runs
        ''' before every test; rows made by earlier tests are not removed here, which is why
        ''' assertions pick rows by the IDs, codes or names each test made.
        ''' </summary>
        Public Sub New(Base As BaseFormularios)
            Me.Base = Base
            Base.Usar()
        End Sub

        <Fact>
        Public Sub ListadoPedidos_LasFechasDelSelectorLleganALaSeleccionDelInforme()
            Dim Cliente As Integer = NuevoCliente("Cliente del listado")
            ' PL-DENTRO is dated inside the month the editors are set to below and PL-FUERA two
            ' months later, so a report that ignored the chosen range would list both.
            For Each Pedido As Object() In {New Object() {"PL-DENTRO", #3/10/2025#}, New Object() {"PL-FUERA", #5/10/2025#}}
                ' The order's date fills both FechaAlta and FechaEntrega, so each order stays on
                ' its own side of the range whichever of the two dates the report filters on.
                Sql("INSERT INTO Pedidos (Codigo, ClienteID, FechaAlta, EstadoPedidoID, FechaEntrega, FormaPagoID, PortesPagados, Portes, ImporteSOLO_LISTADO) VALUES (@p0, @p1, @p2, 2, @p2, 1, 0, 0, 0)", Pedido(0), Cliente, Pedido(1))
            Next

            Using Ventanas As New Dialogos
                ' As fPrincipal.miListadoPedidos_Click
                Dim Seleccion As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), fSeleccionDatosListados.SeleccionFechasAños.Fechas, fSeleccionDatosListados.SeleccionComprasVentas.Ventas, False, False, fSeleccionDatosFacturacion.Tipo.Pedido, False)
                ' The constructor is given the whole current year, but the editors are overwritten
                ' next, so the test checks that the values typed into the form are what reach the
                ' report.
                Seleccion.Show()
                Elemento(Of DateEdit)(Seleccion, "dtDesde").EditValue = #3/1/2025#
                Elemento(Of DateEdit)(Seleccion, "dtHasta").EditValue = #3/31/2025#
                Pulsa(Seleccion, "btnAceptar")
                ' " 23:59:59" is appended to Hasta's text, so an order dated on the last day of
                ' the range still falls before the upper bound instead of after its midnight.
                Global.ElvaZa.Comun.AbrirInformePedido(Seleccion.Desde, CDate(Seleccion.Hasta & " 23:59:59"), Seleccion.Años, Seleccion.Sujetos, Seleccion.FiltroFechasAños, Nothing, Seleccion.CodigoDesde, Seleccion.CodigoHasta)

                ' Single throws unless exactly one open viewer has this title, so a viewer left
                ' open by another step makes the test fail here.
                Dim Visor As Form = Application.OpenForms.OfType(Of fPlantillaInforme).Single(Function(f) f.Text = "Listado de Pedidos")
                ' GetTempFileName creates an empty file, and ExportToDisk then writes the PDF over
                ' it.
                Dim Salida As String = Path.GetTempFileName()
                CType(Elemento(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(Visor, "CrystalReportViewer1").ReportSource, ReportDocument).ExportToDisk(ExportFormatType.PortableDocFormat, Salida)
                Visor.Close()
                ' The codes are searched for in the PDF read as text, so these checks rely on the
                ' codes appearing literally in the exported file.
                Assert.Contains("PL-DENTRO", File.ReadAllText(Salida))
                Assert.DoesNotContain("PL-FUERA", File.ReadAllText(Salida))
                ' An empty Mensajes means the selector and the report raised no message along the
                ' way.
                Assert.Empty(Ventanas.Mensajes)
            End Using
        End Sub

        ''' <summary>
        ''' The optional Vencimiento defaults to Date's zero value, which compares equal to Nothing,
        ''' so a call without a due date gets today; Concepto lets a test find its own effect inside
        ''' a report.
        ''' </summary>
        Friend Shared Function NuevoEfecto(Cliente As Integer, Importe As Decimal, Optional Vencimiento As Date = Nothing, Optional Concepto As String = "Efecto de prueba") As Integer
            ' The batch ends with SELECT SCOPE_IDENTITY(), the identity this insert produced, and
            ' that value converted with CInt is returned as the new effect's ID.
            Return CInt(Sql("INSERT INTO Efectos (TipoEfectoID, TipoSujetoID, SujetoID, FechaCreacion, FechaVencimiento, Importe, Liquidado, Gastos, SituacionID, FormaEfectoID, Impagado, Concepto, Observaciones) " &
                            "VALUES (1, 1, @p0, @p1, @p2, @p3, 0, 0, 1, 3, 0, @p4, ''); SELECT SCOPE_IDENTITY()", Cliente, Date.Today, If(Vencimiento = Nothing, Date.Today, Vencimiento), Importe, Concepto))
        End Function

        <Fact>
        Public Sub DivisionEfectos_UnEfectoDivididoEnDosConservaSuTotal()
            Dim Cliente As Integer = NuevoCliente("Cliente de la división")
            Dim IDEfecto As Integer = NuevoEfecto(Cliente, 100D)
            Dim DS As New EfectosDS
            ' The effect is loaded through EfectosDS rather than read with SQL, so
            ' TempImportePendiente comes from the DataSet, the same way fEfectos takes it.
            DS.Cargar(IDEfecto)
            Dim Efecto As EfectosDS.EfectosRow = DS.Efectos.FindByIDEfecto(IDEfecto)

            Using Ventanas As New Dialogos
                ' As fEfectos.tsbDividir_Click
                Dim Division As New fDivisionEfectos(Efecto.FormaEfectoID, Efecto.TempImportePendiente, Efecto.SujetoID, Efecto.TipoSujetoID)
                Division.Show()
                Elemento(Of DateEdit)(Division, "dtVencimiento").EditValue = Date.Today.AddDays(30)
                ' A part of 60 out of 100 leaves 40 to divide, which is what txtImporte must hold
                ' after Añadir.
                Elemento(Of TextEdit)(Division, "txtImporte").Text = "60"
                Pulsa(Division, "btnAñadir")
                Assert.Equal(40D, CDec(Elemento(Of TextEdit)(Division, "txtImporte").Text))
                ' The remaining 40 stays in txtImporte, so the second Añadir only needs the later
                ' due date.
                Elemento(Of DateEdit)(Division, "dtVencimiento").EditValue = Date.Today.AddDays(60)
                Pulsa(Division, "btnAñadir")
                Pulsa(Division, "btnAceptar")
                ' The dialog only hands back its parts in Resultado; the rows are written by
                ' DivideEfectos on the loaded DataSet, as in the toolbar handler.
                DS.DivideEfectos(IDEfecto, Division.Resultado)
                Assert.Empty(Ventanas.Mensajes)
            End Using

            ' The original effect is deleted, and its 100 lives on as two effects (60 + 40) told
            ' apart by their due dates.
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Efectos WHERE IDEfecto = @p0", IDEfecto)))
            Assert.Equal(60D, CDec(Sql("SELECT Importe FROM Efectos WHERE SujetoID = @p0 AND FechaVencimiento = @p1", Cliente, Date.Today.AddDays(30))))
            Assert.Equal(40D, CDec(Sql("SELECT Importe FROM Efectos WHERE SujetoID = @p0 AND FechaVencimiento = @p1", Cliente, Date.Today.AddDays(60))))
        End Sub

        <Fact>
        Public Sub DivisionEfectos_ConPartesQueNoSumanElImporte_NoSeAcepta()
            Using Ventanas As New Dialogos
                ' The form 3 matches the FormaEfectoID that NuevoEfecto stores, and the pending
                ' amount is 100 with no effect row behind it.
                Dim Division As New fDivisionEfectos(3, 100D, NuevoCliente("Cliente sin división"), ClientesDS.IDTipoSujeto)
                Division.Show()
                Elemento(Of TextEdit)(Division, "txtImporte").Text = "30"
                ' A single part of 30 leaves 70 unassigned, so the parts cannot add up to 100.
                Pulsa(Division, "btnAñadir")
                Pulsa(Division, "btnAceptar")
                ' The refusal is seen in two ways: the dialog is not closed with OK, and a message
                ' starting with that text is shown.
                Assert.NotEqual(DialogResult.OK, Division.DialogResult)
                Assert.Contains(Ventanas.Mensajes, Function(m) m.StartsWith("Los importes de los efectos deben sumar"))
                ' After the refusal the dialog is still open, so it is closed here.
                Division.Close()
            End Using
        End Sub

        <Fact>
        Public Sub CierreEfectos_LiquidaLosEfectosRemesadosMarcados()
            ' The remittance's ID is kept as returned and passed straight on as a parameter, with
            ' no conversion.
            Dim Remesa As Object = Sql("INSERT INTO Remesas (FechaCreacion, Enviada, BancoID, FechaValor, TipoEfectoID, FormaEfectoID) VALUES (@p0, 1, 1, @p0, 1, 2); SELECT SCOPE_IDENTITY()", Date.Today)
            Dim IDEfecto As Integer = NuevoEfecto(NuevoCliente("Cliente remesado"), 80D)
            ' The effect is tied to the remittance and given SituacionID 2 and bank 1, the state
            ' from which the test expects closing to move it to 3.
            Sql("UPDATE Efectos SET RemesaID = @p0, SituacionID = 2, BancoID = 1 WHERE IDEfecto = @p1", Remesa, IDEfecto)

            Using Ventanas As New Dialogos
                ' As fPrincipal.miCierreEfectos_Click
                Dim Cierre As New fCierreEfectos
                Cierre.Show()
                Pulsa(Cierre, "btnMarcarTodo")
                Pulsa(Cierre, "btnCerrar")
                Cierre.Close()
                Assert.Equal({"Efectos cerrados correctamente."}, Ventanas.Mensajes)
            End Using
            Assert.Equal(3, CInt(Sql("SELECT SituacionID FROM Efectos WHERE IDEfecto = @p0", IDEfecto)))
            ' Liquidado must become the full 80, not a partial amount.
            Assert.Equal(80D, CDec(Sql("SELECT Liquidado FROM Efectos WHERE IDEfecto = @p0", IDEfecto)))
        End Sub

        <Fact>
        Public Sub ListadoEfectosLiquidados_LasFechasDelSelectorLleganALaSeleccionDelInforme()
            Dim Cliente As Integer = NuevoCliente("Cliente liquidado")
            For Each Efecto As Object() In {New Object() {#6/15/2025#, "Liquidado en junio"}, New Object() {#8/15/2025#, "Liquidado en agosto"}}
                ' Each new effect's ID goes straight into the UPDATE, which gives it SituacionID 3
                ' and sets Liquidado to its own Importe of 20; the concepts name the two months.
                Sql("UPDATE Efectos SET SituacionID = 3, Liquidado = Importe WHERE IDEfecto = @p0", NuevoEfecto(Cliente, 20D, CDate(Efecto(0)), CStr(Efecto(1))))
            Next

            Using Ventanas As New Dialogos
                ' As fPrincipal's Listados › Cartera › Efectos Liquidados
                Ventanas.Al(Of fSeleccionClienteFechas)(Sub(f)
                                                           Elemento(Of DateEdit)(f, "dtDesde").EditValue = #6/1/2025#
                                                           Elemento(Of DateEdit)(f, "dtHasta").EditValue = #6/30/2025#
                                                           Pulsa(f, "btnAceptar")
                                                       End Sub)
                Global.ElvaZa.Comun.AbrirInformeEfectosLiquidados(Nothing)

                ' The title picks this report's viewer out of any other open fPlantillaInforme.
                Dim Visor As Form = Application.OpenForms.OfType(Of fPlantillaInforme).Single(Function(f) f.Text = "Listado de Efectos Liquidados")
                Dim Salida As String = Path.GetTempFileName()
                CType(Elemento(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(Visor, "CrystalReportViewer1").ReportSource, ReportDocument).ExportToDisk(ExportFormatType.PortableDocFormat, Salida)
                Visor.Close()
                Assert.Contains("Liquidado en junio", File.ReadAllText(Salida))
                ' The second effect is settled too, but its due date lies outside the range, so
                ' its concept must be missing from the PDF.
                Assert.DoesNotContain("Liquidado en agosto", File.ReadAllText(Salida))
            End Using
        End Sub

        <Fact>
        Public Sub ExportacionElnotraContabilidad_LlevaSubcuentasYAsientosALaEmpresaElegida()
            Dim Cliente As Integer = NuevoCliente("Cliente contable")
            ' Account 43000077 is the one the sub-account and the entry below both use, so the
            ' export can link all three.
            Sql("UPDATE Clientes SET CuentaContable = '43000077', CIF = 'B11111111' WHERE IDCliente = @p0", Cliente)
            ' Only this test's sub-account and entry are pending.
            Sql("DELETE FROM SubCuentas")
            ' Every existing entry is marked as exported, so the export sees only the entry
            ' inserted next; the final assertion then expects none left pending.
            Sql("UPDATE Asientos SET Exportado = 1")
            Sql("INSERT INTO SubCuentas (CuentaContable, Concepto, CIF, Direccion, Poblacion, Provincia, CodPostal, SujetoID, TipoSujetoID) VALUES ('43000077', 'Cliente contable', 'B11111111', '', '', '', '', @p0, 1)", Cliente)
            ' A debit of 50 on 43000077 against 57000000, whose DocumentoID is a new effect of the
            ' same 50.
            Sql("INSERT INTO Asientos (Asiento, Fecha, Cuenta, Contra, Concepto, Debe, Haber, Iva, RecargoEqu, BaseImponible, CodigoDocumento, DocumentoID, TipoDocumentoID, Exportado, RegIva) " &
                "VALUES (1, @p0, '43000077', '57000000', 'Cobro de efecto', 50, 0, 0, 0, 0, '', @p1, 11, 0, 0)", Date.Today, NuevoEfecto(Cliente, 50D))
            Dim Conta As String = EnlaceDatos.Comun.CadenaConexionContabilidad
            ' Digitos1 is 8, the same as the length of account 43000077; the new company's ID is
            ' kept to scope both checks in the accounting database.
            Dim Empresa As Object = SqlEn(Conta, "INSERT INTO tEmpresas (Nombre, Cif, Digitos1) VALUES ('Empresa contable', 'B22222222', 8); SELECT SCOPE_IDENTITY()")
            ' The four-digit account 4300 is the start of 43000077, and the export is expected to
            ' add the sub-account under it for this company only.
            SqlEn(Conta, "INSERT INTO tPgc (EmpresaID, Cuenta, Descripcion, Subcuenta, Nivel, CodBalance, Naturaleza, ConIva) VALUES (@p0, '4300', 'Clientes', 0, 4, 'A', 'D', 0)", Empresa)

            Using Ventanas As New Dialogos
                ' As fPrincipal.ExportarPendientesAElnotraContabilidadToolStripMenuItem_Click, once its connection works
                Dim Exportacion As New fExportacionElnotraContabilidad
                Exportacion.Show()
                Pulsa(Exportacion, "btnExportar")
                Assert.Equal({"Exportación realizada correctamente."}, Ventanas.Mensajes)
            End Using
            Assert.Equal(1, CInt(SqlEn(Conta, "SELECT COUNT(*) FROM tPgc WHERE Cuenta = '43000077' AND EmpresaID = @p0", Empresa)))
            ' The entry is expected to arrive in the accounting database's Asientos with its debit
            ' of 50 unchanged.
            Assert.Equal(50D, CDec(SqlEn(Conta, "SELECT Debe FROM Asientos WHERE Cuenta = '43000077' AND EmpresaID = @p0", Empresa)))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Asientos WHERE Exportado = 0")))
        End Sub

        <Fact>
        Public Sub TraspasoElnotraSolriren_TraeLosDatosDeLaOtraBaseDeDatos()
            ' Base.Traspaso is the source database's connection string: rows are inserted there
            ' with SqlEn and then read back through the form.
            SqlEn(Base.Traspaso, "INSERT INTO tSectorActividad (Descripcion) VALUES ('Sector traspasado')")

            Using Ventanas As New Dialogos
                ' As fPrincipal.miTraspasoElnotraSolriRen_Click, with the connection string its dialog returns
                Dim Traspaso As New fTraspasoElnotraSolriren
                ' The connection string is set before Show and before Iniciar, taking the place of
                ' what the menu handler's dialog would return.
                Traspaso.CadenaConexion = Base.Traspaso
                Traspaso.Show()
                Pulsa(Traspaso, "btnIniciar")
                Traspaso.Close()
                Assert.Equal({"Traspaso realizado correctamente."}, Ventanas.Mensajes)
            End Using
            Assert.True(SectoresDS.ExisteSector("Sector traspasado"))
        End Sub

        ' A customer's offer and condition on the same article make one tariff line, and so do a supplier's: the
        ' second is found among the lines made before it, which hold this database's IDs.
        <Fact>
        Public Sub TraspasoElnotraSolriren_OfertaYCondicionDelMismoArticulo_DanUnaLineaDeTarifa()
            ' One customer and one supplier here already, so the transferred ones get other IDs than in the other database.
            NuevoCliente("Cliente de antes")
            ' One customer and one supplier exist here beforehand, so the transferred ones get
            ' different IDs in each database.
            EnlaceDatosTests.OrdenesCompraTests.NuevoProveedor("Proveedor de antes")
            Dim Familia As Object = SqlEn(Base.Traspaso, "INSERT INTO tFamilias (CodigoFamilia, Descripcion) VALUES (77, 'Tornillería'); SELECT SCOPE_IDENTITY()")
            Dim SubFamilia As Object = SqlEn(Base.Traspaso, "INSERT INTO tSubfamilias (FamiliaID, CodSubFamilia, Descripcion) VALUES (@p0, '771', 'Tornillos'); SELECT SCOPE_IDENTITY()", Familia)
            Dim Iva As Object = SqlEn(Base.Traspaso, "INSERT INTO tIva (IVA) VALUES (21); SELECT SCOPE_IDENTITY()")
            ' Each insert takes the identity of the one before it, so family, subfamily and IVA
            ' exist before the article that refers to them.
            Dim Articulo As Object = SqlEn(Base.Traspaso, "INSERT INTO tArticulos (CodArticulo, SubfamiliaID, Descripcion, IvaID) VALUES ('TS1', @p0, 'Tornillo traspasado', @p1); SELECT SCOPE_IDENTITY()", SubFamilia, Iva)
            Dim Cliente As Object = SqlEn(Base.Traspaso, "INSERT INTO tClientes (Codigo, RazonSocial, TipoFacturacion, FormaFacturacion) VALUES (1, 'Cliente traspasado', 'N', 'N'); SELECT SCOPE_IDENTITY()")
            Dim Proveedor As Object = SqlEn(Base.Traspaso, "INSERT INTO tProveedores (Codigo, RazonSocial) VALUES (1, 'Proveedor traspasado'); SELECT SCOPE_IDENTITY()")
            For Each Tabla As String In {"tCliOfertas", "tCliCondicion"}
                ' The same article with the same 5 discount goes into both the offer table and the
                ' condition table for the customer.
                SqlEn(Base.Traspaso, "INSERT INTO " & Tabla & " (ClienteID, ArticuloID, Descuento) VALUES (@p0, @p1, 5)", Cliente, Articulo)
            Next
            For Each Tabla As String In {"tProOfertas", "tProCondicion"}
                SqlEn(Base.Traspaso, "INSERT INTO " & Tabla & " (ProveedorID, ArticuloID, Descuento) VALUES (@p0, @p1, 5)", Proveedor, Articulo)
            Next

            Using Ventanas As New Dialogos
                Dim Traspaso As New fTraspasoElnotraSolriren
                Traspaso.CadenaConexion = Base.Traspaso
                Traspaso.Show()
                Pulsa(Traspaso, "btnIniciar")
                Traspaso.Close()
                Assert.Equal({"Traspaso realizado correctamente."}, Ventanas.Mensajes)
            End Using
            ' The customer is looked up by name, since its ID here differs from the one in the
            ' source database; two source rows must make exactly one tariff line.
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM Tarifas WHERE ClienteID = @p0", ClientesDS.DameIDCliente("Cliente traspasado"))))
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM Tarifas WHERE ProveedorID = @p0", ProveedoresDS.DameIDProveedor("Proveedor traspasado"))))
        End Sub

        <Fact>
        Public Sub TraspasoMaterial_MueveElStockDeUnAlmacenAOtro()
            Dim Origen As Integer = EnlaceDatos.Comun.IDAlmacen
            Dim Destino As Integer = CInt(Sql("INSERT INTO Almacenes (Descripcion) VALUES ('Almacén de destino'); SELECT SCOPE_IDENTITY()"))
            Dim Articulo As Integer = NuevoArticulo("TR1", "Artículo a traspasar")
            ' A movement of 10 units dated yesterday gives the article its stock in the user's
            ' warehouse before the transfer.
            Sql("INSERT INTO Movimientos_Almacen (ArticuloID, FechaMovimiento, Cantidad, TipoMovimientoID, AlmacenID, Ubicacion1, Ubicacion2, Ubicacion3, Ubicacion4, Lote) VALUES (@p0, @p1, 10, 1, @p2, '', '', '', '', '')",
                Articulo, Date.Today.AddDays(-1), Origen)

            Using Ventanas As New Dialogos
                ' As fPrincipal.miTraspasoMaterial_Click (the origin is the user's warehouse)
                Dim Traspaso As New fTraspasosAlmacen
                Traspaso.Show()
                Elemento(Of LookUpEdit)(Traspaso, "cboDestino").EditValue = Destino
                ' The grid's BindingSource is unwrapped to the TraspasoMaterialDS behind it, so
                ' the quantity can be written to the row directly instead of being typed into a
                ' cell.
                Dim Material As TraspasoMaterialDS = CType(CType(Elemento(Of GridControl)(Traspaso, "dgTraspaso").DataSource, BindingSource).DataSource, TraspasoMaterialDS)
                ' The (0) index throws if the form did not list the article, so a missing stock
                ' row fails here.
                Material.TraspasoMaterial.Select("IDArticulo = " & Articulo)(0)("TempCantidadTraspaso") = 4D
                Pulsa(Traspaso, "btnTraspasar")
                Assert.Equal({"Traspaso realizado correctamente."}, Ventanas.Mensajes)
                Traspaso.Close()

                ' As fPrincipal.miEstadoAlmacen_Click: the stock of each warehouse
                Dim Almacen As New fAlmacen
                Almacen.Show()
                Dim Estado As EstadoAlmacenDS = CType(CType(Elemento(Of GridControl)(Almacen, "dgAlmacen").DataSource, BindingSource).DataSource, EstadoAlmacenDS)
                ' Expected stock after moving 4 of 10: 6 left in the origin warehouse and 4 in the
                ' destination.
                For Each Esperado As Integer() In {New Integer() {Origen, 6}, New Integer() {Destino, 4}}
                    Elemento(Of LookUpEdit)(Almacen, "cboAlmacen").EditValue = Esperado(0)
                    Pulsa(Almacen, "btnCargar")
                    ' All of the article's rows in the state are summed, so the check holds
                    ' however many rows the stock is split into.
                    Assert.Equal(CDec(Esperado(1)), Estado.Estado_Almacen.Select("ArticuloID = " & Articulo).Sum(Function(r) CDec(r("Stock"))))
                Next
                Almacen.Close()
            End Using
        End Sub

        <Fact>
        Public Sub ExportacionArticulos_LaImportacionLeeElFichero()
            Dim Articulo As Integer = NuevoArticulo("EX1", "Tornillo de prueba")
            Dim Forma As Object = Sql("INSERT INTO Formas_Tarifas (Descripcion, TipoTarifaID) VALUES ('Venta exportada', 2); SELECT SCOPE_IDENTITY()")
            Sql("INSERT INTO Tarifas (TipoTarifaID, ArticuloID, Precio, Dto, CantidadMin, Acumulable, FormaTarifaID) VALUES (2, @p0, 3.5, 0, 1, 0, @p1)", Articulo, Forma)
            ' A GUID in the name keeps this run's file apart from files left in the temp folder.
            Dim Fichero As String = Path.Combine(Path.GetTempPath(), "exportacion-" & Guid.NewGuid().ToString("N") & ".xml")

            Using Ventanas As New Dialogos
                ' As fPrincipal.miExportacionArticulosTarifas_Click
                Dim Exportacion As New fExportacionArticulos
                Exportacion.Show()
                Elemento(Of LookUpEdit)(Exportacion, "cboFormaTarifaVenta").EditValue = CInt(Forma)
                ' The path is written straight into lblFichero, so no file dialog is shown.
                Elemento(Of LabelControl)(Exportacion, "lblFichero").Text = Fichero
                Pulsa(Exportacion, "btnAceptar")
                Exportacion.Close()
                Assert.Equal({"Exportación realizada correctamente"}, Ventanas.Mensajes)

                ' The description changes after the export, so reading "Tornillo de prueba" at the
                ' end proves the import took it from the file.
                Sql("UPDATE Articulos SET Descripcion = 'Cambiada' WHERE IDArticulo = @p0", Articulo)

                ' As fPrincipal.miImportacionArticulosTarifas_Click
                Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                Dim Importacion As New fImportacionArticulos
                Importacion.Show()
                Elemento(Of LabelControl)(Importacion, "lblFichero").Text = Fichero
                Pulsa(Importacion, "btnAceptar")
                ' Mensajes still holds the export's message, so the wait is for a count of 2, and
                ' only the last message is the import's.
                Ventanas.Espera(Function() Ventanas.Mensajes.Count = 2)
                Importacion.Close()
                Assert.Equal("Importación realizada Correctamente", Ventanas.Mensajes.Last())
            End Using
            Assert.Equal("Tornillo de prueba", CStr(Sql("SELECT Descripcion FROM Articulos WHERE IDArticulo = @p0", Articulo)))
        End Sub

        <Fact>
        Public Sub ImportacionArticulos_CerrarDuranteLaImportacionLaCancela()
            Dim Fichero As String = Path.Combine(Path.GetTempPath(), "importacion-" & Guid.NewGuid().ToString("N") & ".xml")
            ' 300 articles sharing one family and subfamily keep the import running long enough
            ' for the form to be closed partway through.
            File.WriteAllText(Fichero, New XElement("Exportacion", Enumerable.Range(1, 300).Select(Function(i) New XElement("Articulo",
                New XElement("Codigo", "CANC" & i), New XElement("Descripcion", "Cancelado " & i), New XElement("Trazable", "False"), New XElement("IVA", "21"), New XElement("Observaciones", ""),
                New XElement("CodFamilia", "FCANC"), New XElement("Familia", "Familia cancelada"), New XElement("CodSubFamilia", "SCANC"), New XElement("SubFamilia", "Subfamilia cancelada"),
                New XElement("TarifasVenta"), New XElement("TarifasCompra")))).ToString())

            Using Ventanas As New Dialogos
                ' As fPrincipal.miImportacionArticulosTarifas_Click; the user closes the form during the import and confirms
                Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                Dim Importacion As New fImportacionArticulos
                Importacion.Show()
                ' The private _bwImportacion worker is read by reflection so the test can wait for
                ' it to stop; GetField returns Nothing if no such field exists, and GetValue then
                ' throws.
                Dim Trabajo As ComponentModel.BackgroundWorker = CType(GetType(fImportacionArticulos).GetField("_bwImportacion", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Importacion), ComponentModel.BackgroundWorker)
                Elemento(Of LabelControl)(Importacion, "lblFichero").Text = Fichero
                Pulsa(Importacion, "btnAceptar")
                ' Close happens only once the progress label shows the article phase, so it falls
                ' during the import and not before it starts.
                Ventanas.Espera(Function() Elemento(Of LabelControl)(Importacion, "lblProgreso").Text.StartsWith("Importando Artículos"))
                Importacion.Close()
                Ventanas.Espera(Function() Not Trabajo.IsBusy)
                ' The only message expected is the question asked on closing while the import
                ' runs.
                Assert.Equal({"El proceso de Importación aún no ha terminado." & vbCrLf & "¿Desea salir igualmente?"}, Ventanas.Mensajes)
            End Using
            ' No CANC code may remain, so articles handled before the close must not be kept
            ' either.
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Articulos WHERE Codigo LIKE 'CANC%'")))
        End Sub

        <Fact>
        Public Sub ArticulosQuabeRa_LeeConstruyeYCreaLosArticulos()
            ' The subfamily the form takes by default (code 1 of family 1); a workbook of 60 pieces and a sheet of 300 motos
            If CInt(Sql("SELECT COUNT(*) FROM SubFamilias S JOIN Familias F ON F.IDFamilia = S.FamiliaID WHERE S.Codigo = '1' AND F.Codigo = '1'")) = 0 Then
                ' The inner Sql creates family 1 and returns its ID, which becomes the new
                ' subfamily's FamiliaID.
                Sql("INSERT INTO SubFamilias (Descripcion, FamiliaID, Codigo) VALUES ('Recambios', @p0, '1')", Sql("INSERT INTO Familias (Descripcion, Codigo) VALUES ('Motos', '1'); SELECT SCOPE_IDENTITY()"))
            End If
            Dim Libro As String = Path.Combine(Path.GetTempPath(), "motos-" & Guid.NewGuid().ToString("N") & ".xls")
            ' The .xls is plain tab-separated text: 60 piece lines with an empty first field, then
            ' a line starting with ChrW(12) and a header line, then 300 motos with codes QHN1- to
            ' QHN300-.
            File.WriteAllLines(Libro, Enumerable.Range(1, 60).Select(Function(i) vbTab & "07" & vbTab & "Frenos" & vbTab & "P" & i & vbTab & "Pastilla " & i & vbTab & "A" & vbTab & "B" & vbTab & "C" & vbTab & "D").
                               Concat({ChrW(12) & "Honda", "Marca" & vbTab & "Modelo" & vbTab & "Año" & vbTab & "Codigo"}).Concat(Enumerable.Range(1, 300).Select(Function(i) "Honda" & vbTab & "CB" & i & vbTab & "2001" & vbTab & "QHN" & i & "-")))

            Using Ventanas As New Dialogos
                ' As fImportacionQuabeRa.btnImportarArticulos_Click; the user ticks one moto, then every article built for it, and processes them
                Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                Dim Articulos As New fArticulosQuabeRa
                Articulos.Show()
                ' The workbook's path is set as btnFichero's text.
                Elemento(Of Control)(Articulos, "btnFichero").Text = Libro
                Ventanas.Al(Of fSeleccionMoto)(Sub(f)
                                                   For Each Moto As DataRowView In CType(Elemento(Of GridControl)(f, "dgMotos").DataSource, BindingSource)
                                                       ' Only the moto coded QHN1- is ticked, and every
                                                       ' other row is set to False.
                                                       Moto.Row("TempSeleccionado") = CStr(Moto("Codigo")) = "QHN1-"
                                                   Next
                                                   Pulsa(f, "btnAceptar")
                                               End Sub)
                Pulsa(Articulos, "btnLeer")
                ' The tab control becoming visible is what marks the end of reading.
                Ventanas.Espera(Function() Elemento(Of Control)(Articulos, "XtraTabControl1").Visible)
                Elemento(Of DevExpress.XtraTab.XtraTabControl)(Articulos, "XtraTabControl1").SelectedTabPage = Elemento(Of DevExpress.XtraTab.XtraTabPage)(Articulos, "xtpArticulos")
                ' One article row per piece line, 60 in all, for the single moto chosen.
                Assert.Equal(60, Elemento(Of DataGridView)(Articulos, "dgArticulos").Rows.Count)
                Pulsa(Articulos, "btnTodo")
                Pulsa(Articulos, "btnProcesar")
                ' The form disposes itself when processing ends, which is what this wait detects.
                Ventanas.Espera(Function() Articulos.IsDisposed)
                Assert.Equal({"Carga Finalizada", "Todos los artículos seleccionados se añadirán a la Base de Datos. ¿Desea continuar?", "Proceso finalizado correctamente"}, Ventanas.Mensajes)
            End Using
            ' LIKE 'QHN1-%' counts only QHN1-'s articles: a code such as QHN10-… does not match,
            ' because "QHN10" does not continue with "-".
            Assert.Equal(60, CInt(Sql("SELECT COUNT(*) FROM Articulos WHERE Codigo LIKE 'QHN1-%'")))
        End Sub

        <Fact>
        Public Sub EnvioEmail_ElPDFDelInformeLlegaAlServidorSMTP()
            Using Buzon As New BuzonSMTP, Ventanas As New Dialogos
                ' AppInfo is pointed at the local BuzonSMTP on its own port, without SSL, with the
                ' subject prefix "Documento".
                For Each Valor As String() In {New String() {"ServidorEmail", "127.0.0.1"}, New String() {"Puerto", CStr(Buzon.Puerto)}, New String() {"SSL", "0"}, New String() {"AsuntoEmail", "Documento"}}
                    Sql("UPDATE AppInfo SET value = @p1 WHERE Propiedad = @p0", Valor(0), Valor(1))
                Next
                Sql("UPDATE Empresas SET EMail = 'empresa@ejemplo.es'")
                Dim Datos As New DataSet
                Datos.Tables.Add("Pedidos").Columns.Add("Codigo")
                Datos.Tables(0).Rows.Add("P-7 del informe")
                Dim Informe As New ReportDocument
                ' A one-table, one-row DataSet is the report's data, so "P-7 del informe" can be
                ' found in the PDF.
                Informe.SetDataSource(Datos)

                ' As Comun.AbrirInformePedido(IDPedido) opens a document with its customer's e-mail
                Dim Visor As New fPlantillaInforme("cliente@ejemplo.es; copia@ejemplo.es", "P-7.pdf", "P-7")
                Elemento(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(Visor, "CrystalReportViewer1").ReportSource = Informe
                Visor.Show()
                Dim Asunto As String = Nothing
                Ventanas.Al(Of fEnvioEmail)(Sub(f)
                                               ' The subject is captured before accepting: the
                                               ' prefix "Documento", a space, then the document
                                               ' name "P-7".
                                               Asunto = f.Asunto
                                               Pulsa(f, "btnAceptar")
                                           End Sub)
                Pulsa(Visor, "btnEnviarEmail")
                Visor.Close()

                Assert.Equal({"E-mail enviado correctamente"}, Ventanas.Mensajes)
                Assert.Equal("Documento P-7", Asunto)
                Dim Mensaje As String = Buzon.Mensaje
                Assert.Contains("To: cliente@ejemplo.es", Mensaje)
                Assert.Contains("Cc: copia@ejemplo.es", Mensaje)
                Assert.Contains("Subject: Documento P-7", Mensaje)
                ' The attachment is the report exported to PDF, in base64 after its headers
                Dim Adjunto As String = Mensaje.Substring(Mensaje.IndexOf("P-7.pdf"))
                ' Four characters are skipped past the blank line (CRLF CRLF) that ends the
                ' attachment's headers.
                Adjunto = Adjunto.Substring(Adjunto.IndexOf(vbCrLf & vbCrLf) + 4)
                ' The base64 body ends at the next "--" boundary, which is safe to search for
                ' because the base64 alphabet has no '-'; the line breaks are removed before
                ' decoding.
                Adjunto = Adjunto.Substring(0, Adjunto.IndexOf("--")).Replace(vbCrLf, "")
                Assert.Contains("P-7 del informe", Text.Encoding.UTF8.GetString(Convert.FromBase64String(Adjunto)))
            End Using
        End Sub

    End Class

End Namespace
