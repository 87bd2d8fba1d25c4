Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tProveedoresAuxRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.BancoProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoProvincia' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.BancoProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.BancoPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BancoPais' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.BancoPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iban() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.IbanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iban' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.IbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.CodigoCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoCuenta' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.CodigoCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GiroPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.GiroPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GiroPais' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.GiroPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EtiquetaTransporte() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EtiquetaTransporteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EtiquetaTransporte' de la tabla 'tProveedoresAux' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EtiquetaTransporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaEnvioID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.FormaEnvioIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaEnvioID' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.FormaEnvioIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortesDebidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.PortesDebidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PortesDebidos' de la tabla 'tProveedoresAux' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.PortesDebidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortesPagados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.PortesPagadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PortesPagados' de la tabla 'tProveedoresAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.PortesPagadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tProveedoresRow() As tProveedoresRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tProveedoresAux_tProveedores")),tProveedoresRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tProveedoresAux_tProveedores"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAdminNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RAdminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAdminNull()
            Me(Me.tabletProveedoresAux.RAdminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAdminTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RAdminTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAdminTelefonoNull()
            Me(Me.tabletProveedoresAux.RAdminTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAdminEmailNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RAdminEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAdminEmailNull()
            Me(Me.tabletProveedoresAux.RAdminEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRComprasNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RComprasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRComprasNull()
            Me(Me.tabletProveedoresAux.RComprasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRComprasTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RComprasTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRComprasTelefonoNull()
            Me(Me.tabletProveedoresAux.RComprasTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRComprasEmailNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RComprasEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRComprasEmailNull()
            Me(Me.tabletProveedoresAux.RComprasEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRVentasNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RVentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRVentasNull()
            Me(Me.tabletProveedoresAux.RVentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRVentasTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RVentasTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRVentasTelefonoNull()
            Me(Me.tabletProveedoresAux.RVentasTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRVentasEmailNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RVentasEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRVentasEmailNull()
            Me(Me.tabletProveedoresAux.RVentasEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRContabilidadNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RContabilidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRContabilidadNull()
            Me(Me.tabletProveedoresAux.RContabilidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRContabilidadTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RContabilidadTelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRContabilidadTelefonoNull()
            Me(Me.tabletProveedoresAux.RContabilidadTelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRContabilidadEmailNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.RContabilidadEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRContabilidadEmailNull()
            Me(Me.tabletProveedoresAux.RContabilidadEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioFactDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactDireccionNull()
            Me(Me.tabletProveedoresAux.EnvioFactDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactLocalidadNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioFactLocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactLocalidadNull()
            Me(Me.tabletProveedoresAux.EnvioFactLocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioFactProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactProvinciaNull()
            Me(Me.tabletProveedoresAux.EnvioFactProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioFactCodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactCodPostalNull()
            Me(Me.tabletProveedoresAux.EnvioFactCodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioFactPaisNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioFactPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioFactPaisNull()
            Me(Me.tabletProveedoresAux.EnvioFactPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioGiroDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroDireccionNull()
            Me(Me.tabletProveedoresAux.EnvioGiroDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroLocalidadNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioGiroLocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroLocalidadNull()
            Me(Me.tabletProveedoresAux.EnvioGiroLocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioGiroProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroProvinciaNull()
            Me(Me.tabletProveedoresAux.EnvioGiroProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioGiroCodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroCodPostalNull()
            Me(Me.tabletProveedoresAux.EnvioGiroCodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnvioGiroPaisNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EnvioGiroPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnvioGiroPaisNull()
            Me(Me.tabletProveedoresAux.EnvioGiroPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasPago1Null() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.DiasPago1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasPago1Null()
            Me(Me.tabletProveedoresAux.DiasPago1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasPago2Null() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.DiasPago2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasPago2Null()
            Me(Me.tabletProveedoresAux.DiasPago2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasPago3Null() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.DiasPago3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasPago3Null()
            Me(Me.tabletProveedoresAux.DiasPago3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvisosPedidosNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.AvisosPedidosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvisosPedidosNull()
            Me(Me.tabletProveedoresAux.AvisosPedidosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvisosPreparacionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.AvisosPreparacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvisosPreparacionNull()
            Me(Me.tabletProveedoresAux.AvisosPreparacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvisosVentasNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.AvisosVentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvisosVentasNull()
            Me(Me.tabletProveedoresAux.AvisosVentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tabletProveedoresAux.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoNombreNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.BancoNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoNombreNull()
            Me(Me.tabletProveedoresAux.BancoNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.BancoDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoDireccionNull()
            Me(Me.tabletProveedoresAux.BancoDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.BancoCodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoCodPostalNull()
            Me(Me.tabletProveedoresAux.BancoCodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoPoblacionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.BancoPoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoPoblacionNull()
            Me(Me.tabletProveedoresAux.BancoPoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.BancoProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoProvinciaNull()
            Me(Me.tabletProveedoresAux.BancoProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoPaisNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.BancoPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoPaisNull()
            Me(Me.tabletProveedoresAux.BancoPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIbanNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.IbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIbanNull()
            Me(Me.tabletProveedoresAux.IbanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoCuentaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.CodigoCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoCuentaNull()
            Me(Me.tabletProveedoresAux.CodigoCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiroPaisNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.GiroPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiroPaisNull()
            Me(Me.tabletProveedoresAux.GiroPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEtiquetaTransporteNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.EtiquetaTransporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEtiquetaTransporteNull()
            Me(Me.tabletProveedoresAux.EtiquetaTransporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaEnvioIDNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.FormaEnvioIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaEnvioIDNull()
            Me(Me.tabletProveedoresAux.FormaEnvioIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortesDebidosNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.PortesDebidosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortesDebidosNull()
            Me(Me.tabletProveedoresAux.PortesDebidosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortesPagadosNull() As Boolean
            Return Me.IsNull(Me.tabletProveedoresAux.PortesPagadosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortesPagadosNull()
            Me(Me.tabletProveedoresAux.PortesPagadosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tFamiliasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletFamilias As tFamiliasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletFamilias = CType(Me.Table,tFamiliasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDFamilia() As Integer
            Get
                Return CType(Me(Me.tabletFamilias.IDFamiliaColumn),Integer)
            End Get
            Set
                Me(Me.tabletFamilias.IDFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoFamilia() As Integer
            Get
                Return CType(Me(Me.tabletFamilias.CodigoFamiliaColumn),Integer)
            End Get
            Set
                Me(Me.tabletFamilias.CodigoFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tabletFamilias.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tabletFamilias.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettSubfamiliasRows() As tSubfamiliasRow()
            If (Me.Table.ChildRelations("FK_tSubfamilias_tFamilias") Is Nothing) Then
                Return New tSubfamiliasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tSubfamilias_tFamilias")),tSubfamiliasRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tSubfamiliasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletSubfamilias As tSubfamiliasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletSubfamilias = CType(Me.Table,tSubfamiliasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSubFamilia() As Integer
            Get
                Return CType(Me(Me.tabletSubfamilias.IDSubFamiliaColumn),Integer)
            End Get
            Set
                Me(Me.tabletSubfamilias.IDSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamiliaID() As Integer
            Get
                Return CType(Me(Me.tabletSubfamilias.FamiliaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletSubfamilias.FamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodSubFamilia() As String
            Get
                Return CType(Me(Me.tabletSubfamilias.CodSubFamiliaColumn),String)
            End Get
            Set
                Me(Me.tabletSubfamilias.CodSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tabletSubfamilias.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tabletSubfamilias.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tabletSubfamilias.CuentaVentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaVentas' de la tabla 'tSubfamilias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletSubfamilias.CuentaVentasColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
