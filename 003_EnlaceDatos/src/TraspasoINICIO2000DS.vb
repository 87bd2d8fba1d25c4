' Extends a typed DataSet with private helpers that turn raw values into usable forms: an invoice
' code starting with "FC" built from year, series and number; the customer found on matching rows
' of gestion_lin; and text whose substitute characters become Ñ/ñ, º and ª. Each helper rethrows
' any exception to its caller. Two typed tables follow, gestion_zonDataTable and
' gestion_banDataTable. Each creates its columns once in InitClass, rebinds its column fields by
' name in InitVars after cloning or deserialization, and routes every new row through
' NewRowFromBuilder so rows are always the typed row class. Option Strict Off is what lets the
' helpers concatenate IIf's Object result and assign a plain DataRow to a typed row variable
' without explicit casts.
Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds a fixed-width code from three numbers: "FC", the last two digits of a four-digit
    ''' year, the series padded to two digits, and the number padded to seven digits.
    ''' </summary>
    Private Function DameNumFacturaComprasI2000(ByVal Año As Integer, ByVal Serie As Integer, ByVal Fac As Integer) As String
        Try
            ' Example: Año 2007, Serie 3, Fac 45 gives "FC" & "07" & "03" & "0000045" =
            ' "FC07030000045". The series is padded only when it has one digit, so 12 stays "12".
            ' The zero prefix is the first (7 - digits of Fac) characters of "0000000". A Fac with
            ' more than seven digits makes that length negative and Substring throws. So does a
            ' year shorter than four characters.
            Return "FC" & Año.ToString.Substring(2, 2) & IIf(Serie.ToString.Length = 1, "0" & Serie, Serie) & "0000000".Substring(0, "0000000".Length - Fac.ToString.Length) & Fac.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Finds the customer on the rows of gestion_lin that match the given year, series and number
    ''' with adolin equal to 'T'. It returns that row's clilin, or -1 when that column is null.
    ''' </summary>
    Private Function DameClientePorLineas(ByVal Año As Integer, ByVal Serie As Integer, ByVal Num As Integer) As Integer
        Try
            Dim vFilasLin() As System.Data.DataRow
            ' The series is compared as quoted text, so Serie 3 matches aselin '3' and not '03'.
            ' Sorting by clilin descending makes the first element the row with the highest
            ' clilin.
            vFilasLin = gestion_lin.Select("adolin='T' AND aanlin=" & Año & " AND aselin='" & Serie & "' AND anrlin=" & Num, "clilin DESC")
            ' When no row matches, this branch is skipped and the function ends without a Return.
            ' The caller then receives 0, the Integer default, which is distinct from the -1 used
            ' for a null customer.
            If vFilasLin.Length > 0 Then
                Dim vFilLin As TraspasoINICIO2000DS.gestion_linRow
                vFilLin = vFilasLin(0)
                ' Reading clilin while it is null would throw, so the null check comes first and
                ' maps that case to -1.
                If vFilLin.IsclilinNull Then Return -1 Else Return vFilLin.clilin
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Replaces substitute characters with their intended letters and trims the result. For ¤ and ¥
    ''' it chooses between Ñ and ñ based on the case of the whole string.
    ''' </summary>
    Private Function EliminaCaractRaros(ByVal Texto As String) As String
        Try
            Dim vTexto As String
            ' These two replacements do not depend on case, so they run before the case test.
            vTexto = Texto.Replace("§", "º").Replace("¦", "ª")
            ' A string counts as uppercase only if upper-casing it changes nothing. "ESPA¤A"
            ' becomes "ESPAÑA", while "Espa¤a" or mixed text such as "Espa¤A" gets the lowercase
            ' ñ. Letterless text such as "¤12" is unchanged by ToUpper, so it gets Ñ.
            If vTexto.ToUpper = vTexto Then
                vTexto = vTexto.Replace("¤", "Ñ").Replace("¥", "Ñ")
            Else
                vTexto = vTexto.Replace("¤", "ñ").Replace("¥", "ñ")
            End If

            ' Trim removes leading and trailing spaces from the converted text. A Nothing Texto
            ' fails earlier, at the first Replace call.
            Return Trim(vTexto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class gestion_zonDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass when the table is built and re-set by InitVars
        ''' after cloning or deserialization. The typed column properties and rows depend on them.
        ''' </summary>
        Private columncodzon As Global.System.Data.DataColumn
        
        Private columndeszon As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named gestion_zon. InitClass sits between BeginInit and EndInit so
        ''' the column setup is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_zon"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table, never its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the source's
        ''' DataSet, so the source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data, and InitVars then points
        ''' the fields at them. Without this, the column properties would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codzonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodzon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deszonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeszon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at the given position already cast to the typed row. An out-of-range
        ''' index throws from the underlying row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_zonRow
            Get
                Return CType(Me.Rows(index),gestion_zonRow)
            End Get
        End Property
        
        Public Event gestion_zonRowChanging As gestion_zonRowChangeEventHandler
        
        Public Event gestion_zonRowChanged As gestion_zonRowChangeEventHandler
        
        Public Event gestion_zonRowDeleting As gestion_zonRowChangeEventHandler
        
        Public Event gestion_zonRowDeleted As gestion_zonRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example through Newgestion_zonRow,
        ''' before it can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_zonRow(ByVal row As gestion_zonRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. It returns the row so the caller can keep
        ''' working with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_zonRow(ByVal codzon As Short, ByVal deszon As String) As gestion_zonRow
            Dim rowgestion_zonRow As gestion_zonRow = CType(Me.NewRow,gestion_zonRow)
            ' The array order must match the column order set in InitClass (codzon, then deszon).
            ' A deszon longer than 30 characters is rejected when the row is added.
            Dim columnValuesArray() As Object = New Object() {codzon, deszon}
            rowgestion_zonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_zonRow)
            Return rowgestion_zonRow
        End Function
        
        ''' <summary>
        ''' Enumerates the rows themselves, so a For Each over the table yields gestion_zonRow
        ''' objects as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone produces a new table through CreateInstance. InitVars then rebinds the
        ''' clone's fields to its own columns by name, so they do not stay pointed elsewhere or
        ''' remain Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_zonDataTable = CType(MyBase.Clone,gestion_zonDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base DataTable operations that build a new table produce this typed class instead
        ''' of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_zonDataTable
        End Function
        
        ''' <summary>
        ''' Looks columns up by name. A column missing from the collection leaves its field as
        ''' Nothing instead of failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodzon = MyBase.Columns("codzon")
            Me.columndeszon = MyBase.Columns("deszon")
        End Sub
        
        ''' <summary>
        ''' Defines the table's schema: codzon as Short and deszon as String. Column order here is
        ''' the order Addgestion_zonRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodzon = New Global.System.Data.DataColumn("codzon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodzon)
            Me.columndeszon = New Global.System.Data.DataColumn("deszon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeszon)
            Me.columndeszon.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' NewRow calls NewRowFromBuilder below, so the cast to the typed row always succeeds for
        ''' rows created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_zonRow() As gestion_zonRow
            Return CType(Me.NewRow,gestion_zonRow)
        End Function
        
        ''' <summary>
        ''' This is where every row of the table becomes a gestion_zonRow. Item and the typed events
        ''' cast rows on that assumption.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_zonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_zonRow)
        End Function
        
        ''' <summary>
        ''' Each row notification first runs the base handling, which raises the plain DataTable
        ''' events. The typed event is raised only if something has subscribed to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The compiler-generated backing field for the event is Nothing when no handler is
            ' attached, so no event-args object is created in that case.
            If (Not (Me.gestion_zonRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_zonRowChanged(Me, New gestion_zonRowChangeEvent(CType(e.Row,gestion_zonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_zonRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_zonRowChanging(Me, New gestion_zonRowChangeEvent(CType(e.Row,gestion_zonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_zonRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_zonRowDeleted(Me, New gestion_zonRowChangeEvent(CType(e.Row,gestion_zonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_zonRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_zonRowDeleting(Me, New gestion_zonRowChangeEvent(CType(e.Row,gestion_zonRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Remove takes the row out of the collection directly. It does not mark it deleted for a
        ''' later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_zonRow(ByVal row As gestion_zonRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own. It describes
        ''' the content as an optional XSD schema followed by a diffgram, and registers the
        ''' DataSet's schema in xs at most once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TraspasoINICIO2000DS = New TraspasoINICIO2000DS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' First particle: any number of elements from the XML Schema namespace, from zero up.
            ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' Second particle: at least one element from the diffgram namespace. Lax processing
            ' validates content only where a matching schema is known.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed attributes carry the DataSet's namespace and the table class name. They
            ' are read from a fresh TraspasoINICIO2000DS instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "gestion_zonDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for the same target namespace, each one is compared with
            ' the DataSet schema before a second copy is added.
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
                        ' Schemas of different serialized length cannot be equal, so the byte
                        ' comparison runs only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. The loop body is empty because the condition
                            ' itself does the reading.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the identical
                            ' schema is already registered and the type is returned without adding
                            ' anything.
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
            ' Reached when no identical schema was found, including when the namespace was absent
            ' from xs.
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
    Partial Public Class gestion_banDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' One field per column, set in InitClass and rebound in InitVars as in
        ''' gestion_zonDataTable. There are eleven columns in the order InitClass adds them.
        ''' </summary>
        Private columncodban As Global.System.Data.DataColumn
        
        Private columndesban As Global.System.Data.DataColumn
        
        Private columnageban As Global.System.Data.DataColumn
        
        Private columnpobban As Global.System.Data.DataColumn
        
        Private columnprvban As Global.System.Data.DataColumn
        
        Private columncbaban As Global.System.Data.DataColumn
        
        Private columncgaban As Global.System.Data.DataColumn
        
        Private columndcoban As Global.System.Data.DataColumn
        
        Private columnccoban As Global.System.Data.DataColumn
        
        Private columnctaban As Global.System.Data.DataColumn
        
        Private columnctrban As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named gestion_ban with its eleven columns, using the same
        ''' Begin/Init/End sequence as the other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "gestion_ban"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only where they differ from the source table's DataSet. No
        ''' columns or rows are copied, and the source must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' After the base restores serialized columns, InitVars reconnects the eleven fields to
        ''' them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agebanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnageban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pobbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpobban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prvbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprvban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cbabanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncbaban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cgabanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncgaban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dcobanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndcoban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ccobanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccoban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctabanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctaban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctrbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctrban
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_banRow
            Get
                Return CType(Me.Rows(index),gestion_banRow)
            End Get
        End Property
        
        Public Event gestion_banRowChanging As gestion_banRowChangeEventHandler
        
        Public Event gestion_banRowChanged As gestion_banRowChangeEventHandler
        
        Public Event gestion_banRowDeleting As gestion_banRowChangeEventHandler
        
        Public Event gestion_banRowDeleted As gestion_banRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgestion_banRow(ByVal row As gestion_banRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameter order is also the ItemArray order, so it must follow InitClass. codban,
        ''' prvban, cbaban and cgaban are Short, and ccoban is Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgestion_banRow(ByVal codban As Short, ByVal desban As String, ByVal ageban As String, ByVal pobban As String, ByVal prvban As Short, ByVal cbaban As Short, ByVal cgaban As Short, ByVal dcoban As String, ByVal ccoban As Decimal, ByVal ctaban As String, ByVal ctrban As String) As gestion_banRow
            Dim rowgestion_banRow As gestion_banRow = CType(Me.NewRow,gestion_banRow)
            ' Length limits apply when the row is added: desban, ageban and pobban at most 30
            ' characters, dcoban at most 2, ctaban and ctrban at most 10.
            Dim columnValuesArray() As Object = New Object() {codban, desban, ageban, pobban, prvban, cbaban, cgaban, dcoban, ccoban, ctaban, ctrban}
            rowgestion_banRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_banRow)
            Return rowgestion_banRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' As in the other table, InitVars after the base clone makes the clone's column fields
        ''' refer to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gestion_banDataTable = CType(MyBase.Clone,gestion_banDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gestion_banDataTable
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name, so renaming a column in InitClass without changing it
        ''' here leaves that field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodban = MyBase.Columns("codban")
            Me.columndesban = MyBase.Columns("desban")
            Me.columnageban = MyBase.Columns("ageban")
            Me.columnpobban = MyBase.Columns("pobban")
            Me.columnprvban = MyBase.Columns("prvban")
            Me.columncbaban = MyBase.Columns("cbaban")
            Me.columncgaban = MyBase.Columns("cgaban")
            Me.columndcoban = MyBase.Columns("dcoban")
            Me.columnccoban = MyBase.Columns("ccoban")
            Me.columnctaban = MyBase.Columns("ctaban")
            Me.columnctrban = MyBase.Columns("ctrban")
        End Sub
        
        ''' <summary>
        ''' Column types: four Short, one Decimal (ccoban), the rest String. The MaxLength limits
        ''' are set after all columns are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodban = New Global.System.Data.DataColumn("codban", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodban)
            Me.columndesban = New Global.System.Data.DataColumn("desban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesban)
            Me.columnageban = New Global.System.Data.DataColumn("ageban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnageban)
            Me.columnpobban = New Global.System.Data.DataColumn("pobban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpobban)
            Me.columnprvban = New Global.System.Data.DataColumn("prvban", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprvban)
            Me.columncbaban = New Global.System.Data.DataColumn("cbaban", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncbaban)
            Me.columncgaban = New Global.System.Data.DataColumn("cgaban", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncgaban)
            Me.columndcoban = New Global.System.Data.DataColumn("dcoban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndcoban)
            Me.columnccoban = New Global.System.Data.DataColumn("ccoban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccoban)
            Me.columnctaban = New Global.System.Data.DataColumn("ctaban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctaban)
            Me.columnctrban = New Global.System.Data.DataColumn("ctrban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctrban)
            Me.columndesban.MaxLength = 30
            Me.columnageban.MaxLength = 30
            Me.columnpobban.MaxLength = 30
            ' dcoban accepts at most two characters. Longer values raise an error on assignment or
            ' add, without being truncated.
            Me.columndcoban.MaxLength = 2
            Me.columnctaban.MaxLength = 10
            Me.columnctrban.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgestion_banRow() As gestion_banRow
            Return CType(Me.NewRow,gestion_banRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gestion_banRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gestion_banRow)
        End Function
        
        ''' <summary>
        ''' The typed event follows the base notification and is raised only when a handler is
        ''' attached. The other three row notifications work the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_banRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_banRowChanged(Me, New gestion_banRowChangeEvent(CType(e.Row,gestion_banRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_banRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_banRowChanging(Me, New gestion_banRowChangeEvent(CType(e.Row,gestion_banRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_banRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_banRowDeleted(Me, New gestion_banRowChangeEvent(CType(e.Row,gestion_banRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_banRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_banRowDeleting(Me, New gestion_banRowChangeEvent(CType(e.Row,gestion_banRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright rather than marking it deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegestion_banRow(ByVal row As gestion_banRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
