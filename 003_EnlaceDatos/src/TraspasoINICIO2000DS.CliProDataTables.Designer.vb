Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_cliDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
            Me.columnrsfcli = New Global.System.Data.DataColumn("rsfcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrsfcli)
            Me.columnrcocli = New Global.System.Data.DataColumn("rcocli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcocli)
            Me.columnabrcli = New Global.System.Data.DataColumn("abrcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabrcli)
            Me.columndofcli = New Global.System.Data.DataColumn("dofcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndofcli)
            Me.columnpofcli = New Global.System.Data.DataColumn("pofcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpofcli)
            Me.columnprfcli = New Global.System.Data.DataColumn("prfcli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprfcli)
            Me.columndopcli = New Global.System.Data.DataColumn("dopcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndopcli)
            Me.columnpopcli = New Global.System.Data.DataColumn("popcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpopcli)
            Me.columnprpcli = New Global.System.Data.DataColumn("prpcli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprpcli)
            Me.columnte1cli = New Global.System.Data.DataColumn("te1cli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnte1cli)
            Me.columnte2cli = New Global.System.Data.DataColumn("te2cli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnte2cli)
            Me.columnte3cli = New Global.System.Data.DataColumn("te3cli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnte3cli)
            Me.columnfaxcli = New Global.System.Data.DataColumn("faxcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaxcli)
            Me.columnnifcli = New Global.System.Data.DataColumn("nifcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnifcli)
            Me.columntipcli = New Global.System.Data.DataColumn("tipcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipcli)
            Me.columnbdocli = New Global.System.Data.DataColumn("bdocli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbdocli)
            Me.columncagcli = New Global.System.Data.DataColumn("cagcli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncagcli)
            Me.columndcocli = New Global.System.Data.DataColumn("dcocli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndcocli)
            Me.columnccbcli = New Global.System.Data.DataColumn("ccbcli", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccbcli)
            Me.columnzoncli = New Global.System.Data.DataColumn("zoncli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzoncli)
            Me.columnrutcli = New Global.System.Data.DataColumn("rutcli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrutcli)
            Me.columnactcli = New Global.System.Data.DataColumn("actcli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactcli)
            Me.columniv1cli = New Global.System.Data.DataColumn("iv1cli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniv1cli)
            Me.columnfp1cli = New Global.System.Data.DataColumn("fp1cli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp1cli)
            Me.columniv2cli = New Global.System.Data.DataColumn("iv2cli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniv2cli)
            Me.columnfp2cli = New Global.System.Data.DataColumn("fp2cli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp2cli)
            Me.columndf1cli = New Global.System.Data.DataColumn("df1cli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndf1cli)
            Me.columndf2cli = New Global.System.Data.DataColumn("df2cli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndf2cli)
            Me.columnfeicli = New Global.System.Data.DataColumn("feicli", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeicli)
            Me.columnfetcli = New Global.System.Data.DataColumn("fetcli", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfetcli)
            Me.columnfeccli = New Global.System.Data.DataColumn("feccli", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeccli)
            Me.columncfacli = New Global.System.Data.DataColumn("cfacli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfacli)
            Me.columncopcli = New Global.System.Data.DataColumn("copcli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopcli)
            Me.columnpfacli = New Global.System.Data.DataColumn("pfacli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfacli)
            Me.columncrecli = New Global.System.Data.DataColumn("crecli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrecli)
            Me.columnblocli = New Global.System.Data.DataColumn("blocli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblocli)
            Me.columnriecli = New Global.System.Data.DataColumn("riecli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnriecli)
            Me.columnctacli = New Global.System.Data.DataColumn("ctacli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctacli)
            Me.columnbuscli = New Global.System.Data.DataColumn("buscli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuscli)
            Me.columnblccli = New Global.System.Data.DataColumn("blccli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblccli)
            Me.columnfeacli = New Global.System.Data.DataColumn("feacli", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeacli)
            Me.columnfemcli = New Global.System.Data.DataColumn("femcli", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfemcli)
            Me.columnfebcli = New Global.System.Data.DataColumn("febcli", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfebcli)
            Me.columnreccli = New Global.System.Data.DataColumn("reccli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreccli)
            Me.columnfofcli = New Global.System.Data.DataColumn("fofcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfofcli)
            Me.columnrsfcli.MaxLength = 40
            Me.columnrcocli.MaxLength = 40
            Me.columnabrcli.MaxLength = 10
            Me.columndofcli.MaxLength = 40
            Me.columnpofcli.MaxLength = 30
            Me.columndopcli.MaxLength = 40
            Me.columnpopcli.MaxLength = 30
            Me.columnte1cli.MaxLength = 10
            Me.columnte2cli.MaxLength = 10
            Me.columnte3cli.MaxLength = 10
            Me.columnfaxcli.MaxLength = 10
            Me.columnnifcli.MaxLength = 12
            Me.columntipcli.MaxLength = 1
            Me.columndcocli.MaxLength = 2
            Me.columnpfacli.MaxLength = 1
            Me.columnctacli.MaxLength = 10
            Me.columnbuscli.MaxLength = 5
            Me.columnblccli.MaxLength = 1
            Me.columnreccli.MaxLength = 1
            Me.columnfofcli.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_cliRow() As gestion_cliRow
            Return CType(Me.NewRow,gestion_cliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_cliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_cliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_cliRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_cliRowChanged(Me, New gestion_cliRowChangeEvent(CType(e.Row,gestion_cliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_cliRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_cliRowChanging(Me, New gestion_cliRowChangeEvent(CType(e.Row,gestion_cliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_cliRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_cliRowDeleted(Me, New gestion_cliRowChangeEvent(CType(e.Row,gestion_cliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_cliRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_cliRowDeleting(Me, New gestion_cliRowChangeEvent(CType(e.Row,gestion_cliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_cliRow(ByVal row As gestion_cliRow)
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
            attribute2.FixedValue = "gestion_cliDataTable"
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
    Partial Public Class gestion_proDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodpro As Global.System.Data.DataColumn
        
        Private columnrsfpro As Global.System.Data.DataColumn
        
        Private columnrcopro As Global.System.Data.DataColumn
        
        Private columnabrpro As Global.System.Data.DataColumn
        
        Private columndompro As Global.System.Data.DataColumn
        
        Private columnpobpro As Global.System.Data.DataColumn
        
        Private columnprvpro As Global.System.Data.DataColumn
        
        Private columnte1pro As Global.System.Data.DataColumn
        
        Private columnte2pro As Global.System.Data.DataColumn
        
        Private columnte3pro As Global.System.Data.DataColumn
        
        Private columnfaxpro As Global.System.Data.DataColumn
        
        Private columnnifpro As Global.System.Data.DataColumn
        
        Private columnctapro As Global.System.Data.DataColumn
        
        Private columnblopro As Global.System.Data.DataColumn
        
        Private columnfeapro As Global.System.Data.DataColumn
        
        Private columnfempro As Global.System.Data.DataColumn
        
        Private columnfebpro As Global.System.Data.DataColumn
        
        Private columnbanpro As Global.System.Data.DataColumn
        
        Private columnfpapro As Global.System.Data.DataColumn
        
        Private columnparpro As Global.System.Data.DataColumn
        
        Private columnfevpro As Global.System.Data.DataColumn
        
        Private columnemapro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_pro"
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
        Public ReadOnly Property codproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rsfproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrsfpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcoproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcopro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abrproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabrpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property domproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndompro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pobproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpobpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prvproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprvpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property te1proColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnte1pro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property te2proColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnte2pro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property te3proColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnte3pro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaxpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nifproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnifpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctaproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctapro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bloproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblopro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feaproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeapro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property femproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfempro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property febproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfebpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property banproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbanpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fpaproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpapro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fevproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfevpro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emaproColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemapro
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_proRow
            Get
                Return CType(Me.Rows(index),gestion_proRow)
            End Get
        End Property
        
        Public Event gestion_proRowChanging As gestion_proRowChangeEventHandler
        
        Public Event gestion_proRowChanged As gestion_proRowChangeEventHandler
        
        Public Event gestion_proRowDeleting As gestion_proRowChangeEventHandler
        
        Public Event gestion_proRowDeleted As gestion_proRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_proRow(ByVal row As gestion_proRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_proRow( _
                    ByVal codpro As Integer,  _
                    ByVal rsfpro As String,  _
                    ByVal rcopro As String,  _
                    ByVal abrpro As String,  _
                    ByVal dompro As String,  _
                    ByVal pobpro As String,  _
                    ByVal prvpro As Short,  _
                    ByVal te1pro As String,  _
                    ByVal te2pro As String,  _
                    ByVal te3pro As String,  _
                    ByVal faxpro As String,  _
                    ByVal nifpro As String,  _
                    ByVal ctapro As String,  _
                    ByVal blopro As String,  _
                    ByVal feapro As Date,  _
                    ByVal fempro As Date,  _
                    ByVal febpro As Date,  _
                    ByVal banpro As Short,  _
                    ByVal fpapro As String,  _
                    ByVal parpro As String,  _
                    ByVal fevpro As Date,  _
                    ByVal emapro As String) As gestion_proRow
            Dim rowgestion_proRow As gestion_proRow = CType(Me.NewRow,gestion_proRow)
            Dim columnValuesArray() As Object = New Object() {codpro, rsfpro, rcopro, abrpro, dompro, pobpro, prvpro, te1pro, te2pro, te3pro, faxpro, nifpro, ctapro, blopro, feapro, fempro, febpro, banpro, fpapro, parpro, fevpro, emapro}
            rowgestion_proRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_proRow)
            Return rowgestion_proRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_proDataTable = CType(MyBase.Clone,gestion_proDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_proDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodpro = MyBase.Columns("codpro")
            Me.columnrsfpro = MyBase.Columns("rsfpro")
            Me.columnrcopro = MyBase.Columns("rcopro")
            Me.columnabrpro = MyBase.Columns("abrpro")
            Me.columndompro = MyBase.Columns("dompro")
            Me.columnpobpro = MyBase.Columns("pobpro")
            Me.columnprvpro = MyBase.Columns("prvpro")
            Me.columnte1pro = MyBase.Columns("te1pro")
            Me.columnte2pro = MyBase.Columns("te2pro")
            Me.columnte3pro = MyBase.Columns("te3pro")
            Me.columnfaxpro = MyBase.Columns("faxpro")
            Me.columnnifpro = MyBase.Columns("nifpro")
            Me.columnctapro = MyBase.Columns("ctapro")
            Me.columnblopro = MyBase.Columns("blopro")
            Me.columnfeapro = MyBase.Columns("feapro")
            Me.columnfempro = MyBase.Columns("fempro")
            Me.columnfebpro = MyBase.Columns("febpro")
            Me.columnbanpro = MyBase.Columns("banpro")
            Me.columnfpapro = MyBase.Columns("fpapro")
            Me.columnparpro = MyBase.Columns("parpro")
            Me.columnfevpro = MyBase.Columns("fevpro")
            Me.columnemapro = MyBase.Columns("emapro")
        End Sub
        
    End Class
    
End Class
