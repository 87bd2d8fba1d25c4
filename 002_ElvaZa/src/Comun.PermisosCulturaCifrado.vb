' Maps forms, maintenance entities and Crystal report documents to the permission names used to
' check access, and provides helpers that set the thread culture and forward encryption to the
' data layer. The three DameNombrePermiso overloads are private, so only other parts of the
' partial class Comun can call them. Each overload picks its answer in its own way: by form Name,
' by runtime entity type, or by report type or file name. Several inputs share one permission
' name; the TPV form, the crCierreCaja report and the crTicket report all map to "TPV".
' CambiaCultura changes only the calling thread, so it must run on each thread whose number
' handling should follow it.
Imports System.Threading
Imports System.Globalization

Partial Public Class Comun

#Region " Damos Permiso "

    ''' <summary>
    ''' Compares the form's Name string, not its type, with the Name of each listed form. Select
    ''' Case stops at the first match, so two forms sharing a Name would both get the earlier label.
    ''' A name that matches no case leaves the Select without a Return, and the function yields
    ''' Nothing. The entity overload instead returns String.Empty when nothing matches.
    ''' </summary>
    Private Shared Function DameNombrePermiso(ByVal Formulario As Form) As String
        Try

            Select Case Formulario.Name
                Case fAbonosCompra.Name
                    Return "Abonos Compra"
                Case fAbonosVenta.Name
                    Return "Abonos Venta"
                Case fAgrupacionEfectos.Name
                    Return "Agrupacion Efectos"
                Case fAlbaranadoAutomatico.Name
                    Return "Albaranado Automatico"
                Case fAlbaranesVenta.Name
                    Return "Albaranes de Venta"
                Case fAlbaranesCompra.Name
                    Return "Albaranes de Compra"
                Case fAlmacen.Name
                    Return "Almacen"
                Case fArticulos.Name
                    Return "Articulos"
                Case fBancos.Name
                    Return "Bancos"
                ' Same label as the CajasDS entity in the overload below, so the form and that
                ' maintenance entity are governed by one permission.
                Case fCajas.Name
                    Return "Cajas"
                Case fCierreEfectos.Name
                    Return "Cierre de Efectos"
                Case fClientes.Name
                    Return "Clientes"
                Case fConfiguracion.Name
                    ' This permission is not a literal but the shared NodoRaizConfiguracion value,
                    ' so changing that value also changes which permission the configuration form
                    ' checks.
                    Return Comun.NodoRaizConfiguracion
                Case fDocumentosTraspaso.Name
                    Return "Documentos de Traspaso"
                Case fEfectos.Name
                    Return "Efectos"
                Case fEmpresas.Name
                    Return "Empresa"
                Case fExportacionArticulos.Name
                    Return "Exportacion Articulos"
                Case fExportacionMaestros.Name
                    Return "Exportacion Maestros"
                Case fFacturacionAutomatica.Name
                    Return "Facturacion Automatica"
                Case fFacturasVenta.Name
                    Return "Facturas de Venta"
                Case fFacturasCompra.Name
                    Return "Facturas de Compra"
                Case fFamilias.Name
                    Return "Familias"
                Case fFormasPago.Name
                    Return "Formas de Pago"
                Case fHojasCarga.Name
                    Return "Hojas de Carga"
                Case fImportacionArticulos.Name
                    Return "Importacion Articulos"
                Case fInicio.Name
                    Return "Inicio"
                Case fMontaje.Name
                    Return "Documentos de Montaje"
                Case fMovimientosCajaContable.Name
                    Return "Movimientos de Caja Contable"
                Case fNecesidadAlmacen.Name
                    Return "Necesidad Almacen"
                Case fOrdenesCompra.Name
                    Return "Ordenes de Compra"
                Case fPedidos.Name
                    Return "Pedidos"
                Case fProveedores.Name
                    Return "Proveedores"
                Case fRemesas.Name
                    Return "Remesas"
                Case fTarifas.Name
                    Return "Tarifas a Conjuntos"
                Case fTaxonomia.Name
                    Return "Taxonomia"
                ' fTPV shares "TPV" with the crCierreCaja and crTicket reports in the report
                ' overload.
                Case fTPV.Name
                    Return "TPV"
                Case fTraspasosAlmacen.Name
                    Return "Traspasos de Material"
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Chooses by runtime type with TypeOf, so a subclass of one of these data sets also matches.
    ''' The tests run in order and the first that succeeds wins. Any other entity, including Nothing
    ''' because TypeOf on Nothing is False, yields String.Empty.
    ''' </summary>
    Private Shared Function DameNombrePermiso(ByVal Entidad As EnlaceDatos.IMantenimiento) As String
        Try
            If TypeOf (Entidad) Is EnlaceDatos.AgentesDS Then
                Return "Agentes"
            ElseIf TypeOf (Entidad) Is EnlaceDatos.CajasDS Then
                Return "Cajas"
            ElseIf TypeOf (Entidad) Is EnlaceDatos.FormasTarifasDS Then
                Return "Nombres de Tarifas"
            ElseIf TypeOf (Entidad) Is EnlaceDatos.SectoresDS Then
                Return "Sectores"
            ElseIf TypeOf (Entidad) Is EnlaceDatos.VendedoresDS Then
                Return "Vendedores"
            ElseIf TypeOf (Entidad) Is EnlaceDatos.ZonaVentasDS Then
                Return "Zonas de Venta"
            ElseIf TypeOf (Entidad) Is EnlaceDatos.AlmacenesDS Then
                Return "Almacenes"
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Each branch accepts either the strongly typed report class or a plain ReportDocument whose
    ''' loaded file name, stripped of folder and extension, equals that class name. For example, a
    ''' document loaded from "Informes\crTicket.rpt" gives "crTicket" and maps to "TPV". A document
    ''' with an empty FileName gives an empty string and never matches by name.
    ''' </summary>
    Private Shared Function DameNombrePermiso(ByVal Report As CrystalDecisions.CrystalReports.Engine.ReportDocument) As String
        Try
            ' Or evaluates both operands, so Report.FileName is read on every branch tried, even
            ' when the type test has already succeeded. The chain has no Else: a report matching
            ' no branch reaches End Function without a Return and yields Nothing.
            If TypeOf (Report) Is crAlbaranesCompra Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crAlbaranesCompra" Then
                Return "Listado Albaranes Compra"
            ElseIf TypeOf (Report) Is crAlbaranesVenta Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crAlbaranesVenta" Then
                Return "Listado Albaranes Venta"
            ElseIf TypeOf (Report) Is crCierreCaja Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crCierreCaja" Then
                ' crCierreCaja and crTicket both resolve to "TPV", the same permission as the fTPV
                ' form.
                Return "TPV"
            ElseIf TypeOf (Report) Is crComprasArticulosxProveedor Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crComprasArticulosxProveedor" Then
                ' crComprasArticulosxProveedor and crComprasProveedoresxArticulo share this one
                ' permission, so granting or denying it affects both reports together.
                Return "Listado General Compras"
            ElseIf TypeOf (Report) Is crComprasProveedoresxArticulo Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crComprasProveedoresxArticulo" Then
                Return "Listado General Compras"
            ElseIf TypeOf (Report) Is crDocumentosTraspaso Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crDocumentosTraspaso" Then
                Return "Listado de Documentos de Traspaso"
            ElseIf TypeOf (Report) Is crEfectosLiquidados Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crEfectosLiquidados" Then
                Return "Listado Efectos Liquidados"
            ElseIf TypeOf (Report) Is crEfectosPendientes Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crEfectosPendientes" Then
                Return "Listado Efectos Pendientes"
            ElseIf TypeOf (Report) Is crEfectosImpagados Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crEfectosImpagados" Then
                Return "Listado de Efectos Impagados"
            ElseIf TypeOf (Report) Is crEstadoAlmacen Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crEstadoAlmacen" Then
                Return "Listado Estado Almacen"
            ElseIf TypeOf (Report) Is crEtiquetaCodBarras Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crEtiquetaCodBarras" Then
                Return "Informe Codigo de Barras"
            ElseIf TypeOf (Report) Is crFacturacionAnualVentas Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crFacturacionAnualVentas" Then
                Return "Facturacion Anual Ventas"
            ElseIf TypeOf (Report) Is crFacturacionAnualCompras Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crFacturacionAnualCompras" Then
                Return "Facturacion Anual Compras"
            ElseIf TypeOf (Report) Is crFacturasVenta Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crFacturasVenta" Then
                Return "Listado Facturas Venta"
            ElseIf TypeOf (Report) Is crHojasCarga Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crHojasCarga" Then
                Return "Listado Hojas de Carga"
            ElseIf TypeOf (Report) Is crListadoClientes Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crListadoClientes" Then
                Return "Listado Clientes"
            ElseIf TypeOf (Report) Is crListadoMovimientosCaja Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crListadoMovimientosCaja" Then
                Return "Listado de Movimientos Caja TPV"
            ElseIf TypeOf (Report) Is crListadoProveedores Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crListadoProveedores" Then
                Return "Listado Proveedores"
            ElseIf TypeOf (Report) Is crMovimientosAlmacen Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crMovimientosAlmacen" Then
                Return "Listado Movimientos Almacen"
            ElseIf TypeOf (Report) Is crMovimientosCajaContable Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crMovimientosCajaContable" Then
                Return "Listado de Movimientos Caja Contable"
            ElseIf TypeOf (Report) Is crOrdenesCompra Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crOrdenesCompra" Then
                Return "Listado Ordenes Compra"
            ElseIf TypeOf (Report) Is crPedidos Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crPedidos" Then
                Return "Listado Pedidos"
            ElseIf TypeOf (Report) Is crPresupuestos Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crPresupuestos" Then
                Return "Listado Presupuestos"
            ElseIf TypeOf (Report) Is crRemesas Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crRemesas" Then
                Return "Listado Remesas"
            ElseIf TypeOf (Report) Is crRentabilidadLote Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crRentabilidadLote" Then
                Return "Rentabilidad por Doc Montaje"
            ElseIf TypeOf (Report) Is crTicket Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crTicket" Then
                Return "TPV"
            ElseIf TypeOf (Report) Is crVentasArticulosxCliente Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crVentasArticulosxCliente" Then
                ' crVentasArticulosxCliente and crVentasClientesxArticulo likewise share "Listado
                ' General Ventas".
                Return "Listado General Ventas"
            ElseIf TypeOf (Report) Is crVentasClientesxArticulo Or _
               System.IO.Path.GetFileNameWithoutExtension(Report.FileName) = "crVentasClientesxArticulo" Then
                Return "Listado General Ventas"
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Builds an es-ES culture and replaces only its decimal and group separators. On this thread,
    ''' 1234.5 formatted with "N2" becomes "1,234.50", and Double.Parse("1.5") gives 1.5 instead of
    ''' 15. Dates, month names and the currency symbol stay Spanish.
    ''' </summary>
    Public Shared Sub CambiaCultura()
        Try
            ' A newly constructed CultureInfo is writable, which is why its NumberFormat can be
            ' changed here; the read-only predefined culture objects would reject these
            ' assignments. The True argument lets user overrides apply before the two separators
            ' are replaced.
            Dim CultureInfoExcel As CultureInfo = New CultureInfo("es-ES", True)
            CultureInfoExcel.NumberFormat.NumberDecimalSeparator = "."
            CultureInfoExcel.NumberFormat.NumberGroupSeparator = ","

            ' Only the current thread is affected, and other threads keep their own culture.
            ' Setting CurrentUICulture as well also changes which localized resources are looked
            ' up on this thread.
            System.Threading.Thread.CurrentThread.CurrentCulture = CultureInfoExcel
            System.Threading.Thread.CurrentThread.CurrentUICulture = CultureInfoExcel

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Forwards to EnlaceDatos.Comun.Encripta and returns its result unchanged. Callers of this
    ''' class therefore get the same output as calling the data layer directly, and any exception
    ''' propagates to them.
    ''' </summary>
    Public Shared Function Encripta(ByVal Texto As String) As String
        Try
            Return EnlaceDatos.Comun.Encripta(Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Forwards to EnlaceDatos.Comun.Desencripta and returns its result unchanged. As with
    ''' Encripta, this class adds no processing of its own, and exceptions reach the caller.
    ''' </summary>
    Public Shared Function Desencripta(ByVal Texto As String) As String
        Try
            Return EnlaceDatos.Comun.Desencripta(Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
