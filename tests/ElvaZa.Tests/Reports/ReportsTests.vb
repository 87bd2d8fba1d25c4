' The sales-invoice report and the sales-invoice Excel export, on a database of their own, ElvaZaInformes,
' on the SQL Server stand-in: invoices made from delivery notes through the DataSets as the forms make them.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors
Imports EnlaceDatos
Imports ElvaZa
Imports Pruebas.FormulariosTests

Namespace ReportsTests

    ''' <summary>
    ''' xUnit builds this fixture once for ReportsTests and disposes it after the class's last test.
    ''' Each run therefore starts on a freshly created ElvaZaInformes database: the constructor
    ''' builds the schema, Usar restores the shared session before each test, and Dispose drops the
    ''' database.
    ''' </summary>
    Public Class BaseInformes
        Implements IDisposable

        ''' <summary>
        ''' Ends in "Initial Catalog=" so callers append the database name. The port is read from
        ''' ELVAZA_SQL_PORT; the two-argument If falls back to 1433 only when the variable is unset
        ''' (Nothing).
        ''' </summary>
        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="

        Public Sub New()
            ' Both statements run against master, because a database cannot be dropped while
            ' connected to it. Dropping first clears a database left by an interrupted run, which
            ' would otherwise make CREATE DATABASE fail.
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaInformes]", Servidor & "master")
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaInformes]", Servidor & "master")
            ' Points the shared connection at the new, empty database before SetupBaseDatos runs.
            ' SetupBaseDatos is passed only a version string.
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaInformes"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
        End Sub

        ''' <summary>
        ''' The session fLogin leaves after its check.
        ''' </summary>
        Public Sub Usar()
            ' Every value here is a shared static. Other fixtures may repoint Comun.CadenaConexion
            ' at their own databases, so all of them are set again for each test rather than
            ' trusted from the constructor.
            Global.ElvaZa.Comun.CambiaCultura()
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaInformes"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
            ' Must follow the line above: the warehouse is looked up from the IDUsuario just
            ' stored.
            EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(EnlaceDatos.Comun.IDUsuario)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Pooled connections still open on ElvaZaInformes would keep SQL Server from dropping
            ' a database in use.
            SqlClient.SqlConnection.ClearAllPools()
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaInformes]", Servidor & "master")
        End Sub
    End Class

    ''' <summary>
    ''' xUnit runs tests that share a collection one after another, never in parallel. These tests
    ''' open forms and change Comun's statics.
    ''' </summary>
    <Collection("WinForms")>
    Public Class ReportsTests
        Implements IClassFixture(Of BaseInformes)

        Public Sub New(Base As BaseInformes)
            ' xUnit creates a new ReportsTests for each test, so Usar runs before every test.
            Base.Usar()
        End Sub

        ''' <summary>
        ''' An article (Apoyo.NuevoArticulo) with 50 in stock in the user's warehouse, entered as fArticulos enters it.
        ''' </summary>
        Private Shared Sub NuevoArticuloConStock(Codigo As String, Descripcion As String)
            Dim Almacen As New EstadoAlmacenDS
            ' 50 is the stock quantity; the five empty strings fill the remaining arguments of
            ' Nuevo.
            Almacen.Nuevo(NuevoArticulo(Codigo, Descripcion), 50, "", "", "", "", "")
            Almacen.Guardar()
        End Sub

        ''' <summary>
        ''' A delivery note with a line for each (code, quantity, price) typed in its grid, saved and invoiced on Fecha
        ''' (FacturasVentaDS.FacturacionAutomatica, as fFacturacionAutomatica does); returns the invoice's ID.
        ''' </summary>
        Private Shared Function NuevaFactura(Cliente As Integer, Fecha As Date, ParamArray Lineas As Object()()) As Integer
            Dim Albaranes As New AlbaranesVentaDS
            ' Nuevo returns the new note's ID. That ID is used both to find the header row and to
            ' filter its lines.
            Dim IDAlbaran As Integer = Albaranes.Nuevo(False)
            Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).ClienteID = Cliente
            ' The view holds only this note's current lines, the rows a grid bound to the note
            ' would show. NuevaLinea adds each new line through it.
            Dim Vista As New DataView(Albaranes.Albaranes_Venta_Lineas, "AlbaranVentaID=" & IDAlbaran, "", DataViewRowState.CurrentRows)
            For Each Datos As Object() In Lineas
                Dim Linea As DataRowView = Albaranes.NuevaLinea(Vista, IDAlbaran)
                Linea("TempCodigo") = Datos(0)
                Linea("Cantidad") = Datos(1)
                Linea("Precio") = Datos(2)
                ' EndEdit commits the typed values into Albaranes_Venta_Lineas; without it the row
                ' stays a pending edit.
                Linea.EndEdit()
            Next
            Albaranes.Guardar()
            Dim Facturas As New FacturasVentaDS
            ' Invoices every delivery note this DataSet has loaded, with the invoice date Fecha.
            Facturas.FacturacionAutomatica(Albaranes.DameIDsCargados(), Fecha)
            ' Only one note was loaded, so element (0) is it. Its FacturaVentaID column holds the
            ' invoice that FacturacionAutomatica created for it.
            Return CInt(Sql("SELECT FacturaVentaID FROM Albaranes_Venta WHERE IDAlbaranVenta = @p0", Albaranes.DameIDsCargados()(0)))
        End Function

        <Fact>
        Public Sub InformeFacturaVentas_ExportaLasLineasYLosTotalesDeLaFactura()
            NuevoArticuloConStock("INF-1", "Grapadora azul")
            NuevoArticuloConStock("INF-2", "Caja de clips")
            ' Two lines: 2 units at 12.50 and 3 units at 4.00, giving the totals checked below.
            Dim Factura As Integer = NuevaFactura(NuevoCliente("Cliente del informe"), Date.Today, New Object() {"INF-1", 2D, 12.5D}, New Object() {"INF-2", 3D, 4D})

            Using Ventanas As New Dialogos
                ' As fFacturasVenta.tsbImprimir_Click
                Global.ElvaZa.Comun.AbrirInformeFacturaVentas(Factura, Nothing, False)
                ' Single fails when no viewer, or more than one, has this title. A viewer left
                ' open by another test would break the lookup, hence Visor.Close below.
                Dim Visor As Form = Application.OpenForms.OfType(Of fPlantillaInforme).Single(Function(f) f.Text = "Listado de Facturas de Venta")
                Dim Salida As String = Path.GetTempFileName()
                ' Exports the viewer's loaded ReportDocument to PDF so its text can be searched
                ' without showing the report.
                CType(Elemento(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(Visor, "CrystalReportViewer1").ReportSource, ReportDocument).ExportToDisk(ExportFormatType.PortableDocFormat, Salida)
                Visor.Close()
                Dim Texto As String = File.ReadAllText(Salida)
                File.Delete(Salida)
                ' No message may have been raised while opening or exporting the report.
                Assert.Empty(Ventanas.Mensajes)

                ' 2 x 12.50 + 3 x 4.00 = 37.00 at 21 %: 7.77 of VAT, 44.77 in all.
                Assert.Contains("Grapadora azul", Texto)
                Assert.Contains("Caja de clips", Texto)
                ' The invoice code is read from the database and trimmed, so trailing spaces in
                ' the stored value do not defeat the search.
                Assert.Contains(CStr(Sql("SELECT Codigo FROM Facturas_Venta WHERE IDFacturaVenta = @p0", Factura)).Trim, Texto)
                Assert.Contains("37.00", Texto)
                Assert.Contains("7.77", Texto)
                Assert.Contains("44.77", Texto)
            End Using
        End Sub

        <Fact>
        Public Sub ExportacionExcelFacturasVenta_EscribeLasFacturasEntreLasFechas()
            NuevoArticuloConStock("XLS-1", "Archivador")
            Dim Cliente As Integer = NuevoCliente("Cliente de la exportación")
            ' 10 March falls inside the March range selected below, while Fuera (2 April) falls
            ' outside it.
            Dim Dentro As Integer = NuevaFactura(Cliente, #3/10/2025#, New Object() {"XLS-1", 1D, 10D})
            Dim Fuera As Integer = NuevaFactura(Cliente, #4/2/2025#, New Object() {"XLS-1", 1D, 20D})
            Dim Salida As String = Path.GetTempFileName()

            Using Ventanas As New Dialogos
                ' As fPrincipal.miExportacionFacturasVenta_Click
                Dim Seleccion As New fSeleccionDatosFacturacion(#3/1/2025#, #3/31/2025#, fSeleccionDatosListados.SeleccionFechasAños.Fechas, fSeleccionDatosListados.SeleccionComprasVentas.Ventas, False, False, fSeleccionDatosFacturacion.Tipo.Factura, False)
                Seleccion.Show()
                Elemento(Of DateEdit)(Seleccion, "dtDesde").EditValue = #3/1/2025#
                Elemento(Of DateEdit)(Seleccion, "dtHasta").EditValue = #3/31/2025#
                Pulsa(Seleccion, "btnAceptar")
                Dim Facturas As New FacturasVentaDS
                ' The filter embeds Desde and Hasta as text, so their string form follows the
                ' culture that CambiaCultura set. Exactly one invoice, Dentro, must match.
                Assert.Equal(1, Facturas.Cargar("Facturas_Venta.Fecha >= '" & Seleccion.Desde & "' AND Facturas_Venta.Fecha <= '" & Seleccion.Hasta & "'", "Fecha"))
                ' The third argument is the title text: the month name from DameMesTexto(3)
                ' followed by the year.
                Global.ElvaZa.Comun.ExportacionExcelFacturasVenta(Salida, Facturas, Global.ElvaZa.Comun.DameMesTexto(3) & " 2025")
                Assert.Empty(Ventanas.Mensajes)
            End Using

            ' Row 8 on: D the invoice's code, I its total (10.00 at 21 %).
            Dim Filas As String()() = File.ReadAllLines(Salida).Select(Function(l) l.Split(ControlChars.Tab)).ToArray()
            File.Delete(Salida)
            ' Eight lines means seven lines above the data plus one invoice row.
            Assert.Equal(8, Filas.Length)
            Assert.Equal(CStr(Sql("SELECT Codigo FROM Facturas_Venta WHERE IDFacturaVenta = @p0", Dentro)).Trim, Filas(7)(3).Trim)
            ' Column I (index 8): 10.00 plus 21 % is 10 × 1.21 = 12.10.
            Assert.Equal(12.1D, CDec(Filas(7)(8)))
            ' The Length check skips short lines that have no column D. No row may carry Fuera's
            ' code.
            Assert.DoesNotContain(Filas, Function(f) f.Length > 3 AndAlso f(3).Trim = CStr(Sql("SELECT Codigo FROM Facturas_Venta WHERE IDFacturaVenta = @p0", Fuera)).Trim)
        End Sub

        <Fact>
        Public Sub InformeGeneralVentas_ConArticulosYSubfamilias_MuestraLasVentas()
            NuevoArticuloConStock("LGV-1", "Taladro rojo")
            Dim Articulo As Integer = CInt(Sql("SELECT IDArticulo FROM Articulos WHERE Codigo = 'LGV-1'"))
            ' The subfamily passed to the report is the one the article really belongs to, so both
            ' filters select the same sale.
            Dim SubFamilia As Integer = CInt(Sql("SELECT SubFamiliaID FROM Articulos WHERE IDArticulo = @p0", Articulo))
            NuevaFactura(NuevoCliente("Cliente del listado general"), Date.Today, New Object() {"LGV-1", 1D, 30D})

            Using Ventanas As New Dialogos
                ' As fPrincipal's Listado General de Ventas, with an article and a subfamily chosen
                Global.ElvaZa.Comun.AbrirInformeGeneralVentas(Date.Today, CDate(Date.Today & " 23:59:59"), New ArrayList, New ArrayList, New ArrayList From {Articulo}, New ArrayList From {SubFamilia}, fSeleccionDatosListados.AgrupacionDatos.Articulos, fSeleccionDatosListados.SeleccionFechasAños.Fechas, Nothing)
                Dim Visor As Form = Application.OpenForms.OfType(Of fPlantillaInforme).Single(Function(f) f.Text = "Listado General de Ventas")
                Dim Salida As String = Path.GetTempFileName()
                CType(Elemento(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)(Visor, "CrystalReportViewer1").ReportSource, ReportDocument).ExportToDisk(ExportFormatType.PortableDocFormat, Salida)
                Visor.Close()
                Dim Texto As String = File.ReadAllText(Salida)
                File.Delete(Salida)
                Assert.Empty(Ventanas.Mensajes)
                Assert.Contains("Taladro rojo", Texto)
            End Using
        End Sub

    End Class

End Namespace
