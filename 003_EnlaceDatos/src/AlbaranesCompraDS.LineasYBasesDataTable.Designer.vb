Option Strict Off
Option Explicit On

Partial Public Class AlbaranesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas
    
    Partial Public Class Albaranes_Compra_LineasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDAlbaranCompraLinea = New Global.System.Data.DataColumn("IDAlbaranCompraLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAlbaranCompraLinea)
            Me.columnAlbaranCompraID = New Global.System.Data.DataColumn("AlbaranCompraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranCompraID)
            Me.columnArticuloID = New Global.System.Data.DataColumn("ArticuloID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloID)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnOrdenCompraLineaID = New Global.System.Data.DataColumn("OrdenCompraLineaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenCompraLineaID)
            Me.columnTempNeto = New Global.System.Data.DataColumn("TempNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNeto)
            Me.columnTempPendiente = New Global.System.Data.DataColumn("TempPendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPendiente)
            Me.columnTempIDAlbaranCompraLinea = New Global.System.Data.DataColumn("TempIDAlbaranCompraLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDAlbaranCompraLinea)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempValida)
            Me.columnRecargoEquivalencia = New Global.System.Data.DataColumn("RecargoEquivalencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnTempStock = New Global.System.Data.DataColumn("TempStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempStock)
            Me.columnIVAID = New Global.System.Data.DataColumn("IVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVAID)
            Me.columnTempCodigo = New Global.System.Data.DataColumn("TempCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodigo)
            Me.columnTempFechaAlta = New Global.System.Data.DataColumn("TempFechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFechaAlta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDAlbaranCompraLinea}, true))
            Me.columnIDAlbaranCompraLinea.AutoIncrement = true
            Me.columnIDAlbaranCompraLinea.AutoIncrementSeed = -1
            Me.columnIDAlbaranCompraLinea.AutoIncrementStep = -1
            Me.columnIDAlbaranCompraLinea.AllowDBNull = false
            Me.columnIDAlbaranCompraLinea.ReadOnly = true
            Me.columnIDAlbaranCompraLinea.Unique = true
            Me.columnAlbaranCompraID.AllowDBNull = false
            Me.columnArticuloID.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 2000
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnTempValida.DefaultValue = false
            Me.columnRecargoEquivalencia.AllowDBNull = false
            Me.columnIVAID.AllowDBNull = false
            Me.columnTempCodigo.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAlbaranes_Compra_LineasRow() As Albaranes_Compra_LineasRow
            Return CType(Me.NewRow,Albaranes_Compra_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Albaranes_Compra_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Albaranes_Compra_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Albaranes_Compra_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent Albaranes_Compra_LineasRowChanged(Me, New Albaranes_Compra_LineasRowChangeEvent(CType(e.Row,Albaranes_Compra_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Albaranes_Compra_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent Albaranes_Compra_LineasRowChanging(Me, New Albaranes_Compra_LineasRowChangeEvent(CType(e.Row,Albaranes_Compra_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Albaranes_Compra_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent Albaranes_Compra_LineasRowDeleted(Me, New Albaranes_Compra_LineasRowChangeEvent(CType(e.Row,Albaranes_Compra_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Albaranes_Compra_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent Albaranes_Compra_LineasRowDeleting(Me, New Albaranes_Compra_LineasRowChangeEvent(CType(e.Row,Albaranes_Compra_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAlbaranes_Compra_LineasRow(ByVal row As Albaranes_Compra_LineasRow)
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
            attribute2.FixedValue = "Albaranes_Compra_LineasDataTable"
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
    Public Class Bases_ImponiblesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDBaseImponible As Global.System.Data.DataColumn
        
        Private columnAlbaranCompraID As Global.System.Data.DataColumn
        
        Private columnIVAID As Global.System.Data.DataColumn
        
        Private columnBaseImponible As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia As Global.System.Data.DataColumn
        
        Private columnImporteIVA As Global.System.Data.DataColumn
        
        Private columnImporteRecargo As Global.System.Data.DataColumn
        
        Private columnTieneRecargo As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property AlbaranCompraIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranCompraID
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
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        Public Overloads Function AddBases_ImponiblesRow(ByVal parentAlbaranes_CompraRowByFK_Albaranes_Compra_Bases_Imponibles As Albaranes_CompraRow, ByVal IVAID As Integer, ByVal BaseImponible As Decimal, ByVal IVA As Decimal, ByVal RecargoEquivalencia As Decimal, ByVal ImporteIVA As Decimal, ByVal ImporteRecargo As Decimal, ByVal TieneRecargo As Boolean) As Bases_ImponiblesRow
            Dim rowBases_ImponiblesRow As Bases_ImponiblesRow = CType(Me.NewRow,Bases_ImponiblesRow)
            rowBases_ImponiblesRow.ItemArray = New Object() {Nothing, parentAlbaranes_CompraRowByFK_Albaranes_Compra_Bases_Imponibles(0), IVAID, BaseImponible, IVA, RecargoEquivalencia, ImporteIVA, ImporteRecargo, TieneRecargo}
            Me.Rows.Add(rowBases_ImponiblesRow)
            Return rowBases_ImponiblesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDBaseImponible(ByVal IDBaseImponible As Integer) As Bases_ImponiblesRow
            Return CType(Me.Rows.Find(New Object() {IDBaseImponible}),Bases_ImponiblesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Bases_ImponiblesDataTable = CType(MyBase.Clone,Bases_ImponiblesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Bases_ImponiblesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDBaseImponible = MyBase.Columns("IDBaseImponible")
            Me.columnAlbaranCompraID = MyBase.Columns("AlbaranCompraID")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnBaseImponible = MyBase.Columns("BaseImponible")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnImporteIVA = MyBase.Columns("ImporteIVA")
            Me.columnImporteRecargo = MyBase.Columns("ImporteRecargo")
            Me.columnTieneRecargo = MyBase.Columns("TieneRecargo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDBaseImponible = New Global.System.Data.DataColumn("IDBaseImponible", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDBaseImponible)
            Me.columnAlbaranCompraID = New Global.System.Data.DataColumn("AlbaranCompraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranCompraID)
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
            Me.columnAlbaranCompraID.Caption = "PedidoID"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBases_ImponiblesRow() As Bases_ImponiblesRow
            Return CType(Me.NewRow,Bases_ImponiblesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Bases_ImponiblesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Bases_ImponiblesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Bases_ImponiblesRowChangedEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowChanged(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Bases_ImponiblesRowChangingEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowChanging(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Bases_ImponiblesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowDeleted(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Bases_ImponiblesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowDeleting(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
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
            attribute2.FixedValue = "Bases_ImponiblesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Albaranes_CompraRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlbaranes_Compra As Albaranes_CompraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranes_Compra = CType(Me.Table,Albaranes_CompraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAlbaranCompra() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Compra.IDAlbaranCompraColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra.IDAlbaranCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableAlbaranes_Compra.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Compra.ProveedorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaAlta() As Date
            Get
                Return CType(Me(Me.tableAlbaranes_Compra.FechaAltaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra.FechaAltaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
