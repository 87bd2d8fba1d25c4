Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZonaVentasDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZonaVentasDS
    Inherits DataSet
    Implements IMantenimiento

    Private tableZonas_Venta As Zonas_VentaDataTable

    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema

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
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            If (Not (ds.Tables("Zonas_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Zonas_VentaDataTable(ds.Tables("Zonas_Venta")))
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
            Me.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Zonas_Venta() As Zonas_VentaDataTable
        Get
            Return Me.tableZonas_Venta
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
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
    Public Overrides Function Clone() As DataSet
        Dim cln As ZonaVentasDS = CType(MyBase.Clone, ZonaVentasDS)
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
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Zonas_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Zonas_VentaDataTable(ds.Tables("Zonas_Venta")))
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As IO.MemoryStream = New IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableZonas_Venta = CType(MyBase.Tables("Zonas_Venta"), Zonas_VentaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableZonas_Venta) Is Nothing) Then
                Me.tableZonas_Venta.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "ZonaVentasDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ZonaVentasDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        Me.tableZonas_Venta = New Zonas_VentaDataTable()
        MyBase.Tables.Add(Me.tableZonas_Venta)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeZonas_Venta() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
        Dim ds As ZonaVentasDS = New ZonaVentasDS()
        Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
        Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
        Dim any As XmlSchemaAny = New XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As IO.MemoryStream = New IO.MemoryStream()
            Dim s2 As IO.MemoryStream = New IO.MemoryStream()
            Try
                Dim schema As XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, XmlSchema)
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

    Public Delegate Sub Zonas_VentaRowChangeEventHandler(ByVal sender As Object, ByVal e As Zonas_VentaRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class Zonas_VentaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnIDZonaVenta As DataColumn

        Private columnDescripcion As DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Zonas_Venta"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDZonaVentaColumn() As DataColumn
            Get
                Return Me.columnIDZonaVenta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescripcionColumn() As DataColumn
            Get
                Return Me.columnDescripcion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Zonas_VentaRow
            Get
                Return CType(Me.Rows(index), Zonas_VentaRow)
            End Get
        End Property

        Public Event Zonas_VentaRowChanging As Zonas_VentaRowChangeEventHandler

        Public Event Zonas_VentaRowChanged As Zonas_VentaRowChangeEventHandler

        Public Event Zonas_VentaRowDeleting As Zonas_VentaRowChangeEventHandler

        Public Event Zonas_VentaRowDeleted As Zonas_VentaRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddZonas_VentaRow(ByVal row As Zonas_VentaRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddZonas_VentaRow(ByVal Descripcion As String) As Zonas_VentaRow
            Dim rowZonas_VentaRow As Zonas_VentaRow = CType(Me.NewRow, Zonas_VentaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descripcion}
            rowZonas_VentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZonas_VentaRow)
            Return rowZonas_VentaRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDZonaVenta(ByVal IDZonaVenta As Integer) As Zonas_VentaRow
            Return CType(Me.Rows.Find(New Object() {IDZonaVenta}), Zonas_VentaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As Zonas_VentaDataTable = CType(MyBase.Clone, Zonas_VentaDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New Zonas_VentaDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDZonaVenta = MyBase.Columns("IDZonaVenta")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDZonaVenta = New DataColumn("IDZonaVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDZonaVenta)
            Me.columnDescripcion = New DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnIDZonaVenta}, True))
            Me.columnIDZonaVenta.AutoIncrement = True
            Me.columnIDZonaVenta.AutoIncrementSeed = -1
            Me.columnIDZonaVenta.AutoIncrementStep = -1
            Me.columnIDZonaVenta.AllowDBNull = False
            Me.columnIDZonaVenta.ReadOnly = True
            Me.columnIDZonaVenta.Unique = True
            Me.columnDescripcion.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewZonas_VentaRow() As Zonas_VentaRow
            Return CType(Me.NewRow, Zonas_VentaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New Zonas_VentaRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(Zonas_VentaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Zonas_VentaRowChangedEvent) Is Nothing) Then
                RaiseEvent Zonas_VentaRowChanged(Me, New Zonas_VentaRowChangeEvent(CType(e.Row, Zonas_VentaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Zonas_VentaRowChangingEvent) Is Nothing) Then
                RaiseEvent Zonas_VentaRowChanging(Me, New Zonas_VentaRowChangeEvent(CType(e.Row, Zonas_VentaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Zonas_VentaRowDeletedEvent) Is Nothing) Then
                RaiseEvent Zonas_VentaRowDeleted(Me, New Zonas_VentaRowChangeEvent(CType(e.Row, Zonas_VentaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Zonas_VentaRowDeletingEvent) Is Nothing) Then
                RaiseEvent Zonas_VentaRowDeleting(Me, New Zonas_VentaRowChangeEvent(CType(e.Row, Zonas_VentaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveZonas_VentaRow(ByVal row As Zonas_VentaRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As ZonaVentasDS = New ZonaVentasDS()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Zonas_VentaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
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
    Public Class Zonas_VentaRow
        Inherits DataRow

        Private tableZonas_Venta As Zonas_VentaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableZonas_Venta = CType(Me.Table, Zonas_VentaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDZonaVenta() As Integer
            Get
                Return CType(Me(Me.tableZonas_Venta.IDZonaVentaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableZonas_Venta.IDZonaVentaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Try
                    Return CType(Me(Me.tableZonas_Venta.DescripcionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Zonas_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableZonas_Venta.DescripcionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableZonas_Venta.DescripcionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescripcionNull()
            Me(Me.tableZonas_Venta.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Zonas_VentaRowChangeEvent
        Inherits EventArgs

        Private eventRow As Zonas_VentaRow

        Private eventAction As DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Zonas_VentaRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Zonas_VentaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

#Region "Implementación de la interface IMantenimiento"
    Private _Columnas As System.Collections.ArrayList
    Private _Tabla As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _ColumnaAgrupacion As String

    Dim taZonasVenta As ZonaVentasDSTableAdapters.Zonas_VentaTableAdapter

    Public Function Cargar() As Integer
        Dim res As Integer
        Try
            'Antes de cargar los datos, vaciamos la tabla si contenía ya datos.
            Me.Clear()

            res = Me.taZonasVenta.Fill(Me.Zonas_Venta)
        Catch ex As Exception
            Throw ex
        End Try

        Return res
    End Function

    Public Function Nuevo() As Integer
        Try
            Dim nuevaFila As Zonas_VentaRow = Me.Zonas_Venta.NewZonas_VentaRow()

            'Añadimos la nueva fila a la tabla.
            Me.Zonas_Venta.AddZonas_VentaRow(nuevaFila)

            Return nuevaFila.IDZonaVenta
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Nuevo(ByVal Descripcion As String) As Integer
        Try

            Dim nuevaFila As Zonas_VentaRow = Me.Zonas_Venta.NewZonas_VentaRow()

            'Le asignamos como descripción el valor pasado como argumento.
            nuevaFila.Descripcion = Descripcion

            'Insertamos la fila en la tabla.
            Me.Zonas_Venta.AddZonas_VentaRow(nuevaFila)

            'Devolvemos el valor autoincremental asignado a la nueva fila.
            Return nuevaFila.IDZonaVenta
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        Try
            'Actualizamos el DataSet, lo que provocará la invocación al
            'comando Update, su InsertCommand y DeleteCommand.
            Me.taZonasVenta.Update(Me.Zonas_Venta)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _Columnas
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            _Columnas = Value
        End Set
    End Property
    Public Property TablaMantenimiento() As DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _Tabla
        End Get
        Set(ByVal Value As DataTable)
            _Tabla = Value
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
    Public Property TipoOrdenacionColumna() As EnlaceDatos.IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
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
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios
        Try
            If IsNothing(Me.Zonas_Venta.GetChanges) = False Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub ZonaVentasDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taZonasVenta = New ZonaVentasDSTableAdapters.Zonas_VentaTableAdapter()

        'Asignamos a la propiedad 'ColumnasMantenimiento' aquellas columnas que pueden ser
        'editables por parte del usuario. De ahí saca la información el formulario de mantenimiento genérico.
        Me.ColumnasMantenimiento = New System.Collections.ArrayList()
        Me.ColumnasMantenimiento.Add(Me.Zonas_Venta.DescripcionColumn.ColumnName)

        'Asignamos a la propiedad 'TablaMantenimiento' la que será tabla que estará asociada al mantenimiento.
        'Esta tabla será la que utilizemos para realzar las inserciones, modificaciones y en la obtención
        'de los datos en la primera carga.
        Me._Tabla = Me.Zonas_Venta

        'Asignamos a la propiedad 'ColumnaOrdenada' la columna por la que se desea ordenar.
        Me._ColumnaOrdenacion = Me.Zonas_Venta.DescripcionColumn.ColumnName

        'Asignamos a la propiedad 'TipoOrdenacionColumna' el tipo de ordenación que queremos realizar.
        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente

        'Asignamos a la propiedad 'ColumnaDevolver' la columna que será devuelta al formulario
        'que realizó la llamada al mantenimiento.
        Me._ColumnaDevolver = Me.Zonas_Venta.IDZonaVentaColumn.ColumnName

        'Asignamos a la propiedad 'ColumnaAgrupacion' la columna por la que el mantenimiento deberá mostrar
        'los datos en forma de tabla. Esta funcionalidad no debe usarse en columnas grandes, como por ejemplo
        'cuando tenemos una fila por cliente... Es más recomendable usarla cuando tenemos bastantes filas,
        'pero tienen bastantes valores en común...
        Me._ColumnaAgrupacion = String.Empty

        'Activamos la propiedad 'Caption' en aquellos objetos Column que quieran
        'ser mostrados en la Grid de datos del mantenimiento genérico.
        Me.Zonas_Venta.DescripcionColumn.Caption = "Zona de Ventas"

        'Asignamos la cadena de conexión al Adaptador del mantenimiento
        Me.taZonasVenta.Connection.ConnectionString = Comun.CadenaConexion
    End Sub
#End Region

    Public Shared Function ExisteZonaVentas(ByVal Descripcion As String) As Boolean
        Dim Res As Integer

        Try
            'Como en la sentencia pueden viajar palabras reservadas por Sql,
            'las incluimos entre comillas simples, duplicando las que contenga el texto.
            Res = Comun.ConsultaDevuelveValor("SELECT COUNT(IDZonaVenta) FROM Zonas_Venta WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.Entero)

            If Res > 0 Then
                'Existe la Zona de Venta con la descripción pasada como argumento.
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDescripcion(ByVal IDZonaVentas As Integer) As String
        Dim Res As String
        Try
            Res = Comun.ConsultaDevuelveValor("SELECT Descripcion FROM zonas_venta WHERE IDZonaVenta=" & IDZonaVentas, Comun.TipoValor.Texto)
            Return Res
        Catch ex As Exception
            Throw ex
        End Try
    End Function


End Class
