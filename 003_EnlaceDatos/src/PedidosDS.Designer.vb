Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PedidosDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
 Partial Public Class PedidosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento
    Implements IReglas

    Private tablePedidos As PedidosDataTable

    Private tablePedidos_Lineas As Pedidos_LineasDataTable

    Private tableBases_Imponibles As Bases_ImponiblesDataTable

    Private relationFK_pedidos_lineas_pedidos As Global.System.Data.DataRelation

    Private relationFK_Pedidos_Bases_Imponibles As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Const LetraPedido As String = "PV"
    Private taPedidos As PedidosDSTableAdapters.PedidosTableAdapter
    Private taPedidosLineas As PedidosDSTableAdapters.Pedidos_LineasTableAdapter
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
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
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Pedidos")) Is Nothing) Then
                MyBase.Tables.Add(New PedidosDataTable(ds.Tables("Pedidos")))
            End If
            If (Not (ds.Tables("Pedidos_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_LineasDataTable(ds.Tables("Pedidos_Lineas")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
     Public ReadOnly Property Pedidos() As PedidosDataTable
        Get
            Return Me.tablePedidos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
     Public ReadOnly Property Pedidos_Lineas() As Pedidos_LineasDataTable
        Get
            Return Me.tablePedidos_Lineas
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
        Dim cln As PedidosDS = CType(MyBase.Clone, PedidosDS)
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
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Pedidos")) Is Nothing) Then
                MyBase.Tables.Add(New PedidosDataTable(ds.Tables("Pedidos")))
            End If
            If (Not (ds.Tables("Pedidos_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Pedidos_LineasDataTable(ds.Tables("Pedidos_Lineas")))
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
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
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
        Me.tablePedidos = CType(MyBase.Tables("Pedidos"), PedidosDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePedidos) Is Nothing) Then
                Me.tablePedidos.InitVars()
            End If
        End If
        Me.tablePedidos_Lineas = CType(MyBase.Tables("Pedidos_Lineas"), Pedidos_LineasDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePedidos_Lineas) Is Nothing) Then
                Me.tablePedidos_Lineas.InitVars()
            End If
        End If
        Me.tableBases_Imponibles = CType(MyBase.Tables("Bases_Imponibles"), Bases_ImponiblesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBases_Imponibles) Is Nothing) Then
                Me.tableBases_Imponibles.InitVars()
            End If
        End If
        Me.relationFK_pedidos_lineas_pedidos = Me.Relations("FK_pedidos_lineas_pedidos")
        Me.relationFK_Pedidos_Bases_Imponibles = Me.Relations("FK_Pedidos_Bases_Imponibles")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "PedidosDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PedidosDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePedidos = New PedidosDataTable()
        MyBase.Tables.Add(Me.tablePedidos)
        Me.tablePedidos_Lineas = New Pedidos_LineasDataTable()
        MyBase.Tables.Add(Me.tablePedidos_Lineas)
        Me.tableBases_Imponibles = New Bases_ImponiblesDataTable()
        MyBase.Tables.Add(Me.tableBases_Imponibles)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_pedidos_lineas_pedidos", New Global.System.Data.DataColumn() {Me.tablePedidos.IDPedidoColumn}, New Global.System.Data.DataColumn() {Me.tablePedidos_Lineas.PedidoIDColumn})
        Me.tablePedidos_Lineas.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Pedidos_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tablePedidos.IDPedidoColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.PedidoIDColumn})
        Me.tableBases_Imponibles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_pedidos_lineas_pedidos = New Global.System.Data.DataRelation("FK_pedidos_lineas_pedidos", New Global.System.Data.DataColumn() {Me.tablePedidos.IDPedidoColumn}, New Global.System.Data.DataColumn() {Me.tablePedidos_Lineas.PedidoIDColumn}, False)
        Me.Relations.Add(Me.relationFK_pedidos_lineas_pedidos)
        Me.relationFK_Pedidos_Bases_Imponibles = New Global.System.Data.DataRelation("FK_Pedidos_Bases_Imponibles", New Global.System.Data.DataColumn() {Me.tablePedidos.IDPedidoColumn}, New Global.System.Data.DataColumn() {Me.tableBases_Imponibles.PedidoIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Pedidos_Bases_Imponibles)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePedidos() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePedidos_Lineas() As Boolean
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
        Dim ds As PedidosDS = New PedidosDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    Private WithEvents _Pedidos As PedidosDataTable
    Private WithEvents _PedidosLineas As Pedidos_LineasDataTable
    Private WithEvents _BasesImponibles As Bases_ImponiblesDataTable
    Public Event onErrorCambioClienteConLineasEnlazadas As onErrorCambioClienteConLineasEnlazadasEventHandler

    Public Event onErrorCambioArticuloEnLineaEnlazada As onErrorCambioArticuloEnLineaEnlazadaEventHandler

    Public Event onCambioTarifaEnLinea As onCambioTarifaEnLineaEventHandler
    Public Event onAvisoPedido As onAvisoPedidoEventHandler

    Public Event onSeleccionarArticuloVariosCodigosBarras As onSeleccionarArticuloVariosCodigosBarrasEventHandler

    Private iEventos As Integer = 0

    Private Sub PedidosDS_Initialized(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Initialized
        Me.taPedidos = New PedidosDSTableAdapters.PedidosTableAdapter
        Me.taPedidosLineas = New PedidosDSTableAdapters.Pedidos_LineasTableAdapter
        _Pedidos = Me.Pedidos
        _PedidosLineas = Me.Pedidos_Lineas
        _BasesImponibles = Me.Bases_Imponibles
        Me._ColumnasMantenimiento = New ArrayList
        Me._ColumnasMantenimiento.Add(Me.Pedidos.CodigoColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Pedidos.ClienteIDColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Pedidos.NombreComercialColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Pedidos.FechaAltaColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Pedidos.TempAgenteColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Pedidos.TempEstadoPedidoColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Pedidos.ImporteSOLO_LISTADOColumn.ColumnName)
        Me._TablaMantenimiento = Me.Pedidos
        Me._ColumnaOrdenacion = Me.Pedidos.FechaAltaColumn.ColumnName
        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        Me._ColumnaDevolver = Me.Pedidos.IDPedidoColumn.ColumnName
        Me._CampoCabecera = Me.Pedidos.CodigoColumn.ColumnName
        Me._ColumnaAgrupacion = String.Empty

        Me.Pedidos.CodigoColumn.Caption = "Nº Pedido"
        Me.Pedidos.ClienteIDColumn.Caption = "Nº Cliente"
        Me.Pedidos.NombreComercialColumn.Caption = "Nombre Comercial"
        Me.Pedidos.FechaAltaColumn.Caption = "Fecha Alta"
        Me.Pedidos.TempAgenteColumn.Caption = "Agente"
        Me.Pedidos.TempEstadoPedidoColumn.Caption = "Estado"
        Me.Pedidos.ImporteSOLO_LISTADOColumn.Caption = "Importe"

        Me.Pedidos_Lineas.TempPedidoColumn.Caption = "Nº Pedido"
        Me.Pedidos_Lineas.TempCantidadServidaColumn.Caption = "Servido"
        Me.Pedidos_Lineas.TempCodigoColumn.Caption = "Código"

        Me.taPedidos.Connection.ConnectionString = Comun.CadenaConexion
        Me.taPedidosLineas.Connection.ConnectionString = Comun.CadenaConexion
        Me.Pedidos.ClienteIDColumn.AllowDBNull = True
        Dim oArticulos As New ArticulosDS
        Me.Pedidos_Lineas.TempCodigoColumn.MaxLength = oArticulos.Articulos.CodigoColumn.MaxLength
        Me.Pedidos.CodigoColumn.Unique = False
        Me.Pedidos_Lineas.TempValidaColumn.DefaultValue = False
        Me.Pedidos.TempImporteTotalColumn.DefaultValue = 0 : Me.Pedidos.TempNetoColumn.DefaultValue = 0
        oArticulos.Dispose()
    End Sub

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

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
            _TablaMantenimiento = Value
            Select Case Value.TableName
                Case Me.Pedidos.TableName
                    _ColumnasMantenimiento = New ArrayList
                    _ColumnasMantenimiento.Add(Me.Pedidos.CodigoColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos.ClienteIDColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos.NombreComercialColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos.FechaAltaColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos.TempAgenteColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos.TempEstadoPedidoColumn.ColumnName)
                    _ColumnaOrdenacion = Me.Pedidos.FechaAltaColumn.ColumnName
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
                    _ColumnaDevolver = Me.Pedidos.IDPedidoColumn.ColumnName
                    _ColumnaAgrupacion = String.Empty
                Case Me.Pedidos_Lineas.TableName
                    _ColumnasMantenimiento = New ArrayList
                    _ColumnasMantenimiento.Add(Me.Pedidos_Lineas.TempPedidoColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos_Lineas.TempCodigoColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos_Lineas.DescripcionColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos_Lineas.CantidadColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos_Lineas.TempCantidadServidaColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Me.Pedidos_Lineas.FechaEntregaColumn.ColumnName)
                    _ColumnaOrdenacion = Me.Pedidos_Lineas.FechaEntregaColumn.ColumnName
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
                    _ColumnaDevolver = Me.Pedidos_Lineas.IDPedidoLineaColumn.ColumnName
                    _ColumnaAgrupacion = Me.Pedidos_Lineas.TempPedidoColumn.ColumnName
            End Select
        End Set
    End Property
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

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            _ColumnaDevolver = Value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            _ColumnaAgrupacion = Value
        End Set
    End Property


    Public Overloads Function Cargar(ByVal IDPedido As Integer) As Integer
        Try
            Dim array As New ArrayList
            array.Add(IDPedido)
            Return Me.Cargar(array)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function
    Public Overloads Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Try
            If ID.Count > 0 Then
                Return Cargar("IDPedido IN (" & Comun.ArrayListToString(ID) & ")")
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function
End Class
