Option Strict Off
Option Explicit On

''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FamiliasDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class FamiliasDS
    Inherits Global.System.Data.DataSet
    Implements IReglas, IMantenimiento

    Private tableFamilias As FamiliasDataTable

    Private tableSubFamilias As SubFamiliasDataTable

    Private relationFK_familias_subfamilias As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

    Private taFamilias As EnlaceDatos.FamiliasDSTableAdapters.FamiliasTableAdapter
    Private taSubFamilias As EnlaceDatos.FamiliasDSTableAdapters.SubFamiliasTableAdapter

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
            If (Not (ds.Tables("Familias")) Is Nothing) Then
                MyBase.Tables.Add(New FamiliasDataTable(ds.Tables("Familias")))
            End If
            If (Not (ds.Tables("SubFamilias")) Is Nothing) Then
                MyBase.Tables.Add(New SubFamiliasDataTable(ds.Tables("SubFamilias")))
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
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Familias() As FamiliasDataTable
        Get
            Return Me.tableFamilias
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property SubFamilias() As SubFamiliasDataTable
        Get
            Return Me.tableSubFamilias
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
        Dim cln As FamiliasDS = CType(MyBase.Clone, FamiliasDS)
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
            If (Not (ds.Tables("Familias")) Is Nothing) Then
                MyBase.Tables.Add(New FamiliasDataTable(ds.Tables("Familias")))
            End If
            If (Not (ds.Tables("SubFamilias")) Is Nothing) Then
                MyBase.Tables.Add(New SubFamiliasDataTable(ds.Tables("SubFamilias")))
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
        Me.tableFamilias = CType(MyBase.Tables("Familias"), FamiliasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFamilias) Is Nothing) Then
                Me.tableFamilias.InitVars()
            End If
        End If
        Me.tableSubFamilias = CType(MyBase.Tables("SubFamilias"), SubFamiliasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSubFamilias) Is Nothing) Then
                Me.tableSubFamilias.InitVars()
            End If
        End If
        Me.relationFK_familias_subfamilias = Me.Relations("FK_familias_subfamilias")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "FamiliasDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FamiliasDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFamilias = New FamiliasDataTable()
        MyBase.Tables.Add(Me.tableFamilias)
        Me.tableSubFamilias = New SubFamiliasDataTable()
        MyBase.Tables.Add(Me.tableSubFamilias)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_familias_subfamilias", New Global.System.Data.DataColumn() {Me.tableFamilias.IDFamiliaColumn}, New Global.System.Data.DataColumn() {Me.tableSubFamilias.FamiliaIDColumn})
        Me.tableSubFamilias.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_familias_subfamilias = New Global.System.Data.DataRelation("FK_familias_subfamilias", New Global.System.Data.DataColumn() {Me.tableFamilias.IDFamiliaColumn}, New Global.System.Data.DataColumn() {Me.tableSubFamilias.FamiliaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_familias_subfamilias)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeFamilias() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSubFamilias() As Boolean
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
        Dim ds As FamiliasDS = New FamiliasDS()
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

    ''' <summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class FamiliasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnIDFamilia As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTempValida As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Familias"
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
        Public ReadOnly Property IDFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempValidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempValida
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FamiliasRow
            Get
                Return CType(Me.Rows(index), FamiliasRow)
            End Get
        End Property

        Public Event FamiliasRowChanging As FamiliasRowChangeEventHandler

        Public Event FamiliasRowChanged As FamiliasRowChangeEventHandler

        Public Event FamiliasRowDeleting As FamiliasRowChangeEventHandler

        Public Event FamiliasRowDeleted As FamiliasRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddFamiliasRow(ByVal row As FamiliasRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddFamiliasRow(ByVal Descripcion As String, ByVal Codigo As String, ByVal TempValida As Boolean) As FamiliasRow
            Dim rowFamiliasRow As FamiliasRow = CType(Me.NewRow, FamiliasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descripcion, Codigo, TempValida}
            rowFamiliasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFamiliasRow)
            Return rowFamiliasRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDFamilia(ByVal IDFamilia As Integer) As FamiliasRow
            Return CType(Me.Rows.Find(New Object() {IDFamilia}), FamiliasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FamiliasDataTable = CType(MyBase.Clone, FamiliasDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FamiliasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDFamilia = MyBase.Columns("IDFamilia")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTempValida = MyBase.Columns("TempValida")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDFamilia = New Global.System.Data.DataColumn("IDFamilia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFamilia)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempValida)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDFamilia}, True))
            Me.columnIDFamilia.AutoIncrement = True
            Me.columnIDFamilia.AutoIncrementSeed = -1
            Me.columnIDFamilia.AutoIncrementStep = -1
            Me.columnIDFamilia.AllowDBNull = False
            Me.columnIDFamilia.ReadOnly = True
            Me.columnIDFamilia.Unique = True
            Me.columnDescripcion.MaxLength = 150
            Me.columnCodigo.AllowDBNull = False
            Me.columnCodigo.MaxLength = 25
            Me.columnTempValida.DefaultValue = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewFamiliasRow() As FamiliasRow
            Return CType(Me.NewRow, FamiliasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FamiliasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamiliasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FamiliasRowChangedEvent) Is Nothing) Then
                RaiseEvent FamiliasRowChanged(Me, New FamiliasRowChangeEvent(CType(e.Row, FamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FamiliasRowChangingEvent) Is Nothing) Then
                RaiseEvent FamiliasRowChanging(Me, New FamiliasRowChangeEvent(CType(e.Row, FamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FamiliasRowDeletedEvent) Is Nothing) Then
                RaiseEvent FamiliasRowDeleted(Me, New FamiliasRowChangeEvent(CType(e.Row, FamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FamiliasRowDeletingEvent) Is Nothing) Then
                RaiseEvent FamiliasRowDeleting(Me, New FamiliasRowChangeEvent(CType(e.Row, FamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveFamiliasRow(ByVal row As FamiliasRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FamiliasDS = New FamiliasDS()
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
            attribute2.FixedValue = "FamiliasDataTable"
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

    ''' <summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class SubFamiliasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnIDSubFamilia As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFamiliaID As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTempFamilia As Global.System.Data.DataColumn

        Private columnTempIDSubFamilia As Global.System.Data.DataColumn

        Private columnTempValida As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "SubFamilias"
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
        Public ReadOnly Property IDSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSubFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamiliaID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempIDSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDSubFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempValidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempValida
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubFamiliasRow
            Get
                Return CType(Me.Rows(index), SubFamiliasRow)
            End Get
        End Property

        Public Event SubFamiliasRowChanging As SubFamiliasRowChangeEventHandler

        Public Event SubFamiliasRowChanged As SubFamiliasRowChangeEventHandler

        Public Event SubFamiliasRowDeleting As SubFamiliasRowChangeEventHandler

        Public Event SubFamiliasRowDeleted As SubFamiliasRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSubFamiliasRow(ByVal row As SubFamiliasRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSubFamiliasRow(ByVal Descripcion As String, ByVal parentFamiliasRowByFK_familias_subfamilias As FamiliasRow, ByVal Codigo As String, ByVal TempFamilia As String, ByVal TempIDSubFamilia As Integer, ByVal TempValida As Boolean) As SubFamiliasRow
            Dim rowSubFamiliasRow As SubFamiliasRow = CType(Me.NewRow, SubFamiliasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descripcion, Nothing, Codigo, TempFamilia, TempIDSubFamilia, TempValida}
            If (Not (parentFamiliasRowByFK_familias_subfamilias) Is Nothing) Then
                columnValuesArray(2) = parentFamiliasRowByFK_familias_subfamilias(0)
            End If
            rowSubFamiliasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubFamiliasRow)
            Return rowSubFamiliasRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDSubFamilia(ByVal IDSubFamilia As Integer) As SubFamiliasRow
            Return CType(Me.Rows.Find(New Object() {IDSubFamilia}), SubFamiliasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubFamiliasDataTable = CType(MyBase.Clone, SubFamiliasDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubFamiliasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDSubFamilia = MyBase.Columns("IDSubFamilia")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFamiliaID = MyBase.Columns("FamiliaID")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTempFamilia = MyBase.Columns("TempFamilia")
            Me.columnTempIDSubFamilia = MyBase.Columns("TempIDSubFamilia")
            Me.columnTempValida = MyBase.Columns("TempValida")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDSubFamilia = New Global.System.Data.DataColumn("IDSubFamilia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSubFamilia)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFamiliaID = New Global.System.Data.DataColumn("FamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamiliaID)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTempFamilia = New Global.System.Data.DataColumn("TempFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFamilia)
            Me.columnTempIDSubFamilia = New Global.System.Data.DataColumn("TempIDSubFamilia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDSubFamilia)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempValida)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDSubFamilia}, True))
            Me.columnIDSubFamilia.AutoIncrement = True
            Me.columnIDSubFamilia.AutoIncrementSeed = -1
            Me.columnIDSubFamilia.AutoIncrementStep = -1
            Me.columnIDSubFamilia.AllowDBNull = False
            Me.columnIDSubFamilia.ReadOnly = True
            Me.columnIDSubFamilia.Unique = True
            Me.columnDescripcion.MaxLength = 150
            Me.columnFamiliaID.AllowDBNull = False
            Me.columnCodigo.AllowDBNull = False
            Me.columnCodigo.MaxLength = 25
            Me.columnTempValida.DefaultValue = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSubFamiliasRow() As SubFamiliasRow
            Return CType(Me.NewRow, SubFamiliasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubFamiliasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubFamiliasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SubFamiliasRowChangedEvent) Is Nothing) Then
                RaiseEvent SubFamiliasRowChanged(Me, New SubFamiliasRowChangeEvent(CType(e.Row, SubFamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SubFamiliasRowChangingEvent) Is Nothing) Then
                RaiseEvent SubFamiliasRowChanging(Me, New SubFamiliasRowChangeEvent(CType(e.Row, SubFamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SubFamiliasRowDeletedEvent) Is Nothing) Then
                RaiseEvent SubFamiliasRowDeleted(Me, New SubFamiliasRowChangeEvent(CType(e.Row, SubFamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SubFamiliasRowDeletingEvent) Is Nothing) Then
                RaiseEvent SubFamiliasRowDeleting(Me, New SubFamiliasRowChangeEvent(CType(e.Row, SubFamiliasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSubFamiliasRow(ByVal row As SubFamiliasRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FamiliasDS = New FamiliasDS()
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
            attribute2.FixedValue = "SubFamiliasDataTable"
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

    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class FamiliasRow
        Inherits Global.System.Data.DataRow

        Private tableFamilias As FamiliasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamilias = CType(Me.Table, FamiliasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDFamilia() As Integer
            Get
                Return CType(Me(Me.tableFamilias.IDFamiliaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFamilias.IDFamiliaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Try
                    Return CType(Me(Me.tableFamilias.DescripcionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Familias' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFamilias.DescripcionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableFamilias.CodigoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableFamilias.CodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempValida() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableFamilias.TempValidaColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempValida' de la tabla 'Familias' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableFamilias.TempValidaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.DescripcionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescripcionNull()
            Me(Me.tableFamilias.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempValidaNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.TempValidaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempValidaNull()
            Me(Me.tableFamilias.TempValidaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetSubFamiliasRows() As SubFamiliasRow()
            If (Me.Table.ChildRelations("FK_familias_subfamilias") Is Nothing) Then
                Return New SubFamiliasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_familias_subfamilias")), SubFamiliasRow())
            End If
        End Function
    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SubFamiliasRow
        Inherits Global.System.Data.DataRow

        Private tableSubFamilias As SubFamiliasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubFamilias = CType(Me.Table, SubFamiliasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDSubFamilia() As Integer
            Get
                Return CType(Me(Me.tableSubFamilias.IDSubFamiliaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSubFamilias.IDSubFamiliaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Try
                    Return CType(Me(Me.tableSubFamilias.DescripcionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'SubFamilias' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSubFamilias.DescripcionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FamiliaID() As Integer
            Get
                Return CType(Me(Me.tableSubFamilias.FamiliaIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSubFamilias.FamiliaIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableSubFamilias.CodigoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSubFamilias.CodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempFamilia() As String
            Get
                Try
                    Return CType(Me(Me.tableSubFamilias.TempFamiliaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFamilia' de la tabla 'SubFamilias' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSubFamilias.TempFamiliaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempIDSubFamilia() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSubFamilias.TempIDSubFamiliaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDSubFamilia' de la tabla 'SubFamilias' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSubFamilias.TempIDSubFamiliaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempValida() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableSubFamilias.TempValidaColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempValida' de la tabla 'SubFamilias' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableSubFamilias.TempValidaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FamiliasRow() As FamiliasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_familias_subfamilias")), FamiliasRow)
            End Get
            Set(ByVal value As FamiliasRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_familias_subfamilias"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSubFamilias.DescripcionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescripcionNull()
            Me(Me.tableSubFamilias.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableSubFamilias.TempFamiliaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempFamiliaNull()
            Me(Me.tableSubFamilias.TempFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempIDSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableSubFamilias.TempIDSubFamiliaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempIDSubFamiliaNull()
            Me(Me.tableSubFamilias.TempIDSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempValidaNull() As Boolean
            Return Me.IsNull(Me.tableSubFamilias.TempValidaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempValidaNull()
            Me(Me.tableSubFamilias.TempValidaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class FamiliasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FamiliasRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As FamiliasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As FamiliasRow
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

    ''' <summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SubFamiliasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SubFamiliasRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As SubFamiliasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As SubFamiliasRow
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
    Public Delegate Sub FamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As FamiliasRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Delegate Sub SubFamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As SubFamiliasRowChangeEvent)

    Dim WithEvents _Familias As FamiliasDataTable
    Dim WithEvents _SubFamilias As SubFamiliasDataTable
    Dim iEventos As Integer = 0

    Private Sub ProveedoresDS_Initialized(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Initialized
        _ColumnasMantenimiento = New ArrayList
        _ColumnasMantenimiento.Add(SubFamilias.CodigoColumn.ColumnName)
        _ColumnasMantenimiento.Add(SubFamilias.DescripcionColumn.ColumnName)
        _ColumnasMantenimiento.Add(SubFamilias.TempFamiliaColumn.ColumnName)
        _TablaMantenimiento = SubFamilias
        _ColumnaOrdenacion = SubFamilias.TempFamiliaColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
        _ColumnaDevolver = SubFamilias.IDSubFamiliaColumn.ColumnName
        _ColumnaAgrupacion = SubFamilias.TempFamiliaColumn.ColumnName

        _Familias = Familias
        _SubFamilias = SubFamilias

        SubFamilias.CodigoColumn.Caption = "Código"
        SubFamilias.DescripcionColumn.Caption = "Descripción"
        SubFamilias.TempFamiliaColumn.Caption = "Familia"

        Familias.CodigoColumn.Caption = "Código"
        Familias.DescripcionColumn.Caption = "Descripción"

        taFamilias = New EnlaceDatos.FamiliasDSTableAdapters.FamiliasTableAdapter
        taSubFamilias = New EnlaceDatos.FamiliasDSTableAdapters.SubFamiliasTableAdapter

        taFamilias.Connection.ConnectionString = Comun.CadenaConexion
        taSubFamilias.Connection.ConnectionString = Comun.CadenaConexion

        SubFamilias.TempFamiliaColumn.MaxLength = Familias.DescripcionColumn.MaxLength

        Familias.TempValidaColumn.DefaultValue = False
        SubFamilias.TempValidaColumn.DefaultValue = False
    End Sub

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        'nada
    End Sub

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            _ColumnaDevolver = Value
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
                Case Familias.TableName
                    _ColumnasMantenimiento = New ArrayList
                    _ColumnasMantenimiento.Add(Familias.CodigoColumn.ColumnName)
                    _ColumnasMantenimiento.Add(Familias.DescripcionColumn.ColumnName)
                    _ColumnaOrdenacion = Familias.DescripcionColumn.ColumnName
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
                    _ColumnaDevolver = Familias.IDFamiliaColumn.ColumnName
                    _ColumnaAgrupacion = String.Empty
                Case SubFamilias.TableName
                    _ColumnasMantenimiento = New ArrayList
                    _ColumnasMantenimiento.Add(SubFamilias.CodigoColumn.ColumnName)
                    _ColumnasMantenimiento.Add(SubFamilias.DescripcionColumn.ColumnName)
                    _ColumnasMantenimiento.Add(SubFamilias.TempFamiliaColumn.ColumnName)
                    _ColumnaOrdenacion = SubFamilias.TempFamiliaColumn.ColumnName
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
                    _ColumnaDevolver = SubFamilias.IDSubFamiliaColumn.ColumnName
                    _ColumnaAgrupacion = SubFamilias.TempFamiliaColumn.ColumnName
            End Select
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

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            _ColumnaAgrupacion = Value
        End Set
    End Property

    Public Function Cargar() As Integer
        Try
            QuitarEventos()
            Me.Clear()
            taFamilias.Fill(Familias)
            taSubFamilias.Fill(SubFamilias)
            Return Familias.Count + SubFamilias.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function Cargar(ByVal IDFamilia As Integer) As Integer
        Try
            Dim ID As New ArrayList

            ID.Add(IDFamilia)

            Return Cargar(ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Dim CommandTextFamilia As String = taFamilias.daFamilias.SelectCommand.CommandText
        Dim CommandTextSubFamilia As String = taSubFamilias.daSubFamilias.SelectCommand.CommandText
        Try
            QuitarEventos()
            Me.Clear()

            If ID.Count > 0 Then
                taFamilias.daFamilias.SelectCommand.CommandText &= " WHERE IDFamilia IN (" & Comun.ArrayListToString(ID) & ")"
                taSubFamilias.daSubFamilias.SelectCommand.CommandText &= " WHERE FamiliaID IN (" & Comun.ArrayListToString(ID) & ")"
                taFamilias.Fill(Familias)
                taSubFamilias.Fill(SubFamilias)
            End If

            Return Familias.Count + SubFamilias.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taFamilias.daFamilias.SelectCommand.CommandText = CommandTextFamilia
            taSubFamilias.daSubFamilias.SelectCommand.CommandText = CommandTextSubFamilia
        End Try
    End Function

    Public Function CargarMantenimiento() As Integer
        Try
            QuitarEventos()
            Me.Clear()
            taFamilias.Fill(Familias)
            taSubFamilias.CargarMantenimiento(SubFamilias)
            Return Familias.Count + SubFamilias.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function NuevaFamilia(ByVal Codigo As String, ByVal Descripcion As String) As Integer
        Try
            QuitarEventos()
            Dim dr As FamiliasDS.FamiliasRow
            dr = Familias.NewFamiliasRow

            dr.Codigo = Codigo
            dr.Descripcion = Descripcion

            Familias.AddFamiliasRow(dr)

            Return dr.IDFamilia
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function NuevaSubFamilia(ByVal Codigo As String, ByVal Descripcion As String, ByVal IDFamilia As Integer) As Integer
        Try
            QuitarEventos()
            Dim dr As FamiliasDS.SubFamiliasRow
            dr = SubFamilias.NewSubFamiliasRow

            dr.Codigo = Codigo
            dr.Descripcion = Descripcion
            dr.FamiliaID = IDFamilia

            SubFamilias.AddSubFamiliasRow(dr)

            Return dr.IDSubFamilia
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Dim Resultado As Integer
            Using ts As New EnlaceDatos.TransaccionAGI
                Resultado = Actualizar()
                ts.Complete()
            End Using
            Return Resultado
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Actualizar() As Integer
        Try
            QuitarEventos()
            Dim Resultado As Integer = 0

            'borrar
            Resultado += taSubFamilias.Update(SubFamilias.Select(String.Empty, String.Empty, System.Data.DataViewRowState.Deleted))
            Resultado += taFamilias.Update(Familias.Select(String.Empty, String.Empty, System.Data.DataViewRowState.Deleted))

            'actualizar
            Resultado += taSubFamilias.Update(SubFamilias.Select(String.Empty, String.Empty, System.Data.DataViewRowState.ModifiedCurrent))
            Resultado += taFamilias.Update(Familias.Select(String.Empty, String.Empty, System.Data.DataViewRowState.ModifiedCurrent))


            'insertar
            Resultado += taFamilias.Update(Familias.Select(String.Empty, String.Empty, System.Data.DataViewRowState.Added))
            Resultado += taSubFamilias.Update(SubFamilias.Select(String.Empty, String.Empty, System.Data.DataViewRowState.Added))

            Return Resultado
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios, IMantenimiento.TieneCambios
        Try
            If Not IsNothing(Familias.GetChanges) Or _
                Not IsNothing(SubFamilias.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property

    Public Shared Function DameDescripcionSubFamilia(ByVal IDSubFamilia As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Descripcion FROM subfamilias " & _
                                               "WHERE IDSubFamilia=" & IDSubFamilia, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDescripcionFamilia(ByVal IDFamilia As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Descripcion FROM familias " & _
                                               "WHERE IDFamilia=" & IDFamilia, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCodigoFamilia(ByVal IDFamilia As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Codigo FROM familias " & _
                                               "WHERE IDFamilia=" & IDFamilia, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCodigoSubFamilia(ByVal IDSubFamilia As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Codigo FROM subfamilias " & _
                                               "WHERE IDSubFamilia=" & IDSubFamilia, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFamiliaID(ByVal IDSubFamilia As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT FamiliaID FROM subfamilias " & _
                                               "WHERE IDSubFamilia=" & IDSubFamilia, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub _Familias_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Familias.TableNewRow
        Try
            QuitarEventos()
            With CType(e.Row, FamiliasDS.FamiliasRow)
                .Codigo = String.Empty
                .Descripcion = String.Empty
                .TempValida = False
            End With
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    Private Sub _SubFamilias_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _SubFamilias.TableNewRow
        Try
            QuitarEventos()
            With CType(e.Row, FamiliasDS.SubFamiliasRow)
                .Codigo = String.Empty
                .Descripcion = String.Empty
                .TempFamilia = String.Empty
                .TempIDSubFamilia = .IDSubFamilia
                .TempValida = False
            End With
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    Private Sub _Familias_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Familias.ColumnChanged
        QuitarEventos()
        Try
            Select Case e.Column.ColumnName
                Case Familias.TempValidaColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        MarcarSubFamilia(CType(e.Row, FamiliasDS.FamiliasRow).IDFamilia, CBool(e.ProposedValue))
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    Public Shared Function DameStringSubFamiliaID(ByVal IDFamilia As Integer) As String
        Dim FamiliasDS As FamiliasDS = Nothing
        Try
            FamiliasDS = New FamiliasDS
            FamiliasDS.Cargar(IDFamilia)
            If FamiliasDS.SubFamilias.Count > 0 Then
                Dim str As New Text.StringBuilder("(")
                For i As Integer = 0 To FamiliasDS.SubFamilias.Count - 1
                    str.Append(FamiliasDS.SubFamilias(i).IDSubFamilia)
                    If i <> FamiliasDS.SubFamilias.Count - 1 Then
                        str.Append(", ")
                    End If
                Next
                str.Append(")")

                Return str.ToString
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        Finally
            FamiliasDS.Dispose()
        End Try
    End Function

    Public Shared Function DameIDSubFamilias(ByVal IDFamilia As ArrayList) As ArrayList
        Try
            Dim sSQL As String = "SELECT IDSubFamilia FROM SubFamilias " & _
                                 "WHERE FamiliaID IN (" & Comun.ArrayListToString(IDFamilia) & ")"
            Return Comun.ConsultaDevuelveVariosValores(sSQL)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function ExisteFamilia(ByVal Codigo As String) As Boolean
        Try
            Dim i As Integer

            i = Comun.ConsultaDevuelveValor("SELECT COUNT(IDFamilia) FROM Familias " & _
                                            "WHERE Codigo='" & Trim$(Codigo).Replace("'", "''") & "'", Comun.TipoValor.Entero)
            If i > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function ExisteSubFamilia(ByVal Codigo As String, ByVal IDFamilia As Integer) As Boolean
        Try
            Dim i As Integer

            i = Comun.ConsultaDevuelveValor("SELECT COUNT(IDSubFamilia) FROM SubFamilias " & _
                                            "WHERE Codigo='" & Trim$(Codigo).Replace("'", "''") & "' AND FamiliaID=" & IDFamilia, Comun.TipoValor.Entero)
            If i > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Sub QuitarEventos()
        Try
            iEventos = iEventos + 1
            If iEventos = 1 Then
                RemoveHandler _Familias.ColumnChanged, AddressOf _Familias_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub PonerEventos()
        Try
            iEventos = iEventos - 1
            If iEventos = 0 Then
                AddHandler _Familias.ColumnChanged, AddressOf _Familias_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub MarcarSubFamilia(ByVal IDFamilia As Integer, ByVal Valor As Boolean)
        Try
            Dim i As Integer, dv As New DataView
            dv.Table = SubFamilias
            dv.RowFilter = "FamiliaID=" & IDFamilia & " AND TempValida=" & IIf(Valor, 0, 1)
            For i = dv.Count - 1 To 0 Step -1
                CType(dv(i).Row, FamiliasDS.SubFamiliasRow).TempValida = Valor
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub MarcarTodo(ByVal Valor As Boolean)
        Try
            Dim i As Integer, dv As New DataView
            dv.Table = Familias
            dv.RowFilter = "TempValida=" & IIf(Valor, 0, 1)
            For i = dv.Count - 1 To 0 Step -1
                CType(dv(i).Row, FamiliasDS.FamiliasRow).TempValida = Valor
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function DameSubFamiliasMarcadas() As ArrayList
        Try
            Dim i As Integer, dv As New DataView, al As New ArrayList
            dv.Table = SubFamilias
            dv.RowFilter = "TempValida=1"
            For i = 0 To dv.Count - 1
                al.Add(CType(dv(i).Row, FamiliasDS.SubFamiliasRow).IDSubFamilia)
            Next

            Return al
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIDFamilia(ByVal Codigo As String) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IDFamilia FROM Familias " & _
                                               "WHERE RTRIM(LTRIM(Codigo))='" & Trim$(Codigo).Replace("'", "''") & "'", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIDSubFamilia(ByVal Codigo As String) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IDSubfamilia FROM SubFamilias " & _
                                               "WHERE RTRIM(LTRIM(Codigo))='" & Trim$(Codigo).Replace("'", "''") & "'", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
