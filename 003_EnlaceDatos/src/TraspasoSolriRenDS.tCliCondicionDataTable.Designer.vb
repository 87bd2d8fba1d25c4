Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tClientesTarifasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TarifaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrden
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tClientesTarifasRow
            Get
                Return CType(Me.Rows(index),tClientesTarifasRow)
            End Get
        End Property
        
        Public Event tClientesTarifasRowChanging As tClientesTarifasRowChangeEventHandler
        
        Public Event tClientesTarifasRowChanged As tClientesTarifasRowChangeEventHandler
        
        Public Event tClientesTarifasRowDeleting As tClientesTarifasRowChangeEventHandler
        
        Public Event tClientesTarifasRowDeleted As tClientesTarifasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtClientesTarifasRow(ByVal row As tClientesTarifasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtClientesTarifasRow(ByVal ClienteID As Integer, ByVal GrupoID As Integer, ByVal CadenaID As Integer, ByVal TarifaID As Integer, ByVal Orden As Integer) As tClientesTarifasRow
            Dim rowtClientesTarifasRow As tClientesTarifasRow = CType(Me.NewRow,tClientesTarifasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClienteID, GrupoID, CadenaID, TarifaID, Orden}
            rowtClientesTarifasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtClientesTarifasRow)
            Return rowtClientesTarifasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDClientesTarifas(ByVal IDClientesTarifas As Integer) As tClientesTarifasRow
            Return CType(Me.Rows.Find(New Object() {IDClientesTarifas}),tClientesTarifasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tClientesTarifasDataTable = CType(MyBase.Clone,tClientesTarifasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tClientesTarifasDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDClientesTarifas = MyBase.Columns("IDClientesTarifas")
            Me.columnClienteID = MyBase.Columns("ClienteID")
            Me.columnGrupoID = MyBase.Columns("GrupoID")
            Me.columnCadenaID = MyBase.Columns("CadenaID")
            Me.columnTarifaID = MyBase.Columns("TarifaID")
            Me.columnOrden = MyBase.Columns("Orden")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDClientesTarifas = New Global.System.Data.DataColumn("IDClientesTarifas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDClientesTarifas)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteID)
            Me.columnGrupoID = New Global.System.Data.DataColumn("GrupoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupoID)
            Me.columnCadenaID = New Global.System.Data.DataColumn("CadenaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaID)
            Me.columnTarifaID = New Global.System.Data.DataColumn("TarifaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifaID)
            Me.columnOrden = New Global.System.Data.DataColumn("Orden", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrden)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDClientesTarifas}, true))
            Me.columnIDClientesTarifas.AutoIncrement = true
            Me.columnIDClientesTarifas.AllowDBNull = false
            Me.columnIDClientesTarifas.ReadOnly = true
            Me.columnIDClientesTarifas.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtClientesTarifasRow() As tClientesTarifasRow
            Return CType(Me.NewRow,tClientesTarifasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tClientesTarifasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tClientesTarifasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tClientesTarifasRowChangedEvent) Is Nothing) Then
                RaiseEvent tClientesTarifasRowChanged(Me, New tClientesTarifasRowChangeEvent(CType(e.Row,tClientesTarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tClientesTarifasRowChangingEvent) Is Nothing) Then
                RaiseEvent tClientesTarifasRowChanging(Me, New tClientesTarifasRowChangeEvent(CType(e.Row,tClientesTarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tClientesTarifasRowDeletedEvent) Is Nothing) Then
                RaiseEvent tClientesTarifasRowDeleted(Me, New tClientesTarifasRowChangeEvent(CType(e.Row,tClientesTarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tClientesTarifasRowDeletingEvent) Is Nothing) Then
                RaiseEvent tClientesTarifasRowDeleting(Me, New tClientesTarifasRowChangeEvent(CType(e.Row,tClientesTarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetClientesTarifasRow(ByVal row As tClientesTarifasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TraspasoSolriRenDS = New TraspasoSolriRenDS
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
            attribute2.FixedValue = "tClientesTarifasDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tCliCondicionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDCliCondicion As Global.System.Data.DataColumn
        
        Private columnCadenaID As Global.System.Data.DataColumn
        
        Private columnGrupoID As Global.System.Data.DataColumn
        
        Private columnClienteID As Global.System.Data.DataColumn
        
        Private columnFamiliaID As Global.System.Data.DataColumn
        
        Private columnSubFamiliaID As Global.System.Data.DataColumn
        
        Private columnArticuloID As Global.System.Data.DataColumn
        
        Private columnPrecioNeto As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnFechaInicio As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tCliCondicion"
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
        Public ReadOnly Property IDCliCondicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCliCondicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadenaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrupoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubFamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticuloIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticuloID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tCliCondicionRow
            Get
                Return CType(Me.Rows(index),tCliCondicionRow)
            End Get
        End Property
        
        Public Event tCliCondicionRowChanging As tCliCondicionRowChangeEventHandler
        
        Public Event tCliCondicionRowChanged As tCliCondicionRowChangeEventHandler
        
        Public Event tCliCondicionRowDeleting As tCliCondicionRowChangeEventHandler
        
        Public Event tCliCondicionRowDeleted As tCliCondicionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtCliCondicionRow(ByVal row As tCliCondicionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtCliCondicionRow(ByVal CadenaID As Integer, ByVal GrupoID As Integer, ByVal ClienteID As Integer, ByVal FamiliaID As Integer, ByVal SubFamiliaID As Integer, ByVal ArticuloID As Integer, ByVal PrecioNeto As Decimal, ByVal Descuento As Decimal, ByVal FechaInicio As Date, ByVal FechaFinal As Date) As tCliCondicionRow
            Dim rowtCliCondicionRow As tCliCondicionRow = CType(Me.NewRow,tCliCondicionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CadenaID, GrupoID, ClienteID, FamiliaID, SubFamiliaID, ArticuloID, PrecioNeto, Descuento, FechaInicio, FechaFinal}
            rowtCliCondicionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtCliCondicionRow)
            Return rowtCliCondicionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDCliCondicion(ByVal IDCliCondicion As Integer) As tCliCondicionRow
            Return CType(Me.Rows.Find(New Object() {IDCliCondicion}),tCliCondicionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tCliCondicionDataTable = CType(MyBase.Clone,tCliCondicionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tCliCondicionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDCliCondicion = MyBase.Columns("IDCliCondicion")
            Me.columnCadenaID = MyBase.Columns("CadenaID")
            Me.columnGrupoID = MyBase.Columns("GrupoID")
            Me.columnClienteID = MyBase.Columns("ClienteID")
            Me.columnFamiliaID = MyBase.Columns("FamiliaID")
            Me.columnSubFamiliaID = MyBase.Columns("SubFamiliaID")
            Me.columnArticuloID = MyBase.Columns("ArticuloID")
            Me.columnPrecioNeto = MyBase.Columns("PrecioNeto")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnFechaInicio = MyBase.Columns("FechaInicio")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDCliCondicion = New Global.System.Data.DataColumn("IDCliCondicion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliCondicion)
            Me.columnCadenaID = New Global.System.Data.DataColumn("CadenaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaID)
            Me.columnGrupoID = New Global.System.Data.DataColumn("GrupoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupoID)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteID)
            Me.columnFamiliaID = New Global.System.Data.DataColumn("FamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamiliaID)
            Me.columnSubFamiliaID = New Global.System.Data.DataColumn("SubFamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamiliaID)
            Me.columnArticuloID = New Global.System.Data.DataColumn("ArticuloID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloID)
            Me.columnPrecioNeto = New Global.System.Data.DataColumn("PrecioNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioNeto)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnFechaInicio = New Global.System.Data.DataColumn("FechaInicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicio)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCliCondicion}, true))
            Me.columnIDCliCondicion.AutoIncrement = true
            Me.columnIDCliCondicion.AllowDBNull = false
            Me.columnIDCliCondicion.ReadOnly = true
            Me.columnIDCliCondicion.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtCliCondicionRow() As tCliCondicionRow
            Return CType(Me.NewRow,tCliCondicionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tCliCondicionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tCliCondicionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tCliCondicionRowChangedEvent) Is Nothing) Then
                RaiseEvent tCliCondicionRowChanged(Me, New tCliCondicionRowChangeEvent(CType(e.Row,tCliCondicionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tCliCondicionRowChangingEvent) Is Nothing) Then
                RaiseEvent tCliCondicionRowChanging(Me, New tCliCondicionRowChangeEvent(CType(e.Row,tCliCondicionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tCliCondicionRowDeletedEvent) Is Nothing) Then
                RaiseEvent tCliCondicionRowDeleted(Me, New tCliCondicionRowChangeEvent(CType(e.Row,tCliCondicionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tCliCondicionRowDeletingEvent) Is Nothing) Then
                RaiseEvent tCliCondicionRowDeleting(Me, New tCliCondicionRowChangeEvent(CType(e.Row,tCliCondicionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetCliCondicionRow(ByVal row As tCliCondicionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
