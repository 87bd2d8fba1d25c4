Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TraspasoMaterialDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TraspasoMaterialDS
    Inherits Global.System.Data.DataSet
    
    Private tableTraspasoMaterial As TraspasoMaterialDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TraspasoMaterial")) Is Nothing) Then
                MyBase.Tables.Add(New TraspasoMaterialDataTable(ds.Tables("TraspasoMaterial")))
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
    Public ReadOnly Property TraspasoMaterial() As TraspasoMaterialDataTable
        Get
            Return Me.tableTraspasoMaterial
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
        Dim cln As TraspasoMaterialDS = CType(MyBase.Clone,TraspasoMaterialDS)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TraspasoMaterial")) Is Nothing) Then
                MyBase.Tables.Add(New TraspasoMaterialDataTable(ds.Tables("TraspasoMaterial")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableTraspasoMaterial = CType(MyBase.Tables("TraspasoMaterial"),TraspasoMaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraspasoMaterial) Is Nothing) Then
                Me.tableTraspasoMaterial.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TraspasoMaterialDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TraspasoMaterialDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTraspasoMaterial = New TraspasoMaterialDataTable()
        MyBase.Tables.Add(Me.tableTraspasoMaterial)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTraspasoMaterial() As Boolean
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
        Dim ds As TraspasoMaterialDS = New TraspasoMaterialDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    Public Delegate Sub TraspasoMaterialRowChangeEventHandler(ByVal sender As Object, ByVal e As TraspasoMaterialRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TraspasoMaterialDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDArticulo As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnSubFamiliaID As Global.System.Data.DataColumn
        
        Private columnIVAID As Global.System.Data.DataColumn
        
        Private columnTrazable As Global.System.Data.DataColumn
        
        Private columnProveedorID As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnTempSubFamilia As Global.System.Data.DataColumn
        
        Private columnTempFamilia As Global.System.Data.DataColumn
        
        Private columnTempCodSubFamilia As Global.System.Data.DataColumn
        
        Private columnTempCodFamilia As Global.System.Data.DataColumn
        
        Private columnTempIVA As Global.System.Data.DataColumn
        
        Private columnTempProveedor As Global.System.Data.DataColumn
        
        Private columnTempStock As Global.System.Data.DataColumn
        
        Private columnTempIDFamilia As Global.System.Data.DataColumn
        
        Private columnTempCantidadTraspaso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TraspasoMaterial"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubFamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrazableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrazable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProveedorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSubFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFamilia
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
        Public ReadOnly Property TempProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempProveedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCantidadTraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCantidadTraspaso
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TraspasoMaterialRow
            Get
                Return CType(Me.Rows(index),TraspasoMaterialRow)
            End Get
        End Property
        
        Public Event TraspasoMaterialRowChanging As TraspasoMaterialRowChangeEventHandler
        
        Public Event TraspasoMaterialRowChanged As TraspasoMaterialRowChangeEventHandler
        
        Public Event TraspasoMaterialRowDeleting As TraspasoMaterialRowChangeEventHandler
        
        Public Event TraspasoMaterialRowDeleted As TraspasoMaterialRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTraspasoMaterialRow(ByVal row As TraspasoMaterialRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTraspasoMaterialRow( _
                    ByVal Codigo As String,  _
                    ByVal Descripcion As String,  _
                    ByVal SubFamiliaID As Integer,  _
                    ByVal IVAID As Integer,  _
                    ByVal Trazable As Boolean,  _
                    ByVal ProveedorID As Integer,  _
                    ByVal Observaciones As String,  _
                    ByVal TempSubFamilia As String,  _
                    ByVal TempFamilia As String,  _
                    ByVal TempCodSubFamilia As String,  _
                    ByVal TempCodFamilia As String,  _
                    ByVal TempIVA As Decimal,  _
                    ByVal TempProveedor As String,  _
                    ByVal TempStock As Decimal,  _
                    ByVal TempIDFamilia As Integer,  _
                    ByVal TempCantidadTraspaso As Decimal) As TraspasoMaterialRow
            Dim rowTraspasoMaterialRow As TraspasoMaterialRow = CType(Me.NewRow,TraspasoMaterialRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, Descripcion, SubFamiliaID, IVAID, Trazable, ProveedorID, Observaciones, TempSubFamilia, TempFamilia, TempCodSubFamilia, TempCodFamilia, TempIVA, TempProveedor, TempStock, TempIDFamilia, TempCantidadTraspaso}
            rowTraspasoMaterialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTraspasoMaterialRow)
            Return rowTraspasoMaterialRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TraspasoMaterialDataTable = CType(MyBase.Clone,TraspasoMaterialDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TraspasoMaterialDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDArticulo = MyBase.Columns("IDArticulo")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSubFamiliaID = MyBase.Columns("SubFamiliaID")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnTrazable = MyBase.Columns("Trazable")
            Me.columnProveedorID = MyBase.Columns("ProveedorID")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnTempSubFamilia = MyBase.Columns("TempSubFamilia")
            Me.columnTempFamilia = MyBase.Columns("TempFamilia")
            Me.columnTempCodSubFamilia = MyBase.Columns("TempCodSubFamilia")
            Me.columnTempCodFamilia = MyBase.Columns("TempCodFamilia")
            Me.columnTempIVA = MyBase.Columns("TempIVA")
            Me.columnTempProveedor = MyBase.Columns("TempProveedor")
            Me.columnTempStock = MyBase.Columns("TempStock")
            Me.columnTempIDFamilia = MyBase.Columns("TempIDFamilia")
            Me.columnTempCantidadTraspaso = MyBase.Columns("TempCantidadTraspaso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDArticulo = New Global.System.Data.DataColumn("IDArticulo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDArticulo)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSubFamiliaID = New Global.System.Data.DataColumn("SubFamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamiliaID)
            Me.columnIVAID = New Global.System.Data.DataColumn("IVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVAID)
            Me.columnTrazable = New Global.System.Data.DataColumn("Trazable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrazable)
            Me.columnProveedorID = New Global.System.Data.DataColumn("ProveedorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedorID)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnTempSubFamilia = New Global.System.Data.DataColumn("TempSubFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSubFamilia)
            Me.columnTempFamilia = New Global.System.Data.DataColumn("TempFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFamilia)
            Me.columnTempCodSubFamilia = New Global.System.Data.DataColumn("TempCodSubFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodSubFamilia)
            Me.columnTempCodFamilia = New Global.System.Data.DataColumn("TempCodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodFamilia)
            Me.columnTempIVA = New Global.System.Data.DataColumn("TempIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIVA)
            Me.columnTempProveedor = New Global.System.Data.DataColumn("TempProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempProveedor)
            Me.columnTempStock = New Global.System.Data.DataColumn("TempStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempStock)
            Me.columnTempIDFamilia = New Global.System.Data.DataColumn("TempIDFamilia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDFamilia)
            Me.columnTempCantidadTraspaso = New Global.System.Data.DataColumn("TempCantidadTraspaso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCantidadTraspaso)
            Me.columnIDArticulo.AutoIncrement = true
            Me.columnIDArticulo.AllowDBNull = false
            Me.columnIDArticulo.ReadOnly = true
            Me.columnCodigo.MaxLength = 25
            Me.columnDescripcion.MaxLength = 2000
            Me.columnSubFamiliaID.AllowDBNull = false
            Me.columnIVAID.AllowDBNull = false
            Me.columnTrazable.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnTempSubFamilia.MaxLength = 150
            Me.columnTempFamilia.MaxLength = 150
            Me.columnTempCodSubFamilia.MaxLength = 25
            Me.columnTempCodFamilia.MaxLength = 25
            Me.columnTempProveedor.MaxLength = 150
            Me.columnTempStock.ReadOnly = true
            Me.columnTempIDFamilia.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTraspasoMaterialRow() As TraspasoMaterialRow
            Return CType(Me.NewRow,TraspasoMaterialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TraspasoMaterialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TraspasoMaterialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TraspasoMaterialRowChangedEvent) Is Nothing) Then
                RaiseEvent TraspasoMaterialRowChanged(Me, New TraspasoMaterialRowChangeEvent(CType(e.Row,TraspasoMaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TraspasoMaterialRowChangingEvent) Is Nothing) Then
                RaiseEvent TraspasoMaterialRowChanging(Me, New TraspasoMaterialRowChangeEvent(CType(e.Row,TraspasoMaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TraspasoMaterialRowDeletedEvent) Is Nothing) Then
                RaiseEvent TraspasoMaterialRowDeleted(Me, New TraspasoMaterialRowChangeEvent(CType(e.Row,TraspasoMaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TraspasoMaterialRowDeletingEvent) Is Nothing) Then
                RaiseEvent TraspasoMaterialRowDeleting(Me, New TraspasoMaterialRowChangeEvent(CType(e.Row,TraspasoMaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTraspasoMaterialRow(ByVal row As TraspasoMaterialRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TraspasoMaterialDS = New TraspasoMaterialDS()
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
            attribute2.FixedValue = "TraspasoMaterialDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class TraspasoMaterialRow
        Inherits Global.System.Data.DataRow
        
        Private tableTraspasoMaterial As TraspasoMaterialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraspasoMaterial = CType(Me.Table,TraspasoMaterialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDArticulo() As Integer
            Get
                Return CType(Me(Me.tableTraspasoMaterial.IDArticuloColumn),Integer)
            End Get
            Set
                Me(Me.tableTraspasoMaterial.IDArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"Codigo"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"Descripcion"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamiliaID() As Integer
            Get
                Return CType(Me(Me.tableTraspasoMaterial.SubFamiliaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTraspasoMaterial.SubFamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVAID() As Integer
            Get
                Return CType(Me(Me.tableTraspasoMaterial.IVAIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTraspasoMaterial.IVAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trazable() As Boolean
            Get
                Return CType(Me(Me.tableTraspasoMaterial.TrazableColumn),Boolean)
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TrazableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.ProveedorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"ProveedorID"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"Observaciones"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSubFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempSubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempSubFamilia"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempFamilia"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodSubFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempCodSubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempCodSubFamilia"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempCodSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempCodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempCodFamilia"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempCodFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempIVA"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempProveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempProveedor"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempStock"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDFamilia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempIDFamiliaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempIDFamilia"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempIDFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCantidadTraspaso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoMaterial.TempCantidadTraspasoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '"&"TempCantidadTraspaso"&"' de la tabla '"&"TraspasoMaterial"&"' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoMaterial.TempCantidadTraspasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableTraspasoMaterial.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tableTraspasoMaterial.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProveedorIDNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.ProveedorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProveedorIDNull()
            Me(Me.tableTraspasoMaterial.ProveedorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableTraspasoMaterial.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempSubFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSubFamiliaNull()
            Me(Me.tableTraspasoMaterial.TempSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFamiliaNull()
            Me(Me.tableTraspasoMaterial.TempFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempCodSubFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodSubFamiliaNull()
            Me(Me.tableTraspasoMaterial.TempCodSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempCodFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodFamiliaNull()
            Me(Me.tableTraspasoMaterial.TempCodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIVANull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIVANull()
            Me(Me.tableTraspasoMaterial.TempIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempProveedorNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempProveedorNull()
            Me(Me.tableTraspasoMaterial.TempProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempStockNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempStockNull()
            Me(Me.tableTraspasoMaterial.TempStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempIDFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDFamiliaNull()
            Me(Me.tableTraspasoMaterial.TempIDFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCantidadTraspasoNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoMaterial.TempCantidadTraspasoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCantidadTraspasoNull()
            Me(Me.tableTraspasoMaterial.TempCantidadTraspasoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TraspasoMaterialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TraspasoMaterialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TraspasoMaterialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TraspasoMaterialRow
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
