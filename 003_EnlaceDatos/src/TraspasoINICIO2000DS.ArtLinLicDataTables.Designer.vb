Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_artDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_artRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_artRowChanged(Me, New gestion_artRowChangeEvent(CType(e.Row,gestion_artRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_artRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_artRowChanging(Me, New gestion_artRowChangeEvent(CType(e.Row,gestion_artRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_artRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_artRowDeleted(Me, New gestion_artRowChangeEvent(CType(e.Row,gestion_artRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_artRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_artRowDeleting(Me, New gestion_artRowChangeEvent(CType(e.Row,gestion_artRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_artRow(ByVal row As gestion_artRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TraspasoINICIO2000DS = New TraspasoINICIO2000DS()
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
            attribute2.FixedValue = "gestion_artDataTable"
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
    Partial Public Class gestion_linDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnadolin As Global.System.Data.DataColumn
        
        Private columnaanlin As Global.System.Data.DataColumn
        
        Private columnaselin As Global.System.Data.DataColumn
        
        Private columnanrlin As Global.System.Data.DataColumn
        
        Private columnfanlin As Global.System.Data.DataColumn
        
        Private columnfselin As Global.System.Data.DataColumn
        
        Private columnfnrlin As Global.System.Data.DataColumn
        
        Private columnlinlin As Global.System.Data.DataColumn
        
        Private columnclilin As Global.System.Data.DataColumn
        
        Private columnfealin As Global.System.Data.DataColumn
        
        Private columnfeflin As Global.System.Data.DataColumn
        
        Private columnartlin As Global.System.Data.DataColumn
        
        Private columndeslin As Global.System.Data.DataColumn
        
        Private columnunilin As Global.System.Data.DataColumn
        
        Private columntarlin As Global.System.Data.DataColumn
        
        Private columnprelin As Global.System.Data.DataColumn
        
        Private columndtolin As Global.System.Data.DataColumn
        
        Private columnimplin As Global.System.Data.DataColumn
        
        Private columntotlin As Global.System.Data.DataColumn
        
        Private columnalmlin As Global.System.Data.DataColumn
        
        Private columnivalin As Global.System.Data.DataColumn
        
        Private columnsitlin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_lin"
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
        Public ReadOnly Property adolinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadolin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aanlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaanlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aselinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaselin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anrlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanrlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fanlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfanlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fselinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfselin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fnrlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfnrlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property linlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clilinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclilin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fealinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfealin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feflinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeflin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property artlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deslinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeslin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unilinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunilin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tarlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntarlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prelinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprelin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtolinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtolin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property implinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimplin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property almlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalmlin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivalinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnivalin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sitlinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsitlin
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_linRow
            Get
                Return CType(Me.Rows(index),gestion_linRow)
            End Get
        End Property
        
        Public Event gestion_linRowChanging As gestion_linRowChangeEventHandler
        
        Public Event gestion_linRowChanged As gestion_linRowChangeEventHandler
        
        Public Event gestion_linRowDeleting As gestion_linRowChangeEventHandler
        
        Public Event gestion_linRowDeleted As gestion_linRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_linRow(ByVal row As gestion_linRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_linRow( _
                    ByVal adolin As String,  _
                    ByVal aanlin As Short,  _
                    ByVal aselin As String,  _
                    ByVal anrlin As Integer,  _
                    ByVal fanlin As Short,  _
                    ByVal fselin As String,  _
                    ByVal fnrlin As Integer,  _
                    ByVal linlin As Short,  _
                    ByVal clilin As Integer,  _
                    ByVal fealin As Date,  _
                    ByVal feflin As Date,  _
                    ByVal artlin As String,  _
                    ByVal deslin As String,  _
                    ByVal unilin As Decimal,  _
                    ByVal tarlin As Short,  _
                    ByVal prelin As Decimal,  _
                    ByVal dtolin As Decimal,  _
                    ByVal implin As Decimal,  _
                    ByVal totlin As Decimal,  _
                    ByVal almlin As Short,  _
                    ByVal ivalin As Short,  _
                    ByVal sitlin As String) As gestion_linRow
            Dim rowgestion_linRow As gestion_linRow = CType(Me.NewRow,gestion_linRow)
            Dim columnValuesArray() As Object = New Object() {adolin, aanlin, aselin, anrlin, fanlin, fselin, fnrlin, linlin, clilin, fealin, feflin, artlin, deslin, unilin, tarlin, prelin, dtolin, implin, totlin, almlin, ivalin, sitlin}
            rowgestion_linRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_linRow)
            Return rowgestion_linRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_linDataTable = CType(MyBase.Clone,gestion_linDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_linDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnadolin = MyBase.Columns("adolin")
            Me.columnaanlin = MyBase.Columns("aanlin")
            Me.columnaselin = MyBase.Columns("aselin")
            Me.columnanrlin = MyBase.Columns("anrlin")
            Me.columnfanlin = MyBase.Columns("fanlin")
            Me.columnfselin = MyBase.Columns("fselin")
            Me.columnfnrlin = MyBase.Columns("fnrlin")
            Me.columnlinlin = MyBase.Columns("linlin")
            Me.columnclilin = MyBase.Columns("clilin")
            Me.columnfealin = MyBase.Columns("fealin")
            Me.columnfeflin = MyBase.Columns("feflin")
            Me.columnartlin = MyBase.Columns("artlin")
            Me.columndeslin = MyBase.Columns("deslin")
            Me.columnunilin = MyBase.Columns("unilin")
            Me.columntarlin = MyBase.Columns("tarlin")
            Me.columnprelin = MyBase.Columns("prelin")
            Me.columndtolin = MyBase.Columns("dtolin")
            Me.columnimplin = MyBase.Columns("implin")
            Me.columntotlin = MyBase.Columns("totlin")
            Me.columnalmlin = MyBase.Columns("almlin")
            Me.columnivalin = MyBase.Columns("ivalin")
            Me.columnsitlin = MyBase.Columns("sitlin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnadolin = New Global.System.Data.DataColumn("adolin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadolin)
            Me.columnaanlin = New Global.System.Data.DataColumn("aanlin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaanlin)
            Me.columnaselin = New Global.System.Data.DataColumn("aselin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaselin)
            Me.columnanrlin = New Global.System.Data.DataColumn("anrlin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanrlin)
            Me.columnfanlin = New Global.System.Data.DataColumn("fanlin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfanlin)
            Me.columnfselin = New Global.System.Data.DataColumn("fselin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfselin)
            Me.columnfnrlin = New Global.System.Data.DataColumn("fnrlin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfnrlin)
            Me.columnlinlin = New Global.System.Data.DataColumn("linlin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinlin)
            Me.columnclilin = New Global.System.Data.DataColumn("clilin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclilin)
            Me.columnfealin = New Global.System.Data.DataColumn("fealin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfealin)
            Me.columnfeflin = New Global.System.Data.DataColumn("feflin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeflin)
            Me.columnartlin = New Global.System.Data.DataColumn("artlin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartlin)
            Me.columndeslin = New Global.System.Data.DataColumn("deslin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeslin)
            Me.columnunilin = New Global.System.Data.DataColumn("unilin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunilin)
            Me.columntarlin = New Global.System.Data.DataColumn("tarlin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarlin)
            Me.columnprelin = New Global.System.Data.DataColumn("prelin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprelin)
            Me.columndtolin = New Global.System.Data.DataColumn("dtolin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtolin)
            Me.columnimplin = New Global.System.Data.DataColumn("implin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimplin)
            Me.columntotlin = New Global.System.Data.DataColumn("totlin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotlin)
            Me.columnalmlin = New Global.System.Data.DataColumn("almlin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalmlin)
            Me.columnivalin = New Global.System.Data.DataColumn("ivalin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnivalin)
            Me.columnsitlin = New Global.System.Data.DataColumn("sitlin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsitlin)
            Me.columnadolin.MaxLength = 1
            Me.columnaselin.MaxLength = 1
            Me.columnfselin.MaxLength = 1
            Me.columnartlin.MaxLength = 13
            Me.columndeslin.MaxLength = 45
            Me.columnsitlin.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_linRow() As gestion_linRow
            Return CType(Me.NewRow,gestion_linRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_linRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_linRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_linRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_linRowChanged(Me, New gestion_linRowChangeEvent(CType(e.Row,gestion_linRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_linRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_linRowChanging(Me, New gestion_linRowChangeEvent(CType(e.Row,gestion_linRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_linRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_linRowDeleted(Me, New gestion_linRowChangeEvent(CType(e.Row,gestion_linRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_linRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_linRowDeleting(Me, New gestion_linRowChangeEvent(CType(e.Row,gestion_linRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_linRow(ByVal row As gestion_linRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TraspasoINICIO2000DS = New TraspasoINICIO2000DS()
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
            attribute2.FixedValue = "gestion_linDataTable"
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
    Partial Public Class gestion_licDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnprolic As Global.System.Data.DataColumn
        
        Private columnanolic As Global.System.Data.DataColumn
        
        Private columnserlic As Global.System.Data.DataColumn
        
        Private columnnrolic As Global.System.Data.DataColumn
        
        Private columnanflic As Global.System.Data.DataColumn
        
        Private columnseflic As Global.System.Data.DataColumn
        
        Private columnfaclic As Global.System.Data.DataColumn
        
        Private columnlinlic As Global.System.Data.DataColumn
        
        Private columnfeclic As Global.System.Data.DataColumn
        
        Private columnfeflic As Global.System.Data.DataColumn
        
        Private columnartlic As Global.System.Data.DataColumn
        
        Private columnunilic As Global.System.Data.DataColumn
        
        Private columnprelic As Global.System.Data.DataColumn
        
        Private columndtolic As Global.System.Data.DataColumn
        
        Private columnimplic As Global.System.Data.DataColumn
        
        Private columnalmlic As Global.System.Data.DataColumn
        
        Private columnivalic As Global.System.Data.DataColumn
        
        Private columnsitlic As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_lic"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
