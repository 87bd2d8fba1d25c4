' fNecesidadAlmacen's needs "A Fecha de" a date (NecesidadArticulosDS.Cargar(Fecha)): what is sold and bought counts
' the customer and purchase order lines due by that date, as the form's detail lists them.
Imports EnlaceDatos

Namespace EnlaceDatosTests

    <Collection("Documentos")>
    Public Class NecesidadesTests

        Private ReadOnly Datos As Datos

        Public Sub New(Datos As Datos)
            Me.Datos = Datos
            Datos.Usar()
        End Sub

        <Fact>
        Public Sub NecesidadAFecha_DejaFueraLasLineasQueSeEntreganDespues()
            Dim Fecha As Date = Date.Today.AddDays(20)
            Dim Pedidos As New PedidosDS
            Dim IDPedido As Integer = Pedidos.Nuevo()
            Pedidos.Pedidos.FindByIDPedido(IDPedido).ClienteID = Datos.IDCliente
            Pedidos.Pedidos_Lineas.FindByIDPedidoLinea(Pedidos.NuevaLinea(IDPedido, Datos.IDArticulo, 4)).FechaEntrega = Fecha.AddDays(-10)
            Pedidos.Pedidos_Lineas.FindByIDPedidoLinea(Pedidos.NuevaLinea(IDPedido, Datos.IDArticulo, 6)).FechaEntrega = Fecha.AddDays(10)
            Pedidos.Guardar()
            Dim IDProveedor As Integer = OrdenesCompraTests.NuevoProveedor("Suministros Necesidad")
            Dim Ordenes As New OrdenesCompraDS
            Dim IDOrden As Integer = Ordenes.Nuevo()
            Ordenes.Ordenes_Compra.FindByIDOrdenCompra(IDOrden).ProveedorID = IDProveedor
            Ordenes.Ordenes_Compra_Lineas.FindByIDOrdenCompraLinea(Ordenes.NuevaLinea(IDOrden, Datos.IDArticulo, 3)).FechaEntrega = Fecha.AddDays(10)
            Ordenes.Guardar()

            Dim SinFecha As New NecesidadArticulosDS, AFecha As New NecesidadArticulosDS
            SinFecha.Cargar()
            AFecha.Cargar(Fecha)
            Assert.Equal(SinFecha.NecesidadArticulos.FindByIDArticulo(Datos.IDArticulo).Vendido - 6D, AFecha.NecesidadArticulos.FindByIDArticulo(Datos.IDArticulo).Vendido)
            Assert.Equal(SinFecha.NecesidadArticulos.FindByIDArticulo(Datos.IDArticulo).Comprado - 3D, AFecha.NecesidadArticulos.FindByIDArticulo(Datos.IDArticulo).Comprado)

            ' The order goes again: EmpresaTests, on the same database, counts on no order of this year.
            Pedidos.Pedidos_Lineas(1).Delete()
            Pedidos.Pedidos_Lineas(0).Delete()
            Pedidos.Pedidos(0).Delete()
            Pedidos.Guardar()
        End Sub

    End Class

End Namespace
