Partial Public Class AlbaranesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas
    
    Partial Public Class Albaranes_CompraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDAlbaranCompra As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnProveedorID As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnRazonSocial As Global.System.Data.DataColumn
        
        Private columnNombreComercial As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCodPostal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnCIF As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnTempIDAlbaranCompra As Global.System.Data.DataColumn
        
        Private columnPortes As Global.System.Data.DataColumn
        
        Private columnPortesPagados As Global.System.Data.DataColumn
        
        Private columnTempNeto As Global.System.Data.DataColumn
        
        Private columnTempImporteTotal As Global.System.Data.DataColumn
        
        Private columnFormaPagoID As Global.System.Data.DataColumn
        
        Private columnFacturaCompraID As Global.System.Data.DataColumn
        
        Private columnAbono As Global.System.Data.DataColumn
        
        Private columnCodigoProveedor As Global.System.Data.DataColumn
        
        Private columnImporteSOLO_LISTADO As Global.System.Data.DataColumn
        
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
        
        Private columnTempImporteSinPortes As Global.System.Data.DataColumn
        
        Private columnTempObservacionesPreparacion As Global.System.Data.DataColumn
        
        Private columnTempFormaPago As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDAlbaranCompra = New Global.System.Data.DataColumn("IDAlbaranCompra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAlbaranCompra)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnProveedorID = New Global.System.Data.DataColumn("ProveedorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedorID)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnRazonSocial = New Global.System.Data.DataColumn("RazonSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazonSocial)
            Me.columnNombreComercial = New Global.System.Data.DataColumn("NombreComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreComercial)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodPostal = New Global.System.Data.DataColumn("CodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPostal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnCIF = New Global.System.Data.DataColumn("CIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnTempIDAlbaranCompra = New Global.System.Data.DataColumn("TempIDAlbaranCompra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDAlbaranCompra)
            Me.columnPortes = New Global.System.Data.DataColumn("Portes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortes)
            Me.columnPortesPagados = New Global.System.Data.DataColumn("PortesPagados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortesPagados)
            Me.columnTempNeto = New Global.System.Data.DataColumn("TempNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNeto)
            Me.columnTempImporteTotal = New Global.System.Data.DataColumn("TempImporteTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteTotal)
            Me.columnFormaPagoID = New Global.System.Data.DataColumn("FormaPagoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoID)
            Me.columnFacturaCompraID = New Global.System.Data.DataColumn("FacturaCompraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaCompraID)
            Me.columnAbono = New Global.System.Data.DataColumn("Abono", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbono)
            Me.columnCodigoProveedor = New Global.System.Data.DataColumn("CodigoProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProveedor)
            Me.columnImporteSOLO_LISTADO = New Global.System.Data.DataColumn("ImporteSOLO_LISTADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteSOLO_LISTADO)
            Me.columnParam1 = New Global.System.Data.DataColumn("Param1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam1)
            Me.columnParam2 = New Global.System.Data.DataColumn("Param2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam2)
            Me.columnParam3 = New Global.System.Data.DataColumn("Param3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam3)
            Me.columnParam4 = New Global.System.Data.DataColumn("Param4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam4)
            Me.columnParam5 = New Global.System.Data.DataColumn("Param5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam5)
            Me.columnParam6 = New Global.System.Data.DataColumn("Param6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam6)
            Me.columnParam7 = New Global.System.Data.DataColumn("Param7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam7)
            Me.columnParam8 = New Global.System.Data.DataColumn("Param8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam8)
            Me.columnParam9 = New Global.System.Data.DataColumn("Param9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam9)
            Me.columnParam10 = New Global.System.Data.DataColumn("Param10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam10)
            Me.columnTempImporteSinPortes = New Global.System.Data.DataColumn("TempImporteSinPortes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteSinPortes)
            Me.columnTempObservacionesPreparacion = New Global.System.Data.DataColumn("TempObservacionesPreparacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempObservacionesPreparacion)
            Me.columnTempFormaPago = New Global.System.Data.DataColumn("TempFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaPago)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDAlbaranCompra}, true))
            Me.columnIDAlbaranCompra.AutoIncrement = true
            Me.columnIDAlbaranCompra.AutoIncrementSeed = -1
            Me.columnIDAlbaranCompra.AutoIncrementStep = -1
            Me.columnIDAlbaranCompra.AllowDBNull = false
            Me.columnIDAlbaranCompra.ReadOnly = true
            Me.columnIDAlbaranCompra.Unique = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.MaxLength = 25
            Me.columnProveedorID.AllowDBNull = false
            Me.columnFechaAlta.AllowDBNull = false
            Me.columnRazonSocial.MaxLength = 150
            Me.columnNombreComercial.MaxLength = 150
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnCIF.MaxLength = 25
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnPortesPagados.AllowDBNull = false
            Me.columnFormaPagoID.AllowDBNull = false
            Me.columnAbono.AllowDBNull = false
            Me.columnCodigoProveedor.MaxLength = 25
            Me.columnParam1.MaxLength = 250
            Me.columnParam2.MaxLength = 250
            Me.columnParam3.MaxLength = 250
            Me.columnParam4.MaxLength = 250
            Me.columnParam5.MaxLength = 250
            Me.columnParam6.MaxLength = 250
            Me.columnParam7.MaxLength = 250
            Me.columnParam8.MaxLength = 250
            Me.columnParam9.MaxLength = 250
            Me.columnParam10.MaxLength = 250
            Me.columnTempObservacionesPreparacion.MaxLength = 2147483647
            Me.columnTempFormaPago.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAlbaranes_CompraRow() As Albaranes_CompraRow
            Return CType(Me.NewRow,Albaranes_CompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Albaranes_CompraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Albaranes_CompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Albaranes_CompraRowChangedEvent) Is Nothing) Then
                RaiseEvent Albaranes_CompraRowChanged(Me, New Albaranes_CompraRowChangeEvent(CType(e.Row,Albaranes_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Albaranes_CompraRowChangingEvent) Is Nothing) Then
                RaiseEvent Albaranes_CompraRowChanging(Me, New Albaranes_CompraRowChangeEvent(CType(e.Row,Albaranes_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Albaranes_CompraRowDeletedEvent) Is Nothing) Then
                RaiseEvent Albaranes_CompraRowDeleted(Me, New Albaranes_CompraRowChangeEvent(CType(e.Row,Albaranes_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Albaranes_CompraRowDeletingEvent) Is Nothing) Then
                RaiseEvent Albaranes_CompraRowDeleting(Me, New Albaranes_CompraRowChangeEvent(CType(e.Row,Albaranes_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAlbaranes_CompraRow(ByVal row As Albaranes_CompraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AlbaranesCompraDS = New AlbaranesCompraDS()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Albaranes_CompraDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Albaranes_Compra_LineasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDAlbaranCompraLinea As Global.System.Data.DataColumn
        
        Private columnAlbaranCompraID As Global.System.Data.DataColumn
        
        Private columnArticuloID As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto As Global.System.Data.DataColumn
        
        Private columnOrdenCompraLineaID As Global.System.Data.DataColumn
        
        Private columnTempNeto As Global.System.Data.DataColumn
        
        Private columnTempPendiente As Global.System.Data.DataColumn
        
        Private columnTempIDAlbaranCompraLinea As Global.System.Data.DataColumn
        
        Private columnTempValida As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia As Global.System.Data.DataColumn
        
        Private columnTempStock As Global.System.Data.DataColumn
        
        Private columnIVAID As Global.System.Data.DataColumn
        
        Private columnTempCodigo As Global.System.Data.DataColumn
        
        Private columnTempFechaAlta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Albaranes_Compra_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDAlbaranCompraLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAlbaranCompraLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlbaranCompraIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranCompraID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticuloIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticuloID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdenCompraLineaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenCompraLineaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPendiente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDAlbaranCompraLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDAlbaranCompraLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempValidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempValida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecargoEquivalenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFechaAlta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Albaranes_Compra_LineasRow
            Get
                Return CType(Me.Rows(index),Albaranes_Compra_LineasRow)
            End Get
        End Property
        
        Public Event Albaranes_Compra_LineasRowChanging As Albaranes_Compra_LineasRowChangeEventHandler
        
        Public Event Albaranes_Compra_LineasRowChanged As Albaranes_Compra_LineasRowChangeEventHandler
        
        Public Event Albaranes_Compra_LineasRowDeleting As Albaranes_Compra_LineasRowChangeEventHandler
        
        Public Event Albaranes_Compra_LineasRowDeleted As Albaranes_Compra_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAlbaranes_Compra_LineasRow(ByVal row As Albaranes_Compra_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAlbaranes_Compra_LineasRow(ByVal parentAlbaranes_CompraRowByFK_Albaranes_Compra_Lineas_Albaranes_Compra As Albaranes_CompraRow, ByVal ArticuloID As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal OrdenCompraLineaID As Integer, ByVal TempNeto As Decimal, ByVal TempPendiente As Decimal, ByVal TempIDAlbaranCompraLinea As Integer, ByVal TempValida As Boolean, ByVal RecargoEquivalencia As Boolean, ByVal TempStock As Decimal, ByVal IVAID As Integer, ByVal TempCodigo As String, ByVal TempFechaAlta As Date) As Albaranes_Compra_LineasRow
            Dim rowAlbaranes_Compra_LineasRow As Albaranes_Compra_LineasRow = CType(Me.NewRow,Albaranes_Compra_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentAlbaranes_CompraRowByFK_Albaranes_Compra_Lineas_Albaranes_Compra(0), ArticuloID, Descripcion, Cantidad, Precio, Dto, OrdenCompraLineaID, TempNeto, TempPendiente, TempIDAlbaranCompraLinea, TempValida, RecargoEquivalencia, TempStock, IVAID, TempCodigo, TempFechaAlta}
            rowAlbaranes_Compra_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlbaranes_Compra_LineasRow)
            Return rowAlbaranes_Compra_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDAlbaranCompraLinea(ByVal IDAlbaranCompraLinea As Integer) As Albaranes_Compra_LineasRow
            Return CType(Me.Rows.Find(New Object() {IDAlbaranCompraLinea}),Albaranes_Compra_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Albaranes_Compra_LineasDataTable = CType(MyBase.Clone,Albaranes_Compra_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Albaranes_Compra_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDAlbaranCompraLinea = MyBase.Columns("IDAlbaranCompraLinea")
            Me.columnAlbaranCompraID = MyBase.Columns("AlbaranCompraID")
            Me.columnArticuloID = MyBase.Columns("ArticuloID")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnOrdenCompraLineaID = MyBase.Columns("OrdenCompraLineaID")
            Me.columnTempNeto = MyBase.Columns("TempNeto")
            Me.columnTempPendiente = MyBase.Columns("TempPendiente")
            Me.columnTempIDAlbaranCompraLinea = MyBase.Columns("TempIDAlbaranCompraLinea")
            Me.columnTempValida = MyBase.Columns("TempValida")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnTempStock = MyBase.Columns("TempStock")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnTempCodigo = MyBase.Columns("TempCodigo")
            Me.columnTempFechaAlta = MyBase.Columns("TempFechaAlta")
        End Sub
        
    End Class
    
End Class
