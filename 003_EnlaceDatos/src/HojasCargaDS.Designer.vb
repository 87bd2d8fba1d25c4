'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HojasCargaDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HojasCargaDS
    Inherits Global.System.Data.DataSet

    Private tableHojas_Carga As Hojas_CargaDataTable

    Private tableHojas_Carga_Lineas As Hojas_Carga_LineasDataTable

    Private relationFK_Hojas_Carga_Lineas_Hojas_Carga As Global.System.Data.DataRelation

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
    MyBase.New(info, context, false)
    If (Me.IsBinarySerialized(info, context) = True) Then
        Me.InitVars(False)
        Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
        Return
    End If
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
    If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        If (Not (ds.Tables("Hojas_Carga")) Is Nothing) Then
            MyBase.Tables.Add(New Hojas_CargaDataTable(ds.Tables("Hojas_Carga")))
        End If
        If (Not (ds.Tables("Hojas_Carga_Lineas")) Is Nothing) Then
            MyBase.Tables.Add(New Hojas_Carga_LineasDataTable(ds.Tables("Hojas_Carga_Lineas")))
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

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.ComponentModel.Browsable(false),  _
 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
Public ReadOnly Property Hojas_Carga() As Hojas_CargaDataTable
    Get
        Return Me.tableHojas_Carga
    End Get
End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.ComponentModel.Browsable(false),  _
 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
Public ReadOnly Property Hojas_Carga_Lineas() As Hojas_Carga_LineasDataTable
    Get
        Return Me.tableHojas_Carga_Lineas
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

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Protected Overrides Sub InitializeDerivedDataSet()
    Me.BeginInit()
    Me.InitClass()
    Me.EndInit()
End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Overrides Function Clone() As Global.System.Data.DataSet
    Dim cln As HojasCargaDS = CType(MyBase.Clone,HojasCargaDS)
    cln.InitVars
    cln.SchemaSerializationMode = Me.SchemaSerializationMode
    Return cln
End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Protected Overrides Function ShouldSerializeTables() As Boolean
    Return false
