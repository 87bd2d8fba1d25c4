Option Strict Off
Option Explicit On

Partial Public Class PedidosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    Partial Public Class Bases_ImponiblesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PedidosDS = New PedidosDS()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "Bases_ImponiblesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function

    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class PedidosRow
        Inherits Global.System.Data.DataRow

        Private tablePedidos As PedidosDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidos = CType(Me.Table, PedidosDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDPedido() As Integer
            Get
                Return CType(Me(Me.tablePedidos.IDPedidoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos.IDPedidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tablePedidos.CodigoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.CodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteID() As Integer
            Get
                Return CType(Me(Me.tablePedidos.ClienteIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos.ClienteIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaAlta() As Date
            Get
                Return CType(Me(Me.tablePedidos.FechaAltaColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePedidos.FechaAltaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RazonSocial() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.RazonSocialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.RazonSocialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NombreComercial() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.NombreComercialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.NombreComercialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Direccion() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.DireccionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.DireccionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodPostal() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.CodPostalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.CodPostalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Poblacion() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.PoblacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.PoblacionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Provincia() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.ProvinciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.ProvinciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pais() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.PaisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.PaisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CIF() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.CIFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.CIFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AgenteID() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePedidos.AgenteIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgenteID' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos.AgenteIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Observaciones() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.ObservacionesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.ObservacionesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EstadoPedidoID() As Integer
            Get
                Return CType(Me(Me.tablePedidos.EstadoPedidoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos.EstadoPedidoIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaEntrega() As Date
            Get
                Return CType(Me(Me.tablePedidos.FechaEntregaColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePedidos.FechaEntregaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Portes() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos.PortesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Portes' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos.PortesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FormaPagoID() As Integer
            Get
                Return CType(Me(Me.tablePedidos.FormaPagoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos.FormaPagoIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PortesPagados() As Boolean
            Get
                Return CType(Me(Me.tablePedidos.PortesPagadosColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablePedidos.PortesPagadosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempAgente() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempAgenteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempAgente' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.TempAgenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempEstadoPedido() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempEstadoPedidoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempEstadoPedido' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.TempEstadoPedidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempNeto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempNetoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos.TempNetoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempImporteTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempImporteTotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporteTotal' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos.TempImporteTotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteSOLO_LISTADO() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos.ImporteSOLO_LISTADOColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteSOLO_LISTADO' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos.ImporteSOLO_LISTADOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Referencia() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.ReferenciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Referencia' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.ReferenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param1() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param1' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param2() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param2' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param3() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param3' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param4() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param4' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param5() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param5' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param6() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param6' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param7() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param7' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param8() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param8' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param9() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param9' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param10() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.Param10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param10' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.Param10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempImporteSinPortes() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempImporteSinPortesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporteSinPortes' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos.TempImporteSinPortesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempFormaPago() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempFormaPagoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.TempFormaPagoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempObservacionesPedido() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempObservacionesPedidoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempObservacionesPedido' de la tabla 'Pedidos' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos.TempObservacionesPedidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempLogoEmpresaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePedidos.TempLogoEmpresaIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempLogoEmpresaID' de la tabla 'Pedidos' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos.TempLogoEmpresaIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.RazonSocialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRazonSocialNull()
            Me(Me.tablePedidos.RazonSocialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.NombreComercialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNombreComercialNull()
            Me(Me.tablePedidos.NombreComercialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.DireccionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDireccionNull()
            Me(Me.tablePedidos.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.CodPostalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodPostalNull()
            Me(Me.tablePedidos.CodPostalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.PoblacionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPoblacionNull()
            Me(Me.tablePedidos.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.ProvinciaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProvinciaNull()
            Me(Me.tablePedidos.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.PaisColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPaisNull()
            Me(Me.tablePedidos.PaisColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.CIFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCIFNull()
            Me(Me.tablePedidos.CIFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAgenteIDNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.AgenteIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAgenteIDNull()
            Me(Me.tablePedidos.AgenteIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.ObservacionesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesNull()
            Me(Me.tablePedidos.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPortesNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.PortesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPortesNull()
            Me(Me.tablePedidos.PortesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
