Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_pr7DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "gestion_pr7DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gestion_araDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnartara As Global.System.Data.DataColumn
        
        Private columncodara As Global.System.Data.DataColumn
        
        Private columnealara As Global.System.Data.DataColumn
        
        Private columneppara As Global.System.Data.DataColumn
        
        Private columnvtaara As Global.System.Data.DataColumn
        
        Private columncomara As Global.System.Data.DataColumn
        
        Private columneiaara As Global.System.Data.DataColumn
        
        Private columnuncara As Global.System.Data.DataColumn
        
        Private columnunvara As Global.System.Data.DataColumn
        
        Private columnptcara As Global.System.Data.DataColumn
        
        Private columnptvara As Global.System.Data.DataColumn
        
        Private columntraara As Global.System.Data.DataColumn
        
        Private columnmovara As Global.System.Data.DataColumn
        
        Private columnfudara As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_ara"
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
        Public ReadOnly Property artaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ealaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnealara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property epparaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneppara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vtaaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvtaara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eiaaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneiaara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uncaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuncara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unvaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptcaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptcara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptvaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptvara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property traaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntraara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property movaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmovara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fudaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfudara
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_araRow
            Get
                Return CType(Me.Rows(index),gestion_araRow)
            End Get
        End Property
        
        Public Event gestion_araRowChanging As gestion_araRowChangeEventHandler
        
        Public Event gestion_araRowChanged As gestion_araRowChangeEventHandler
        
        Public Event gestion_araRowDeleting As gestion_araRowChangeEventHandler
        
        Public Event gestion_araRowDeleted As gestion_araRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_araRow(ByVal row As gestion_araRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_araRow( _
                    ByVal artara As String,  _
                    ByVal codara As Short,  _
                    ByVal ealara As Decimal,  _
                    ByVal eppara As Decimal,  _
                    ByVal vtaara As Decimal,  _
                    ByVal comara As Decimal,  _
                    ByVal eiaara As Decimal,  _
                    ByVal uncara As Decimal,  _
                    ByVal unvara As Decimal,  _
                    ByVal ptcara As Integer,  _
                    ByVal ptvara As Integer,  _
                    ByVal traara As Decimal,  _
                    ByVal movara As Decimal,  _
                    ByVal fudara As Date) As gestion_araRow
            Dim gestion_araRowByTable_araRow As gestion_araRow = CType(Me.NewRow,gestion_araRow)
            Dim columnValuesArray() As Object = New Object() {artara, codara, ealara, eppara, vtaara, comara, eiaara, uncara, unvara, ptcara, ptvara, traara, movara, fudara}
            gestion_araRowByTable_araRow.ItemArray = columnValuesArray
            Me.Rows.Add(gestion_araRowByTable_araRow)
            Return gestion_araRowByTable_araRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_araDataTable = CType(MyBase.Clone,gestion_araDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_araDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnartara = MyBase.Columns("artara")
            Me.columncodara = MyBase.Columns("codara")
            Me.columnealara = MyBase.Columns("ealara")
            Me.columneppara = MyBase.Columns("eppara")
            Me.columnvtaara = MyBase.Columns("vtaara")
            Me.columncomara = MyBase.Columns("comara")
            Me.columneiaara = MyBase.Columns("eiaara")
            Me.columnuncara = MyBase.Columns("uncara")
            Me.columnunvara = MyBase.Columns("unvara")
            Me.columnptcara = MyBase.Columns("ptcara")
            Me.columnptvara = MyBase.Columns("ptvara")
            Me.columntraara = MyBase.Columns("traara")
            Me.columnmovara = MyBase.Columns("movara")
            Me.columnfudara = MyBase.Columns("fudara")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnartara = New Global.System.Data.DataColumn("artara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartara)
            Me.columncodara = New Global.System.Data.DataColumn("codara", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodara)
            Me.columnealara = New Global.System.Data.DataColumn("ealara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnealara)
            Me.columneppara = New Global.System.Data.DataColumn("eppara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneppara)
            Me.columnvtaara = New Global.System.Data.DataColumn("vtaara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtaara)
            Me.columncomara = New Global.System.Data.DataColumn("comara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomara)
            Me.columneiaara = New Global.System.Data.DataColumn("eiaara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneiaara)
            Me.columnuncara = New Global.System.Data.DataColumn("uncara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuncara)
            Me.columnunvara = New Global.System.Data.DataColumn("unvara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvara)
            Me.columnptcara = New Global.System.Data.DataColumn("ptcara", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptcara)
            Me.columnptvara = New Global.System.Data.DataColumn("ptvara", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptvara)
            Me.columntraara = New Global.System.Data.DataColumn("traara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntraara)
            Me.columnmovara = New Global.System.Data.DataColumn("movara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmovara)
            Me.columnfudara = New Global.System.Data.DataColumn("fudara", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfudara)
            Me.columnartara.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_araRow() As gestion_araRow
            Return CType(Me.NewRow,gestion_araRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_araRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_araRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_araRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_araRowChanged(Me, New gestion_araRowChangeEvent(CType(e.Row,gestion_araRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_araRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_araRowChanging(Me, New gestion_araRowChangeEvent(CType(e.Row,gestion_araRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_araRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_araRowDeleted(Me, New gestion_araRowChangeEvent(CType(e.Row,gestion_araRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_araRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_araRowDeleting(Me, New gestion_araRowChangeEvent(CType(e.Row,gestion_araRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_araRow(ByVal row As gestion_araRow)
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
            attribute2.FixedValue = "gestion_araDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_ar2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnartar2 As Global.System.Data.DataColumn
        
        Private columnalmar2 As Global.System.Data.DataColumn
        
        Private columnfecar2 As Global.System.Data.DataColumn
        
        Private columncosar2 As Global.System.Data.DataColumn
        
        Private columnuanar2 As Global.System.Data.DataColumn
        
        Private columnpanar2 As Global.System.Data.DataColumn
        
        Private columnuenar2 As Global.System.Data.DataColumn
        
        Private columnpenar2 As Global.System.Data.DataColumn
        
        Private columnmonar2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_ar2"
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
        Public ReadOnly Property artar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnartar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property almar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnalmar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cosar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncosar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uanar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnuanar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property panar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uenar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnuenar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonar2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_ar2Row
            Get
                Return CType(Me.Rows(index),gestion_ar2Row)
            End Get
        End Property
        
        Public Event gestion_ar2RowChanging As gestion_ar2RowChangeEventHandler
        
        Public Event gestion_ar2RowChanged As gestion_ar2RowChangeEventHandler
        
        Public Event gestion_ar2RowDeleting As gestion_ar2RowChangeEventHandler
        
        Public Event gestion_ar2RowDeleted As gestion_ar2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_ar2Row(ByVal row As gestion_ar2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_ar2Row( _
                    ByVal artar2 As String,  _
                    ByVal almar2 As Short,  _
                    ByVal fecar2 As Date,  _
                    ByVal cosar2 As Decimal,  _
                    ByVal uanar2 As Decimal,  _
                    ByVal panar2 As Decimal,  _
                    ByVal uenar2 As Decimal,  _
                    ByVal penar2 As Decimal,  _
                    ByVal monar2 As Short) As gestion_ar2Row
            Dim gestion_ar2RowByTable_ar2Row As gestion_ar2Row = CType(Me.NewRow,gestion_ar2Row)
            Dim columnValuesArray() As Object = New Object() {artar2, almar2, fecar2, cosar2, uanar2, panar2, uenar2, penar2, monar2}
            gestion_ar2RowByTable_ar2Row.ItemArray = columnValuesArray
            Me.Rows.Add(gestion_ar2RowByTable_ar2Row)
            Return gestion_ar2RowByTable_ar2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_ar2DataTable = CType(MyBase.Clone,gestion_ar2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_ar2DataTable
        End Function
        
    End Class
    
End Class
