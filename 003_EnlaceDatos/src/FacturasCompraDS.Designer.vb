Option Strict Off
Option Explicit On

Partial Public Class FacturasCompraDS
    Inherits Global.System.Data.DataSet
    Implements IReglas
    Implements IMantenimiento
    
    Partial Public Class Facturas_CompraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event Facturas_CompraRowChanged As Facturas_CompraRowChangeEventHandler
        
        Public Event Facturas_CompraRowDeleting As Facturas_CompraRowChangeEventHandler
        
        Public Event Facturas_CompraRowDeleted As Facturas_CompraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFacturas_CompraRow(ByVal row As Facturas_CompraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFacturas_CompraRow( _
                    ByVal Codigo As String,  _
                    ByVal ProveedorID As Integer,  _
                    ByVal Fecha As Date,  _
                    ByVal RazonSocial As String,  _
                    ByVal NombreComercial As String,  _
                    ByVal Direccion As String,  _
                    ByVal CodPostal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Pais As String,  _
                    ByVal CIF As String,  _
                    ByVal FormaPagoID As Integer,  _
                    ByVal VariacionFinancieraID As Integer,  _
                    ByVal ImporteVariacionF As Decimal,  _
                    ByVal PorcVariacionF As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal BaseRetencion As Decimal,  _
                    ByVal Retencion As Decimal,  _
                    ByVal CodigoProveedor As String,  _
                    ByVal TempImporteTotal As Decimal,  _
                    ByVal TempImporteNeto As Decimal,  _
                    ByVal TempPortes As Decimal,  _
                    ByVal TempIDFacturaCompra As Integer,  _
                    ByVal TempImporteVariacion As Decimal,  _
                    ByVal TempCuota As Decimal,  _
                    ByVal ImporteSOLO_LISTADO As Decimal,  _
                    ByVal Param1 As String,  _
                    ByVal Param2 As String,  _
                    ByVal Param3 As String,  _
                    ByVal Param4 As String,  _
                    ByVal Param5 As String,  _
                    ByVal Param6 As String,  _
                    ByVal Param7 As String,  _
                    ByVal Param8 As String,  _
                    ByVal Param9 As String,  _
                    ByVal Param10 As String,  _
                    ByVal TempFormaPago As String) As Facturas_CompraRow
            Dim rowFacturas_CompraRow As Facturas_CompraRow = CType(Me.NewRow,Facturas_CompraRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, ProveedorID, Fecha, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, CIF, FormaPagoID, VariacionFinancieraID, ImporteVariacionF, PorcVariacionF, Observaciones, BaseRetencion, Retencion, CodigoProveedor, TempImporteTotal, TempImporteNeto, TempPortes, TempIDFacturaCompra, TempImporteVariacion, TempCuota, ImporteSOLO_LISTADO, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, TempFormaPago}
            rowFacturas_CompraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturas_CompraRow)
            Return rowFacturas_CompraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDFacturaCompra(ByVal IDFacturaCompra As Integer) As Facturas_CompraRow
            Return CType(Me.Rows.Find(New Object() {IDFacturaCompra}),Facturas_CompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Facturas_CompraDataTable = CType(MyBase.Clone,Facturas_CompraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Facturas_CompraDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDFacturaCompra = MyBase.Columns("IDFacturaCompra")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnProveedorID = MyBase.Columns("ProveedorID")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnRazonSocial = MyBase.Columns("RazonSocial")
            Me.columnNombreComercial = MyBase.Columns("NombreComercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnFormaPagoID = MyBase.Columns("FormaPagoID")
            Me.columnVariacionFinancieraID = MyBase.Columns("VariacionFinancieraID")
            Me.columnImporteVariacionF = MyBase.Columns("ImporteVariacionF")
            Me.columnPorcVariacionF = MyBase.Columns("PorcVariacionF")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnBaseRetencion = MyBase.Columns("BaseRetencion")
            Me.columnRetencion = MyBase.Columns("Retencion")
            Me.columnCodigoProveedor = MyBase.Columns("CodigoProveedor")
            Me.columnTempImporteTotal = MyBase.Columns("TempImporteTotal")
            Me.columnTempImporteNeto = MyBase.Columns("TempImporteNeto")
            Me.columnTempPortes = MyBase.Columns("TempPortes")
            Me.columnTempIDFacturaCompra = MyBase.Columns("TempIDFacturaCompra")
            Me.columnTempImporteVariacion = MyBase.Columns("TempImporteVariacion")
            Me.columnTempCuota = MyBase.Columns("TempCuota")
            Me.columnImporteSOLO_LISTADO = MyBase.Columns("ImporteSOLO_LISTADO")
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
            Me.columnTempFormaPago = MyBase.Columns("TempFormaPago")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDFacturaCompra = New Global.System.Data.DataColumn("IDFacturaCompra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFacturaCompra)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnProveedorID = New Global.System.Data.DataColumn("ProveedorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedorID)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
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
            Me.columnFormaPagoID = New Global.System.Data.DataColumn("FormaPagoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoID)
            Me.columnVariacionFinancieraID = New Global.System.Data.DataColumn("VariacionFinancieraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariacionFinancieraID)
            Me.columnImporteVariacionF = New Global.System.Data.DataColumn("ImporteVariacionF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVariacionF)
            Me.columnPorcVariacionF = New Global.System.Data.DataColumn("PorcVariacionF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcVariacionF)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnBaseRetencion = New Global.System.Data.DataColumn("BaseRetencion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseRetencion)
            Me.columnRetencion = New Global.System.Data.DataColumn("Retencion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencion)
            Me.columnCodigoProveedor = New Global.System.Data.DataColumn("CodigoProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProveedor)
            Me.columnTempImporteTotal = New Global.System.Data.DataColumn("TempImporteTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteTotal)
            Me.columnTempImporteNeto = New Global.System.Data.DataColumn("TempImporteNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteNeto)
            Me.columnTempPortes = New Global.System.Data.DataColumn("TempPortes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPortes)
            Me.columnTempIDFacturaCompra = New Global.System.Data.DataColumn("TempIDFacturaCompra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDFacturaCompra)
            Me.columnTempImporteVariacion = New Global.System.Data.DataColumn("TempImporteVariacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteVariacion)
            Me.columnTempCuota = New Global.System.Data.DataColumn("TempCuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCuota)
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
            Me.columnTempFormaPago = New Global.System.Data.DataColumn("TempFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaPago)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDFacturaCompra}, true))
            Me.columnIDFacturaCompra.AutoIncrement = true
            Me.columnIDFacturaCompra.AutoIncrementSeed = -1
            Me.columnIDFacturaCompra.AutoIncrementStep = -1
            Me.columnIDFacturaCompra.AllowDBNull = false
            Me.columnIDFacturaCompra.ReadOnly = true
            Me.columnIDFacturaCompra.Unique = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.MaxLength = 25
            Me.columnProveedorID.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnRazonSocial.MaxLength = 150
            Me.columnNombreComercial.MaxLength = 150
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnCIF.MaxLength = 25
            Me.columnFormaPagoID.AllowDBNull = false
            Me.columnVariacionFinancieraID.AllowDBNull = false
            Me.columnPorcVariacionF.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnCodigoProveedor.AllowDBNull = false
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
            Me.columnTempFormaPago.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFacturas_CompraRow() As Facturas_CompraRow
            Return CType(Me.NewRow,Facturas_CompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Facturas_CompraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Facturas_CompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Facturas_CompraRowChangedEvent) Is Nothing) Then
                RaiseEvent Facturas_CompraRowChanged(Me, New Facturas_CompraRowChangeEvent(CType(e.Row,Facturas_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Facturas_CompraRowChangingEvent) Is Nothing) Then
                RaiseEvent Facturas_CompraRowChanging(Me, New Facturas_CompraRowChangeEvent(CType(e.Row,Facturas_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Facturas_CompraRowDeletedEvent) Is Nothing) Then
                RaiseEvent Facturas_CompraRowDeleted(Me, New Facturas_CompraRowChangeEvent(CType(e.Row,Facturas_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Facturas_CompraRowDeletingEvent) Is Nothing) Then
                RaiseEvent Facturas_CompraRowDeleting(Me, New Facturas_CompraRowChangeEvent(CType(e.Row,Facturas_CompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFacturas_CompraRow(ByVal row As Facturas_CompraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As FacturasCompraDS = New FacturasCompraDS
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Facturas_CompraDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Bases_ImponiblesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDBaseImponible As Global.System.Data.DataColumn
        
        Private columnFacturaCompraID As Global.System.Data.DataColumn
        
        Private columnIVAID As Global.System.Data.DataColumn
        
        Private columnBaseImponible As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia As Global.System.Data.DataColumn
        
        Private columnImporteIVA As Global.System.Data.DataColumn
        
        Private columnImporteRecargo As Global.System.Data.DataColumn
        
        Private columnTieneRecargo As Global.System.Data.DataColumn
        
        Private columnTempFecha As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bases_Imponibles"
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
        Public ReadOnly Property IDBaseImponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDBaseImponible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FacturaCompraIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturaCompraID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaseImponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseImponible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecargoEquivalenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteRecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteRecargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TieneRecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneRecargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFecha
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Bases_ImponiblesRow
            Get
                Return CType(Me.Rows(index),Bases_ImponiblesRow)
            End Get
        End Property
        
        Public Event Bases_ImponiblesRowChanging As Bases_ImponiblesRowChangeEventHandler
        
        Public Event Bases_ImponiblesRowChanged As Bases_ImponiblesRowChangeEventHandler
        
        Public Event Bases_ImponiblesRowDeleting As Bases_ImponiblesRowChangeEventHandler
        
        Public Event Bases_ImponiblesRowDeleted As Bases_ImponiblesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBases_ImponiblesRow(ByVal parentFacturas_CompraRowByFK_Facturas_Compra_Bases_Imponibles As Facturas_CompraRow, ByVal IVAID As Integer, ByVal BaseImponible As Decimal, ByVal IVA As Decimal, ByVal RecargoEquivalencia As Decimal, ByVal ImporteIVA As Decimal, ByVal ImporteRecargo As Decimal, ByVal TieneRecargo As Boolean, ByVal TempFecha As Date) As Bases_ImponiblesRow
            Dim rowBases_ImponiblesRow As Bases_ImponiblesRow = CType(Me.NewRow,Bases_ImponiblesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CType(parentFacturas_CompraRowByFK_Facturas_Compra_Bases_Imponibles(0),Object), IVAID, BaseImponible, IVA, RecargoEquivalencia, ImporteIVA, ImporteRecargo, TieneRecargo, TempFecha}
            rowBases_ImponiblesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBases_ImponiblesRow)
            Return rowBases_ImponiblesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDBaseImponible(ByVal IDBaseImponible As Integer) As Bases_ImponiblesRow
            Return CType(Me.Rows.Find(New Object() {IDBaseImponible}),Bases_ImponiblesRow)
        End Function
        
    End Class
    
End Class
