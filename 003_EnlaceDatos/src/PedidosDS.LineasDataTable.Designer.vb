Partial Public Class PedidosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    Partial Public Class Pedidos_LineasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPedidos_LineasRow(ByVal parentPedidosRowByFK_pedidos_lineas_pedidos As PedidosRow, ByVal ArticuloID As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal Cumplimentada As Boolean, ByVal FechaEntrega As Date, ByVal TempCantidadServida As Decimal, ByVal TempNeto As Decimal, ByVal TempValida As Boolean, ByVal TempPedido As String, ByVal RecargoEquivalencia As Boolean, ByVal TempNombreComercial As String, ByVal TempAgente As String, ByVal TempFormaPago As String, ByVal IVAID As Integer, ByVal TempCodigo As String) As Pedidos_LineasRow
            Dim rowPedidos_LineasRow As Pedidos_LineasRow = CType(Me.NewRow, Pedidos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentPedidosRowByFK_pedidos_lineas_pedidos(0), ArticuloID, Descripcion, Cantidad, Precio, Dto, Cumplimentada, FechaEntrega, TempCantidadServida, TempNeto, TempValida, TempPedido, RecargoEquivalencia, TempNombreComercial, TempAgente, TempFormaPago, IVAID, TempCodigo}
            rowPedidos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPedidos_LineasRow)
            Return rowPedidos_LineasRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDPedidoLinea(ByVal IDPedidoLinea As Integer) As Pedidos_LineasRow
            Return CType(Me.Rows.Find(New Object() {IDPedidoLinea}), Pedidos_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Pedidos_LineasDataTable = CType(MyBase.Clone, Pedidos_LineasDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Pedidos_LineasDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDPedidoLinea = MyBase.Columns("IDPedidoLinea")
            Me.columnPedidoID = MyBase.Columns("PedidoID")
            Me.columnArticuloID = MyBase.Columns("ArticuloID")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnCumplimentada = MyBase.Columns("Cumplimentada")
            Me.columnFechaEntrega = MyBase.Columns("FechaEntrega")
            Me.columnTempCantidadServida = MyBase.Columns("TempCantidadServida")
            Me.columnTempNeto = MyBase.Columns("TempNeto")
            Me.columnTempValida = MyBase.Columns("TempValida")
            Me.columnTempPedido = MyBase.Columns("TempPedido")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnTempNombreComercial = MyBase.Columns("TempNombreComercial")
            Me.columnTempAgente = MyBase.Columns("TempAgente")
            Me.columnTempFormaPago = MyBase.Columns("TempFormaPago")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnTempCodigo = MyBase.Columns("TempCodigo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDPedidoLinea = New Global.System.Data.DataColumn("IDPedidoLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPedidoLinea)
            Me.columnPedidoID = New Global.System.Data.DataColumn("PedidoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoID)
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
            Me.columnCumplimentada = New Global.System.Data.DataColumn("Cumplimentada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCumplimentada)
            Me.columnFechaEntrega = New Global.System.Data.DataColumn("FechaEntrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEntrega)
            Me.columnTempCantidadServida = New Global.System.Data.DataColumn("TempCantidadServida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCantidadServida)
            Me.columnTempNeto = New Global.System.Data.DataColumn("TempNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNeto)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempValida)
            Me.columnTempPedido = New Global.System.Data.DataColumn("TempPedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPedido)
            Me.columnRecargoEquivalencia = New Global.System.Data.DataColumn("RecargoEquivalencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnTempNombreComercial = New Global.System.Data.DataColumn("TempNombreComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNombreComercial)
            Me.columnTempAgente = New Global.System.Data.DataColumn("TempAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAgente)
            Me.columnTempFormaPago = New Global.System.Data.DataColumn("TempFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaPago)
            Me.columnIVAID = New Global.System.Data.DataColumn("IVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVAID)
            Me.columnTempCodigo = New Global.System.Data.DataColumn("TempCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodigo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDPedidoLinea}, True))
            Me.columnIDPedidoLinea.AutoIncrement = True
            Me.columnIDPedidoLinea.AutoIncrementSeed = -1
            Me.columnIDPedidoLinea.AutoIncrementStep = -1
            Me.columnIDPedidoLinea.AllowDBNull = False
            Me.columnIDPedidoLinea.ReadOnly = True
            Me.columnIDPedidoLinea.Unique = True
            Me.columnPedidoID.AllowDBNull = False
            Me.columnArticuloID.AllowDBNull = False
            Me.columnDescripcion.MaxLength = 2000
            Me.columnCantidad.AllowDBNull = False
            Me.columnPrecio.AllowDBNull = False
            Me.columnCumplimentada.AllowDBNull = False
            Me.columnFechaEntrega.AllowDBNull = False
            Me.columnTempValida.DefaultValue = False
            Me.columnRecargoEquivalencia.AllowDBNull = False
            Me.columnIVAID.AllowDBNull = False
            Me.columnTempCodigo.MaxLength = 25
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewPedidos_LineasRow() As Pedidos_LineasRow
            Return CType(Me.NewRow, Pedidos_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Pedidos_LineasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Pedidos_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Pedidos_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent Pedidos_LineasRowChanged(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row, Pedidos_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Pedidos_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent Pedidos_LineasRowChanging(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row, Pedidos_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Pedidos_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent Pedidos_LineasRowDeleted(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row, Pedidos_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Pedidos_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent Pedidos_LineasRowDeleting(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row, Pedidos_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovePedidos_LineasRow(ByVal row As Pedidos_LineasRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PedidosDS = New PedidosDS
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
            attribute2.FixedValue = "Pedidos_LineasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Bases_ImponiblesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDBaseImponible As Global.System.Data.DataColumn

        Private columnPedidoID As Global.System.Data.DataColumn

        Private columnIVAID As Global.System.Data.DataColumn

        Private columnBaseImponible As Global.System.Data.DataColumn

        Private columnIVA As Global.System.Data.DataColumn

        Private columnRecargoEquivalencia As Global.System.Data.DataColumn

        Private columnImporteIVA As Global.System.Data.DataColumn

        Private columnImporteRecargo As Global.System.Data.DataColumn

        Private columnTieneRecargo As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Bases_Imponibles"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDBaseImponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDBaseImponible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PedidoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoID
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Bases_ImponiblesRow
            Get
                Return CType(Me.Rows(index), Bases_ImponiblesRow)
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
        Public Overloads Function AddBases_ImponiblesRow(ByVal parentPedidosRowByFK_Pedidos_Bases_Imponibles As PedidosRow, ByVal IVAID As Integer, ByVal BaseImponible As Decimal, ByVal IVA As Decimal, ByVal RecargoEquivalencia As Decimal, ByVal ImporteIVA As Decimal, ByVal ImporteRecargo As Decimal, ByVal TieneRecargo As Boolean) As Bases_ImponiblesRow
            Dim rowBases_ImponiblesRow As Bases_ImponiblesRow = CType(Me.NewRow, Bases_ImponiblesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentPedidosRowByFK_Pedidos_Bases_Imponibles(0), IVAID, BaseImponible, IVA, RecargoEquivalencia, ImporteIVA, ImporteRecargo, TieneRecargo}
            rowBases_ImponiblesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBases_ImponiblesRow)
            Return rowBases_ImponiblesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDBaseImponible(ByVal IDBaseImponible As Integer) As Bases_ImponiblesRow
            Return CType(Me.Rows.Find(New Object() {IDBaseImponible}), Bases_ImponiblesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Bases_ImponiblesDataTable = CType(MyBase.Clone, Bases_ImponiblesDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Bases_ImponiblesDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDBaseImponible = MyBase.Columns("IDBaseImponible")
            Me.columnPedidoID = MyBase.Columns("PedidoID")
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
            Me.columnPedidoID = New Global.System.Data.DataColumn("PedidoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDBaseImponible}, True))
            Me.columnIDBaseImponible.AutoIncrement = True
            Me.columnIDBaseImponible.AutoIncrementSeed = -1
            Me.columnIDBaseImponible.AutoIncrementStep = -1
            Me.columnIDBaseImponible.AllowDBNull = False
            Me.columnIDBaseImponible.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewBases_ImponiblesRow() As Bases_ImponiblesRow
            Return CType(Me.NewRow, Bases_ImponiblesRow)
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
            If (Not (Me.Bases_ImponiblesRowChangedEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowChanged(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Bases_ImponiblesRowChangingEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowChanging(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Bases_ImponiblesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowDeleted(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Bases_ImponiblesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowDeleting(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
