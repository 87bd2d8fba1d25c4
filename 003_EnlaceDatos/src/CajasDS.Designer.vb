'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("CajasDS"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class CajasDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    Private tableCajas As CajasDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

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
            If (Not (ds.Tables("Cajas")) Is Nothing) Then
                MyBase.Tables.Add(New CajasDataTable(ds.Tables("Cajas")))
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
    Public ReadOnly Property Cajas() As CajasDataTable
        Get
            Return Me.tableCajas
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
        Dim cln As CajasDS = CType(MyBase.Clone, CajasDS)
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
            If (Not (ds.Tables("Cajas")) Is Nothing) Then
                MyBase.Tables.Add(New CajasDataTable(ds.Tables("Cajas")))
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
        Me.tableCajas = CType(MyBase.Tables("Cajas"), CajasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCajas) Is Nothing) Then
                Me.tableCajas.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "CajasDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CajasDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCajas = New CajasDataTable()
        MyBase.Tables.Add(Me.tableCajas)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCajas() As Boolean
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
        Dim ds As CajasDS = New CajasDS()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub CajasRowChangeEventHandler(ByVal sender As Object, ByVal e As CajasRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class CajasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDCaja As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTempEstadoCajaID As Global.System.Data.DataColumn

        Private columnTempEstadoCajaTexto As Global.System.Data.DataColumn

        Private columnTempVendedor As Global.System.Data.DataColumn

        Private columnTempVendedorID As Global.System.Data.DataColumn

        Private columnClienteID As Global.System.Data.DataColumn

        Private columnImpresora As Global.System.Data.DataColumn

        Private columnNombreTienda As Global.System.Data.DataColumn

        Private columnCabeceraTicket As Global.System.Data.DataColumn

        Private columnPieTicket As Global.System.Data.DataColumn

        Private columnBancoID As Global.System.Data.DataColumn

        Private columnTempCliente As Global.System.Data.DataColumn

        Private columnImprimirTicket As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Cajas"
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
        Public ReadOnly Property IDCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCaja
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempEstadoCajaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEstadoCajaID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempEstadoCajaTextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEstadoCajaTexto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempVendedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempVendedorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempVendedorID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ClienteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreTiendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTienda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CabeceraTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicket
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PieTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPieTicket
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BancoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImprimirTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimirTicket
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CajasRow
            Get
                Return CType(Me.Rows(index), CajasRow)
            End Get
        End Property

        Public Event CajasRowChanging As CajasRowChangeEventHandler

        Public Event CajasRowChanged As CajasRowChangeEventHandler

        Public Event CajasRowDeleting As CajasRowChangeEventHandler

        Public Event CajasRowDeleted As CajasRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddCajasRow(ByVal row As CajasRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddCajasRow(ByVal Codigo As String, ByVal TempEstadoCajaID As Integer, ByVal TempEstadoCajaTexto As String, ByVal TempVendedor As String, ByVal TempVendedorID As Integer, ByVal ClienteID As Integer, ByVal Impresora As String, ByVal NombreTienda As String, ByVal CabeceraTicket As String, ByVal PieTicket As String, ByVal BancoID As Integer, ByVal TempCliente As String, ByVal ImprimirTicket As Boolean) As CajasRow
            Dim rowCajasRow As CajasRow = CType(Me.NewRow, CajasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, TempEstadoCajaID, TempEstadoCajaTexto, TempVendedor, TempVendedorID, ClienteID, Impresora, NombreTienda, CabeceraTicket, PieTicket, BancoID, TempCliente, ImprimirTicket}
            rowCajasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCajasRow)
            Return rowCajasRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDCaja(ByVal IDCaja As Integer) As CajasRow
            Return CType(Me.Rows.Find(New Object() {IDCaja}), CajasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CajasDataTable = CType(MyBase.Clone, CajasDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CajasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDCaja = MyBase.Columns("IDCaja")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTempEstadoCajaID = MyBase.Columns("TempEstadoCajaID")
            Me.columnTempEstadoCajaTexto = MyBase.Columns("TempEstadoCajaTexto")
            Me.columnTempVendedor = MyBase.Columns("TempVendedor")
            Me.columnTempVendedorID = MyBase.Columns("TempVendedorID")
            Me.columnClienteID = MyBase.Columns("ClienteID")
            Me.columnImpresora = MyBase.Columns("Impresora")
            Me.columnNombreTienda = MyBase.Columns("NombreTienda")
            Me.columnCabeceraTicket = MyBase.Columns("CabeceraTicket")
            Me.columnPieTicket = MyBase.Columns("PieTicket")
            Me.columnBancoID = MyBase.Columns("BancoID")
            Me.columnTempCliente = MyBase.Columns("TempCliente")
            Me.columnImprimirTicket = MyBase.Columns("ImprimirTicket")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDCaja = New Global.System.Data.DataColumn("IDCaja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCaja)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTempEstadoCajaID = New Global.System.Data.DataColumn("TempEstadoCajaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempEstadoCajaID)
            Me.columnTempEstadoCajaTexto = New Global.System.Data.DataColumn("TempEstadoCajaTexto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempEstadoCajaTexto)
            Me.columnTempVendedor = New Global.System.Data.DataColumn("TempVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempVendedor)
            Me.columnTempVendedorID = New Global.System.Data.DataColumn("TempVendedorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempVendedorID)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteID)
            Me.columnImpresora = New Global.System.Data.DataColumn("Impresora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora)
            Me.columnNombreTienda = New Global.System.Data.DataColumn("NombreTienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTienda)
            Me.columnCabeceraTicket = New Global.System.Data.DataColumn("CabeceraTicket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicket)
            Me.columnPieTicket = New Global.System.Data.DataColumn("PieTicket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPieTicket)
            Me.columnBancoID = New Global.System.Data.DataColumn("BancoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoID)
            Me.columnTempCliente = New Global.System.Data.DataColumn("TempCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCliente)
            Me.columnImprimirTicket = New Global.System.Data.DataColumn("ImprimirTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimirTicket)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCaja}, True))
            Me.columnIDCaja.AutoIncrement = True
            Me.columnIDCaja.AutoIncrementSeed = -1
            Me.columnIDCaja.AutoIncrementStep = -1
            Me.columnIDCaja.AllowDBNull = False
            Me.columnIDCaja.ReadOnly = True
            Me.columnIDCaja.Unique = True
            Me.columnCodigo.MaxLength = 50
            Me.columnImpresora.MaxLength = 250
            Me.columnNombreTienda.MaxLength = 250
            Me.columnCabeceraTicket.MaxLength = 2147483647
            Me.columnPieTicket.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewCajasRow() As CajasRow
            Return CType(Me.NewRow, CajasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CajasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CajasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CajasRowChanged(Me, New CajasRowChangeEvent(CType(e.Row, CajasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CajasRowChanging(Me, New CajasRowChangeEvent(CType(e.Row, CajasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CajasRowDeleted(Me, New CajasRowChangeEvent(CType(e.Row, CajasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CajasRowDeleting(Me, New CajasRowChangeEvent(CType(e.Row, CajasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveCajasRow(ByVal row As CajasRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CajasDS = New CajasDS()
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
            attribute2.FixedValue = "CajasDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CajasRow
        Inherits Global.System.Data.DataRow

        Private tableCajas As CajasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCajas = CType(Me.Table, CajasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDCaja() As Integer
            Get
                Return CType(Me(Me.tableCajas.IDCajaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCajas.IDCajaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.CodigoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.CodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempEstadoCajaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableCajas.TempEstadoCajaIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempEstadoCajaID' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCajas.TempEstadoCajaIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempEstadoCajaTexto() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.TempEstadoCajaTextoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempEstadoCajaTexto' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.TempEstadoCajaTextoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempVendedor() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.TempVendedorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempVendedor' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.TempVendedorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempVendedorID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableCajas.TempVendedorIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempVendedorID' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCajas.TempVendedorIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableCajas.ClienteIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteID' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCajas.ClienteIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Impresora() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.ImpresoraColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Impresora' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.ImpresoraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NombreTienda() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.NombreTiendaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTienda' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.NombreTiendaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CabeceraTicket() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.CabeceraTicketColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CabeceraTicket' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.CabeceraTicketColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PieTicket() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.PieTicketColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PieTicket' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.PieTicketColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BancoID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableCajas.BancoIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoID' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCajas.BancoIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempCliente() As String
            Get
                Try
                    Return CType(Me(Me.tableCajas.TempClienteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCliente' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCajas.TempClienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImprimirTicket() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableCajas.ImprimirTicketColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImprimirTicket' de la tabla 'Cajas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableCajas.ImprimirTicketColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableCajas.CodigoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodigoNull()
            Me(Me.tableCajas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempEstadoCajaIDNull() As Boolean
            Return Me.IsNull(Me.tableCajas.TempEstadoCajaIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempEstadoCajaIDNull()
            Me(Me.tableCajas.TempEstadoCajaIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempEstadoCajaTextoNull() As Boolean
            Return Me.IsNull(Me.tableCajas.TempEstadoCajaTextoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempEstadoCajaTextoNull()
            Me(Me.tableCajas.TempEstadoCajaTextoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempVendedorNull() As Boolean
            Return Me.IsNull(Me.tableCajas.TempVendedorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempVendedorNull()
            Me(Me.tableCajas.TempVendedorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempVendedorIDNull() As Boolean
            Return Me.IsNull(Me.tableCajas.TempVendedorIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempVendedorIDNull()
            Me(Me.tableCajas.TempVendedorIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClienteIDNull() As Boolean
            Return Me.IsNull(Me.tableCajas.ClienteIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClienteIDNull()
            Me(Me.tableCajas.ClienteIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImpresoraNull() As Boolean
            Return Me.IsNull(Me.tableCajas.ImpresoraColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImpresoraNull()
            Me(Me.tableCajas.ImpresoraColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNombreTiendaNull() As Boolean
            Return Me.IsNull(Me.tableCajas.NombreTiendaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNombreTiendaNull()
            Me(Me.tableCajas.NombreTiendaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCabeceraTicketNull() As Boolean
            Return Me.IsNull(Me.tableCajas.CabeceraTicketColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCabeceraTicketNull()
            Me(Me.tableCajas.CabeceraTicketColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPieTicketNull() As Boolean
            Return Me.IsNull(Me.tableCajas.PieTicketColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPieTicketNull()
            Me(Me.tableCajas.PieTicketColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBancoIDNull() As Boolean
            Return Me.IsNull(Me.tableCajas.BancoIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBancoIDNull()
            Me(Me.tableCajas.BancoIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempClienteNull() As Boolean
            Return Me.IsNull(Me.tableCajas.TempClienteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempClienteNull()
            Me(Me.tableCajas.TempClienteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImprimirTicketNull() As Boolean
            Return Me.IsNull(Me.tableCajas.ImprimirTicketColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImprimirTicketNull()
            Me(Me.tableCajas.ImprimirTicketColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CajasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CajasRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As CajasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As CajasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Private WithEvents _Cajas As CajasDataTable
    Dim taCajas As EnlaceDatos.CajasDSTableAdapters.CajasTableAdapter
    Dim _ColumnasMantenimiento As System.Collections.ArrayList
    Dim _TablaMantenimiento As System.Data.DataTable
    Dim _ColumnaOrdenacion As String
    Dim _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Dim _ColumnaDevolver As String
    Dim _CampoCabecera As String
    Dim _ColumnaAgrupacion As String
    Private iEventos As Integer = 0

    Public Enum EstadoCaja As Integer
        CajaAbierta = 1
        CajaCerrada = 2
    End Enum

    Private Sub CajasDS_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taCajas = New EnlaceDatos.CajasDSTableAdapters.CajasTableAdapter()
        _Cajas = Me.Cajas
        _ColumnasMantenimiento = New System.Collections.ArrayList
        _ColumnasMantenimiento.Add(Me.Cajas.CodigoColumn.ColumnName)
        _TablaMantenimiento = Me.Cajas
        _ColumnaOrdenacion = Me.Cajas.CodigoColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
        _ColumnaDevolver = Me.Cajas.IDCajaColumn.ColumnName
        _CampoCabecera = Me.Cajas.IDCajaColumn.ColumnName
        _ColumnaAgrupacion = String.Empty


        Me.Cajas.CodigoColumn.Caption = "Código"

        taCajas.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        Try
            Me.Guardar()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _ColumnasMantenimiento = value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal value As System.Data.DataTable)
            _TablaMantenimiento = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As EnlaceDatos.IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As EnlaceDatos.IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property
    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    Public Function Cargar() As Integer
        Try
            Me.taCajas.Fill(Me.Cajas)
            AñadeTempCajas()
            Me.AcceptChanges()
            Return Me.Cajas.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal IDCaja As Integer) As Integer
        Try
            Dim Ids As System.Collections.ArrayList
            Ids = New System.Collections.ArrayList
            Ids.Add(IDCaja)
            Return Cargar(Ids)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As System.Collections.ArrayList) As Integer Implements IReglas.Cargar
        Dim sSelect As String = taCajas.daCajas.SelectCommand.CommandText
        Try
            Me.Clear()
            If ID.Count > 0 Then
                taCajas.daCajas.SelectCommand.CommandText = sSelect & " WHERE IDCaja IN (" & Comun.ArrayListToString(ID) & ")"
                Me.taCajas.Fill(Me.Cajas)
                AñadeTempCajas()
                Me.AcceptChanges()
            End If
            Return Me.Cajas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taCajas.daCajas.SelectCommand.CommandText = sSelect
        End Try
    End Function

    Private Sub AñadeTempCajas()
        Try
            Dim i As Integer
            For i = 0 To (Me.Cajas.Count - 1)
                With Me.Cajas(i)
                    .TempEstadoCajaID = MovimientosCajaDS.DameEstadoCaja(.IDCaja)
                    Select Case Me.Cajas(i).TempEstadoCajaID
                        Case CajasDS.EstadoCaja.CajaAbierta
                            .TempEstadoCajaTexto = "Abierta"
                            .TempVendedorID = MovimientosCajaDS.DameUltimoVendedor(.IDCaja)
                            .TempVendedor = VendedoresDS.DameDescripcion(.TempVendedorID)
                        Case CajasDS.EstadoCaja.CajaCerrada
                            .TempEstadoCajaTexto = "Cerrada"
                    End Select
                    .TempCliente = ClientesDS.DameNombreComercial(.ClienteID)
                End With
            Next i
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Function Nuevo() As Integer
        Try
            Dim oFilaCajas As CajasDS.CajasRow

            oFilaCajas = Me.Cajas.NewCajasRow
            Dim BancoID As Integer = BancosDS.DameIDBanco("CAJA")
            If BancoID <> -1 Then oFilaCajas.BancoID = BancoID
            oFilaCajas.ImprimirTicket = True

            Me.Cajas.AddCajasRow(oFilaCajas)

            Return oFilaCajas.IDCaja

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function Nuevo(ByVal Codigo As String) As Integer
        Try
            Dim oFilaCajas As CajasDS.CajasRow

            oFilaCajas = Me.Cajas.NewCajasRow
            oFilaCajas.Codigo = Codigo
            Dim BancoID As Integer = BancosDS.DameIDBanco("CAJA")
            If BancoID <> -1 Then oFilaCajas.BancoID = BancoID
            oFilaCajas.ImprimirTicket = True

            Me.Cajas.AddCajasRow(oFilaCajas)

            Return oFilaCajas.IDCaja

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Dim iNumeroElementosActualizados As Integer
            Using ts As New TransaccionAGI
                iNumeroElementosActualizados = Actualizar()
                ts.Complete()
            End Using
            Return iNumeroElementosActualizados
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Actualizar(Optional ByVal TipoRows As System.Data.DataViewRowState = CType(-1, System.Data.DataViewRowState)) As Integer
        Try
            Select Case TipoRows
                Case -1
                    Return taCajas.Update(Me.Cajas)
                Case Else
                    Return taCajas.Update(Me.Cajas.Select("", "", TipoRows))
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function TieneCambios() As Boolean
        Try
            If Not IsNothing(Me.Cajas.GetChanges) Then Return True

            Return False

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Overloads Function TieneCambios1() As Boolean Implements IMantenimiento.TieneCambios
        Return TieneCambios()
    End Function

    Private Overloads Function TieneCambios2() As Boolean Implements IReglas.TieneCambios
        Return TieneCambios()
    End Function

    Private Sub _Cajas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Cajas.TableNewRow
        Try
            Dim oFilaCajas As CajasDS.CajasRow

            oFilaCajas = e.Row
            oFilaCajas.Codigo = String.Empty
            oFilaCajas.CabeceraTicket = String.Empty
            oFilaCajas.Impresora = String.Empty
            oFilaCajas.NombreTienda = String.Empty
            oFilaCajas.PieTicket = String.Empty
            oFilaCajas.TempEstadoCajaTexto = String.Empty
            oFilaCajas.TempVendedor = String.Empty
            oFilaCajas.TempCliente = String.Empty
            oFilaCajas.ImprimirTicket = False
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    '''<summary>
    '''Devuelve el código de una caja
    '''</summary>
    Public Shared Function DameCodigo(ByVal IDCaja As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Codigo FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '''<summary>
    '''Devuelve el ID del cliente de una caja
    '''</summary>
    Public Shared Function DameClienteID(ByVal IDCaja As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ClienteID FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '''<summary>
    '''Devuelve el nombre impresora de una caja
    '''</summary>
    Public Shared Function DameImpresora(ByVal IDCaja As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Impresora FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '''<summary>
    '''Devuelve el nombre de tienda de una caja
    '''</summary>
    Public Shared Function DameNombreTienda(ByVal IDCaja As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT NombreTienda FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '''<summary>
    '''Devuelve la cabecera del ticket de una caja
    '''</summary>
    Public Shared Function DameCabeceraTicket(ByVal IDCaja As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT CabeceraTicket FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '''<summary>
    '''Devuelve el pie del ticket de una caja
    '''</summary>
    Public Shared Function DamePieTicket(ByVal IDCaja As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT PieTicket FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '''<summary>
    '''Devuelve el id del banco asociado a la caja
    '''</summary>
    Public Shared Function DameBancoID(ByVal IDCaja As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT BancoID FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '''<summary>
    '''Devuelve un boolean para saber si hay que imprimir el ticket en la caja
    '''</summary>
    Public Shared Function DameImprimirTicket(ByVal IDCaja As Integer) As Boolean
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ImprimirTicket FROM Cajas WHERE IDCaja=" & IDCaja, Comun.TipoValor.Booleano)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal value As String)
            _CampoCabecera = value
        End Set
    End Property

    Public Function DameIDsCargados() As System.Collections.ArrayList
        Try
            Dim dvCajas As DataView
            dvCajas = New DataView
            dvCajas.Table = Me.Cajas
            Dim ids As System.Collections.ArrayList
            ids = New System.Collections.ArrayList
            Dim i As Integer
            For i = 0 To dvCajas.Count - 1
                ids.Add(dvCajas.Item(i).Item(Me.Cajas.IDCajaColumn.ColumnName))
            Next i
            Return ids
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '''<summary>
    '''Comprueba si la caja se puede eliminar
    '''</summary>
    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDMovimientoCaja) FROM Movimientos_Caja WHERE CajaID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDTicket) FROM Tickets WHERE CajaID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub CambiaClienteID(ByVal IDCaja As Integer, ByVal IDCliente As Integer)
        Try
            Cargar(IDCaja)
            If Not IsNothing(Me.Cajas.FindByIDCaja(IDCaja)) Then Me.Cajas.FindByIDCaja(IDCaja).ClienteID = IDCliente
            Actualizar()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
