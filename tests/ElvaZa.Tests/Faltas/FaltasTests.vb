' Faults fixed in the program, each through the program's own call: the restore of a backup (Comun's), the export to the
' accounting database (its form), the town in the Norma 58 file, the batch invoicing filter (its form), the price and
' shipping cost of an imported web order and the name and version read at start (the program's own Main, as ArranqueTests runs it).
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports EnlaceDatos
Imports Pruebas.ElvaZaTests
Imports Pruebas.FormulariosTests

Namespace FaltasTests

    ''' <summary>
    ''' Tests in the same xUnit collection never run in parallel with each other, which these window
    ''' tests need. The BaseFormularios fixture is built once and shared by every test of the class.
    ''' </summary>
    <Collection("WinForms")>
    Public Class FaltasTests
        Implements IClassFixture(Of BaseFormularios)

        ''' <summary>
        ''' This is a connection-string prefix that ends in "Initial Catalog=", so appending a
        ''' database name gives that database's string. Appending "master" gives the server-level
        ''' connection used to create and drop databases. The port comes from ELVAZA_SQL_PORT,
        ''' falling back to 1433, and ConnectRetryCount=0 makes an unreachable server fail at once.
        ''' </summary>
        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="

        Public Sub New(Base As BaseFormularios)
            ' xUnit builds a new instance for each test, so each test starts from the same
            ' culture, connection strings, transaction setting and admin session.
            Base.Usar()
        End Sub

        <Fact>
        Public Sub Restauracion_DevuelveLaFilaCambiadaDespuesDeLaCopia()
            ' The customer exists before the copy is taken and is renamed after it, so only a
            ' restore that really rolls back the copy brings back the original name.
            Dim Cliente As Integer = NuevoCliente("Cliente de la copia")
            Dim Copia As String = Global.ElvaZa.Comun.CreaCopiaSeguridad()
            Try
                Sql("UPDATE Clientes SET NombreComercial = 'Cambiado' WHERE IDCliente = @p0", Cliente)
                ' As fPrincipal.miRestaurarCopia_Click with the copy chosen in its dialog
                Global.ElvaZa.Comun.RestauraCopiaSeguridad(Copia)
            Finally
                ' The copy file is deleted even when the restore throws.
                File.Delete(Copia)
            End Try
            Assert.Equal("Cliente de la copia", Sql("SELECT NombreComercial FROM Clientes WHERE IDCliente = @p0", Cliente))
        End Sub

        <Fact>
        Public Sub ExportacionContabilidad_DosFacturasEnteras_YLaSegundaVezNadaPendiente()
            Dim Cliente As Integer = NuevoCliente("Cliente de dos facturas")
            Sql("UPDATE Clientes SET CuentaContable = '43000088', CIF = 'B33333333' WHERE IDCliente = @p0", Cliente)
            ' Emptying SubCuentas leaves only the one subaccount inserted below, for this
            ' customer.
            Sql("DELETE FROM SubCuentas")
            ' Every existing entry is marked exported so that only the two entries inserted below
            ' are pending. The final count of unexported entries can then reach 0 only if both
            ' were sent.
            Sql("UPDATE Asientos SET Exportado = 1")
            Sql("INSERT INTO SubCuentas (CuentaContable, Concepto, CIF, Direccion, Poblacion, Provincia, CodPostal, SujetoID, TipoSujetoID) VALUES ('43000088', 'Cliente de dos facturas', 'B33333333', '', '', '', '', @p0, 1)", Cliente)
            ' Two invoices with their customer's entries, not yet exported
            For Factura As Integer = 1 To 2
                ' SCOPE_IDENTITY returns the new invoice's ID, which is stored as the entry's
                ' DocumentoID. Invoice 1 gets a Debe of 100 and invoice 2 a Debe of 200.
                Dim IDFactura As Object = Sql("INSERT INTO Facturas_Venta (Codigo, ClienteID, Fecha, FormaPagoID, VariacionFinancieraID, PorcVariacionF) VALUES (@p0, @p1, @p2, 1, 1, 0); SELECT SCOPE_IDENTITY()", "FV-2F" & Factura, Cliente, Date.Today)
                Sql("INSERT INTO Asientos (Asiento, Fecha, Cuenta, Contra, Concepto, Debe, Haber, Iva, RecargoEqu, BaseImponible, CodigoDocumento, DocumentoID, TipoDocumentoID, Exportado, RegIva) " &
                    "VALUES (@p0, @p1, '43000088', '70000000', 'Factura', @p2, 0, 0, 0, 0, @p3, @p4, @p5, 0, 0)", Factura, Date.Today, 100D * Factura, "FV-2F" & Factura, IDFactura, TiposDocumento.FacturaVenta)
            Next
            Dim Conta As String = EnlaceDatos.Comun.CadenaConexionContabilidad
            Dim Empresa As Object = SqlEn(Conta, "INSERT INTO tEmpresas (Nombre, Cif, Digitos1) VALUES ('Empresa de dos facturas', 'B44444444', 8); SELECT SCOPE_IDENTITY()")
            SqlEn(Conta, "INSERT INTO tPgc (EmpresaID, Cuenta, Descripcion, Subcuenta, Nivel, CodBalance, Naturaleza, ConIva) VALUES (@p0, '4300', 'Clientes', 0, 4, 'A', 'D', 0)", Empresa)

            ' As fPrincipal's Exportar a Elnotra Contabilidad, twice
            For Vez As Integer = 1 To 2
                Using Ventanas As New Dialogos
                    Dim Exportacion As New Global.ElvaZa.fExportacionElnotraContabilidad
                    Exportacion.Show()
                    Elemento(Of LookUpEdit)(Exportacion, "cboEmpresa").EditValue = CInt(Empresa)
                    Pulsa(Exportacion, "btnExportar")
                    ' Dialogos answers the message box and keeps its text, so this checks that
                    ' exactly one message was shown on each run.
                    Assert.Equal({"Exportación realizada correctamente."}, Ventanas.Mensajes)
                End Using
            Next
            ' Each invoice arrives whole, with 100 and 200 as written, rather than merged or
            ' split.
            Assert.Equal({100D, 200D}, {CDec(SqlEn(Conta, "SELECT Debe FROM Asientos WHERE EmpresaID = @p0 AND Documento = 'FV-2F1'", Empresa)),
                                         CDec(SqlEn(Conta, "SELECT Debe FROM Asientos WHERE EmpresaID = @p0 AND Documento = 'FV-2F2'", Empresa))})
            Assert.Equal(2, CInt(SqlEn(Conta, "SELECT COUNT(*) FROM Asientos WHERE EmpresaID = @p0", Empresa)))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Asientos WHERE Exportado = 0")))
        End Sub

        <Fact>
        Public Sub Norma58_ElDomicilioDelDeudorLlevaSuPoblacion()
            ' This fills in the company data that the remittance file's presenter records draw
            ' from.
            Sql("UPDATE Empresas SET CIF = 'B55555555', RazonSocial = 'Empresa remesadora', Direccion = 'Calle Alta 2', Provincia = 'Zaragoza'")
            Dim Banco As Object = Sql("INSERT INTO Bancos (Nombre, CodSufijo, CuentaBancaria, CuentaContable) VALUES ('Banco N58', '000', '21000418450200051332', '57200058'); SELECT SCOPE_IDENTITY()")
            Dim Cliente As Integer = NuevoCliente("Deudor N58")
            Sql("UPDATE Clientes SET CuentaBancaria = '21000418450200051332' WHERE IDCliente = @p0", Cliente)
            ' This is the customer's default address, the one whose town the debtor record must
            ' carry.
            Sql("INSERT INTO Clientes_Direcciones (ClienteID, Direccion, CodPostal, Poblacion, Predeterminada) VALUES (@p0, 'Calle Mayor 1', '50001', 'Zaragoza', 1)", Cliente)
            Dim Efectos As New EfectosDS
            Efectos.Nuevo(EnumTipoEfecto.Cliente, FormasPagoDS.EnumFormasPagoEfectos.Giros, ClientesDS.IDTipoSujeto, Cliente, Date.Today, 58D, EnlaceDatos.Comun.SituacionEfectoCarteraID)
            Efectos.Guardar()
            Dim Remesas As New RemesasDS
            Remesas.EfectosDS = New EfectosDS
            Dim IDRemesa As Integer = Remesas.Nuevo()
            Remesas.Remesas.FindByIDRemesa(IDRemesa).BancoID = CInt(Banco)
            ' EfectosDS holds every unremitted effect saved so far, so the effect is picked out by
            ' its amount of 58.
            Remesas.RemesarEfecto(CInt(Remesas.EfectosDS.Efectos.Select("Importe=58")(0)("IDEfecto")), IDRemesa)
            Remesas.Guardar()
            ' The ID is read again after Guardar, so the file is built from the saved remittance's
            ' ID rather than the one Nuevo returned.
            IDRemesa = Remesas.Remesas(0).IDRemesa

            ' As fRemesas once fCreacionArchivoRemesa answers Norma 58
            Dim Fichero As String = Path.Combine(Path.GetTempPath(), "elvaza-n58-" & Guid.NewGuid().ToString("N"), "remesa.txt")
            Assert.True(Remesas.CrearArchivoRemesa(IDRemesa, RemesasDS.Norma.Norma58, Fichero))
            ' The 5676 record: the debtor's address (40), town (35) and postcode (5) after the 28 of its key
            Dim Domicilio As String = File.ReadAllLines(Fichero).Single(Function(l) l.StartsWith("5676"))
            Directory.Delete(Path.GetDirectoryName(Fichero), True)
            ' The fields sit back to back after the 28-character key: address at 28..67 (40
            ' characters), town at 68..102 (35 characters) and postcode at 103..107 (5
            ' characters), since 28+40=68 and 68+35=103.
            Assert.Equal({"Calle Mayor 1", "Zaragoza", "50001"}, {Domicilio.Substring(28, 40).Trim(), Domicilio.Substring(68, 35).Trim(), Domicilio.Substring(103, 5)})
        End Sub

        <Fact>
        Public Sub FacturacionAutomatica_SinFormaDePagoYConFecha_Filtra()
            Dim Cliente As Integer = NuevoCliente("Cliente de la facturación")
            For Each Albaran As Object() In {New Object() {"FA-ANTES", #3/10/2025#}, New Object() {"FA-DESPUES", #5/10/2025#}}
                Sql("INSERT INTO Albaranes_Venta (Codigo, ClienteID, FechaAlta, FormaPagoID, Portes, PortesPagados, Abono, ImporteSOLO_LISTADO) VALUES (@p0, @p1, @p2, 1, 0, 0, 0, 0)", Albaran(0), Cliente, Albaran(1))
            Next

            Using Ventanas As New Dialogos
                ' As fPrincipal.miFacturacionAutomatica_Click; the user clears the payment method and sets the first date
                Dim Facturacion As New Global.ElvaZa.fFacturacionAutomatica
                Facturacion.Show()
                ' Setting EditValue to Nothing clears the payment method, as the user does, and
                ' the filter must still apply.
                Elemento(Of LookUpEdit)(Facturacion, "cboFormasPago").EditValue = Nothing
                Elemento(Of DateEdit)(Facturacion, "dtDesde").EditValue = #4/1/2025#
                ' Rows are read from the grid's BindingSource. Keeping only codes that start with
                ' FA- ignores notes left by other tests in the shared database.
                Dim Vistos = CType(Elemento(Of GridControl)(Facturacion, "dgAlbaranes").DataSource, BindingSource).Cast(Of DataRowView).Select(Function(r) CStr(r("Codigo"))).Where(Function(c) c.StartsWith("FA-")).ToArray()
                Facturacion.Close()
                Assert.Empty(Ventanas.Mensajes)
                Assert.Equal({"FA-DESPUES"}, Vistos)
            End Using
        End Sub

        ' Starts the program (its own Main, Programa) on the database Base, created empty, with this machine's settings
        ' (UtilizaTransacciones 0), as ArranqueTests does.
        Private Shared Function Arranca(Usuario As CrossAppDomainDelegate, Base As String) As Dictionary(Of String, String())
            ' The database is dropped and created again empty, so the program's start has to build
            ' it itself.
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base & "]", Servidor & "master")
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [" & Base & "]", Servidor & "master")
            Try
                Dim Agi As String = Nothing
                ' Agi receives an XML text, and its VersionAplicacion element is added to the
                ' notes so the tests can check it.
                Dim Notas = ElvaZaTests.ArranqueTests.Arranca(Usuario, New Dictionary(Of String, String), Agi, Servidor & Base)
                Notas("VersionAplicacion") = {XElement.Parse(Agi).Element("VersionAplicacion").Value}
                Return Notas
            Finally
                Data.SqlClient.SqlConnection.ClearAllPools()
                BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base & "]", Servidor & "master")
            End Try
        End Function

        ' Inside the program: answers every message box with its first button (noting its text), and once fLogin is up
        ' runs Paso behind the licence check (the session fLogin leaves) until it returns True.
        Private Shared Sub TrasElLogin(Paso As Func(Of Boolean))
            ' Dentro makes the session be set only once, on the first pass that finds fLogin
            ' visible. Later passes go straight to Paso.
            Dim Dentro As Boolean = False
            Programa.Vigilar(Function()
                                 Dim Ventana As Form = Nothing
                                 ' While a modal window is up, the pass waits (returns False).
                                 ' When Ventana is Nothing nothing more happens; otherwise its
                                 ' text is noted under "Ventanas" and its first button is pressed.
                                 If Programa.HayModal(Ventana) Then
                                     If Ventana Is Nothing Then Return False
                                     Programa.Anota("Ventanas", Programa.Texto(Ventana))
                                     Ventana.Controls.OfType(Of Button).First().PerformClick()
                                     Return False
                                 End If
                                 If Not Dentro Then
                                     If Not Application.OpenForms.OfType(Of Global.ElvaZa.fLogin).Any(Function(f) f.Visible) Then Return False
                                     ' This sets the same admin user and warehouse that
                                     ' BaseFormularios.Usar sets for the in-process tests.
                                     EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
                                     EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(EnlaceDatos.Comun.IDUsuario)
                                     Dentro = True
                                 End If
                                 Return Paso()
                             End Function)
        End Sub

        <Fact>
        Public Sub ImportacionWeb_ElPrecioDelPedidoLlegaComoEnLaWeb()
            ' The process ID in the database name keeps concurrent runs on one server apart.
            Dim Notas = Arranca(AddressOf ImportaPedidoWeb, "ElvaZaFaltasWeb" & Process.GetCurrentProcess().Id)
            ' A "Tiempo" note is taken as the import never finishing. The failure message lists
            ' the window texts noted along the way.
            Assert.False(Notas.ContainsKey("Tiempo"), "the import did not end: " & String.Join(" | ", If(Notas.ContainsKey("Ventanas"), Notas("Ventanas"), {})))
            Assert.Contains("Importación Completada", Notas("Ventanas"))
            ' The notes are formatted with the invariant culture and "0.00", so they compare with
            ' the web's dot-written values whatever the program's culture.
            Assert.Equal({"12.50"}, Notas("Precio"))
            ' The shipping cost, written by the web with a dot as the prices are
            Assert.Equal({"4.50"}, Notas("Portes"))
        End Sub

        Private Shared Sub ImportaPedidoWeb()
            ' The first pass, while Importacion is Nothing, prepares the data and starts the
            ' import. Every later pass only polls for its end.
            Dim Importacion As Global.ElvaZa.fImportacionQuabeRa = Nothing
            TrasElLogin(Function()
                            If Importacion Is Nothing Then
                                ' A web customer, an article and an order of one line at 12.50, as the web writes it
                                Dim Cliente As Integer = NuevoCliente("Cliente web")
                                ' Param1 = CW1 is how the order's IdCliente is matched to this
                                ' customer.
                                Sql("UPDATE Clientes SET Param1 = 'CW1' WHERE IDCliente = @p0", Cliente)
                                Dim Articulo As Integer = NuevoArticulo("WEB1", "Artículo web")
                                Dim Pedidos As String = Path.GetTempFileName()
                                ' The file holds one order, PW1, with one line of one unit at
                                ' 12.50 and shipping of 4.50, both written with a dot as the web
                                ' writes them.
                                File.WriteAllText(Pedidos, New XElement("Pedidos", New XElement("Pedido",
                                    New XElement("NumPedido", "PW1"), New XElement("IdCliente", "CW1"), New XElement("FormaPago", "Contado"),
                                    New XElement("Fecha", "10/03/2025"), New XElement("ContactoEntrega", ""), New XElement("DireccionEntrega", ""),
                                    New XElement("NombreFacturacion", "Cliente web"), New XElement("DireccionFacturacion", ""), New XElement("GastosEnvio", "4.50"),
                                    New XElement("Articulos", New XElement("Articulo", New XElement("IdArticulo", Articulo), New XElement("Cantidad", "1"), New XElement("Importe", "12.50"))),
                                    New XElement("ImporteIVAIncl", "15.13"))).ToString())
                                ' As fPrincipal.miImportacionDatos_Click, with the orders' file chosen
                                Importacion = New Global.ElvaZa.fImportacionQuabeRa
                                Importacion.Show()
                                Elemento(Of Control)(Importacion, "txtPedidos").Text = Pedidos
                                Pulsa(Importacion, "btnImportar")
                                Return False
                            End If
                            ' Done once the log is closed and the worker's completion has enabled the button again
                            If Not Elemento(Of Control)(Importacion, "txtLog").Text.Contains("Importación Finalizada") OrElse Not Elemento(Of Control)(Importacion, "btnImportar").Enabled Then Return False
                            ' The imported order is found by Param1 = 'PW1', the NumPedido given
                            ' in the file.
                            Programa.Anota("Precio", CDec(Sql("SELECT L.Precio FROM Pedidos_Lineas L JOIN Pedidos P ON P.IDPedido = L.PedidoID WHERE P.Param1 = 'PW1'")).ToString("0.00", CultureInfo.InvariantCulture))
                            Programa.Anota("Portes", CDec(Sql("SELECT Portes FROM Pedidos WHERE Param1 = 'PW1'")).ToString("0.00", CultureInfo.InvariantCulture))
                            Return True
                        End Function)
        End Sub

        <Fact>
        Public Sub Arranque_ElProgramaDiceSuNombreYSuVersion()
            ' The notes come back from a fresh start of the program on an empty database, with no
            ' login typed.
            Dim Notas = Arranca(AddressOf NombreYVersion, "ElvaZaFaltasVersion" & Process.GetCurrentProcess().Id)
            Assert.False(Notas.ContainsKey("Tiempo"), "fLogin did not open")
            ' The version fLogin reads at start (and writes to the settings), the main window's caption, the about box
            Assert.Equal({"0.15.11.0"}, Notas("VersionAplicacion"))
            ' Only the caption's prefix is checked.
            Assert.StartsWith("Elvaza - ", Notas("Principal")(0))
            Assert.Equal({"Acerca de Elvaza", "Elvaza - Versión 0.15.11.0"}, Notas("AcercaDe"))
        End Sub

        Private Shared Sub NombreYVersion()
            TrasElLogin(Function()
                            ' As fLogin after its check, and fPrincipal's Acerca de
                            Dim Principal As New Global.ElvaZa.fPrincipal
                            ' This pass returns True at once, so the main window and the about box
                            ' are each opened and noted a single time.
                            Principal.Show()
                            Programa.Anota("Principal", Principal.Text)
                            Dim AcercaDe As New Global.ElvaZa.fAcercaDe
                            AcercaDe.Show()
                            Programa.Anota("AcercaDe", AcercaDe.Text)
                            Programa.Anota("AcercaDe", Elemento(Of Control)(AcercaDe, "lblProductoVersion").Text)
                            Return True
                        End Function)
        End Sub

    End Class

End Namespace
