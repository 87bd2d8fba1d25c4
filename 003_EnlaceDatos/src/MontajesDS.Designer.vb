'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MontajesDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MontajesDS
    Inherits Global.System.Data.DataSet

    Private tableMontaje As MontajeDataTable

    Private tableMontaje_Lineas As Montaje_LineasDataTable

    Private relationFK_Montaje_Lineas_Montaje As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Delegate Sub MontajeRowChangeEventHandler(ByVal sender As Object, ByVal e As MontajeRowChangeEvent)

    Public Delegate Sub Montaje_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Montaje_LineasRowChangeEvent)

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
            If (Not (ds.Tables("Montaje")) Is Nothing) Then
                MyBase.Tables.Add(New MontajeDataTable(ds.Tables("Montaje")))
            End If
            If (Not (ds.Tables("Montaje_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Montaje_LineasDataTable(ds.Tables("Montaje_Lineas")))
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
    Public ReadOnly Property Montaje() As MontajeDataTable
        Get
            Return Me.tableMontaje
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Montaje_Lineas() As Montaje_LineasDataTable
        Get
            Return Me.tableMontaje_Lineas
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
        Dim cln As MontajesDS = CType(MyBase.Clone, MontajesDS)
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
            If (Not (ds.Tables("Montaje")) Is Nothing) Then
                MyBase.Tables.Add(New MontajeDataTable(ds.Tables("Montaje")))
            End If
            If (Not (ds.Tables("Montaje_Lineas")) Is Nothing) Then
                MyBase.Tables.Add(New Montaje_LineasDataTable(ds.Tables("Montaje_Lineas")))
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
        Me.tableMontaje = CType(MyBase.Tables("Montaje"), MontajeDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMontaje) Is Nothing) Then
                Me.tableMontaje.InitVars()
            End If
        End If
        Me.tableMontaje_Lineas = CType(MyBase.Tables("Montaje_Lineas"), Montaje_LineasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMontaje_Lineas) Is Nothing) Then
                Me.tableMontaje_Lineas.InitVars()
            End If
        End If
        Me.relationFK_Montaje_Lineas_Montaje = Me.Relations("FK_Montaje_Lineas_Montaje")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "MontajesDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MontajesDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMontaje = New MontajeDataTable()
        MyBase.Tables.Add(Me.tableMontaje)
        Me.tableMontaje_Lineas = New Montaje_LineasDataTable()
        MyBase.Tables.Add(Me.tableMontaje_Lineas)
        Me.relationFK_Montaje_Lineas_Montaje = New Global.System.Data.DataRelation("FK_Montaje_Lineas_Montaje", New Global.System.Data.DataColumn() {Me.tableMontaje.IDMontajeColumn}, New Global.System.Data.DataColumn() {Me.tableMontaje_Lineas.MontajeIDColumn}, False)
        Me.tableMontaje_Lineas.Constraints.Add(New Global.System.Data.ForeignKeyConstraint("FK_Montaje_Lineas_Montaje", New Global.System.Data.DataColumn() {Me.tableMontaje.IDMontajeColumn}, New Global.System.Data.DataColumn() {Me.tableMontaje_Lineas.MontajeIDColumn}))
        CType(Me.tableMontaje_Lineas.Constraints("FK_Montaje_Lineas_Montaje"), Global.System.Data.ForeignKeyConstraint).AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        CType(Me.tableMontaje_Lineas.Constraints("FK_Montaje_Lineas_Montaje"), Global.System.Data.ForeignKeyConstraint).DeleteRule = Global.System.Data.Rule.Cascade
        CType(Me.tableMontaje_Lineas.Constraints("FK_Montaje_Lineas_Montaje"), Global.System.Data.ForeignKeyConstraint).UpdateRule = Global.System.Data.Rule.Cascade
        Me.Relations.Add(Me.relationFK_Montaje_Lineas_Montaje)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMontaje() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMontaje_Lineas() As Boolean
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
        Dim ds As MontajesDS = New MontajesDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class MontajeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDMontaje As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFechaAlta As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Private columnParam1 As Global.System.Data.DataColumn

        Private columnParam2 As Global.System.Data.DataColumn

        Private columnParam3 As Global.System.Data.DataColumn

        Private columnParam4 As Global.System.Data.DataColumn

        Private columnParam5 As Global.System.Data.DataColumn

        Private columnParam6 As Global.System.Data.DataColumn

        Private columnParam7 As Global.System.Data.DataColumn

        Private columnParam8 As Global.System.Data.DataColumn

        Private columnParam9 As Global.System.Data.DataColumn

        Private columnParam10 As Global.System.Data.DataColumn

        Private columnTempIDMontaje As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Montaje"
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
        Public ReadOnly Property IDMontajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMontaje
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAlta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempIDMontajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDMontaje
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MontajeRow
            Get
                Return CType(Me.Rows(index), MontajeRow)
            End Get
        End Property

        Public Event MontajeRowChanging As MontajeRowChangeEventHandler

        Public Event MontajeRowChanged As MontajeRowChangeEventHandler

        Public Event MontajeRowDeleting As MontajeRowChangeEventHandler

        Public Event MontajeRowDeleted As MontajeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMontajeRow(ByVal row As MontajeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMontajeRow(ByVal Codigo As String, ByVal FechaAlta As Date, ByVal Lote As String, ByVal Observaciones As String, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal TempIDMontaje As Integer) As MontajeRow
            Dim rowMontajeRow As MontajeRow = CType(Me.NewRow, MontajeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, FechaAlta, Lote, Observaciones, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, TempIDMontaje}
            rowMontajeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMontajeRow)
            Return rowMontajeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDMontaje(ByVal IDMontaje As Integer) As MontajeRow
            Return CType(Me.Rows.Find(New Object() {IDMontaje}), MontajeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MontajeDataTable = CType(MyBase.Clone(), MontajeDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MontajeDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDMontaje = MyBase.Columns("IDMontaje")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnParam1 = MyBase.Columns("Param1")
            Me.columnParam2 = MyBase.Columns("Param2")
            Me.columnParam3 = MyBase.Columns("Param3")
            Me.columnParam4 = MyBase.Columns("Param4")
            Me.columnParam5 = MyBase.Columns("Param5")
            Me.columnParam6 = MyBase.Columns("Param6")
            Me.columnParam7 = MyBase.Columns("Param7")
            Me.columnParam8 = MyBase.Columns("Param8")
            Me.columnParam9 = MyBase.Columns("Param9")
            Me.columnParam10 = MyBase.Columns("Param10")
            Me.columnTempIDMontaje = MyBase.Columns("TempIDMontaje")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDMontaje = New Global.System.Data.DataColumn("IDMontaje", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMontaje)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnParam1 = New Global.System.Data.DataColumn("Param1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam1)
            Me.columnParam2 = New Global.System.Data.DataColumn("Param2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam2)
            Me.columnParam3 = New Global.System.Data.DataColumn("Param3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam3)
            Me.columnParam4 = New Global.System.Data.DataColumn("Param4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam4)
            Me.columnParam5 = New Global.System.Data.DataColumn("Param5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam5)
            Me.columnParam6 = New Global.System.Data.DataColumn("Param6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam6)
            Me.columnParam7 = New Global.System.Data.DataColumn("Param7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam7)
            Me.columnParam8 = New Global.System.Data.DataColumn("Param8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam8)
            Me.columnParam9 = New Global.System.Data.DataColumn("Param9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam9)
            Me.columnParam10 = New Global.System.Data.DataColumn("Param10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam10)
            Me.columnTempIDMontaje = New Global.System.Data.DataColumn("TempIDMontaje", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDMontaje)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDMontaje}, True))
            Me.columnIDMontaje.AutoIncrement = True
            Me.columnIDMontaje.AutoIncrementSeed = -1
            Me.columnIDMontaje.AutoIncrementStep = -1
            Me.columnIDMontaje.AllowDBNull = False
            Me.columnIDMontaje.ReadOnly = True
            Me.columnIDMontaje.Unique = True
            Me.columnCodigo.AllowDBNull = False
            Me.columnCodigo.MaxLength = 25
            Me.columnFechaAlta.AllowDBNull = False
            Me.columnLote.MaxLength = 50
            Me.columnObservaciones.MaxLength = 20000
            Me.columnParam1.MaxLength = 250
            Me.columnParam2.MaxLength = 250
            Me.columnParam3.MaxLength = 250
            Me.columnParam4.MaxLength = 250
            Me.columnParam5.MaxLength = 250
            Me.columnParam6.MaxLength = 250
            Me.columnParam7.MaxLength = 250
            Me.columnParam8.MaxLength = 250
            Me.columnParam9.MaxLength = 250
            Me.columnParam10.MaxLength = 250
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMontajeRow() As MontajeRow
            Return CType(Me.NewRow, MontajeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MontajeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MontajeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MontajeRowChangedEvent) Is Nothing) Then
                RaiseEvent MontajeRowChanged(Me, New MontajeRowChangeEvent(CType(e.Row, MontajeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MontajeRowChangingEvent) Is Nothing) Then
                RaiseEvent MontajeRowChanging(Me, New MontajeRowChangeEvent(CType(e.Row, MontajeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MontajeRowDeletedEvent) Is Nothing) Then
                RaiseEvent MontajeRowDeleted(Me, New MontajeRowChangeEvent(CType(e.Row, MontajeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MontajeRowDeletingEvent) Is Nothing) Then
                RaiseEvent MontajeRowDeleting(Me, New MontajeRowChangeEvent(CType(e.Row, MontajeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMontajeRow(ByVal row As MontajeRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MontajesDS = New MontajesDS()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "MontajeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class Montaje_LineasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDMontajeLinea As Global.System.Data.DataColumn

        Private columnMontajeID As Global.System.Data.DataColumn

        Private columnArticuloID As Global.System.Data.DataColumn

        Private columnCantidad As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnDto As Global.System.Data.DataColumn

        Private columnEntrada As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTempCodigo As Global.System.Data.DataColumn

        Private columnTempNeto As Global.System.Data.DataColumn

        Private columnTempIDMontajeLinea As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Montaje_Lineas"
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
        Public ReadOnly Property IDMontajeLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMontajeLinea
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MontajeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontajeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ArticuloIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticuloID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempNeto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempIDMontajeLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDMontajeLinea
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Montaje_LineasRow
            Get
                Return CType(Me.Rows(index), Montaje_LineasRow)
            End Get
        End Property

        Public Event Montaje_LineasRowChanging As Montaje_LineasRowChangeEventHandler

        Public Event Montaje_LineasRowChanged As Montaje_LineasRowChangeEventHandler

        Public Event Montaje_LineasRowDeleting As Montaje_LineasRowChangeEventHandler

        Public Event Montaje_LineasRowDeleted As Montaje_LineasRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddMontaje_LineasRow(ByVal row As Montaje_LineasRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMontaje_LineasRow(ByVal parentMontajeRowByFK_Montaje_Lineas_Montaje As MontajeRow, ByVal ArticuloID As Integer, ByVal Cantidad As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal Entrada As Boolean, ByVal Descripcion As String, ByVal TempCodigo As String, ByVal TempNeto As Decimal, ByVal TempIDMontajeLinea As Integer) As Montaje_LineasRow
            Dim rowMontaje_LineasRow As Montaje_LineasRow = CType(Me.NewRow, Montaje_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentMontajeRowByFK_Montaje_Lineas_Montaje(0), ArticuloID, Cantidad, Precio, Dto, Entrada, Descripcion, TempCodigo, TempNeto, TempIDMontajeLinea}
            rowMontaje_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMontaje_LineasRow)
            Return rowMontaje_LineasRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDMontajeLinea(ByVal IDMontajeLinea As Integer) As Montaje_LineasRow
            Return CType(Me.Rows.Find(New Object() {IDMontajeLinea}), Montaje_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Montaje_LineasDataTable = CType(MyBase.Clone(), Montaje_LineasDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Montaje_LineasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDMontajeLinea = MyBase.Columns("IDMontajeLinea")
            Me.columnMontajeID = MyBase.Columns("MontajeID")
            Me.columnArticuloID = MyBase.Columns("ArticuloID")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnEntrada = MyBase.Columns("Entrada")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTempCodigo = MyBase.Columns("TempCodigo")
            Me.columnTempNeto = MyBase.Columns("TempNeto")
            Me.columnTempIDMontajeLinea = MyBase.Columns("TempIDMontajeLinea")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDMontajeLinea = New Global.System.Data.DataColumn("IDMontajeLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMontajeLinea)
            Me.columnMontajeID = New Global.System.Data.DataColumn("MontajeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontajeID)
            Me.columnArticuloID = New Global.System.Data.DataColumn("ArticuloID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloID)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnEntrada = New Global.System.Data.DataColumn("Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTempCodigo = New Global.System.Data.DataColumn("TempCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodigo)
            Me.columnTempNeto = New Global.System.Data.DataColumn("TempNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNeto)
            Me.columnTempIDMontajeLinea = New Global.System.Data.DataColumn("TempIDMontajeLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDMontajeLinea)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDMontajeLinea}, True))
            Me.columnIDMontajeLinea.AutoIncrement = True
            Me.columnIDMontajeLinea.AutoIncrementSeed = -1
            Me.columnIDMontajeLinea.AutoIncrementStep = -1
            Me.columnIDMontajeLinea.AllowDBNull = False
            Me.columnIDMontajeLinea.ReadOnly = True
            Me.columnIDMontajeLinea.Unique = True
            Me.columnMontajeID.AllowDBNull = False
            Me.columnArticuloID.AllowDBNull = False
            Me.columnCantidad.AllowDBNull = False
            Me.columnPrecio.AllowDBNull = False
            Me.columnEntrada.AllowDBNull = False
            Me.columnDescripcion.MaxLength = 2000
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMontaje_LineasRow() As Montaje_LineasRow
            Return CType(Me.NewRow, Montaje_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Montaje_LineasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Montaje_LineasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Montaje_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent Montaje_LineasRowChanged(Me, New Montaje_LineasRowChangeEvent(CType(e.Row, Montaje_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Montaje_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent Montaje_LineasRowChanging(Me, New Montaje_LineasRowChangeEvent(CType(e.Row, Montaje_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Montaje_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent Montaje_LineasRowDeleted(Me, New Montaje_LineasRowChangeEvent(CType(e.Row, Montaje_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Montaje_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent Montaje_LineasRowDeleting(Me, New Montaje_LineasRowChangeEvent(CType(e.Row, Montaje_LineasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMontaje_LineasRow(ByVal row As Montaje_LineasRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MontajesDS = New MontajesDS()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "Montaje_LineasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MontajeRow
        Inherits Global.System.Data.DataRow

        Private tableMontaje As MontajeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontaje = CType(Me.Table, MontajeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDMontaje() As Integer
            Get
                Return CType(Me(Me.tableMontaje.IDMontajeColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMontaje.IDMontajeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableMontaje.CodigoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.CodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaAlta() As Date
            Get
                Return CType(Me(Me.tableMontaje.FechaAltaColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableMontaje.FechaAltaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Lote() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.LoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lote' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.LoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Observaciones() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.ObservacionesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.ObservacionesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param1() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param1' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param2() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param2' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param3() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param3' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param4() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param4' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param5() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param5' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param6() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param6' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param7() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param7' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param8() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param8' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param9() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param9' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param10() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje.Param10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param10' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje.Param10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempIDMontaje() As Integer
            Get
                Try
                    Return CType(Me(Me.tableMontaje.TempIDMontajeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDMontaje' de la tabla 'Montaje' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMontaje.TempIDMontajeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableMontaje.LoteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLoteNull()
            Me(Me.tableMontaje.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableMontaje.ObservacionesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesNull()
            Me(Me.tableMontaje.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam1Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam1Null()
            Me(Me.tableMontaje.Param1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam2Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam2Null()
            Me(Me.tableMontaje.Param2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam3Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam3Null()
            Me(Me.tableMontaje.Param3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam4Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam4Null()
            Me(Me.tableMontaje.Param4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam5Null()
            Me(Me.tableMontaje.Param5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam6Null()
            Me(Me.tableMontaje.Param6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam7Null()
            Me(Me.tableMontaje.Param7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam8Null()
            Me(Me.tableMontaje.Param8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam9Null()
            Me(Me.tableMontaje.Param9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tableMontaje.Param10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam10Null()
            Me(Me.tableMontaje.Param10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempIDMontajeNull() As Boolean
            Return Me.IsNull(Me.tableMontaje.TempIDMontajeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempIDMontajeNull()
            Me(Me.tableMontaje.TempIDMontajeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetMontaje_LineasRows() As Montaje_LineasRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Montaje_Lineas_Montaje")), Montaje_LineasRow())
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Montaje_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableMontaje_Lineas As Montaje_LineasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontaje_Lineas = CType(Me.Table, Montaje_LineasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDMontajeLinea() As Integer
            Get
                Return CType(Me(Me.tableMontaje_Lineas.IDMontajeLineaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMontaje_Lineas.IDMontajeLineaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MontajeID() As Integer
            Get
                Return CType(Me(Me.tableMontaje_Lineas.MontajeIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMontaje_Lineas.MontajeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tableMontaje_Lineas.ArticuloIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMontaje_Lineas.ArticuloIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableMontaje_Lineas.CantidadColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMontaje_Lineas.CantidadColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableMontaje_Lineas.PrecioColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMontaje_Lineas.PrecioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMontaje_Lineas.DtoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dto' de la tabla 'Montaje_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMontaje_Lineas.DtoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Entrada() As Boolean
            Get
                Return CType(Me(Me.tableMontaje_Lineas.EntradaColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableMontaje_Lineas.EntradaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje_Lineas.DescripcionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Montaje_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje_Lineas.DescripcionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempCodigo() As String
            Get
                Try
                    Return CType(Me(Me.tableMontaje_Lineas.TempCodigoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigo' de la tabla 'Montaje_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMontaje_Lineas.TempCodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempNeto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMontaje_Lineas.TempNetoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Montaje_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMontaje_Lineas.TempNetoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempIDMontajeLinea() As Integer
            Get
                Try
                    Return CType(Me(Me.tableMontaje_Lineas.TempIDMontajeLineaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDMontajeLinea' de la tabla 'Montaje_Lineas' es DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMontaje_Lineas.TempIDMontajeLineaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MontajeRow() As MontajeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Montaje_Lineas_Montaje")), MontajeRow)
            End Get
            Set(ByVal value As MontajeRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Montaje_Lineas_Montaje"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tableMontaje_Lineas.DtoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDtoNull()
            Me(Me.tableMontaje_Lineas.DtoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMontaje_Lineas.DescripcionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescripcionNull()
            Me(Me.tableMontaje_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempCodigoNull() As Boolean
            Return Me.IsNull(Me.tableMontaje_Lineas.TempCodigoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempCodigoNull()
            Me(Me.tableMontaje_Lineas.TempCodigoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempNetoNull() As Boolean
            Return Me.IsNull(Me.tableMontaje_Lineas.TempNetoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempNetoNull()
            Me(Me.tableMontaje_Lineas.TempNetoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempIDMontajeLineaNull() As Boolean
            Return Me.IsNull(Me.tableMontaje_Lineas.TempIDMontajeLineaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempIDMontajeLineaNull()
            Me(Me.tableMontaje_Lineas.TempIDMontajeLineaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MontajeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MontajeRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As MontajeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As MontajeRow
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Montaje_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Montaje_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Montaje_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Montaje_LineasRow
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
End Class
