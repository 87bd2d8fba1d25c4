' Keeps Estados rows, each an integer IDEstado and a Descripcion of at most 50 characters, as a
' typed DataSet, and loads them from the database. The public constructor builds the single
' Estados table in InitClass. EndInit then raises Initialized, whose handler sets the Descripcion
' caption and creates the table adapter that Cargar uses. Deserialization and XML reading rebuild
' the table from a schema, merge in the data, and call InitVars so the cached table and column
' fields point at the live objects. Row changes come back out as typed events carrying
' EstadosRowChangeEvent, and DameID looks up an ID by description directly in the database.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EstadoDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class EstadoDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the table in Tables named Estados. InitVars rebinds it after the
    ''' collection is rebuilt, cloned or loses a table, so it is Nothing when no such table exists.
    ''' </summary>
    Private tableEstados As EstadosDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts at IncludeSchema, and
    ''' Clone copies it so a clone keeps the mode of its source.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Adapter used by Cargar. It exists only after EstadoDS_Initialized has run, either through
    ''' the Initialized event that EndInit raises or through the direct call in ReadXmlSerializable.
    ''' </summary>
    Private taEstados As EstadoDSTableAdapters.EstadosTableAdapter

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket the schema build. EndInit raises Initialized, and its
        ' handler touches the Descripcion column, so InitClass must create the table before
        ' EndInit runs.
        Me.BeginInit()
        Me.InitClass()
        ' One handler watches both the table and relation collections. It is attached after
        ' InitClass, so adding the Estados table during construction does not trigger it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base not to build the schema itself; the branches below do that
        ' according to how the data was serialized.
        MyBase.New(info, context, False)
        ' In binary form the base has already restored the tables, so only the field needs
        ' rebinding. InitVars(False) skips the table's own InitVars because the table's
        ' serialization constructor already called it.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In XML form the schema arrives as a string under the key XmlSchema and must be parsed
        ' before any data is read.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Parses the schema into a plain DataSet first, then adds an EstadosDataTable copied
            ' from its Estados table so rows use the typed row class. That typed table starts with
            ' no columns; Merge with MissingSchemaAction.Add supplies them.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Estados")) Is Nothing) Then
                MyBase.Tables.Add(New EstadosDataTable(ds.Tables("Estados")))
            End If
            ' Copies the dataset-level settings so this instance matches the serialized one
            ' instead of keeping its defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Binds tableEstados and the column fields to the merged table; until this runs, the
            ' typed column properties are still Nothing.
            Me.InitVars()
        Else
            ' In any other mode the schema is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows only after the schema exists, because the data is read against
        ' these tables.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Estados() As EstadosDataTable
        Get
            ' Returns the cached field rather than looking the table up, so the value reflects the
            ' last InitVars call.
            Return Me.tableEstados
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

    ''' <summary>
    ''' The base class calls this when it needs a fresh derived instance. It rebuilds the default
    ''' schema as the public constructor does, and EndInit again raises Initialized, but the
    ''' SchemaChanged handler is not attached here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' InitVars rebinds the clone's cached table and column fields to the clone's own Estados
        ' table, so its typed properties do not point at this instance's objects.
        Dim cln As EstadoDS = CType(MyBase.Clone, EstadoDS)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designers from persisting the Tables and Relations collections; the
    ''' schema is rebuilt by InitClass instead.
    ''' </summary>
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
        ' Picks the reading path by whether the incoming XML carries its own schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the tables and relations, so the Estados table from InitClass is
            ' discarded and rebuilt from the XML below.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads both schema and rows into a plain DataSet; Merge then copies both into this
            ' instance.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Estados")) Is Nothing) Then
                MyBase.Tables.Add(New EstadosDataTable(ds.Tables("Estados")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
            ' Called directly because Reset replaced the Estados table and no EndInit runs here.
            ' It puts the caption on the new column and creates a new adapter.
            Me.EstadoDS_Initialized(Me, Global.System.EventArgs.Empty)
        Else
            ' Reads into the existing schema, then rebinds the fields to whatever tables now
            ' exist.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this instance's schema to memory and rewinds to position 0 so the reader starts
        ' at the first byte, then parses it back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        ' The default overload also refreshes the table's own column fields.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The cast of the lookup yields Nothing when no Estados table is present, and the check
        ' below then skips the table's InitVars.
        Me.tableEstados = CType(MyBase.Tables("Estados"), EstadosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEstados) Is Nothing) Then
                Me.tableEstados.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema: name, namespace, enforced constraints, and one new
    ''' EstadosDataTable that is both cached in the field and added to Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "EstadoDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EstadoDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEstados = New EstadosDataTable()
        MyBase.Tables.Add(Me.tableEstados)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEstados() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, so a removed Estados table does not stay cached;
        ' additions leave the field as it is.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Creates a throwaway instance only to read its namespace and schema.
        Dim ds As EstadoDS = New EstadoDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding a single wildcard element limited to the
        ' dataset's namespace. The actual element definitions live in dsSchema, which is added to
        ' the set below.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Avoids adding a duplicate. If the set already holds a schema for the same target
        ' namespace whose serialized bytes equal those of dsSchema, the type is returned and
        ' nothing is added.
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
                    ' Compares lengths first as a cheap filter; only schemas of equal length get
                    ' the byte-by-byte scan.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Stops at the first differing byte or at the end. For example, two
                        ' identical 1200-byte streams end with Position 1200, equal to Length,
                        ' which counts as a match. A difference at the 40th byte leaves Position
                        ' at 40, so the next schema is tried.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' Both streams are closed whether the method returns early on a match or falls
                ' through.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when no identical schema was found, including when the namespace was not yet in
        ' the set at all.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Fills the Estados table through the adapter created in EstadoDS_Initialized. Any exception
    ''' raised by Fill is thrown back to the caller.
    ''' </summary>
    Public Sub Cargar()
        Try
            taEstados.Fill(Estados)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Queries the database directly rather than the loaded table, and returns the IDEstado for the
    ''' given description. The input is trimmed and each single quote is doubled so it stays inside
    ''' the SQL literal; for example " A'B " becomes 'A''B'.
    ''' </summary>
    Public Shared Function DameID(ByVal Descripcion As String) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IDEstado FROM estados WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Runs when EndInit raises Initialized, and is also called directly from ReadXmlSerializable.
    ''' It needs the Estados table to exist, and it gives the adapter the connection string held in
    ''' Comun.CadenaConexion.
    ''' </summary>
    Private Sub EstadoDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        ' The caption is the text bound controls show for this column in place of its name.
        Estados.DescripcionColumn.Caption = "Estado"
        taEstados = New EstadoDSTableAdapters.EstadosTableAdapter
        taEstados.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class EstadosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' InitClass sets these column fields for a new table; InitVars sets them when the columns
        ''' were created elsewhere, as by merge, clone or deserialization.
        ''' </summary>
        Private columnIDEstado As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' The name is set before InitClass; the dataset's InitVars finds the table by this
            ' name.
            Me.TableName = "Estados"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only the table settings that differ from the source table's DataSet, so
            ' everything else is inherited once this table joins a DataSet. It creates no columns,
            ' and it needs table.DataSet to be set, as it is for both callers, which take the
            ' table from a DataSet's Tables.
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
            ' The base restores the columns and rows from the stream; InitVars then binds the
            ' column fields by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEstado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted whose changes have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstadosRow
            Get
                ' The cast holds because NewRowFromBuilder creates every row as an EstadosRow. An
                ' index outside 0 to Count-1 throws.
                Return CType(Me.Rows(index), EstadosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed versions of the base row events, raised from the On... overrides further down.
        ''' </summary>
        Public Event EstadosRowChanging As EstadosRowChangeEventHandler

        Public Event EstadosRowChanged As EstadosRowChangeEventHandler

        Public Event EstadosRowDeleting As EstadosRowChangeEventHandler

        Public Event EstadosRowDeleted As EstadosRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddEstadosRow(ByVal row As EstadosRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddEstadosRow(ByVal IDEstado As Integer, ByVal Descripcion As String) As EstadosRow
            Dim rowEstadosRow As EstadosRow = CType(Me.NewRow, EstadosRow)
            Dim columnValuesArray() As Object = New Object() {IDEstado, Descripcion}
            rowEstadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstadosRow)
            Return rowEstadosRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDEstado(ByVal IDEstado As Integer) As EstadosRow
            ' Uses the primary key set in InitClass and returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {IDEstado}), EstadosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the DataRow objects in Rows, so For Each over the table yields rows.
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema; InitVars then points the column fields at the
            ' clone's own columns.
            Dim cln As EstadosDataTable = CType(MyBase.Clone, EstadosDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone create a typed table instead of a plain
            ' DataTable.
            Return New EstadosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Binds by column name; a missing column leaves its field Nothing.
            Me.columnIDEstado = MyBase.Columns("IDEstado")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDEstado = New Global.System.Data.DataColumn("IDEstado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEstado)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' The True flag makes IDEstado the primary key, which FindByIDEstado relies on; the
            ' column is also non-null and unique.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDEstado}, True))
            Me.columnIDEstado.AllowDBNull = False
            Me.columnIDEstado.Unique = True
            ' Descripcion may not be null and may hold at most 50 characters.
            Me.columnDescripcion.AllowDBNull = False
            Me.columnDescripcion.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewEstadosRow() As EstadosRow
            ' The cast holds because NewRowFromBuilder returns an EstadosRow. The row stays
            ' detached until it is passed to AddEstadosRow or Rows.Add.
            Return CType(Me.NewRow, EstadosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is why every row the table creates is an EstadosRow.
            Return New EstadosRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstadosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first. The typed event is raised only when there are
            ' subscribers, with the row cast to EstadosRow.
            MyBase.OnRowChanged(e)
            If (Not (Me.EstadosRowChangedEvent) Is Nothing) Then
                RaiseEvent EstadosRowChanged(Me, New EstadosRowChangeEvent(CType(e.Row, EstadosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but before the change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.EstadosRowChangingEvent) Is Nothing) Then
                RaiseEvent EstadosRowChanging(Me, New EstadosRowChangeEvent(CType(e.Row, EstadosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern after a row has been deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.EstadosRowDeletedEvent) Is Nothing) Then
                RaiseEvent EstadosRowDeleted(Me, New EstadosRowChangeEvent(CType(e.Row, EstadosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern before a row is deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.EstadosRowDeletingEvent) Is Nothing) Then
                RaiseEvent EstadosRowDeleting(Me, New EstadosRowChangeEvent(CType(e.Row, EstadosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveEstadosRow(ByVal row As EstadosRow)
            ' Removes the row from the collection outright, rather than marking it Deleted as
            ' DataRow.Delete would.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EstadoDS = New EstadoDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded number of occurrences.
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
            attribute2.FixedValue = "EstadosDataTable"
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
                        ' Only schemas of the same length get the byte comparison. A full match
                        ' leaves Position equal to Length, and the type is returned without adding
                        ' anything.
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
    Public Class EstadosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table is cached at construction so the properties can reach its typed column
        ''' objects.
        ''' </summary>
        Private tableEstados As EstadosDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstados = CType(Me.Table, EstadosDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDEstado() As Integer
            Get
                ' Reads the current value through the column object. The setters apply the column
                ' rules, so for example a Descripcion longer than 50 characters throws.
                Return CType(Me(Me.tableEstados.IDEstadoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEstados.IDEstadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableEstados.DescripcionColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstados.DescripcionColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EstadosRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row and action are set once in the constructor and exposed only through read-only
        ''' properties.
        ''' </summary>
        Private eventRow As EstadosRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As EstadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As EstadosRow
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
    ''' The signature shared by the four typed row events of EstadosDataTable.
    ''' </summary>
    Public Delegate Sub EstadosRowChangeEventHandler(ByVal sender As Object, ByVal e As EstadosRowChangeEvent)
End Class
