''' <summary>
''' The IDs of the code tables (Tipos_Documentos, Tipos_Sujetos, Tipos_Movimientos, Tipos_Efectos,
''' Formas_Efectos, Tipos_Tarifas, Tipo_Movimientos_Caja, Situaciones, TipoParametrizableID) that the
''' DataSets write and read. Each table has one enum here; the other names the code reads the same
''' value under are declared from it, so a value written under one name is the value read under the
''' other. The numbers are the ones the SQL of the DataSets uses (e.g. TipoDocumentoID=8 for sales
''' invoices, SituacionID=4 for grouped effects); the mandatory rows of the database must match them.
''' </summary>
Public Enum TiposDocumento As Integer
    AlbaranCompra = 2
    FacturaCompra = 4
    AlbaranVenta = 6
    FacturaVenta = 8
    HojaCarga = 9
    Remesa = 10
    Efecto = 11
    Traspaso = 12
    Montaje = 13
    FacturaDeCompra = FacturaCompra
    FacturaDeVenta = FacturaVenta
End Enum

Public Enum TipoSujeto As Integer
    Cliente = 1
    Proveedor = 2
End Enum

''' <summary>
''' Tipos_Movimientos IDs, the movement type MovimientosAlmacenDS.Nuevo stores. Distinct from
''' EstadoAlmacenDS.TipoMovimiento, which only tells in from out.
''' </summary>
Public Enum TipoMovimiento As Integer
    EntradaMaterial = 1
    SalidaMaterial = 2
    MontajeEntrada = 3
    MontajeSalida = 4
End Enum

''' <summary>
''' Tipos_Efectos IDs: 1 to collect (customers), 2 to pay (suppliers), as FormasPagoDS.CargarTipoEfecto
''' is called.
''' </summary>
Public Enum EnumTipoEfecto As Integer
    Cliente = 1
    Proveedor = 2
End Enum

''' <summary>
''' The two prices of the demo articles (fCreacionBDDemo): Distribuidor is the sale tariff, the higher
''' of the two; PVP_Recomendado the supplier's.
''' </summary>
Public Enum EnumTarifas As Integer
    Distribuidor = TarifasDS.TiposTarifa.Venta
    PVP_Recomendado = TarifasDS.TiposTarifa.Compra
End Enum

Public Enum EnumCamposParam As Integer
    CClientes = ParametrizablesDS.Tipo.Cliente
End Enum

''' <summary>
''' Columnas_Mantenimiento shares TipoParametrizableID with Parametrizables.
''' </summary>
Public Enum EnumMantenimiento As Integer
    ClientesMantto = ParametrizablesDS.Tipo.Cliente
End Enum

Partial Public Class ParametrizablesDS
    ''' <summary>
    ''' TipoParametrizableID of Parametrizables and Columnas_Mantenimiento.
    ''' </summary>
    Public Enum Tipo As Integer
        Articulo = 1
        Cliente = 2
        Proveedor = 3
        Pedido = 4
        AlbaranVenta = 5
        FacturaVenta = 6
        Compra = 7
        AlbaranCompra = 8
        FacturaCompra = 9
        Montaje = 10
    End Enum
End Class

Partial Public Class Comun
    Public Const SituacionEfectoCarteraID As Integer = 1
    Public Const SituacionEfectoRemesadoID As Integer = 2
    Public Const SituacionEfectoLiquidadoID As Integer = 3
    Public Const SituacionEfectoAgrupadoID As Integer = 4

    ''' <summary>
    ''' A grouped effect is a charge when the sum of its members is positive, a credit otherwise.
    ''' </summary>
    Public Const TipoEfectoCargoCartera As Integer = EnumTipoEfecto.Cliente
    Public Const TipoEfectoAbonoCartera As Integer = EnumTipoEfecto.Proveedor

    Public Enum TipoDocumentoMovimiento As Integer
        Traspaso = TiposDocumento.Traspaso
    End Enum

    ''' <summary>
    ''' The movement types of an assembly (MontajesDS passes them as IDTipoMovimiento).
    ''' </summary>
    Public Class TipoDocumentoBD
        Public Enum TipoDocBD As Integer
            MontajeEntrada = Global.EnlaceDatos.TipoMovimiento.MontajeEntrada
            MontajeSalida = Global.EnlaceDatos.TipoMovimiento.MontajeSalida
        End Enum
    End Class

    Public Class TipoEntidadBD
        Public Enum TipoEntidadDB As Integer
            MovimientosMontajes = TiposDocumento.Montaje
        End Enum
    End Class
End Class

Partial Public Class ClientesDS
    Public Const IDTipoSujeto As Integer = TipoSujeto.Cliente
End Class

Partial Public Class ProveedoresDS
    Public Const IDTipoSujeto As Integer = TipoSujeto.Proveedor
End Class

Partial Public Class FacturasVentaDS
    Public Const IDTipoDocumento As Integer = TiposDocumento.FacturaVenta
End Class

Partial Public Class FacturasCompraDS
    Public Const IDTipoDocumento As Integer = TiposDocumento.FacturaCompra

    Public Enum Documentos As Integer
        tdFacturaCompra = TiposDocumento.FacturaCompra
    End Enum

    Public Enum TiposCliPro As Integer
        Proveedor = TipoSujeto.Proveedor
    End Enum

    Public Class Enumerados
        Public Enum TiposDocumento As Integer
            FacturaCompra = Global.EnlaceDatos.TiposDocumento.FacturaCompra
        End Enum
    End Class
End Class

Partial Public Class AsientosDS
    Public Enum TiposPartidas As Integer
        Efecto = TiposDocumento.Efecto
    End Enum
End Class

Partial Public Class RemesasDS
    ''' <summary>
    ''' TipoDocumentoID of the entries a remittance writes: the remittance itself, and each effect paid.
    ''' </summary>
    Public Enum TipoCuenta As Integer
        Remesa_Giros_Pago = TiposDocumento.Remesa
        Efectos_Pagados = TiposDocumento.Efecto
    End Enum

    Public Enum TiposEfectos As Integer
        gire = EnumTipoEfecto.Cliente
    End Enum

    Public Enum FormasEfectos As Integer
        credito = FormasPagoDS.EnumFormasPagoEfectos.Credito
    End Enum
End Class

Partial Public Class EstadoAlmacenDS
    ''' <summary>
    ''' Movement types of a purchase delivery note: received goods, and goods returned.
    ''' </summary>
    Public Enum TipoAlmacen As Integer
        Envio = Global.EnlaceDatos.TipoMovimiento.EntradaMaterial
        Devolucion = Global.EnlaceDatos.TipoMovimiento.SalidaMaterial
    End Enum

    ''' <summary>
    ''' AlbaranesCompraDS passes Provedor both as the subject type and as the document type; both
    ''' are 2 (supplier; purchase delivery note).
    ''' </summary>
    Public Enum TipoEntidad As Integer
        Provedor = Global.EnlaceDatos.TipoSujeto.Proveedor
    End Enum

    Public Enum TipoDocumento As Integer
        AlbaranCompra = TiposDocumento.AlbaranCompra
        AlbaranVenta = TiposDocumento.AlbaranVenta
        HojaCarga = TiposDocumento.HojaCarga
        Montaje = TiposDocumento.Montaje
    End Enum

    Public Enum TipoSujeto As Integer
        Cliente = Global.EnlaceDatos.TipoSujeto.Cliente
    End Enum
End Class

Partial Public Class FormasPagoDS
    ''' <summary>
    ''' Formas_Efectos IDs. Giros is 3, the form Nuevo gives a new payment form or effect.
    ''' </summary>
    Public Enum EnumFormasPagoEfectos As Integer
        Credito = 1
        Remesas = 2
        Giros = 3
        Pagares = 4
        Certificas = 5
        Reposiciones = 6
        Cheque = 7
    End Enum
End Class

Partial Public Class TarifasDS
    ''' <summary>
    ''' Tipos_Tarifas IDs, the IDTipoTarifa of DamePrecio and NuevoArticulo: 1 supplier (cost) price,
    ''' 2 customer (sale) price.
    ''' </summary>
    Public Enum TiposTarifa As Integer
        COSTE = 1
        CLIENTE = 2
        Compra = COSTE
        Venta = CLIENTE
    End Enum

    Public Enum OrigenEnum As Integer
        Cliente = TiposTarifa.CLIENTE
    End Enum

    Public Enum clTipoIVAES As Integer
        Venta = TiposTarifa.Venta
    End Enum

    Public Enum clTipoCoste As Integer
        CosteMedioAdquisicionVenta = TiposTarifa.COSTE
    End Enum
End Class

Partial Public Class FormasTarifasDS
    Public Enum TiposTarifa As Integer
        Venta = TarifasDS.TiposTarifa.Venta
        Compra = TarifasDS.TiposTarifa.Compra
    End Enum
End Class

Partial Public Class MovimientosCajaDS
    ''' <summary>
    ''' Tipo_Movimientos_Caja IDs of the ticket payments: odd IDs are money in, even IDs money out
    ''' (the sums of DameSaldo*Caja).
    ''' </summary>
    Public Enum FormasPago As Integer
        ContadoEfectivo = 3
        SalidaEfectivo = 4
        TarjetaCredito = 5
        Cheque = 7
        ValeProveedor = 9
        ValePropio = 11
        ImporteEnvases = 13
    End Enum
End Class
