Partial Public Class OrdenesCompraDS
    Inherits Global.System.Data.DataSet
    Implements EnlaceDatos.IMantenimiento, EnlaceDatos.IReglas
    
    Partial Public Class Ordenes_CompraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Return CType(Me(Me.tableOrdenes_Compra.ProveedorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaAlta() As Date
            Get
                Return CType(Me(Me.tableOrdenes_Compra.FechaAltaColumn),Date)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.FechaAltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RazonSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.RazonSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.RazonSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.NombreComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Ordenes_Compra' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.NombreComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.CodPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.CodPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.PoblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.CIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.CIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Ordenes_Compra' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaEntrega() As Date
            Get
                Return CType(Me(Me.tableOrdenes_Compra.FechaEntregaColumn),Date)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.FechaEntregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedidoCompleto() As Boolean
            Get
                Return CType(Me(Me.tableOrdenes_Compra.PedidoCompletoColumn),Boolean)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.PedidoCompletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Portes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.PortesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Portes' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.PortesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortesPagados() As Boolean
            Get
                Return CType(Me(Me.tableOrdenes_Compra.PortesPagadosColumn),Boolean)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.PortesPagadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.TempNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.TempNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempImporteTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.TempImporteTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporteTotal' de la tabla 'Ordenes_Compra' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.TempImporteTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagoID() As Integer
            Get
                Return CType(Me(Me.tableOrdenes_Compra.FormaPagoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdenes_Compra.FormaPagoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteSOLO_LISTADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.ImporteSOLO_LISTADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteSOLO_LISTADO' de la tabla 'Ordenes_Compra' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.ImporteSOLO_LISTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param1' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param2' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param3() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param3' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param4() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param4' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param5() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param5' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param6() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param6' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param7() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param7' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param8() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param8' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param9() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param9' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param10() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.Param10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param10' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.Param10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempImporteSinPortes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.TempImporteSinPortesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporteSinPortes' de la tabla 'Ordenes_Compra' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.TempImporteSinPortesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempObservacionesPedido() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.TempObservacionesPedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempObservacionesPedido' de la tabla 'Ordenes_Compra' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.TempObservacionesPedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenes_Compra.TempFormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Ordenes_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenes_Compra.TempFormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.RazonSocialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazonSocialNull()
            Me(Me.tableOrdenes_Compra.RazonSocialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.NombreComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreComercialNull()
            Me(Me.tableOrdenes_Compra.NombreComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableOrdenes_Compra.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.CodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPostalNull()
            Me(Me.tableOrdenes_Compra.CodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.PoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoblacionNull()
            Me(Me.tableOrdenes_Compra.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableOrdenes_Compra.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.CIFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIFNull()
            Me(Me.tableOrdenes_Compra.CIFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableOrdenes_Compra.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tableOrdenes_Compra.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortesNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.PortesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortesNull()
            Me(Me.tableOrdenes_Compra.PortesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNetoNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.TempNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNetoNull()
            Me(Me.tableOrdenes_Compra.TempNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteTotalNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.TempImporteTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteTotalNull()
            Me(Me.tableOrdenes_Compra.TempImporteTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteSOLO_LISTADONull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.ImporteSOLO_LISTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteSOLO_LISTADONull()
            Me(Me.tableOrdenes_Compra.ImporteSOLO_LISTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam1Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam1Null()
            Me(Me.tableOrdenes_Compra.Param1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam2Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam2Null()
            Me(Me.tableOrdenes_Compra.Param2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam3Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam3Null()
            Me(Me.tableOrdenes_Compra.Param3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam4Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam4Null()
            Me(Me.tableOrdenes_Compra.Param4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam5Null()
            Me(Me.tableOrdenes_Compra.Param5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam6Null()
            Me(Me.tableOrdenes_Compra.Param6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam7Null()
            Me(Me.tableOrdenes_Compra.Param7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam8Null()
            Me(Me.tableOrdenes_Compra.Param8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam9Null()
            Me(Me.tableOrdenes_Compra.Param9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.Param10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam10Null()
            Me(Me.tableOrdenes_Compra.Param10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteSinPortesNull() As Boolean
            Return Me.IsNull(Me.tableOrdenes_Compra.TempImporteSinPortesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteSinPortesNull()
            Me(Me.tableOrdenes_Compra.TempImporteSinPortesColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
