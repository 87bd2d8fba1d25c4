' Keeps an in-memory DataSet of three typed tables: Albaranes_Compra, Albaranes_Compra_Lineas and
' Bases_Imponibles. Both child tables hang on Albaranes_Compra through its IDAlbaranCompra column,
' with cascading foreign keys and navigation relations. InitClass builds the tables, constraints
' and relations, and InitVars re-reads the typed fields by name whenever the schema is rebuilt by
' deserialization, cloning, an XML read or a table removal. The Initialized handler then creates
' the table adapters, points the WithEvents table fields at the typed tables, creates an
' EstadoAlmacenDS instance and fills the IMantenimiento settings used to list headers. That
' handler needs the typed tables to exist already, so it runs only after the schema is built.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AlbaranesCompraDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class AlbaranesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Typed handle on the Albaranes_Compra table. InitClass creates it, and InitVars re-reads it
    ''' from the Tables collection by name, so it is Nothing whenever that table is absent.
    ''' </summary>
    Private tableAlbaranes_Compra As Albaranes_CompraDataTable

    Private tableAlbaranes_Compra_Lineas As Albaranes_Compra_LineasDataTable

    Private tableBases_Imponibles As Bases_ImponiblesDataTable

    ''' <summary>
    ''' Relation fields are set by InitClass and refreshed by InitVars from the Relations collection
    ''' by name; a missing relation leaves the field Nothing.
    ''' </summary>
    Private relationFK_Albaranes_Compra_Lineas_Albaranes_Compra As Global.System.Data.DataRelation

    Private relationFK_Albaranes_Compra_Bases_Imponibles As Global.System.Data.DataRelation

    ''' <summary>
    ''' Starts as IncludeSchema, so serialized copies carry their own XSD. InitClass assigns the
    ''' same value again, and Clone copies the current value to the clone.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket the schema build, and EndInit raises Initialized.
        ' ArticulosDS_Initialized therefore runs here and can rely on the tables that InitClass
        ' has just added.
        Me.BeginInit()
        Me.InitClass()
        ' The handlers are attached only after InitClass, so the tables and relations it adds do
        ' not reach SchemaChanged. Later removals do reach it, and they refresh the typed fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False leaves schema construction to this constructor, which rebuilds the schema
        ' from the serialized payload below instead of calling InitClass.
        MyBase.New(info, context, False)
        ' For a binary payload the base constructor has already restored the tables and relations.
        ' Only the typed fields are rebound here, with False so that each table's own InitVars is
        ' not called.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With an included schema, a scratch DataSet parses the stored XSD, and each known table
        ' found there is wrapped in its typed class. A table that is absent from the XSD is
        ' skipped, so its typed field is left Nothing by InitVars.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Albaranes_Compra")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_CompraDataTable(ds.Tables("Albaranes_Compra")))
            End If
            If (Not (ds.Tables("Albaranes_Compra_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_Compra_LineasDataTable(ds.Tables("Albaranes_Compra_Lineas")))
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
            ' Merge with MissingSchemaAction.Add brings in any schema items present in ds but not
            ' yet here, such as its relations, before InitVars binds the fields to them.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' In the other mode the stored XSD is read straight into this instance, with no typed
            ' wrapping step.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, so the rows land in the tables built
        ' above.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Albaranes_Compra() As Albaranes_CompraDataTable
        Get
            Return Me.tableAlbaranes_Compra
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Albaranes_Compra_Lineas() As Albaranes_Compra_LineasDataTable
        Get
            Return Me.tableAlbaranes_Compra_Lineas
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

    ''' <summary>
    ''' Shadows only to hide the collection from designer serialization; it returns the base
    ''' collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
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
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema. InitVars then binds the clone's typed table and
        ' relation fields to its own collections by name, and the serialization mode is copied by
        ' hand.
        Dim cln As AlbaranesCompraDS = CType(MyBase.Clone, AlbaranesCompraDS)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' With an included schema, the instance is cleared by Reset and refilled from a plain
        ' DataSet read. As in the deserialization constructor, each known table is wrapped in its
        ' typed class, the DataSet-level properties are copied and the rest is merged.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Albaranes_Compra")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_CompraDataTable(ds.Tables("Albaranes_Compra")))
            End If
            If (Not (ds.Tables("Albaranes_Compra_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_Compra_LineasDataTable(ds.Tables("Albaranes_Compra_Lineas")))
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
            ' After Reset, the WithEvents fields and the IMantenimiento settings still reference
            ' the discarded tables. The Initialized handler is called directly to rebind them,
            ' recreate the adapters and reapply captions and column settings.
            Me.ArticulosDS_Initialized(Me, Global.System.EventArgs.Empty)
        Else
            ' On this path the existing typed tables keep their layout and only data is read; the
            ' Initialized handler is not called again.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and read back as an XmlSchema object. Position must be
        ' reset to 0 first, or the reader would start at the end of the stream.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAlbaranes_Compra = CType(MyBase.Tables("Albaranes_Compra"), Albaranes_CompraDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAlbaranes_Compra) Is Nothing) Then
                Me.tableAlbaranes_Compra.InitVars()
            End If
        End If
        Me.tableAlbaranes_Compra_Lineas = CType(MyBase.Tables("Albaranes_Compra_Lineas"), Albaranes_Compra_LineasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAlbaranes_Compra_Lineas) Is Nothing) Then
                Me.tableAlbaranes_Compra_Lineas.InitVars()
            End If
        End If
        Me.tableBases_Imponibles = CType(MyBase.Tables("Bases_Imponibles"), Bases_ImponiblesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBases_Imponibles) Is Nothing) Then
                Me.tableBases_Imponibles.InitVars()
            End If
        End If
        Me.relationFK_Albaranes_Compra_Lineas_Albaranes_Compra = Me.Relations("FK_Albaranes_Compra_Lineas_Albaranes_Compra")
        Me.relationFK_Albaranes_Compra_Bases_Imponibles = Me.Relations("FK_Albaranes_Compra_Bases_Imponibles")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "AlbaranesCompraDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AlbaranesCompraDS.xsd"
        ' The tables are added before the constraints because each ForeignKeyConstraint references
        ' columns of both the parent and the child table.
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAlbaranes_Compra = New Albaranes_CompraDataTable()
        MyBase.Tables.Add(Me.tableAlbaranes_Compra)
        Me.tableAlbaranes_Compra_Lineas = New Albaranes_Compra_LineasDataTable()
        MyBase.Tables.Add(Me.tableAlbaranes_Compra_Lineas)
        Me.tableBases_Imponibles = New Bases_ImponiblesDataTable()
        MyBase.Tables.Add(Me.tableBases_Imponibles)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' Cascade rules tie each child row to its header. Deleting the header with IDAlbaranCompra
        ' 7 deletes its lines, and changing that ID from 7 to 8 rewrites AlbaranCompraID from 7 to
        ' 8 in the lines. AcceptRejectRule None means AcceptChanges and RejectChanges on a header
        ' are not pushed to the children.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Albaranes_Compra_Lineas_Albaranes_Compra", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Compra.IDAlbaranCompraColumn}, New Global.System.Data.DataColumn() {Me.tableAlbaranes_Compra_Lineas.AlbaranCompraIDColumn})
        Me.tableAlbaranes_Compra_Lineas.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Bases_Imponibles follows the same rules as the lines, keyed on the same parent column.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Albaranes_Compra_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Compra.IDAlbaranCompraColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.AlbaranCompraIDColumn})
        Me.tableBases_Imponibles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' False for createConstraints, because the matching constraints were added above; the
        ' relations serve child and parent navigation.
        Me.relationFK_Albaranes_Compra_Lineas_Albaranes_Compra = New Global.System.Data.DataRelation("FK_Albaranes_Compra_Lineas_Albaranes_Compra", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Compra.IDAlbaranCompraColumn}, New Global.System.Data.DataColumn() {Me.tableAlbaranes_Compra_Lineas.AlbaranCompraIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Albaranes_Compra_Lineas_Albaranes_Compra)
        Me.relationFK_Albaranes_Compra_Bases_Imponibles = New Global.System.Data.DataRelation("FK_Albaranes_Compra_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Compra.IDAlbaranCompraColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.AlbaranCompraIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Albaranes_Compra_Bases_Imponibles)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAlbaranes_Compra() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAlbaranes_Compra_Lineas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBases_Imponibles() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AlbaranesCompraDS = New AlbaranesCompraDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    Public Const LetraAlbaranCompra As String = "AC"
    Public Const LetraAbonoCompra As String = "BC"

    ''' <summary>
    ''' The adapters are created in the Initialized handler with ClearBeforeFill set to False, so
    ''' each Fill adds to the rows already loaded instead of replacing them.
    ''' </summary>
    Private taAlbaranes As AlbaranesCompraDSTableAdapters.Albaranes_CompraTableAdapter
    Private taAlbaranesLineas As AlbaranesCompraDSTableAdapters.Albaranes_Compra_LineasTableAdapter

    ''' <summary>
    ''' WithEvents aliases of the typed tables, set in the Initialized handler so that this class
    ''' can handle their events. They must be reassigned whenever the tables are replaced, as
    ''' ReadXmlSerializable does.
    ''' </summary>
    Dim WithEvents _Albaranes As Albaranes_CompraDataTable
    Dim WithEvents _AlbaranesLineas As Albaranes_Compra_LineasDataTable
    Dim WithEvents _BasesImponibles As Bases_ImponiblesDataTable

    ''' <summary>
    ''' Public notifications for callers to subscribe to; each uses its own handler delegate type
    ''' for its arguments.
    ''' </summary>
    Public Event onErrorAlbaranSinLineas As onErrorAlbaranSinLineasEventHandler
    Public Event onErrorCambioProveedorConLineasEnlazadas As onErrorCambioProveedorConLineasEnlazadasEventHandler
    Public Event onErrorCambioArticuloEnLineaEnlazada As onErrorCambioArticuloEnLineaEnlazadaEventHandler
    Public Event onErrorCambioArticuloConMovimientos As onErrorCambioArticuloConMovimientosEventHandler
    Public Event onMovimientoMaterial As onMovimientoMaterialEventHandler
    Public Event onCambioTarifaEnLinea As onCambioTarifaEnLineaEventHandler
    Public Event onSeleccionarArticuloVariosCodigosBarras As onSeleccionarArticuloVariosCodigosBarrasEventHandler

    ' Para procesar, evitar el control de algunos eventos...
    Dim iEventos As Integer = 0

    ''' <summary>
    ''' Declared WithEvents so this class can handle the events of the EstadoAlmacenDS instance
    ''' created in the Initialized handler.
    ''' </summary>
    Dim WithEvents oEstadoAlmacen As EstadoAlmacenDS

    ''' <summary>
    ''' Runs at EndInit and again from ReadXmlSerializable. It rebuilds everything on each call, so
    ''' a repeat call replaces the adapters, the EstadoAlmacenDS instance and the column list rather
    ''' than adding to them.
    ''' </summary>
    Private Sub ArticulosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taAlbaranes = New AlbaranesCompraDSTableAdapters.Albaranes_CompraTableAdapter
        taAlbaranesLineas = New AlbaranesCompraDSTableAdapters.Albaranes_Compra_LineasTableAdapter
        taAlbaranes.ClearBeforeFill = False
        taAlbaranesLineas.ClearBeforeFill = False
        oEstadoAlmacen = New EstadoAlmacenDS

        _Albaranes = Albaranes_Compra
        _AlbaranesLineas = Albaranes_Compra_Lineas
        _BasesImponibles = Bases_Imponibles

        ' Mantenimientos
        _ColumnasMantenimiento = New ArrayList()
        ' Column names shown by the maintenance listing, kept in the order they are added here.
        _ColumnasMantenimiento.Add(Albaranes_Compra.CodigoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Albaranes_Compra.ProveedorIDColumn.ColumnName)
        _ColumnasMantenimiento.Add(Albaranes_Compra.NombreComercialColumn.ColumnName)
        _ColumnasMantenimiento.Add(Albaranes_Compra.FechaAltaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Albaranes_Compra.CodigoProveedorColumn.ColumnName)
        _ColumnasMantenimiento.Add(Albaranes_Compra.AbonoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Albaranes_Compra.ImporteSOLO_LISTADOColumn.ColumnName)

        ' Listing defaults: newest FechaAlta first, IDAlbaranCompra as the return column, Codigo
        ' as the header field, and no grouping column.
        _TablaMantenimiento = Albaranes_Compra
        _ColumnaOrdenacion = Albaranes_Compra.FechaAltaColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Albaranes_Compra.IDAlbaranCompraColumn.ColumnName
        _CampoCabecera = Albaranes_Compra.CodigoColumn.ColumnName
        _ColumnaAgrupacion = String.Empty

        ' Captions are set on the shared column objects, so they apply wherever these columns are
        ' shown. AbonoColumn is not given a caption here and keeps its default.
        Albaranes_Compra.CodigoColumn.Caption = "Nº Albaran"
        Albaranes_Compra.ProveedorIDColumn.Caption = "Nº Proveedor"
        Albaranes_Compra.NombreComercialColumn.Caption = "Nombre Comercial"
        Albaranes_Compra.FechaAltaColumn.Caption = "Fecha Alta"
        Albaranes_Compra.CodigoProveedorColumn.Caption = "Albarán Prov."
        Albaranes_Compra.ImporteSOLO_LISTADOColumn.Caption = "Importe"

        ' Both connections take the value of Comun.CadenaConexion at this moment; a later change
        ' to it does not reach them.
        taAlbaranes.Connection.ConnectionString = Comun.CadenaConexion
        taAlbaranesLineas.Connection.ConnectionString = Comun.CadenaConexion

        ' ProveedorID is made nullable and Codigo non-unique at run time, overriding the schema
        ' from InitClass. Headers with no supplier or with a repeated Codigo therefore pass the
        ' table constraints.
        Albaranes_Compra.ProveedorIDColumn.AllowDBNull = True
        ' A temporary ArticulosDS is built only to copy Articulos.Codigo's MaxLength onto
        ' TempCodigo, so the column rejects a longer value. It is disposed once that length has
        ' been read.
        Dim dsAuxiliar As ArticulosDS = New ArticulosDS
        Albaranes_Compra_Lineas.TempCodigoColumn.MaxLength = dsAuxiliar.Articulos.CodigoColumn.MaxLength
        Albaranes_Compra.CodigoColumn.Unique = False
        ' New line rows start with TempValida set to False unless they are given a value.
        Albaranes_Compra_Lineas.TempValidaColumn.DefaultValue = False
        dsAuxiliar.Dispose()

        ' ponemos la recarga de los aalbaranes a FALSe para que conserve los datos ya cargados
        taAlbaranes.ClearBeforeFill = False
        taAlbaranesLineas.ClearBeforeFill = False

    End Sub

    ''' <summary>
    ''' Empty implementation of the IMantenimiento member; calling it has no effect.
    ''' </summary>
    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
    End Sub

    ''' <summary>
    ''' Filled in the Initialized handler. The setter stores the given list reference as is,
    ''' replacing the one built there.
    ''' </summary>
    Private _ColumnasMantenimiento As ArrayList

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            _ColumnasMantenimiento = Value
        End Set
    End Property

    ''' <summary>
    ''' Points at Albaranes_Compra after initialization, but the setter accepts any DataTable.
    ''' </summary>
    Private _TablaMantenimiento As DataTable
    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal Value As System.Data.DataTable)
            _TablaMantenimiento = Value
        End Set
    End Property

    Private _ColumnaOrdenacion As String
    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal Value As String)
            _ColumnaOrdenacion = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing fields for the remaining maintenance settings, all filled in the Initialized
    ''' handler.
    ''' </summary>
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion

    Private _ColumnaDevolver As String

    Private _CampoCabecera As String

    Private _ColumnaAgrupacion As String

End Class
