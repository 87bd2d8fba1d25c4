Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_ar2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnartar2 = MyBase.Columns("artar2")
            Me.columnalmar2 = MyBase.Columns("almar2")
            Me.columnfecar2 = MyBase.Columns("fecar2")
            Me.columncosar2 = MyBase.Columns("cosar2")
            Me.columnuanar2 = MyBase.Columns("uanar2")
            Me.columnpanar2 = MyBase.Columns("panar2")
            Me.columnuenar2 = MyBase.Columns("uenar2")
            Me.columnpenar2 = MyBase.Columns("penar2")
            Me.columnmonar2 = MyBase.Columns("monar2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnartar2 = New Global.System.Data.DataColumn("artar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartar2)
            Me.columnalmar2 = New Global.System.Data.DataColumn("almar2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalmar2)
            Me.columnfecar2 = New Global.System.Data.DataColumn("fecar2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecar2)
            Me.columncosar2 = New Global.System.Data.DataColumn("cosar2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncosar2)
            Me.columnuanar2 = New Global.System.Data.DataColumn("uanar2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuanar2)
            Me.columnpanar2 = New Global.System.Data.DataColumn("panar2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanar2)
            Me.columnuenar2 = New Global.System.Data.DataColumn("uenar2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuenar2)
            Me.columnpenar2 = New Global.System.Data.DataColumn("penar2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenar2)
            Me.columnmonar2 = New Global.System.Data.DataColumn("monar2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonar2)
            Me.columnartar2.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_ar2Row() As gestion_ar2Row
            Return CType(Me.NewRow,gestion_ar2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_ar2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_ar2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_ar2RowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_ar2RowChanged(Me, New gestion_ar2RowChangeEvent(CType(e.Row,gestion_ar2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_ar2RowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_ar2RowChanging(Me, New gestion_ar2RowChangeEvent(CType(e.Row,gestion_ar2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_ar2RowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_ar2RowDeleted(Me, New gestion_ar2RowChangeEvent(CType(e.Row,gestion_ar2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_ar2RowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_ar2RowDeleting(Me, New gestion_ar2RowChangeEvent(CType(e.Row,gestion_ar2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_ar2Row(ByVal row As gestion_ar2Row)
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
            attribute2.FixedValue = "gestion_ar2DataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gestion_zonRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_zon As gestion_zonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_zon = CType(Me.Table,gestion_zonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codzon() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_zon.codzonColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codzon' de la tabla 'gestion_zon' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_zon.codzonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deszon() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_zon.deszonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'deszon' de la tabla 'gestion_zon' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_zon.deszonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodzonNull() As Boolean
            Return Me.IsNull(Me.tablegestion_zon.codzonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodzonNull()
            Me(Me.tablegestion_zon.codzonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeszonNull() As Boolean
            Return Me.IsNull(Me.tablegestion_zon.deszonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeszonNull()
            Me(Me.tablegestion_zon.deszonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gestion_banRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_ban As gestion_banDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_ban = CType(Me.Table,gestion_banDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codban() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.codbanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.codbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desban() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.desbanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.desbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ageban() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.agebanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ageban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.agebanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pobban() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.pobbanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pobban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.pobbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prvban() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.prvbanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'prvban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.prvbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cbaban() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.cbabanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cbaban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.cbabanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cgaban() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.cgabanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cgaban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.cgabanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dcoban() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.dcobanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dcoban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.dcobanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccoban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.ccobanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ccoban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.ccobanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctaban() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.ctabanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctaban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.ctabanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctrban() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ban.ctrbanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctrban' de la tabla 'gestion_ban' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ban.ctrbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodbanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.codbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodbanNull()
            Me(Me.tablegestion_ban.codbanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesbanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.desbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesbanNull()
            Me(Me.tablegestion_ban.desbanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagebanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.agebanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagebanNull()
            Me(Me.tablegestion_ban.agebanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspobbanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.pobbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpobbanNull()
            Me(Me.tablegestion_ban.pobbanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprvbanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.prvbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprvbanNull()
            Me(Me.tablegestion_ban.prvbanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscbabanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.cbabanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcbabanNull()
            Me(Me.tablegestion_ban.cbabanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscgabanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.cgabanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcgabanNull()
            Me(Me.tablegestion_ban.cgabanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdcobanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.dcobanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdcobanNull()
            Me(Me.tablegestion_ban.dcobanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccobanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.ccobanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccobanNull()
            Me(Me.tablegestion_ban.ccobanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsctabanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.ctabanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetctabanNull()
            Me(Me.tablegestion_ban.ctabanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsctrbanNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ban.ctrbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetctrbanNull()
            Me(Me.tablegestion_ban.ctrbanColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gestion_divRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_div As gestion_divDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_div = CType(Me.Table,gestion_divDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coddiv() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_div.coddivColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'coddiv' de la tabla 'gestion_div' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_div.coddivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desdiv() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_div.desdivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desdiv' de la tabla 'gestion_div' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_div.desdivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comdiv() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_div.comdivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comdiv' de la tabla 'gestion_div' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_div.comdivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendiv() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_div.vendivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vendiv' de la tabla 'gestion_div' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_div.vendivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtcdiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_div.dtcdivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtcdiv' de la tabla 'gestion_div' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_div.dtcdivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtvdiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_div.dtvdivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtvdiv' de la tabla 'gestion_div' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_div.dtvdivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoddivNull() As Boolean
            Return Me.IsNull(Me.tablegestion_div.coddivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoddivNull()
            Me(Me.tablegestion_div.coddivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesdivNull() As Boolean
            Return Me.IsNull(Me.tablegestion_div.desdivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesdivNull()
            Me(Me.tablegestion_div.desdivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomdivNull() As Boolean
            Return Me.IsNull(Me.tablegestion_div.comdivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomdivNull()
            Me(Me.tablegestion_div.comdivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvendivNull() As Boolean
            Return Me.IsNull(Me.tablegestion_div.vendivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvendivNull()
            Me(Me.tablegestion_div.vendivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtcdivNull() As Boolean
            Return Me.IsNull(Me.tablegestion_div.dtcdivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtcdivNull()
            Me(Me.tablegestion_div.dtcdivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtvdivNull() As Boolean
            Return Me.IsNull(Me.tablegestion_div.dtvdivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtvdivNull()
            Me(Me.tablegestion_div.dtvdivColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
