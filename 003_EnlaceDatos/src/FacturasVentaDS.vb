Imports System.Data
Imports System.Data.SqlClient
Imports System.Transactions
Imports AccesoFicherosExternos

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FacturasVentaDS")>  _
Partial Public Class FacturasVentaDS
    Inherits Global.System.Data.DataSet
    Implements IReglas
    Implements IMantenimiento
    
    Private tableFacturas_Venta As Facturas_VentaDataTable
    
    Private tableBases_Imponibles As Bases_ImponiblesDataTable
    
    Private relationFK_Facturas_Venta_Bases_Imponibles As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Defaults to IncludeSchema so serialized output carries the schema. The deserialization
    ''' constructor and ReadXmlSerializable check this mode to decide whether to rebuild the typed
    ''' tables from the embedded schema or to read the schema straight into this instance.
    ''' </summary>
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
        ' For binary payloads the base constructor has already restored the tables, so only the
        ' typed fields are re-bound, with InitVars(false) skipping the per-table column binding.
        ' Other payloads carry the schema as a string stored under "XmlSchema".
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is parsed into a scratch DataSet. Each known table is
        ' wrapped in its typed class, the dataset properties are copied, and the merge uses
        ' MissingSchemaAction.Add so extra tables or columns in the payload are kept instead of
        ' dropped.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Facturas_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Facturas_VentaDataTable(ds.Tables("Facturas_Venta")))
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
            ' Without an embedded schema mode the schema text is applied directly to this
            ' instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, and the SchemaChanged handlers are
        ' attached last.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Facturas_Venta() As Facturas_VentaDataTable
        Get
            Return Me.tableFacturas_Venta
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
        ' The base Clone copies the schema into a new FacturasVentaDS. InitVars then re-binds the
        ' typed table and relation fields on the copy, because they would otherwise stay unset or
        ' point at the wrong objects.
        Dim cln As FacturasVentaDS = CType(MyBase.Clone,FacturasVentaDS)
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
        ' Follows the same two paths as the deserialization constructor. Reset empties the dataset
        ' first, so adding the wrapped typed tables does not clash with tables of the same name
        ' already present.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Facturas_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Facturas_VentaDataTable(ds.Tables("Facturas_Venta")))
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
            ' Here the XML is read straight into this instance, and the typed fields are re-bound
            ' afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this dataset's schema to memory and rewinds to position 0 before reading it back.
        ' Without the rewind, XmlSchema.Read would start at the end of the stream and find
        ' nothing.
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
        Me.tableFacturas_Venta = CType(MyBase.Tables("Facturas_Venta"),Facturas_VentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturas_Venta) Is Nothing) Then
                Me.tableFacturas_Venta.InitVars
            End If
        End If
        Me.tableBases_Imponibles = CType(MyBase.Tables("Bases_Imponibles"),Bases_ImponiblesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBases_Imponibles) Is Nothing) Then
                Me.tableBases_Imponibles.InitVars
            End If
        End If
        Me.relationFK_Facturas_Venta_Bases_Imponibles = Me.Relations("FK_Facturas_Venta_Bases_Imponibles")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "FacturasVentaDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FacturasVentaDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFacturas_Venta = New Facturas_VentaDataTable
        MyBase.Tables.Add(Me.tableFacturas_Venta)
        Me.tableBases_Imponibles = New Bases_ImponiblesDataTable
        MyBase.Tables.Add(Me.tableBases_Imponibles)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Facturas_Venta_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableFacturas_Venta.IDFacturaVentaColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.FacturaVentaIDColumn})
        Me.tableBases_Imponibles.Constraints.Add(fkc)
        ' With AcceptRejectRule.None, AcceptChanges or RejectChanges on an invoice does not
        ' cascade to its tax bases. The Cascade rules do cascade: deleting an invoice row deletes
        ' its tax-base rows, and changing its IDFacturaVenta rewrites their FacturaVentaID.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The relation is created with createConstraints False because the foreign key was already
        ' added above. True would make the relation try to add a second constraint on the same
        ' columns.
        Me.relationFK_Facturas_Venta_Bases_Imponibles = New Global.System.Data.DataRelation("FK_Facturas_Venta_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tableFacturas_Venta.IDFacturaVentaColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.FacturaVentaIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Facturas_Venta_Bases_Imponibles)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFacturas_Venta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBases_Imponibles() As Boolean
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
        Dim ds As FacturasVentaDS = New FacturasVentaDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    ''' <summary>
    ''' Settings that describe how a maintenance list shows this data: visible columns, source
    ''' table, sort column and direction, the column whose value is returned, and grouping. The
    ''' Initialized handler fills them and the IMantenimiento properties expose them.
    ''' </summary>
    Private _ColumnasMantenimiento As System.Collections.ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _ColumnaAgrupacion As String

    ''' <summary>
    ''' WithEvents aliases of the two typed tables, so this class can handle their events. They are
    ''' assigned in the Initialized handler and are Nothing until then.
    ''' </summary>
    Private WithEvents _Facturas As Facturas_VentaDataTable
    Private WithEvents _BasesImponibles As Bases_ImponiblesDataTable

    Private iEventos As Integer = 0

