Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tClientesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCopiasFacturaNull()
            Me(Me.tabletClientes.CopiasFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCopiasAlbaranNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CopiasAlbaranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCopiasAlbaranNull()
            Me(Me.tabletClientes.CopiasAlbaranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgruparLAlbaranNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.AgruparLAlbaranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgruparLAlbaranNull()
            Me(Me.tabletClientes.AgruparLAlbaranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImprimirLotAlbaranNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.ImprimirLotAlbaranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImprimirLotAlbaranNull()
            Me(Me.tabletClientes.ImprimirLotAlbaranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaEmailNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.FacturaEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaEmailNull()
            Me(Me.tabletClientes.FacturaEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgruparGirosNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.AgruparGirosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgruparGirosNull()
            Me(Me.tabletClientes.AgruparGirosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiroFacturaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.GiroFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiroFacturaNull()
            Me(Me.tabletClientes.GiroFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditoCaucionNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CreditoCaucionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditoCaucionNull()
            Me(Me.tabletClientes.CreditoCaucionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCNumeroContratoNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CCNumeroContratoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCNumeroContratoNull()
            Me(Me.tabletClientes.CCNumeroContratoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCRiesgoConcedidoNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CCRiesgoConcedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCRiesgoConcedidoNull()
            Me(Me.tabletClientes.CCRiesgoConcedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSujetoIvaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.SujetoIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSujetoIvaNull()
            Me(Me.tabletClientes.SujetoIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSujetoRENull() As Boolean
            Return Me.IsNull(Me.tabletClientes.SujetoREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSujetoRENull()
            Me(Me.tabletClientes.SujetoREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoIDNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.FormaPagoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoIDNull()
            Me(Me.tabletClientes.FormaPagoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtoPPagoNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.DtoPPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtoPPagoNull()
            Me(Me.tabletClientes.DtoPPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecargoFinancieroNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.RecargoFinancieroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecargoFinancieroNull()
            Me(Me.tabletClientes.RecargoFinancieroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CadenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaNull()
            Me(Me.tabletClientes.CadenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteActivoNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.ClienteActivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteActivoNull()
            Me(Me.tabletClientes.ClienteActivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCalidadNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.ControlCalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCalidadNull()
            Me(Me.tabletClientes.ControlCalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgente1Null() As Boolean
            Return Me.IsNull(Me.tabletClientes.Agente1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgente1Null()
            Me(Me.tabletClientes.Agente1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgente2Null() As Boolean
            Return Me.IsNull(Me.tabletClientes.Agente2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgente2Null()
            Me(Me.tabletClientes.Agente2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgente3Null() As Boolean
            Return Me.IsNull(Me.tabletClientes.Agente3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgente3Null()
            Me(Me.tabletClientes.Agente3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgruparEfectosNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.AgruparEfectosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgruparEfectosNull()
            Me(Me.tabletClientes.AgruparEfectosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettClientesAuxRows() As tClientesAuxRow()
            If (Me.Table.ChildRelations("FK_tClientesAux_tClientes") Is Nothing) Then
                Return New tClientesAuxRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tClientesAux_tClientes")),tClientesAuxRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tClientesAuxRow
        Inherits Global.System.Data.DataRow
        
        Private tabletClientesAux As tClientesAuxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletClientesAux = CType(Me.Table,tClientesAuxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteID() As Integer
            Get
                Return CType(Me(Me.tabletClientesAux.ClienteIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletClientesAux.ClienteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAdmin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RAdminColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RAdmin' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAdminTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RAdminTelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RAdminTelefono' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RAdminTelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAdminEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RAdminEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RAdminEmail' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RAdminEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RCompras() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RComprasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCompras' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RComprasTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RComprasTelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RComprasTelefono' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RComprasTelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RComprasEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RComprasEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RComprasEmail' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RComprasEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RVentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RVentas' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RVentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RVentasTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RVentasTelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RVentasTelefono' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RVentasTelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RVentasEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RVentasEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RVentasEmail' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RVentasEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RContabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RContabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RContabilidad' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RContabilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RContabilidadTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RContabilidadTelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RContabilidadTelefono' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RContabilidadTelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RContabilidadEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.RContabilidadEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RContabilidadEmail' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.RContabilidadEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioFactDireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioFactDireccion' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioFactDireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactLocalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioFactLocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioFactLocalidad' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioFactLocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioFactProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioFactProvincia' de la tabla 'tClientesAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioFactProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactCodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioFactCodPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioFactCodPostal' de la tabla 'tClientesAux' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioFactCodPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioFactPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioFactPais' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioFactPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioGiroDireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioGiroDireccion' de la tabla 'tClientesAux' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioGiroDireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroLocalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioGiroLocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioGiroLocalidad' de la tabla 'tClientesAux' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioGiroLocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioGiroProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioGiroProvincia' de la tabla 'tClientesAux' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioGiroProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroCodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioGiroCodPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioGiroCodPostal' de la tabla 'tClientesAux' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioGiroCodPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.EnvioGiroPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnvioGiroPais' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.EnvioGiroPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasPago1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.DiasPago1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiasPago1' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.DiasPago1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasPago2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.DiasPago2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiasPago2' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.DiasPago2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasPago3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.DiasPago3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiasPago3' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.DiasPago3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvisosPedidos() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.AvisosPedidosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AvisosPedidos' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.AvisosPedidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvisosPreparacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.AvisosPreparacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AvisosPreparacion' de la tabla 'tClientesAux' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.AvisosPreparacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvisosVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientesAux.AvisosVentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AvisosVentas' de la tabla 'tClientesAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesAux.AvisosVentasColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
