Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_fpaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_fpaRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_fpaRowDeleting(Me, New gestion_fpaRowChangeEvent(CType(e.Row,gestion_fpaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_fpaRow(ByVal row As gestion_fpaRow)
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
            attribute2.FixedValue = "gestion_fpaDataTable"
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
    Partial Public Class gestion_cliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodcli As Global.System.Data.DataColumn
        
        Private columnrsfcli As Global.System.Data.DataColumn
        
        Private columnrcocli As Global.System.Data.DataColumn
        
        Private columnabrcli As Global.System.Data.DataColumn
        
        Private columndofcli As Global.System.Data.DataColumn
        
        Private columnpofcli As Global.System.Data.DataColumn
        
        Private columnprfcli As Global.System.Data.DataColumn
        
        Private columndopcli As Global.System.Data.DataColumn
        
        Private columnpopcli As Global.System.Data.DataColumn
        
        Private columnprpcli As Global.System.Data.DataColumn
        
        Private columnte1cli As Global.System.Data.DataColumn
        
        Private columnte2cli As Global.System.Data.DataColumn
        
        Private columnte3cli As Global.System.Data.DataColumn
        
        Private columnfaxcli As Global.System.Data.DataColumn
        
        Private columnnifcli As Global.System.Data.DataColumn
        
        Private columntipcli As Global.System.Data.DataColumn
        
        Private columnbdocli As Global.System.Data.DataColumn
        
        Private columncagcli As Global.System.Data.DataColumn
        
        Private columndcocli As Global.System.Data.DataColumn
        
        Private columnccbcli As Global.System.Data.DataColumn
        
        Private columnzoncli As Global.System.Data.DataColumn
        
        Private columnrutcli As Global.System.Data.DataColumn
        
        Private columnactcli As Global.System.Data.DataColumn
        
        Private columniv1cli As Global.System.Data.DataColumn
        
        Private columnfp1cli As Global.System.Data.DataColumn
        
        Private columniv2cli As Global.System.Data.DataColumn
        
        Private columnfp2cli As Global.System.Data.DataColumn
        
        Private columndf1cli As Global.System.Data.DataColumn
        
        Private columndf2cli As Global.System.Data.DataColumn
        
        Private columnfeicli As Global.System.Data.DataColumn
        
        Private columnfetcli As Global.System.Data.DataColumn
        
        Private columnfeccli As Global.System.Data.DataColumn
        
        Private columncfacli As Global.System.Data.DataColumn
        
        Private columncopcli As Global.System.Data.DataColumn
        
        Private columnpfacli As Global.System.Data.DataColumn
        
        Private columncrecli As Global.System.Data.DataColumn
        
        Private columnblocli As Global.System.Data.DataColumn
        
        Private columnriecli As Global.System.Data.DataColumn
        
        Private columnctacli As Global.System.Data.DataColumn
        
        Private columnbuscli As Global.System.Data.DataColumn
        
        Private columnblccli As Global.System.Data.DataColumn
        
        Private columnfeacli As Global.System.Data.DataColumn
        
        Private columnfemcli As Global.System.Data.DataColumn
        
        Private columnfebcli As Global.System.Data.DataColumn
        
        Private columnreccli As Global.System.Data.DataColumn
        
        Private columnfofcli As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_cli"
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
        Public ReadOnly Property codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rsfcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrsfcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcocliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcocli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abrcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabrcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dofcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndofcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pofcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpofcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prfcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprfcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dopcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndopcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property popcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpopcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prpcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprpcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property te1cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnte1cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property te2cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnte2cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property te3cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnte3cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaxcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nifcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnifcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bdocliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbdocli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cagcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncagcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dcocliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndcocli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ccbcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccbcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zoncliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzoncli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rutcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property actcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iv1cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniv1cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fp1cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp1cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iv2cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniv2cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fp2cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp2cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property df1cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndf1cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property df2cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndf2cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feicliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeicli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fetcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfetcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feccliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeccli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cfacliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfacli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncopcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pfacliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfacli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property crecliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrecli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property blocliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblocli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property riecliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnriecli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctacliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctacli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property buscliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuscli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property blccliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblccli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feacliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeacli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property femcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfemcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property febcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfebcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reccliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreccli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fofcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfofcli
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_cliRow
            Get
                Return CType(Me.Rows(index),gestion_cliRow)
            End Get
        End Property
        
        Public Event gestion_cliRowChanging As gestion_cliRowChangeEventHandler
        
        Public Event gestion_cliRowChanged As gestion_cliRowChangeEventHandler
        
        Public Event gestion_cliRowDeleting As gestion_cliRowChangeEventHandler
        
        Public Event gestion_cliRowDeleted As gestion_cliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_cliRow(ByVal row As gestion_cliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_cliRow( _
                    ByVal codcli As Integer,  _
                    ByVal rsfcli As String,  _
                    ByVal rcocli As String,  _
                    ByVal abrcli As String,  _
                    ByVal dofcli As String,  _
                    ByVal pofcli As String,  _
                    ByVal prfcli As Short,  _
                    ByVal dopcli As String,  _
                    ByVal popcli As String,  _
                    ByVal prpcli As Short,  _
                    ByVal te1cli As String,  _
                    ByVal te2cli As String,  _
                    ByVal te3cli As String,  _
                    ByVal faxcli As String,  _
                    ByVal nifcli As String,  _
                    ByVal tipcli As String,  _
                    ByVal bdocli As Short,  _
                    ByVal cagcli As Short,  _
                    ByVal dcocli As String,  _
                    ByVal ccbcli As Decimal,  _
                    ByVal zoncli As Short,  _
                    ByVal rutcli As Short,  _
                    ByVal actcli As Short,  _
                    ByVal iv1cli As Short,  _
                    ByVal fp1cli As Short,  _
                    ByVal iv2cli As Short,  _
                    ByVal fp2cli As Short,  _
                    ByVal df1cli As Short,  _
                    ByVal df2cli As Short,  _
                    ByVal feicli As Date,  _
                    ByVal fetcli As Date,  _
                    ByVal feccli As Date,  _
                    ByVal cfacli As Integer,  _
                    ByVal copcli As Short,  _
                    ByVal pfacli As String,  _
                    ByVal crecli As Integer,  _
                    ByVal blocli As Short,  _
                    ByVal riecli As Integer,  _
                    ByVal ctacli As String,  _
                    ByVal buscli As String,  _
                    ByVal blccli As String,  _
                    ByVal feacli As Date,  _
                    ByVal femcli As Date,  _
                    ByVal febcli As Date,  _
                    ByVal reccli As String,  _
                    ByVal fofcli As String) As gestion_cliRow
            Dim rowgestion_cliRow As gestion_cliRow = CType(Me.NewRow,gestion_cliRow)
            Dim columnValuesArray() As Object = New Object() {codcli, rsfcli, rcocli, abrcli, dofcli, pofcli, prfcli, dopcli, popcli, prpcli, te1cli, te2cli, te3cli, faxcli, nifcli, tipcli, bdocli, cagcli, dcocli, ccbcli, zoncli, rutcli, actcli, iv1cli, fp1cli, iv2cli, fp2cli, df1cli, df2cli, feicli, fetcli, feccli, cfacli, copcli, pfacli, crecli, blocli, riecli, ctacli, buscli, blccli, feacli, femcli, febcli, reccli, fofcli}
            rowgestion_cliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_cliRow)
            Return rowgestion_cliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_cliDataTable = CType(MyBase.Clone,gestion_cliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_cliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodcli = MyBase.Columns("codcli")
            Me.columnrsfcli = MyBase.Columns("rsfcli")
            Me.columnrcocli = MyBase.Columns("rcocli")
            Me.columnabrcli = MyBase.Columns("abrcli")
            Me.columndofcli = MyBase.Columns("dofcli")
            Me.columnpofcli = MyBase.Columns("pofcli")
            Me.columnprfcli = MyBase.Columns("prfcli")
            Me.columndopcli = MyBase.Columns("dopcli")
            Me.columnpopcli = MyBase.Columns("popcli")
            Me.columnprpcli = MyBase.Columns("prpcli")
            Me.columnte1cli = MyBase.Columns("te1cli")
            Me.columnte2cli = MyBase.Columns("te2cli")
            Me.columnte3cli = MyBase.Columns("te3cli")
            Me.columnfaxcli = MyBase.Columns("faxcli")
            Me.columnnifcli = MyBase.Columns("nifcli")
            Me.columntipcli = MyBase.Columns("tipcli")
            Me.columnbdocli = MyBase.Columns("bdocli")
            Me.columncagcli = MyBase.Columns("cagcli")
            Me.columndcocli = MyBase.Columns("dcocli")
            Me.columnccbcli = MyBase.Columns("ccbcli")
            Me.columnzoncli = MyBase.Columns("zoncli")
            Me.columnrutcli = MyBase.Columns("rutcli")
            Me.columnactcli = MyBase.Columns("actcli")
            Me.columniv1cli = MyBase.Columns("iv1cli")
            Me.columnfp1cli = MyBase.Columns("fp1cli")
            Me.columniv2cli = MyBase.Columns("iv2cli")
            Me.columnfp2cli = MyBase.Columns("fp2cli")
            Me.columndf1cli = MyBase.Columns("df1cli")
            Me.columndf2cli = MyBase.Columns("df2cli")
            Me.columnfeicli = MyBase.Columns("feicli")
            Me.columnfetcli = MyBase.Columns("fetcli")
            Me.columnfeccli = MyBase.Columns("feccli")
            Me.columncfacli = MyBase.Columns("cfacli")
            Me.columncopcli = MyBase.Columns("copcli")
            Me.columnpfacli = MyBase.Columns("pfacli")
            Me.columncrecli = MyBase.Columns("crecli")
            Me.columnblocli = MyBase.Columns("blocli")
            Me.columnriecli = MyBase.Columns("riecli")
            Me.columnctacli = MyBase.Columns("ctacli")
            Me.columnbuscli = MyBase.Columns("buscli")
            Me.columnblccli = MyBase.Columns("blccli")
            Me.columnfeacli = MyBase.Columns("feacli")
            Me.columnfemcli = MyBase.Columns("femcli")
            Me.columnfebcli = MyBase.Columns("febcli")
            Me.columnreccli = MyBase.Columns("reccli")
            Me.columnfofcli = MyBase.Columns("fofcli")
        End Sub
        
    End Class
    
End Class
