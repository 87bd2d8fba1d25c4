'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MovimientosAlmacenDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MovimientosAlmacenDS
    Inherits Global.System.Data.DataSet
    
    Private tableMovimientos_Almacen As Movimientos_AlmacenDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Movimientos_Almacen")) Is Nothing) Then
                MyBase.Tables.Add(New Movimientos_AlmacenDataTable(ds.Tables("Movimientos_Almacen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Movimientos_Almacen() As Movimientos_AlmacenDataTable
        Get
            Return Me.tableMovimientos_Almacen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MovimientosAlmacenDS = CType(MyBase.Clone,MovimientosAlmacenDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Movimientos_Almacen")) Is Nothing) Then
                MyBase.Tables.Add(New Movimientos_AlmacenDataTable(ds.Tables("Movimientos_Almacen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMovimientos_Almacen = CType(MyBase.Tables("Movimientos_Almacen"),Movimientos_AlmacenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovimientos_Almacen) Is Nothing) Then
                Me.tableMovimientos_Almacen.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MovimientosAlmacenDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MovimientosAlmacenDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMovimientos_Almacen = New Movimientos_AlmacenDataTable
        MyBase.Tables.Add(Me.tableMovimientos_Almacen)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMovimientos_Almacen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MovimientosAlmacenDS = New MovimientosAlmacenDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub Movimientos_AlmacenRowChangeEventHandler(ByVal sender As Object, ByVal e As Movimientos_AlmacenRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Movimientos_AlmacenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDMovimiento As Global.System.Data.DataColumn
        
        Private columnTipoSujetoID As Global.System.Data.DataColumn
        
        Private columnTipoDocumentoID As Global.System.Data.DataColumn
        
        Private columnArticuloID As Global.System.Data.DataColumn
        
        Private columnFechaMovimiento As Global.System.Data.DataColumn
        
        Private columnLineaID As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnUbicacion1 As Global.System.Data.DataColumn
        
        Private columnUbicacion2 As Global.System.Data.DataColumn
        
        Private columnUbicacion3 As Global.System.Data.DataColumn
        
        Private columnUbicacion4 As Global.System.Data.DataColumn
        
        Private columnLote As Global.System.Data.DataColumn
        
        Private columnCaducidad As Global.System.Data.DataColumn
        
        Private columnTipoMovimientoID As Global.System.Data.DataColumn
        
        Private columnDocumentoID As Global.System.Data.DataColumn
        
        Private columnSujetoID As Global.System.Data.DataColumn
        
        Private columnTempSujeto As Global.System.Data.DataColumn
        
        Private columnCodigoDocumento As Global.System.Data.DataColumn
        
        Private columnAlmacenID As Global.System.Data.DataColumn
        
        Private columnAlmacenTraspasoID As Global.System.Data.DataColumn
        
        Private columnTempTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnTempTipoSujeto As Global.System.Data.DataColumn
        
        Private columnTempTipoDocumento As Global.System.Data.DataColumn
        
        Private columnTempCodigoArticulo As Global.System.Data.DataColumn
        
        Private columnTempDescripcionArticulo As Global.System.Data.DataColumn
        
        Private columnTempAlmacen As Global.System.Data.DataColumn
        
        Private columnTempAlmacenTraspaso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Movimientos_Almacen"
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
        Public ReadOnly Property IDMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoSujetoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSujetoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDocumentoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumentoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticuloIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticuloID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LineaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ubicacion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ubicacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ubicacion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ubicacion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoMovimientoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimientoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DocumentoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SujetoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSujetoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSujetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSujeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlmacenIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlmacenTraspasoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenTraspasoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTipoMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTipoMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTipoSujetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTipoSujeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodigoArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodigoArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempDescripcionArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempDescripcionArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAlmacen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAlmacenTraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAlmacenTraspaso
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Movimientos_AlmacenRow
            Get
                Return CType(Me.Rows(index),Movimientos_AlmacenRow)
            End Get
        End Property
        
        Public Event Movimientos_AlmacenRowChanging As Movimientos_AlmacenRowChangeEventHandler
        
        Public Event Movimientos_AlmacenRowChanged As Movimientos_AlmacenRowChangeEventHandler
        
        Public Event Movimientos_AlmacenRowDeleting As Movimientos_AlmacenRowChangeEventHandler
        
        Public Event Movimientos_AlmacenRowDeleted As Movimientos_AlmacenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMovimientos_AlmacenRow(ByVal row As Movimientos_AlmacenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMovimientos_AlmacenRow(ByVal TipoSujetoID As Integer, ByVal TipoDocumentoID As Integer, ByVal ArticuloID As Integer, ByVal FechaMovimiento As Date, ByVal LineaID As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal TipoMovimientoID As Integer, ByVal DocumentoID As Integer, ByVal SujetoID As Integer, ByVal TempSujeto As String, ByVal CodigoDocumento As String, ByVal AlmacenID As Integer, ByVal AlmacenTraspasoID As Integer, ByVal TempTipoMovimiento As String, ByVal TempTipoSujeto As String, ByVal TempTipoDocumento As String, ByVal TempCodigoArticulo As String, ByVal TempDescripcionArticulo As String, ByVal TempAlmacen As String, ByVal TempAlmacenTraspaso As String) As Movimientos_AlmacenRow
            Dim rowMovimientos_AlmacenRow As Movimientos_AlmacenRow = CType(Me.NewRow,Movimientos_AlmacenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoSujetoID, TipoDocumentoID, ArticuloID, FechaMovimiento, LineaID, Cantidad, Ubicacion1, Ubicacion2, Ubicacion3, Ubicacion4, Lote, Caducidad, TipoMovimientoID, DocumentoID, SujetoID, TempSujeto, CodigoDocumento, AlmacenID, AlmacenTraspasoID, TempTipoMovimiento, TempTipoSujeto, TempTipoDocumento, TempCodigoArticulo, TempDescripcionArticulo, TempAlmacen, TempAlmacenTraspaso}
            rowMovimientos_AlmacenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMovimientos_AlmacenRow)
            Return rowMovimientos_AlmacenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDMovimiento(ByVal IDMovimiento As Integer) As Movimientos_AlmacenRow
            Return CType(Me.Rows.Find(New Object() {IDMovimiento}),Movimientos_AlmacenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Movimientos_AlmacenDataTable = CType(MyBase.Clone,Movimientos_AlmacenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Movimientos_AlmacenDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMovimiento = MyBase.Columns("IDMovimiento")
            Me.columnTipoSujetoID = MyBase.Columns("TipoSujetoID")
            Me.columnTipoDocumentoID = MyBase.Columns("TipoDocumentoID")
            Me.columnArticuloID = MyBase.Columns("ArticuloID")
            Me.columnFechaMovimiento = MyBase.Columns("FechaMovimiento")
            Me.columnLineaID = MyBase.Columns("LineaID")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnUbicacion1 = MyBase.Columns("Ubicacion1")
            Me.columnUbicacion2 = MyBase.Columns("Ubicacion2")
            Me.columnUbicacion3 = MyBase.Columns("Ubicacion3")
            Me.columnUbicacion4 = MyBase.Columns("Ubicacion4")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnTipoMovimientoID = MyBase.Columns("TipoMovimientoID")
            Me.columnDocumentoID = MyBase.Columns("DocumentoID")
            Me.columnSujetoID = MyBase.Columns("SujetoID")
            Me.columnTempSujeto = MyBase.Columns("TempSujeto")
            Me.columnCodigoDocumento = MyBase.Columns("CodigoDocumento")
            Me.columnAlmacenID = MyBase.Columns("AlmacenID")
            Me.columnAlmacenTraspasoID = MyBase.Columns("AlmacenTraspasoID")
            Me.columnTempTipoMovimiento = MyBase.Columns("TempTipoMovimiento")
            Me.columnTempTipoSujeto = MyBase.Columns("TempTipoSujeto")
            Me.columnTempTipoDocumento = MyBase.Columns("TempTipoDocumento")
            Me.columnTempCodigoArticulo = MyBase.Columns("TempCodigoArticulo")
            Me.columnTempDescripcionArticulo = MyBase.Columns("TempDescripcionArticulo")
            Me.columnTempAlmacen = MyBase.Columns("TempAlmacen")
            Me.columnTempAlmacenTraspaso = MyBase.Columns("TempAlmacenTraspaso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMovimiento = New Global.System.Data.DataColumn("IDMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMovimiento)
            Me.columnTipoSujetoID = New Global.System.Data.DataColumn("TipoSujetoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSujetoID)
            Me.columnTipoDocumentoID = New Global.System.Data.DataColumn("TipoDocumentoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumentoID)
            Me.columnArticuloID = New Global.System.Data.DataColumn("ArticuloID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloID)
            Me.columnFechaMovimiento = New Global.System.Data.DataColumn("FechaMovimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaMovimiento)
            Me.columnLineaID = New Global.System.Data.DataColumn("LineaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaID)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnUbicacion1 = New Global.System.Data.DataColumn("Ubicacion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicacion1)
            Me.columnUbicacion2 = New Global.System.Data.DataColumn("Ubicacion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicacion2)
            Me.columnUbicacion3 = New Global.System.Data.DataColumn("Ubicacion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicacion3)
            Me.columnUbicacion4 = New Global.System.Data.DataColumn("Ubicacion4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicacion4)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnTipoMovimientoID = New Global.System.Data.DataColumn("TipoMovimientoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimientoID)
            Me.columnDocumentoID = New Global.System.Data.DataColumn("DocumentoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoID)
            Me.columnSujetoID = New Global.System.Data.DataColumn("SujetoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSujetoID)
            Me.columnTempSujeto = New Global.System.Data.DataColumn("TempSujeto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSujeto)
            Me.columnCodigoDocumento = New Global.System.Data.DataColumn("CodigoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDocumento)
            Me.columnAlmacenID = New Global.System.Data.DataColumn("AlmacenID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenID)
            Me.columnAlmacenTraspasoID = New Global.System.Data.DataColumn("AlmacenTraspasoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenTraspasoID)
            Me.columnTempTipoMovimiento = New Global.System.Data.DataColumn("TempTipoMovimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoMovimiento)
            Me.columnTempTipoSujeto = New Global.System.Data.DataColumn("TempTipoSujeto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoSujeto)
            Me.columnTempTipoDocumento = New Global.System.Data.DataColumn("TempTipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoDocumento)
            Me.columnTempCodigoArticulo = New Global.System.Data.DataColumn("TempCodigoArticulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodigoArticulo)
            Me.columnTempDescripcionArticulo = New Global.System.Data.DataColumn("TempDescripcionArticulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempDescripcionArticulo)
            Me.columnTempAlmacen = New Global.System.Data.DataColumn("TempAlmacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAlmacen)
            Me.columnTempAlmacenTraspaso = New Global.System.Data.DataColumn("TempAlmacenTraspaso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAlmacenTraspaso)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDMovimiento}, true))
            Me.columnIDMovimiento.AutoIncrement = true
            Me.columnIDMovimiento.AutoIncrementSeed = -1
            Me.columnIDMovimiento.AutoIncrementStep = -1
            Me.columnIDMovimiento.AllowDBNull = false
            Me.columnIDMovimiento.ReadOnly = true
            Me.columnIDMovimiento.Unique = true
            Me.columnArticuloID.AllowDBNull = false
            Me.columnFechaMovimiento.AllowDBNull = false
            Me.columnCantidad.AllowDBNull = false
            Me.columnUbicacion1.MaxLength = 4
            Me.columnUbicacion2.MaxLength = 4
            Me.columnUbicacion3.MaxLength = 4
            Me.columnUbicacion4.MaxLength = 4
            Me.columnLote.MaxLength = 50
            Me.columnTipoMovimientoID.AllowDBNull = false
            Me.columnCodigoDocumento.MaxLength = 25
            Me.columnAlmacenID.AllowDBNull = false
            Me.columnTempTipoMovimiento.AllowDBNull = false
            Me.columnTempTipoMovimiento.MaxLength = 150
            Me.columnTempTipoSujeto.MaxLength = 50
            Me.columnTempTipoDocumento.MaxLength = 50
            Me.columnTempCodigoArticulo.MaxLength = 25
            Me.columnTempDescripcionArticulo.MaxLength = 2000
            Me.columnTempAlmacen.MaxLength = 250
            Me.columnTempAlmacenTraspaso.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMovimientos_AlmacenRow() As Movimientos_AlmacenRow
            Return CType(Me.NewRow,Movimientos_AlmacenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Movimientos_AlmacenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Movimientos_AlmacenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Movimientos_AlmacenRowChangedEvent) Is Nothing) Then
                RaiseEvent Movimientos_AlmacenRowChanged(Me, New Movimientos_AlmacenRowChangeEvent(CType(e.Row,Movimientos_AlmacenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Movimientos_AlmacenRowChangingEvent) Is Nothing) Then
                RaiseEvent Movimientos_AlmacenRowChanging(Me, New Movimientos_AlmacenRowChangeEvent(CType(e.Row,Movimientos_AlmacenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Movimientos_AlmacenRowDeletedEvent) Is Nothing) Then
                RaiseEvent Movimientos_AlmacenRowDeleted(Me, New Movimientos_AlmacenRowChangeEvent(CType(e.Row,Movimientos_AlmacenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Movimientos_AlmacenRowDeletingEvent) Is Nothing) Then
                RaiseEvent Movimientos_AlmacenRowDeleting(Me, New Movimientos_AlmacenRowChangeEvent(CType(e.Row,Movimientos_AlmacenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMovimientos_AlmacenRow(ByVal row As Movimientos_AlmacenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MovimientosAlmacenDS = New MovimientosAlmacenDS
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
            attribute2.FixedValue = "Movimientos_AlmacenDataTable"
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Movimientos_AlmacenRow
        Inherits Global.System.Data.DataRow
        
        Private tableMovimientos_Almacen As Movimientos_AlmacenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMovimientos_Almacen = CType(Me.Table,Movimientos_AlmacenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMovimiento() As Integer
            Get
                Return CType(Me(Me.tableMovimientos_Almacen.IDMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.IDMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoSujetoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TipoSujetoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoSujetoID' de la tabla 'Movimientos_Almacen' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TipoSujetoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumentoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TipoDocumentoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDocumentoID' de la tabla 'Movimientos_Almacen' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TipoDocumentoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tableMovimientos_Almacen.ArticuloIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaMovimiento() As Date
            Get
                Return CType(Me(Me.tableMovimientos_Almacen.FechaMovimientoColumn),Date)
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.FechaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.LineaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LineaID' de la tabla 'Movimientos_Almacen' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.LineaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableMovimientos_Almacen.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.Ubicacion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion1' de la tabla 'Movimientos_Almacen' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.Ubicacion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.Ubicacion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion2' de la tabla 'Movimientos_Almacen' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.Ubicacion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.Ubicacion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion3' de la tabla 'Movimientos_Almacen' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.Ubicacion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.Ubicacion4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion4' de la tabla 'Movimientos_Almacen' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.Ubicacion4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lote' de la tabla 'Movimientos_Almacen' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.CaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Caducidad' de la tabla 'Movimientos_Almacen' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.CaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoMovimientoID() As Integer
            Get
                Return CType(Me(Me.tableMovimientos_Almacen.TipoMovimientoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TipoMovimientoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.DocumentoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DocumentoID' de la tabla 'Movimientos_Almacen' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.DocumentoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SujetoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.SujetoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SujetoID' de la tabla 'Movimientos_Almacen' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.SujetoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSujeto() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TempSujetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSujeto' de la tabla 'Movimientos_Almacen' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempSujetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.CodigoDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoDocumento' de la tabla 'Movimientos_Almacen' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.CodigoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlmacenID() As Integer
            Get
                Return CType(Me(Me.tableMovimientos_Almacen.AlmacenIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.AlmacenIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlmacenTraspasoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.AlmacenTraspasoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlmacenTraspasoID' de la tabla 'Movimientos_Almacen' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.AlmacenTraspasoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempTipoMovimiento() As String
            Get
                Return CType(Me(Me.tableMovimientos_Almacen.TempTipoMovimientoColumn),String)
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempTipoMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempTipoSujeto() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TempTipoSujetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempTipoSujeto' de la tabla 'Movimientos_Almacen' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempTipoSujetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempTipoDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TempTipoDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempTipoDocumento' de la tabla 'Movimientos_Almacen' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodigoArticulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TempCodigoArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigoArticulo' de la tabla 'Movimientos_Almacen' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempCodigoArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempDescripcionArticulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TempDescripcionArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempDescripcionArticulo' de la tabla 'Movimientos_Alma"& _ 
                            "cen' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempDescripcionArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAlmacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TempAlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempAlmacen' de la tabla 'Movimientos_Almacen' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempAlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAlmacenTraspaso() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovimientos_Almacen.TempAlmacenTraspasoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempAlmacenTraspaso' de la tabla 'Movimientos_Almacen'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovimientos_Almacen.TempAlmacenTraspasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoSujetoIDNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TipoSujetoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoSujetoIDNull()
            Me(Me.tableMovimientos_Almacen.TipoSujetoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDocumentoIDNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TipoDocumentoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDocumentoIDNull()
            Me(Me.tableMovimientos_Almacen.TipoDocumentoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineaIDNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.LineaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineaIDNull()
            Me(Me.tableMovimientos_Almacen.LineaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion1Null() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.Ubicacion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion1Null()
            Me(Me.tableMovimientos_Almacen.Ubicacion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion2Null() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.Ubicacion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion2Null()
            Me(Me.tableMovimientos_Almacen.Ubicacion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion3Null() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.Ubicacion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion3Null()
            Me(Me.tableMovimientos_Almacen.Ubicacion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion4Null() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.Ubicacion4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion4Null()
            Me(Me.tableMovimientos_Almacen.Ubicacion4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.LoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoteNull()
            Me(Me.tableMovimientos_Almacen.LoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaducidadNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.CaducidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaducidadNull()
            Me(Me.tableMovimientos_Almacen.CaducidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentoIDNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.DocumentoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentoIDNull()
            Me(Me.tableMovimientos_Almacen.DocumentoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSujetoIDNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.SujetoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSujetoIDNull()
            Me(Me.tableMovimientos_Almacen.SujetoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSujetoNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TempSujetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSujetoNull()
            Me(Me.tableMovimientos_Almacen.TempSujetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.CodigoDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoDocumentoNull()
            Me(Me.tableMovimientos_Almacen.CodigoDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlmacenTraspasoIDNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.AlmacenTraspasoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlmacenTraspasoIDNull()
            Me(Me.tableMovimientos_Almacen.AlmacenTraspasoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempTipoSujetoNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TempTipoSujetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempTipoSujetoNull()
            Me(Me.tableMovimientos_Almacen.TempTipoSujetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempTipoDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TempTipoDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempTipoDocumentoNull()
            Me(Me.tableMovimientos_Almacen.TempTipoDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodigoArticuloNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TempCodigoArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodigoArticuloNull()
            Me(Me.tableMovimientos_Almacen.TempCodigoArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempDescripcionArticuloNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TempDescripcionArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempDescripcionArticuloNull()
            Me(Me.tableMovimientos_Almacen.TempDescripcionArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TempAlmacenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAlmacenNull()
            Me(Me.tableMovimientos_Almacen.TempAlmacenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAlmacenTraspasoNull() As Boolean
            Return Me.IsNull(Me.tableMovimientos_Almacen.TempAlmacenTraspasoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAlmacenTraspasoNull()
            Me(Me.tableMovimientos_Almacen.TempAlmacenTraspasoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Movimientos_AlmacenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Movimientos_AlmacenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Movimientos_AlmacenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Movimientos_AlmacenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
