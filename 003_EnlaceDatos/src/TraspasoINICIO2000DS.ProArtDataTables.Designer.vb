Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits DataSet
    Partial Public Class gestion_proDataTable
        Inherits DataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' codpro is an Integer, while prvpro and banpro are Short. A value outside -32768 to
            ' 32767 cannot be stored in those two columns.
            Me.columncodpro = New DataColumn("codpro", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpro)
            Me.columnrsfpro = New DataColumn("rsfpro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrsfpro)
            Me.columnrcopro = New DataColumn("rcopro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcopro)
            Me.columnabrpro = New DataColumn("abrpro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabrpro)
            Me.columndompro = New DataColumn("dompro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndompro)
            Me.columnpobpro = New DataColumn("pobpro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpobpro)
            Me.columnprvpro = New DataColumn("prvpro", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprvpro)
            Me.columnte1pro = New DataColumn("te1pro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnte1pro)
            Me.columnte2pro = New DataColumn("te2pro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnte2pro)
            Me.columnte3pro = New DataColumn("te3pro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnte3pro)
            Me.columnfaxpro = New DataColumn("faxpro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaxpro)
            Me.columnnifpro = New DataColumn("nifpro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnifpro)
            Me.columnctapro = New DataColumn("ctapro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctapro)
            Me.columnblopro = New DataColumn("blopro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblopro)
            Me.columnfeapro = New DataColumn("feapro", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeapro)
            Me.columnfempro = New DataColumn("fempro", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfempro)
            Me.columnfebpro = New DataColumn("febpro", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfebpro)
            Me.columnbanpro = New DataColumn("banpro", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbanpro)
            Me.columnfpapro = New DataColumn("fpapro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpapro)
            Me.columnparpro = New DataColumn("parpro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparpro)
            Me.columnfevpro = New DataColumn("fevpro", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfevpro)
            Me.columnemapro = New DataColumn("emapro", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemapro)
            ' Only string columns get a MaxLength, and values longer than it are rejected when
            ' set. For example, rsfpro takes at most 40 characters, while blopro and fpapro take a
            ' single character.
            Me.columnrsfpro.MaxLength = 40
            Me.columnrcopro.MaxLength = 40
            Me.columnabrpro.MaxLength = 10
            Me.columndompro.MaxLength = 40
            Me.columnpobpro.MaxLength = 30
            Me.columnte1pro.MaxLength = 10
            Me.columnte2pro.MaxLength = 10
            Me.columnte3pro.MaxLength = 10
            Me.columnfaxpro.MaxLength = 10
            Me.columnnifpro.MaxLength = 12
            Me.columnctapro.MaxLength = 10
            Me.columnblopro.MaxLength = 1
            Me.columnfpapro.MaxLength = 1
            Me.columnparpro.MaxLength = 10
            Me.columnemapro.MaxLength = 20
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newgestion_proRow() As gestion_proRow
            Return CType(Me.NewRow, gestion_proRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes NewRow build typed rows. The casts to gestion_proRow in
            ' Newgestion_proRow and in the row events rely on it.
            Return New gestion_proRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(gestion_proRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable row events fire before the typed
            ' event. The typed event is raised only when a handler is attached, because its
            ' backing field is Nothing otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.gestion_proRowChangedEvent) Is Nothing) Then
                RaiseEvent gestion_proRowChanged(Me, New gestion_proRowChangeEvent(CType(e.Row, gestion_proRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' This follows the same order as OnRowChanged. An exception thrown by a handler of the
            ' typed Changing event stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.gestion_proRowChangingEvent) Is Nothing) Then
                RaiseEvent gestion_proRowChanging(Me, New gestion_proRowChangeEvent(CType(e.Row, gestion_proRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.gestion_proRowDeletedEvent) Is Nothing) Then
                RaiseEvent gestion_proRowDeleted(Me, New gestion_proRowChangeEvent(CType(e.Row, gestion_proRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.gestion_proRowDeletingEvent) Is Nothing) Then
                RaiseEvent gestion_proRowDeleting(Me, New gestion_proRowChangeEvent(CType(e.Row, gestion_proRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removegestion_proRow(ByVal row As gestion_proRow)
            ' Rows.Remove takes the row out at once, without leaving a Deleted row behind for
            ' later change tracking.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and serializable
            ' schema. Nothing is added to it.
            Dim ds As TraspasoINICIO2000DS = New TraspasoINICIO2000DS()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard lets zero or more elements in the XML Schema namespace appear.
            ' Lax processing means they are validated only when a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires the diffgram element, so serialized table content must
            ' carry at least one. MaxOccurs keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the serialized table to the dataset's namespace.
            ' A reader whose value differs will not match this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This string must stay equal to the class name so that a reader can map the XML back
            ' to this table type.
            attribute2.FixedValue = "gestion_proDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema for the same target namespace may already be in the set. Adding an
            ' identical one again would make the set hold duplicates, so each existing schema is
            ' compared byte for byte before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema, so it is emptied first.
                        ' Otherwise each new write would append to the previous schema's bytes and
                        ' the lengths would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte loop
                        ' only runs on equal lengths. This also keeps the loop from reading past
                        ' the end of s2.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Both streams advance one byte per step and stop at the first
                            ' differing byte. Reaching the end of s1 therefore means every byte
                            ' matched, and the schema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The streams are closed on every exit path, including the early Return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' This runs when no schema for the namespace exists or none matched byte for byte. Two
            ' different schemas sharing one target namespace therefore both end up in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class gestion_artDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields are set by InitClass for a new table, or by InitVars after deserialization
        ''' and cloning.
        ''' </summary>
        Private columncodart As DataColumn
        Private columndesart As DataColumn
        Private columnabrart As DataColumn
        Private columnbarart As DataColumn
        Private columncprart As DataColumn
        Private columnintart As DataColumn
        Private columnvozart As DataColumn
        Private columnproart As DataColumn
        Private columnexiart As DataColumn
        Private columnfecart As DataColumn
        Private columnfemart As DataColumn
        Private columnfebart As DataColumn
        Private columnfucart As DataColumn
        Private columnfuvart As DataColumn
        Private columnivaart As DataColumn
        Private columndivart As DataColumn
        Private columngruart As DataColumn
        Private columnfamart As DataColumn
        Private columntiaart As DataColumn
        Private columnbloart As DataColumn
        Private columnalmart As DataColumn
        Private columnfioart As DataColumn
        Private columnftoart As DataColumn
        Private columntarart As DataColumn
        Private columnexmart As DataColumn
        Private columnfabart As DataColumn
        Private columnagrart As DataColumn
        Private columncadart As DataColumn
        Private columnperart As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "gestion_art"
            ' BeginInit and EndInit bracket InitClass so that the columns are set up in one
            ' initialization pass.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' The parameter table must belong to a DataSet, since its properties are compared with
            ' the DataSet's. A value is copied only where it differs, so the new table keeps
            ' inheriting CaseSensitive from its DataSet otherwise.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two equal cultures held in different
            ' objects count as the same and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs, so it stays inherited from the DataSet
            ' otherwise. Prefix and MinimumCapacity below are always copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitClass is
            ' therefore not called, since it would add the columns again, and InitVars only
            ' rebinds the fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property codartColumn() As DataColumn
            Get
                Return Me.columncodart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property desartColumn() As DataColumn
            Get
                Return Me.columndesart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property abrartColumn() As DataColumn
            Get
                Return Me.columnabrart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property barartColumn() As DataColumn
            Get
                Return Me.columnbarart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cprartColumn() As DataColumn
            Get
                Return Me.columncprart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property intartColumn() As DataColumn
            Get
                Return Me.columnintart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property vozartColumn() As DataColumn
            Get
                Return Me.columnvozart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property proartColumn() As DataColumn
            Get
                Return Me.columnproart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property exiartColumn() As DataColumn
            Get
                Return Me.columnexiart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property fecartColumn() As DataColumn
            Get
                Return Me.columnfecart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property femartColumn() As DataColumn
            Get
                Return Me.columnfemart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property febartColumn() As DataColumn
            Get
                Return Me.columnfebart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property fucartColumn() As DataColumn
            Get
                Return Me.columnfucart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property fuvartColumn() As DataColumn
            Get
                Return Me.columnfuvart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ivaartColumn() As DataColumn
            Get
                Return Me.columnivaart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property divartColumn() As DataColumn
            Get
                Return Me.columndivart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property gruartColumn() As DataColumn
            Get
                Return Me.columngruart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property famartColumn() As DataColumn
            Get
                Return Me.columnfamart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tiaartColumn() As DataColumn
            Get
                Return Me.columntiaart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property bloartColumn() As DataColumn
            Get
                Return Me.columnbloart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property almartColumn() As DataColumn
            Get
                Return Me.columnalmart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property fioartColumn() As DataColumn
            Get
                Return Me.columnfioart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ftoartColumn() As DataColumn
            Get
                Return Me.columnftoart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tarartColumn() As DataColumn
            Get
                Return Me.columntarart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property exmartColumn() As DataColumn
            Get
                Return Me.columnexmart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property fabartColumn() As DataColumn
            Get
                Return Me.columnfabart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property agrartColumn() As DataColumn
            Get
                Return Me.columnagrart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cadartColumn() As DataColumn
            Get
                Return Me.columncadart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property perartColumn() As DataColumn
            Get
                Return Me.columnperart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As gestion_artRow
            Get
                ' An index outside 0 to Count - 1 throws rather than returning Nothing.
                Return CType(Me.Rows(index), gestion_artRow)
            End Get
        End Property

        Public Event gestion_artRowChanging As gestion_artRowChangeEventHandler
        Public Event gestion_artRowChanged As gestion_artRowChangeEventHandler
        Public Event gestion_artRowDeleting As gestion_artRowChangeEventHandler
        Public Event gestion_artRowDeleted As gestion_artRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addgestion_artRow(ByVal row As gestion_artRow)
            ' The row must come from this table's NewRow and must not already belong to a table.
            ' Otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addgestion_artRow(ByVal codart As String, ByVal desart As String, ByVal abrart As String, ByVal barart As String, ByVal cprart As String, ByVal intart As String, ByVal vozart As String, ByVal proart As Integer, ByVal exiart As String, ByVal fecart As Date, ByVal femart As Date, ByVal febart As Date, ByVal fucart As Date, ByVal fuvart As Date, ByVal ivaart As Short, ByVal divart As Short, ByVal gruart As Short, ByVal famart As Short, ByVal tiaart As Short, ByVal bloart As String, ByVal almart As Short, ByVal fioart As Date, ByVal ftoart As Date, ByVal tarart As Short, ByVal exmart As Short, ByVal fabart As Integer, ByVal agrart As String, ByVal cadart As String, ByVal perart As Short) As gestion_artRow
            Dim rowgestion_artRow As gestion_artRow = CType(Me.NewRow, gestion_artRow)
            ' The array order must follow the order in which InitClass adds the columns, with 29
            ' values from codart to perart. ItemArray assigns by position, so inserting or
            ' reordering a column without changing this line puts values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {codart, desart, abrart, barart, cprart, intart, vozart, proart, exiart, fecart, femart, febart, fucart, fuvart, ivaart, divart, gruart, famart, tiaart, bloart, almart, fioart, ftoart, tarart, exmart, fabart, agrart, cadart, perart}
            ' Assigning ItemArray enforces column types and MaxLength. For example, a codart of 14
            ' characters or a text that cannot convert to Short raises an exception before the row
            ' is added. Because the Date parameters are value types, every date column always
            ' receives a value here and never DBNull.
            rowgestion_artRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgestion_artRow)
            Return rowgestion_artRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the rows as objects, so callers must cast each one to
            ' gestion_artRow.
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the columns into a new table made by CreateInstance, but the
            ' typed column fields of the copy are still unset. InitVars fills them from the copied
            ' columns.
            Dim cln As gestion_artDataTable = CType(MyBase.Clone, gestion_artDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy call this to create the new table, which makes their result a
            ' gestion_artDataTable instead of a plain DataTable.
            Return New gestion_artDataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Columns are looked up by name. If a column is missing the field stays Nothing, and
            ' the matching Column property then returns Nothing as well.
            Me.columncodart = MyBase.Columns("codart")
            Me.columndesart = MyBase.Columns("desart")
            Me.columnabrart = MyBase.Columns("abrart")
            Me.columnbarart = MyBase.Columns("barart")
            Me.columncprart = MyBase.Columns("cprart")
            Me.columnintart = MyBase.Columns("intart")
            Me.columnvozart = MyBase.Columns("vozart")
            Me.columnproart = MyBase.Columns("proart")
            Me.columnexiart = MyBase.Columns("exiart")
            Me.columnfecart = MyBase.Columns("fecart")
            Me.columnfemart = MyBase.Columns("femart")
            Me.columnfebart = MyBase.Columns("febart")
            Me.columnfucart = MyBase.Columns("fucart")
            Me.columnfuvart = MyBase.Columns("fuvart")
            Me.columnivaart = MyBase.Columns("ivaart")
            Me.columndivart = MyBase.Columns("divart")
            Me.columngruart = MyBase.Columns("gruart")
            Me.columnfamart = MyBase.Columns("famart")
            Me.columntiaart = MyBase.Columns("tiaart")
            Me.columnbloart = MyBase.Columns("bloart")
            Me.columnalmart = MyBase.Columns("almart")
            Me.columnfioart = MyBase.Columns("fioart")
            Me.columnftoart = MyBase.Columns("ftoart")
            Me.columntarart = MyBase.Columns("tarart")
            Me.columnexmart = MyBase.Columns("exmart")
            Me.columnfabart = MyBase.Columns("fabart")
            Me.columnagrart = MyBase.Columns("agrart")
            Me.columncadart = MyBase.Columns("cadart")
            Me.columnperart = MyBase.Columns("perart")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columncodart = New DataColumn("codart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodart)
            Me.columndesart = New DataColumn("desart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesart)
            Me.columnabrart = New DataColumn("abrart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabrart)
            Me.columnbarart = New DataColumn("barart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarart)
            Me.columncprart = New DataColumn("cprart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncprart)
            Me.columnintart = New DataColumn("intart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintart)
            Me.columnvozart = New DataColumn("vozart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozart)
            ' proart is an Integer, matching the Integer type of codpro in gestion_pro.
            Me.columnproart = New DataColumn("proart", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproart)
            Me.columnexiart = New DataColumn("exiart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexiart)
            Me.columnfecart = New DataColumn("fecart", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecart)
            Me.columnfemart = New DataColumn("femart", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfemart)
            Me.columnfebart = New DataColumn("febart", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfebart)
            Me.columnfucart = New DataColumn("fucart", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfucart)
            Me.columnfuvart = New DataColumn("fuvart", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuvart)
            Me.columnivaart = New DataColumn("ivaart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnivaart)
            Me.columndivart = New DataColumn("divart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndivart)
            Me.columngruart = New DataColumn("gruart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngruart)
            Me.columnfamart = New DataColumn("famart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamart)
            Me.columntiaart = New DataColumn("tiaart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntiaart)
            Me.columnbloart = New DataColumn("bloart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbloart)
            Me.columnalmart = New DataColumn("almart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalmart)
            Me.columnfioart = New DataColumn("fioart", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfioart)
            Me.columnftoart = New DataColumn("ftoart", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftoart)
            Me.columntarart = New DataColumn("tarart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarart)
            Me.columnexmart = New DataColumn("exmart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexmart)
            Me.columnfabart = New DataColumn("fabart", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfabart)
            Me.columnagrart = New DataColumn("agrart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagrart)
            Me.columncadart = New DataColumn("cadart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncadart)
            Me.columnperart = New DataColumn("perart", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperart)
            ' codart and the other code columns take at most 13 characters and desart takes at
            ' most 45. exiart, bloart, agrart and cadart each hold a single character.
            Me.columncodart.MaxLength = 13
            Me.columndesart.MaxLength = 45
            Me.columnabrart.MaxLength = 13
            Me.columnbarart.MaxLength = 13
            Me.columncprart.MaxLength = 13
            Me.columnintart.MaxLength = 13
            Me.columnvozart.MaxLength = 13
            Me.columnexiart.MaxLength = 1
            Me.columnbloart.MaxLength = 1
            Me.columnagrart.MaxLength = 1
            Me.columncadart.MaxLength = 1
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newgestion_artRow() As gestion_artRow
            ' The cast relies on NewRowFromBuilder returning gestion_artRow.
            Return CType(Me.NewRow, gestion_artRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New gestion_artRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(gestion_artRow)
        End Function

    End Class

End Class
