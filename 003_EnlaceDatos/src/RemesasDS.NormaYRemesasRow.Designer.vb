Option Strict Off
Option Explicit On

Partial Public Class RemesasDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' The bank file formats a remittance can be written in. Norma34 has two variants, one for
    ''' payment by transfer order and one by cheque.
    ''' </summary>
    Public Enum Norma
        Norma19
        Norma34PorOrdenTransferencia
        Norma34PorCheque
        Norma58
    End Enum

    ''' <summary>
    ''' Record kinds for each format, grouped by the Norma suffix in their names. A record's kind
    ''' must come from the group of the format being written.
    ''' </summary>
    Private Enum TipoRegistroRemesa
        CabeceraPresentadorNorma19
        CabeceraAcreedorFechaNorma19
        IndividualAdeudoNorma19
        TotalAcreedorFechaNorma19
        TotalAcreedorNorma19
        TotalFicheroNorma19
        CabeceraOrdenanteNorma34
        CabeceraTransferenciaNorma34
        RegistroTransferenciaNorma34
        TotalTransferenciaNorma34
        TotalOrdenanteNorma34
        CabeceraPresentadorNorma58
        CabeceraOrdenanteNorma58
        IndividualObligatorioNorma58
        PrimeroOpcionalNorma58
        SegundoOpcionalNorma58
        TerceroOpcionalNorma58
        CuartoOpcionalNorma58
        QuintoOpcionalNorma58
        RegistroDomicilioNorma58
        TotalOrdenanteNorma58
        TotalGeneralNorma58
    End Enum

    ''' <summary>
    ''' One record of a remittance file. TipoRegistro says which kind of record the remaining fields
    ''' belong to.
    ''' </summary>
    Private Structure RegistroRemesa
        Dim TipoRegistro As TipoRegistroRemesa
        Dim TipoSujetoID As Integer
        Dim SujetoID As Integer
        Dim Fecha As Date
        Dim Importe As Decimal
        Dim IDEfecto As Integer
        Dim Concepto As String
    End Structure

    ''' <summary>
    ''' Handler signature shared by the row events of RemesasDataTable.
    ''' </summary>
    Public Delegate Sub RemesasRowChangeEventHandler(ByVal sender As Object, ByVal e As RemesasRowChangeEvent)

    Partial Public Class RemesasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRemesasRow(ByVal row As RemesasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRemesasRow( _
                    ByVal FechaCreacion As Date,  _
                    ByVal Enviada As Boolean,  _
                    ByVal BancoID As Integer,  _
                    ByVal FechaValor As Date,  _
                    ByVal TipoEfectoID As Integer,  _
                    ByVal FormaEfectoID As Integer,  _
                    ByVal TempBanco As String,  _
                    ByVal TempFormaEfecto As String,  _
                    ByVal TempTipoEfecto As String,  _
                    ByVal TempIDRemesa As Integer,  _
                    ByVal TempCtaBancaria As String,  _
                    ByVal TempImporte As Decimal,  _
                    ByVal TempNumEfectos As Integer) As RemesasRow
            Dim rowRemesasRow As RemesasRow = CType(Me.NewRow,RemesasRow)
            ' The order must match the column order in InitClass. Nothing in the first slot leaves
            ' IDRemesa untouched, so the auto-increment value stays, while the other slots fill
            ' FechaCreacion through TempNumEfectos.
            Dim columnValuesArray() As Object = New Object() {Nothing, FechaCreacion, Enviada, BancoID, FechaValor, TipoEfectoID, FormaEfectoID, TempBanco, TempFormaEfecto, TempTipoEfecto, TempIDRemesa, TempCtaBancaria, TempImporte, TempNumEfectos}
            rowRemesasRow.ItemArray = columnValuesArray
            ' Adding the row checks AllowDBNull, MaxLength and the unique key, so a bad value
            ' fails here rather than when the row is built.
            Me.Rows.Add(rowRemesasRow)
            Return rowRemesasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDRemesa(ByVal IDRemesa As Integer) As RemesasRow
            ' Returns Nothing when no row has that IDRemesa.
            Return CType(Me.Rows.Find(New Object() {IDRemesa}),RemesasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields each row, which can be cast to
            ' RemesasRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, so it is still a
            ' RemesasDataTable.
            Dim cln As RemesasDataTable = CType(MyBase.Clone,RemesasDataTable)
            ' The column fields must be rebound to the clone's own columns. Otherwise its
            ' accessors would read the original table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by Clone and Copy so copies keep the typed table class and its accessors.
            Return New RemesasDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so renaming a column without updating it here leaves
            ' that field as Nothing.
            Me.columnIDRemesa = MyBase.Columns("IDRemesa")
            Me.columnFechaCreacion = MyBase.Columns("FechaCreacion")
            Me.columnEnviada = MyBase.Columns("Enviada")
            Me.columnBancoID = MyBase.Columns("BancoID")
            Me.columnFechaValor = MyBase.Columns("FechaValor")
            Me.columnTipoEfectoID = MyBase.Columns("TipoEfectoID")
            Me.columnFormaEfectoID = MyBase.Columns("FormaEfectoID")
            Me.columnTempBanco = MyBase.Columns("TempBanco")
            Me.columnTempFormaEfecto = MyBase.Columns("TempFormaEfecto")
            Me.columnTempTipoEfecto = MyBase.Columns("TempTipoEfecto")
            Me.columnTempIDRemesa = MyBase.Columns("TempIDRemesa")
            Me.columnTempCtaBancaria = MyBase.Columns("TempCtaBancaria")
            Me.columnTempImporte = MyBase.Columns("TempImporte")
            Me.columnTempNumEfectos = MyBase.Columns("TempNumEfectos")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDRemesa = New Global.System.Data.DataColumn("IDRemesa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRemesa)
            Me.columnFechaCreacion = New Global.System.Data.DataColumn("FechaCreacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCreacion)
            Me.columnEnviada = New Global.System.Data.DataColumn("Enviada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviada)
            Me.columnBancoID = New Global.System.Data.DataColumn("BancoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoID)
            Me.columnFechaValor = New Global.System.Data.DataColumn("FechaValor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaValor)
            Me.columnTipoEfectoID = New Global.System.Data.DataColumn("TipoEfectoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEfectoID)
            Me.columnFormaEfectoID = New Global.System.Data.DataColumn("FormaEfectoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaEfectoID)
            Me.columnTempBanco = New Global.System.Data.DataColumn("TempBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempBanco)
            Me.columnTempFormaEfecto = New Global.System.Data.DataColumn("TempFormaEfecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaEfecto)
            Me.columnTempTipoEfecto = New Global.System.Data.DataColumn("TempTipoEfecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoEfecto)
            Me.columnTempIDRemesa = New Global.System.Data.DataColumn("TempIDRemesa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDRemesa)
            Me.columnTempCtaBancaria = New Global.System.Data.DataColumn("TempCtaBancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCtaBancaria)
            Me.columnTempImporte = New Global.System.Data.DataColumn("TempImporte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporte)
            Me.columnTempNumEfectos = New Global.System.Data.DataColumn("TempNumEfectos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNumEfectos)
            ' The final True makes IDRemesa the primary key. FindByIDRemesa depends on this
            ' because Rows.Find needs a primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDRemesa}, true))
            Me.columnIDRemesa.AutoIncrement = true
            ' Rows added locally get -1, -2, -3 and so on, which keeps their keys apart from any
            ' non-negative IDs loaded into the table.
            Me.columnIDRemesa.AutoIncrementSeed = -1
            Me.columnIDRemesa.AutoIncrementStep = -1
            Me.columnIDRemesa.AllowDBNull = false
            ' IDRemesa is meant to be assigned by the auto-increment, not edited through the
            ' IDRemesa setter.
            Me.columnIDRemesa.ReadOnly = true
            Me.columnIDRemesa.Unique = true
            ' The identifier and type columns and both dates reject DBNull. The display columns
            ' stay nullable, except TempFormaEfecto and TempTipoEfecto.
            Me.columnFechaCreacion.AllowDBNull = false
            Me.columnEnviada.AllowDBNull = false
            Me.columnBancoID.AllowDBNull = false
            Me.columnFechaValor.AllowDBNull = false
            Me.columnTipoEfectoID.AllowDBNull = false
            Me.columnFormaEfectoID.AllowDBNull = false
            ' TempBanco accepts DBNull and at most 150 characters.
            Me.columnTempBanco.MaxLength = 150
            Me.columnTempFormaEfecto.AllowDBNull = false
            ' TempFormaEfecto and TempTipoEfecto are required and capped at 50 characters each.
            Me.columnTempFormaEfecto.MaxLength = 50
            Me.columnTempTipoEfecto.AllowDBNull = false
            Me.columnTempTipoEfecto.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRemesasRow() As RemesasRow
            ' Returns a detached row. It joins the table only through AddRemesasRow, which is also
            ' when the column rules are checked.
            Return CType(Me.NewRow,RemesasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a RemesasRow, which the casts in NewRemesasRow and
            ' AddRemesasRow rely on.
            Return New RemesasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RemesasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handlers run first, so the typed event sees the row after the untyped
            ' RowChanged subscribers.
            RaiseEvent RemesasRowChanged(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RemesasRowChanging(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RemesasRowDeleted(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the row is marked deleted, so handlers can still read its current
            ' values.
            RaiseEvent RemesasRowDeleting(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRemesasRow(ByVal row As RemesasRow)
            ' Rows.Remove drops the row from the collection instead of marking it Deleted, so no
            ' deletion is recorded for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: any number of XML Schema elements, followed
        ''' by one required diffgram element, with the dataset namespace and table type name as
        ''' fixed attributes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As RemesasDS = New RemesasDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required, unlike the optional schema elements
            ' before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties this type to the RemesasDS schema added below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RemesasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adds the dataset schema only when the set holds no byte-identical schema under the
            ' same target namespace, so repeated calls do not register duplicates.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each candidate keeps bytes from a longer earlier
                        ' schema from padding the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal serialized length can be identical, so a length
                        ' mismatch skips the byte comparison. For example, 812 against 815 bytes
                        ' moves straight on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1. Because both
                            ' streams have the same length, reaching the end of s1 means every
                            ' byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already present, so the type is returned
                            ' without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RemesasRow
        Inherits Global.System.Data.DataRow
        
        Private tableRemesas As RemesasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached once, since a row built through NewRowFromBuilder always belongs
            ' to a RemesasDataTable.
            Me.tableRemesas = CType(Me.Table,RemesasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRemesa() As Integer
            Get
                Return CType(Me(Me.tableRemesas.IDRemesaColumn),Integer)
            End Get
            Set
                Me(Me.tableRemesas.IDRemesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaCreacion() As Date
            Get
                Return CType(Me(Me.tableRemesas.FechaCreacionColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas.FechaCreacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enviada() As Boolean
            Get
                Return CType(Me(Me.tableRemesas.EnviadaColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas.EnviadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoID() As Integer
            Get
                Return CType(Me(Me.tableRemesas.BancoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRemesas.BancoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaValor() As Date
            Get
                Return CType(Me(Me.tableRemesas.FechaValorColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas.FechaValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoEfectoID() As Integer
            Get
                Return CType(Me(Me.tableRemesas.TipoEfectoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRemesas.TipoEfectoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaEfectoID() As Integer
            Get
                Return CType(Me(Me.tableRemesas.FormaEfectoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRemesas.FormaEfectoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempBanco() As String
            Get
                Try 
                    ' Reading a DBNull value fails the String cast and becomes a
                    ' StrongTypingException. Call IsTempBancoNull first when the column may be
                    ' empty.
                    Return CType(Me(Me.tableRemesas.TempBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempBanco' de la tabla 'Remesas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas.TempBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFormaEfecto() As String
            Get
                ' This column rejects DBNull once the row is in the table, so the getter has no
                ' null guard.
                Return CType(Me(Me.tableRemesas.TempFormaEfectoColumn),String)
            End Get
            Set
                Me(Me.tableRemesas.TempFormaEfectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempTipoEfecto() As String
            Get
                Return CType(Me(Me.tableRemesas.TempTipoEfectoColumn),String)
            End Get
            Set
                Me(Me.tableRemesas.TempTipoEfectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDRemesa() As Integer
            Get
                Try 
                    ' Same rule as TempBanco: a DBNull value throws, so check IsTempIDRemesaNull
                    ' before reading.
                    Return CType(Me(Me.tableRemesas.TempIDRemesaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDRemesa' de la tabla 'Remesas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas.TempIDRemesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCtaBancaria() As String
            Get
                Try 
                    ' A DBNull account throws here, so check IsTempCtaBancariaNull first.
                    Return CType(Me(Me.tableRemesas.TempCtaBancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCtaBancaria' de la tabla 'Remesas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas.TempCtaBancariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempImporte() As Decimal
            Get
                Try 
                    ' A DBNull total throws rather than returning zero, so check IsTempImporteNull
                    ' first.
                    Return CType(Me(Me.tableRemesas.TempImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporte' de la tabla 'Remesas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas.TempImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempNumEfectos() As Integer
            Get
                Try 
                    ' A DBNull count throws rather than returning zero, so check
                    ' IsTempNumEfectosNull first.
                    Return CType(Me(Me.tableRemesas.TempNumEfectosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNumEfectos' de la tabla 'Remesas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas.TempNumEfectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempBancoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas.TempBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempBancoNull()
            ' After this call the TempBanco getter throws until a new value is assigned.
            Me(Me.tableRemesas.TempBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDRemesaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas.TempIDRemesaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDRemesaNull()
            ' After this call the TempIDRemesa getter throws until a value is assigned again.
            Me(Me.tableRemesas.TempIDRemesaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCtaBancariaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas.TempCtaBancariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCtaBancariaNull()
            Me(Me.tableRemesas.TempCtaBancariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas.TempImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteNull()
            ' After this call TempImporte reads as an exception, not as zero.
            Me(Me.tableRemesas.TempImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNumEfectosNull() As Boolean
            Return Me.IsNull(Me.tableRemesas.TempNumEfectosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNumEfectosNull()
            Me(Me.tableRemesas.TempNumEfectosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RemesasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event refers to. For a deletion this is the row being removed.
        ''' </summary>
        Private eventRow As RemesasRow
        
        ''' <summary>
        ''' Tells handlers whether the row was added, changed, deleted or otherwise acted on.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RemesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RemesasRow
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
