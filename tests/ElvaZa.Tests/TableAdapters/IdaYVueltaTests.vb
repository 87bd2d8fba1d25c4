' Each DataSet a job saves, through its own Nuevo/Guardar/Cargar and its TableAdapters, on the SQL Server stand-in:
' the rows are inserted, read back, changed and deleted (the "Documentos" database of EnlaceDatos/Datos.vb).
Imports EnlaceDatos

Namespace TableAdaptersTests

    ''' <summary>
    ''' The "Documentos" collection shares one Datos instance among its test classes and runs them
    ''' one at a time.
    ''' </summary>
    <Collection("Documentos")>
    Public Class IdaYVueltaTests

        Private ReadOnly Datos As EnlaceDatosTests.Datos

        Public Sub New(Datos As EnlaceDatosTests.Datos)
            Me.Datos = Datos
            ' Points the shared connection and session at the Documentos database before each
            ' test.
            Datos.Usar()
        End Sub

        <Fact>
        Public Sub Proveedores_SeInsertanLeenCambianYBorran()
            Dim Proveedores As New ProveedoresDS
            ' Nuevo returns the new row's key, and FindByIDProveedor fetches that row to fill in.
            Dim Fila As ProveedoresDS.ProveedoresRow = Proveedores.Proveedores.FindByIDProveedor(Proveedores.Nuevo())
            Fila.NombreComercial = "Suministros Norte"
            Fila.RazonSocial = "Suministros Norte S.A."
            ' Guardar needs a TarifasDS; an empty one is passed.
            Proveedores.Guardar(New TarifasDS)
            ' Read after Guardar, when the row carries the key the database gave it; it must be
            ' positive.
            Dim ID As Integer = Fila.IDProveedor
            Assert.True(ID > 0)

            Dim Leido As New ProveedoresDS
            Assert.Equal(1, Leido.Cargar(ID))
            Assert.Equal("Suministros Norte", Leido.Proveedores(0).NombreComercial)
            Leido.Proveedores(0).NombreComercial = "Suministros Sur"
            Leido.Guardar(New TarifasDS)
            Leido.Cargar(ID)
            Assert.Equal("Suministros Sur", Leido.Proveedores(0).NombreComercial)

            Leido.Proveedores(0).Delete()
            Leido.Guardar(New TarifasDS)
            ' A fresh DataSet, so nothing still held by Leido can answer in place of the database.
            Assert.Equal(0, New ProveedoresDS().Cargar(ID))
        End Sub

        <Fact>
        Public Sub UsuariosYPermisos_SeInsertanLeenCambianYBorran()
            Dim Usuarios As New UsuariosDS
            Dim Fila As UsuariosDS.UsuariosRow = Usuarios.Usuarios.FindByIDUsuario(Usuarios.NuevoUsuario())
            Fila.Login = "almacen"
            Fila.TempPassword = "clave"
            ' Password and confirmation are set to the same value before the save.
            Fila.TempConfirmacion = "clave"
            Fila.AlmacenID = Comun.IDAlmacen
            ' The permission is looked up by its description.
            Usuarios.NuevoPermiso(Fila.IDUsuario, CInt(Comun.ConsultaDevuelveValor("SELECT IDPermiso FROM Permisos WHERE Descripcion='TPV'", Comun.TipoValor.ID)))
            Usuarios.Guardar()
            ' Looking the user up by login and password shows both were stored.
            Dim ID As Integer = UsuariosDS.DameIDUsuario("almacen", "clave")
            Assert.Equal(Fila.IDUsuario, ID)
            Assert.True(UsuariosDS.UsuarioTienePermiso(ID, "TPV"))

            Dim Leido As New UsuariosDS
            Leido.Cargar(ID)
            Assert.Equal(1, Leido.Permisos_Usuarios.Count)
            Leido.Usuarios(0).Login = "almacen2"
            ' The rename and the permission removal are written by one Guardar.
            Leido.Permisos_Usuarios(0).Delete()
            Leido.Guardar()
            Assert.False(UsuariosDS.UsuarioTienePermiso(ID, "TPV"))
            ' Only the login changed, so the old password still finds the same user.
            Assert.Equal(ID, UsuariosDS.DameIDUsuario("almacen2", "clave"))

            Leido.Usuarios(0).Delete()
            Leido.Guardar()
            Leido.Cargar(ID)
            ' Loading a deleted user gives no rows rather than an error.
            Assert.Equal(0, Leido.Usuarios.Count)
        End Sub

        <Fact>
        Public Sub Pedidos_SeInsertanLeenCambianYBorran()
            Dim Pedidos As New PedidosDS
            Dim IDPedido As Integer = Pedidos.Nuevo()
            Pedidos.Pedidos.FindByIDPedido(IDPedido).ClienteID = Datos.IDCliente
            Pedidos.NuevaLinea(IDPedido, Datos.IDArticulo, 4)
            Pedidos.Guardar()
            Dim Pedido As PedidosDS.PedidosRow = Pedidos.Pedidos(0)
            Assert.True(Pedido.IDPedido > 0)

            ' Read back with its lines, and among the orders still to deliver to this customer.
            Dim Leido As New PedidosDS
            Leido.Cargar(Pedido.IDPedido)
            Assert.Equal(4D, Leido.Pedidos_Lineas(0).Cantidad)
            Assert.Equal("Pedido", Leido.Pedidos(0).TempEstadoPedido)
            Dim Pendientes As New PedidosDS
            ' The new order must be among the orders still pending for this customer.
            Pendientes.CargarPendiente(Datos.IDCliente)
            Assert.NotNull(Pendientes.Pedidos.FindByIDPedido(Pedido.IDPedido))

            Leido.Pedidos_Lineas(0).Cantidad = 6
            Leido.Guardar()
            Leido.Cargar(Pedido.IDPedido)
            Assert.Equal(6D, Leido.Pedidos_Lineas(0).Cantidad)

            ' Both the line and its header are deleted before the single Guardar.
            Leido.Pedidos_Lineas(0).Delete()
            Leido.Pedidos(0).Delete()
            Leido.Guardar()
            Assert.Equal(0, New PedidosDS().Cargar(Pedido.IDPedido))
        End Sub

        <Fact>
        Public Sub AlbaranesDeCompra_SeInsertanLeenCambianYBorran()
            ' A supplier is created with the helper of the EnlaceDatos tests, since none is needed
            ' elsewhere here.
            Dim IDProveedor As Integer = EnlaceDatosTests.OrdenesCompraTests.NuevoProveedor("Papelera del Norte")

            Dim Albaranes As New AlbaranesCompraDS
            Dim IDAlbaran As Integer = Albaranes.Nuevo(False)
            Albaranes.Albaranes_Compra.FindByIDAlbaranCompra(IDAlbaran).ProveedorID = IDProveedor
            ' The lines grid, as fAlbaranesCompra fills it: a new row from its view, the code and the quantity typed in.
            Dim Linea As DataRowView = Albaranes.NuevaLinea(New DataView(Albaranes.Albaranes_Compra_Lineas), IDAlbaran)
            Linea("TempCodigo") = "00001"
            Linea("Cantidad") = 10D
            Linea.EndEdit()
            ' Stock is read before saving, so the delivery note's effect can be measured.
            Dim Stock As Decimal = New EstadoAlmacenDS().DameStock(Datos.IDArticulo)
            ' Guardar returns -1 when the save fails.
            Assert.NotEqual(-1, Albaranes.Guardar())
            Assert.Equal(Stock + 10, New EstadoAlmacenDS().DameStock(Datos.IDArticulo))
            Dim ID As Integer = Albaranes.Albaranes_Compra(0).IDAlbaranCompra

            Dim Leido As New AlbaranesCompraDS
            Leido.Cargar(ID)
            Assert.Equal(10D, Leido.Albaranes_Compra_Lineas(0).Cantidad)
            Leido.Albaranes_Compra(0).Observaciones = "Entregado en muelle 2"
            Leido.Guardar()
            Leido.Cargar(ID)
            Assert.Equal("Entregado en muelle 2", Leido.Albaranes_Compra(0).Observaciones)

            Leido.Albaranes_Compra_Lineas(0).Delete()
            Leido.Albaranes_Compra(0).Delete()
            Assert.NotEqual(-1, Leido.Guardar())
            Assert.Equal(Stock, New EstadoAlmacenDS().DameStock(Datos.IDArticulo))
            Assert.Equal(0, New AlbaranesCompraDS().Cargar(ID))
        End Sub

        <Fact>
        Public Sub FacturasYAbonosDeVenta_SeInsertanLeenCambianYBorran()
            ' A credit note (Abono) is a delivery note with a negative line, invoiced as fAbonosVenta does.
            Dim Albaranes As New AlbaranesVentaDS
            Dim IDAlbaran As Integer = Albaranes.Nuevo(True)
            Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).ClienteID = Datos.IDCliente
            ' The −2 line is what makes this delivery note a credit.
            Albaranes.NuevaLinea(IDAlbaran, Datos.IDArticulo, -2)
            Assert.NotEqual(-1, Albaranes.Guardar())
            IDAlbaran = Albaranes.Albaranes_Venta(0).IDAlbaranVenta

            Dim Facturas As New FacturasVentaDS
            Dim IDFactura As Integer = Facturas.Nuevo(IDAlbaran, False, -1)
            Facturas.Guardar()
            ' The key given on saving replaces the one Nuevo returned.
            IDFactura = Facturas.Facturas_Venta(0).IDFacturaVenta

            Dim Leida As New FacturasVentaDS
            Assert.Equal(1, Leida.Cargar(IDFactura))
            Assert.Equal(Datos.IDCliente, Leida.Facturas_Venta(0).ClienteID)
            ' Invoicing writes the invoice's key back onto the delivery note.
            Assert.Equal(IDFactura, CInt(Comun.ConsultaDevuelveValor("SELECT FacturaVentaID FROM Albaranes_Venta WHERE IDAlbaranVenta=" & IDAlbaran, Comun.TipoValor.ID)))
            Leida.Facturas_Venta(0).Observaciones = "Devolución"
            Leida.Guardar()
            Leida.Cargar(IDFactura)
            Assert.Equal("Devolución", Leida.Facturas_Venta(0).Observaciones)

            Leida.Facturas_Venta(0).Delete()
            Leida.Guardar()
            Assert.Equal(0, New FacturasVentaDS().Cargar(IDFactura))
        End Sub

        <Fact>
        Public Sub ClientesConSuDireccion_SeInsertanLeenCambianYBorran()
            Dim Clientes As New ClientesDS
            Dim Fila As ClientesDS.ClientesRow = Clientes.Clientes.FindByIDCliente(Clientes.Nuevo())
            Fila.NombreComercial = "Librería Sur"
            ' Nuevo also creates the customer's first address, so Clientes_Direcciones(0) exists
            ' before any save.
            Clientes.Clientes_Direcciones(0).Poblacion = "Sevilla"
            Clientes.Guardar(New TarifasDS)
            Dim ID As Integer = Fila.IDCliente

            Dim Leido As New ClientesDS
            Assert.Equal(1, Leido.Cargar(ID))
            Assert.Equal("Sevilla", Leido.Clientes_Direcciones(0).Poblacion)
            Leido.Clientes_Direcciones(0).Poblacion = "Cádiz"
            Leido.Guardar(New TarifasDS)
            Leido.Cargar(ID)
            Assert.Equal("Cádiz", Leido.Clientes_Direcciones(0).Poblacion)

            Leido.Clientes_Direcciones(0).Delete()
            Leido.Clientes(0).Delete()
            Leido.Guardar(New TarifasDS)
            Assert.Equal(0, New ClientesDS().Cargar(ID))
        End Sub

        <Fact>
        Public Sub ArticulosConSuCodigoDeBarras_SeInsertanLeenCambianYBorran()
            Dim Articulos As New ArticulosDS
            ' The subfamily is looked up by its code in the Documentos data.
            Dim ID As Integer = Articulos.Nuevo("00077", "Grapadora", CInt(Comun.ConsultaDevuelveValor("SELECT IDSubFamilia FROM SubFamilias WHERE Codigo='1-1'", Comun.TipoValor.ID)))
            Articulos.NuevoCodigoBarras(ID, "8412345678905")
            Articulos.Guardar(New EstadoAlmacenDS, New TarifasDS)
            ' Re-read by code, because the key changes on saving.
            ID = ArticulosDS.DameIDArticulo("00077")

            Dim Leido As New ArticulosDS
            Leido.Cargar(ID)
            Assert.Equal("8412345678905", Leido.Codigos_Barras(0).CodigoBarras)
            Leido.Codigos_Barras(0).CodigoBarras = "8412345678912"
            Leido.Guardar(New EstadoAlmacenDS, New TarifasDS)
            Leido.Cargar(ID)
            Assert.Equal("8412345678912", Leido.Codigos_Barras(0).CodigoBarras)

            Leido.Codigos_Barras(0).Delete()
            Leido.Articulos(0).Delete()
            Leido.Guardar(New EstadoAlmacenDS, New TarifasDS)
            ' DameIDArticulo returns -1 when no article has that code.
            Assert.Equal(-1, ArticulosDS.DameIDArticulo("00077"))
        End Sub

        <Fact>
        Public Sub OrdenesDeCompra_SeInsertanLeenCambianYBorran()
            Dim IDProveedor As Integer = EnlaceDatosTests.OrdenesCompraTests.NuevoProveedor("Papelera del Este")

            Dim Ordenes As New OrdenesCompraDS
            Dim IDOrden As Integer = Ordenes.Nuevo()
            Ordenes.Ordenes_Compra.FindByIDOrdenCompra(IDOrden).ProveedorID = IDProveedor
            Ordenes.NuevaLinea(IDOrden, Datos.IDArticulo, 20)
            Ordenes.Guardar()
            ' The saved key replaces the one Nuevo returned.
            IDOrden = Ordenes.Ordenes_Compra(0).IDOrdenCompra

            Dim Leida As New OrdenesCompraDS
            Leida.Cargar(IDOrden)
            Assert.Equal(20D, Leida.Ordenes_Compra_Lineas(0).Cantidad)
            Leida.Ordenes_Compra_Lineas(0).Cantidad = 25
            Leida.Guardar()
            Leida.Cargar(IDOrden)
            Assert.Equal(25D, Leida.Ordenes_Compra_Lineas(0).Cantidad)

            Leida.Ordenes_Compra_Lineas(0).Delete()
            Leida.Ordenes_Compra(0).Delete()
            Leida.Guardar()
            ' Deleting the line and the order leaves nothing for a fresh load to find.
            Assert.Equal(0, New OrdenesCompraDS().Cargar(IDOrden))
        End Sub

    End Class

End Namespace
