Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("FormasPagoDS"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class FormasPagoDS
    Inherits System.Data.DataSet

    Private tableFormas_Pago As Formas_PagoDataTable

    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Formas_Pago")) Is Nothing) Then
                MyBase.Tables.Add(New Formas_PagoDataTable(ds.Tables("Formas_Pago")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Formas_Pago() As Formas_PagoDataTable
        Get
            Return Me.tableFormas_Pago
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As FormasPagoDS = CType(MyBase.Clone, FormasPagoDS)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Formas_Pago")) Is Nothing) Then
                MyBase.Tables.Add(New Formas_PagoDataTable(ds.Tables("Formas_Pago")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFormas_Pago = CType(MyBase.Tables("Formas_Pago"), Formas_PagoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFormas_Pago) Is Nothing) Then
                Me.tableFormas_Pago.InitVars()
            End If
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "FormasPagoDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FormasPagoDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFormas_Pago = New Formas_PagoDataTable()
        MyBase.Tables.Add(Me.tableFormas_Pago)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeFormas_Pago() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As FormasPagoDS = New FormasPagoDS()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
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

    Public Delegate Sub Formas_PagoRowChangeEventHandler(ByVal sender As Object, ByVal e As Formas_PagoRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0") _
    > _
    Partial Public Class Formas_PagoDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        Private columnIDFormaPago As System.Data.DataColumn

        Private columnDescripcion As System.Data.DataColumn

        Private columnTipoEfectoID As System.Data.DataColumn

        Private columnFormaEfectoID As System.Data.DataColumn

        Private columnNumeroEfectos As System.Data.DataColumn

        Private columnDiasEntreVto As System.Data.DataColumn

        Private columnDiasPrimerVto As System.Data.DataColumn

        Private columnACartera As System.Data.DataColumn

        Private columnPorcentaje1Vto As System.Data.DataColumn

        Private columnSistema As System.Data.DataColumn

        Private columnVariacionFinancieraID As System.Data.DataColumn

        Private columnImporteVariacionF As System.Data.DataColumn

        Private columnPorcVariacionF As System.Data.DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Formas_Pago"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As System.Data.DataTable)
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

            MyBase.New(info, context)
            Me.InitVars()

        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDFormaPagoColumn() As System.Data.DataColumn
            Get
                Return Me.columnIDFormaPago
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescripcionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TipoEfectoIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnTipoEfectoID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FormaEfectoIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnFormaEfectoID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NumeroEfectosColumn() As System.Data.DataColumn
            Get
                Return Me.columnNumeroEfectos
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DiasEntreVtoColumn() As System.Data.DataColumn
            Get
                Return Me.columnDiasEntreVto
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DiasPrimerVtoColumn() As System.Data.DataColumn
            Get
                Return Me.columnDiasPrimerVto
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACarteraColumn() As System.Data.DataColumn
            Get
                Return Me.columnACartera
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Porcentaje1VtoColumn() As System.Data.DataColumn
            Get
                Return Me.columnPorcentaje1Vto
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SistemaColumn() As System.Data.DataColumn
            Get
                Return Me.columnSistema
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VariacionFinancieraIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnVariacionFinancieraID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteVariacionFColumn() As System.Data.DataColumn
            Get
                Return Me.columnImporteVariacionF
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PorcVariacionFColumn() As System.Data.DataColumn
            Get
                Return Me.columnPorcVariacionF
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Formas_PagoRow
            Get
                Return CType(Me.Rows(index), Formas_PagoRow)
            End Get
        End Property

        Public Event Formas_PagoRowChanging As Formas_PagoRowChangeEventHandler

        Public Event Formas_PagoRowChanged As Formas_PagoRowChangeEventHandler

        Public Event Formas_PagoRowDeleting As Formas_PagoRowChangeEventHandler

        Public Event Formas_PagoRowDeleted As Formas_PagoRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddFormas_PagoRow(ByVal row As Formas_PagoRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddFormas_PagoRow(ByVal Descripcion As String, ByVal TipoEfectoID As Integer, ByVal FormaEfectoID As Integer, ByVal NumeroEfectos As Integer, ByVal DiasEntreVto As Integer, ByVal DiasPrimerVto As Integer, ByVal ACartera As Boolean, ByVal Porcentaje1Vto As Decimal, ByVal Sistema As Boolean, ByVal VariacionFinancieraID As Integer, ByVal ImporteVariacionF As Decimal, ByVal PorcVariacionF As Boolean) As Formas_PagoRow
            Dim rowFormas_PagoRow As Formas_PagoRow = CType(Me.NewRow, Formas_PagoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descripcion, TipoEfectoID, FormaEfectoID, NumeroEfectos, DiasEntreVto, DiasPrimerVto, _
                                                              ACartera, Porcentaje1Vto, Sistema, VariacionFinancieraID, ImporteVariacionF, _
                                                              PorcVariacionF}
            rowFormas_PagoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFormas_PagoRow)
            Return rowFormas_PagoRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDFormaPago(ByVal IDFormaPago As Integer) As Formas_PagoRow
            Return CType(Me.Rows.Find(New Object() {IDFormaPago}), Formas_PagoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As Formas_PagoDataTable = CType(MyBase.Clone, Formas_PagoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New Formas_PagoDataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDFormaPago = MyBase.Columns("IDFormaPago")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipoEfectoID = MyBase.Columns("TipoEfectoID")
            Me.columnFormaEfectoID = MyBase.Columns("FormaEfectoID")
            Me.columnNumeroEfectos = MyBase.Columns("NumeroEfectos")
            Me.columnDiasEntreVto = MyBase.Columns("DiasEntreVto")
            Me.columnDiasPrimerVto = MyBase.Columns("DiasPrimerVto")
            Me.columnACartera = MyBase.Columns("ACartera")
            Me.columnPorcentaje1Vto = MyBase.Columns("Porcentaje1Vto")
            Me.columnSistema = MyBase.Columns("Sistema")
            Me.columnVariacionFinancieraID = MyBase.Columns("VariacionFinancieraID")
            Me.columnImporteVariacionF = MyBase.Columns("ImporteVariacionF")
            Me.columnPorcVariacionF = MyBase.Columns("PorcVariacionF")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDFormaPago = New System.Data.DataColumn("IDFormaPago", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFormaPago)
            Me.columnDescripcion = New System.Data.DataColumn("Descripcion", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipoEfectoID = New System.Data.DataColumn("TipoEfectoID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEfectoID)
            Me.columnFormaEfectoID = New System.Data.DataColumn("FormaEfectoID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaEfectoID)
            Me.columnNumeroEfectos = New System.Data.DataColumn("NumeroEfectos", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEfectos)
            Me.columnDiasEntreVto = New System.Data.DataColumn("DiasEntreVto", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasEntreVto)
            Me.columnDiasPrimerVto = New System.Data.DataColumn("DiasPrimerVto", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPrimerVto)
            Me.columnACartera = New System.Data.DataColumn("ACartera", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACartera)
            Me.columnPorcentaje1Vto = New System.Data.DataColumn("Porcentaje1Vto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentaje1Vto)
            Me.columnSistema = New System.Data.DataColumn("Sistema", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSistema)
            Me.columnVariacionFinancieraID = New System.Data.DataColumn("VariacionFinancieraID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariacionFinancieraID)
            Me.columnImporteVariacionF = New System.Data.DataColumn("ImporteVariacionF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVariacionF)
            Me.columnPorcVariacionF = New System.Data.DataColumn("PorcVariacionF", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcVariacionF)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnIDFormaPago}, True))
            Me.columnIDFormaPago.AutoIncrement = True
            Me.columnIDFormaPago.AutoIncrementSeed = -1
            Me.columnIDFormaPago.AutoIncrementStep = -1
            Me.columnIDFormaPago.AllowDBNull = False
            Me.columnIDFormaPago.ReadOnly = True
            Me.columnIDFormaPago.Unique = True
            Me.columnDescripcion.MaxLength = 150
            Me.columnTipoEfectoID.AllowDBNull = False
            Me.columnFormaEfectoID.AllowDBNull = False
            Me.columnNumeroEfectos.AllowDBNull = False
            Me.columnACartera.AllowDBNull = False
            Me.columnVariacionFinancieraID.AllowDBNull = False
            Me.columnImporteVariacionF.AllowDBNull = False
            Me.columnPorcVariacionF.AllowDBNull = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewFormas_PagoRow() As Formas_PagoRow
            Return CType(Me.NewRow, Formas_PagoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New Formas_PagoRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(Formas_PagoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Formas_PagoRowChangedEvent) Is Nothing) Then
                RaiseEvent Formas_PagoRowChanged(Me, New Formas_PagoRowChangeEvent(CType(e.Row, Formas_PagoRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Formas_PagoRowChangingEvent) Is Nothing) Then
                RaiseEvent Formas_PagoRowChanging(Me, New Formas_PagoRowChangeEvent(CType(e.Row, Formas_PagoRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Formas_PagoRowDeletedEvent) Is Nothing) Then
                RaiseEvent Formas_PagoRowDeleted(Me, New Formas_PagoRowChangeEvent(CType(e.Row, Formas_PagoRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Formas_PagoRowDeletingEvent) Is Nothing) Then
                RaiseEvent Formas_PagoRowDeleting(Me, New Formas_PagoRowChangeEvent(CType(e.Row, Formas_PagoRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveFormas_PagoRow(ByVal row As Formas_PagoRow)
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FormasPagoDS = New FormasPagoDS()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Formas_PagoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Formas_PagoRow
        Inherits System.Data.DataRow

        Private tableFormas_Pago As Formas_PagoDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormas_Pago = CType(Me.Table, Formas_PagoDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDFormaPago() As Integer
            Get
                Return CType(Me(Me.tableFormas_Pago.IDFormaPagoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFormas_Pago.IDFormaPagoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Try
                    Return CType(Me(Me.tableFormas_Pago.DescripcionColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Formas_Pago' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFormas_Pago.DescripcionColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TipoEfectoID() As Integer
            Get
                Return CType(Me(Me.tableFormas_Pago.TipoEfectoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFormas_Pago.TipoEfectoIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FormaEfectoID() As Integer
            Get
                Return CType(Me(Me.tableFormas_Pago.FormaEfectoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFormas_Pago.FormaEfectoIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NumeroEfectos() As Integer
            Get
                Return CType(Me(Me.tableFormas_Pago.NumeroEfectosColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFormas_Pago.NumeroEfectosColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiasEntreVto() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFormas_Pago.DiasEntreVtoColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'DiasEntreVto' de la tabla 'Formas_Pago' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFormas_Pago.DiasEntreVtoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiasPrimerVto() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFormas_Pago.DiasPrimerVtoColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'DiasPrimerVto' de la tabla 'Formas_Pago' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFormas_Pago.DiasPrimerVtoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACartera() As Boolean
            Get
                Return CType(Me(Me.tableFormas_Pago.ACarteraColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableFormas_Pago.ACarteraColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Porcentaje1Vto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFormas_Pago.Porcentaje1VtoColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Porcentaje1Vto' de la tabla 'Formas_Pago' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableFormas_Pago.Porcentaje1VtoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sistema() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableFormas_Pago.SistemaColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Sistema' de la tabla 'Formas_Pago' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableFormas_Pago.SistemaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VariacionFinancieraID() As Integer
            Get
                Return CType(Me(Me.tableFormas_Pago.VariacionFinancieraIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFormas_Pago.VariacionFinancieraIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteVariacionF() As Decimal
            Get
                Return CType(Me(Me.tableFormas_Pago.ImporteVariacionFColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableFormas_Pago.ImporteVariacionFColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PorcVariacionF() As Boolean
            Get
                Return CType(Me(Me.tableFormas_Pago.PorcVariacionFColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableFormas_Pago.PorcVariacionFColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFormas_Pago.DescripcionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescripcionNull()
            Me(Me.tableFormas_Pago.DescripcionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDiasEntreVtoNull() As Boolean
            Return Me.IsNull(Me.tableFormas_Pago.DiasEntreVtoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDiasEntreVtoNull()
            Me(Me.tableFormas_Pago.DiasEntreVtoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDiasPrimerVtoNull() As Boolean
            Return Me.IsNull(Me.tableFormas_Pago.DiasPrimerVtoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDiasPrimerVtoNull()
            Me(Me.tableFormas_Pago.DiasPrimerVtoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPorcentaje1VtoNull() As Boolean
            Return Me.IsNull(Me.tableFormas_Pago.Porcentaje1VtoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPorcentaje1VtoNull()
            Me(Me.tableFormas_Pago.Porcentaje1VtoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSistemaNull() As Boolean
            Return Me.IsNull(Me.tableFormas_Pago.SistemaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSistemaNull()
            Me(Me.tableFormas_Pago.SistemaColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Formas_PagoRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As Formas_PagoRow

        Private eventAction As System.Data.DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Formas_PagoRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Formas_PagoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
