' Holds sales delivery notes as a typed DataSet with three tables: headers (Albaranes_Venta),
' their lines (Albaranes_Venta_Lineas) and tax bases (Bases_Imponibles), each child linked to the
' header's IDAlbaranVenta. The schema is built in InitClass or rebuilt from serialized data.
' InitVars then points the typed fields at the tables and relations found by name in the
' collections, and SchemaChanged reruns it whenever a table or relation is removed. When the
' schema travels with the data, it is read into a plain DataSet first, each known table is wrapped
' in its typed class, and the contents are merged in. The class also carries state and events for
' the IMantenimiento and IReglas interfaces.
Option Strict On
Imports System.Data.OleDb
Imports EnlaceDatos.AlbaranesVentaDSTableAdapters
Imports EnlaceDatos.Funciones
Imports System.Transactions

<Global.System.Serializable(), _
 Global.System.Xml.Serialization.XmlRootAttribute("AlbaranesVentaDS"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' These typed references mirror entries in MyBase.Tables and are refreshed by InitVars. One
    ''' becomes Nothing when the collection has no table with that name, for example after reading a
    ''' schema that lacks it.
    ''' </summary>
    Private tableAlbaranes_Venta As Albaranes_VentaDataTable
    Private tableAlbaranes_Venta_Lineas As Albaranes_Venta_LineasDataTable
    Private tableBases_Imponibles As Bases_ImponiblesDataTable
    ''' <summary>
    ''' Re-pointed by InitVars through a lookup by name in Relations, so it is Nothing if no
    ''' relation with that name exists.
    ''' </summary>
    Private relationFK_Albaranes_Venta_Bases_Imponibles As Global.System.Data.DataRelation
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It defaults to IncludeSchema, and
    ''' Clone copies it explicitly onto the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Const LetraAlbaranVenta As String = "AV"
    Public Const LetraAbonoVenta As String = "BV"

    ''' <summary>
    ''' TableAdapter para el mantenimiento
    ''' </summary>
    Private taAlbaranes As Albaranes_VentaTableAdapter
    Private taAlbaranesLineas As Albaranes_Venta_LineasTableAdapter

    ''' <summary>
    ''' Lista de las columnas a mostrar en el mantenimiento
    ''' </summary>
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String
    ''' <summary>
    ''' Declared WithEvents so that methods of this partial class can handle the tables' events with
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents _Albaranes As Albaranes_VentaDataTable
    Private WithEvents _AlbaranesLineas As Albaranes_Venta_LineasDataTable
    Private WithEvents _BasesImponibles As Bases_ImponiblesDataTable

    Public Event onErrorAlbaranSinLineas As onErrorAlbaranSinLineasEventHandler
    Public Event onErrorPedidoEstadoIncorrecto As onErrorPedidoEstadoIncorrectoEventHandler
    Public Event onCambioImporteAlbaran As onCambioImporteAlbaranEventHandler
    Public Event onLineasTicketCantidadNegativa As onLineasTicketCantidadNegativaEventHandler
    Private iEventos As Integer = 0


    Private WithEvents oEstadoAlmacen As EstadoAlmacenDS

    Public Property EsTPV() As Boolean = False

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' InitClass runs between BeginInit and EndInit, so the tables, constraints and relations
        ' are added as one initialization. The SchemaChanged handlers are attached only
        ' afterwards, so those additions never reach it.
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument stops the base from building the schema itself, which leaves this
        ' constructor to rebuild it.
        MyBase.New(info, context, False)
        ' For a binary stream the typed tables are expected to be in the collection already.
        ' InitVars(False) only re-points the typed fields and skips each table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema arrives as an XML string stored under the "XmlSchema" entry.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema, the schema is loaded into a throwaway DataSet, and each table it
        ' contains is wrapped in its typed class before being added. This is required because
        ' InitVars casts the tables by name to the typed classes, and a plain DataTable would fail
        ' that cast.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Albaranes_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_VentaDataTable(ds.Tables("Albaranes_Venta")))
            End If
            If (Not (ds.Tables("Albaranes_Venta_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_Venta_LineasDataTable(ds.Tables("Albaranes_Venta_Lineas")))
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
            ' With preserveChanges False and MissingSchemaAction.Add, any schema items from the
            ' temporary set that are not yet present, such as constraints and relations, are added
            ' here.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The rows are read only after the schema exists, because they need the tables and columns
        ' to land in.
        Me.GetSerializationData(info, context)
        ' Attached last, so the table additions above do not trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Albaranes_Venta() As Albaranes_VentaDataTable
        Get
            ' Returns the cached reference, so it reflects the collection only as of the last
            ' InitVars.
            Return Me.tableAlbaranes_Venta
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Albaranes_Venta_Lineas() As Albaranes_Venta_LineasDataTable
        Get
            Return Me.tableAlbaranes_Venta_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Bases_Imponibles() As Bases_ImponiblesDataTable
        Get
            Return Me.tableBases_Imponibles
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        ' The base Clone copies the schema into a new instance of this class. InitVars then
        ' re-points the clone's typed fields at its own tables rather than leaving them on the
        ' source's.
        Dim cln As AlbaranesVentaDS = CType(MyBase.Clone(), AlbaranesVentaDS)
        cln.InitVars()
        ' Without this line the clone would report its own constructor default. For example, a
        ' source set to ExcludeSchema would produce a clone reporting IncludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from persisting the Tables and Relations collections,
        ' because the schema is rebuilt in code.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' This is the XML-serialization read path. With IncludeSchema, Reset empties this set, and
        ' the whole document (schema and rows) is read into a plain DataSet. Its tables are then
        ' wrapped in typed classes and merged in, using the same steps as the serialization
        ' constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Albaranes_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_VentaDataTable(ds.Tables("Albaranes_Venta")))
            End If
            If (Not (ds.Tables("Albaranes_Venta_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Albaranes_Venta_LineasDataTable(ds.Tables("Albaranes_Venta_Lineas")))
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
        Else
            ' Without an embedded schema, the XML is read directly into the existing typed tables
            ' before the fields are refreshed.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this set's schema into memory and parses it back as an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is needed because the writer leaves the position at the end; reading from
        ' there would yield nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        ' The default refreshes both the typed fields and each table's internal column references.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAlbaranes_Venta = CType(MyBase.Tables("Albaranes_Venta"), Albaranes_VentaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAlbaranes_Venta) Is Nothing) Then
                Me.tableAlbaranes_Venta.InitVars()
            End If
        End If
        Me.tableAlbaranes_Venta_Lineas = CType(MyBase.Tables("Albaranes_Venta_Lineas"), Albaranes_Venta_LineasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAlbaranes_Venta_Lineas) Is Nothing) Then
                Me.tableAlbaranes_Venta_Lineas.InitVars()
            End If
        End If
        Me.tableBases_Imponibles = CType(MyBase.Tables("Bases_Imponibles"), Bases_ImponiblesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBases_Imponibles) Is Nothing) Then
                Me.tableBases_Imponibles.InitVars()
            End If
        End If
        Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta = Me.Relations("FK_Albaranes_Venta_Lineas_Albaranes_Venta")
        Me.relationFK_Albaranes_Venta_Bases_Imponibles = Me.Relations("FK_Albaranes_Venta_Bases_Imponibles")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        ' The namespace set here is also the one GetTypedDataSetSchema advertises for the xs:any
        ' element.
        Me.DataSetName = "AlbaranesVentaDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AlbaranesVentaDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAlbaranes_Venta = New Albaranes_VentaDataTable()
        ' Tables must be in the collection before the constraints below are created, because every
        ' constraint joins columns from two tables in this set.
        MyBase.Tables.Add(Me.tableAlbaranes_Venta)
        Me.tableAlbaranes_Venta_Lineas = New Albaranes_Venta_LineasDataTable()
        MyBase.Tables.Add(Me.tableAlbaranes_Venta_Lineas)
        Me.tableBases_Imponibles = New Bases_ImponiblesDataTable()
        MyBase.Tables.Add(Me.tableBases_Imponibles)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' Each foreign key is added to the child table it constrains. Because EnforceConstraints
        ' is True, a line or tax base row whose AlbaranVentaID matches no header is rejected.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Albaranes_Venta_Lineas_Albaranes_Venta", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Venta.IDAlbaranVentaColumn}, New Global.System.Data.DataColumn() {Me.tableAlbaranes_Venta_Lineas.AlbaranVentaIDColumn})
        Me.tableAlbaranes_Venta_Lineas.Constraints.Add(fkc)
        ' AcceptRejectRule None means AcceptChanges or RejectChanges on a header row does not
        ' spread to its children.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' With Cascade, deleting a header deletes its lines and tax bases. Changing a header's
        ' IDAlbaranVenta from 5 to 7 rewrites AlbaranVentaID from 5 to 7 in every child row.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Albaranes_Venta_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Venta.IDAlbaranVentaColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.AlbaranVentaIDColumn})
        Me.tableBases_Imponibles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The final False keeps the relation from creating its own constraints, since the matching
        ' foreign keys were added explicitly above. The relations only provide navigation between
        ' header and child rows.
        Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta = New Global.System.Data.DataRelation("FK_Albaranes_Venta_Lineas_Albaranes_Venta", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Venta.IDAlbaranVentaColumn}, New Global.System.Data.DataColumn() {Me.tableAlbaranes_Venta_Lineas.AlbaranVentaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)
        Me.relationFK_Albaranes_Venta_Bases_Imponibles = New Global.System.Data.DataRelation("FK_Albaranes_Venta_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableAlbaranes_Venta.IDAlbaranVentaColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.AlbaranVentaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Albaranes_Venta_Bases_Imponibles)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAlbaranes_Venta() As Boolean
        ' Returning False keeps designers from persisting this table's contents; the same applies
        ' to the next two tables.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAlbaranes_Venta_Lineas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBases_Imponibles() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here, because a removed table or relation must not stay cached.
        ' After InitVars runs, the matching field becomes Nothing. Additions are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AlbaranesVentaDS = New AlbaranesVentaDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable())
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Return type
    End Function

End Class