End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return false
End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
    If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("Hojas_Carga")) Is Nothing) Then
            MyBase.Tables.Add(New Hojas_CargaDataTable(ds.Tables("Hojas_Carga")))
        End If
        If (Not (ds.Tables("Hojas_Carga_Lineas")) Is Nothing) Then
            MyBase.Tables.Add(New Hojas_Carga_LineasDataTable(ds.Tables("Hojas_Carga_Lineas")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    Else
        Me.ReadXml(reader)
        Me.InitVars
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
    Me.tableHojas_Carga = CType(MyBase.Tables("Hojas_Carga"),Hojas_CargaDataTable)
    If (initTable = true) Then
        If (Not (Me.tableHojas_Carga) Is Nothing) Then
            Me.tableHojas_Carga.InitVars
        End If
    End If
    Me.tableHojas_Carga_Lineas = CType(MyBase.Tables("Hojas_Carga_Lineas"),Hojas_Carga_LineasDataTable)
    If (initTable = true) Then
        If (Not (Me.tableHojas_Carga_Lineas) Is Nothing) Then
            Me.tableHojas_Carga_Lineas.InitVars
        End If
    End If
    Me.relationFK_Hojas_Carga_Lineas_Hojas_Carga = Me.Relations("FK_Hojas_Carga_Lineas_Hojas_Carga")
End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Sub InitClass()
    Me.DataSetName = "HojasCargaDS"
    Me.Prefix = ""
    Me.Namespace = "http://tempuri.org/HojasCargaDS.xsd"
    Me.EnforceConstraints = true
    Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    Me.tableHojas_Carga = New Hojas_CargaDataTable()
    MyBase.Tables.Add(Me.tableHojas_Carga)
    Me.tableHojas_Carga_Lineas = New Hojas_Carga_LineasDataTable()
    MyBase.Tables.Add(Me.tableHojas_Carga_Lineas)
    Dim fkc As Global.System.Data.ForeignKeyConstraint
    fkc = New Global.System.Data.ForeignKeyConstraint("FK_Hojas_Carga_Lineas_Hojas_Carga", New Global.System.Data.DataColumn() {Me.tableHojas_Carga.IDHojaCargaColumn}, New Global.System.Data.DataColumn() {Me.tableHojas_Carga_Lineas.HojaCargaIDColumn})
    Me.tableHojas_Carga_Lineas.Constraints.Add(fkc)
    fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
    fkc.DeleteRule = Global.System.Data.Rule.Cascade
    fkc.UpdateRule = Global.System.Data.Rule.Cascade
    Me.relationFK_Hojas_Carga_Lineas_Hojas_Carga = New Global.System.Data.DataRelation("FK_Hojas_Carga_Lineas_Hojas_Carga", New Global.System.Data.DataColumn() {Me.tableHojas_Carga.IDHojaCargaColumn}, New Global.System.Data.DataColumn() {Me.tableHojas_Carga_Lineas.HojaCargaIDColumn}, false)
    Me.Relations.Add(Me.relationFK_Hojas_Carga_Lineas_Hojas_Carga)
End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function ShouldSerializeHojas_Carga() As Boolean
    Return false
End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function ShouldSerializeHojas_Carga_Lineas() As Boolean
    Return false
End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
    If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
        Me.InitVars
    End If
End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
    Dim ds As HojasCargaDS = New HojasCargaDS()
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
                schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                s2.SetLength(0)
                schema.Write(s2)
                If (s1.Length = s2.Length) Then
                    s1.Position = 0
                    s2.Position = 0
                    
                    Do While ((s1.Position <> s1.Length)  _
                                AndAlso (s1.ReadByte = s2.ReadByte))
                        
                        
                    Loop
                    If (s1.Position = s1.Length) Then
                        Return type
                    End If
                End If
                
            Loop
        Finally
            If (Not (s1) Is Nothing) Then
                s1.Close
            End If
            If (Not (s2) Is Nothing) Then
                s2.Close
            End If
        End Try
    End If
    xs.Add(dsSchema)
    Return type
End Function

Public Delegate Sub Hojas_CargaRowChangeEventHandler(ByVal sender As Object, ByVal e As Hojas_CargaRowChangeEvent)

Public Delegate Sub Hojas_Carga_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Hojas_Carga_LineasRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Hojas_CargaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDHojaCarga As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnAlbaranada As Global.System.Data.DataColumn
        
        Private columnTempPendiente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Hojas_Carga"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDHojaCargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDHojaCarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlbaranadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPendiente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Hojas_CargaRow
            Get
                Return CType(Me.Rows(index),Hojas_CargaRow)
            End Get
        End Property
        
        Public Event Hojas_CargaRowChanging As Hojas_CargaRowChangeEventHandler
        
        Public Event Hojas_CargaRowChanged As Hojas_CargaRowChangeEventHandler
        
        Public Event Hojas_CargaRowDeleting As Hojas_CargaRowChangeEventHandler
        
        Public Event Hojas_CargaRowDeleted As Hojas_CargaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddHojas_CargaRow(ByVal row As Hojas_CargaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddHojas_CargaRow(ByVal Fecha As Date, ByVal Albaranada As Boolean, ByVal TempPendiente As Boolean) As Hojas_CargaRow
            Dim rowHojas_CargaRow As Hojas_CargaRow = CType(Me.NewRow,Hojas_CargaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fecha, Albaranada, TempPendiente}
            rowHojas_CargaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHojas_CargaRow)
            Return rowHojas_CargaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDHojaCarga(ByVal IDHojaCarga As Integer) As Hojas_CargaRow
            Return CType(Me.Rows.Find(New Object() {IDHojaCarga}),Hojas_CargaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Hojas_CargaDataTable = CType(MyBase.Clone,Hojas_CargaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Hojas_CargaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDHojaCarga = MyBase.Columns("IDHojaCarga")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnAlbaranada = MyBase.Columns("Albaranada")
            Me.columnTempPendiente = MyBase.Columns("TempPendiente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDHojaCarga = New Global.System.Data.DataColumn("IDHojaCarga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDHojaCarga)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnAlbaranada = New Global.System.Data.DataColumn("Albaranada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranada)
            Me.columnTempPendiente = New Global.System.Data.DataColumn("TempPendiente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPendiente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDHojaCarga}, true))
            Me.columnIDHojaCarga.AutoIncrement = true
            Me.columnIDHojaCarga.AutoIncrementSeed = -1
            Me.columnIDHojaCarga.AutoIncrementStep = -1
            Me.columnIDHojaCarga.AllowDBNull = false
            Me.columnIDHojaCarga.ReadOnly = true
            Me.columnIDHojaCarga.Unique = true
            Me.columnFecha.AllowDBNull = false
            Me.columnAlbaranada.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHojas_CargaRow() As Hojas_CargaRow
            Return CType(Me.NewRow,Hojas_CargaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Hojas_CargaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Hojas_CargaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Hojas_CargaRowChanged(Me, New Hojas_CargaRowChangeEvent(CType(e.Row,Hojas_CargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Hojas_CargaRowChanging(Me, New Hojas_CargaRowChangeEvent(CType(e.Row,Hojas_CargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Hojas_CargaRowDeleted(Me, New Hojas_CargaRowChangeEvent(CType(e.Row,Hojas_CargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Hojas_CargaRowDeleting(Me, New Hojas_CargaRowChangeEvent(CType(e.Row,Hojas_CargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHojas_CargaRow(ByVal row As Hojas_CargaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HojasCargaDS = New HojasCargaDS()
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
            attribute2.FixedValue = "Hojas_CargaDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Hojas_Carga_LineasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDHojaCargaLinea As Global.System.Data.DataColumn
        
        Private columnHojaCargaID As Global.System.Data.DataColumn
        
        Private columnPedidoLineaID As Global.System.Data.DataColumn
        
        Private columnAlbaranVentaLineaID As Global.System.Data.DataColumn
        
        Private columnTempIDHojaCargaLinea As Global.System.Data.DataColumn
        
        Private columnTempBalance As Global.System.Data.DataColumn
        
        Private columnTempStock As Global.System.Data.DataColumn
        
        Private columnCantidadPrevista As Global.System.Data.DataColumn
        
        Private columnTempCodigo As Global.System.Data.DataColumn
        
        Private columnTempDescripcion As Global.System.Data.DataColumn
        
        Private columnTempCodigoPedido As Global.System.Data.DataColumn
        
        Private columnTempNombreComercial As Global.System.Data.DataColumn
        
        Private columnTempIDCliente As Global.System.Data.DataColumn
        
        Private columnTempIDArticulo As Global.System.Data.DataColumn
        
        Private columnTempSubFamiliaID As Global.System.Data.DataColumn
        
        Private columnTempSubFamilia As Global.System.Data.DataColumn
        
        Private columnTempFamiliaID As Global.System.Data.DataColumn
        
        Private columnTempFamilia As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Hojas_Carga_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDHojaCargaLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDHojaCargaLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HojaCargaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojaCargaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PedidoLineaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoLineaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlbaranVentaLineaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranVentaLineaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDHojaCargaLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDHojaCargaLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadPrevistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadPrevista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCodigoPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodigoPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempNombreComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempNombreComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSubFamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSubFamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSubFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Hojas_Carga_LineasRow
            Get
                Return CType(Me.Rows(index),Hojas_Carga_LineasRow)
            End Get
        End Property
        
        Public Event Hojas_Carga_LineasRowChanging As Hojas_Carga_LineasRowChangeEventHandler
        
        Public Event Hojas_Carga_LineasRowChanged As Hojas_Carga_LineasRowChangeEventHandler
        
        Public Event Hojas_Carga_LineasRowDeleting As Hojas_Carga_LineasRowChangeEventHandler
        
        Public Event Hojas_Carga_LineasRowDeleted As Hojas_Carga_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddHojas_Carga_LineasRow(ByVal row As Hojas_Carga_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddHojas_Carga_LineasRow(ByVal parentHojas_CargaRowByFK_Hojas_Carga_Lineas_Hojas_Carga As Hojas_CargaRow, ByVal PedidoLineaID As Integer, ByVal AlbaranVentaLineaID As Integer, ByVal TempIDHojaCargaLinea As Integer, ByVal TempBalance As Decimal, ByVal TempStock As Decimal, ByVal CantidadPrevista As Decimal, ByVal TempCodigo As String, ByVal TempDescripcion As String, ByVal TempCodigoPedido As String, ByVal TempNombreComercial As String, ByVal TempIDCliente As Integer, ByVal TempIDArticulo As Integer, ByVal TempSubFamiliaID As Integer, ByVal TempSubFamilia As String, ByVal TempFamiliaID As Integer, ByVal TempFamilia As String) As Hojas_Carga_LineasRow
            Dim rowHojas_Carga_LineasRow As Hojas_Carga_LineasRow = CType(Me.NewRow,Hojas_Carga_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, PedidoLineaID, AlbaranVentaLineaID, TempIDHojaCargaLinea, TempBalance, TempStock, CantidadPrevista, TempCodigo, TempDescripcion, TempCodigoPedido, TempNombreComercial, TempIDCliente, TempIDArticulo, TempSubFamiliaID, TempSubFamilia, TempFamiliaID, TempFamilia}
            If (Not (parentHojas_CargaRowByFK_Hojas_Carga_Lineas_Hojas_Carga) Is Nothing) Then
                columnValuesArray(1) = parentHojas_CargaRowByFK_Hojas_Carga_Lineas_Hojas_Carga(0)
            End If
            rowHojas_Carga_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHojas_Carga_LineasRow)
            Return rowHojas_Carga_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDHojaCargaLinea(ByVal IDHojaCargaLinea As Integer) As Hojas_Carga_LineasRow
            Return CType(Me.Rows.Find(New Object() {IDHojaCargaLinea}),Hojas_Carga_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Hojas_Carga_LineasDataTable = CType(MyBase.Clone,Hojas_Carga_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Hojas_Carga_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDHojaCargaLinea = MyBase.Columns("IDHojaCargaLinea")
            Me.columnHojaCargaID = MyBase.Columns("HojaCargaID")
            Me.columnPedidoLineaID = MyBase.Columns("PedidoLineaID")
            Me.columnAlbaranVentaLineaID = MyBase.Columns("AlbaranVentaLineaID")
            Me.columnTempIDHojaCargaLinea = MyBase.Columns("TempIDHojaCargaLinea")
            Me.columnTempBalance = MyBase.Columns("TempBalance")
            Me.columnTempStock = MyBase.Columns("TempStock")
            Me.columnCantidadPrevista = MyBase.Columns("CantidadPrevista")
            Me.columnTempCodigo = MyBase.Columns("TempCodigo")
            Me.columnTempDescripcion = MyBase.Columns("TempDescripcion")
            Me.columnTempCodigoPedido = MyBase.Columns("TempCodigoPedido")
            Me.columnTempNombreComercial = MyBase.Columns("TempNombreComercial")
            Me.columnTempIDCliente = MyBase.Columns("TempIDCliente")
            Me.columnTempIDArticulo = MyBase.Columns("TempIDArticulo")
            Me.columnTempSubFamiliaID = MyBase.Columns("TempSubFamiliaID")
            Me.columnTempSubFamilia = MyBase.Columns("TempSubFamilia")
            Me.columnTempFamiliaID = MyBase.Columns("TempFamiliaID")
            Me.columnTempFamilia = MyBase.Columns("TempFamilia")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDHojaCargaLinea = New Global.System.Data.DataColumn("IDHojaCargaLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDHojaCargaLinea)
            Me.columnHojaCargaID = New Global.System.Data.DataColumn("HojaCargaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojaCargaID)
            Me.columnPedidoLineaID = New Global.System.Data.DataColumn("PedidoLineaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoLineaID)
            Me.columnAlbaranVentaLineaID = New Global.System.Data.DataColumn("AlbaranVentaLineaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranVentaLineaID)
            Me.columnTempIDHojaCargaLinea = New Global.System.Data.DataColumn("TempIDHojaCargaLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDHojaCargaLinea)
            Me.columnTempBalance = New Global.System.Data.DataColumn("TempBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempBalance)
            Me.columnTempStock = New Global.System.Data.DataColumn("TempStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempStock)
            Me.columnCantidadPrevista = New Global.System.Data.DataColumn("CantidadPrevista", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadPrevista)
            Me.columnTempCodigo = New Global.System.Data.DataColumn("TempCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodigo)
            Me.columnTempDescripcion = New Global.System.Data.DataColumn("TempDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempDescripcion)
            Me.columnTempCodigoPedido = New Global.System.Data.DataColumn("TempCodigoPedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCodigoPedido)
            Me.columnTempNombreComercial = New Global.System.Data.DataColumn("TempNombreComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNombreComercial)
            Me.columnTempIDCliente = New Global.System.Data.DataColumn("TempIDCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDCliente)
            Me.columnTempIDArticulo = New Global.System.Data.DataColumn("TempIDArticulo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDArticulo)
            Me.columnTempSubFamiliaID = New Global.System.Data.DataColumn("TempSubFamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSubFamiliaID)
            Me.columnTempSubFamilia = New Global.System.Data.DataColumn("TempSubFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSubFamilia)
            Me.columnTempFamiliaID = New Global.System.Data.DataColumn("TempFamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFamiliaID)
            Me.columnTempFamilia = New Global.System.Data.DataColumn("TempFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFamilia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDHojaCargaLinea}, true))
            Me.columnIDHojaCargaLinea.AutoIncrement = true
            Me.columnIDHojaCargaLinea.AutoIncrementSeed = -1
            Me.columnIDHojaCargaLinea.AutoIncrementStep = -1
            Me.columnIDHojaCargaLinea.AllowDBNull = false
            Me.columnIDHojaCargaLinea.ReadOnly = true
            Me.columnIDHojaCargaLinea.Unique = true
            Me.columnHojaCargaID.AllowDBNull = false
            Me.columnPedidoLineaID.AllowDBNull = false
            Me.columnCantidadPrevista.AllowDBNull = false
            Me.columnTempCodigo.MaxLength = 25
            Me.columnTempDescripcion.MaxLength = 2000
            Me.columnTempCodigoPedido.AllowDBNull = false
            Me.columnTempCodigoPedido.MaxLength = 25
            Me.columnTempNombreComercial.MaxLength = 150
            Me.columnTempIDCliente.AllowDBNull = false
            Me.columnTempIDArticulo.ReadOnly = true
            Me.columnTempSubFamilia.MaxLength = 150
            Me.columnTempFamilia.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHojas_Carga_LineasRow() As Hojas_Carga_LineasRow
            Return CType(Me.NewRow,Hojas_Carga_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Hojas_Carga_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Hojas_Carga_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Hojas_Carga_LineasRowChanged(Me, New Hojas_Carga_LineasRowChangeEvent(CType(e.Row,Hojas_Carga_LineasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Hojas_Carga_LineasRowChanging(Me, New Hojas_Carga_LineasRowChangeEvent(CType(e.Row,Hojas_Carga_LineasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Hojas_Carga_LineasRowDeleted(Me, New Hojas_Carga_LineasRowChangeEvent(CType(e.Row,Hojas_Carga_LineasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Hojas_Carga_LineasRowDeleting(Me, New Hojas_Carga_LineasRowChangeEvent(CType(e.Row,Hojas_Carga_LineasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHojas_Carga_LineasRow(ByVal row As Hojas_Carga_LineasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HojasCargaDS = New HojasCargaDS()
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
            attribute2.FixedValue = "Hojas_Carga_LineasDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Hojas_CargaRow
        Inherits Global.System.Data.DataRow
        
        Private tableHojas_Carga As Hojas_CargaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHojas_Carga = CType(Me.Table,Hojas_CargaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDHojaCarga() As Integer
            Get
                Return CType(Me(Me.tableHojas_Carga.IDHojaCargaColumn),Integer)
            End Get
            Set
                Me(Me.tableHojas_Carga.IDHojaCargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableHojas_Carga.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableHojas_Carga.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Albaranada() As Boolean
            Get
                Return CType(Me(Me.tableHojas_Carga.AlbaranadaColumn),Boolean)
            End Get
            Set
                Me(Me.tableHojas_Carga.AlbaranadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempPendiente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga.TempPendienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPendiente' de la tabla 'Hojas_Carga' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga.TempPendienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempPendienteNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga.TempPendienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempPendienteNull()
            Me(Me.tableHojas_Carga.TempPendienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHojas_Carga_LineasRows() As Hojas_Carga_LineasRow()
            If (Me.Table.ChildRelations("FK_Hojas_Carga_Lineas_Hojas_Carga") Is Nothing) Then
                Return New Hojas_Carga_LineasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Hojas_Carga_Lineas_Hojas_Carga")),Hojas_Carga_LineasRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Hojas_Carga_LineasRow
        Inherits Global.System.Data.DataRow
        
        Private tableHojas_Carga_Lineas As Hojas_Carga_LineasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHojas_Carga_Lineas = CType(Me.Table,Hojas_Carga_LineasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDHojaCargaLinea() As Integer
            Get
                Return CType(Me(Me.tableHojas_Carga_Lineas.IDHojaCargaLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.IDHojaCargaLineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HojaCargaID() As Integer
            Get
                Return CType(Me(Me.tableHojas_Carga_Lineas.HojaCargaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.HojaCargaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedidoLineaID() As Integer
            Get
                Return CType(Me(Me.tableHojas_Carga_Lineas.PedidoLineaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.PedidoLineaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlbaranVentaLineaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.AlbaranVentaLineaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlbaranVentaLineaID' de la tabla 'Hojas_Carga_Lineas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.AlbaranVentaLineaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDHojaCargaLinea() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempIDHojaCargaLineaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDHojaCargaLinea' de la tabla 'Hojas_Carga_Lineas' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempIDHojaCargaLineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempBalance' de la tabla 'Hojas_Carga_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempStock' de la tabla 'Hojas_Carga_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadPrevista() As Decimal
            Get
                Return CType(Me(Me.tableHojas_Carga_Lineas.CantidadPrevistaColumn),Decimal)
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.CantidadPrevistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempCodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigo' de la tabla 'Hojas_Carga_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempCodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempDescripcion' de la tabla 'Hojas_Carga_Lineas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempDescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodigoPedido() As String
            Get
                Return CType(Me(Me.tableHojas_Carga_Lineas.TempCodigoPedidoColumn),String)
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempCodigoPedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempNombreComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempNombreComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNombreComercial' de la tabla 'Hojas_Carga_Lineas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempNombreComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDCliente() As Integer
            Get
                Return CType(Me(Me.tableHojas_Carga_Lineas.TempIDClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempIDClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDArticulo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempIDArticuloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDArticulo' de la tabla 'Hojas_Carga_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempIDArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSubFamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempSubFamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSubFamiliaID' de la tabla 'Hojas_Carga_Lineas' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempSubFamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSubFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempSubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSubFamilia' de la tabla 'Hojas_Carga_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempFamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFamiliaID' de la tabla 'Hojas_Carga_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempFamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableHojas_Carga_Lineas.TempFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFamilia' de la tabla 'Hojas_Carga_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHojas_Carga_Lineas.TempFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hojas_CargaRow() As Hojas_CargaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Hojas_Carga_Lineas_Hojas_Carga")),Hojas_CargaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Hojas_Carga_Lineas_Hojas_Carga"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlbaranVentaLineaIDNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.AlbaranVentaLineaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlbaranVentaLineaIDNull()
            Me(Me.tableHojas_Carga_Lineas.AlbaranVentaLineaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDHojaCargaLineaNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempIDHojaCargaLineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDHojaCargaLineaNull()
            Me(Me.tableHojas_Carga_Lineas.TempIDHojaCargaLineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempBalanceNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempBalanceNull()
            Me(Me.tableHojas_Carga_Lineas.TempBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempStockNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempStockNull()
            Me(Me.tableHojas_Carga_Lineas.TempStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodigoNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempCodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodigoNull()
            Me(Me.tableHojas_Carga_Lineas.TempCodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempDescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempDescripcionNull()
            Me(Me.tableHojas_Carga_Lineas.TempDescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempNombreComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNombreComercialNull()
            Me(Me.tableHojas_Carga_Lineas.TempNombreComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDArticuloNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempIDArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDArticuloNull()
            Me(Me.tableHojas_Carga_Lineas.TempIDArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSubFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempSubFamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSubFamiliaIDNull()
            Me(Me.tableHojas_Carga_Lineas.TempSubFamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempSubFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSubFamiliaNull()
            Me(Me.tableHojas_Carga_Lineas.TempSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempFamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFamiliaIDNull()
            Me(Me.tableHojas_Carga_Lineas.TempFamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableHojas_Carga_Lineas.TempFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFamiliaNull()
            Me(Me.tableHojas_Carga_Lineas.TempFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Hojas_CargaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Hojas_CargaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Hojas_CargaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Hojas_CargaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Hojas_Carga_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Hojas_Carga_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Hojas_Carga_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Hojas_Carga_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
