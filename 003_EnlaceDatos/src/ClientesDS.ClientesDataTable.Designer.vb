Partial Public Class ClientesDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas
    
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnRazonSocial As Global.System.Data.DataColumn
        
        Private columnNombreComercial As Global.System.Data.DataColumn
        
        Private columnCIF As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnEstadoID As Global.System.Data.DataColumn
        
        Private columnCuentaBancaria As Global.System.Data.DataColumn
        
        Private columnFechaBaja As Global.System.Data.DataColumn
        
        Private columnZonaVentasID As Global.System.Data.DataColumn
        
        Private columnContacto As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnSectorID As Global.System.Data.DataColumn
        
        Private columnAvisosPedido As Global.System.Data.DataColumn
        
        Private columnAvisosPreparacion As Global.System.Data.DataColumn
        
        Private columnAvisosVentas As Global.System.Data.DataColumn
        
        Private columnObservacionesPedido As Global.System.Data.DataColumn
        
        Private columnObservacionesPreparacion As Global.System.Data.DataColumn
        
        Private columnObservacionesVentas As Global.System.Data.DataColumn
        
        Private columnImporteSinPortes As Global.System.Data.DataColumn
        
        Private columnPortes As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia As Global.System.Data.DataColumn
        
        Private columnDiaPago1 As Global.System.Data.DataColumn
        
        Private columnDiaPago2 As Global.System.Data.DataColumn
        
        Private columnDiaPago3 As Global.System.Data.DataColumn
        
        Private columnFormaPagoID As Global.System.Data.DataColumn
        
        Private columnAgenteID As Global.System.Data.DataColumn
        
        Private columnCuentaContable As Global.System.Data.DataColumn
        
        Private columnClienteSinIva As Global.System.Data.DataColumn
        
        Private columnFormaTarifaID As Global.System.Data.DataColumn
        
        Private columnIBAN As Global.System.Data.DataColumn
        
        Private columnSWIFT As Global.System.Data.DataColumn
        
        Private columnCodigoMandato As Global.System.Data.DataColumn
        
        Private columnFechaMandato As Global.System.Data.DataColumn
        
        Private columnParam1 As Global.System.Data.DataColumn
        
        Private columnParam2 As Global.System.Data.DataColumn
        
        Private columnParam3 As Global.System.Data.DataColumn
        
        Private columnParam4 As Global.System.Data.DataColumn
        
        Private columnParam5 As Global.System.Data.DataColumn
        
        Private columnParam6 As Global.System.Data.DataColumn
        
        Private columnParam7 As Global.System.Data.DataColumn
        
        Private columnParam8 As Global.System.Data.DataColumn
        
        Private columnParam9 As Global.System.Data.DataColumn
        
        Private columnParam10 As Global.System.Data.DataColumn
        
        Private columnLogoEmpresaID As Global.System.Data.DataColumn
        
        Private columnTempIDCliente As Global.System.Data.DataColumn
        
        Private columnTempEstado As Global.System.Data.DataColumn
        
        Private columnTempZonaVentas As Global.System.Data.DataColumn
        
        Private columnTempSector As Global.System.Data.DataColumn
        
        Private columnTempFormaPago As Global.System.Data.DataColumn
        
        Private columnTempAgente As Global.System.Data.DataColumn
        
        Private columnTempDireccion As Global.System.Data.DataColumn
        
        Private columnTempPoblacion As Global.System.Data.DataColumn
        
        Private columnTempProvincia As Global.System.Data.DataColumn
        
        Private columnTempPais As Global.System.Data.DataColumn
        
        Private columnTempCodPostal As Global.System.Data.DataColumn
        
        Private columnTempTelefono1 As Global.System.Data.DataColumn
        
        Private columnTempTelefono2 As Global.System.Data.DataColumn
        
        Private columnTempEMail As Global.System.Data.DataColumn
        
        Private columnTempFax As Global.System.Data.DataColumn
        
        Private columnTempWeb As Global.System.Data.DataColumn
        
        Private columnTempMovil As Global.System.Data.DataColumn
        
        Public Event ClientesRowChanging As ClientesRowChangeEventHandler
        
        Public Event ClientesRowChanged As ClientesRowChangeEventHandler
        
        Public Event ClientesRowDeleting As ClientesRowChangeEventHandler
        
        Public Event ClientesRowDeleted As ClientesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAlta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CuentaBancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBancaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaBajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaBaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZonaVentasIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZonaVentasID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContacto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvisosPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvisosPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosPreparacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvisosVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosVentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesPreparacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesVentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteSinPortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteSinPortes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecargoEquivalenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPago1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPago2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPago3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgenteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CuentaContableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaContable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteSinIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteSinIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaTarifaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaTarifaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SWIFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSWIFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoMandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoMandato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaMandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaMandato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoEmpresaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoEmpresaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempZonaVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempZonaVentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempDireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPoblacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodPostal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTelefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTelefono1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTelefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTelefono2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempEMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempMovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempMovil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientesRow
            Get
                Return CType(Me.Rows(index),ClientesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClientesRow(ByVal row As ClientesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClientesRow(ByVal RazonSocial As String, ByVal NombreComercial As String, ByVal CIF As String, ByVal FechaAlta As Date, ByVal EstadoID As Integer, ByVal CuentaBancaria As String, ByVal FechaBaja As Date, ByVal ZonaVentasID As Integer, ByVal Contacto As String, ByVal Observaciones As String, ByVal SectorID As Integer, ByVal AvisosPedido As String, ByVal AvisosPreparacion As String, ByVal AvisosVentas As String, ByVal ObservacionesPedido As String, ByVal ObservacionesPreparacion As String, ByVal ObservacionesVentas As String, ByVal ImporteSinPortes As Decimal, ByVal Portes As Decimal, ByVal RecargoEquivalencia As Boolean, ByVal DiaPago1 As Integer, ByVal DiaPago2 As Integer, ByVal DiaPago3 As Integer, ByVal FormaPagoID As Integer, ByVal AgenteID As Integer, ByVal CuentaContable As String, ByVal ClienteSinIva As Boolean, ByVal FormaTarifaID As Integer, ByVal IBAN As String, ByVal SWIFT As String, ByVal CodigoMandato As String, ByVal FechaMandato As Date, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal LogoEmpresaID As Integer, ByVal TempIDCliente As Integer, ByVal TempEstado As String, ByVal TempZonaVentas As String, ByVal TempSector As String, ByVal TempFormaPago As String, ByVal TempAgente As String, ByVal TempDireccion As String, ByVal TempPoblacion As String, ByVal TempProvincia As String, ByVal TempPais As String, ByVal TempCodPostal As String, ByVal TempTelefono1 As String, ByVal TempTelefono2 As String, ByVal TempEMail As String, ByVal TempFax As String, ByVal TempWeb As String, ByVal TempMovil As String) As ClientesRow
            Dim rowClientesRow As ClientesRow = CType(Me.NewRow,ClientesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RazonSocial, NombreComercial, CIF, FechaAlta, EstadoID, CuentaBancaria, FechaBaja, ZonaVentasID, Contacto, Observaciones, SectorID, AvisosPedido, AvisosPreparacion, AvisosVentas, ObservacionesPedido, ObservacionesPreparacion, ObservacionesVentas, ImporteSinPortes, Portes, RecargoEquivalencia, DiaPago1, DiaPago2, DiaPago3, FormaPagoID, AgenteID, CuentaContable, ClienteSinIva, FormaTarifaID, IBAN, SWIFT, CodigoMandato, FechaMandato, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, LogoEmpresaID, TempIDCliente, TempEstado, TempZonaVentas, TempSector, TempFormaPago, TempAgente, TempDireccion, TempPoblacion, TempProvincia, TempPais, TempCodPostal, TempTelefono1, TempTelefono2, TempEMail, TempFax, TempWeb, TempMovil}
            rowClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientesRow)
            Return rowClientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDCliente(ByVal IDCliente As Integer) As ClientesRow
            Return CType(Me.Rows.Find(New Object() {IDCliente}),ClientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientesDataTable = CType(MyBase.Clone,ClientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnRazonSocial = MyBase.Columns("RazonSocial")
            Me.columnNombreComercial = MyBase.Columns("NombreComercial")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnEstadoID = MyBase.Columns("EstadoID")
            Me.columnCuentaBancaria = MyBase.Columns("CuentaBancaria")
            Me.columnFechaBaja = MyBase.Columns("FechaBaja")
            Me.columnZonaVentasID = MyBase.Columns("ZonaVentasID")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnSectorID = MyBase.Columns("SectorID")
            Me.columnAvisosPedido = MyBase.Columns("AvisosPedido")
            Me.columnAvisosPreparacion = MyBase.Columns("AvisosPreparacion")
            Me.columnAvisosVentas = MyBase.Columns("AvisosVentas")
            Me.columnObservacionesPedido = MyBase.Columns("ObservacionesPedido")
            Me.columnObservacionesPreparacion = MyBase.Columns("ObservacionesPreparacion")
            Me.columnObservacionesVentas = MyBase.Columns("ObservacionesVentas")
            Me.columnImporteSinPortes = MyBase.Columns("ImporteSinPortes")
            Me.columnPortes = MyBase.Columns("Portes")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnDiaPago1 = MyBase.Columns("DiaPago1")
            Me.columnDiaPago2 = MyBase.Columns("DiaPago2")
            Me.columnDiaPago3 = MyBase.Columns("DiaPago3")
            Me.columnFormaPagoID = MyBase.Columns("FormaPagoID")
            Me.columnAgenteID = MyBase.Columns("AgenteID")
            Me.columnCuentaContable = MyBase.Columns("CuentaContable")
            Me.columnClienteSinIva = MyBase.Columns("ClienteSinIva")
            Me.columnFormaTarifaID = MyBase.Columns("FormaTarifaID")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnSWIFT = MyBase.Columns("SWIFT")
            Me.columnCodigoMandato = MyBase.Columns("CodigoMandato")
            Me.columnFechaMandato = MyBase.Columns("FechaMandato")
            Me.columnParam1 = MyBase.Columns("Param1")
            Me.columnParam2 = MyBase.Columns("Param2")
            Me.columnParam3 = MyBase.Columns("Param3")
            Me.columnParam4 = MyBase.Columns("Param4")
            Me.columnParam5 = MyBase.Columns("Param5")
            Me.columnParam6 = MyBase.Columns("Param6")
            Me.columnParam7 = MyBase.Columns("Param7")
            Me.columnParam8 = MyBase.Columns("Param8")
            Me.columnParam9 = MyBase.Columns("Param9")
            Me.columnParam10 = MyBase.Columns("Param10")
            Me.columnLogoEmpresaID = MyBase.Columns("LogoEmpresaID")
            Me.columnTempIDCliente = MyBase.Columns("TempIDCliente")
            Me.columnTempEstado = MyBase.Columns("TempEstado")
            Me.columnTempZonaVentas = MyBase.Columns("TempZonaVentas")
            Me.columnTempSector = MyBase.Columns("TempSector")
            Me.columnTempFormaPago = MyBase.Columns("TempFormaPago")
            Me.columnTempAgente = MyBase.Columns("TempAgente")
            Me.columnTempDireccion = MyBase.Columns("TempDireccion")
            Me.columnTempPoblacion = MyBase.Columns("TempPoblacion")
            Me.columnTempProvincia = MyBase.Columns("TempProvincia")
            Me.columnTempPais = MyBase.Columns("TempPais")
            Me.columnTempCodPostal = MyBase.Columns("TempCodPostal")
            Me.columnTempTelefono1 = MyBase.Columns("TempTelefono1")
            Me.columnTempTelefono2 = MyBase.Columns("TempTelefono2")
            Me.columnTempEMail = MyBase.Columns("TempEMail")
            Me.columnTempFax = MyBase.Columns("TempFax")
            Me.columnTempWeb = MyBase.Columns("TempWeb")
            Me.columnTempMovil = MyBase.Columns("TempMovil")
        End Sub
        
    End Class
    
End Class
