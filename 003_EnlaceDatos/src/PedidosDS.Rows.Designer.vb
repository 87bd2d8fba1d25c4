Partial Public Class PedidosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    Partial Public Class PedidosRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempAgenteNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempAgenteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempAgenteNull()
            Me(Me.tablePedidos.TempAgenteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempEstadoPedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempEstadoPedidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempEstadoPedidoNull()
            Me(Me.tablePedidos.TempEstadoPedidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempNetoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempNetoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempNetoNull()
            Me(Me.tablePedidos.TempNetoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempImporteTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempImporteTotalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempImporteTotalNull()
            Me(Me.tablePedidos.TempImporteTotalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteSOLO_LISTADONull() As Boolean
            Return Me.IsNull(Me.tablePedidos.ImporteSOLO_LISTADOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteSOLO_LISTADONull()
            Me(Me.tablePedidos.ImporteSOLO_LISTADOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsReferenciaNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.ReferenciaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetReferenciaNull()
            Me(Me.tablePedidos.ReferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam1Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam1Null()
            Me(Me.tablePedidos.Param1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam2Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam2Null()
            Me(Me.tablePedidos.Param2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam3Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam3Null()
            Me(Me.tablePedidos.Param3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam4Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam4Null()
            Me(Me.tablePedidos.Param4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam5Null()
            Me(Me.tablePedidos.Param5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam6Null()
            Me(Me.tablePedidos.Param6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam7Null()
            Me(Me.tablePedidos.Param7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam8Null()
            Me(Me.tablePedidos.Param8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam9Null()
            Me(Me.tablePedidos.Param9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tablePedidos.Param10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam10Null()
            Me(Me.tablePedidos.Param10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempImporteSinPortesNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempImporteSinPortesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempImporteSinPortesNull()
            Me(Me.tablePedidos.TempImporteSinPortesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempFormaPagoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempFormaPagoNull()
            Me(Me.tablePedidos.TempFormaPagoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempObservacionesPedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempObservacionesPedidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempObservacionesPedidoNull()
            Me(Me.tablePedidos.TempObservacionesPedidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempLogoEmpresaIDNull() As Boolean
            Return Me.IsNull(Me.tablePedidos.TempLogoEmpresaIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempLogoEmpresaIDNull()
            Me(Me.tablePedidos.TempLogoEmpresaIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetBases_ImponiblesRows() As Bases_ImponiblesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Pedidos_Bases_Imponibles")), Bases_ImponiblesRow())
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetPedidos_LineasRows() As Pedidos_LineasRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_pedidos_lineas_pedidos")), Pedidos_LineasRow())
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Pedidos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePedidos_Lineas As Pedidos_LineasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidos_Lineas = CType(Me.Table, Pedidos_LineasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDPedidoLinea() As Integer
            Get
                Return CType(Me(Me.tablePedidos_Lineas.IDPedidoLineaColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos_Lineas.IDPedidoLineaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PedidoID() As Integer
            Get
                Return CType(Me(Me.tablePedidos_Lineas.PedidoIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos_Lineas.PedidoIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tablePedidos_Lineas.ArticuloIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos_Lineas.ArticuloIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.DescripcionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Pedidos_Lineas' es DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos_Lineas.DescripcionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Lineas.CantidadColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos_Lineas.CantidadColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Lineas.PrecioColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos_Lineas.PrecioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.DtoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dto' de la tabla 'Pedidos_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos_Lineas.DtoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cumplimentada() As Boolean
            Get
                Return CType(Me(Me.tablePedidos_Lineas.CumplimentadaColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablePedidos_Lineas.CumplimentadaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaEntrega() As Date
            Get
                Return CType(Me(Me.tablePedidos_Lineas.FechaEntregaColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePedidos_Lineas.FechaEntregaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempCantidadServida() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempCantidadServidaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCantidadServida' de la tabla 'Pedidos_Lineas' es " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos_Lineas.TempCantidadServidaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempNeto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempNetoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Pedidos_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePedidos_Lineas.TempNetoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempValida() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempValidaColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempValida' de la tabla 'Pedidos_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablePedidos_Lineas.TempValidaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempPedido() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempPedidoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPedido' de la tabla 'Pedidos_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos_Lineas.TempPedidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecargoEquivalencia() As Boolean
            Get
                Return CType(Me(Me.tablePedidos_Lineas.RecargoEquivalenciaColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablePedidos_Lineas.RecargoEquivalenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempNombreComercial() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempNombreComercialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNombreComercial' de la tabla 'Pedidos_Lineas' es " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos_Lineas.TempNombreComercialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempAgente() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempAgenteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempAgente' de la tabla 'Pedidos_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos_Lineas.TempAgenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempFormaPago() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempFormaPagoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Pedidos_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos_Lineas.TempFormaPagoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IVAID() As Integer
            Get
                Return CType(Me(Me.tablePedidos_Lineas.IVAIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePedidos_Lineas.IVAIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempCodigo() As String
            Get
                Try
                    Return CType(Me(Me.tablePedidos_Lineas.TempCodigoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigo' de la tabla 'Pedidos_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePedidos_Lineas.TempCodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PedidosRow() As PedidosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_pedidos_lineas_pedidos")), PedidosRow)
            End Get
            Set(ByVal value As PedidosRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_pedidos_lineas_pedidos"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.DescripcionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescripcionNull()
            Me(Me.tablePedidos_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.DtoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDtoNull()
            Me(Me.tablePedidos_Lineas.DtoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempCantidadServidaNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempCantidadServidaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempCantidadServidaNull()
            Me(Me.tablePedidos_Lineas.TempCantidadServidaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempNetoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempNetoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempNetoNull()
            Me(Me.tablePedidos_Lineas.TempNetoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempValidaNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempValidaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempValidaNull()
            Me(Me.tablePedidos_Lineas.TempValidaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempPedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempPedidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempPedidoNull()
            Me(Me.tablePedidos_Lineas.TempPedidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempNombreComercialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempNombreComercialNull()
            Me(Me.tablePedidos_Lineas.TempNombreComercialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempAgenteNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempAgenteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempAgenteNull()
            Me(Me.tablePedidos_Lineas.TempAgenteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempFormaPagoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempFormaPagoNull()
            Me(Me.tablePedidos_Lineas.TempFormaPagoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TempCodigoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempCodigoNull()
            Me(Me.tablePedidos_Lineas.TempCodigoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Bases_ImponiblesRow
        Inherits Global.System.Data.DataRow

        Private tableBases_Imponibles As Bases_ImponiblesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBases_Imponibles = CType(Me.Table, Bases_ImponiblesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDBaseImponible() As Integer
            Get
                Return CType(Me(Me.tableBases_Imponibles.IDBaseImponibleColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBases_Imponibles.IDBaseImponibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PedidoID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.PedidoIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PedidoID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBases_Imponibles.PedidoIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IVAID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.IVAIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVAID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBases_Imponibles.IVAIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BaseImponible() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.BaseImponibleColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseImponible' de la tabla 'Bases_Imponibles' es DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableBases_Imponibles.BaseImponibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IVA() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.IVAColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableBases_Imponibles.IVAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecargoEquivalencia() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia' de la tabla 'Bases_Imponibles' es " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteIVA() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.ImporteIVAColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableBases_Imponibles.ImporteIVAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteRecargo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.ImporteRecargoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRecargo' de la tabla 'Bases_Imponibles' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = value
            End Set
        End Property

    End Class

End Class
