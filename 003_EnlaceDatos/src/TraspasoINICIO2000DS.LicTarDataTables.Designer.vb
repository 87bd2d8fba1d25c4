Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_licDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property prolicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprolic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anolicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanolic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property serlicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserlic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nrolicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnrolic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anflicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanflic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property seflicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseflic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faclicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaclic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property linlicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinlic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feclicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeclic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feflicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeflic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property artlicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartlic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unilicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunilic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prelicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprelic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtolicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtolic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property implicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimplic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property almlicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalmlic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivalicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnivalic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sitlicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsitlic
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_licRow
            Get
                Return CType(Me.Rows(index),gestion_licRow)
            End Get
        End Property
        
        Public Event gestion_licRowChanging As gestion_licRowChangeEventHandler
        
        Public Event gestion_licRowChanged As gestion_licRowChangeEventHandler
        
        Public Event gestion_licRowDeleting As gestion_licRowChangeEventHandler
        
        Public Event gestion_licRowDeleted As gestion_licRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_licRow(ByVal row As gestion_licRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_licRow( _
                    ByVal prolic As Integer,  _
                    ByVal anolic As Short,  _
                    ByVal serlic As String,  _
                    ByVal nrolic As Integer,  _
                    ByVal anflic As Short,  _
                    ByVal seflic As String,  _
                    ByVal faclic As Integer,  _
                    ByVal linlic As Short,  _
                    ByVal feclic As Date,  _
                    ByVal feflic As Date,  _
                    ByVal artlic As String,  _
                    ByVal unilic As Decimal,  _
                    ByVal prelic As Decimal,  _
                    ByVal dtolic As Decimal,  _
                    ByVal implic As Decimal,  _
                    ByVal almlic As Short,  _
                    ByVal ivalic As Short,  _
                    ByVal sitlic As String) As gestion_licRow
            Dim rowgestion_licRow As gestion_licRow = CType(Me.NewRow,gestion_licRow)
            Dim columnValuesArray() As Object = New Object() {prolic, anolic, serlic, nrolic, anflic, seflic, faclic, linlic, feclic, feflic, artlic, unilic, prelic, dtolic, implic, almlic, ivalic, sitlic}
            rowgestion_licRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_licRow)
            Return rowgestion_licRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_licDataTable = CType(MyBase.Clone,gestion_licDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_licDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnprolic = MyBase.Columns("prolic")
            Me.columnanolic = MyBase.Columns("anolic")
            Me.columnserlic = MyBase.Columns("serlic")
            Me.columnnrolic = MyBase.Columns("nrolic")
            Me.columnanflic = MyBase.Columns("anflic")
            Me.columnseflic = MyBase.Columns("seflic")
            Me.columnfaclic = MyBase.Columns("faclic")
            Me.columnlinlic = MyBase.Columns("linlic")
            Me.columnfeclic = MyBase.Columns("feclic")
            Me.columnfeflic = MyBase.Columns("feflic")
            Me.columnartlic = MyBase.Columns("artlic")
            Me.columnunilic = MyBase.Columns("unilic")
            Me.columnprelic = MyBase.Columns("prelic")
            Me.columndtolic = MyBase.Columns("dtolic")
            Me.columnimplic = MyBase.Columns("implic")
            Me.columnalmlic = MyBase.Columns("almlic")
            Me.columnivalic = MyBase.Columns("ivalic")
            Me.columnsitlic = MyBase.Columns("sitlic")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnprolic = New Global.System.Data.DataColumn("prolic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprolic)
            Me.columnanolic = New Global.System.Data.DataColumn("anolic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanolic)
            Me.columnserlic = New Global.System.Data.DataColumn("serlic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserlic)
            Me.columnnrolic = New Global.System.Data.DataColumn("nrolic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnrolic)
            Me.columnanflic = New Global.System.Data.DataColumn("anflic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanflic)
            Me.columnseflic = New Global.System.Data.DataColumn("seflic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseflic)
            Me.columnfaclic = New Global.System.Data.DataColumn("faclic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaclic)
            Me.columnlinlic = New Global.System.Data.DataColumn("linlic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinlic)
            Me.columnfeclic = New Global.System.Data.DataColumn("feclic", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeclic)
            Me.columnfeflic = New Global.System.Data.DataColumn("feflic", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeflic)
            Me.columnartlic = New Global.System.Data.DataColumn("artlic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartlic)
            Me.columnunilic = New Global.System.Data.DataColumn("unilic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunilic)
            Me.columnprelic = New Global.System.Data.DataColumn("prelic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprelic)
            Me.columndtolic = New Global.System.Data.DataColumn("dtolic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtolic)
            Me.columnimplic = New Global.System.Data.DataColumn("implic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimplic)
            Me.columnalmlic = New Global.System.Data.DataColumn("almlic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalmlic)
            Me.columnivalic = New Global.System.Data.DataColumn("ivalic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnivalic)
            Me.columnsitlic = New Global.System.Data.DataColumn("sitlic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsitlic)
            Me.columnserlic.MaxLength = 1
            Me.columnseflic.MaxLength = 1
            Me.columnartlic.MaxLength = 13
            Me.columnsitlic.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_licRow() As gestion_licRow
            Return CType(Me.NewRow,gestion_licRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_licRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_licRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_licRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_licRowChanged(Me, New gestion_licRowChangeEvent(CType(e.Row,gestion_licRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_licRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_licRowChanging(Me, New gestion_licRowChangeEvent(CType(e.Row,gestion_licRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_licRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_licRowDeleted(Me, New gestion_licRowChangeEvent(CType(e.Row,gestion_licRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_licRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_licRowDeleting(Me, New gestion_licRowChangeEvent(CType(e.Row,gestion_licRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_licRow(ByVal row As gestion_licRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TraspasoINICIO2000DS = New TraspasoINICIO2000DS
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
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "gestion_licDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class gestion_tarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnarttar As Global.System.Data.DataColumn
        
        Private columntartar As Global.System.Data.DataColumn
        
        Private columnpvptar As Global.System.Data.DataColumn
        
        Private columnfectar As Global.System.Data.DataColumn
        
        Private columnmontar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_tar"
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
        Public ReadOnly Property arttarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarttar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tartarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntartar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pvptarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpvptar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fectarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfectar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property montarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_tarRow
            Get
                Return CType(Me.Rows(index),gestion_tarRow)
            End Get
        End Property
        
        Public Event gestion_tarRowChanging As gestion_tarRowChangeEventHandler
        
        Public Event gestion_tarRowChanged As gestion_tarRowChangeEventHandler
        
        Public Event gestion_tarRowDeleting As gestion_tarRowChangeEventHandler
        
        Public Event gestion_tarRowDeleted As gestion_tarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_tarRow(ByVal row As gestion_tarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_tarRow(ByVal arttar As String, ByVal tartar As Short, ByVal pvptar As Decimal, ByVal fectar As Date, ByVal montar As Short) As gestion_tarRow
            Dim rowgestion_tarRow As gestion_tarRow = CType(Me.NewRow,gestion_tarRow)
            Dim columnValuesArray() As Object = New Object() {arttar, tartar, pvptar, fectar, montar}
            rowgestion_tarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_tarRow)
            Return rowgestion_tarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_tarDataTable = CType(MyBase.Clone,gestion_tarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_tarDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnarttar = MyBase.Columns("arttar")
            Me.columntartar = MyBase.Columns("tartar")
            Me.columnpvptar = MyBase.Columns("pvptar")
            Me.columnfectar = MyBase.Columns("fectar")
            Me.columnmontar = MyBase.Columns("montar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnarttar = New Global.System.Data.DataColumn("arttar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarttar)
            Me.columntartar = New Global.System.Data.DataColumn("tartar", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntartar)
            Me.columnpvptar = New Global.System.Data.DataColumn("pvptar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpvptar)
            Me.columnfectar = New Global.System.Data.DataColumn("fectar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfectar)
            Me.columnmontar = New Global.System.Data.DataColumn("montar", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmontar)
            Me.columnarttar.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_tarRow() As gestion_tarRow
            Return CType(Me.NewRow,gestion_tarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_tarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_tarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_tarRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_tarRowChanged(Me, New gestion_tarRowChangeEvent(CType(e.Row,gestion_tarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_tarRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_tarRowChanging(Me, New gestion_tarRowChangeEvent(CType(e.Row,gestion_tarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_tarRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_tarRowDeleted(Me, New gestion_tarRowChangeEvent(CType(e.Row,gestion_tarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_tarRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_tarRowDeleting(Me, New gestion_tarRowChangeEvent(CType(e.Row,gestion_tarRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
