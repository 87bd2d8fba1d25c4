Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tClientesAuxRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.BancoNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoNombre' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.BancoNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.BancoDireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoDireccion' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.BancoDireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoCodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.BancoCodPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoCodPostal' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.BancoCodPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoPoblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.BancoPoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoPoblacion' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.BancoPoblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.BancoProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoProvincia' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.BancoProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.BancoPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoPais' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.BancoPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iban() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.IbanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iban' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.IbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.CodigoCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoCuenta' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.CodigoCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GiroPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.GiroPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GiroPais' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.GiroPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EtiquetaTransporte() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EtiquetaTransporteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EtiquetaTransporte' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EtiquetaTransporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.FormaEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaEnvio' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.FormaEnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortesDebidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.PortesDebidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PortesDebidos' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.PortesDebidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortesPagados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.PortesPagadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PortesPagados' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.PortesPagadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdenRuta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.OrdenRutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OrdenRuta' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.OrdenRutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlbaranesSinValorar() As Boolean
            Get
                Return CType(Me(Me.tabletClientesAux.AlbaranesSinValorarColumn),Boolean)
            End Get
            Set
                Me(Me.tabletClientesAux.AlbaranesSinValorarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tClientesRow() As tClientesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tClientesAux_tClientes")),tClientesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tClientesAux_tClientes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAdminNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RAdminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAdminNull()
            Me(Me.tabletClientesAux.RAdminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAdminTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RAdminTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAdminTelefonoNull()
            Me(Me.tabletClientesAux.RAdminTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAdminEmailNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RAdminEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAdminEmailNull()
            Me(Me.tabletClientesAux.RAdminEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRComprasNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RComprasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRComprasNull()
            Me(Me.tabletClientesAux.RComprasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRComprasTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RComprasTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRComprasTelefonoNull()
            Me(Me.tabletClientesAux.RComprasTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRComprasEmailNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RComprasEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRComprasEmailNull()
            Me(Me.tabletClientesAux.RComprasEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRVentasNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RVentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRVentasNull()
            Me(Me.tabletClientesAux.RVentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRVentasTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RVentasTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRVentasTelefonoNull()
            Me(Me.tabletClientesAux.RVentasTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRVentasEmailNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RVentasEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRVentasEmailNull()
            Me(Me.tabletClientesAux.RVentasEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRContabilidadNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RContabilidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRContabilidadNull()
            Me(Me.tabletClientesAux.RContabilidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRContabilidadTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RContabilidadTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRContabilidadTelefonoNull()
            Me(Me.tabletClientesAux.RContabilidadTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRContabilidadEmailNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.RContabilidadEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRContabilidadEmailNull()
            Me(Me.tabletClientesAux.RContabilidadEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioFactDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactDireccionNull()
            Me(Me.tabletClientesAux.EnvioFactDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactLocalidadNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioFactLocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactLocalidadNull()
            Me(Me.tabletClientesAux.EnvioFactLocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioFactProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactProvinciaNull()
            Me(Me.tabletClientesAux.EnvioFactProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioFactCodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactCodPostalNull()
            Me(Me.tabletClientesAux.EnvioFactCodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactPaisNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioFactPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactPaisNull()
            Me(Me.tabletClientesAux.EnvioFactPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioGiroDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroDireccionNull()
            Me(Me.tabletClientesAux.EnvioGiroDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroLocalidadNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioGiroLocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroLocalidadNull()
            Me(Me.tabletClientesAux.EnvioGiroLocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioGiroProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroProvinciaNull()
            Me(Me.tabletClientesAux.EnvioGiroProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioGiroCodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroCodPostalNull()
            Me(Me.tabletClientesAux.EnvioGiroCodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroPaisNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EnvioGiroPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroPaisNull()
            Me(Me.tabletClientesAux.EnvioGiroPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasPago1Null() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.DiasPago1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasPago1Null()
            Me(Me.tabletClientesAux.DiasPago1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasPago2Null() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.DiasPago2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasPago2Null()
            Me(Me.tabletClientesAux.DiasPago2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasPago3Null() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.DiasPago3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasPago3Null()
            Me(Me.tabletClientesAux.DiasPago3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvisosPedidosNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.AvisosPedidosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvisosPedidosNull()
            Me(Me.tabletClientesAux.AvisosPedidosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvisosPreparacionNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.AvisosPreparacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvisosPreparacionNull()
            Me(Me.tabletClientesAux.AvisosPreparacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvisosVentasNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.AvisosVentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvisosVentasNull()
            Me(Me.tabletClientesAux.AvisosVentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tabletClientesAux.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoNombreNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.BancoNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoNombreNull()
            Me(Me.tabletClientesAux.BancoNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.BancoDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoDireccionNull()
            Me(Me.tabletClientesAux.BancoDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.BancoCodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoCodPostalNull()
            Me(Me.tabletClientesAux.BancoCodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoPoblacionNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.BancoPoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoPoblacionNull()
            Me(Me.tabletClientesAux.BancoPoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.BancoProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoProvinciaNull()
            Me(Me.tabletClientesAux.BancoProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoPaisNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.BancoPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoPaisNull()
            Me(Me.tabletClientesAux.BancoPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIbanNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.IbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIbanNull()
            Me(Me.tabletClientesAux.IbanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoCuentaNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.CodigoCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoCuentaNull()
            Me(Me.tabletClientesAux.CodigoCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiroPaisNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.GiroPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiroPaisNull()
            Me(Me.tabletClientesAux.GiroPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEtiquetaTransporteNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.EtiquetaTransporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEtiquetaTransporteNull()
            Me(Me.tabletClientesAux.EtiquetaTransporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaEnvioNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.FormaEnvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaEnvioNull()
            Me(Me.tabletClientesAux.FormaEnvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortesDebidosNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.PortesDebidosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortesDebidosNull()
            Me(Me.tabletClientesAux.PortesDebidosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortesPagadosNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.PortesPagadosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortesPagadosNull()
            Me(Me.tabletClientesAux.PortesPagadosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdenRutaNull() As Boolean
            Return Me.IsNull(Me.tabletClientesAux.OrdenRutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdenRutaNull()
            Me(Me.tabletClientesAux.OrdenRutaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
