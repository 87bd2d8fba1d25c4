' Holds bank records in a typed in-memory DataSet with one Bancos table, typed BancosRow rows and
' typed row-change events, and adds the loading, saving and lookup logic it exposes through
' IMantenimiento and IReglas. Construction builds the table schema, then the Initialized handler
' creates the table adapter, sets its connection string, chooses the listed columns and sort, and
' wires TableNewRow so each new row starts with empty strings. Cargar, CargarMantenimiento and
' CargarListado clear the whole data set before filling, and Cargar appends an IN filter to the
' adapter's select text only for the duration of its own Fill. Guardar sends pending changes
' through Actualizar inside a TransaccionAGI scope. Shared helpers read single columns of one bank
' by ID through ConsultaDevuelveValor, and DigitoControl checks the two check digits of a
' 20-character account number.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("BancosDS"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class BancosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Typed handle on the table named "Bancos" in MyBase.Tables; InitVars rebinds it by name, so
    ''' it becomes Nothing whenever no table of that name is present.
    ''' </summary>
    Private tableBancos As BancosDataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override; it is a plain field, so Clone has to
    ''' copy it across explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then subscribes SchemaChanged to both the
    ''' table and relation collections so the typed fields follow later removals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        ' One handler instance serves both collections; SchemaChanged only reacts to Remove
        ' actions.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit raises Initialized, which runs BancosDS_Initialized below; that handler reads
        ' Bancos, so InitClass must already have created the table before this call.
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The base call passes False so the base does not build tables
    ''' itself; this code rebuilds them from the stored schema or relies on the binary payload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        ' In binary form the tables come back through their own deserialization constructors,
        ' which already bind their column fields, so only the table field is rebound here.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The stored schema is read back as XML text, whichever schema mode applies.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema the schema is loaded into a plain DataSet first, and the typed table
        ' is built from it, so a Bancos table carrying extra columns still ends up as a
        ' BancosDataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' The StringReader feeds the schema text to an XmlTextReader; nothing else in this
            ' branch reads from it.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Bancos")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings and creates no columns;
                ' the Merge below supplies them.
                Me.Tables.Add(New BancosDataTable(ds.Tables("Bancos")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the columns and constraints of the plain
            ' schema to the empty typed table.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Must run after Merge: before it the typed table has no columns, and the column
            ' fields would all be bound to Nothing.
            Me.InitVars()
        Else
            ' With ExcludeSchema the schema is applied straight to this instance instead of going
            ' through a plain copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the tables built above, which is why the schema steps
        ' must come first.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only at the end, so the table additions made during
        ' deserialization never run SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the bank table; it returns Nothing after the Bancos table has been removed
    ''' from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Bancos() As BancosDataTable
        Get
            Return Me.tableBancos
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode is visible and settable in the designer; InitClass sets it to
    ''' IncludeSchema.
    ''' </summary>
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
    ''' Shadows the base members only to hide them from designer serialization; both return the same
    ''' base collections.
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

    ''' <summary>
    ''' Runs the same schema setup as the parameterless constructor, including EndInit and hence the
    ''' Initialized handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new BancosDS; InitVars then points the clone's typed
    ''' fields at its own tables instead of leaving them as the clone's constructor set them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BancosDS = CType(MyBase.Clone, BancosDS)
        cln.InitVars()
        ' SchemaSerializationMode is not part of the copied schema, so it is carried over by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Together with ShouldSerializeRelations, keeps the designer from writing the table and
    ''' relation collections, since the schema already rebuilds them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads XML content written together with its schema or without it, choosing the path from the
    ''' mode the reader announces.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the tables and relations first, so adding a new "Bancos" table below
            ' cannot clash with the existing one.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Bancos")) Is Nothing) Then
                Me.Tables.Add(New BancosDataTable(ds.Tables("Bancos")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the deserialization constructor, the merge supplies the typed table's columns
            ' and the rows read into the plain copy.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without an inline schema the data is read into the existing typed table, and
            ' InitVars then rebinds the typed fields.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Writes the data set's schema to memory and parses it back as an XmlSchema object for the XML
    ''' schema provider methods.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end; rewinding to 0 lets XmlSchema.Read see the
        ' whole schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Shorthand that rebinds both the table field and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Passing False rebinds only tableBancos and leaves the column fields as they are, for tables
    ''' whose columns were already bound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables("Bancos") returns Nothing when the table is missing, so this cast can yield
        ' Nothing and the column rebinding is then skipped.
        Me.tableBancos = CType(MyBase.Tables("Bancos"), BancosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBancos) Is Nothing) Then
                Me.tableBancos.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the data set's identity and creates the one Bancos table with its full column set
    ''' through the table's parameterless constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "BancosDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BancosDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBancos = New BancosDataTable
        MyBase.Tables.Add(Me.tableBancos)
    End Sub

    ''' <summary>
    ''' Returns False so the designer never serializes the Bancos property separately from the
    ''' schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBancos() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals rebind the typed fields; additions are left alone because the code that adds a
    ''' table calls InitVars itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' XML schema provider named in the class attribute: it adds the full data set schema to xs and
    ''' returns a type that accepts any element from the data set namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As BancosDS = New BancosDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class BancosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field is set in InitClass for a fresh table and rebound by name in InitVars
        ''' for tables built from a schema or a clone.
        ''' </summary>
        Private columnIDBanco As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCodPostal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnProvincia As Global.System.Data.DataColumn

        Private columnPais As Global.System.Data.DataColumn

        Private columnCIF As Global.System.Data.DataColumn

        Private columnTelefono As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnCuentaBancaria As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Private columnCodSufijo As Global.System.Data.DataColumn

        Private columnCuentaContable As Global.System.Data.DataColumn

        Private columnIBAN As Global.System.Data.DataColumn

        Private columnSWIFT As Global.System.Data.DataColumn

        ''' <summary>
        ''' A table built this way always has the 16 columns, the primary key and the limits defined
        ''' in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Bancos"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only the table-level settings of a table read from a schema, without columns or
        ''' rows; the caller must merge the schema in afterwards and then call InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its own data set's value, so otherwise the new table inherits them from
            ' the data set it joins; table.DataSet must not be Nothing here.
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
            ' MinimumCapacity presizes the row storage to match the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base restores columns and rows, so only the typed column fields still need binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' The column accessors return the fields bound by InitClass or InitVars; after a schema
        ''' without that column they return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDBanco
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPostal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CuentaBancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBancaria
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodSufijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSufijo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CuentaContableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaContable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SWIFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSWIFT
            End Get
        End Property

        ''' <summary>
        ''' Number of rows in the collection, including rows marked Deleted that have not been
        ''' accepted yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the row; NewRowFromBuilder guarantees every row in
        ''' this table is a BancosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BancosRow
            Get
                Return CType(Me.Rows(index), BancosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On... overrides below after the
        ''' base events.
        ''' </summary>
        Public Event BancosRowChanging As BancosRowChangeEventHandler

        Public Event BancosRowChanged As BancosRowChangeEventHandler

        Public Event BancosRowDeleting As BancosRowChangeEventHandler

        Public Event BancosRowDeleted As BancosRowChangeEventHandler

        ''' <summary>
        ''' Adds a row already obtained from NewBancosRow; a row from another table is rejected by
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddBancosRow(ByVal row As BancosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call; the TableNewRow handler's empty-string
        ''' defaults are overwritten by these arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddBancosRow(ByVal Nombre As String, ByVal Direccion As String, ByVal CodPostal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Pais As String, ByVal CIF As String, ByVal Telefono As String, ByVal Fax As String, ByVal CuentaBancaria As String, ByVal Observaciones As String, ByVal CodSufijo As String, ByVal CuentaContable As String, ByVal IBAN As String, ByVal SWIFT As String) As BancosRow
            Dim rowBancosRow As BancosRow = CType(Me.NewRow, BancosRow)
            ' The array order must match the column order of InitClass; the leading Nothing leaves
            ' IDBanco at the value auto-increment gave the row in NewRow.
            rowBancosRow.ItemArray = New Object() {Nothing, Nombre, Direccion, CodPostal, Poblacion, Provincia, Pais, CIF, Telefono, Fax, CuentaBancaria, Observaciones, CodSufijo, CuentaContable, IBAN, SWIFT}
            Me.Rows.Add(rowBancosRow)
            Return rowBancosRow
        End Function

        ''' <summary>
        ''' Uses the primary key set on IDBanco in InitClass; returns Nothing when no row has that
        ''' ID, e.g. FindByIDBanco(7) on a table holding only IDs 3 and 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDBanco(ByVal IDBanco As Integer) As BancosRow
            Return CType(Me.Rows.Find(New Object() {IDBanco}), BancosRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table's rows directly; items come back as DataRow and need a
        ''' cast to BancosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Same pattern as the data set Clone: the base copies the schema, InitVars binds the
        ''' clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BancosDataTable = CType(MyBase.Clone, BancosDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and Copy create a BancosDataTable, so the casts in Clone hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BancosDataTable
        End Function

        ''' <summary>
        ''' Looks every column up by name; a column missing from the schema leaves its field
        ''' Nothing, and the typed row properties for it then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDBanco = MyBase.Columns("IDBanco")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnCuentaBancaria = MyBase.Columns("CuentaBancaria")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnCodSufijo = MyBase.Columns("CodSufijo")
            Me.columnCuentaContable = MyBase.Columns("CuentaContable")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnSWIFT = MyBase.Columns("SWIFT")
        End Sub

        ''' <summary>
        ''' The columns are added in the order that AddBancosRow's ItemArray relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDBanco = New Global.System.Data.DataColumn("IDBanco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDBanco)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodPostal = New Global.System.Data.DataColumn("CodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPostal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnCIF = New Global.System.Data.DataColumn("CIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnCuentaBancaria = New Global.System.Data.DataColumn("CuentaBancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaBancaria)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnCodSufijo = New Global.System.Data.DataColumn("CodSufijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSufijo)
            Me.columnCuentaContable = New Global.System.Data.DataColumn("CuentaContable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaContable)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnSWIFT = New Global.System.Data.DataColumn("SWIFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWIFT)
            ' The last argument True makes this constraint the primary key, which FindByIDBanco
            ' and Rows.Find require.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDBanco}, True))
            ' Seed -1 and step -1 give new rows -1, -2 and so on, which keeps locally created IDs
            ' negative.
            Me.columnIDBanco.AutoIncrement = True
            Me.columnIDBanco.AutoIncrementSeed = -1
            Me.columnIDBanco.AutoIncrementStep = -1
            ' The ID can be neither null nor edited, which is why the IDBanco row property has no
            ' DBNull handling.
            Me.columnIDBanco.AllowDBNull = False
            Me.columnIDBanco.ReadOnly = True
            Me.columnIDBanco.Unique = True
            ' Assigning a longer string to a column throws; Nombre, for instance, accepts up to
            ' 150 characters.
            Me.columnNombre.MaxLength = 150
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 25
            Me.columnCIF.MaxLength = 25
            Me.columnTelefono.MaxLength = 25
            Me.columnFax.MaxLength = 25
            Me.columnCuentaBancaria.MaxLength = 30
            ' Integer.MaxValue, so Observaciones has no practical length limit.
            Me.columnObservaciones.MaxLength = 2147483647
            ' Only 3 characters fit in CodSufijo, 4 in IBAN and 11 in SWIFT.
            Me.columnCodSufijo.MaxLength = 3
            Me.columnCuentaContable.MaxLength = 15
            Me.columnIBAN.MaxLength = 4
            Me.columnSWIFT.MaxLength = 11
        End Sub

        ''' <summary>
        ''' NewRow returns a detached BancosRow and raises TableNewRow, so the data set's handler
        ''' has already filled in the defaults when this returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewBancosRow() As BancosRow
            Return CType(Me.NewRow, BancosRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and loading build BancosRow instances instead of plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BancosRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type this table holds, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BancosRow)
        End Function

        ''' <summary>
        ''' The four row overrides call the base first, then raise the typed event only when it has
        ''' subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' BancosRowChangedEvent is the delegate field VB declares for the BancosRowChanged
            ' event; it is Nothing while nobody is subscribed.
            If (Not (Me.BancosRowChangedEvent) Is Nothing) Then
                RaiseEvent BancosRowChanged(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BancosRowChangingEvent) Is Nothing) Then
                RaiseEvent BancosRowChanging(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BancosRowDeletedEvent) Is Nothing) Then
                RaiseEvent BancosRowDeleted(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BancosRowDeletingEvent) Is Nothing) Then
                RaiseEvent BancosRowDeleting(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so there
        ''' is no Deleted row left for an adapter's Update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveBancosRow(ByVal row As BancosRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' XML schema provider for the table alone: it adds the data set schema to xs and describes
        ''' content as any XML Schema elements followed by one diffgram element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As BancosDS = New BancosDS
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' Optional and unbounded, validated loosely, for the inline schema part of the
            ' content.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' Exactly one element from the diffgram namespace is expected, validated loosely.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the data set namespace and the table's type name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BancosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class BancosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table, used by every property to reach its columns.
        ''' </summary>
        Private tableBancos As BancosDataTable

        ''' <summary>
        ''' Built only through NewRowFromBuilder, so Me.Table is always a BancosDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBancos = CType(Me.Table, BancosDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard: the column disallows nulls and auto-increments, so every row has a
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDBanco() As Integer
            Get
                Return CType(Me(Me.tableBancos.IDBancoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBancos.IDBancoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The string getters turn the InvalidCastException raised by casting DBNull into a
        ''' StrongTypingException; check IsNombreNull first when a null is possible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nombre() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.NombreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.NombreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Direccion() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.DireccionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.DireccionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodPostal() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.CodPostalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.CodPostalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Poblacion() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.PoblacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.PoblacionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Provincia() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.ProvinciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.ProvinciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pais() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.PaisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.PaisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CIF() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.CIFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.CIFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Telefono() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.TelefonoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.TelefonoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.FaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fax' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.FaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CuentaBancaria() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.CuentaBancariaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBancaria' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.CuentaBancariaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Observaciones() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.ObservacionesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.ObservacionesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodSufijo() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.CodSufijoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodSufijo' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.CodSufijoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CuentaContable() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.CuentaContableColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaContable' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.CuentaContableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IBAN() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.IBANColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IBAN' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.IBANColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SWIFT() As String
            Get
                Try
                    Return CType(Me(Me.tableBancos.SWIFTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SWIFT' de la tabla 'Bancos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBancos.SWIFTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Is...Null and Set...Null pairs test and write DBNull for one column each; new rows
        ''' start with empty strings, not nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableBancos.NombreColumn)
        End Function

        ''' <summary>
        ''' Storing DBNull makes the Nombre getter throw until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNombreNull()
            Me(Me.tableBancos.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableBancos.DireccionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDireccionNull()
            Me(Me.tableBancos.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tableBancos.CodPostalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodPostalNull()
            Me(Me.tableBancos.CodPostalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableBancos.PoblacionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPoblacionNull()
            Me(Me.tableBancos.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableBancos.ProvinciaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProvinciaNull()
            Me(Me.tableBancos.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableBancos.PaisColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPaisNull()
            Me(Me.tableBancos.PaisColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableBancos.CIFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCIFNull()
            Me(Me.tableBancos.CIFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTelefonoNull() As Boolean
            Return Me.IsNull(Me.tableBancos.TelefonoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTelefonoNull()
            Me(Me.tableBancos.TelefonoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableBancos.FaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFaxNull()
            Me(Me.tableBancos.FaxColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tells whether the account column holds DBNull, as opposed to the empty string a new row
        ''' gets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCuentaBancariaNull() As Boolean
            Return Me.IsNull(Me.tableBancos.CuentaBancariaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCuentaBancariaNull()
            Me(Me.tableBancos.CuentaBancariaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableBancos.ObservacionesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesNull()
            Me(Me.tableBancos.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodSufijoNull() As Boolean
            Return Me.IsNull(Me.tableBancos.CodSufijoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodSufijoNull()
            Me(Me.tableBancos.CodSufijoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCuentaContableNull() As Boolean
            Return Me.IsNull(Me.tableBancos.CuentaContableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCuentaContableNull()
            Me(Me.tableBancos.CuentaContableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tableBancos.IBANColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIBANNull()
            Me(Me.tableBancos.IBANColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same test for the SWIFT column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSWIFTNull() As Boolean
            Return Me.IsNull(Me.tableBancos.SWIFTColumn)
        End Function

        ''' <summary>
        ''' After this call the SWIFT getter throws StrongTypingException until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSWIFTNull()
            Me(Me.tableBancos.SWIFTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class BancosRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The arguments carry the affected row and the DataRowAction from the base event.
        ''' </summary>
        Private eventRow As BancosRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Created by the table's On... overrides once per raised event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As BancosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As BancosRow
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
    ''' Signature of the four typed row events of BancosDataTable.
    ''' </summary>
    Public Delegate Sub BancosRowChangeEventHandler(ByVal sender As Object, ByVal e As BancosRowChangeEvent)

    ''' <summary>
    ''' WithEvents copy of the table, set in BancosDS_Initialized, through which _Bancos_TableNewRow
    ''' receives new rows.
    ''' </summary>
    Private WithEvents _Bancos As BancosDataTable

    ''' <summary>
    ''' Adapter used by every Fill and Update below; Cargar changes its select text temporarily.
    ''' </summary>
    Private taBancos As BancosDSTableAdapters.BancosTableAdapter

    ''' <summary>
    ''' Settings for IMantenimiento and IReglas, all filled in BancosDS_Initialized.
    ''' </summary>
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String
    Private iEventos As Integer = 0

    ''' <summary>
    ''' Runs on Initialized: creates the adapter, binds _Bancos, sets the listed columns to IDBanco
    ''' and Nombre sorted ascending by Nombre, sets the captions and gives the adapter the
    ''' connection string from CadenaConexion.
    ''' </summary>
    Private Sub BancosDS_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Initialized
        ' Inicializaciones
        taBancos = New BancosDSTableAdapters.BancosTableAdapter
        ' Assigning the WithEvents field wires TableNewRow; until this runs, new rows get no
        ' default values.
        _Bancos = Bancos
        ' Column names, not column objects, are stored, so callers match columns by name.
        _ColumnasMantenimiento = New ArrayList
        _ColumnasMantenimiento.Add(Bancos.IDBancoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Bancos.NombreColumn.ColumnName)
        _TablaMantenimiento = Bancos
        ' Bancos rows are ordered by bank name, while the ID is what ColumnaDevolver hands back.
        _ColumnaOrdenacion = Bancos.NombreColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
        _ColumnaDevolver = Bancos.IDBancoColumn.ColumnName
        _CampoCabecera = Bancos.IDBancoColumn.ColumnName
        _ColumnaAgrupacion = String.Empty
        ' Cabeceras de las columnas
        Bancos.IDBancoColumn.Caption = "Nº Banco"
        ' Captions are what the IMantenimiento consumers show as headers instead of the column
        ' names.
        Bancos.NombreColumn.Caption = "Banco"
        ' Cargar la cadena de conexión
        taBancos.Connection.ConnectionString = CadenaConexion
    End Sub

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

    ''' <summary>
    ''' List of column names to show; BancosDS_Initialized fills it with IDBanco and Nombre.
    ''' </summary>
    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _ColumnasMantenimiento = value
        End Set
    End Property

    ''' <summary>
    ''' CargarMantenimiento fills only when this table's name equals Bancos.TableName.
    ''' </summary>
    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal value As System.Data.DataTable)
            _TablaMantenimiento = value
        End Set
    End Property

    ''' <summary>
    ''' Name of the column to sort on, Nombre by default, read together with TipoOrdenacionColumna.
    ''' </summary>
    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    ''' <summary>
    ''' Direction for ColumnaOrdenacion, Ascendente by default.
    ''' </summary>
    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    ''' <summary>
    ''' Name of the column whose value is handed back for a chosen row, IDBanco by default.
    ''' </summary>
    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property

    ''' <summary>
    ''' Empty by default, meaning no grouping column.
    ''' </summary>
    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps one ID into a list and delegates, so Cargar(5) loads at most the bank with ID 5 and
    ''' returns 0 or 1.
    ''' </summary>
    Public Function Cargar(ByVal IDBanco As Integer) As Integer
        Try
            Dim iID As New ArrayList
            iID.Add(IDBanco)
            Return Cargar(iID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Clears every table, loads only the banks whose IDs are in the list, accepts them as
    ''' unchanged and returns how many rows the table then holds.
    ''' </summary>
    Public Function Cargar(ByVal ID As System.Collections.ArrayList) As Integer Implements IReglas.Cargar
        ' Saved so the Finally block can put the adapter's select text back.
        Dim SQLselect As String = taBancos.daBancos.SelectCommand.CommandText

        Try
            ' Clear runs before the count check, so an empty list leaves the data set empty and
            ' returns 0.
            Clear()

            If ID.Count > 0 Then
                ' The IN list is built from ID by ArrayListToString; with select text "SELECT ...
                ' FROM Bancos" and the list text for IDs 3 and 5, the query ends in "WHERE IDBanco
                ' IN (" + that text + ")".
                taBancos.daBancos.SelectCommand.CommandText = SQLselect & " WHERE IDBanco IN (" & ArrayListToString(ID) & ")"
                taBancos.Fill(Bancos)
                ' Marks the loaded rows Unchanged so TieneCambios reports False right after
                ' loading.
                AcceptChanges()
            End If

            ' Counts the table's rows rather than using Fill's return value.
            Return Bancos.Count
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on failure, so later Fill calls in CargarMantenimiento and
            ' CargarListado always use the unfiltered select text.
            taBancos.daBancos.SelectCommand.CommandText = SQLselect
        End Try
    End Function

    ''' <summary>
    ''' Reloads every bank, but only when TablaMantenimiento is the Bancos table, compared by name.
    ''' Any other table leaves the data set empty after Clear. A Nothing TablaMantenimiento throws.
    ''' The result is the number of banks loaded.
    ''' </summary>
    Public Function CargarMantenimiento() As Integer
        Try
            Clear()

            Select Case TablaMantenimiento.TableName
                Case Bancos.TableName
                    taBancos.Fill(Bancos)
                    AcceptChanges()
            End Select

            Return Bancos.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds a blank bank and returns its local ID, which is negative (-1 for the first new row)
    ''' because of the auto-increment settings.
    ''' </summary>
    Public Function Nuevo() As Integer
        Try
            ' NewBancosRow raises TableNewRow, so the row already holds empty strings and its
            ' auto-increment ID before it is added.
            Dim BancosRow As BancosDS.BancosRow = Bancos.NewBancosRow()
            Bancos.AddBancosRow(BancosRow)
            ' The ID is read after the row has been added, from the value auto-increment assigned
            ' in NewRow.
            Return BancosRow.IDBanco
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Sends all pending changes in one TransaccionAGI scope and returns the count from Actualizar.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Using scope As New TransaccionAGI
                Dim Resultado As Integer = Actualizar()
                ' Reached only when Actualizar returns normally; on an exception the scope is
                ' disposed without Complete being called.
                scope.Complete()
                Return Resultado
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' TipoRows defaults to -1, used as a marker for the whole table; any other value restricts the
    ''' update to rows in that state.
    ''' </summary>
    Public Function Actualizar(Optional ByVal TipoRows As DataViewRowState = CType(-1, DataViewRowState)) As Integer

        Try
            Select Case TipoRows
                ' The default case sends every pending insert, update and delete of the table.
                Case CType(-1, DataViewRowState)
                    Return taBancos.Update(Bancos)
                Case Else
                    ' Select with empty filter and sort returns the rows in the given state;
                    ' DataViewRowState.Added, for example, sends only new rows.
                    Return taBancos.Update(Bancos.Select("", "", TipoRows))
            End Select
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Clears the data set and loads every bank, returning Fill's result; unlike
    ''' CargarMantenimiento it does not call AcceptChanges itself.
    ''' </summary>
    Public Function CargarListado() As Integer
        Try
            Clear()
            Return taBancos.Fill(Bancos)
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Serves both interfaces with one check on the Bancos table only.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            ' GetChanges returns Nothing when the table has no added, modified or deleted rows,
            ' which is what makes this test work.
            If Not IsNothing(Bancos.GetChanges) Then Return True
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Name of the field used as header; BancosDS_Initialized sets it to IDBanco.
    ''' </summary>
    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal value As String)
            _CampoCabecera = value
        End Set
    End Property

    ''' <summary>
    ''' Runs for every NewRow on the table, including the calls inside NewBancosRow and the
    ''' AddBancosRow overload with values.
    ''' </summary>
    Private Sub _Bancos_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Bancos.TableNewRow
        Try
            ' The assignment from e.Row relies on Option Strict Off for the implicit cast to
            ' BancosRow.
            Dim BancosRow As BancosDS.BancosRow = e.Row
            ' Every string column is set to the empty string so the typed getters on a fresh row
            ' do not throw StrongTypingException for DBNull; IDBanco is left to auto-increment.
            BancosRow.CIF = String.Empty
            BancosRow.CodPostal = String.Empty
            BancosRow.CodSufijo = String.Empty
            BancosRow.CuentaBancaria = String.Empty
            BancosRow.CuentaContable = String.Empty
            BancosRow.Direccion = String.Empty
            BancosRow.Fax = String.Empty
            BancosRow.Nombre = String.Empty
            BancosRow.Observaciones = String.Empty
            BancosRow.Pais = String.Empty
            BancosRow.Poblacion = String.Empty
            BancosRow.Provincia = String.Empty
            BancosRow.Telefono = String.Empty
            BancosRow.IBAN = String.Empty
            BancosRow.SWIFT = String.Empty
            ' Only clears the local variable; the row itself stays as filled in.
            BancosRow = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Collects the IDs of the rows currently in the table, e.g. after Cargar of IDs 3 and 5 it
    ''' returns a list holding 3 and 5.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Dim dv As DataView
        Dim ID As ArrayList

        Try
            ' A new DataView uses the CurrentRows state filter, so rows marked Deleted are skipped
            ' and added rows, with their negative IDs, are included.
            dv = New DataView
            dv.Table = Bancos

            ID = New ArrayList
            For i As Integer = 0 To dv.Count - 1
                ' Values are stored boxed as they come from the column, in the view's order, which
                ' with no sort set follows the table.
                ID.Add(dv.Item(i).Item(Bancos.IDBancoColumn.ColumnName))
            Next

            Return ID
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Shared lookup that goes to the database directly, without using this data set's rows or the
    ''' adapter.
    ''' </summary>
    Public Shared Function DameNombre(ByVal IDBanco As Integer) As String
        Try
            ' IDBanco is an Integer, so the concatenated text is just digits, e.g. "... WHERE
            ' IDBanco=12".
            Return ConsultaDevuelveValor("SELECT Nombre FROM Bancos WHERE IDBanco=" & IDBanco, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same direct single-value lookup as DameNombre, for the CodSufijo column.
    ''' </summary>
    Public Shared Function DameCodSufijo(ByVal IDBanco As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT CodSufijo FROM Bancos WHERE IDBanco=" & IDBanco, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same pattern for the account number column.
    ''' </summary>
    Public Shared Function DameCuentaBancaria(ByVal IDBanco As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT CuentaBancaria FROM Bancos WHERE IDBanco=" & IDBanco, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same pattern for the IBAN column.
    ''' </summary>
    Public Shared Function DameIBAN(ByVal IDBanco As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT IBAN FROM Bancos WHERE IDBanco=" & IDBanco, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same pattern for the accounting account column.
    ''' </summary>
    Public Shared Function DameCuentaContable(ByVal IDBanco As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT CuentaContable FROM Bancos WHERE IDBanco=" & IDBanco, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Looks up a bank ID by name; the text is matched with LIKE, so % and _ inside Descripcion act
    ''' as wildcards.
    ''' </summary>
    Public Shared Function DameIDBanco(ByVal Descripcion As String) As Integer
        Try
            ' Each single quote is doubled to stay inside the SQL literal, so l'Horta is sent as
            ' 'l''Horta'.
            Return ConsultaDevuelveValor("SELECT IDBanco FROM Bancos WHERE Nombre LIKE '" & Replace(Descripcion, "'", "''") & "'", TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same pattern for the SWIFT column.
    ''' </summary>
    Public Shared Function DameSWIFT(ByVal IDBanco As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT SWIFT FROM Bancos WHERE IDBanco=" & IDBanco, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Recomputes the two check digits at positions 8 and 9 of a 20-character account from
    ''' positions 0 to 7 and 10 to 19 and returns True only when both match; any other length
    ''' returns False, and a non-digit character makes CInt throw.
    ''' </summary>
    Public Shared Function DigitoControl(ByVal CuentaBancaria As String) As Boolean
        Try
            ' Nothing as input makes Length throw, which is rethrown by the Catch below.
            If CuentaBancaria.Length = 20 Then
                Dim DigitoControl1 As Integer
                Dim DigitoControl2 As Integer
                Dim da As Integer
                Dim DigControl As String
                Dim Cuenta As Integer

                ' Obtenemos el primer dígito de control
                ' Multiplicamos los 8 dígitos de la cuenta, de izquierda a derecha, por ellos en el mismo orden
                Cuenta = 0
                ' Positions 8 and 9 are not read here; they are only compared through the rebuilt
                ' string.
                Cuenta += CInt(CuentaBancaria.Substring(0, 1)) * 4
                Cuenta += CInt(CuentaBancaria.Substring(1, 1)) * 8
                Cuenta += CInt(CuentaBancaria.Substring(2, 1)) * 5
                Cuenta += CInt(CuentaBancaria.Substring(3, 1)) * 10
                Cuenta += CInt(CuentaBancaria.Substring(4, 1)) * 9
                Cuenta += CInt(CuentaBancaria.Substring(5, 1)) * 7
                Cuenta += CInt(CuentaBancaria.Substring(6, 1)) * 3
                Cuenta += CInt(CuentaBancaria.Substring(7, 1)) * 6
                ' Cuenta Mod 11 lies in 0 to 10, so this gives 1 to 11; for the digits 10000000
                ' the sum is 1*4 = 4, and 11 - 4 = 7.
                DigitoControl1 = 11 - (Cuenta Mod 11)

                ' Obtenemos el segundo dígito de control
                da = 0
                ' The second digit weighs all ten digits from position 10 on; for 0000000001 the
                ' sum is 1*6 = 6, and 11 - 6 = 5.
                da += CInt(CuentaBancaria.Substring(10, 1)) * 1
                da += CInt(CuentaBancaria.Substring(11, 1)) * 2
                da += CInt(CuentaBancaria.Substring(12, 1)) * 4
                da += CInt(CuentaBancaria.Substring(13, 1)) * 8
                da += CInt(CuentaBancaria.Substring(14, 1)) * 5
                da += CInt(CuentaBancaria.Substring(15, 1)) * 10
                da += CInt(CuentaBancaria.Substring(16, 1)) * 9
                da += CInt(CuentaBancaria.Substring(17, 1)) * 7
                da += CInt(CuentaBancaria.Substring(18, 1)) * 3
                da += CInt(CuentaBancaria.Substring(19, 1)) * 6
                ' Same range as the first digit: 1 to 11 before the exceptions below.
                DigitoControl2 = 11 - (da Mod 11)

                ' Excepciones
                If DigitoControl1 = 11 Then DigitoControl1 = 0
                ' 11 maps to 0 and 10 maps to 1, so each digit ends up a single character; an
                ' all-zero account gives sums 0, digits 11 and 11, hence 0 and 0, and it
                ' validates.
                If DigitoControl2 = 11 Then DigitoControl2 = 0
                If DigitoControl1 = 10 Then DigitoControl1 = 1
                If DigitoControl2 = 10 Then DigitoControl2 = 1

                ' Comprobamos los dígitos de control
                DigControl = CuentaBancaria.Substring(0, 8) & DigitoControl1.ToString & DigitoControl2.ToString & CuentaBancaria.Substring(10, 10)

                ' Después de hacer todos los cálculos, comprobamos que el dígito de control es el mismo
                If DigControl = CuentaBancaria Then
                    ' With the examples above, 10000000750000000001 rebuilds to itself and
                    ' validates, while 10000000760000000001 does not.
                    Return True
                Else
                    Return False
                End If
            Else
                ' Lengths other than 20, such as an account with spaces or dashes, are rejected
                ' without any digit check.
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
