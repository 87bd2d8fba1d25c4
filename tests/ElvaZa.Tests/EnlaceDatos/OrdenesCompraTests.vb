' Purchase orders as fNecesidadAlmacen's "Compra múltiple" and "Comprar" make them, and the delivery note fOrdenesCompra's
' "Crear Albaran" makes from an order: the totals they are stored with, which the listings show (the DataSets
' recompute their own totals when they load, so the tests read the stored ones).
Imports EnlaceDatos

Namespace EnlaceDatosTests

    <Collection("Documentos")>
    Public Class OrdenesCompraTests

        Private ReadOnly Datos As Datos

        Public Sub New(Datos As Datos)
            Me.Datos = Datos
            Datos.Usar()
        End Sub

        ' A supplier saved as fProveedores saves it, with its trade name, freight and free-freight amount.
        Friend Shared Function NuevoProveedor(Nombre As String, Optional Portes As Decimal = 0D, Optional ImporteSinPortes As Decimal = 0D) As Integer
            Dim Proveedores As New ProveedoresDS
            Dim Proveedor As ProveedoresDS.ProveedoresRow = Proveedores.Proveedores.FindByIDProveedor(Proveedores.Nuevo())
            Proveedor.NombreComercial = Nombre
            Proveedor.Portes = Portes
            Proveedor.ImporteSinPortes = ImporteSinPortes
            Proveedores.Guardar(New TarifasDS)
            Return Proveedor.IDProveedor
        End Function

        <Fact>
        Public Sub CompraMultiple_GuardaLaOrdenConSuImporte()
            Dim Necesidad As New NecesidadArticulosDS
            Necesidad.Cargar()
            With Necesidad.NecesidadArticulos.FindByIDArticulo(Datos.IDArticulo)
                .IDProveedor = NuevoProveedor("Suministros Compra Múltiple")
                .TempComprar = 4
            End With
            Dim Ordenes As New OrdenesCompraDS
            Ordenes.Nuevo(Necesidad)
            Ordenes.Guardar()

            ' 4 x 6.00 (the article's purchase price) at 21 % VAT.
            Assert.Equal(1, Ordenes.Ordenes_Compra.Count)
            Assert.Equal(29.04D, CDec(Comun.ConsultaDevuelveValor("SELECT ImporteSOLO_LISTADO FROM Ordenes_Compra WHERE IDOrdenCompra=" & Ordenes.Ordenes_Compra(0).IDOrdenCompra, Comun.TipoValor.NumDecimal)))
        End Sub

        ' A supplier who pays the 5.00 freight from 20.00 up: the order's 4 x 6.00 takes no freight.
        <Fact>
        Public Sub CompraMultiple_PorEncimaDelImporteSinPortes_NoCobraPortes()
            Dim Necesidad As New NecesidadArticulosDS
            Necesidad.Cargar()
            With Necesidad.NecesidadArticulos.FindByIDArticulo(Datos.IDArticulo)
                .IDProveedor = NuevoProveedor("Suministros Portes Pagados", 5D, 20D)
                .TempComprar = 4
            End With
            Dim Ordenes As New OrdenesCompraDS
            Ordenes.Nuevo(Necesidad)

            Assert.True(Ordenes.Ordenes_Compra(0).PortesPagados)
            Assert.Equal(29.04D, Ordenes.Ordenes_Compra(0).ImporteSOLO_LISTADO)
        End Sub

        <Fact>
        Public Sub AlbaranDeUnaOrden_SeGuardaConSuImporte()
            Dim Ordenes As New OrdenesCompraDS
            Ordenes.Nuevo(NuevoProveedor("Suministros Albarán"), Datos.IDArticulo, 3)
            Ordenes.Guardar()
            Assert.Equal(21.78D, CDec(Comun.ConsultaDevuelveValor("SELECT ImporteSOLO_LISTADO FROM Ordenes_Compra WHERE IDOrdenCompra=" & Ordenes.Ordenes_Compra(0).IDOrdenCompra, Comun.TipoValor.NumDecimal)))

            Dim Albaranes As New AlbaranesCompraDS
            Albaranes.Nuevo(Ordenes.Ordenes_Compra(0).IDOrdenCompra)
            Albaranes.Guardar()

            ' 3 x 6.00 at 21 % VAT.
            Assert.Equal(21.78D, CDec(Comun.ConsultaDevuelveValor("SELECT ImporteSOLO_LISTADO FROM Albaranes_Compra WHERE IDAlbaranCompra=" & Albaranes.Albaranes_Compra(0).IDAlbaranCompra, Comun.TipoValor.NumDecimal)))

            ' The order is all served now: a second note from it is refused, and the note being typed stays.
            Dim IDNuevo As Integer = Albaranes.Nuevo(False)
            Assert.Equal(-1, Albaranes.Nuevo(Ordenes.Ordenes_Compra(0).IDOrdenCompra))
            Assert.NotNull(Albaranes.Albaranes_Compra.FindByIDAlbaranCompra(IDNuevo))
        End Sub

        ' fOrdenesCompra holds every order: one is deleted, then a line of another, and both are saved.
        <Fact>
        Public Sub OrdenBorrada_YLuegoUnaLineaDeOtra_SeRecalculaYSeGuarda()
            Dim IDProveedor As Integer = NuevoProveedor("Suministros Dos Órdenes")
            Dim Ordenes As New OrdenesCompraDS
            For k As Integer = 1 To 2
                Dim IDOrden As Integer = Ordenes.Nuevo()
                Ordenes.Ordenes_Compra.FindByIDOrdenCompra(IDOrden).ProveedorID = IDProveedor
                Ordenes.NuevaLinea(IDOrden, Datos.IDArticulo, 2)
                Ordenes.NuevaLinea(IDOrden, Datos.IDArticulo, 3)
            Next
            Ordenes.Guardar()
            Dim Segunda As OrdenesCompraDS.Ordenes_CompraRow = Ordenes.Ordenes_Compra(1)

            Ordenes.Ordenes_Compra(0).Delete()
            Segunda.GetOrdenes_Compra_LineasRows()(0).Delete()
            Ordenes.Guardar()

            ' The order's net is worked out again: the 3 left x 6.00.
            Assert.Equal(18D, Segunda.TempNeto)
            Assert.Equal(1, CInt(Comun.ConsultaDevuelveValor("SELECT COUNT(*) FROM Ordenes_Compra_Lineas WHERE OrdenCompraID=" & Segunda.IDOrdenCompra, Comun.TipoValor.Entero)))
        End Sub

    End Class

End Namespace
