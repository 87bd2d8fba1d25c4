Partial Public Class ClientesDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas


    Partial Public Class Clientes_DireccionesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDClienteDireccion As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCodPostal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnProvincia As Global.System.Data.DataColumn

        Private columnPais As Global.System.Data.DataColumn

        Private columnClienteID As Global.System.Data.DataColumn

        Private columnPredeterminada As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnMovil As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnWeb As Global.System.Data.DataColumn

        Private columnEMail As Global.System.Data.DataColumn

        Public Event Clientes_DireccionesRowChanging As Clientes_DireccionesRowChangeEventHandler

        Public Event Clientes_DireccionesRowChanged As Clientes_DireccionesRowChangeEventHandler

        Public Event Clientes_DireccionesRowDeleting As Clientes_DireccionesRowChangeEventHandler

        Public Event Clientes_DireccionesRowDeleted As Clientes_DireccionesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDClienteDireccion = New Global.System.Data.DataColumn("IDClienteDireccion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDClienteDireccion)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodPostal = New Global.System.Data.DataColumn("CodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPostal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteID)
            Me.columnPredeterminada = New Global.System.Data.DataColumn("Predeterminada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredeterminada)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnMovil = New Global.System.Data.DataColumn("Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovil)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDClienteDireccion}, True))
            Me.columnIDClienteDireccion.AutoIncrement = True
            Me.columnIDClienteDireccion.AutoIncrementSeed = -1
            Me.columnIDClienteDireccion.AutoIncrementStep = -1
            Me.columnIDClienteDireccion.AllowDBNull = False
            Me.columnIDClienteDireccion.ReadOnly = True
            Me.columnIDClienteDireccion.Unique = True
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnClienteID.AllowDBNull = False
            Me.columnTelefono1.MaxLength = 25
            Me.columnTelefono2.MaxLength = 25
            Me.columnMovil.MaxLength = 25
            Me.columnFax.MaxLength = 25
            Me.columnWeb.MaxLength = 150
            Me.columnEMail.MaxLength = 500
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewClientes_DireccionesRow() As Clientes_DireccionesRow
            Return CType(Me.NewRow, Clientes_DireccionesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Clientes_DireccionesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Clientes_DireccionesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Clientes_DireccionesRowChangedEvent) Is Nothing) Then
                RaiseEvent Clientes_DireccionesRowChanged(Me, New Clientes_DireccionesRowChangeEvent(CType(e.Row, Clientes_DireccionesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Clientes_DireccionesRowChangingEvent) Is Nothing) Then
                RaiseEvent Clientes_DireccionesRowChanging(Me, New Clientes_DireccionesRowChangeEvent(CType(e.Row, Clientes_DireccionesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Clientes_DireccionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Clientes_DireccionesRowDeleted(Me, New Clientes_DireccionesRowChangeEvent(CType(e.Row, Clientes_DireccionesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Clientes_DireccionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Clientes_DireccionesRowDeleting(Me, New Clientes_DireccionesRowChangeEvent(CType(e.Row, Clientes_DireccionesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveClientes_DireccionesRow(ByVal row As Clientes_DireccionesRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ClientesDS = New ClientesDS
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
            attribute2.FixedValue = "Clientes_DireccionesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class ClientesRow
        Inherits Global.System.Data.DataRow

        Private tableClientes As ClientesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientes = CType(Me.Table, ClientesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDCliente() As Integer
            Get
                Return CType(Me(Me.tableClientes.IDClienteColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.IDClienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RazonSocial() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.RazonSocialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.RazonSocialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NombreComercial() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.NombreComercialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.NombreComercialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CIF() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.CIFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.CIFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaAlta() As Date
            Get
                Try
                    Return CType(Me(Me.tableClientes.FechaAltaColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaAlta' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableClientes.FechaAltaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstadoID() As Integer
            Get
                Return CType(Me(Me.tableClientes.EstadoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.EstadoIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CuentaBancaria() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.CuentaBancariaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBancaria' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.CuentaBancariaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaBaja() As Date
            Get
                Try
                    Return CType(Me(Me.tableClientes.FechaBajaColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaBaja' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableClientes.FechaBajaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ZonaVentasID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.ZonaVentasIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ZonaVentasID' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.ZonaVentasIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Contacto() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.ContactoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Contacto' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.ContactoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Observaciones() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.ObservacionesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.ObservacionesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SectorID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.SectorIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SectorID' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.SectorIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AvisosPedido() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.AvisosPedidoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AvisosPedido' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.AvisosPedidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AvisosPreparacion() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.AvisosPreparacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AvisosPreparacion' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.AvisosPreparacionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AvisosVentas() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.AvisosVentasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AvisosVentas' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.AvisosVentasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ObservacionesPedido() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.ObservacionesPedidoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesPedido' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.ObservacionesPedidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ObservacionesPreparacion() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.ObservacionesPreparacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesPreparacion' de la tabla 'Clientes' es DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.ObservacionesPreparacionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ObservacionesVentas() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.ObservacionesVentasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesVentas' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.ObservacionesVentasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteSinPortes() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClientes.ImporteSinPortesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteSinPortes' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClientes.ImporteSinPortesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Portes() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClientes.PortesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Portes' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClientes.PortesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecargoEquivalencia() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableClientes.RecargoEquivalenciaColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableClientes.RecargoEquivalenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiaPago1() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.DiaPago1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiaPago1' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.DiaPago1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiaPago2() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.DiaPago2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiaPago2' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.DiaPago2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiaPago3() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.DiaPago3Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiaPago3' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.DiaPago3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FormaPagoID() As Integer
            Get
                Return CType(Me(Me.tableClientes.FormaPagoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.FormaPagoIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AgenteID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.AgenteIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgenteID' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.AgenteIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CuentaContable() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.CuentaContableColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaContable' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.CuentaContableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteSinIva() As Boolean
            Get
                Return CType(Me(Me.tableClientes.ClienteSinIvaColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableClientes.ClienteSinIvaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FormaTarifaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.FormaTarifaIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaTarifaID' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.FormaTarifaIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IBAN() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.IBANColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IBAN' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.IBANColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SWIFT() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.SWIFTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SWIFT' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.SWIFTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodigoMandato() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.CodigoMandatoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoMandato' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.CodigoMandatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaMandato() As Date
            Get
                Try
                    Return CType(Me(Me.tableClientes.FechaMandatoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaMandato' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableClientes.FechaMandatoColumn) = value
            End Set
        End Property

    End Class

End Class