#Region " Eventos "

    Public Event onModificacionFactura As onModificacionFacturaEventHandler
    Public Event onModificacionFacturasExportadas As onModificacionFacturasExportadasEventHandler
    Public Event onEliminacionFacturasExportadas As onEliminacionFacturasExportadasEventHandler

#End Region

    ''' <summary>
    ''' Runs once EndInit fires Initialized. It creates the table adapter and points the aliases at
    ''' the typed tables. It sets the maintenance list to four columns sorted by date descending,
    ''' returning IDFacturaVenta, with no grouping. It also sets captions and points the adapter's
    ''' connection at Comun.CadenaConexion, which every later Fill uses.
    ''' </summary>
    Private Sub FacturasVentaDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        taFacturasVenta = New FacturasVentaDSTableAdapters.Facturas_VentaTableAdapter

        _Facturas = Facturas_Venta
        _BasesImponibles = Bases_Imponibles

        _ColumnasMantenimiento = New System.Collections.ArrayList
        _ColumnasMantenimiento.Add(Facturas_Venta.CodigoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Facturas_Venta.NombreComercialColumn.ColumnName)
        _ColumnasMantenimiento.Add(Facturas_Venta.FechaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Facturas_Venta.ImporteSOLO_LISTADOColumn.ColumnName)
        _TablaMantenimiento = Facturas_Venta
        _ColumnaOrdenacion = Facturas_Venta.FechaColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Facturas_Venta.IDFacturaVentaColumn.ColumnName
        _CampoCabecera = Facturas_Venta.CodigoColumn.ColumnName
        _ColumnaAgrupacion = String.Empty
        Facturas_Venta.CodigoColumn.Caption = "Código"
        Facturas_Venta.NombreComercialColumn.Caption = "Nombre Comercial"
        ' TempImporteTotal and ImporteSOLO_LISTADO both get the caption "Importe Total", so
        ' whichever one a list shows has the same header.
        Facturas_Venta.TempImporteTotalColumn.Caption = "Importe Total"
        Facturas_Venta.ImporteSOLO_LISTADOColumn.Caption = "Importe Total"

        ' The first Nuevo overload never sets ClienteID. Allowing nulls in memory lets such a row
        ' be added while EnforceConstraints is on.
        Facturas_Venta.ClienteIDColumn.AllowDBNull = True

        taFacturasVenta.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    Public Overloads Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
    End Sub

    Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _ColumnasMantenimiento = value
        End Set
    End Property

    Property TablaMantenimiento() As DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal value As DataTable)
            _TablaMantenimiento = value
        End Set
    End Property

    Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property

    Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    ''' <summary>
    ''' Delivery-note dataset tied to the loaded invoices. It is created on demand by Cargar and by
    ''' the private Nuevo, cleared at the start of each Cargar(Filtro), and can also be supplied
    ''' through AlbaranesDS.
    ''' </summary>
    Private WithEvents _Albaranes As AlbaranesVentaDS

    Public Property AlbaranesDS() As AlbaranesVentaDS
        Get
            Return _Albaranes
        End Get
        Set(ByVal value As EnlaceDatos.AlbaranesVentaDS)
            _Albaranes = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps the single ID in a list so it goes through the same IN-filter path as a batch load.
    ''' </summary>
    Public Function Cargar(ByVal IDFactura As Integer) As Integer
        Try
            Dim colFacturas As New System.Collections.ArrayList
            colFacturas.Add(IDFactura)
            Return Cargar(colFacturas)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Try
            ' With an empty list no query runs and the function falls through, returning 0, the
            ' Integer default. Otherwise the filter is IDFacturaVenta IN (...) built from the list
            ' text that Comun.ArrayListToString produces.
            If ID.Count > 0 Then
                Return Cargar("IDFacturaVenta IN (" & Comun.ArrayListToString(ID) & ")", "")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal Filtro As String, Optional ByVal OrderBy As String = "") As Integer
        ' The base SELECT text is saved so WHERE and ORDER BY apply to this call only. Finally
        ' restores it even when the fill throws; otherwise the next call would append a second
        ' WHERE to an already filtered query.
        Dim ComText As String = taFacturasVenta.daFacturasVenta.SelectCommand.CommandText

        Try
            ' Both this dataset and the linked delivery notes are emptied first, so results from
            ' an earlier load never mix with this one.
            Clear()
            If Not IsNothing(_Albaranes) Then
                _Albaranes.Clear()
            End If

            If Trim(Filtro) <> String.Empty Then
                ' Example: base text Q and Filtro " Fecha > X " give Q & " WHERE Fecha > X ".
                ' Surrounding blanks are trimmed, and a blank filter leaves Q unchanged.
                taFacturasVenta.daFacturasVenta.SelectCommand.CommandText = ComText & " WHERE " & Trim(Filtro)
            End If

            If Trim(OrderBy) <> String.Empty Then
                ' ORDER BY is appended after any WHERE. An OrderBy with an empty filter gives Q &
                ' " ORDER BY ...".
                taFacturasVenta.daFacturasVenta.SelectCommand.CommandText &= " ORDER BY " & Trim(OrderBy)
            End If

            taFacturasVenta.Fill(Facturas_Venta)

            If IsNothing(_Albaranes) Then
                _Albaranes = New AlbaranesVentaDS
            End If
            ' Loads the delivery notes of the invoice IDs reported by DameIDsCargados, so the
            ' linked dataset matches exactly the invoices just filled.
            _Albaranes.CargarIDFactura(DameIDsCargados, True)

            AñadeTempFacturas()

            ' AcceptChanges runs after AñadeTempFacturas. Values it writes therefore count as
            ' unchanged, and freshly loaded rows show no pending edits.
            AcceptChanges()

            ' The result is the number of invoice rows now loaded, 0 when the filter matches
            ' nothing.
            Return Facturas_Venta.Count
        Catch ex As Exception
            Throw ex
        Finally
            taFacturasVenta.daFacturasVenta.SelectCommand.CommandText = ComText
        End Try
    End Function

    Public Function CargarPendientes() As Integer
        Try
            ' Loads the invoices whose IDs appear in the Efectos subquery. The numeric codes in it
            ' are matched as written, and the correlated inner query re-checks the linked effect's
            ' SituacionID.
            Return Cargar("IDFacturaVenta IN (SELECT FacturaID FROM Efectos ef WHERE TipoDocumentoID=8 AND (SituacionID=1 OR SituacionID=2 OR (SituacionID=4 AND EfectoID IN (SELECT IDEfecto FROM Efectos e WHERE e.IDEfecto=ef.EfectoID AND SituacionID < 3))))", "")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Overloads Function CargarMantenimiento() As Integer
        Try
            Clear()
            ' A fill happens only when TablaMantenimiento is the invoice table. For any other
            ' table nothing is loaded and 0 is returned. Unlike Cargar, no delivery notes are
            ' loaded and AcceptChanges is not called.
            Select Case TablaMantenimiento.TableName
                Case Facturas_Venta.TableName
                    taFacturasVenta.Fill(Facturas_Venta)
                    Return Facturas_Venta.Count
            End Select
        Catch e As Exception
            Throw e
        End Try
    End Function

    Public Overloads Function CargarMantenimiento(ByVal Filtro As String) As Integer
        ' Uses the same save, append-WHERE and restore pattern as Cargar. It skips the delivery
        ' notes and AñadeTempFacturas, so it only fills the header table for a list.
        Dim ComText As String = taFacturasVenta.daFacturasVenta.SelectCommand.CommandText

        Try
            Clear()

            If Trim(Filtro) <> String.Empty Then
                taFacturasVenta.daFacturasVenta.SelectCommand.CommandText = ComText & " WHERE " & Trim(Filtro)
            End If

            taFacturasVenta.Fill(Facturas_Venta)

            AcceptChanges()

            Return Facturas_Venta.Count
        Catch ex As Exception
            Throw ex
        Finally
            taFacturasVenta.daFacturasVenta.SelectCommand.CommandText = ComText
        End Try
    End Function

    Public Function Nuevo() As Integer
        Try
            ' QuitarEventos runs first and PonerEventos runs in Finally, so the pair stays
            ' balanced even when a payment-method lookup throws.
            QuitarEventos()

            Dim rowNueva As FacturasVentaDS.Facturas_VentaRow = Facturas_Venta.NewFacturas_VentaRow
            rowNueva.Fecha = Date.Today
            ' Defaults: today's date and the payment method returned for system clients. The
            ' financial-variation ID, percentage flag and amount are all read for that same
            ' payment method, so they stay consistent with it.
            rowNueva.FormaPagoID = FormasPagoDS.DameFormaPagoClientesSistema()
            rowNueva.VariacionFinancieraID = FormasPagoDS.DameVariacionFinancieraID(rowNueva.FormaPagoID)
            rowNueva.PorcVariacionF = Convert.ToBoolean(FormasPagoDS.DamePorcVariacionF(rowNueva.FormaPagoID))
            rowNueva.ImporteVariacionF = FormasPagoDS.DameImporteVariacionF(rowNueva.FormaPagoID)
            Facturas_Venta.AddFacturas_VentaRow(rowNueva)

            ' The returned ID is the value the table holds on the row after it was added; callers
            ' use it to find the new invoice.
            Return rowNueva.IDFacturaVenta
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function Nuevo(ByVal IDAlbaran As Integer, ByVal ProcesoAutomatico As Boolean, ByVal IDFormaPago As Integer) As Integer
        Try
            Dim colAlbaranes As New System.Collections.ArrayList
            colAlbaranes.Add(IDAlbaran)

            ' One delivery note is invoiced with today's date. AñadeTempFacturas runs after the
            ' private Nuevo has already restored its event pair.
            Dim IDFactura As Integer = Nuevo(colAlbaranes, Date.Today, ProcesoAutomatico, IDFormaPago)

            AñadeTempFacturas()

            Return IDFactura
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds one invoice from a list of delivery notes. An empty list adds no row and returns -1.
    ''' </summary>
    Private Function Nuevo(ByVal IDAlbaran As ArrayList, ByVal FechaFactura As Date, ByVal ProcesoAutomatico As Boolean, ByVal IDFormaPago As Integer) As Integer
        Try
            QuitarEventos()

            If IDAlbaran.Count > 0 Then
                If IsNothing(_Albaranes) Then
                    _Albaranes = New AlbaranesVentaDS
                End If

                ' Client, agent and the default payment method all come from the first delivery
                ' note only; the rest of the list is only marked as invoiced below.
                Dim ClienteID As Integer = AlbaranesVentaDS.DameClienteID(CInt(IDAlbaran(0)))
                Dim rowNueva As FacturasVentaDS.Facturas_VentaRow = Facturas_Venta.NewFacturas_VentaRow
                ' Example: IDFormaPago 3 sets FormaPagoID to 3, while -1 takes the payment method
                ' of the first delivery note. The description and the variation fields below are
                ' then derived from whichever ID was chosen.
                If IDFormaPago <> -1 Then
                    rowNueva.FormaPagoID = IDFormaPago
                Else
                    rowNueva.FormaPagoID = AlbaranesVentaDS.DameFormaPagoID(CInt(IDAlbaran(0)))
                End If
                rowNueva.TempFormaPago = FormasPagoDS.DameDescripcion(rowNueva.FormaPagoID)
                rowNueva.AgenteID = AlbaranesVentaDS.DameAgenteID(CInt(IDAlbaran(0)))
                rowNueva.TempAgente = AgentesDS.DameDescripcion(rowNueva.AgenteID)
                ' The client's fiscal and address data are copied into the invoice row, so the
                ' invoice keeps its own copy rather than reading the client record later.
                rowNueva.CIF = ClientesDS.DameCIF(ClienteID)
                rowNueva.ClienteID = ClienteID
                rowNueva.TempClienteSinIVA = ClientesDS.DameClienteSinIva(ClienteID)
                rowNueva.CodPostal = ClientesDS.DameCodPostal(ClienteID)
                rowNueva.Direccion = ClientesDS.DameDireccion(ClienteID)
                rowNueva.Fecha = FechaFactura
                rowNueva.NombreComercial = ClientesDS.DameNombreComercial(ClienteID)
                rowNueva.Pais = ClientesDS.DamePais(ClienteID)
                rowNueva.Poblacion = ClientesDS.DamePoblacion(ClienteID)
                rowNueva.Provincia = ClientesDS.DameProvincia(ClienteID)
                rowNueva.RazonSocial = ClientesDS.DameRazonSocial(ClienteID)
                rowNueva.ImporteVariacionF = FormasPagoDS.DameImporteVariacionF(rowNueva.FormaPagoID)
                rowNueva.VariacionFinancieraID = FormasPagoDS.DameVariacionFinancieraID(rowNueva.FormaPagoID)
                rowNueva.PorcVariacionF = Convert.ToBoolean(FormasPagoDS.DamePorcVariacionF(rowNueva.FormaPagoID))
                ' The row is added before the delivery notes are processed, so the IDFacturaVenta
                ' passed to FacturaAlbaranes is the one the table holds.
                Facturas_Venta.AddFacturas_VentaRow(rowNueva)

                ' AlbaranesDS returns _Albaranes, created above if it was Nothing. The delivery
                ' notes are linked to the new invoice first, and only then are their observations
                ' concatenated into the invoice by that same ID.
                Me.AlbaranesDS.FacturaAlbaranes(IDAlbaran, rowNueva.IDFacturaVenta, ProcesoAutomatico)
                rowNueva.Observaciones = Me.AlbaranesDS.DameObservacionesConcatenadas(rowNueva.IDFacturaVenta)
                Return rowNueva.IDFacturaVenta
            End If
            Return -1
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

End Class
