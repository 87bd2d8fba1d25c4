Partial Class AlbaranesVentaDS
    Inherits DataSet
    Implements IMantenimiento
    Implements IReglas

    Partial Public Class Albaranes_Venta_LineasDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The base event runs before the typed event, as in the other row handlers. The cast
            ' fails if a row of another type reaches this table.
            RaiseEvent Albaranes_Venta_LineasRowDeleting(Me, New Albaranes_Venta_LineasRowChangeEvent(CType(e.Row, Albaranes_Venta_LineasRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveAlbaranes_Venta_LineasRow(ByVal row As Albaranes_Venta_LineasRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A new AlbaranesVentaDS is built on every call only to obtain its schema and
            ' namespace.
            Dim ds As AlbaranesVentaDS = New AlbaranesVentaDS
            ' The whole DataSet schema is added to the set, not only this table's part.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' Allows any number of XML Schema elements, validated lax, to carry the inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed to the DataSet namespace, so serialized tables must carry the same namespace
            ' value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' This value must equal the table class name and has to change with it.
            attribute2.FixedValue = "Albaranes_Venta_LineasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    ''' <summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Bases_ImponiblesDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnIDBaseImponible As DataColumn

        Private columnAlbaranVentaID As DataColumn

        Private columnIVAID As DataColumn

        Private columnBaseImponible As DataColumn

        Private columnIVA As DataColumn

        Private columnRecargoEquivalencia As DataColumn

        Private columnImporteIVA As DataColumn

        Private columnImporteRecargo As DataColumn

        Private columnTieneRecargo As DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Bases_Imponibles"
            ' InitClass runs between BeginInit and EndInit, so the columns, constraint and key
            ' settings are applied as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the owning DataSet, so a matching
            ' setting keeps following the DataSet. table.DataSet must not be Nothing. No columns
            ' are made here, and the column fields stay Nothing until InitVars runs.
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The columns come from the serialized data, not from InitClass, so only the field
            ' bindings need rebuilding here.
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDBaseImponibleColumn() As DataColumn
            Get
                Return Me.columnIDBaseImponible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AlbaranVentaIDColumn() As DataColumn
            Get
                Return Me.columnAlbaranVentaID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IVAIDColumn() As DataColumn
            Get
                Return Me.columnIVAID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BaseImponibleColumn() As DataColumn
            Get
                Return Me.columnBaseImponible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IVAColumn() As DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RecargoEquivalenciaColumn() As DataColumn
            Get
                Return Me.columnRecargoEquivalencia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteIVAColumn() As DataColumn
            Get
                Return Me.columnImporteIVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteRecargoColumn() As DataColumn
            Get
                Return Me.columnImporteRecargo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TieneRecargoColumn() As DataColumn
            Get
                Return Me.columnTieneRecargo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                Return MyBase.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Bases_ImponiblesRow
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), Bases_ImponiblesRow)
            End Get
        End Property

        Public Event Bases_ImponiblesRowChanging As Bases_ImponiblesRowChangeEventHandler

        Public Event Bases_ImponiblesRowChanged As Bases_ImponiblesRowChangeEventHandler

        Public Event Bases_ImponiblesRowDeleting As Bases_ImponiblesRowChangeEventHandler

        Public Event Bases_ImponiblesRowDeleted As Bases_ImponiblesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
            ' A row that already belongs to a table is rejected by Rows.Add with an exception.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddBases_ImponiblesRow(ByVal parentAlbaranes_VentaRowByFK_Albaranes_Venta_Bases_Imponibles As Albaranes_VentaRow, ByVal IVAID As Integer, ByVal BaseImponible As Decimal, ByVal IVA As Decimal, ByVal RecargoEquivalencia As Decimal, ByVal ImporteIVA As Decimal, ByVal ImporteRecargo As Decimal, ByVal TieneRecargo As Boolean) As Bases_ImponiblesRow
            Dim rowBases_ImponiblesRow As Bases_ImponiblesRow = CType(Me.NewRow, Bases_ImponiblesRow)
            ' The array must follow the column order built in InitClass. Nothing in the first slot
            ' lets the auto-increment column assign IDBaseImponible. AlbaranVentaID is copied from
            ' the parent row's first column, so a Nothing parent throws NullReferenceException.
            rowBases_ImponiblesRow.ItemArray = New Object() {Nothing, parentAlbaranes_VentaRowByFK_Albaranes_Venta_Bases_Imponibles(0), IVAID, BaseImponible, IVA, RecargoEquivalencia, ImporteIVA, ImporteRecargo, TieneRecargo}
            Me.Rows.Add(rowBases_ImponiblesRow)
            Return rowBases_ImponiblesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDBaseImponible(ByVal IDBaseImponible As Integer) As Bases_ImponiblesRow
            ' Returns Nothing when no row has this key. Rows.Find needs the primary key set in
            ' InitClass and throws MissingPrimaryKeyException on a table without one.
            Return CType(Me.Rows.Find(New Object() {IDBaseImponible}), Bases_ImponiblesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As Bases_ImponiblesDataTable = CType(MyBase.Clone, Bases_ImponiblesDataTable)
            ' InitVars rebinds the column fields by name to the columns the clone holds. Without
            ' it, the clone's typed properties would not point at the clone's own columns.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy create their result through this, so they return the typed
            ' table instead of a plain DataTable.
            Return New Bases_ImponiblesDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Each field is found by column name. A name the table lacks leaves that field
            ' Nothing, and the matching Column property then returns Nothing.
            Me.columnIDBaseImponible = MyBase.Columns("IDBaseImponible")
            Me.columnAlbaranVentaID = MyBase.Columns("AlbaranVentaID")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnBaseImponible = MyBase.Columns("BaseImponible")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnImporteIVA = MyBase.Columns("ImporteIVA")
            Me.columnImporteRecargo = MyBase.Columns("ImporteRecargo")
            Me.columnTieneRecargo = MyBase.Columns("TieneRecargo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDBaseImponible = New DataColumn("IDBaseImponible", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDBaseImponible)
            Me.columnAlbaranVentaID = New DataColumn("AlbaranVentaID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranVentaID)
            Me.columnIVAID = New DataColumn("IVAID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVAID)
            Me.columnBaseImponible = New DataColumn("BaseImponible", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseImponible)
            Me.columnIVA = New DataColumn("IVA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnRecargoEquivalencia = New DataColumn("RecargoEquivalencia", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnImporteIVA = New DataColumn("ImporteIVA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIVA)
            Me.columnImporteRecargo = New DataColumn("ImporteRecargo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRecargo)
            Me.columnTieneRecargo = New DataColumn("TieneRecargo", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneRecargo)
            ' The third argument makes this constraint the primary key, which
            ' FindByIDBaseImponible relies on through Rows.Find.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnIDBaseImponible}, true))
            Me.columnIDBaseImponible.AutoIncrement = true
            ' A seed of -1 and a step of -1 give new rows -1, -2, -3 and so on. Keys made in
            ' memory are therefore negative and stay apart from any non-negative key already in
            ' the table.
            Me.columnIDBaseImponible.AutoIncrementSeed = -1
            Me.columnIDBaseImponible.AutoIncrementStep = -1
            Me.columnIDBaseImponible.AllowDBNull = false
            ' Repeats the uniqueness that Constraint1 already enforces. Because AllowDBNull is
            ' false, every row needs a key, which the auto-increment supplies.
            Me.columnIDBaseImponible.Unique = true
            ' The caption only changes the display label. Code still addresses the column as
            ' AlbaranVentaID.
            Me.columnAlbaranVentaID.Caption = "PedidoID"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewBases_ImponiblesRow() As Bases_ImponiblesRow
            ' The new row is detached and joins the table only when passed to
            ' AddBases_ImponiblesRow.
            Return CType(Me.NewRow, Bases_ImponiblesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes NewRow return Bases_ImponiblesRow, which every CType to that row
            ' type depends on.
            Return New Bases_ImponiblesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(Bases_ImponiblesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base DataTable event is raised first. Typed subscribers then get the same row,
            ' cast to Bases_ImponiblesRow, along with the same action.
            RaiseEvent Bases_ImponiblesRowChanged(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Bases_ImponiblesRowChanging(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Bases_ImponiblesRowDeleted(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Bases_ImponiblesRowDeleting(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row, Bases_ImponiblesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so the removal is
            ' not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AlbaranesVentaDS = New AlbaranesVentaDS
            ' As in the other table, the full DataSet schema is added and a new DataSet is created
            ' per call.
            xs.Add(ds.GetSchemaSerializable)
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
            ' Must stay equal to this class name.
            attribute2.FixedValue = "Bases_ImponiblesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Albaranes_VentaRow
        Inherits DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cast once here, so each property reaches its column through this
            ' field.
            Me.tableAlbaranes_Venta = CType(Me.Table, Albaranes_VentaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDAlbaranVenta() As Integer
            Get
                ' There is no Try here, so a DBNull value surfaces as a plain
                ' InvalidCastException. The wrapped getters below report it as
                ' StrongTypingException instead.
                Return CType(Me(Me.tableAlbaranes_Venta.IDAlbaranVentaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAlbaranes_Venta.IDAlbaranVentaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableAlbaranes_Venta.CodigoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.CodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Venta.ClienteIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAlbaranes_Venta.ClienteIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaAlta() As Date
            Get
                Return CType(Me(Me.tableAlbaranes_Venta.FechaAltaColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAlbaranes_Venta.FechaAltaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RazonSocial() As String
            Get
                Try
                    ' A DBNull value makes the cast fail. It is rethrown as StrongTypingException
                    ' with the cast error kept as the inner exception, and every wrapped getter
                    ' below follows the same rule.
                    Return CType(Me(Me.tableAlbaranes_Venta.RazonSocialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.RazonSocialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NombreComercial() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.NombreComercialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Albaranes_Venta' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.NombreComercialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Direccion() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.DireccionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.DireccionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodPostal() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.CodPostalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.CodPostalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Poblacion() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.PoblacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.PoblacionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Provincia() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.ProvinciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.ProvinciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pais() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.PaisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.PaisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CIF() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.CIFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.CIFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AgenteID() As Integer
            Get
                Try
                    ' The column can hold DBNull even though the property is Integer. Reading it
                    ' then throws instead of returning 0.
                    Return CType(Me(Me.tableAlbaranes_Venta.AgenteIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgenteID' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAlbaranes_Venta.AgenteIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Observaciones() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.ObservacionesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Albaranes_Venta' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.ObservacionesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FormaPagoID() As Integer
            Get
                ' Like IDAlbaranVenta, this getter has no wrapper, so DBNull surfaces as
                ' InvalidCastException.
                Return CType(Me(Me.tableAlbaranes_Venta.FormaPagoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAlbaranes_Venta.FormaPagoIDColumn) = value
            End Set
        End Property

    End Class

End Class
