Imports BRANOTRA
Imports System.Data.SqlClient
''' <summary>
''' Typed dataset holding one Efectos table together with the business rules for effects. Loading
''' goes through Cargar(Filtro), which narrows the adapter's SELECT, fills the table, adds the
''' display columns and accepts the result. Rows are created by the Nuevo overloads and changed in
''' memory by the settle, unpaid, mark, divide and group methods. Actualizar saves them and also
''' builds accounting entries. QuitarEventos and PonerEventos share the iEventos counter that
''' governs the ColumnChanged handler, and most public methods bracket their work with that pair.
''' </summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategory("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("EfectosDS"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class EfectosDS
    Inherits DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Typed alias of the table stored in MyBase.Tables under the name Efectos. InitVars reassigns
    ''' it from the collection, so after a removal it becomes Nothing and the Efectos property
    ''' returns Nothing until a table with that name is present again.
    ''' </summary>
    Private tableEfectos As EfectosDataTable

    ''' <summary>
    ''' Backing value for SchemaSerializationMode. IncludeSchema, the default, makes
    ''' ReadXmlSerializable and the serialization constructor rebuild the typed table from an
    ''' embedded schema. Any other mode reads the schema straight into this instance instead.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Adapter owned by this instance and created in the Initialized handler. Cargar temporarily
    ''' appends a WHERE clause to its SelectCommand text, and both Actualizar overloads save through
    ''' it.
    ''' </summary>
    Private taEfectos As EnlaceDatos.EfectosDSTableAdapters.EfectosTableAdapter

#Region "Propiedades IMantenimiento"

    ''' <summary>
    ''' Maintenance metadata read through the IMantenimiento and IReglas properties below. All of
    ''' these fields are filled in the Initialized handler, and callers can replace them through the
    ''' setters without any check.
    ''' </summary>
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    ''' <summary>
    ''' Sort direction paired with _ColumnaOrdenacion. The Initialized handler sets it to
    ''' Descendente together with the IDEfecto column.
    ''' </summary>
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    ''' <summary>
    ''' Name of the grouping column. The Initialized handler points it at TempTipoEfecto, a display
    ''' column that AñadeTempEfectos does not fill.
    ''' </summary>
    Private _ColumnaAgrupacion As String


#End Region

#Region " EVENTOS "

    ''' <summary>
    ''' Second reference to the same table, declared WithEvents so that the Handles clauses of the
    ''' TableNewRow and ColumnChanged handlers bind to it. QuitarEventos and PonerEventos detach and
    ''' reattach ColumnChanged through this field, so it must be assigned before either of them is
    ''' called.
    ''' </summary>
    Private WithEvents _Efectos As EfectosDS.EfectosDataTable

#End Region

    ''' <summary>
    ''' Depth of QuitarEventos calls not yet matched by PonerEventos. Zero means the ColumnChanged
    ''' handler is attached, which holds from the moment the Initialized handler assigns _Efectos.
    ''' </summary>
    Private iEventos As Integer = 0

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit. InitClass runs first, so when EndInit
    ''' raises Initialized the table already exists, and the Initialized handler can read its
    ''' columns, wire the events and create the adapter.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Both collections share one handler. SchemaChanged reacts only to removals, which rebind
        ' tableEfectos and the column fields.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor with two paths. Binary data only needs the typed fields rebound.
    ''' XML-style data carries a schema string, which is either merged through a temporary DataSet
    ''' or read directly, depending on the schema mode stored with it. GetSerializationData then
    ''' loads the rows.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            ' False rebinds only tableEfectos. The table's serialization constructor, when it
            ' runs, calls its own InitVars.
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema was stored as a string under the XmlSchema key. Both branches below parse it
        ' through an XmlTextReader over a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is created from the parsed one only if a table named Efectos is
            ' present. Its columns arrive through the Merge below, because that constructor copies
            ' only table-level settings.
            If (Not (ds.Tables("Efectos")) Is Nothing) Then
                MyBase.Tables.Add(New EfectosDataTable(ds.Tables("Efectos")))
            End If
            ' Dataset-level settings are copied from the parsed schema. Merge with
            ' MissingSchemaAction.Add then brings in any columns or tables the typed table lacks,
            ' and InitVars binds the column fields to them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' In the other schema mode, the stored schema is read straight into this instance
            ' without the typed-table substitution above.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The serialized rows are loaded only after the schema is in place, so they land in the
        ' typed table.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <DebuggerNonUserCode(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Efectos() As EfectosDataTable
        Get
            ' Returns whatever InitVars last bound. Code that removes or replaces the table gets
            ' Nothing here until a table named Efectos is present again.
            Return Me.tableEfectos
        End Get
    End Property

    ''' <summary>
    ''' The value is kept locally and copied by Clone. InitClass resets it to IncludeSchema.
    ''' </summary>
    <DebuggerNonUserCode(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization; it returns the same base
    ''' collection.
    ''' </summary>
    <DebuggerNonUserCode(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <DebuggerNonUserCode(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the typed schema for an instance that the base class creates. Because EndInit
    ''' raises Initialized, the Initialized handler also runs for that instance, recreating the
    ''' adapter and the maintenance settings.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <DebuggerNonUserCode()> _
    Public Overrides Function Clone() As DataSet
        ' Rebinds the typed fields to the copied table and carries over the serialization mode.
        Dim cln As EfectosDS = CType(MyBase.Clone, EfectosDS)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Tables and relations are rebuilt by InitClass, so the designer does not persist them.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <DebuggerNonUserCode()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Called by XML serialization to read this dataset. The IncludeSchema path discards the
    ''' current schema and data, reads the schema and rows into a plain DataSet, and moves them into
    ''' a fresh typed table.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the existing typed table, so the one added below is a new instance.
            ' The old table's event wiring and cached columns no longer apply to it.
            Me.Reset()
            Dim ds As DataSet = New DataSet
            ' ReadXml into a plain DataSet reads the inline schema and the rows together.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Efectos")) Is Nothing) Then
                MyBase.Tables.Add(New EfectosDataTable(ds.Tables("Efectos")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            Me.InitVars()
            ' The Initialized handler is run by hand because the table was replaced. _Efectos must
            ' point at the new table for its event handlers, and the captions, lengths and
            ' defaults must be reapplied to the new columns. This also creates a new adapter.
            Me.EfectosDS_Initialized(Me, Global.System.EventArgs.Empty)
        Else
            ' This mode reads into the existing schema. The table is not replaced, so the
            ' Initialized handler is not run again.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and read back, producing a standalone XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        ' Used by both schema provider methods, which compare the bytes this object writes with
        ' the schemas already in an XmlSchemaSet.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Default rebinding, which also rebinds the table's own column fields.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <DebuggerNonUserCode()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Rebinds the typed field to the table currently in the collection. This is needed after
        ' deserialization, cloning or a table removal.
        Me.tableEfectos = CType(MyBase.Tables("Efectos"), EfectosDataTable)
        ' Only the binary deserialization path passes False.
        If (initTable = True) Then
            If (Not (Me.tableEfectos) Is Nothing) Then
                Me.tableEfectos.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Defines the dataset identity and its single table. The namespace set here is read back
    ''' through ds.Namespace by both schema provider methods.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Sub InitClass()
        Me.DataSetName = "EfectosDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EfectosDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' Creating the table runs its own InitClass, so every column field exists before the table
        ' is added and before EndInit raises Initialized.
        Me.tableEfectos = New EfectosDataTable
        MyBase.Tables.Add(Me.tableEfectos)
    End Sub

    ''' <summary>
    ''' Keeps the designer from persisting the Efectos property, whose contents come from InitClass.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function ShouldSerializeEfectos() As Boolean
        Return False
    End Function

    <DebuggerNonUserCode()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind; an added table is bound by the code that adds it.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named in the XmlSchemaProviderAttribute on this class. It describes the
    ''' dataset as a sequence holding any element from its namespace, and it makes sure the full
    ''' dataset schema is in the set so that reference resolves.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A full instance is built only to read its namespace and schema. Building it runs the
        ' Initialized handler, with its adapter and helper datasets.
        Dim ds As EfectosDS = New EfectosDS
        Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim anyElement As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        anyElement.Namespace = ds.Namespace
        sequence.Items.Add(anyElement)
        complexType.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' An identical schema for this namespace already in the set is not added again. Identity
        ' is checked by comparing the bytes each schema writes.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different length cannot match, so only candidates of equal length
                    ' are compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        ' Both streams advance while their bytes agree. The loop stops at the
                        ' first difference and leaves s1 short of its end.
                        Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        ' With s1 at its end, every byte matched, and returning here skips the Add
                        ' below. The Finally block still closes both streams.
                        If (s1.Position = s1.Length) Then
                            Return complexType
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
        ' Reached when the set has no schema for this namespace, or when none of its schemas
        ' matched byte for byte.
        xs.Add(dsSchema)
        Return complexType
    End Function

    ''' <summary>
    ''' Runs on Initialized, which EndInit raises in the constructor. It wires the WithEvents field,
    ''' sets the maintenance metadata and creates the adapter, with the connection string, on every
    ''' instance.
    ''' </summary>
    Private Sub EfectosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        ' Created first because every load and save method goes through it. Its connection string
        ' is assigned at the end of this handler.
        taEfectos = New EnlaceDatos.EfectosDSTableAdapters.EfectosTableAdapter

        ' Assigning the WithEvents field attaches the TableNewRow and ColumnChanged handlers.
        _Efectos = Efectos

        'Información de mantenimiento
        _ColumnasMantenimiento = New ArrayList
        ' These nine names give the order of the maintenance columns. They mix stored fields with
        ' display columns that are filled at load time.
        _ColumnasMantenimiento.Add(Efectos.IDEfectoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.TempSujetoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.TempTipoEfectoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.TempFormaEfectoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.TempFacturaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.TempSituacionColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.FechaVencimientoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.ImporteColumn.ColumnName)
        _ColumnasMantenimiento.Add(Efectos.TempImportePendienteColumn.ColumnName)
        ' CargarMantenimiento loads rows only while this is still the Efectos table, which it
        ' checks by comparing table names.
        _TablaMantenimiento = Efectos
        ' The sort column, the returned column and the header field all use the primary key.
        _ColumnaOrdenacion = Efectos.IDEfectoColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Efectos.IDEfectoColumn.ColumnName
        _CampoCabecera = Efectos.IDEfectoColumn.ColumnName
        _ColumnaAgrupacion = Efectos.TempTipoEfectoColumn.ColumnName

        ' Captions are only display headers. The column names, which every filter and lookup in
        ' this class uses, stay unchanged.
        Efectos.IDEfectoColumn.Caption = "Nº Efecto"

        Efectos.TempSujetoColumn.Caption = "Sujeto"
        Efectos.TempTipoEfectoColumn.Caption = "Tipo"
        Efectos.TempFormaEfectoColumn.Caption = "Forma"
        Efectos.TempFacturaColumn.Caption = "Factura"
        Efectos.TempSituacionColumn.Caption = "Situación"
        Efectos.FechaVencimientoColumn.Caption = "Vencimiento"
        Efectos.ImporteColumn.Caption = "Original"
        Efectos.TempImportePendienteColumn.Caption = "Pendiente"
        ' Relaxes the schema's non-null rule on SujetoID. This lets a change of TipoSujetoID clear
        ' the subject, and lets the first Nuevo overload, which sets no subject, add its row.
        Efectos.SujetoIDColumn.AllowDBNull = True

        'Obtiene los maximos tamaños de los campos
        Dim tsds As TiposSujetosDS = New TiposSujetosDS
        ' These instances are built only to read column lengths from their schemas; none of their
        ' data is loaded here.
        Dim tedr As TiposEfectosDS = New TiposEfectosDS
        Dim fvds As FacturasVentaDS = New FacturasVentaDS
        Dim fedr As FormasEfectosDS = New FormasEfectosDS
        Dim clds As ClientesDS = New ClientesDS
        ' Display columns take the MaxLength of the columns their text is copied from. TempSujeto
        ' uses the client name length for suppliers as well.
        Efectos.TempTipoEfectoColumn.MaxLength = tedr.Tipos_Efectos.DescripcionColumn.MaxLength
        Efectos.TempTipoSujetoColumn.MaxLength = tsds.Tipos_Sujetos.DescripcionColumn.MaxLength
        Efectos.TempFacturaColumn.MaxLength = fvds.Facturas_Venta.CodigoColumn.MaxLength
        Efectos.TempFormaEfectoColumn.MaxLength = fedr.Formas_Efectos.DescripcionColumn.MaxLength
        Efectos.TempSujetoColumn.MaxLength = clds.Clientes.NombreComercialColumn.MaxLength

        ' Fill does not raise TableNewRow, so loaded rows get False from this default. Without it
        ' they would hold DBNull, and the "TempSeleccionada=0" filter in MarcaTodos would not
        ' match them.
        Efectos.TempSeleccionadaColumn.DefaultValue = False


        'Da el valor de la cadena de conexión
        taEfectos.Connection.ConnectionString = CadenaConexion

    End Sub

#Region " IMantenimiento "

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

    ''' <summary>
    ''' Returns the list built in the Initialized handler, or a replacement list exactly as a caller
    ''' set it.
    ''' </summary>
    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            _ColumnasMantenimiento = Value
        End Set
    End Property

    ''' <summary>
    ''' Must stay non-null, because CargarMantenimiento reads its TableName.
    ''' </summary>
    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal Value As System.Data.DataTable)
            _TablaMantenimiento = Value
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

    ''' <summary>
    ''' Holds a column name, not a value; the Initialized handler sets it to IDEfecto.
    ''' </summary>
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

#End Region

    ''' <summary>
    ''' Loads a single effect by key through the list overload, so the same IN filter and the same
    ''' reload rules apply. Listing lookups are not made.
    ''' </summary>
    Public Function Cargar(ByVal IDEfecto As Integer) As Integer
        Try
            Dim alEfectos As ArrayList = New ArrayList
            alEfectos.Add(IDEfecto)
            Return Cargar(alEfectos)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds an IN filter from the keys joined by ArrayListToString and reloads through
    ''' Cargar(Filtro). Rows already loaded are dropped unless their keys are in the list, because
    ''' that call clears the dataset first.
    ''' </summary>
    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Try
            ' With an empty list, nothing is loaded or cleared and the function returns 0.
            If ID.Count > 0 Then
                Return Cargar("IDEfecto IN (" & ArrayListToString(ID) & ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Main loader that every Cargar variant reaches. It replaces the dataset's rows with those
    ''' matching Filtro, fills the display columns and returns the number of rows loaded. Listado
    ''' adds per-row lookups of tax ID, bank account and telephone.
    ''' </summary>
    Public Function Cargar(ByVal Filtro As String, Optional ByVal Listado As Boolean = False) As Integer

        ' Captured before the Try, so the Finally block can always restore it.
        Dim SelectOriginal As String = taEfectos.daEfectos.SelectCommand.CommandText

        Try

            ' The ColumnChanged handler stays off for the whole load; the Finally block reattaches
            ' it.
            QuitarEventos()

            ' Clear discards any unsaved changes already in the dataset before loading.
            Me.Clear()

            If Trim(Filtro) <> String.Empty Then
                ' Filtro is appended as raw SQL after the adapter's base SELECT. A blank filter
                ' loads every row.
                taEfectos.daEfectos.SelectCommand.CommandText &= " WHERE " & Trim(Filtro)
            End If

            ' Fill runs the adapter's SELECT, now with the WHERE clause, and adds the rows to the
            ' cleared table.
            taEfectos.Fill(Efectos)

            ' The lookups query the database once per row for the subject and once for a linked
            ' invoice. With Listado set, they add three more per row.
            AñadeTempEfectos(Listado)

            ' Accepting after the display columns are filled makes them part of the Original
            ' version, so TieneCambios and the adapter do not treat freshly loaded rows as
            ' modified.
            Me.AcceptChanges()

            ' Count reads Rows.Count. Just after AcceptChanges on a cleared and refilled table,
            ' this equals the number of rows loaded.
            Return Efectos.Count

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            ' Restored even when loading fails, so the next call does not append a second WHERE.
            taEfectos.daEfectos.SelectCommand.CommandText = SelectOriginal
        End Try

    End Function

    ''' <summary>
    ''' Unfiltered load for maintenance screens. It loads every row without listing lookups and
    ''' follows the same clear-then-accept sequence as Cargar, but leaves the SELECT text untouched.
    ''' </summary>
    Public Function CargarMantenimiento() As Integer

        Try

            QuitarEventos()

            Me.Clear()
            ' Loads only when the maintenance table is the Efectos table; otherwise the dataset is
            ' just cleared.
            Select Case TablaMantenimiento.TableName
                Case Efectos.TableName
                    taEfectos.Fill(Efectos)
                    AñadeTempEfectos(False)
                    Me.AcceptChanges()
            End Select

            ' Returns 0 when the table was only cleared.
            Return Efectos.Count

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' Listado is passed through to Cargar; CargarListado calls this with True.
    ''' </summary>
    Public Function CargarIDRemesa(ByVal IDRemesa As ArrayList, Optional ByVal Listado As Boolean = False) As Integer
        Try
            If IDRemesa.Count > 0 Then
                ' Besides the given remittances, this also loads every unremitted effect in
                ' situation 1. The same empty-list rule as in Cargar(ArrayList) applies.
                Return Cargar("RemesaID IN (" & ArrayListToString(IDRemesa) & ") OR (RemesaID IS NULL AND SituacionID=1)", Listado)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads the effects of the given invoices for one document type. An empty list returns without
    ''' loading or clearing.
    ''' </summary>
    Public Function CargarIDFactura(ByVal IDFactura As ArrayList, ByVal IDTipoDocumento As Integer) As Integer
        Try
            If IDFactura.Count > 0 Then
                Return Cargar("FacturaID IN (" & ArrayListToString(IDFactura) & ") AND TipoDocumentoID=" & IDTipoDocumento)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Uses the same condition as the second half of the CargarIDRemesa filter, on its own.
    ''' </summary>
    Public Function CargarRemesables() As Integer
        Try
            Return Cargar("RemesaID IS NULL AND SituacionID=1")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads remitted effects whose SituacionID is anything other than 3.
    ''' </summary>
    Public Function CargarRemesados() As Integer
        Try
            Return Cargar("RemesaID IS NOT NULL AND SituacionID<>3")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads unpaid effects with SituacionID 1 or 2, with the listing lookups.
    ''' </summary>
    Public Function CargarImpagados() As Integer
        Try
            Return Cargar("Impagado=1 AND SituacionID IN (1,2)", True)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same condition, restricted to one subject of one type, without listing lookups.
    ''' </summary>
    Public Function CargarImpagados(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer) As Integer
        Try
            Return Cargar("TipoSujetoID=" & IDTipoSujeto & " AND SujetoID=" & IDSujeto & " AND Impagado=1 AND SituacionID IN (1,2)")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads every effect whose SituacionID is neither 3 nor 4.
    ''' </summary>
    Public Function CargarPendientes() As Integer
        Try
            Return Cargar("SituacionID NOT IN (3,4)")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the new row's negative temporary IDEfecto; the row is not saved.
    ''' </summary>
    Public Function Nuevo() As Integer
        Try
            ' With the handler off, setting TipoSujetoID on the new row clears nothing and starts
            ' no lookup.
            QuitarEventos()
            ' NewEfectosRow raises TableNewRow, whose handler fills in amounts, flags, display
            ' strings and TempIDEfecto before the fields below are set.
            Dim dr As EfectosDS.EfectosRow = Efectos.NewEfectosRow
            dr.FechaCreacion = Date.Today
            dr.FechaVencimiento = Date.Today
            dr.FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Giros
            ' SituacionEfectoCarteraID, used here, is the same value that DeclararImpagado and
            ' DesagrupaEfectos restore.
            dr.SituacionID = SituacionEfectoCarteraID
            dr.TipoEfectoID = EnumTipoEfecto.Cliente
            ' No SujetoID is set, so the row is added with DBNull there. Until a subject is
            ' assigned, reading SujetoID through the typed property fails, because its getter has
            ' no DBNull check.
            dr.TipoSujetoID = TipoSujeto.Cliente
            Efectos.AddEfectosRow(dr)
            ' The returned key is the negative temporary value, which TempIDEfecto also holds.
            Return dr.IDEfecto
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' This overload leaves FacturaID and TipoDocumentoID as DBNull.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoEfecto As Integer, _
                          ByVal IDFormaEfecto As Integer, _
                          ByVal IDTipoSujeto As Integer, _
                          ByVal IDSujeto As Integer, _
                          ByVal FechaVencimiento As Date, _
                          ByVal Importe As Decimal, _
                          ByVal IDSituacion As Integer) As Integer
        Try
            QuitarEventos()
            Dim dr As EfectosDS.EfectosRow = Efectos.NewEfectosRow
            dr.FechaCreacion = Date.Today
            dr.FechaVencimiento = FechaVencimiento
            dr.FormaEfectoID = IDFormaEfecto
            dr.Importe = Importe
            dr.SituacionID = IDSituacion
            ' SujetoID is set while the handler is off, so TempSujeto stays empty until the next
            ' load fills it.
            dr.SujetoID = IDSujeto
            dr.TipoEfectoID = IDTipoEfecto
            dr.TipoSujetoID = IDTipoSujeto
            ' The row enters the table as Added and is inserted by the next Actualizar.
            Efectos.AddEfectosRow(dr)
            Return dr.IDEfecto
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function Nuevo(ByVal IDTipoEfecto As Integer, _
                          ByVal IDFormaEfecto As Integer, _
                          ByVal IDTipoDocumento As Integer, _
                          ByVal IDFactura As Integer, _
                          ByVal IDTipoSujeto As Integer, _
                          ByVal IDSujeto As Integer, _
                          ByVal FechaVencimiento As Date, _
                          ByVal Importe As Decimal, _
                          ByVal IDSituacion As Integer) As Integer
        Try
            QuitarEventos()
            Dim dr As EfectosDS.EfectosRow = Efectos.NewEfectosRow
            ' Unlike the previous overload, this one sets both FacturaID and TipoDocumentoID, so
            ' CargarIDFactura and EliminaEfectos can reach this effect through its invoice.
            dr.FacturaID = IDFactura
            dr.FechaCreacion = Date.Today
            dr.FechaVencimiento = FechaVencimiento
            dr.FormaEfectoID = IDFormaEfecto
            dr.Importe = Importe
            dr.SituacionID = IDSituacion
            ' As in the previous overload, the subject name is not looked up here.
            dr.SujetoID = IDSujeto
            dr.TipoDocumentoID = IDTipoDocumento
            dr.TipoEfectoID = IDTipoEfecto
            dr.TipoSujetoID = IDTipoSujeto
            ' The concept is filled only for a positive IDFactura of a sales or purchase document
            ' type; otherwise it stays empty.
            If IDFactura > 0 Then
                If IDTipoDocumento = FacturasVentaDS.IDTipoDocumento Then
                    ' The invoice code is queried through DameCodigo. The Concepto column has no
                    ' practical length limit in this table.
                    dr.Concepto = "Factura Nº " & FacturasVentaDS.DameCodigo(IDFactura)
                ElseIf IDTipoDocumento = FacturasCompraDS.IDTipoDocumento Then
                    dr.Concepto = "Factura Nº " & FacturasCompraDS.DameCodigo(IDFactura)
                End If
            End If
            Efectos.AddEfectosRow(dr)
            Return dr.IDEfecto
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Actualiza el objeto en la base de datos.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        ' Complete is reached only when Actualizar returns without an exception.
        Try
            ' Detaching here keeps the handler off across Actualizar and its nested bracket,
            ' because only the outermost PonerEventos reattaches it.
            QuitarEventos()
            ' An exception from Actualizar leaves the Using block before Complete, so the
            ' transaction is disposed without being completed and the exception propagates.
            Using TransaccionBD As New TransaccionVALLELOR
                Dim res As Integer = Actualizar()
                TransaccionBD.Complete()
                ' The count returned is that of Actualizar: saved effect rows plus saved
                ' accounting rows.
                Return res
            End Using
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Order matters here. Accounting entries are built before the effects update because they read
    ''' Original row versions and which fields changed, and the update accepts those changes and
    ''' discards that state. The entries are fixed up only after the update, because only then do
    ''' new effect rows carry their saved IDEfecto. This method opens no transaction of its own;
    ''' Guardar, DivideEfectos and AgrupaEfectos wrap it.
    ''' </summary>
    Public Function Actualizar() As Integer
        Try

            QuitarEventos()

            ' A fresh accounting dataset is used for each save, so ActualizaAsientosNuevos sees
            ' only the entries built here.
            Dim oAsientos As New AsientosDS
            ' Entries come only from changes in memory. A row that is neither unpaid nor has
            ' Liquidado above zero produces none.
            GeneraAsientos(oAsientos)

            ' Update sends inserts, updates and deletes for every changed row of the table,
            ' including rows changed only by marking.
            Dim NumReg As Integer = taEfectos.Update(Efectos)

            ' This must follow the effects update. Entries whose DocumentoID still holds a
            ' negative temporary IDEfecto are matched through TempIDEfecto to the row's saved key.
            ActualizaAsientosNuevos(oAsientos)
            ' The returned count adds the saved effect rows and the saved accounting rows.
            NumReg += oAsientos.Actualizar

            Return NumReg

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Saves only the rows that match Filtro and builds no accounting entries.
    ''' </summary>
    Public Function Actualizar(ByVal Filtro As String) As Integer
        Try
            QuitarEventos()

            ' Select returns current rows only, so rows deleted in memory are not in the array and
            ' their deletions are not sent. The selected rows are saved without building any
            ' accounting entries.
            Return taEfectos.Update(Efectos.Select(Filtro, ""))
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Marks for deletion every loaded effect of the given invoice and document type; nothing is
    ''' saved. The loop runs backwards because a deleted row leaves the view and shifts the later
    ''' indexes.
    ''' </summary>
    Public Sub EliminaEfectos(ByVal IDFactura As Integer, ByVal IDTipoDocumento As Integer)
        Try
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = Efectos
            ' Rows whose FacturaID or TipoDocumentoID is DBNull never match this filter.
            dv.RowFilter = "FacturaID=" & IDFactura & " AND TipoDocumentoID=" & IDTipoDocumento
            For i = dv.Count - 1 To 0 Step -1
                dv(i).Delete()
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function CargarListado(ByVal IDRemesa As ArrayList) As Integer
        Try
            ' Listing load for a set of remittances: the same filter as CargarIDRemesa, plus the
            ' tax ID, bank account and telephone of each row.
            Return CargarIDRemesa(IDRemesa, True)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Only the Efectos table is checked. Marking rows also counts as a change, because
    ''' TempSeleccionada is a column of that table.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios, IMantenimiento.TieneCambios

        Try

            ' GetChanges returns Nothing when no row is added, modified or deleted.
            If Not IsNothing(Efectos.GetChanges) Then Return True

            Return False

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            ' Set to the IDEfecto column name in the Initialized handler.
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property

    ''' <summary>
    ''' Runs for rows created through NewRow, not for rows loaded by Fill. It gives every new row
    ''' values for the non-null columns Importe, Liquidado, Gastos and Impagado, so the first Nuevo
    ''' overload can add its row without setting an amount. It also gives the display columns empty
    ''' strings so that their getters do not throw.
    ''' </summary>
    Private Sub _Efectos_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Efectos.TableNewRow
        Dim dr As EfectosDS.EfectosRow
        Try
            ' The cast holds because NewRowFromBuilder builds EfectosRow instances for this table.
            dr = DirectCast(e.Row, EfectosDS.EfectosRow)
            ' Amounts start at zero. The Nuevo overloads that take an amount then overwrite
            ' Importe, while Gastos and Liquidado stay zero.
            dr.Gastos = 0
            dr.Importe = 0
            dr.Liquidado = 0
            dr.Concepto = String.Empty
            dr.Observaciones = String.Empty
            dr.Impagado = False
            dr.TempFactura = String.Empty
            dr.TempFormaEfecto = String.Empty
            dr.TempSituacion = String.Empty
            dr.TempSujeto = String.Empty
            dr.TempTipoDocumento = String.Empty
            dr.TempTipoEfecto = String.Empty
            dr.TempTipoSujeto = String.Empty
            dr.TempCIFSujeto = String.Empty
            dr.TempCtaBancariaSujeto = String.Empty
            ' Starts at zero and is not recomputed when Importe is set later; only a load computes
            ' it. AgrupaEfectos therefore counts rows created in this session as zero.
            dr.TempImportePendiente = 0
            ' An explicit False keeps new rows visible to the TempSeleccionada=0 filter of
            ' MarcaTodos.
            dr.TempSeleccionada = False
            ' IDEfecto already holds its negative auto-increment value here. TempIDEfecto keeps
            ' that temporary key even if IDEfecto is replaced when the row is saved.
            ' ActualizaAsientosNuevos and AgrupaEfectos find newly saved rows through it.
            dr.TempIDEfecto = dr.IDEfecto
            dr.TempTelefono = String.Empty
        Catch ex As Exception
            Throw ex
        Finally
            dr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' The handler detaches itself first, so the assignments it makes, such as clearing SujetoID,
    ''' do not re-enter it. The Finally block reattaches it, including after the early Return.
    ''' </summary>
    Private Sub _Efectos_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Efectos.ColumnChanged

        ' The detach happens before the Try, so the reattach in the Finally block always has a
        ' matching detach.
        QuitarEventos()

        Try

            Select Case e.Column.ColumnName

                ' A subject ID only has meaning within its subject type, so a new type clears any
                ' existing subject and its cached name.
                Case Efectos.TipoSujetoIDColumn.ColumnName
                    ' While the handler is attached, TipoSujetoID must be set before SujetoID,
                    ' because a later type change clears the subject again. Assigning the type it
                    ' already has also clears it, since only DBNull is tested.
                    If Not IsDBNull(e.ProposedValue) Then
                        With DirectCast(e.Row, EfectosDS.EfectosRow)
                            If Not IsDBNull(.Item(Efectos.SujetoIDColumn.ColumnName)) Then
                                ' Writing DBNull relies on the Initialized handler having allowed
                                ' nulls in SujetoID. Because the handler is detached, this
                                ' assignment does not re-enter it.
                                .Item(Efectos.SujetoIDColumn.ColumnName) = Convert.DBNull
                                .TempSujeto = String.Empty
                            End If
                        End With
                        Return
                    End If

                ' Fills the cached name from the table that matches the row's current
                ' TipoSujetoID; for any other type, TempSujeto is left as it was. Setting SujetoID
                ' to DBNull skips the lookup.
                Case Efectos.SujetoIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With DirectCast(e.Row, EfectosDS.EfectosRow)
                            ' The type is read from the row as it stands, so the name follows
                            ' whichever type was set before this subject.
                            If .TipoSujetoID = ClientesDS.IDTipoSujeto Then
                                .TempSujeto = ClientesDS.DameNombreComercial(e.ProposedValue)
                            ElseIf .TipoSujetoID = ProveedoresDS.IDTipoSujeto Then
                                .TempSujeto = ProveedoresDS.DameNombreComercial(e.ProposedValue)
                            End If
                        End With
                    End If

            End Select

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub

    ''' <summary>
    ''' Rows deleted in memory are left out, because the default view shows current rows only.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Try
            Dim dv As New DataView
            dv.Table = Efectos
            Dim i As Integer
            Dim al As New ArrayList
            For i = 0 To dv.Count - 1
                ' Unsaved rows contribute their negative temporary keys. The view has no sort, so
                ' the keys come in the table's row order.
                al.Add(dv(i)(Efectos.IDEfectoColumn.ColumnName))
            Next
            Return al
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' These shared lookups query the database directly and ignore unsaved rows in any instance.
    ''' </summary>
    Public Shared Function DameTipoSujetoID(ByVal IDEfecto As Integer) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT TipoSujetoID FROM Efectos WHERE IDEfecto=" & IDEfecto, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the stored subject of a saved effect; a negative temporary key finds no row in the
    ''' database.
    ''' </summary>
    Public Shared Function DameSujetoID(ByVal IDEfecto As Integer) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT SujetoID FROM Efectos WHERE IDEfecto=" & IDEfecto, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFechaCreacion(ByVal IDEfecto As Integer) As Date
        Try
            Return ConsultaDevuelveValor("SELECT FechaCreacion FROM Efectos WHERE IDEfecto=" & IDEfecto, TipoValor.Fecha)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Fills the display columns of every row after a load. Callers run it with the handler
    ''' detached and call AcceptChanges afterwards, so these writes do not leave rows marked as
    ''' modified. Each row costs one subject lookup, three more when Listado is set, and one invoice
    ''' lookup when an invoice is linked.
    ''' </summary>
    Private Sub AñadeTempEfectos(ByVal Listado As Boolean)
        Dim i As Integer
        Try
            ' Rows are indexed directly. Just after Clear and Fill no row is deleted, so every
            ' index holds a live row.
            For i = 0 To Efectos.Count - 1
                ' Any subject type other than client is looked up as a supplier.
                If Efectos(i).TipoSujetoID = ClientesDS.IDTipoSujeto Then
                    ' SujetoID is read through the typed getter, so a loaded row with a DBNull
                    ' subject stops the whole load with an exception.
                    Efectos(i).TempSujeto = ClientesDS.DameNombreComercial(Efectos(i).SujetoID)
                    ' A listing adds per-row lookups for tax ID, bank account and telephone.
                    ' Otherwise these lookups are skipped and the columns keep what Fill left.
                    If Listado Then
                        Efectos(i).TempCIFSujeto = ClientesDS.DameCIF(Efectos(i).SujetoID)
                        Efectos(i).TempCtaBancariaSujeto = ClientesDS.DameCuentaBancaria(Efectos(i).SujetoID)
                        Efectos(i).TempTelefono = ClientesDS.DameTelefono(Efectos(i).SujetoID)
                    End If
                Else
                    Efectos(i).TempSujeto = ProveedoresDS.DameNombreComercial(Efectos(i).SujetoID)
                    If Listado Then
                        Efectos(i).TempCIFSujeto = ProveedoresDS.DameCIF(Efectos(i).SujetoID)
                        Efectos(i).TempCtaBancariaSujeto = ProveedoresDS.DameCuentaBancaria(Efectos(i).SujetoID)
                        Efectos(i).TempTelefono = ProveedoresDS.DameTelefono(Efectos(i).SujetoID)
                    End If
                End If
                ' The invoice code is filled only for sales or purchase invoices; other document
                ' types leave TempFactura as loaded.
                If Not Efectos(i).IsFacturaIDNull Then
                    If Efectos(i).TipoDocumentoID = FacturasVentaDS.IDTipoDocumento Then
                        Efectos(i).TempFactura = FacturasVentaDS.DameCodigo(Efectos(i).FacturaID)
                    ElseIf Efectos(i).TipoDocumentoID = FacturasCompraDS.IDTipoDocumento Then
                        Efectos(i).TempFactura = FacturasCompraDS.DameCodigo(Efectos(i).FacturaID)
                    End If
                End If
                ' The pending amount shown, and later used for settling, is Importe + Gastos −
                ' Liquidado: for example, 100 + 5 − 40 = 65. It is computed only here, at load
                ' time.
                Efectos(i).TempImportePendiente = Efectos(i).Importe + Efectos(i).Gastos - Efectos(i).Liquidado
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Genera efectos 
    ''' </summary>
    Public Function GeneraEfectos(ByVal IDTipoDocumento As Integer, ByVal IDFactura As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal IDFormaPago As Integer, ByVal ImporteTotal As Decimal, ByVal FechaFactura As Date)
        ' Creates the effects of an invoice from its payment form, appending new rows to this
        ' dataset without saving them. Nothing is created unless the form has NumeroEfectos > 0
        ' and ACartera set.
        Try
            ' Holds at most the one payment form loaded below, and only its first row is used.
            Dim fpds As New FormasPagoDS
            ' The payment days stay empty when the subject type matches neither branch, and
            ' DameFechaDiasPago then returns each date unchanged.
            Dim besDiasCliente As New ArrayList
            ' A negative total is split as a positive amount using the system payment form of the
            ' opposite side. A client gets the suppliers' system form and the company's payment
            ' days. A supplier gets the clients' system form and no payment days, so its due dates
            ' are not moved.
            If ImporteTotal < 0 Then
                ImporteTotal *= -1
                If IDTipoSujeto = ClientesDS.IDTipoSujeto Then
                    fpds.Cargar(FormasPagoDS.DameFormaPagoProvedoresSistema)
                    besDiasCliente = EmpresaDS.DameDiasPago
                ElseIf IDTipoSujeto = ProveedoresDS.IDTipoSujeto Then
                    fpds.Cargar(FormasPagoDS.DameFormaPagoClientesSistema)
                End If
            Else
                ' A total of exactly zero also takes this branch and produces effects with zero
                ' amounts.
                fpds.Cargar(IDFormaPago)
                ' For a positive total, client due dates follow the client's own payment days and
                ' supplier due dates follow the company's.
                If IDTipoSujeto = ClientesDS.IDTipoSujeto Then
                    besDiasCliente = ClientesDS.DameDiasPago(IDSujeto)
                ElseIf IDTipoSujeto = ProveedoresDS.IDTipoSujeto Then
                    besDiasCliente = EmpresaDS.DameDiasPago
                End If
            End If
            ' An unknown form loads no row, so no effect is created.
            If fpds.Formas_Pago.Count > 0 Then
                With fpds.Formas_Pago(0)
                    If .NumeroEfectos > 0 And .ACartera Then
                        ' Contador runs from 1 to NumeroEfectos. ImportePagos adds up the amounts
                        ' already assigned, so the last effect can take whatever remains.
                        Dim Contador As Integer = 1
                        Dim ImportePagos As Decimal = 0
                        Dim FechaVto As Date = FechaFactura, Vto As Date
                        Dim ImportePago As Decimal = 0, ImportePrimerVto As Decimal = 0
                        ' A first percentage other than 0 or 100 gives the first effect that share
                        ' and spreads the rest over the other effects. For example, a total of
                        ' 1000 over 3 effects at 40 % gives 400 first, then 300 each. Without a
                        ' percentage, a total of 100 over 3 effects gives 33.33 each before the
                        ' last effect is adjusted.
                        If .Porcentaje1Vto <> 0 And .Porcentaje1Vto <> 100 Then
                            ' Rounded to two decimals. A total of 1000 at 40 % gives 400.00, and
                            ' the remaining 600 is divided over the other NumeroEfectos − 1
                            ' effects.
                            ImportePrimerVto = Math.Round(ImporteTotal * .Porcentaje1Vto / 100, 2)
                            ImportePago = Math.Round((ImporteTotal - ImportePrimerVto) / (.NumeroEfectos - 1), 2)
                        Else
                            ' ImportePrimerVto is still zero here, so this splits the whole total
                            ' evenly.
                            ImportePago = Math.Round((ImporteTotal - ImportePrimerVto) / .NumeroEfectos, 2)
                        End If
                        Dim TipoFecha As Integer
                        Dim Importe As Decimal
                        ' Each due date counts DiasPrimerVto, then DiasEntreVto, from the previous
                        ' unadjusted date held in FechaVto. Only the stored date Vto is moved to a
                        ' payment day, so these adjustments never accumulate from one effect to
                        ' the next.
                        Do While Contador <= .NumeroEfectos
                            If Contador = 1 Then
                                ' For example, with DiasPrimerVto 30 and DiasEntreVto 30, an
                                ' invoice dated 1 March gives unadjusted dates of 31 March, 30
                                ' April and 30 May.
                                FechaVto = FechaVto.AddDays(.DiasPrimerVto)
                            Else
                                FechaVto = FechaVto.AddDays(.DiasEntreVto)
                            End If
                            ' With payment days {5, 20}, an unadjusted 31 March becomes 5 April.
                            ' The next effect still counts from 31 March.
                            Vto = DameFechaDiasPago(besDiasCliente, FechaVto)
                            ' This is always 1 here because the enclosing check requires ACartera.
                            ' It is passed to Nuevo as the situation.
                            TipoFecha = IIf(.ACartera, 1, 2)
                            Importe = 0
                            Select Case Contador
                                Case 1
                                    If ImportePrimerVto <> 0 Then
                                        Importe = ImportePrimerVto
                                    Else
                                        Importe = ImportePago
                                    End If
                                ' The last effect takes whatever remains, so the parts add up to
                                ' the total: 100 over 3 gives 33.33, 33.33 and 33.34. When
                                ' NumeroEfectos is 1, Case 1 matches first and the single effect
                                ' gets the rounded total.
                                Case .NumeroEfectos
                                    ' With a first percentage, 1000 over 3 effects at 40 % gives
                                    ' 400, then 300, then 1000 − 700 = 300.
                                    Importe = ImporteTotal - ImportePagos
                                Case Else
                                    Importe = ImportePago
                            End Select
                            ' Rows are added to this dataset but not saved. The caller saves them
                            ' later, and until then each one carries a negative key.
                            Nuevo(.TipoEfectoID, .FormaEfectoID, IDTipoDocumento, IDFactura, IDTipoSujeto, IDSujeto, Vto, Importe, TipoFecha)
                            ImportePagos += Importe
                            Contador += 1
                        Loop
                    End If
                End With
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reference-counted suppression of the ColumnChanged handler. The handler is detached only on
    ''' the first nested call and reattached only when the count returns to zero. Every call must be
    ''' matched by exactly one PonerEventos, which is why callers pair them in a Finally block. An
    ''' unmatched call leaves TempSujeto unfilled on subject changes for the rest of the instance's
    ''' life.
    ''' </summary>
    Public Sub QuitarEventos()
        Try
            iEventos += 1
            ' Only the step from 0 to 1 detaches, so nested callers do not try to remove a handler
            ' that is already off.
            If iEventos = 1 Then
                RemoveHandler _Efectos.ColumnChanged, AddressOf _Efectos_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of QuitarEventos. Nested pairs, such as Guardar calling Actualizar or
    ''' ColumnChanged assigning columns, keep the handler detached until the outermost call
    ''' finishes.
    ''' </summary>
    Public Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                ' Only the step from 1 to 0 reattaches. This prevents a second subscription, which
                ' would make the handler run twice for each change.
                AddHandler _Efectos.ColumnChanged, AddressOf _Efectos_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Filtro is an optional DataView expression. Only unmarked rows are visited, and each one
    ''' leaves the filtered view once marked, hence the backward loop.
    ''' </summary>
    Public Sub MarcaTodos(ByVal Filtro As String)
        Try
            If Filtro <> String.Empty Then
                ' The caller's filter is joined with AND and no parentheses. A filter that
                ' contains OR must wrap itself in parentheses, or the flag test will apply only to
                ' its last term.
                Filtro &= " AND TempSeleccionada=0"
            Else
                Filtro = "TempSeleccionada=0"
            End If
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = Efectos
            dv.RowFilter = Filtro
            For i = dv.Count - 1 To 0 Step -1
                dv(i)(Efectos.TempSeleccionadaColumn.ColumnName) = True
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each row leaves the "TempSeleccionada=1" view as it is unmarked, hence the backward loop.
    ''' </summary>
    Public Sub DesmarcaTodos()
        Try
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = Efectos
            ' Only rows whose flag is True are visited; rows holding DBNull are left as they are.
            dv.RowFilter = "TempSeleccionada=1"
            For i = dv.Count - 1 To 0 Step -1
                dv(i)(Efectos.TempSeleccionadaColumn.ColumnName) = False
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function DameNumEfectosMarcados()
        Try
            Dim dv As New DataView
            dv.Table = Efectos
            dv.RowFilter = "TempSeleccionada=1"
            ' Counts the current marked rows; rows deleted in memory are not counted.
            Return dv.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Settles every marked effect in full, dated today. These changes do not touch
    ''' TempSeleccionada, so forward iteration over the filtered view stays stable.
    ''' </summary>
    Public Sub LiquidaEfectosMarcados()
        Try
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = Efectos
            dv.RowFilter = "TempSeleccionada=1"
            For i = 0 To dv.Count - 1
                ' Passing TempImportePendiente settles the amount computed at load. The bank is
                ' kept, because IDBanco keeps its default of −1.
                LiquidaEfecto(dv(i)(Efectos.IDEfectoColumn.ColumnName), dv(i)(Efectos.TempImportePendienteColumn.ColumnName), True, Date.Today)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The effect must be loaded; otherwise FindByIDEfecto returns Nothing and the With block
    ''' throws. A payment within TempImportePendiente is added to Liquidado, and the situation is
    ''' set to 3 only if LiquidarResto is set. For example, with 70 pending, a payment of 50 moves
    ''' Liquidado from 30 to 80. TempImportePendiente is not refreshed here. An IDBanco of −1 keeps
    ''' the current bank.
    ''' </summary>
    Public Sub LiquidaEfecto(ByVal IDEfecto As Integer, ByVal Importe As Decimal, ByVal LiquidarResto As Boolean, ByVal Fecha As Date, Optional ByVal IDBanco As Integer = -1)
        Try
            ' The row is looked up by its current key, so unsaved rows are found by their negative
            ' IDs.
            With Efectos.FindByIDEfecto(IDEfecto)
                If .TempImportePendiente >= Importe Then
                    .Liquidado += Importe
                    If LiquidarResto Then .SituacionID = SituacionEfectoLiquidadoID
                Else
                    .Liquidado = .TempImportePendiente
                    .SituacionID = SituacionEfectoLiquidadoID
                End If
                ' The settlement date is written on every call, including partial payments.
                .FechaLiquidacion = Fecha
                If IDBanco <> -1 Then
                    .BancoID = IDBanco
                End If
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reloads this dataset with the effects of sales invoice IDFactura, discarding any unsaved
    ''' changes. It then settles each effect in full through IDBanco and saves with Actualizar,
    ''' without a TransaccionVALLELOR of its own.
    ''' </summary>
    Public Sub LiquidaEfecto(ByVal IDFactura As Integer, ByVal IDBanco As Integer)
        Try
            Dim alIDFacturas As New ArrayList
            alIDFacturas.Add(IDFactura)
            ' This reload clears the dataset, so the loop below sees only this invoice's effects.
            CargarIDFactura(alIDFacturas, FacturasVentaDS.IDTipoDocumento)
            Dim i As Integer
            For i = 0 To Efectos.Count - 1
                LiquidaEfecto(Efectos(i).IDEfecto, Efectos(i).TempImportePendiente, True, Date.Today, IDBanco)
            Next
            ' Actualizar builds the settlement entries from each row's rise in Liquidado, then
            ' saves.
            Actualizar()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Takes the effect out of its remittance and bank, puts it back in situation 1 and records the
    ''' bank charges. The accounting entry is produced when the dataset is saved.
    ''' TempImportePendiente keeps its load-time value.
    ''' </summary>
    Public Sub DeclararImpagado(ByVal IDEfecto As Integer, ByVal GastosBancarios As Decimal)
        Try
            With Efectos.FindByIDEfecto(IDEfecto)
                ' Setting Impagado makes the row match the Impagado=1 filter of GeneraAsientos on
                ' the next save.
                .Impagado = True
                .Item(Efectos.RemesaIDColumn.ColumnName) = Convert.DBNull
                .Item(Efectos.BancoIDColumn.ColumnName) = Convert.DBNull
                .SituacionID = SituacionEfectoCarteraID
                ' Gastos is replaced, not added to, so a second call overwrites the charges of the
                ' first.
                .Gastos = GastosBancarios
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Rows are first filtered by flag and then limited to those where HaCambiadoCampo reports that
    ''' the flag's field changed. This must run before the effects update (see Actualizar).
    ''' </summary>
    Private Sub GeneraAsientos(ByRef oAsientos As AsientosDS)
        Try
            Dim i, IDBanco As Integer

            Dim dv As New DataView

            dv.Table = Efectos
            ' The filters test current values, so an effect that is both unpaid and settled in
            ' this session gets both kinds of entry.
            dv.RowFilter = "Impagado=1"
            For i = 0 To dv.Count - 1
                If HaCambiadoCampo(dv(i).Row, Efectos.ImpagadoColumn.ColumnName) Then
                    GeneraAsientosImpagado(dv(i)(Efectos.IDEfectoColumn.ColumnName), oAsientos)
                End If
            Next

            dv.RowFilter = "Liquidado>0"
            For i = 0 To dv.Count - 1
                With DirectCast(dv(i).Row, EfectosDS.EfectosRow)
                    If HaCambiadoCampo(dv(i).Row, Efectos.LiquidadoColumn.ColumnName) Then
                        ' A remitted effect is settled through its remittance's bank; otherwise
                        ' the row's own BancoID is used.
                        If .IsRemesaIDNull Then
                            ' An unremitted effect must have BancoID set here, because the typed
                            ' getter throws StrongTypingException on DBNull.
                            IDBanco = .BancoID
                        Else
                            ' The remittance's bank is looked up in the database by RemesaID.
                            IDBanco = RemesasDS.DameBancoID(.RemesaID)
                        End If
                        GeneraAsientosLiquidado(dv(i)(Efectos.IDEfectoColumn.ColumnName), IDBanco, oAsientos)
                    End If
                End With
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub GeneraAsientosImpagado(ByVal IDEfecto As Integer, ByRef oAsientos As AsientosDS)
        Try
            ' All three lines below read their amounts from this row and start with concepts that
            ' hold only a prefix.
            With Efectos.FindByIDEfecto(IDEfecto)

                ' The account settings are read once for each unpaid effect.
                Dim CuentasContables As Comun.CuentasContables = Comun.DameCuentasContables
                ' RemesaID is read from the Original version because DeclararImpagado has already
                ' cleared the current one.
                Dim CuentaContableC As String = BancosDS.DameCuentaContable(RemesasDS.DameBancoID(DameValorSiExiste(Efectos.FindByIDEfecto(IDEfecto), Efectos.RemesaIDColumn.ColumnName, DataRowVersion.Original)))
                ' Stays Nothing when the subject type is neither client nor supplier, and the
                ' first line is then created with that value.
                Dim CuentaContableSujeto As String
                If .TipoSujetoID = ClientesDS.IDTipoSujeto Then
                    CuentaContableSujeto = ClientesDS.DameCuentaContable(.SujetoID)
                ElseIf .TipoSujetoID = ProveedoresDS.IDTipoSujeto Then
                    CuentaContableSujeto = ProveedoresDS.DameCuentaContable(.SujetoID)
                End If


                ' One entry number is taken before any line is added, so every line below belongs
                ' to the same entry.
                Dim IDAsiento As Integer = oAsientos.DameProximoNumeroAsiento

                ' These concepts are placeholders. After the save, ActualizaAsientosNuevos matches
                ' these exact strings and fills in the effect ID and subject name, so the strings
                ' must change in both places together.
                Dim Concepto As String = "Imp. E: S:"
                ' Three lines share one entry number. The subject account gets Importe − Liquidado
                ' in the first amount position. Bank charges go to the first position when
                ' GastosBancariosDH is "Debe" and to the second otherwise. CuentaContableC gets
                ' TempImportePendiente in the second position.
                oAsientos.Nuevo(IDAsiento, CuentaContableSujeto, String.Empty, Date.Today, Concepto, .Importe - .Liquidado, 0, 0, 0, 0, IDEfecto, String.Empty, AsientosDS.TiposPartidas.Efecto, False)
                Concepto = "Imp. GB E: S:"
                ' The side is chosen by an exact string match on the configured value.
                If CuentasContables.GastosBancariosDH = "Debe" Then
                    oAsientos.Nuevo(IDAsiento, CuentasContables.GastosBancarios, String.Empty, Date.Today, Concepto, .Gastos, 0, 0, 0, 0, .IDEfecto, String.Empty, AsientosDS.TiposPartidas.Efecto, False)
                Else
                    oAsientos.Nuevo(IDAsiento, CuentasContables.GastosBancarios, String.Empty, Date.Today, Concepto, 0, .Gastos, 0, 0, 0, .IDEfecto, String.Empty, AsientosDS.TiposPartidas.Efecto, False)
                End If
                Concepto = "Imp. E: S:"
                ' TempImportePendiente is the value computed at load; DeclararImpagado does not
                ' recompute it after changing Gastos.
                oAsientos.Nuevo(IDAsiento, CuentaContableC, String.Empty, Date.Today, Concepto, 0, .TempImportePendiente, 0, 0, 0, .IDEfecto, String.Empty, AsientosDS.TiposPartidas.Efecto, False)
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub GeneraAsientosLiquidado(ByVal IDEfecto As Integer, ByVal IDBanco As Integer, ByRef oAsientos As AsientosDS)
        Try
            With Efectos.FindByIDEfecto(IDEfecto)

                Dim CuentasContables As Comun.CuentasContables = Comun.DameCuentasContables
                ' The bank account comes from the IDBanco chosen by GeneraAsientos, not read from
                ' the row here.
                Dim CuentaContableBanco As String = BancosDS.DameCuentaContable(IDBanco)
                Dim CuentaContableSujeto As String
                If .TipoSujetoID = ClientesDS.IDTipoSujeto Then
                    CuentaContableSujeto = ClientesDS.DameCuentaContable(.SujetoID)
                ElseIf .TipoSujetoID = ProveedoresDS.IDTipoSujeto Then
                    CuentaContableSujeto = ProveedoresDS.DameCuentaContable(.SujetoID)
                End If


                ' As with unpaid entries, both lines share one entry number, taken first.
                Dim IDAsiento As Integer = oAsientos.DameProximoNumeroAsiento

                'Si la Liquidación se ha realizado con anterioridad hay que calcular la diferencia
                Dim Importe As Decimal
                ' Only the increase since the last load is posted. For example, an Original
                ' Liquidado of 40 and a current one of 100 post 60. A row added in memory has no
                ' Original version, so its whole Liquidado is posted.
                If Efectos.FindByIDEfecto(IDEfecto).HasVersion(DataRowVersion.Original) Then
                    Importe = .Liquidado - DameValorSiExiste(Efectos.FindByIDEfecto(IDEfecto), Efectos.LiquidadoColumn.ColumnName, DataRowVersion.Original)
                Else
                    Importe = .Liquidado
                End If

                ' The bank account takes the amount in the first position and the subject account
                ' in the second, under the same entry number.
                oAsientos.Nuevo(IDAsiento, CuentaContableBanco, String.Empty, Date.Today, "Liq E: S:", Importe, 0, 0, 0, 0, .IDEfecto, String.Empty, AsientosDS.TiposPartidas.Efecto, False)
                oAsientos.Nuevo(IDAsiento, CuentaContableSujeto, String.Empty, Date.Today, "Liq E: S:", 0, Importe, 0, 0, 0, .IDEfecto, String.Empty, AsientosDS.TiposPartidas.Efecto, False)
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the effects update. Only accounting entries added during this save are visited.
    ''' </summary>
    Private Sub ActualizaAsientosNuevos(ByRef oAsientos As AsientosDS)
        Try
            Dim i As Integer
            Dim dvAsientos, dvDetalles As DataView
            dvAsientos = New DataView
            dvAsientos.Table = oAsientos.Asientos
            ' The added rows are exactly the entries that GeneraAsientos built during this save,
            ' because the accounting dataset was new.
            dvAsientos.RowStateFilter = DataViewRowState.Added
            dvDetalles = New DataView
            ' One view over the effects is refiltered up to twice for each entry.
            dvDetalles.Table = Efectos
            For i = 0 To dvAsientos.Count - 1
                With DirectCast(dvAsientos(i).Row, AsientosDS.AsientosRow)
                    ' A negative DocumentoID is an effect's temporary key. TempIDEfecto finds the
                    ' row that now carries the saved IDEfecto.
                    If .DocumentoID < 0 Then    'La Partida es nueva
                        dvDetalles.RowFilter = "TempIDEfecto=" & .DocumentoID
                        If dvDetalles.Count > 0 Then
                            ' After this assignment the entry points at the saved key, so the
                            ' lookup below finds the row by IDEfecto.
                            .DocumentoID = dvDetalles(0)(Efectos.IDEfectoColumn.ColumnName)
                        End If
                    End If
                    ' Entries whose DocumentoID was already positive come straight here.
                    dvDetalles.RowFilter = "IDEfecto=" & .DocumentoID
                    ' When no loaded effect has that key, the prefix-only concept is saved as it
                    ' is.
                    If dvDetalles.Count > 0 Then
                        Dim Concepto As String
                        If .Concepto = "Imp. E: S:" Then
                            ' For effect 1234 this gives "Imp. E:1234 S:" followed by the cached
                            ' name in TempSujeto. That name may be empty for rows created in this
                            ' session.
                            Concepto = "Imp. E:" & .DocumentoID & " S:" & dvDetalles(0)(Efectos.TempSujetoColumn.ColumnName)
                        ElseIf .Concepto = "Imp. GB E: S:" Then
                            Concepto = "Imp. GB E:" & .DocumentoID & " S:" & dvDetalles(0)(Efectos.TempSujetoColumn.ColumnName)
                        ElseIf .Concepto = "Liq E: S:" Then
                            Concepto = "Liq E:" & .DocumentoID & " S:" & dvDetalles(0)(Efectos.TempSujetoColumn.ColumnName)
                        End If
                        ' Concepts are cut to 25 characters. For example, "Liq E:1234 S:" uses 13
                        ' of them, leaving 12 for the subject name.
                        .Concepto = Concepto.Substring(0, IIf(Concepto.Length > 25, 25, Concepto.Length))
                    End If
                End With
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns the earliest date on or after Fecha that falls on one of the payment days. Days
    ''' later than Fecha.Day fall in the same month, and earlier days fall in the next month. A day
    ''' beyond the month's length is clamped to the month's last day. With days {5, 20}, 12 March
    ''' gives 20 March and 25 March gives 5 April. With {31}, 10 February 2023 gives 28 February.
    ''' </summary>
    Private Function DameFechaDiasPago(ByVal DiasPago As ArrayList, ByVal Fecha As Date) As Date
        Try
            Dim Contador As Integer
            Dim Vto As Date, VtoNormal As Date
            ' With an empty list, Fecha is returned unchanged.
            If DiasPago.Count > 0 Then
                ' A far-future date serves as the starting minimum, so the first candidate always
                ' replaces it.
                Vto = "31/1/9999"
            Else
                Vto = Fecha
            End If
            For Contador = 0 To DiasPago.Count - 1
                ' Each item is compared with the day of Fecha, so the list must hold numbers.
                If DiasPago(Contador) > Fecha.Day Then
                    If Date.DaysInMonth(Fecha.Year, Fecha.Month) < DiasPago(Contador) Then
                        ' Clamped to the month's last day: with {31}, 10 April gives 30 April.
                        VtoNormal = New Date(Fecha.Year, Fecha.Month, Date.DaysInMonth(Fecha.Year, Fecha.Month))
                    Else
                        VtoNormal = New Date(Fecha.Year, Fecha.Month, DiasPago(Contador))
                    End If
                    If VtoNormal < Vto Then
                        Vto = VtoNormal
                    End If
                ElseIf DiasPago(Contador) < Fecha.Day Then
                    ' AddMonths handles the change of year: with {5}, 25 December gives 5 January
                    ' of the next year.
                    If Date.DaysInMonth(Fecha.AddMonths(1).Year, Fecha.AddMonths(1).Month) < DiasPago(Contador) Then
                        VtoNormal = New Date(Fecha.AddMonths(1).Year, Fecha.AddMonths(1).Month, Date.DaysInMonth(Fecha.AddMonths(1).Year, Fecha.AddMonths(1).Month))
                    Else
                        VtoNormal = New Date(Fecha.AddMonths(1).Year, Fecha.AddMonths(1).Month, DiasPago(Contador))
                    End If
                    If VtoNormal < Vto Then
                        Vto = VtoNormal
                    End If
                Else
                    ' A payment day equal to Fecha.Day keeps Fecha itself, and no other candidate
                    ' can be earlier.
                    Vto = Fecha
                End If
            Next
            Return Vto
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region " Reglas Negocio "

    ''' <summary>
    ''' One part passed to DivideEfectos: the due date, effect form and amount of a new effect.
    ''' </summary>
    Public Structure DivisionEfectos
        ''' <summary>
        ''' The due date is stored as given and is not adjusted to payment days.
        ''' </summary>
        Dim Vencimiento As Date
        Dim IDFormaEfecto As Integer
        ''' <summary>
        ''' DivideEfectos copies this amount unchecked, so parts of 60 and 50 taken from an effect
        ''' of 100 add up to 110.
        ''' </summary>
        Dim Importe As Decimal
    End Structure

    ''' <summary>
    ''' Outstanding amount, Importe + Gastos − Liquidado, of the client's effects in cartera or
    ''' remitted. It is read from the database, so unsaved rows are not included.
    ''' </summary>
    Public Shared Function DameRiesgoBancario(ByVal IDCliente As Integer) As Decimal

        Try

            ' Both situation values are concatenated into the SQL, so the sum covers exactly those
            ' two situations.
            Return ConsultaDevuelveValor("SELECT SUM(Importe + Gastos - Liquidado) FROM Efectos WHERE " & _
                                         " SujetoID=" & IDCliente & _
                                         " AND TipoSujetoID=" & ClientesDS.IDTipoSujeto & _
                                         " AND (SituacionID=" & SituacionEfectoCarteraID & " OR SituacionID=" & SituacionEfectoRemesadoID & ")", _
                                          TipoValor.NumDecimal)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Follows the EfectoID chain, so a grouped effect counts as liquidated exactly when the group
    ''' it belongs to does, checked recursively. Situations not listed fall out of the Select and
    ''' return False.
    ''' </summary>
    Public Shared Function EfectoAgrupadoLiquidado(ByVal IDEfecto As Integer) As Boolean

        Try

            ' The situation is read from the database; unsaved changes in memory are not seen.
            Select Case CInt(ConsultaDevuelveValor("SELECT SituacionID FROM Efectos WHERE IDEfecto=" & IDEfecto, TipoValor.ID))
                Case Comun.SituacionEfectoCarteraID, Comun.SituacionEfectoRemesadoID
                    Return False
                Case Comun.SituacionEfectoLiquidadoID
                    Return True
                Case Comun.SituacionEfectoAgrupadoID
                    ' EfectoID holds the key of the group effect this one belongs to, so each call
                    ' climbs one level of grouping.
                    Return EfectoAgrupadoLiquidado(ConsultaDevuelveValor("SELECT EfectoID FROM Efectos WHERE IDEfecto=" & IDEfecto, TipoValor.ID))
            End Select

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Replaces a loaded effect with one new effect per DivisionEfectos entry. Each new effect
    ''' copies the original's type, subject, situation, invoice link, Impagado flag and
    ''' observations. The amounts are not checked against the original. The new rows and the
    ''' deletion of the original are saved inside one TransaccionVALLELOR, and Complete is reached
    ''' only if both saves return without an exception.
    ''' </summary>
    Public Sub DivideEfectos(ByVal IDEfecto As Integer, ByVal DivisionEfectos As ArrayList)

        Try

            Dim i As Integer

            ' A separate dataset holds the new parts, so its own Actualizar can save them before
            ' the deletion here is sent.
            Dim edsDivision As EfectosDS = New EfectosDS
            ' Left unmatched, so the ColumnChanged handler stays detached for every row added to
            ' edsDivision.
            edsDivision.QuitarEventos()

            For i = 0 To DivisionEfectos.Count - 1

                ' Every list item must be a boxed DivisionEfectos; any other type makes this cast
                ' throw.
                Dim div As EfectosDS.DivisionEfectos = CType(DivisionEfectos(i), EfectosDS.DivisionEfectos)

                Dim IDNuevoEfecto As Integer

                ' Effects linked to an invoice use the overload that keeps FacturaID and
                ' TipoDocumentoID.
                If Efectos.FindByIDEfecto(IDEfecto).IsFacturaIDNull Then
                    IDNuevoEfecto = edsDivision.Nuevo(Efectos.FindByIDEfecto(IDEfecto).TipoEfectoID, _
                                                    div.IDFormaEfecto, _
                                                    Efectos.FindByIDEfecto(IDEfecto).TipoSujetoID, _
                                                    Efectos.FindByIDEfecto(IDEfecto).SujetoID, _
                                                    div.Vencimiento, _
                                                    div.Importe, _
                                                    Efectos.FindByIDEfecto(IDEfecto).SituacionID)
                Else
                    IDNuevoEfecto = edsDivision.Nuevo(Efectos.FindByIDEfecto(IDEfecto).TipoEfectoID, _
                                                    div.IDFormaEfecto, _
                                                    Efectos.FindByIDEfecto(IDEfecto).TipoDocumentoID, _
                                                    Efectos.FindByIDEfecto(IDEfecto).FacturaID, _
                                                    Efectos.FindByIDEfecto(IDEfecto).TipoSujetoID, _
                                                    Efectos.FindByIDEfecto(IDEfecto).SujetoID, _
                                                    div.Vencimiento, _
                                                    div.Importe, _
                                                    Efectos.FindByIDEfecto(IDEfecto).SituacionID)
                End If
                ' This overwrites any invoice concept set by Nuevo. The original's Concepto must
                ' not be DBNull, because the typed getter throws on it.
                edsDivision.Efectos.FindByIDEfecto(IDNuevoEfecto).Concepto = "Div. Nº " & Efectos.FindByIDEfecto(IDEfecto).IDEfecto & " - " & Efectos.FindByIDEfecto(IDEfecto).Concepto
                edsDivision.Efectos.FindByIDEfecto(IDNuevoEfecto).Impagado = Efectos.FindByIDEfecto(IDEfecto).Impagado
                edsDivision.Efectos.FindByIDEfecto(IDNuevoEfecto).Observaciones = Efectos.FindByIDEfecto(IDEfecto).Observaciones
            Next

            ' The delete comes after all the reads, because the current values of a deleted row
            ' can no longer be read.
            Efectos.FindByIDEfecto(IDEfecto).Delete()

            ' The new effects are saved before the original's deletion is saved.
            Using TransaccionBD As New TransaccionVALLELOR
                edsDivision.Actualizar()
                ' Saving this dataset sends the deletion of the original, along with any other
                ' pending change in it.
                Actualizar()
                TransaccionBD.Complete()
            End Using

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the selected effects with one new effect in situation cartera. Pending amounts of
    ''' charge types add and credit types subtract; other types are grouped without counting. The
    ''' net sign chooses the type: charges of 100 and 50 with a credit of 30 give a charge of 120,
    ''' while a charge of 20 and a credit of 50 give a credit effect with Importe −30. A zero-amount
    ''' effect is still created when nothing is selected.
    ''' </summary>
    Public Function AgrupaEfectos(ByVal IDSujeto As Integer, ByVal IDTipoSujeto As Integer, ByVal IDFormaEfecto As Integer, ByVal Vencimiento As Date) As Integer

        Try

            Dim sConcepto As New System.Text.StringBuilder("Agrupacion de Efectos: ")
            Dim dv As New DataView, i As Integer
            dv.Table = Efectos
            ' Only rows flagged True are selected. The new group row starts as False, so it never
            ' joins this view.
            dv.RowFilter = "TempSeleccionada=True"
            Dim Importe As Decimal, IDNuevoEfecto, TipoEfectoID As Integer
            For i = 0 To dv.Count - 1
                If dv.Item(i).Item(Efectos.TipoEfectoIDColumn.ColumnName) = TipoEfectoCargoCartera Then
                    ' Pending amounts are the values computed at load, so rows created in this
                    ' session add zero.
                    Importe += dv(i)(Efectos.TempImportePendienteColumn.ColumnName)
                ElseIf dv(i)(Efectos.TipoEfectoIDColumn.ColumnName) = TipoEfectoAbonoCartera Then
                    Importe -= dv(i)(Efectos.TempImportePendienteColumn.ColumnName)
                End If
                ' Each member adds its key and its trimmed concept, with " -" between members, for
                ' example "Agrupacion de Efectos:  Nº 7 Cto.: A - Nº 9 Cto.: B".
                sConcepto.Append(" Nº " & dv(i)(Efectos.IDEfectoColumn.ColumnName) & " Cto.: " & Trim(dv(i)(Efectos.ConceptoColumn.ColumnName)) & IIf(i <> dv.Count() - 1, " -", String.Empty))
            Next
            TipoEfectoID = TipoEfectoCargoCartera
            ' A net of exactly zero keeps the charge type.
            If Importe < 0 Then
                TipoEfectoID = TipoEfectoAbonoCartera
            End If
            IDNuevoEfecto = Nuevo(TipoEfectoID, IDFormaEfecto, IDTipoSujeto, IDSujeto, Vencimiento, Importe, SituacionEfectoCarteraID)
            ' The Concepto column has no practical length limit in this table, so long member
            ' lists are kept whole.
            Efectos.FindByIDEfecto(IDNuevoEfecto).Concepto = sConcepto.ToString()
            Dim dvEfecto As New DataView
            dvEfecto.Table = Efectos
            ' Filtering on TempIDEfecto rather than IDEfecto keeps this view on the group row
            ' after the first save replaces its key.
            dvEfecto.RowFilter = "TempIDEfecto=" & IDNuevoEfecto
            If dvEfecto.Count > 0 Then
                ' Two saves run in one transaction. The first stores the group effect, found again
                ' through its temporary TempIDEfecto, so that it has the key its members will
                ' point to through EfectoID. The second stores the members as grouped. The method
                ' returns that saved key.
                Using TransaccionBD As New TransaccionVALLELOR
                    ' This first save also sends every other pending change in the table, such as
                    ' marking flags.
                    Actualizar()
                    Dim j As Integer
                    For j = 0 To dv.Count - 1
                        ' Setting SituacionID and EfectoID leaves TempSeleccionada untouched, so
                        ' the view keeps all its rows while they change.
                        dv(j)(Efectos.SituacionIDColumn.ColumnName) = SituacionEfectoAgrupadoID
                        ' The value is read from the group row after the first save, so the
                        ' members receive its saved key.
                        dv(j)(Efectos.EfectoIDColumn.ColumnName) = dvEfecto(0)(Efectos.IDEfectoColumn.ColumnName)
                    Next
                    Actualizar()
                    TransaccionBD.Complete()
                End Using
                ' When the view is empty, control falls through to the end without saving, and the
                ' function returns 0, the Integer default.
                Return dvEfecto(0)(Efectos.IDEfectoColumn.ColumnName)
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Frees the members of group IDEfecto, returning them to cartera with no EfectoID, and deletes
    ''' the group row, which must be loaded in this dataset. The members are loaded into a separate
    ''' dataset so this one's rows are not cleared. They are saved before the group's deletion,
    ''' inside one transaction.
    ''' </summary>
    Public Sub DesagrupaEfectos(ByVal IDEfecto As Integer)

        Try

            Dim ds As New EfectosDS, i As Integer
            ' The members are loaded from the database, so they need not be loaded in this
            ' dataset; this reload clears only ds.
            ds.Cargar("EfectoID=" & IDEfecto)
            For i = 0 To ds.Efectos.Count - 1
                ' The column name is taken from this dataset's table, which has the same schema as
                ' the table in ds.
                ds.Efectos(i)(Efectos.EfectoIDColumn.ColumnName) = Convert.DBNull
                ds.Efectos(i).SituacionID = SituacionEfectoCarteraID
            Next
            Efectos.FindByIDEfecto(IDEfecto).Delete()
            Using TransaccionBD As New TransaccionVALLELOR
                ' The members are saved first, so no saved effect still points at the group when
                ' its deletion is sent.
                ds.Actualizar()
                Actualizar()
                TransaccionBD.Complete()
            End Using

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' True when at least one effect points at IDEfecto through EfectoID.
    ''' </summary>
    Public Shared Function EfectoEsAgrupacion(ByVal IDEfecto As Integer) As Boolean

        Try

            Dim Resultado As Integer
            ' COUNT(*) is read as an integer, and zero members means the effect is not a group.
            Resultado = ConsultaDevuelveValor("SELECT COUNT(*) FROM Efectos WHERE EfectoID=" & IDEfecto, TipoValor.Entero)
            If Resultado > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Signature shared by the four typed row events of EfectosDataTable.
    ''' </summary>
    Public Delegate Sub EfectosRowChangeEventHandler(ByVal sender As Object, ByVal e As EfectosRowChangeEvent)

    ''' <summary>
    ''' Typed table for effects. Columns are created in InitClass and cached in fields, and InitVars
    ''' rebinds those fields by name after cloning or deserialization. Row events are raised again
    ''' with typed arguments, and FindByIDEfecto searches the primary key set up in InitClass.
    ''' </summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EfectosDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Cached column objects returned by the column properties. Each is Nothing until InitClass
        ''' or InitVars assigns it.
        ''' </summary>
        Private columnIDEfecto As DataColumn
        Private columnTipoEfectoID As DataColumn
        Private columnTipoSujetoID As DataColumn
        Private columnSujetoID As DataColumn
        Private columnFechaCreacion As DataColumn
        Private columnFechaVencimiento As DataColumn
        Private columnImporte As DataColumn
        Private columnLiquidado As DataColumn
        Private columnGastos As DataColumn
        Private columnObservaciones As DataColumn
        Private columnFacturaID As DataColumn
        Private columnTipoDocumentoID As DataColumn
        Private columnSituacionID As DataColumn
        Private columnTempFactura As DataColumn
        Private columnTempSujeto As DataColumn
        Private columnFormaEfectoID As DataColumn
        Private columnRemesaID As DataColumn
        Private columnTempImportePendiente As DataColumn
        Private columnFechaLiquidacion As DataColumn
        Private columnConcepto As DataColumn
        Private columnTempCIFSujeto As DataColumn
        Private columnTempCtaBancariaSujeto As DataColumn
        Private columnTempSeleccionada As DataColumn
        Private columnImpagado As DataColumn
        Private columnBancoID As DataColumn
        Private columnEfectoID As DataColumn
        Private columnTempTipoEfecto As DataColumn
        Private columnTempTipoSujeto As DataColumn
        Private columnTempTipoDocumento As DataColumn
        Private columnTempSituacion As DataColumn
        Private columnTempFormaEfecto As DataColumn
        Private columnTempIDEfecto As DataColumn
        Private columnTempTelefono As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass and by CreateInstance. The name Efectos is what every
        ''' lookup by table name expects.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Efectos"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, and only those that differ from the source table's
        ''' dataset; the columns come later through Merge. The source table must belong to a
        ''' DataSet, because its DataSet property is read.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Friend Sub New(ByVal table As DataTable)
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

        ''' <summary>
        ''' The base constructor restores the columns and rows, and InitVars then binds the column
        ''' fields to them.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <DebuggerNonUserCode()> _
        Public ReadOnly Property IDEfectoColumn() As DataColumn
            Get
                Return Me.columnIDEfecto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TipoEfectoIDColumn() As DataColumn
            Get
                Return Me.columnTipoEfectoID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TipoSujetoIDColumn() As DataColumn
            Get
                Return Me.columnTipoSujetoID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property SujetoIDColumn() As DataColumn
            Get
                Return Me.columnSujetoID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property FechaCreacionColumn() As DataColumn
            Get
                Return Me.columnFechaCreacion
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property FechaVencimientoColumn() As DataColumn
            Get
                Return Me.columnFechaVencimiento
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property ImporteColumn() As DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property LiquidadoColumn() As DataColumn
            Get
                Return Me.columnLiquidado
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property GastosColumn() As DataColumn
            Get
                Return Me.columnGastos
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property ObservacionesColumn() As DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property FacturaIDColumn() As DataColumn
            Get
                Return Me.columnFacturaID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TipoDocumentoIDColumn() As DataColumn
            Get
                Return Me.columnTipoDocumentoID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property SituacionIDColumn() As DataColumn
            Get
                Return Me.columnSituacionID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempFacturaColumn() As DataColumn
            Get
                Return Me.columnTempFactura
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempSujetoColumn() As DataColumn
            Get
                Return Me.columnTempSujeto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property FormaEfectoIDColumn() As DataColumn
            Get
                Return Me.columnFormaEfectoID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property RemesaIDColumn() As DataColumn
            Get
                Return Me.columnRemesaID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempImportePendienteColumn() As DataColumn
            Get
                Return Me.columnTempImportePendiente
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property FechaLiquidacionColumn() As DataColumn
            Get
                Return Me.columnFechaLiquidacion
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property ConceptoColumn() As DataColumn
            Get
                Return Me.columnConcepto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempCIFSujetoColumn() As DataColumn
            Get
                Return Me.columnTempCIFSujeto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempCtaBancariaSujetoColumn() As DataColumn
            Get
                Return Me.columnTempCtaBancariaSujeto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempSeleccionadaColumn() As DataColumn
            Get
                Return Me.columnTempSeleccionada
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property ImpagadoColumn() As DataColumn
            Get
                Return Me.columnImpagado
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property BancoIDColumn() As DataColumn
            Get
                Return Me.columnBancoID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property EfectoIDColumn() As DataColumn
            Get
                Return Me.columnEfectoID
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempTipoEfectoColumn() As DataColumn
            Get
                Return Me.columnTempTipoEfecto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempTipoSujetoColumn() As DataColumn
            Get
                Return Me.columnTempTipoSujeto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempTipoDocumentoColumn() As DataColumn
            Get
                Return Me.columnTempTipoDocumento
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempSituacionColumn() As DataColumn
            Get
                Return Me.columnTempSituacion
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempFormaEfectoColumn() As DataColumn
            Get
                Return Me.columnTempFormaEfecto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempIDEfectoColumn() As DataColumn
            Get
                Return Me.columnTempIDEfecto
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property TempTelefonoColumn() As DataColumn
            Get
                Return Me.columnTempTelefono
            End Get
        End Property

        ''' <summary>
        ''' Counts Rows, which includes rows marked as deleted, unlike a DataView count.
        ''' </summary>
        <DebuggerNonUserCode(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows, so deleted rows are included here, and their current values cannot be
        ''' read.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EfectosRow
            Get
                Return CType(Me.Rows(index), EfectosRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from the On overrides below, after the base class has raised its own event.
        ''' </summary>
        Public Event EfectosRowChanging As EfectosRowChangeEventHandler

        Public Event EfectosRowChanged As EfectosRowChangeEventHandler

        Public Event EfectosRowDeleting As EfectosRowChangeEventHandler

        Public Event EfectosRowDeleted As EfectosRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built by NewEfectosRow, whose defaults and temporary key were set when it was
        ''' created.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Overloads Sub AddEfectosRow(ByVal row As EfectosRow)
            Me.Rows.Add(row)
        End Sub

        <DebuggerNonUserCode()> _
        Public Overloads Function AddEfectosRow(ByVal TipoEfectoID As Integer, ByVal TipoSujetoID As Integer, ByVal SujetoID As Integer, ByVal FechaCreacion As Date, ByVal FechaVencimiento As Date, ByVal Importe As Decimal, ByVal Liquidado As Decimal, ByVal Gastos As Decimal, ByVal Observaciones As String, ByVal FacturaID As Integer, ByVal TipoDocumentoID As Integer, ByVal SituacionID As Integer, ByVal TempFactura As String, ByVal TempSujeto As String, ByVal FormaEfectoID As Integer, ByVal RemesaID As Integer, ByVal TempImportePendiente As Decimal, ByVal FechaLiquidacion As Date, ByVal Concepto As String, ByVal TempCIFSujeto As String, ByVal TempCtaBancariaSujeto As String, ByVal TempSeleccionada As Boolean, ByVal Impagado As Boolean, ByVal BancoID As Integer, ByVal EfectoID As Integer, ByVal TempTipoEfecto As String, ByVal TempTipoSujeto As String, ByVal TempTipoDocumento As String, ByVal TempSituacion As String, ByVal TempFormaEfecto As String, ByVal TempIDEfecto As Integer, ByVal TempTelefono As String) As EfectosRow
            ' NewRow raises TableNewRow, so the dataset's defaults are applied first, and the
            ' ItemArray below then overwrites them.
            Dim rowEfectosRow As EfectosRow = CType(Me.NewRow, EfectosRow)
            ' The values follow the column order of InitClass. The first entry is Nothing, which
            ' leaves the auto-increment IDEfecto unchanged.
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoEfectoID, TipoSujetoID, SujetoID, FechaCreacion, FechaVencimiento, Importe, Liquidado, Gastos, Observaciones, FacturaID, TipoDocumentoID, SituacionID, TempFactura, TempSujeto, FormaEfectoID, RemesaID, TempImportePendiente, FechaLiquidacion, Concepto, TempCIFSujeto, TempCtaBancariaSujeto, TempSeleccionada, Impagado, BancoID, EfectoID, TempTipoEfecto, TempTipoSujeto, TempTipoDocumento, TempSituacion, TempFormaEfecto, TempIDEfecto, TempTelefono}
            rowEfectosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEfectosRow)
            Return rowEfectosRow
        End Function

        <DebuggerNonUserCode()> _
        Public Function FindByIDEfecto(ByVal IDEfecto As Integer) As EfectosRow
            ' Returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {IDEfecto}), EfectosRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows, including rows marked as deleted.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <DebuggerNonUserCode()> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies only the schema, and InitVars binds the new table's column
            ' fields.
            Dim cln As EfectosDataTable = CType(MyBase.Clone, EfectosDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base cloning and copying produce this typed table instead of a plain DataTable.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New EfectosDataTable
        End Function

        <DebuggerNonUserCode()> _
        Friend Sub InitVars()
            ' Fields are matched by column name; a name missing from the table leaves its field as
            ' Nothing.
            Me.columnIDEfecto = MyBase.Columns("IDEfecto")
            Me.columnTipoEfectoID = MyBase.Columns("TipoEfectoID")
            Me.columnTipoSujetoID = MyBase.Columns("TipoSujetoID")
            Me.columnSujetoID = MyBase.Columns("SujetoID")
            Me.columnFechaCreacion = MyBase.Columns("FechaCreacion")
            Me.columnFechaVencimiento = MyBase.Columns("FechaVencimiento")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnLiquidado = MyBase.Columns("Liquidado")
            Me.columnGastos = MyBase.Columns("Gastos")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnFacturaID = MyBase.Columns("FacturaID")
            Me.columnTipoDocumentoID = MyBase.Columns("TipoDocumentoID")
            Me.columnSituacionID = MyBase.Columns("SituacionID")
            Me.columnTempFactura = MyBase.Columns("TempFactura")
            Me.columnTempSujeto = MyBase.Columns("TempSujeto")
            Me.columnFormaEfectoID = MyBase.Columns("FormaEfectoID")
            Me.columnRemesaID = MyBase.Columns("RemesaID")
            Me.columnTempImportePendiente = MyBase.Columns("TempImportePendiente")
            Me.columnFechaLiquidacion = MyBase.Columns("FechaLiquidacion")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnTempCIFSujeto = MyBase.Columns("TempCIFSujeto")
            Me.columnTempCtaBancariaSujeto = MyBase.Columns("TempCtaBancariaSujeto")
            Me.columnTempSeleccionada = MyBase.Columns("TempSeleccionada")
            Me.columnImpagado = MyBase.Columns("Impagado")
            Me.columnBancoID = MyBase.Columns("BancoID")
            Me.columnEfectoID = MyBase.Columns("EfectoID")
            Me.columnTempTipoEfecto = MyBase.Columns("TempTipoEfecto")
            Me.columnTempTipoSujeto = MyBase.Columns("TempTipoSujeto")
            Me.columnTempTipoDocumento = MyBase.Columns("TempTipoDocumento")
            Me.columnTempSituacion = MyBase.Columns("TempSituacion")
            Me.columnTempFormaEfecto = MyBase.Columns("TempFormaEfecto")
            Me.columnTempIDEfecto = MyBase.Columns("TempIDEfecto")
            Me.columnTempTelefono = MyBase.Columns("TempTelefono")
        End Sub

        ''' <summary>
        ''' Columns are added in the order that the value array of AddEfectosRow assumes.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Sub InitClass()
            Me.columnIDEfecto = New DataColumn("IDEfecto", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEfecto)
            Me.columnTipoEfectoID = New DataColumn("TipoEfectoID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEfectoID)
            Me.columnTipoSujetoID = New DataColumn("TipoSujetoID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSujetoID)
            Me.columnSujetoID = New DataColumn("SujetoID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSujetoID)
            Me.columnFechaCreacion = New DataColumn("FechaCreacion", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCreacion)
            Me.columnFechaVencimiento = New DataColumn("FechaVencimiento", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVencimiento)
            Me.columnImporte = New DataColumn("Importe", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnLiquidado = New DataColumn("Liquidado", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquidado)
            Me.columnGastos = New DataColumn("Gastos", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGastos)
            Me.columnObservaciones = New DataColumn("Observaciones", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnFacturaID = New DataColumn("FacturaID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaID)
            Me.columnTipoDocumentoID = New DataColumn("TipoDocumentoID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumentoID)
            Me.columnSituacionID = New DataColumn("SituacionID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSituacionID)
            Me.columnTempFactura = New DataColumn("TempFactura", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFactura)
            Me.columnTempSujeto = New DataColumn("TempSujeto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSujeto)
            Me.columnFormaEfectoID = New DataColumn("FormaEfectoID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaEfectoID)
            Me.columnRemesaID = New DataColumn("RemesaID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemesaID)
            Me.columnTempImportePendiente = New DataColumn("TempImportePendiente", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImportePendiente)
            Me.columnFechaLiquidacion = New DataColumn("FechaLiquidacion", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaLiquidacion)
            Me.columnConcepto = New DataColumn("Concepto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto)
            Me.columnTempCIFSujeto = New DataColumn("TempCIFSujeto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCIFSujeto)
            Me.columnTempCtaBancariaSujeto = New DataColumn("TempCtaBancariaSujeto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCtaBancariaSujeto)
            Me.columnTempSeleccionada = New DataColumn("TempSeleccionada", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSeleccionada)
            Me.columnImpagado = New DataColumn("Impagado", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnImpagado)
            Me.columnBancoID = New DataColumn("BancoID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoID)
            Me.columnEfectoID = New DataColumn("EfectoID", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEfectoID)
            Me.columnTempTipoEfecto = New DataColumn("TempTipoEfecto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoEfecto)
            Me.columnTempTipoSujeto = New DataColumn("TempTipoSujeto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoSujeto)
            Me.columnTempTipoDocumento = New DataColumn("TempTipoDocumento", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoDocumento)
            Me.columnTempSituacion = New DataColumn("TempSituacion", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSituacion)
            Me.columnTempFormaEfecto = New DataColumn("TempFormaEfecto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaEfecto)
            Me.columnTempIDEfecto = New DataColumn("TempIDEfecto", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDEfecto)
            Me.columnTempTelefono = New DataColumn("TempTelefono", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTelefono)
            ' The True argument makes IDEfecto the primary key, which FindByIDEfecto searches.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnIDEfecto}, True))
            ' New rows get IDs -1, -2, -3 and so on. ActualizaAsientosNuevos treats a negative ID
            ' as a row that had not been saved when its entry was built.
            Me.columnIDEfecto.AutoIncrement = True
            Me.columnIDEfecto.AutoIncrementSeed = -1
            Me.columnIDEfecto.AutoIncrementStep = -1
            Me.columnIDEfecto.AllowDBNull = False
            ' ReadOnly stops the typed setter from changing the key once the row belongs to the
            ' table.
            Me.columnIDEfecto.ReadOnly = True
            Me.columnIDEfecto.Unique = True
            Me.columnTipoEfectoID.AllowDBNull = False
            Me.columnTipoSujetoID.AllowDBNull = False
            ' The dataset's Initialized handler makes this column nullable again.
            Me.columnSujetoID.AllowDBNull = False
            Me.columnFechaCreacion.AllowDBNull = False
            Me.columnFechaVencimiento.AllowDBNull = False
            Me.columnImporte.AllowDBNull = False
            Me.columnLiquidado.AllowDBNull = False
            Me.columnGastos.AllowDBNull = False
            ' Int32.MaxValue, so the length is effectively unlimited.
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnSituacionID.AllowDBNull = False
            Me.columnFormaEfectoID.AllowDBNull = False
            Me.columnConcepto.MaxLength = 2147483647
            Me.columnImpagado.AllowDBNull = False
            ' The Initialized handler overrides TempTipoEfecto and TempTipoSujeto with the lengths
            ' of the description columns their text comes from.
            Me.columnTempTipoEfecto.MaxLength = 50
            Me.columnTempTipoSujeto.MaxLength = 50
            Me.columnTempTipoDocumento.MaxLength = 50
            Me.columnTempSituacion.MaxLength = 50
            Me.columnTempFormaEfecto.MaxLength = 50
        End Sub

        ''' <summary>
        ''' Creates a detached row. TableNewRow fires here, so the defaults and TempIDEfecto are set
        ''' before the caller sees the row.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Function NewEfectosRow() As EfectosRow
            Return CType(Me.NewRow, EfectosRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an EfectosRow, which the casts in the dataset rely on.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New EfectosRow(builder)
        End Function

        <DebuggerNonUserCode()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EfectosRow)
        End Function

        <DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the standard event first, so typed listeners see the change
            ' afterwards.
            MyBase.OnRowChanged(e)
            RaiseEvent EfectosRowChanged(Me, New EfectosRowChangeEvent(CType(e.Row, EfectosRow), e.Action))
        End Sub

        <DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EfectosRowChanging(Me, New EfectosRowChangeEvent(CType(e.Row, EfectosRow), e.Action))
        End Sub

        <DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EfectosRowDeleted(Me, New EfectosRowChangeEvent(CType(e.Row, EfectosRow), e.Action))
        End Sub

        <DebuggerNonUserCode()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EfectosRowDeleting(Me, New EfectosRowChangeEvent(CType(e.Row, EfectosRow), e.Action))
        End Sub

        <DebuggerNonUserCode()> _
        Public Sub RemoveEfectosRow(ByVal row As EfectosRow)
            ' Removes the row outright instead of marking it deleted, so no delete is sent to the
            ' database for it.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for the table type. It declares a sequence of any XML Schema elements
        ''' followed by a diffgram element, with fixed attributes that name the dataset namespace
        ''' and the table type. The dataset's schema is added to the set once, as in
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As EfectosDS = New EfectosDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            complexType.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EfectosDataTable"
            complexType.Attributes.Add(attribute2)
            complexType.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An identical schema for this namespace already in the set is not added again.
            ' Identity is checked by comparing the bytes each schema writes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return complexType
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
            Return complexType
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Getters cast the stored value. Getters of nullable columns wrap the cast and
    ''' throw StrongTypingException on DBNull, and each of those columns has IsXNull and SetXNull
    ''' helpers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EfectosRow
        Inherits DataRow

        Private tableEfectos As EfectosDataTable

        <DebuggerNonUserCode()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, because the row never moves to another table.
            Me.tableEfectos = CType(Me.Table, EfectosDataTable)
        End Sub

        ''' <summary>
        ''' Negative for rows not yet saved; TempIDEfecto keeps that value.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property IDEfecto() As Integer
            Get
                Return CType(Me(Me.tableEfectos.IDEfectoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.IDEfectoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TipoEfectoID() As Integer
            Get
                Return CType(Me(Me.tableEfectos.TipoEfectoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.TipoEfectoIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TipoSujetoID() As Integer
            Get
                Return CType(Me(Me.tableEfectos.TipoSujetoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.TipoSujetoIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This getter has no DBNull guard. Because the dataset allows nulls here, test the item
        ''' for DBNull before reading a subject that may have been cleared.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property SujetoID() As Integer
            Get
                Return CType(Me(Me.tableEfectos.SujetoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.SujetoIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property FechaCreacion() As Date
            Get
                Return CType(Me(Me.tableEfectos.FechaCreacionColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEfectos.FechaCreacionColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property FechaVencimiento() As Date
            Get
                Return CType(Me(Me.tableEfectos.FechaVencimientoColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEfectos.FechaVencimientoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe, Liquidado and Gastos are non-null and feed the pending amount Importe + Gastos
        ''' − Liquidado.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableEfectos.ImporteColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEfectos.ImporteColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property Liquidado() As Decimal
            Get
                Return CType(Me(Me.tableEfectos.LiquidadoColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEfectos.LiquidadoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property Gastos() As Decimal
            Get
                Return CType(Me(Me.tableEfectos.GastosColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEfectos.GastosColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property Observaciones() As String
            Get
                ' Nullable columns throw StrongTypingException on DBNull, so check the matching
                ' IsXNull first. Non-null columns are cast directly.
                Try
                    Return CType(Me(Me.tableEfectos.ObservacionesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.ObservacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Check IsFacturaIDNull first, as AñadeTempEfectos and DivideEfectos do.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property FacturaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEfectos.FacturaIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FacturaID' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.FacturaIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TipoDocumentoID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TipoDocumentoIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TipoDocumentoID' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.TipoDocumentoIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property SituacionID() As Integer
            Get
                Return CType(Me(Me.tableEfectos.SituacionIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.SituacionIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempFactura() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempFacturaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempFactura' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempFacturaColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempSujeto() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempSujetoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempSujeto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempSujetoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property FormaEfectoID() As Integer
            Get
                Return CType(Me(Me.tableEfectos.FormaEfectoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.FormaEfectoIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' GeneraAsientos checks IsRemesaIDNull before reading this.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property RemesaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEfectos.RemesaIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RemesaID' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.RemesaIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Computed at load, zero on new rows, and not refreshed when the amounts change.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property TempImportePendiente() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempImportePendienteColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempImportePendiente' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEfectos.TempImportePendienteColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property FechaLiquidacion() As Date
            Get
                Try
                    Return CType(Me(Me.tableEfectos.FechaLiquidacionColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FechaLiquidacion' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEfectos.FechaLiquidacionColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property Concepto() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.ConceptoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Concepto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.ConceptoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempCIFSujeto() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempCIFSujetoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempCIFSujeto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempCIFSujetoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempCtaBancariaSujeto() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempCtaBancariaSujetoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempCtaBancariaSujeto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempCtaBancariaSujetoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Loaded rows and new rows start as False, through the column default and the TableNewRow
        ''' handler.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property TempSeleccionada() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempSeleccionadaColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempSeleccionada' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableEfectos.TempSeleccionadaColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property Impagado() As Boolean
            Get
                Return CType(Me(Me.tableEfectos.ImpagadoColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableEfectos.ImpagadoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property BancoID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEfectos.BancoIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'BancoID' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.BancoIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Key of the group effect this one belongs to; DesagrupaEfectos sets it back to DBNull.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property EfectoID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEfectos.EfectoIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EfectoID' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.EfectoIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempTipoEfecto() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempTipoEfectoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempTipoEfecto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempTipoEfectoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempTipoSujeto() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempTipoSujetoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempTipoSujeto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempTipoSujetoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempTipoDocumento() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempTipoDocumentoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempTipoDocumento' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempTipoDocumentoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempSituacion() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempSituacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempSituacion' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempSituacionColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempFormaEfecto() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempFormaEfectoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempFormaEfecto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempFormaEfectoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Set by TableNewRow to the new row's temporary key. Filters use it to find a row again
        ''' after saving.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Property TempIDEfecto() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempIDEfectoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempIDEfecto' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEfectos.TempIDEfectoColumn) = value
            End Set
        End Property

        <DebuggerNonUserCode()> _
        Public Property TempTelefono() As String
            Get
                Try
                    Return CType(Me(Me.tableEfectos.TempTelefonoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempTelefono' de la tabla 'Efectos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEfectos.TempTelefonoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the current version. Use these checks before reading the nullable typed
        ''' properties.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.ObservacionesColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull through the column; SetXNull exists only for nullable columns.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Sub SetObservacionesNull()
            Me(Me.tableEfectos.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsFacturaIDNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.FacturaIDColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetFacturaIDNull()
            Me(Me.tableEfectos.FacturaIDColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTipoDocumentoIDNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TipoDocumentoIDColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTipoDocumentoIDNull()
            Me(Me.tableEfectos.TipoDocumentoIDColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempFacturaNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempFacturaColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempFacturaNull()
            Me(Me.tableEfectos.TempFacturaColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempSujetoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempSujetoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempSujetoNull()
            Me(Me.tableEfectos.TempSujetoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsRemesaIDNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.RemesaIDColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetRemesaIDNull()
            Me(Me.tableEfectos.RemesaIDColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempImportePendienteNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempImportePendienteColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempImportePendienteNull()
            Me(Me.tableEfectos.TempImportePendienteColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsFechaLiquidacionNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.FechaLiquidacionColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetFechaLiquidacionNull()
            Me(Me.tableEfectos.FechaLiquidacionColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsConceptoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.ConceptoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetConceptoNull()
            Me(Me.tableEfectos.ConceptoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempCIFSujetoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempCIFSujetoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempCIFSujetoNull()
            Me(Me.tableEfectos.TempCIFSujetoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempCtaBancariaSujetoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempCtaBancariaSujetoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempCtaBancariaSujetoNull()
            Me(Me.tableEfectos.TempCtaBancariaSujetoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempSeleccionadaNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempSeleccionadaColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempSeleccionadaNull()
            Me(Me.tableEfectos.TempSeleccionadaColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsBancoIDNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.BancoIDColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetBancoIDNull()
            Me(Me.tableEfectos.BancoIDColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsEfectoIDNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.EfectoIDColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetEfectoIDNull()
            Me(Me.tableEfectos.EfectoIDColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempTipoEfectoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempTipoEfectoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempTipoEfectoNull()
            Me(Me.tableEfectos.TempTipoEfectoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempTipoSujetoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempTipoSujetoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempTipoSujetoNull()
            Me(Me.tableEfectos.TempTipoSujetoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempTipoDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempTipoDocumentoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempTipoDocumentoNull()
            Me(Me.tableEfectos.TempTipoDocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempSituacionNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempSituacionColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempSituacionNull()
            Me(Me.tableEfectos.TempSituacionColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempFormaEfectoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempFormaEfectoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempFormaEfectoNull()
            Me(Me.tableEfectos.TempFormaEfectoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempIDEfectoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempIDEfectoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempIDEfectoNull()
            Me(Me.tableEfectos.TempIDEfectoColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCode()> _
        Public Function IsTempTelefonoNull() As Boolean
            Return Me.IsNull(Me.tableEfectos.TempTelefonoColumn)
        End Function

        <DebuggerNonUserCode()> _
        Public Sub SetTempTelefonoNull()
            Me(Me.tableEfectos.TempTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments that pair the typed row with the action that raised the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class EfectosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EfectosRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores both values unchanged for the read-only properties below.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Public Sub New(ByVal row As EfectosRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode()> _
        Public ReadOnly Property Row() As EfectosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
