Option Strict Off
Option Explicit On

Partial Public Class OrdenesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    Partial Public Class Ordenes_Compra_LineasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDOrdenCompraLinea = Me.Columns("IDOrdenCompraLinea")
            Me.columnOrdenCompraID = Me.Columns("OrdenCompraID")
            Me.columnArticuloID = Me.Columns("ArticuloID")
            Me.columnDescripcion = Me.Columns("Descripcion")
            Me.columnCantidad = Me.Columns("Cantidad")
            Me.columnPrecio = Me.Columns("Precio")
            Me.columnDto = Me.Columns("Dto")
            Me.columnCumplimentada = Me.Columns("Cumplimentada")
            Me.columnFechaEntrega = Me.Columns("FechaEntrega")
            Me.columnTempNeto = Me.Columns("TempNeto")
            Me.columnTempCantidadServida = Me.Columns("TempCantidadServida")
            Me.columnTempOrdenCompra = Me.Columns("TempOrdenCompra")
            Me.columnTempValida = Me.Columns("TempValida")
            Me.columnRecargoEquivalencia = Me.Columns("RecargoEquivalencia")
            Me.columnTempProveedor = Me.Columns("TempProveedor")
            Me.columnIVAID = Me.Columns("IVAID")
            Me.columnTempCodigo = Me.Columns("TempCodigo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDOrdenCompraLinea = New Global.System.Data.DataColumn("IDOrdenCompraLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDOrdenCompraLinea)
            Me.columnOrdenCompraID = New Global.System.Data.DataColumn("OrdenCompraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOrdenCompraID)
            Me.columnArticuloID = New Global.System.Data.DataColumn("ArticuloID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnArticuloID)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDescripcion)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCantidad)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDto)
            Me.columnCumplimentada = New Global.System.Data.DataColumn("Cumplimentada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCumplimentada)
            Me.columnFechaEntrega = New Global.System.Data.DataColumn("FechaEntrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaEntrega)
            Me.columnTempNeto = New Global.System.Data.DataColumn("TempNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempNeto)
            Me.columnTempCantidadServida = New Global.System.Data.DataColumn("TempCantidadServida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempCantidadServida)
            Me.columnTempOrdenCompra = New Global.System.Data.DataColumn("TempOrdenCompra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempOrdenCompra)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempValida)
            Me.columnRecargoEquivalencia = New Global.System.Data.DataColumn("RecargoEquivalencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnTempProveedor = New Global.System.Data.DataColumn("TempProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempProveedor)
            Me.columnIVAID = New Global.System.Data.DataColumn("IVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIVAID)
            Me.columnTempCodigo = New Global.System.Data.DataColumn("TempCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempCodigo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDOrdenCompraLinea}, True))
            Me.columnIDOrdenCompraLinea.AutoIncrement = True
            Me.columnIDOrdenCompraLinea.AutoIncrementSeed = -1
            Me.columnIDOrdenCompraLinea.AutoIncrementStep = -1
            Me.columnIDOrdenCompraLinea.AllowDBNull = False
            Me.columnIDOrdenCompraLinea.ReadOnly = True
            Me.columnIDOrdenCompraLinea.Unique = True
            Me.columnOrdenCompraID.AllowDBNull = False
            Me.columnArticuloID.AllowDBNull = False
            Me.columnDescripcion.MaxLength = 2000
            Me.columnCantidad.AllowDBNull = False
            Me.columnPrecio.AllowDBNull = False
            Me.columnCumplimentada.AllowDBNull = False
            Me.columnFechaEntrega.AllowDBNull = False
            Me.columnTempValida.DefaultValue = CType(False, Boolean)
            Me.columnRecargoEquivalencia.AllowDBNull = False
            Me.columnIVAID.AllowDBNull = False
            Me.columnTempCodigo.MaxLength = 25
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewOrdenes_Compra_LineasRow() As Ordenes_Compra_LineasRow
            Return CType(Me.NewRow, Ordenes_Compra_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ordenes_Compra_LineasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ordenes_Compra_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ordenes_Compra_LineasRowChanged(Me, New Ordenes_Compra_LineasRowChangeEvent(CType(e.Row, Ordenes_Compra_LineasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ordenes_Compra_LineasRowChanging(Me, New Ordenes_Compra_LineasRowChangeEvent(CType(e.Row, Ordenes_Compra_LineasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ordenes_Compra_LineasRowDeleted(Me, New Ordenes_Compra_LineasRowChangeEvent(CType(e.Row, Ordenes_Compra_LineasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ordenes_Compra_LineasRowDeleting(Me, New Ordenes_Compra_LineasRowChangeEvent(CType(e.Row, Ordenes_Compra_LineasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveOrdenes_Compra_LineasRow(ByVal row As Ordenes_Compra_LineasRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OrdenesCompraDS = New OrdenesCompraDS()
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
            attribute2.FixedValue = "Ordenes_Compra_LineasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Bases_ImponiblesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDBaseImponible As Global.System.Data.DataColumn

        Private columnOrdenCompraID As Global.System.Data.DataColumn

        Private columnIVAID As Global.System.Data.DataColumn

        Private columnBaseImponible As Global.System.Data.DataColumn

        Private columnIVA As Global.System.Data.DataColumn

        Private columnRecargoEquivalencia As Global.System.Data.DataColumn

        Private columnImporteIVA As Global.System.Data.DataColumn

        Private columnImporteRecargo As Global.System.Data.DataColumn

        Private columnTieneRecargo As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bases_Imponibles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDBaseImponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDBaseImponible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OrdenCompraIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenCompraID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IVAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVAID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BaseImponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseImponible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RecargoEquivalenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteRecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteRecargo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TieneRecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneRecargo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Bases_ImponiblesRow
            Get
                Return CType(Me.Rows(index),Bases_ImponiblesRow)
            End Get
        End Property

        Public Event Bases_ImponiblesRowChanging As Bases_ImponiblesRowChangeEventHandler

        Public Event Bases_ImponiblesRowChanged As Bases_ImponiblesRowChangeEventHandler

        Public Event Bases_ImponiblesRowDeleting As Bases_ImponiblesRowChangeEventHandler

        Public Event Bases_ImponiblesRowDeleted As Bases_ImponiblesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddBases_ImponiblesRow(ByVal parentOrdenes_CompraRowByOrdenes_Compra_Bases_Imponibles As Ordenes_CompraRow, ByVal IVAID As Integer, ByVal BaseImponible As Decimal, ByVal IVA As Decimal, ByVal RecargoEquivalencia As Decimal, ByVal ImporteIVA As Decimal, ByVal ImporteRecargo As Decimal, ByVal TieneRecargo As Boolean) As Bases_ImponiblesRow
            Dim rowBases_ImponiblesRow As Bases_ImponiblesRow = CType(Me.NewRow, Bases_ImponiblesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            columnValuesArray(1) = parentOrdenes_CompraRowByOrdenes_Compra_Bases_Imponibles(0)
            columnValuesArray(2) = IVAID
            columnValuesArray(3) = BaseImponible
            columnValuesArray(4) = IVA
            columnValuesArray(5) = RecargoEquivalencia
            columnValuesArray(6) = ImporteIVA
            columnValuesArray(7) = ImporteRecargo
            columnValuesArray(8) = TieneRecargo
            rowBases_ImponiblesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBases_ImponiblesRow)
            Return rowBases_ImponiblesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDBaseImponible(ByVal IDBaseImponible As Integer) As Bases_ImponiblesRow
            Return CType(Me.Rows.Find(New  Object() {IDBaseImponible}),Bases_ImponiblesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Bases_ImponiblesDataTable = CType(MyBase.Clone,Bases_ImponiblesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Bases_ImponiblesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDBaseImponible = MyBase.Columns("IDBaseImponible")
            Me.columnOrdenCompraID = MyBase.Columns("OrdenCompraID")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnBaseImponible = MyBase.Columns("BaseImponible")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnImporteIVA = MyBase.Columns("ImporteIVA")
            Me.columnImporteRecargo = MyBase.Columns("ImporteRecargo")
            Me.columnTieneRecargo = MyBase.Columns("TieneRecargo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDBaseImponible = New Global.System.Data.DataColumn("IDBaseImponible", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDBaseImponible)
            Me.columnOrdenCompraID = New Global.System.Data.DataColumn("OrdenCompraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenCompraID)
            Me.columnIVAID = New Global.System.Data.DataColumn("IVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVAID)
            Me.columnBaseImponible = New Global.System.Data.DataColumn("BaseImponible", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseImponible)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnRecargoEquivalencia = New Global.System.Data.DataColumn("RecargoEquivalencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnImporteIVA = New Global.System.Data.DataColumn("ImporteIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIVA)
            Me.columnImporteRecargo = New Global.System.Data.DataColumn("ImporteRecargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRecargo)
            Me.columnTieneRecargo = New Global.System.Data.DataColumn("TieneRecargo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneRecargo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDBaseImponible}, true))
            Me.columnIDBaseImponible.AutoIncrement = true
            Me.columnIDBaseImponible.AutoIncrementSeed = -1
            Me.columnIDBaseImponible.AutoIncrementStep = -1
            Me.columnIDBaseImponible.AllowDBNull = false
            Me.columnIDBaseImponible.Unique = true
            Me.columnOrdenCompraID.Caption = "PedidoID"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewBases_ImponiblesRow() As Bases_ImponiblesRow
            Return CType(Me.NewRow,Bases_ImponiblesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Bases_ImponiblesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Bases_ImponiblesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Bases_ImponiblesRowChanged(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Bases_ImponiblesRowChanging(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Bases_ImponiblesRowDeleted(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Bases_ImponiblesRowDeleting(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OrdenesCompraDS = New OrdenesCompraDS()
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
            attribute2.FixedValue = "Bases_ImponiblesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Ordenes_CompraRow
        Inherits Global.System.Data.DataRow

        Private tableOrdenes_Compra As Ordenes_CompraDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdenes_Compra = CType(Me.Table,Ordenes_CompraDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDOrdenCompra() As Integer
            Get
                Return CType(Me(Me.tableOrdenes_Compra.IDOrdenCompraColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.IDOrdenCompraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableOrdenes_Compra.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.CodigoColumn) = value
            End Set
        End Property

    End Class

End Class
