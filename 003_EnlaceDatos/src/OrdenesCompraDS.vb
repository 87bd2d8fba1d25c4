' Defines a typed DataSet for purchase orders with three tables: Ordenes_Compra,
' Ordenes_Compra_Lineas and Bases_Imponibles. The second and third are tied to the first by
' IDOrdenCompra through cascading foreign keys and relations. After tables are rebuilt from
' serialized data or XML, InitVars re-reads the cached table and relation fields from the
' collections, and SchemaChanged repeats this whenever a table or relation is removed. Once
' initialization ends, the Initialized handler creates the table adapters, applies captions and
' column tweaks, and fills the maintenance settings exposed through IMantenimiento. Setting
' TablaMantenimiento rewrites most of those settings, so callers should set it before adjusting
' the individual properties.
Option Strict Off
Option Explicit On

Imports EnlaceDatos.ArticulosDS
Imports EnlaceDatos.ArticulosDSTableAdapters

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("OrdenesCompraDS"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class OrdenesCompraDS
    Inherits DataSet
    Implements EnlaceDatos.IMantenimiento
    Implements EnlaceDatos.IReglas

    ''' <summary>
    ''' Cached references to the typed tables and relations, set by InitClass and refreshed by
    ''' InitVars; each can be Nothing when the collection holds no table or relation of that name.
    ''' </summary>
    Private tableOrdenes_Compra As Ordenes_CompraDataTable
    Private tableOrdenes_Compra_Lineas As Ordenes_Compra_LineasDataTable
    Private tableBases_Imponibles As Bases_ImponiblesDataTable
    Private relationFK_ordenes_compra_ordenes_compra_lineas As DataRelation
    Private relationOrdenes_Compra_Bases_Imponibles As DataRelation
    ''' <summary>
    ''' Starts as IncludeSchema, so unless changed the serialized form carries the schema and
    ''' deserialization rebuilds the typed tables from it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket schema construction; EndInit raises Initialized, which
        ' runs ArticulosDS_Initialized below to create adapters and maintenance settings.
        Me.BeginInit()
        Me.InitClass()
        ' Handlers are attached after InitClass, so building the schema does not trigger
        ' SchemaChanged; later removals of tables or relations refresh the cached fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passes False so the base does not build the schema, leaving that to the branches below.
        MyBase.New(info, context, False)
        ' In binary form the base has already restored tables and rows, so InitVars(False) only
        ' re-caches the fields without reinitializing each table's column fields.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string stored under the key XmlSchema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' With IncludeSchema, the schema is read into a plain DataSet first and each known
            ' table is wrapped in its typed class so the typed accessors work; tables with other
            ' names arrive later through Merge.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            ' With no resolver and DTDs prohibited, the schema text cannot pull in external
            ' resources, and a DTD inside it makes reading fail.
            schemaReader.XmlResolver = Nothing
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("Ordenes_Compra")) Is Nothing) Then
                MyBase.Tables.Add(New Ordenes_CompraDataTable(ds.Tables("Ordenes_Compra")))
            End If
            If (Not (ds.Tables("Ordenes_Compra_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Ordenes_Compra_LineasDataTable(ds.Tables("Ordenes_Compra_Lineas")))
            End If
            If (Not (ds.Tables("Bases_Imponibles")) Is Nothing) Then
                MyBase.Tables.Add(New Bases_ImponiblesDataTable(ds.Tables("Bases_Imponibles")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies relations and any extra schema elements
            ' from the plain DataSet onto the typed tables already added.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' InitClass never ran on this path, so without this call the typed properties would
            ' return Nothing.
            Me.InitVars()
        Else
            ' Without an embedded schema, the schema string is read straight into this instance.
            Dim schemaReader As New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.XmlResolver = Nothing
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            Me.ReadXmlSchema(schemaReader)
        End If
        ' Rows are restored only after the schema exists, so they land in the typed tables.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Ordenes_Compra() As Ordenes_CompraDataTable
        Get
            Return Me.tableOrdenes_Compra
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Ordenes_Compra_Lineas() As Ordenes_Compra_LineasDataTable
        Get
            Return Me.tableOrdenes_Compra_Lineas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Bases_Imponibles() As Bases_ImponiblesDataTable
        Get
            Return Me.tableBases_Imponibles
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization; it returns the
            ' same base collection.
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Runs InitClass inside BeginInit and EndInit, like the public constructor, so EndInit
        ' also raises Initialized and the setup handler runs.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new instance of this class; InitVars then points
        ' its cached fields at the clone's own tables. The serialization mode is copied separately
        ' because it lives in a private field.
        Dim cln As OrdenesCompraDS = CType(MyBase.Clone(), OrdenesCompraDS)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from serializing the Tables and Relations
        ' collections.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Mirrors the deserialization constructor: with an embedded schema, schema and data are
        ' read into a plain DataSet and merged into typed tables after Reset clears this instance.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables, so the typed tables are re-created from what the
            ' reader supplies.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Ordenes_Compra")) Is Nothing) Then
                MyBase.Tables.Add(New Ordenes_CompraDataTable(ds.Tables("Ordenes_Compra")))
            End If
            If (Not (ds.Tables("Ordenes_Compra_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Ordenes_Compra_LineasDataTable(ds.Tables("Ordenes_Compra_Lineas")))
            End If
            If (Not (ds.Tables("Bases_Imponibles")) Is Nothing) Then
                MyBase.Tables.Add(New Bases_ImponiblesDataTable(ds.Tables("Bases_Imponibles")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
            ' The setup handler is called directly so the adapters, captions and WithEvents fields
            ' follow the newly added tables.
            Me.ArticulosDS_Initialized(Me, Global.System.EventArgs.Empty)
        Else
            ' Without an embedded schema, the XML is read into the existing typed tables and the
            ' fields are re-cached.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and the stream is rewound to position 0 before being
        ' read back; without the rewind the reader would start at the end and find nothing.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        ' Parameterless overload also reinitializes each table's own column fields.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A name lookup returns Nothing for a missing table, so each field may end up Nothing; a
        ' table's InitVars is called only when it exists and initTable is True.
        Me.tableOrdenes_Compra = CType(MyBase.Tables("Ordenes_Compra"), Ordenes_CompraDataTable)
        If (initTable = True) AndAlso (Not (Me.tableOrdenes_Compra) Is Nothing) Then
            Me.tableOrdenes_Compra.InitVars()
        End If
        Me.tableOrdenes_Compra_Lineas = CType(MyBase.Tables("Ordenes_Compra_Lineas"), Ordenes_Compra_LineasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableOrdenes_Compra_Lineas) Is Nothing) Then
            Me.tableOrdenes_Compra_Lineas.InitVars()
        End If
        Me.tableBases_Imponibles = CType(MyBase.Tables("Bases_Imponibles"), Bases_ImponiblesDataTable)
        If (initTable = True) AndAlso (Not (Me.tableBases_Imponibles) Is Nothing) Then
            Me.tableBases_Imponibles.InitVars()
        End If
        ' Relations are looked up by the same names InitClass gave them.
        Me.relationFK_ordenes_compra_ordenes_compra_lineas = Me.Relations("FK_ordenes_compra_ordenes_compra_lineas")
        Me.relationOrdenes_Compra_Bases_Imponibles = Me.Relations("Ordenes_Compra_Bases_Imponibles")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        ' Builds the schema from scratch: dataset properties first, then the three typed tables,
        ' then constraints and relations; the tables must be added before the constraints and
        ' relations because these use their columns.
        Me.DataSetName = "OrdenesCompraDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OrdenesCompraDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOrdenes_Compra = New Ordenes_CompraDataTable()
        MyBase.Tables.Add(Me.tableOrdenes_Compra)
        Me.tableOrdenes_Compra_Lineas = New Ordenes_Compra_LineasDataTable()
        MyBase.Tables.Add(Me.tableOrdenes_Compra_Lineas)
        Me.tableBases_Imponibles = New Bases_ImponiblesDataTable()
        MyBase.Tables.Add(Me.tableBases_Imponibles)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' Constraint on the lines table: deleting an order or changing its IDOrdenCompra cascades
        ' to its lines. For example, deleting order 7 removes every line whose OrdenCompraID is 7.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ordenes_compra_ordenes_compra_lineas", New Global.System.Data.DataColumn() {Me.tableOrdenes_Compra.IDOrdenCompraColumn}, New Global.System.Data.DataColumn() {Me.tableOrdenes_Compra_Lineas.OrdenCompraIDColumn})
        Me.tableOrdenes_Compra_Lineas.Constraints.Add(fkc)
        ' With AcceptRejectRule None, AcceptChanges or RejectChanges on an order row is not
        ' carried over to its child rows.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The same cascading rules tie Bases_Imponibles rows to their order.
        fkc = New Global.System.Data.ForeignKeyConstraint("Ordenes_Compra_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableOrdenes_Compra.IDOrdenCompraColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.OrdenCompraIDColumn})
        Me.tableBases_Imponibles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The relations pass False for createConstraints because matching constraints were added
        ' above; they give parent and child navigation under the same names.
        Me.relationFK_ordenes_compra_ordenes_compra_lineas = New Global.System.Data.DataRelation("FK_ordenes_compra_ordenes_compra_lineas", New Global.System.Data.DataColumn() {Me.tableOrdenes_Compra.IDOrdenCompraColumn}, New Global.System.Data.DataColumn() {Me.tableOrdenes_Compra_Lineas.OrdenCompraIDColumn}, False)
        Me.Relations.Add(Me.relationFK_ordenes_compra_ordenes_compra_lineas)
        Me.relationOrdenes_Compra_Bases_Imponibles = New Global.System.Data.DataRelation("Ordenes_Compra_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableOrdenes_Compra.IDOrdenCompraColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.OrdenCompraIDColumn}, False)
        Me.Relations.Add(Me.relationOrdenes_Compra_Bases_Imponibles)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeOrdenes_Compra() As Boolean
        ' False keeps the designer from persisting the table contents.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeOrdenes_Compra_Lineas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBases_Imponibles() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: after a table or relation leaves the collection, InitVars resets
        ' the cached fields, which become Nothing for the removed item.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Called through XmlSchemaProvider when a schema is requested for this type; a fresh
        ' instance adds its full schema to the set.
        Dim ds As OrdenesCompraDS = New OrdenesCompraDS()
        Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable())
        ' The returned type is a sequence holding any element from the dataset's namespace, so the
        ' actual table elements are described by the schema added above.
        Dim schemaAny As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        schemaAny.Namespace = ds.Namespace
        sequence.Items.Add(schemaAny)
        complexType.Particle = sequence
        Return complexType
    End Function

    Public Const LetraOrdenCompra As String = "OC"

    ''' <summary>
    ''' Table adapters for orders and lines, created by the Initialized handler and pointed at the
    ''' shared connection string; no adapter for Bases_Imponibles is created here.
    ''' </summary>
    Private taOrdenesCompra As OrdenesCompraDSTableAdapters.Ordenes_CompraTableAdapter
    Private taOrdenesCompraLineas As OrdenesCompraDSTableAdapters.Ordenes_Compra_LineasTableAdapter

    ''' <summary>
    ''' Maintenance settings served through IMantenimiento: the columns to show, the table, the sort
    ''' column and direction, the column whose value is returned, the header field and the grouping
    ''' column.
    ''' </summary>
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

    ''' <summary>
    ''' WithEvents copies of the typed tables; assigning them in the Initialized handler attaches
    ''' any Handles-based handlers to the current tables.
    ''' </summary>
    Private WithEvents _OrdenesCompra As EnlaceDatos.OrdenesCompraDS.Ordenes_CompraDataTable
    Private WithEvents _OrdenesCompraLineas As EnlaceDatos.OrdenesCompraDS.Ordenes_Compra_LineasDataTable
    Private WithEvents _BasesImponibles As EnlaceDatos.OrdenesCompraDS.Bases_ImponiblesDataTable

    Public Event onErrorCambioProveedorConLineasEnlazadas As onErrorCambioProveedorConLineasEnlazadasEventHandler
    Public Event onErrorCambioArticuloEnLineaEnlazada As onErrorCambioArticuloEnLineaEnlazadaEventHandler
    Public Event onCambioTarifaEnLinea As onCambioTarifaEnLineaEventHandler
    Public Event onAvisoPedido As onAvisoPedidoEventHandler
    Public Event onSeleccionarArticuloVariosCodigosBarras As onSeleccionarArticuloVariosCodigosBarrasEventHandler

    Private iEventos As Integer = 0

    ''' <summary>
    ''' Runs on Initialized, which EndInit raises, and is also called directly from
    ''' ReadXmlSerializable. It creates the adapters, stores the tables in the WithEvents fields and
    ''' sets the order-table defaults for maintenance.
    ''' </summary>
    Private Sub ArticulosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        taOrdenesCompra = New OrdenesCompraDSTableAdapters.Ordenes_CompraTableAdapter
        taOrdenesCompraLineas = New OrdenesCompraDSTableAdapters.Ordenes_Compra_LineasTableAdapter

        _OrdenesCompra = Me.Ordenes_Compra
        _OrdenesCompraLineas = Me.Ordenes_Compra_Lineas
        _BasesImponibles = Me.Bases_Imponibles

        ' Defaults: five columns shown, newest FechaAlta first, IDOrdenCompra returned, Codigo as
        ' header and no grouping.
        _ColumnasMantenimiento = New ArrayList
        _ColumnasMantenimiento.Add(Me.Ordenes_Compra.CodigoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Ordenes_Compra.ProveedorIDColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Ordenes_Compra.NombreComercialColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Ordenes_Compra.FechaAltaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Ordenes_Compra.ImporteSOLO_LISTADOColumn.ColumnName)
        _TablaMantenimiento = Me.Ordenes_Compra
        _ColumnaOrdenacion = Me.Ordenes_Compra.FechaAltaColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Me.Ordenes_Compra.IDOrdenCompraColumn.ColumnName
        _CampoCabecera = Me.Ordenes_Compra.CodigoColumn.ColumnName
        _ColumnaAgrupacion = String.Empty

        ' Captions give display headers to the listed order columns, and to the line columns used
        ' when TablaMantenimiento switches to the lines table.
        Me.Ordenes_Compra.CodigoColumn.Caption = "Nº OC"
        Me.Ordenes_Compra.ProveedorIDColumn.Caption = "Nº Proveedor"
        Me.Ordenes_Compra.NombreComercialColumn.Caption = "Nombre Comercial"
        Me.Ordenes_Compra.FechaAltaColumn.Caption = "Fecha Alta"
        Me.Ordenes_Compra.ImporteSOLO_LISTADOColumn.Caption = "Importe"
        Me.Ordenes_Compra_Lineas.TempCantidadServidaColumn.Caption = "Servido"
        Me.Ordenes_Compra_Lineas.TempCodigoColumn.Caption = "Código"
        Me.Ordenes_Compra_Lineas.TempOrdenCompraColumn.Caption = "Nº OC"
        Me.Ordenes_Compra_Lineas.FechaEntregaColumn.Caption = "Entrega"

        ' Both adapters read Comun.CadenaConexion at this moment, so it must already hold the
        ' connection string when this dataset is initialized.
        taOrdenesCompra.Connection.ConnectionString = Comun.CadenaConexion
        taOrdenesCompraLineas.Connection.ConnectionString = Comun.CadenaConexion

        ' Lets an order row exist without a ProveedorID in this dataset, whatever the table's own
        ' definition says.
        Me.Ordenes_Compra.ProveedorIDColumn.AllowDBNull = True

        ' A temporary ArticulosDS is created only to read the article Codigo length, so TempCodigo
        ' accepts the same maximum; it is disposed afterwards.
        Dim dsArticulos As New ArticulosDS
        Me.Ordenes_Compra_Lineas.TempCodigoColumn.MaxLength = dsArticulos.Articulos.CodigoColumn.MaxLength
        ' Codigo is not forced unique, so rows with duplicate codes can be added without a
        ' constraint error.
        Me.Ordenes_Compra.CodigoColumn.Unique = False
        ' New line rows start with TempValida False unless another value is given.
        Me.Ordenes_Compra_Lineas.TempValidaColumn.DefaultValue = False
        dsArticulos.Dispose()

    End Sub

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

    ''' <summary>
    ''' Plain accessor; the TablaMantenimiento setter replaces this list for the orders and lines
    ''' tables, so a custom list must be set after the table.
    ''' </summary>
    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            _ColumnasMantenimiento = Value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal Value As System.Data.DataTable)
            ' Value must not be Nothing, since its TableName is read. Only the orders and lines
            ' tables change the other settings; any other table, such as Bases_Imponibles, keeps
            ' the previous columns, sort and returned column. _CampoCabecera is not changed here.
            _TablaMantenimiento = Value
            Select Case Value.TableName
                Case Me.Ordenes_Compra.TableName
                    ' The orders case lists four columns, without the ImporteSOLO_LISTADO column
                    ' that initialization adds.
                    _ColumnasMantenimiento = New ArrayList
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra.CodigoColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra.ProveedorIDColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra.NombreComercialColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra.FechaAltaColumn.ColumnName)
                    _ColumnaOrdenacion = Me.Ordenes_Compra.FechaAltaColumn.ColumnName
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
                    _ColumnaDevolver = Me.Ordenes_Compra.IDOrdenCompraColumn.ColumnName
                    _ColumnaAgrupacion = String.Empty
                Case Me.Ordenes_Compra_Lineas.TableName
                    ' Lines case: six columns, sorted by FechaEntrega descending, returning
                    ' IDOrdenCompraLinea and grouped by TempOrdenCompra.
                    _ColumnasMantenimiento = New ArrayList
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra_Lineas.TempOrdenCompraColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra_Lineas.TempCodigoColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra_Lineas.DescripcionColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra_Lineas.CantidadColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra_Lineas.TempCantidadServidaColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Ordenes_Compra_Lineas.FechaEntregaColumn.ColumnName)
                    _ColumnaOrdenacion = Me.Ordenes_Compra_Lineas.FechaEntregaColumn.ColumnName
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
                    _ColumnaDevolver = Me.Ordenes_Compra_Lineas.IDOrdenCompraLineaColumn.ColumnName
                    _ColumnaAgrupacion = Me.Ordenes_Compra_Lineas.TempOrdenCompraColumn.ColumnName
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Overwritten by the TablaMantenimiento setter for the orders and lines tables.
    ''' </summary>
    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal Value As String)
            _ColumnaOrdenacion = Value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal Value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds a column name; it defaults to IDOrdenCompra and becomes IDOrdenCompraLinea when
    ''' TablaMantenimiento is set to the lines table.
    ''' </summary>
    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            _ColumnaDevolver = Value
        End Set
    End Property

    ''' <summary>
    ''' An empty string means no grouping column; the lines table sets it to TempOrdenCompra.
    ''' </summary>
    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            _ColumnaAgrupacion = Value
        End Set
    End Property

End Class
