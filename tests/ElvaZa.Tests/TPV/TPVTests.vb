' The point of sale (fTPV with its satellites fHerramientasTPV, fMovimientoCaja, fActivarTicket), opened from the
' menu of fPrincipal on a database of its own, ElvaZaTPV, on the SQL Server stand-in (stubs/SqlServer/start.sh):
' built by the program's scripts, with the session fLogin leaves after its check (admin's user and warehouse, the
' settings file) and a till, a seller, two customers and an article.
Imports EnlaceDatos

Namespace TPVTests

    Public Class BaseTPV
        Implements IDisposable

        ''' <summary>
        ''' Connection-string prefix ending in "Initial Catalog=". The database name is appended:
        ''' master to drop or create, ElvaZaTPV to work. The port comes from ELVAZA_SQL_PORT, or
        ''' 1433 when it is unset.
        ''' </summary>
        Public Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="
        ''' <summary>
        ''' Keys of the rows the constructor inserts, read by the tests to pick the till, seller,
        ''' customer and article.
        ''' </summary>
        Public IDCaja, IDVendedor, IDClienteCaja, IDCliente, IDArticulo As Integer
        ''' <summary>
        ''' Shared across fixture instances, so every test class that uses BaseTPV drives the same
        ''' main window.
        ''' </summary>
        Private Shared _Principal As ElvaZa.fPrincipal

        Public Sub New()
            ' Each new fixture drops and recreates the database, so a test class starts from the
            ' rows below and nothing more.
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaTPV]", Servidor & "master")
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaTPV]", Servidor & "master")
            ' The shared connection must point at the new database before the schema is built and
            ' rows are inserted.
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaTPV"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
            ' Runs only after setup, since the admin user it looks up exists only once the
            ' database is built.
            Usar()
            ' Writes Configuracion.agi with the default settings into the installation folder.
            BRANOTRA.GestionXML.Creacion(ElvaZa.Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", ElvaZa.Comun.DameConfiguracionDefecto)
            ' Stock is taken from the first place without asking, and may go below zero.
            EnlaceDatos.Comun.ActualizaSugerenciaMovimientos(3)
            EnlaceDatos.Comun.ActualizaPermitirStockNegativo(True)

            IDClienteCaja = Insertar("INSERT INTO Clientes (RazonSocial, NombreComercial, CIF, EstadoID, FormaPagoID, ClienteSinIva) VALUES ('Contado', 'Contado', '', 1, 1, 0)", "IDCliente FROM Clientes")
            IDCliente = Insertar("INSERT INTO Clientes (RazonSocial, NombreComercial, CIF, EstadoID, FormaPagoID, ClienteSinIva) VALUES ('Pruebas SL', 'Pruebas', 'B12345678', 1, 1, 0)", "IDCliente FROM Clientes")
            ' With no WHERE clause, this gives each of the two customers existing at this point
            ' one default address.
            EnlaceDatos.Comun.ConsultaNonQuery("INSERT INTO Clientes_Direcciones (ClienteID, Direccion, Poblacion, Predeterminada, Telefono1) SELECT IDCliente, 'Calle Mayor 1', 'Zaragoza', 1, '976000000' FROM Clientes")
            IDCaja = Insertar("INSERT INTO Cajas (Codigo, ClienteID, Impresora, NombreTienda, ImprimirTicket) VALUES ('C1', " & IDClienteCaja & ", 'TPV', 'Tienda', 0)", "IDCaja FROM Cajas")
            IDVendedor = Insertar("INSERT INTO Vendedores (Descripcion) VALUES ('Ana')", "IDVendedor FROM Vendedores")
            Dim IDFamilia As Integer = Insertar("INSERT INTO Familias (Codigo, Descripcion) VALUES ('F', 'Familia')", "IDFamilia FROM Familias")
            Dim IDSubFamilia As Integer = Insertar("INSERT INTO SubFamilias (FamiliaID, Codigo, Descripcion) VALUES (" & IDFamilia & ", 'S', 'SubFamilia')", "IDSubFamilia FROM SubFamilias")
            ' Code 77 is what the tests key on the keypad to sell this article.
            IDArticulo = Insertar("INSERT INTO Articulos (Codigo, Descripcion, Observaciones, SubFamiliaID, IVAID, Trazable) VALUES ('77', 'Tornillo', '', " & IDSubFamilia & ", 5, 0)", "IDArticulo FROM Articulos")
        End Sub

        ''' <summary>
        ''' The session as fLogin leaves it after its check.
        ''' </summary>
        Public Sub Usar()
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaTPV"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            ' Same user lookup as the login check: the ID of admin with its password, then that
            ' user's warehouse.
            EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
            EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(EnlaceDatos.Comun.IDUsuario)
        End Sub

        ''' <summary>
        ''' The main window, shown once (inside a test, whose Dialogos answers what its Load may ask).
        ''' </summary>
        Public Shared Function Principal() As Form
            ' Created on first use only; Show on every call makes the window visible again after
            ' Dispose hid it.
            If _Principal Is Nothing Then _Principal = New ElvaZa.fPrincipal
            _Principal.Show()
            Return _Principal
        End Function

        Private Shared Function Insertar(SQL As String, Clave As String) As Integer
            EnlaceDatos.Comun.ConsultaNonQuery(SQL)
            ' Turns "IDCliente FROM Clientes" into "SELECT MAX(IDCliente) FROM Clientes". The
            ' newest key is taken as the inserted row's, which holds because inserts run one at a
            ' time.
            Return CInt(EnlaceDatos.Comun.ConsultaDevuelveValor("SELECT MAX(" & Clave.Replace(" FROM ", ") FROM "), EnlaceDatos.Comun.TipoValor.ID))
        End Function

        Public Shared Function Valor(SQL As String) As Object
            ' Read as text, so assertions compare strings such as "1" or "50.00".
            Return EnlaceDatos.Comun.ConsultaDevuelveValor(SQL, EnlaceDatos.Comun.TipoValor.Texto)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Hidden, not closed: closing the main window ends the application (fPrincipal_FormClosed).
            If _Principal IsNot Nothing Then _Principal.Hide()
            ' Pooled connections still open on ElvaZaTPV would keep the database in use and make
            ' the DROP fail.
            SqlClient.SqlConnection.ClearAllPools()
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaTPV]", Servidor & "master")
        End Sub
    End Class

    <Collection("WinForms")>
    Public Class TPVTests
        Implements IClassFixture(Of BaseTPV)

        Private ReadOnly Base As BaseTPV

        Public Sub New(Base As BaseTPV)
            Me.Base = Base
            ' Restores the session on each test, since other tests may have changed the shared
            ' connection or user.
            Base.Usar()
        End Sub

        Private Shared Function Control(f As Form, Nombre As String) As Control
            Return f.Controls.Find(Nombre, True)(0)
        End Function

        Private Shared Sub Teclear(f As Form, Teclas As String)
            For Each Tecla As Char In Teclas
                ' One key per character: "." presses btnPunto and a digit presses btn plus that
                ' digit, so "12.10" presses btn1, btn2, btnPunto, btn1, btn0.
                Dialogos.Pulsar(f, If(Tecla = "."c, "btnPunto", "btn" & Tecla))
            Next
        End Sub

        Private Shared Function Lineas(TPV As Form) As Integer
            ' Counts the rows of the sale's line grid.
            Return CType(Control(TPV, "dgLineas"), DataGridView).Rows.Count
        End Function

        ''' <summary>
        ''' The till and the seller who opens it are chosen in fMantenimiento.
        ''' </summary>
        Private Function AbrirCaja(d As Dialogos) As Form
            ' Two answers are queued in order, till first and seller second. Dialogos only tries
            ' the head of its queue, so swapping them would leave both unanswered.
            d.Responder("fMantenimiento", Sub(f) Dialogos.Elegir(f, "IDCaja", Base.IDCaja))
            d.Responder("fMantenimiento", Sub(f) Dialogos.Elegir(f, "IDVendedor", Base.IDVendedor))
            ' As Comun.OpenForm shows it from TPV › Procesos › TPV (whose caption lookup, Formularios.Titulo, builds
            ' every form listed before fTPV, fMontaje among them).
            Dim TPV As New ElvaZa.fTPV
            TPV.MdiParent = BaseTPV.Principal()
            TPV.WindowState = FormWindowState.Maximized
            ' The till and seller pickers come up and are answered while the form opens, so the
            ' till is already open when this returns.
            TPV.Show()
            Return TPV
        End Function

        Friend Shared Sub Articulo(TPV As Form, PrecioConIVA As String)
            ' The code and Total add the line; Precio, the amount and Total then set its price,
            ' VAT included.
            Teclear(TPV, "77") : Dialogos.Pulsar(TPV, "btnTotal")
            Dialogos.Pulsar(TPV, "btnPrecio") : Teclear(TPV, PrecioConIVA) : Dialogos.Pulsar(TPV, "btnTotal")
        End Sub

        <Fact>
        Public Sub Venta_DeLaAperturaAlCierreDeCaja()
            Using d As New Dialogos
                Dim TPV As Form = AbrirCaja(d)
                ' Opening the till must have written exactly one row of type 1 for it.
                Assert.Equal("1", BaseTPV.Valor("SELECT COUNT(*) FROM Movimientos_Caja WHERE TipoMovimientoCajaID=1 AND CajaID=" & Base.IDCaja))

                ' Article 77 keyed on the keypad with its price (VAT in) and a quantity; a line repeated and deleted.
                Articulo(TPV, "12")
                ' Quantity 3 on the current line; the repeat and delete that follow should leave
                ' that single line.
                Dialogos.Pulsar(TPV, "btnCantidad") : Teclear(TPV, "3") : Dialogos.Pulsar(TPV, "btnTotal")
                Dialogos.Pulsar(TPV, "btnRepetirLinea")
                Assert.Equal(2, Lineas(TPV))
                Dialogos.Pulsar(TPV, "btnBorrarLinea")
                Assert.Equal(1, Lineas(TPV))
                Dialogos.Pulsar(TPV, "btnDescuento") : Teclear(TPV, "10") : Dialogos.Pulsar(TPV, "btnTotal")
                ' The customer is chosen by key in the picker; the label then shows its trade
                ' name.
                d.Responder("fMantenimiento", Sub(f) Dialogos.Elegir(f, "IDCliente", Base.IDCliente))
                Dialogos.Pulsar(TPV, "btnCliente")
                Assert.Equal("Pruebas", Control(TPV, "lblNombreComercial").Text)

                ' Total with nothing keyed: 3 x 12 less 10 % = 32.40, paid with 50 in cash.
                Dim Cambio As String = Nothing
                d.Responder("fMovimientoCaja", Sub(f)
                                                   Teclear(f, "50")
                                                   Cambio = Control(f, "txtCambios").Text
                                                   Dialogos.Pulsar(f, "btnAceptar")
                                               End Sub)
                Dialogos.Pulsar(TPV, "btnTotal")
                Assert.Equal(17.6D, CDec(Cambio))
                ' Finishing the sale clears the lines for the next ticket.
                Assert.Equal(0, Lineas(TPV))
                ' The finished ticket is taken as the only one with EstadoTicketID 3. Its key
                ' comes back as text and is pasted into the queries below.
                Dim IDTicket As String = BaseTPV.Valor("SELECT IDTicket FROM Tickets WHERE EstadoTicketID=3")
                Assert.Equal(Base.IDCliente.ToString, BaseTPV.Valor("SELECT ClienteID FROM Albaranes_Venta WHERE IDAlbaranVenta=(SELECT AlbaranVentaID FROM Tickets WHERE IDTicket=" & IDTicket & ")"))
                ' One delivery-note line with quantity 3.00 and discount 10.00, so the repeated
                ' line that was deleted did not reach the database.
                Assert.Equal("1|3.00|10.00", BaseTPV.Valor("SELECT CONCAT(COUNT(*), '|', MAX(Cantidad), '|', MAX(Dto)) FROM Albaranes_Venta_Lineas"))
                ' The cash handed over and the change are both recorded against this ticket, as
                ' 50.00 and 17.60.
                Assert.Equal("50.00", BaseTPV.Valor("SELECT Efectivo FROM Movimientos_Caja WHERE TipoMovimientoCajaID=3 AND TicketID=" & IDTicket))
                Assert.Equal("17.60", BaseTPV.Valor("SELECT Efectivo FROM Movimientos_Caja WHERE TipoMovimientoCajaID=4 AND TicketID=" & IDTicket))

                ' A ticket parked and resumed.
                Teclear(TPV, "77") : Dialogos.Pulsar(TPV, "btnTotal")
                Dialogos.Pulsar(TPV, "btnTicketEnEspera")
                Assert.Equal(0, Lineas(TPV))
                ' The label counts parked tickets: 1 after parking and 0 after the resume below.
                Assert.Equal("1", Control(TPV, "lblTicketsEspera").Text)
                ' Aceptar resumes whichever ticket the window has selected, here the only one
                ' parked.
                d.Responder("fActivarTicket", Sub(f) Dialogos.Pulsar(f, "btnAceptar"))
                Dialogos.Pulsar(TPV, "btnActivarTicket")
                Assert.Equal(1, Lineas(TPV))
                Assert.Equal("0", Control(TPV, "lblTicketsEspera").Text)

                ' The till closed, its report made of the movements since it was opened.
                Dialogos.Pulsar(TPV, "btnCierreCaja")
                ' Closing the till also disposes the form.
                Assert.True(TPV.IsDisposed)
                Assert.Equal("1", BaseTPV.Valor("SELECT COUNT(*) FROM Movimientos_Caja WHERE TipoMovimientoCajaID=2 AND CajaID=" & Base.IDCaja))
                ' The till's balance equals the finished sale's total of 32.40; the parked and
                ' resumed ticket was never paid.
                Assert.Equal(32.4D, MovimientosCajaDS.DameSaldoTotalCaja(Base.IDCaja))
                ' No unasked dialog appeared and every queued answer was used.
                Assert.Empty(d.Mensajes)
                Assert.Equal(0, d.SinResponder)
            End Using
        End Sub

        <Fact>
        Public Sub Herramientas_YCobro_CanceladoNoGrabaNada_YEnDosFormasDePagoCubreElTotal()
            Using d As New Dialogos
                Dim TPV As Form = AbrirCaja(d)
                Articulo(TPV, "12.10")     ' 10.00 + 21 % VAT
                ' Herramientas › Info. Artículo on the line.
                Dim Info As String = Nothing
                ' Two answers are queued in order. The Info window opens from inside the tools
                ' window's handler, which works because Dialogos removes an answer before running
                ' it.
                d.Responder("fHerramientasTPV", Sub(f) Dialogos.Pulsar(f, "btnInfoArticulo"))
                d.Responder("fInfoArticuloTPV", Sub(f)
                                                    Info = Control(f, "txtCodigo").Text & " " & Control(f, "txtDescripcion").Text
                                                    f.Close()
                                                End Sub)
                Dialogos.Pulsar(TPV, "btnHerramientas")
                Assert.Equal("77 Tornillo", Info)
                ' Tickets counted before the cancelled payment, to show that closing that window
                ' adds none.
                Dim Finalizados As String = BaseTPV.Valor("SELECT COUNT(*) FROM Tickets")
                d.Responder("fMovimientoCaja", Sub(f) f.Close())
                Dialogos.Pulsar(TPV, "btnMovimientoCaja")
                Assert.Equal(1, Lineas(TPV))
                Assert.Equal(Finalizados, BaseTPV.Valor("SELECT COUNT(*) FROM Tickets"))

                ' 5 by card (Añadir Forma de Pago leaves 7.10 to pay), the rest with 10 in cash.
                d.Responder("fMovimientoCaja", Sub(f)
                                                   Dialogos.Pulsar(f, "btnTarjetaCredito")
                                                   Dialogos.Pulsar(f, "btnBorrar") : Teclear(f, "5")
                                                   Dialogos.Pulsar(f, "btnAñadirFormaPago")
                                               End Sub)
                Dim Pendiente As String = Nothing
                d.Responder("fMovimientoCaja", Sub(f)
                                                   Pendiente = Control(f, "txtImporte").Text
                                                   Teclear(f, "10") : Dialogos.Pulsar(f, "btnAceptar")
                                               End Sub)
                Dialogos.Pulsar(TPV, "btnMovimientoCaja")
                ' What remains after the card part: 12.10 − 5.00 = 7.10.
                Assert.Equal(7.1D, CDec(Pendiente))
                ' The newest ticket's movements, in the order written: the 5.00 on card, the 10.00
                ' in cash and 10 − 7.10 = 2.90 given back.
                Dim IDTicket As String = BaseTPV.Valor("SELECT MAX(IDTicket) FROM Tickets")
                Assert.Equal("5:5.00|3:10.00|4:2.90", BaseTPV.Valor("SELECT GROUP_CONCAT(CONCAT(TipoMovimientoCajaID, ':', Efectivo) ORDER BY IDMovimientoCaja SEPARATOR '|') FROM Movimientos_Caja WHERE TicketID=" & IDTicket))
                Dialogos.Pulsar(TPV, "btnCierreCaja")
                Assert.Empty(d.Mensajes)
                Assert.Equal(0, d.SinResponder)
            End Using
        End Sub
    End Class

End Namespace
