Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tArticulosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDArticulo As Global.System.Data.DataColumn
        
        Private columnCodArticulo As Global.System.Data.DataColumn
        
        Private columnSubfamiliaID As Global.System.Data.DataColumn
        
        Private columnCodigoAlfa As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnPrecioVenta As Global.System.Data.DataColumn
        
        Private columnUnidadPrecio As Global.System.Data.DataColumn
        
        Private columnPrecioCosto As Global.System.Data.DataColumn
        
        Private columnPrecioMedioP As Global.System.Data.DataColumn
        
        Private columnPrecioUltimaCompra As Global.System.Data.DataColumn
        
        Private columnCodigoEan As Global.System.Data.DataColumn
        
        Private columnTrazabilidad As Global.System.Data.DataColumn
        
        Private columnNormalizado As Global.System.Data.DataColumn
        
        Private columnLoteProveedor As Global.System.Data.DataColumn
        
        Private columnSuministradoCajas As Global.System.Data.DataColumn
        
        Private columnUnidadesCaja As Global.System.Data.DataColumn
        
        Private columnPlazoReposicion As Global.System.Data.DataColumn
        
        Private columnCompuesto As Global.System.Data.DataColumn
        
        Private columnUnidadMedidaID As Global.System.Data.DataColumn
        
        Private columnProveedorDefectoID As Global.System.Data.DataColumn
        
        Private columnIvaID As Global.System.Data.DataColumn
        
        Private columnDimension As Global.System.Data.DataColumn
        
        Private columnCaducidad As Global.System.Data.DataColumn
        
        Private columnIngredientes As Global.System.Data.DataColumn
        
        Private columnClienteID As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnActualizaPrecioCosto As Global.System.Data.DataColumn
        
        Private columnTempCodSubFamilia As Global.System.Data.DataColumn
        
        Private columnTempCodFamilia As Global.System.Data.DataColumn
        
        Private columnTempIVA As Global.System.Data.DataColumn
        
        Private columnTempRazonSocial As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tArticulos"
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
        Public ReadOnly Property IDArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubfamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoAlfaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAlfa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioMedioPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioMedioP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioUltimaCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioUltimaCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoEanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoEan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrazabilidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NormalizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalizado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoteProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoteProveedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuministradoCajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuministradoCajas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadesCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadesCaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlazoReposicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlazoReposicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompuesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadMedidaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadMedidaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProveedorDefectoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedorDefectoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IvaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DimensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDimension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngredientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredientes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActualizaPrecioCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualizaPrecioCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodSubFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempRazonSocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempRazonSocial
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tArticulosRow
            Get
                Return CType(Me.Rows(index),tArticulosRow)
            End Get
        End Property
        
        Public Event tArticulosRowChanging As tArticulosRowChangeEventHandler
        
        Public Event tArticulosRowChanged As tArticulosRowChangeEventHandler
        
        Public Event tArticulosRowDeleting As tArticulosRowChangeEventHandler
        
        Public Event tArticulosRowDeleted As tArticulosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtArticulosRow(ByVal row As tArticulosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtArticulosRow( _
                    ByVal CodArticulo As String,  _
                    ByVal SubfamiliaID As Integer,  _
                    ByVal CodigoAlfa As String,  _
                    ByVal Descripcion As String,  _
                    ByVal PrecioVenta As Decimal,  _
                    ByVal UnidadPrecio As Decimal,  _
                    ByVal PrecioCosto As Decimal,  _
                    ByVal PrecioMedioP As Decimal,  _
                    ByVal PrecioUltimaCompra As Decimal,  _
                    ByVal CodigoEan As String,  _
                    ByVal Trazabilidad As Boolean,  _
                    ByVal Normalizado As Boolean,  _
                    ByVal LoteProveedor As Boolean,  _
                    ByVal SuministradoCajas As Boolean,  _
                    ByVal UnidadesCaja As Decimal,  _
                    ByVal PlazoReposicion As Integer,  _
                    ByVal Compuesto As Boolean,  _
                    ByVal UnidadMedidaID As Integer,  _
                    ByVal ProveedorDefectoID As Integer,  _
                    ByVal IvaID As Integer,  _
                    ByVal Dimension As Decimal,  _
                    ByVal Caducidad As Integer,  _
                    ByVal Ingredientes As String,  _
                    ByVal ClienteID As Integer,  _
                    ByVal Observaciones As String,  _
                    ByVal ActualizaPrecioCosto As Boolean,  _
                    ByVal TempCodSubFamilia As String,  _
                    ByVal TempCodFamilia As Integer,  _
                    ByVal TempIVA As Integer,  _
                    ByVal TempRazonSocial As String) As tArticulosRow
            Dim rowtArticulosRow As tArticulosRow = CType(Me.NewRow,tArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodArticulo, SubfamiliaID, CodigoAlfa, Descripcion, PrecioVenta, UnidadPrecio, PrecioCosto, PrecioMedioP, PrecioUltimaCompra, CodigoEan, Trazabilidad, Normalizado, LoteProveedor, SuministradoCajas, UnidadesCaja, PlazoReposicion, Compuesto, UnidadMedidaID, ProveedorDefectoID, IvaID, Dimension, Caducidad, Ingredientes, ClienteID, Observaciones, ActualizaPrecioCosto, TempCodSubFamilia, TempCodFamilia, TempIVA, TempRazonSocial}
            rowtArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtArticulosRow)
            Return rowtArticulosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDArticulo(ByVal IDArticulo As Integer) As tArticulosRow
            Return CType(Me.Rows.Find(New Object() {IDArticulo}),tArticulosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tArticulosDataTable = CType(MyBase.Clone,tArticulosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tArticulosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDArticulo = MyBase.Columns("IDArticulo")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnSubfamiliaID = MyBase.Columns("SubfamiliaID")
            Me.columnCodigoAlfa = MyBase.Columns("CodigoAlfa")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPrecioVenta = MyBase.Columns("PrecioVenta")
            Me.columnUnidadPrecio = MyBase.Columns("UnidadPrecio")
            Me.columnPrecioCosto = MyBase.Columns("PrecioCosto")
            Me.columnPrecioMedioP = MyBase.Columns("PrecioMedioP")
            Me.columnPrecioUltimaCompra = MyBase.Columns("PrecioUltimaCompra")
            Me.columnCodigoEan = MyBase.Columns("CodigoEan")
            Me.columnTrazabilidad = MyBase.Columns("Trazabilidad")
            Me.columnNormalizado = MyBase.Columns("Normalizado")
            Me.columnLoteProveedor = MyBase.Columns("LoteProveedor")
            Me.columnSuministradoCajas = MyBase.Columns("SuministradoCajas")
            Me.columnUnidadesCaja = MyBase.Columns("UnidadesCaja")
            Me.columnPlazoReposicion = MyBase.Columns("PlazoReposicion")
            Me.columnCompuesto = MyBase.Columns("Compuesto")
            Me.columnUnidadMedidaID = MyBase.Columns("UnidadMedidaID")
            Me.columnProveedorDefectoID = MyBase.Columns("ProveedorDefectoID")
            Me.columnIvaID = MyBase.Columns("IvaID")
            Me.columnDimension = MyBase.Columns("Dimension")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnIngredientes = MyBase.Columns("Ingredientes")
            Me.columnClienteID = MyBase.Columns("ClienteID")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnActualizaPrecioCosto = MyBase.Columns("ActualizaPrecioCosto")
            Me.columnTempCodSubFamilia = MyBase.Columns("TempCodSubFamilia")
            Me.columnTempCodFamilia = MyBase.Columns("TempCodFamilia")
            Me.columnTempIVA = MyBase.Columns("TempIVA")
            Me.columnTempRazonSocial = MyBase.Columns("TempRazonSocial")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDArticulo = New Global.System.Data.DataColumn("IDArticulo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDArticulo)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCodArticulo)
            Me.columnSubfamiliaID = New Global.System.Data.DataColumn("SubfamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSubfamiliaID)
            Me.columnCodigoAlfa = New Global.System.Data.DataColumn("CodigoAlfa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCodigoAlfa)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDescripcion)
            Me.columnPrecioVenta = New Global.System.Data.DataColumn("PrecioVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrecioVenta)
            Me.columnUnidadPrecio = New Global.System.Data.DataColumn("UnidadPrecio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUnidadPrecio)
            Me.columnPrecioCosto = New Global.System.Data.DataColumn("PrecioCosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrecioCosto)
            Me.columnPrecioMedioP = New Global.System.Data.DataColumn("PrecioMedioP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrecioMedioP)
            Me.columnPrecioUltimaCompra = New Global.System.Data.DataColumn("PrecioUltimaCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrecioUltimaCompra)
            Me.columnCodigoEan = New Global.System.Data.DataColumn("CodigoEan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCodigoEan)
            Me.columnTrazabilidad = New Global.System.Data.DataColumn("Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrazabilidad)
            Me.columnNormalizado = New Global.System.Data.DataColumn("Normalizado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNormalizado)
            Me.columnLoteProveedor = New Global.System.Data.DataColumn("LoteProveedor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLoteProveedor)
            Me.columnSuministradoCajas = New Global.System.Data.DataColumn("SuministradoCajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSuministradoCajas)
            Me.columnUnidadesCaja = New Global.System.Data.DataColumn("UnidadesCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUnidadesCaja)
            Me.columnPlazoReposicion = New Global.System.Data.DataColumn("PlazoReposicion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPlazoReposicion)
            Me.columnCompuesto = New Global.System.Data.DataColumn("Compuesto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCompuesto)
            Me.columnUnidadMedidaID = New Global.System.Data.DataColumn("UnidadMedidaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUnidadMedidaID)
            Me.columnProveedorDefectoID = New Global.System.Data.DataColumn("ProveedorDefectoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProveedorDefectoID)
            Me.columnIvaID = New Global.System.Data.DataColumn("IvaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIvaID)
            Me.columnDimension = New Global.System.Data.DataColumn("Dimension", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDimension)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCaducidad)
            Me.columnIngredientes = New Global.System.Data.DataColumn("Ingredientes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIngredientes)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnClienteID)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnObservaciones)
            Me.columnActualizaPrecioCosto = New Global.System.Data.DataColumn("ActualizaPrecioCosto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnActualizaPrecioCosto)
            Me.columnTempCodSubFamilia = New Global.System.Data.DataColumn("TempCodSubFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempCodSubFamilia)
            Me.columnTempCodFamilia = New Global.System.Data.DataColumn("TempCodFamilia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempCodFamilia)
            Me.columnTempIVA = New Global.System.Data.DataColumn("TempIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempIVA)
            Me.columnTempRazonSocial = New Global.System.Data.DataColumn("TempRazonSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempRazonSocial)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDArticulo}, true))
            Me.columnIDArticulo.AutoIncrement = true
            Me.columnIDArticulo.AllowDBNull = false
            Me.columnIDArticulo.ReadOnly = true
            Me.columnIDArticulo.Unique = true
            Me.columnCodArticulo.MaxLength = 15
            Me.columnSubfamiliaID.AllowDBNull = false
            Me.columnCodigoAlfa.MaxLength = 30
            Me.columnDescripcion.MaxLength = 250
            Me.columnCodigoEan.MaxLength = 15
            Me.columnIvaID.AllowDBNull = false
            Me.columnIngredientes.MaxLength = 2000
            Me.columnObservaciones.MaxLength = 2000
            Me.columnTempCodSubFamilia.AllowDBNull = false
            Me.columnTempCodSubFamilia.MaxLength = 5
            Me.columnTempCodFamilia.AllowDBNull = false
            Me.columnTempIVA.AllowDBNull = false
            Me.columnTempRazonSocial.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtArticulosRow() As tArticulosRow
            Return CType(Me.NewRow,tArticulosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tArticulosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tArticulosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tArticulosRowChangedEvent) Is Nothing) Then
                RaiseEvent tArticulosRowChanged(Me, New tArticulosRowChangeEvent(CType(e.Row,tArticulosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tArticulosRowChangingEvent) Is Nothing) Then
                RaiseEvent tArticulosRowChanging(Me, New tArticulosRowChangeEvent(CType(e.Row,tArticulosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tArticulosRowDeletedEvent) Is Nothing) Then
                RaiseEvent tArticulosRowDeleted(Me, New tArticulosRowChangeEvent(CType(e.Row,tArticulosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tArticulosRowDeletingEvent) Is Nothing) Then
                RaiseEvent tArticulosRowDeleting(Me, New tArticulosRowChangeEvent(CType(e.Row,tArticulosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetArticulosRow(ByVal row As tArticulosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TraspasoSolriRenDS = New TraspasoSolriRenDS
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
            attribute2.FixedValue = "tArticulosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
