Option Strict Off
Option Explicit On

Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento
    Implements IReglas
    
    Partial Public Class Albaranes_VentaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAlbaranes_VentaRow() As Albaranes_VentaRow
            Return CType(Me.NewRow,Albaranes_VentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Albaranes_VentaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Albaranes_VentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Albaranes_VentaRowChangedEvent) Is Nothing) Then
                RaiseEvent Albaranes_VentaRowChanged(Me, New Albaranes_VentaRowChangeEvent(CType(e.Row,Albaranes_VentaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Albaranes_VentaRowChangingEvent) Is Nothing) Then
                RaiseEvent Albaranes_VentaRowChanging(Me, New Albaranes_VentaRowChangeEvent(CType(e.Row,Albaranes_VentaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Albaranes_VentaRowDeletedEvent) Is Nothing) Then
                RaiseEvent Albaranes_VentaRowDeleted(Me, New Albaranes_VentaRowChangeEvent(CType(e.Row,Albaranes_VentaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Albaranes_VentaRowDeletingEvent) Is Nothing) Then
                RaiseEvent Albaranes_VentaRowDeleting(Me, New Albaranes_VentaRowChangeEvent(CType(e.Row,Albaranes_VentaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAlbaranes_VentaRow(ByVal row As Albaranes_VentaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AlbaranesVentaDS = New AlbaranesVentaDS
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
            attribute2.FixedValue = "Albaranes_VentaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Albaranes_Venta_LineasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDAlbaranVentaLinea As Global.System.Data.DataColumn
        
        Private columnAlbaranVentaID As Global.System.Data.DataColumn
        
        Private columnArticuloID As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto As Global.System.Data.DataColumn
        
        Private columnPedidoLineaID As Global.System.Data.DataColumn
        
        Private columnRecargoEquivalencia As Global.System.Data.DataColumn
        
        Private columnTempNeto As Global.System.Data.DataColumn
        
        Private columnTempStock As Global.System.Data.DataColumn
        
        Private columnTempPendiente As Global.System.Data.DataColumn
        
        Private columnTempValida As Global.System.Data.DataColumn
        
        Private columnTempIDAlbaranVentaLinea As Global.System.Data.DataColumn
        
        Private columnPrecioCosto As Global.System.Data.DataColumn
        
        Private columnPrecioTPV As Global.System.Data.DataColumn
        
        Private columnIVAID As Global.System.Data.DataColumn
        
        Private columnTempFechaAlta As Global.System.Data.DataColumn
        
        Private columnTempCodigo As Global.System.Data.DataColumn
        
        Private columnTempPorcentajeIVA As Global.System.Data.DataColumn
        
        Private columnTempPorcentajeRecargo As Global.System.Data.DataColumn
        
        Private columnTempAlbaran As Global.System.Data.DataColumn
        
        Private columnTempClienteID As Global.System.Data.DataColumn
        
        Private columnTempNombreComercial As Global.System.Data.DataColumn
        
        Private columnTempAño As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Albaranes_Venta_Lineas"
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
        Public ReadOnly Property IDAlbaranVentaLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAlbaranVentaLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlbaranVentaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranVentaID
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
        Public ReadOnly Property PedidoLineaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoLineaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecargoEquivalenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPendiente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempValidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempValida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDAlbaranVentaLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDAlbaranVentaLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioTPV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFechaAlta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPorcentajeIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPorcentajeIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPorcentajeRecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPorcentajeRecargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAlbaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempClienteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempClienteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempNombreComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempNombreComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAñoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAño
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Albaranes_Venta_LineasRow
            Get
                Return CType(Me.Rows(index),Albaranes_Venta_LineasRow)
            End Get
        End Property
        
        Public Event Albaranes_Venta_LineasRowChanging As Albaranes_Venta_LineasRowChangeEventHandler
        
        Public Event Albaranes_Venta_LineasRowChanged As Albaranes_Venta_LineasRowChangeEventHandler
        
        Public Event Albaranes_Venta_LineasRowDeleting As Albaranes_Venta_LineasRowChangeEventHandler
        
        Public Event Albaranes_Venta_LineasRowDeleted As Albaranes_Venta_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAlbaranes_Venta_LineasRow(ByVal row As Albaranes_Venta_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAlbaranes_Venta_LineasRow(ByVal parentAlbaranes_VentaRowByFK_Albaranes_Venta_Lineas_Albaranes_Venta As Albaranes_VentaRow, ByVal ArticuloID As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal PedidoLineaID As Integer, ByVal RecargoEquivalencia As Boolean, ByVal TempNeto As Decimal, ByVal TempStock As Decimal, ByVal TempPendiente As Decimal, ByVal TempValida As Boolean, ByVal TempIDAlbaranVentaLinea As Integer, ByVal PrecioCosto As Decimal, ByVal PrecioTPV As Decimal, ByVal IVAID As Integer, ByVal TempFechaAlta As Date, ByVal TempCodigo As String, ByVal TempPorcentajeIVA As Decimal, ByVal TempPorcentajeRecargo As Decimal, ByVal TempAlbaran As String, ByVal TempClienteID As Integer, ByVal TempNombreComercial As String, ByVal TempAño As Short) As Albaranes_Venta_LineasRow
            Dim rowAlbaranes_Venta_LineasRow As Albaranes_Venta_LineasRow = CType(Me.NewRow,Albaranes_Venta_LineasRow)
            rowAlbaranes_Venta_LineasRow.ItemArray = New Object() {Nothing, parentAlbaranes_VentaRowByFK_Albaranes_Venta_Lineas_Albaranes_Venta(0), ArticuloID, Descripcion, Cantidad, Precio, Dto, PedidoLineaID, RecargoEquivalencia, TempNeto, TempStock, TempPendiente, TempValida, TempIDAlbaranVentaLinea, PrecioCosto, PrecioTPV, IVAID, TempFechaAlta, TempCodigo, TempPorcentajeIVA, TempPorcentajeRecargo, TempAlbaran, TempClienteID, TempNombreComercial, TempAño}
            Me.Rows.Add(rowAlbaranes_Venta_LineasRow)
            Return rowAlbaranes_Venta_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDAlbaranVentaLinea(ByVal IDAlbaranVentaLinea As Integer) As Albaranes_Venta_LineasRow
            Return CType(Me.Rows.Find(New Object() {IDAlbaranVentaLinea}),Albaranes_Venta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Albaranes_Venta_LineasDataTable = CType(MyBase.Clone,Albaranes_Venta_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Albaranes_Venta_LineasDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDAlbaranVentaLinea = MyBase.Columns("IDAlbaranVentaLinea")
            Me.columnAlbaranVentaID = MyBase.Columns("AlbaranVentaID")
            Me.columnArticuloID = MyBase.Columns("ArticuloID")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnPedidoLineaID = MyBase.Columns("PedidoLineaID")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnTempNeto = MyBase.Columns("TempNeto")
            Me.columnTempStock = MyBase.Columns("TempStock")
            Me.columnTempPendiente = MyBase.Columns("TempPendiente")
            Me.columnTempValida = MyBase.Columns("TempValida")
            Me.columnTempIDAlbaranVentaLinea = MyBase.Columns("TempIDAlbaranVentaLinea")
            Me.columnPrecioCosto = MyBase.Columns("PrecioCosto")
            Me.columnPrecioTPV = MyBase.Columns("PrecioTPV")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnTempFechaAlta = MyBase.Columns("TempFechaAlta")
            Me.columnTempCodigo = MyBase.Columns("TempCodigo")
            Me.columnTempPorcentajeIVA = MyBase.Columns("TempPorcentajeIVA")
            Me.columnTempPorcentajeRecargo = MyBase.Columns("TempPorcentajeRecargo")
            Me.columnTempAlbaran = MyBase.Columns("TempAlbaran")
            Me.columnTempClienteID = MyBase.Columns("TempClienteID")
            Me.columnTempNombreComercial = MyBase.Columns("TempNombreComercial")
            Me.columnTempAño = MyBase.Columns("TempAño")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDAlbaranVentaLinea = New Global.System.Data.DataColumn("IDAlbaranVentaLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAlbaranVentaLinea)
            Me.columnAlbaranVentaID = New Global.System.Data.DataColumn("AlbaranVentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranVentaID)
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
            Me.columnPedidoLineaID = New Global.System.Data.DataColumn("PedidoLineaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoLineaID)
            Me.columnRecargoEquivalencia = New Global.System.Data.DataColumn("RecargoEquivalencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnTempNeto = New Global.System.Data.DataColumn("TempNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNeto)
            Me.columnTempStock = New Global.System.Data.DataColumn("TempStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempStock)
            Me.columnTempPendiente = New Global.System.Data.DataColumn("TempPendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPendiente)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempValida)
            Me.columnTempIDAlbaranVentaLinea = New Global.System.Data.DataColumn("TempIDAlbaranVentaLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDAlbaranVentaLinea)
            Me.columnPrecioCosto = New Global.System.Data.DataColumn("PrecioCosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosto)
            Me.columnPrecioTPV = New Global.System.Data.DataColumn("PrecioTPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioTPV)
            Me.columnIVAID = New Global.System.Data.DataColumn("IVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVAID)
            Me.columnTempFechaAlta = New Global.System.Data.DataColumn("TempFechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFechaAlta)
            Me.columnTempCodigo = New Global.System.Data.DataColumn("TempCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodigo)
            Me.columnTempPorcentajeIVA = New Global.System.Data.DataColumn("TempPorcentajeIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPorcentajeIVA)
            Me.columnTempPorcentajeRecargo = New Global.System.Data.DataColumn("TempPorcentajeRecargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPorcentajeRecargo)
            Me.columnTempAlbaran = New Global.System.Data.DataColumn("TempAlbaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAlbaran)
            Me.columnTempClienteID = New Global.System.Data.DataColumn("TempClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempClienteID)
            Me.columnTempNombreComercial = New Global.System.Data.DataColumn("TempNombreComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNombreComercial)
            Me.columnTempAño = New Global.System.Data.DataColumn("TempAño", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAño)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDAlbaranVentaLinea}, true))
            Me.columnIDAlbaranVentaLinea.AutoIncrement = true
            Me.columnIDAlbaranVentaLinea.AutoIncrementSeed = -1
            Me.columnIDAlbaranVentaLinea.AutoIncrementStep = -1
            Me.columnIDAlbaranVentaLinea.AllowDBNull = false
            Me.columnIDAlbaranVentaLinea.ReadOnly = true
            Me.columnIDAlbaranVentaLinea.Unique = true
            Me.columnAlbaranVentaID.AllowDBNull = false
            Me.columnArticuloID.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 2000
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnRecargoEquivalencia.AllowDBNull = false
            Me.columnIVAID.AllowDBNull = false
            Me.columnTempCodigo.MaxLength = 25
            Me.columnTempAlbaran.MaxLength = 25
            Me.columnTempNombreComercial.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAlbaranes_Venta_LineasRow() As Albaranes_Venta_LineasRow
            Return CType(Me.NewRow,Albaranes_Venta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Albaranes_Venta_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Albaranes_Venta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Albaranes_Venta_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent Albaranes_Venta_LineasRowChanged(Me, New Albaranes_Venta_LineasRowChangeEvent(CType(e.Row,Albaranes_Venta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Albaranes_Venta_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent Albaranes_Venta_LineasRowChanging(Me, New Albaranes_Venta_LineasRowChangeEvent(CType(e.Row,Albaranes_Venta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Albaranes_Venta_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent Albaranes_Venta_LineasRowDeleted(Me, New Albaranes_Venta_LineasRowChangeEvent(CType(e.Row,Albaranes_Venta_LineasRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
