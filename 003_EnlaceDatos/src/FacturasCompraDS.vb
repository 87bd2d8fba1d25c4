Option Strict Off
Option Explicit On

Imports EnlaceDatos.FacturasCompraDSTableAdapters

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FacturasCompraDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class FacturasCompraDS
    Inherits Global.System.Data.DataSet
    Implements IReglas
    Implements IMantenimiento
    
    ''' <summary>
    ''' Typed reference to the "Facturas_Compra" table; InitClass creates it, and InitVars re-binds
    ''' it by name whenever the table collection is rebuilt, so it can be Nothing if a deserialized
    ''' schema lacked that table.
    ''' </summary>
    Private tableFacturas_Compra As Facturas_CompraDataTable
    
    Private tableBases_Imponibles As Bases_ImponiblesDataTable
    
    ''' <summary>
    ''' Parent IDFacturaCompra to child FacturaCompraID; the matching foreign key constraint is
    ''' built separately in InitClass, so this relation only navigates and does not enforce anything
    ''' itself.
    ''' </summary>
    Private relationFK_Facturas_Compra_Bases_Imponibles As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Kept in this class's own field rather than in the base, which is why Clone copies it
    ''' explicitly onto the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Created in the Initialized handler; the Cargar and CargarMantenimiento overloads temporarily
    ''' rewrite its SelectCommand text and restore it in Finally, so the stored text is always the
    ''' unfiltered base query between calls.
    ''' </summary>
    Private taFacturasCompra As Facturas_CompraTableAdapter
    'IMantenimiento
    Private _ColumnasMantenimiento As ArrayList
    ''' <summary>
    ''' Maintenance-grid settings exposed through IMantenimiento; all of them are filled once in
    ''' FacturasCompraDS_Initialized and can be replaced by callers through the matching properties.
    ''' </summary>
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

    Public Const LetraFacturaCompra As String = "FC"

    ''' <summary>
    ''' Same table object as tableFacturas_Compra, held WithEvents so table events can be handled by
    ''' Handles clauses in this class.
    ''' </summary>
    Private WithEvents _Facturas As Facturas_CompraDataTable
    ''' <summary>
    ''' Delivery-note dataset linked to the loaded invoices; it may stay Nothing until Cargar or the
    ''' list-based Nuevo creates it on demand.
    ''' </summary>
    Private WithEvents _Albaranes As AlbaranesCompraDS
    Private WithEvents _BasesImponibles As Bases_ImponiblesDataTable
    Private iEventos As Integer = 0
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit; EndInit raises Initialized, which is what
        ' triggers FacturasCompraDS_Initialized and so creates the table adapter and maintenance
        ' settings.
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Handlers are attached after InitClass so building the initial tables and relation does
        ' not trigger SchemaChanged.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary form the base constructor already restored the tables, so only the typed
        ' fields are re-bound; passing False skips each table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Non-binary path: the schema travels as an XML string inside the serialization info and
        ' must be rebuilt before the row data is read.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, typed tables are built from a scratch untyped DataSet so the
        ' restored tables are the typed classes rather than plain DataTables.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Facturas_Compra")) Is Nothing) Then
                MyBase.Tables.Add(New Facturas_CompraDataTable(ds.Tables("Facturas_Compra")))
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
            ' Merge with MissingSchemaAction.Add brings in any remaining schema items from the
            ' scratch set, such as the relation, before InitVars binds the fields to them.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, whichever branch built it.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Facturas_Compra() As Facturas_CompraDataTable
        Get
            Return Me.tableFacturas_Compra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bases_Imponibles() As Bases_ImponiblesDataTable
        Get
            Return Me.tableBases_Imponibles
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
        ' The base Clone copies the schema but not this class's fields, so InitVars re-binds the
        ' typed table and relation references on the copy.
        Dim cln As FacturasCompraDS = CType(MyBase.Clone,FacturasCompraDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the tables; InitClass rebuilds
    ''' them on construction.
    ''' </summary>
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
        ' Mirrors the serialization constructor: Reset discards the current schema, then typed
        ' tables are recreated from the XML read into a scratch DataSet and merged in.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Facturas_Compra")) Is Nothing) Then
                MyBase.Tables.Add(New Facturas_CompraDataTable(ds.Tables("Facturas_Compra")))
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema the existing typed tables receive the data directly, and
            ' InitVars refreshes the fields afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and read back as an XmlSchema object; Position must
        ' return to 0 first or the reader would start at the end of the stream.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Parameterless form always re-initializes the tables' own column fields as well.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Lookup is by table name; a missing table gives Nothing, which the If checks below guard
        ' before calling the table's InitVars.
        Me.tableFacturas_Compra = CType(MyBase.Tables("Facturas_Compra"),Facturas_CompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturas_Compra) Is Nothing) Then
                Me.tableFacturas_Compra.InitVars
            End If
        End If
        Me.tableBases_Imponibles = CType(MyBase.Tables("Bases_Imponibles"),Bases_ImponiblesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBases_Imponibles) Is Nothing) Then
                Me.tableBases_Imponibles.InitVars
            End If
        End If
        ' Looked up by name from the relation collection, so it tracks whatever relation of that
        ' name the current schema holds.
        Me.relationFK_Facturas_Compra_Bases_Imponibles = Me.Relations("FK_Facturas_Compra_Bases_Imponibles")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "FacturasCompraDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FacturasCompraDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Both tables must be in the collection before the constraint and relation below can
        ' reference their columns.
        Me.tableFacturas_Compra = New Facturas_CompraDataTable()
        MyBase.Tables.Add(Me.tableFacturas_Compra)
        Me.tableBases_Imponibles = New Bases_ImponiblesDataTable()
        MyBase.Tables.Add(Me.tableBases_Imponibles)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Facturas_Compra_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableFacturas_Compra.IDFacturaCompraColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.FacturaCompraIDColumn})
        ' The constraint belongs to the child table Bases_Imponibles.
        Me.tableBases_Imponibles.Constraints.Add(fkc)
        ' None means AcceptChanges or RejectChanges on an invoice row is not cascaded to its
        ' tax-base rows.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Cascade: deleting an invoice row deletes its Bases_Imponibles rows, and changing an
        ' IDFacturaCompra from 5 to 6 rewrites FacturaCompraID 5 to 6 in the children.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The last argument False stops the relation from creating a second constraint, since fkc
        ' above was already added by hand.
        Me.relationFK_Facturas_Compra_Bases_Imponibles = New Global.System.Data.DataRelation("FK_Facturas_Compra_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableFacturas_Compra.IDFacturaCompraColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.FacturaCompraIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Facturas_Compra_Bases_Imponibles)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFacturas_Compra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBases_Imponibles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals re-bind the typed fields; adding a table or relation leaves the existing
        ' references as they are.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the schema; the returned type is a sequence with a single
        ' xs:any in this dataset's namespace, with the real schema added to the set passed in.
        Dim ds As FacturasCompraDS = New FacturasCompraDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    Public Event onErrorCambioProveedorConLineasEnlazadas As onErrorCambioProveedorConLineasEnlazadasEventHandler

    Public Event onModificacionFactura As onModificacionFacturaEventHandler

    Public Event onModificacionFacturasExportadas As onModificacionFacturasExportadasEventHandler

    Public Event onEliminacionFacturasExportadas As onEliminacionFacturasExportadasEventHandler

    ''' <summary>
    ''' Runs when EndInit raises Initialized, after InitClass has built the tables, so the column
    ''' objects used below already exist.
    ''' </summary>
    Private Sub FacturasCompraDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        'IMantenimiento
        taFacturasCompra = New Facturas_CompraTableAdapter()
        _Facturas = Me.Facturas_Compra
        _BasesImponibles = Me.Bases_Imponibles
        ' Five columns are offered for the maintenance listing, sorted by Fecha descending; the
        ' row's IDFacturaCompra is the value returned and Codigo is the header field, with no
        ' grouping column.
        _ColumnasMantenimiento = New ArrayList
        _ColumnasMantenimiento.Add(Facturas_Compra.CodigoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Facturas_Compra.CodigoProveedorColumn.ColumnName)
        _ColumnasMantenimiento.Add(Facturas_Compra.NombreComercialColumn.ColumnName)
        _ColumnasMantenimiento.Add(Facturas_Compra.FechaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Facturas_Compra.ImporteSOLO_LISTADOColumn.ColumnName)
        _TablaMantenimiento = Facturas_Compra
        _ColumnaOrdenacion = Facturas_Compra.FechaColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Facturas_Compra.IDFacturaCompraColumn.ColumnName
        _CampoCabecera = Facturas_Compra.CodigoColumn.ColumnName
        _ColumnaAgrupacion = String.Empty

        ' Captions are set only for these four columns; Fecha and the others keep their default
        ' captions.
        Facturas_Compra.CodigoColumn.Caption = "Código"
        Facturas_Compra.CodigoProveedorColumn.Caption = "Fact. Prov."
        Facturas_Compra.NombreComercialColumn.Caption = "Nombre Comercial"
        Facturas_Compra.ImporteSOLO_LISTADOColumn.Caption = "Importe"

        ' Lets an invoice row be added while ProveedorID is still null, as the parameterless Nuevo
        ' leaves it unset.
        Facturas_Compra.ProveedorIDColumn.AllowDBNull = True
        ' Every load in this class goes through this adapter, so the connection string must be set
        ' here before any Cargar call.
        taFacturasCompra.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            ' Assigning to the property name sets the return value; the getter hands out the same
            ' ArrayList instance, so a caller that edits it changes this configuration.
            ColumnasMantenimiento = _ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _ColumnasMantenimiento = value
        End Set
    End Property

    Public Property TablaMantenimiento() As DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            TablaMantenimiento = _TablaMantenimiento
        End Get
        Set(ByVal value As System.Data.DataTable)
            _TablaMantenimiento = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            ColumnaOrdenacion = _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            TipoOrdenacionColumna = _TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            ColumnaDevolver = _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            ColumnaAgrupacion = _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    Public Property AlbaranesDS() As AlbaranesCompraDS
        Get
            ' Cargar and the list-based Nuevo create an instance when this is Nothing, so a caller
            ' can supply its own before loading to share it.
            Return _Albaranes
        End Get
        Set(ByVal value As AlbaranesCompraDS)
            _Albaranes = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps one ID in a single-element list and defers to the list overload; for example 42
    ''' becomes a list holding 42.
    ''' </summary>
    Public Function Cargar(ByVal IDFactura As Integer) As Integer
        Try
            Dim alIDs As New ArrayList
            alIDs.Add(IDFactura)
            Return Cargar(alIDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Try
            ' Only a non-empty list runs a query; with an empty list nothing is cleared or loaded
            ' and the function reaches its end, returning the Integer default 0.
            If ID.Count > 0 Then
                ' The IDs are turned into the IN list by Comun.ArrayListToString and passed as the
                ' WHERE condition, with no ordering.
                Return Cargar("IDFacturaCompra IN (" & Comun.ArrayListToString(ID) & ")", "")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal Filtro As String, Optional ByVal OrderBy As String = "") As Integer
        ' The base SELECT text is saved so Finally can restore it even if Fill fails; otherwise
        ' the next load would append a second WHERE to an already filtered query.
        Dim strSelect As String = taFacturasCompra.daFacturasCompra.SelectCommand.CommandText
        Try
            ' Clearing both this dataset and the linked delivery notes keeps rows from a previous
            ' load from mixing with the new result.
            Me.Clear()
            If Not IsNothing(_Albaranes) Then
                _Albaranes.Clear()
            End If
            If Trim(Filtro) <> String.Empty Then
                ' The filter is appended to the base text exactly as given; for example "Fecha >
                ' @x" makes the command "<base> WHERE Fecha > @x", so it must be a valid SQL
                ' condition.
                taFacturasCompra.daFacturasCompra.SelectCommand.CommandText = strSelect & " WHERE " & Trim(Filtro)
            End If
            If Trim(OrderBy) <> String.Empty Then
                taFacturasCompra.daFacturasCompra.SelectCommand.CommandText &= " ORDER BY " & Trim(OrderBy)
            End If
            taFacturasCompra.Fill(Facturas_Compra)
            If IsNothing(_Albaranes) Then
                _Albaranes = New AlbaranesCompraDS()
            End If
            ' Delivery notes are loaded only after Fill, because DameIDsCargados works from the
            ' invoices just filled.
            _Albaranes.CargarIDFactura(DameIDsCargados())
            AñadeTempFacturas()
            ' Accepting changes last marks every row as Unchanged, including any values set by
            ' AñadeTempFacturas, so they are not sent back to the database as edits.
            Me.AcceptChanges()
            ' The count is of invoice rows only, not of tax-base or delivery-note rows.
            Return Facturas_Compra.Count
        Catch ex As Exception
            Throw ex
        Finally
            taFacturasCompra.daFacturasCompra.SelectCommand.CommandText = strSelect
        End Try
    End Function

    Public Function CargarPendientes() As Integer
        Try
            ' Loads invoices whose IDFacturaCompra appears as FacturaID in Efectos rows meeting
            ' the listed TipoDocumentoID and SituacionID conditions; the numeric codes are passed
            ' through unchanged.
            Return Cargar("IDFacturaCompra IN (SELECT FacturaID FROM Efectos ef WHERE TipoDocumentoID=4 AND (SituacionID=1 OR SituacionID=2 OR (SituacionID=4 AND EfectoID IN (SELECT IDEfecto FROM Efectos e WHERE e.IDEfecto=ef.EfectoID AND SituacionID < 3))))", "")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function CargarMantenimiento() As Integer
        Try
            Me.Clear()
            ' Fills only when the maintenance table is Facturas_Compra; any other table falls
            ' through and returns 0 with the dataset left cleared.
            Select Case TablaMantenimiento.TableName
                Case Facturas_Compra.TableName
                    ' Unlike Cargar, this loads no delivery notes and uses the unfiltered base
                    ' query.
                    taFacturasCompra.Fill(Facturas_Compra)
                    Return Facturas_Compra.Count
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function CargarMantenimiento(ByVal Filtro As String) As Integer
        ' Same save, append and restore pattern as Cargar, but without ORDER BY and without
        ' loading delivery notes, which suits the maintenance list.
        Dim strSelect As String = taFacturasCompra.daFacturasCompra.SelectCommand.CommandText
        Try
            Me.Clear()
            If Trim(Filtro) <> String.Empty Then
                taFacturasCompra.daFacturasCompra.SelectCommand.CommandText = strSelect & " WHERE " & Trim(Filtro)
            End If
            taFacturasCompra.Fill(Facturas_Compra)
            Me.AcceptChanges()
            Return Facturas_Compra.Count
        Catch ex As Exception
            Throw ex
        Finally
            taFacturasCompra.daFacturasCompra.SelectCommand.CommandText = strSelect
        End Try
    End Function

    Public Function Nuevo() As Integer
        Try
            ' QuitarEventos and PonerEventos bracket the row creation, and PonerEventos sits in
            ' Finally so it runs even when adding the row throws.
            QuitarEventos()
            Dim fila As Facturas_CompraRow = Facturas_Compra.NewFacturas_CompraRow()
            fila.Fecha = Date.Today
            ' The payment method comes from FormasPagoDS.DameFormaPagoProvedoresSistema;
            ' VariacionFinancieraID 1 and PorcVariacionF True are fixed defaults.
            fila.FormaPagoID = FormasPagoDS.DameFormaPagoProvedoresSistema()
            fila.VariacionFinancieraID = 1
            fila.PorcVariacionF = True
            Facturas_Compra.AddFacturas_CompraRow(fila)
            ' The ID is read after the row joins the table, so it is the value the table holds for
            ' the new row.
            Return fila.IDFacturaCompra
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function Nuevo(ByVal IDAlbaran As Integer) As Integer
        Try
            Dim alIDs As New ArrayList
            alIDs.Add(IDAlbaran)
            ' The invoice is dated today; AñadeTempFacturas runs afterwards, outside the
            ' QuitarEventos and PonerEventos pair used by the private overload.
            Dim iIDFactura As Integer = Nuevo(alIDs, Date.Today)
            AñadeTempFacturas()
            Return iIDFactura
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Every header field is copied from the first delivery note in the list; for {7, 9} the
    ''' supplier, CIF, address and payment method all come from note 7, while both notes are linked
    ''' to the invoice.
    ''' </summary>
    Private Function Nuevo(ByVal IDAlbaran As ArrayList, ByVal FechaFactura As Date) As Integer
        Try
            QuitarEventos()
            ' An empty list adds no row and returns -1, which callers must distinguish from a real
            ' ID.
            If IDAlbaran.Count > 0 Then
                If IsNothing(_Albaranes) Then
                    _Albaranes = New AlbaranesCompraDS()
                End If
                Dim iProveedorID As Integer = AlbaranesCompraDS.DameProveedorID(CInt(IDAlbaran(0)))
                Dim fila As Facturas_CompraRow = Facturas_Compra.NewFacturas_CompraRow()
                fila.FormaPagoID = AlbaranesCompraDS.DameFormaPagoID(CInt(IDAlbaran(0)))
                ' TempFormaPago holds the description looked up for the payment method just
                ' copied, so it must be set after FormaPagoID.
                fila.TempFormaPago = FormasPagoDS.DameDescripcion(fila.FormaPagoID)
                fila.CIF = AlbaranesCompraDS.DameCIF(CInt(IDAlbaran(0)))
                fila.ProveedorID = iProveedorID
                fila.CodPostal = AlbaranesCompraDS.DameCodPostal(CInt(IDAlbaran(0)))
                fila.Direccion = AlbaranesCompraDS.DameDireccion(CInt(IDAlbaran(0)))
                fila.Fecha = FechaFactura
                fila.NombreComercial = AlbaranesCompraDS.DameNombreComercial(CInt(IDAlbaran(0)))
                fila.Pais = AlbaranesCompraDS.DamePais(CInt(IDAlbaran(0)))
                fila.Poblacion = AlbaranesCompraDS.DamePoblacion(CInt(IDAlbaran(0)))
                fila.Provincia = AlbaranesCompraDS.DameProvincia(CInt(IDAlbaran(0)))
                fila.RazonSocial = AlbaranesCompraDS.DameRazonSocial(CInt(IDAlbaran(0)))
                fila.ImporteVariacionF = 0
                fila.VariacionFinancieraID = 1
                fila.PorcVariacionF = True
                Facturas_Compra.AddFacturas_CompraRow(fila)
                ' The row is added before linking so FacturaAlbaranes receives the ID the new row
                ' holds in the table; AlbaranesDS reads the same field that was created above if
                ' it was Nothing.
                AlbaranesDS.FacturaAlbaranes(IDAlbaran, fila.IDFacturaCompra)
                ' Observaciones is set after the row is in the table, so it is a change to an
                ' added row rather than part of its initial values.
                fila.Observaciones = AlbaranesCompraDS.DameObservaciones(CInt(IDAlbaran(0)))
                Return fila.IDFacturaCompra
            End If
            Return -1
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
    
End Class
