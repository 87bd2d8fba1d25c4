Imports System
Imports System.Data

Partial Public Class TraspasoSolriRenDS
    Inherits DataSet
    
    Partial Public Class tProveedoresRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCRiesgoConcedidoNull()
            Me(Me.tabletProveedores.CCRiesgoConcedidoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSujetoIvaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.SujetoIvaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSujetoIvaNull()
            Me(Me.tabletProveedores.SujetoIvaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSujetoRENull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.SujetoREColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSujetoRENull()
            Me(Me.tabletProveedores.SujetoREColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoIDNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.FormaPagoIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoIDNull()
            Me(Me.tabletProveedores.FormaPagoIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtoPPagoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.DtoPPagoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtoPPagoNull()
            Me(Me.tabletProveedores.DtoPPagoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecargoFinancieroNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.RecargoFinancieroColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecargoFinancieroNull()
            Me(Me.tabletProveedores.RecargoFinancieroColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CadenaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaNull()
            Me(Me.tabletProveedores.CadenaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteActivoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.ClienteActivoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteActivoNull()
            Me(Me.tabletProveedores.ClienteActivoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCalidadNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.ControlCalidadColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCalidadNull()
            Me(Me.tabletProveedores.ControlCalidadColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgente1Null() As Boolean
            Return Me.IsNull(Me.tabletProveedores.Agente1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgente1Null()
            Me(Me.tabletProveedores.Agente1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgente2Null() As Boolean
            Return Me.IsNull(Me.tabletProveedores.Agente2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgente2Null()
            Me(Me.tabletProveedores.Agente2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgente3Null() As Boolean
            Return Me.IsNull(Me.tabletProveedores.Agente3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgente3Null()
            Me(Me.tabletProveedores.Agente3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgruparEfectosNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.AgruparEfectosColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgruparEfectosNull()
            Me(Me.tabletProveedores.AgruparEfectosColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettProveedoresAuxRows() As tProveedoresAuxRow()
            If (Me.Table.ChildRelations("FK_tProveedoresAux_tProveedores") Is Nothing) Then
                Return New tProveedoresAuxRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tProveedoresAux_tProveedores")),tProveedoresAuxRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tProveedoresAuxRow
        Inherits DataRow
        
        Private tabletProveedoresAux As tProveedoresAuxDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletProveedoresAux = CType(Me.Table,tProveedoresAuxDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Return CType(Me(Me.tabletProveedoresAux.ProveedorIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletProveedoresAux.ProveedorIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAdmin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RAdminColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RAdmin' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RAdminColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAdminTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RAdminTelefonoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RAdminTelefono' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RAdminTelefonoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAdminEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RAdminEmailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RAdminEmail' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RAdminEmailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RCompras() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RComprasColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RCompras' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RComprasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RComprasTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RComprasTelefonoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RComprasTelefono' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RComprasTelefonoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RComprasEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RComprasEmailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RComprasEmail' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RComprasEmailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RVentasColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RVentas' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RVentasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RVentasTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RVentasTelefonoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RVentasTelefono' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RVentasTelefonoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RVentasEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RVentasEmailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RVentasEmail' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RVentasEmailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RContabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RContabilidadColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RContabilidad' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RContabilidadColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RContabilidadTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RContabilidadTelefonoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RContabilidadTelefono' de la tabla 'tProveedoresAux' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RContabilidadTelefonoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RContabilidadEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.RContabilidadEmailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RContabilidadEmail' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.RContabilidadEmailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioFactDireccionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioFactDireccion' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioFactDireccionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactLocalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioFactLocalidadColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioFactLocalidad' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioFactLocalidadColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioFactProvinciaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioFactProvincia' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioFactProvinciaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactCodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioFactCodPostalColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioFactCodPostal' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioFactCodPostalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioFactPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioFactPaisColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioFactPais' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioFactPaisColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioGiroDireccionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioGiroDireccion' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioGiroDireccionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroLocalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioGiroLocalidadColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioGiroLocalidad' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioGiroLocalidadColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioGiroProvinciaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioGiroProvincia' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioGiroProvinciaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroCodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioGiroCodPostalColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioGiroCodPostal' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioGiroCodPostalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnvioGiroPais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.EnvioGiroPaisColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'EnvioGiroPais' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.EnvioGiroPaisColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasPago1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.DiasPago1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'DiasPago1' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.DiasPago1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasPago2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.DiasPago2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'DiasPago2' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.DiasPago2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasPago3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.DiasPago3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'DiasPago3' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.DiasPago3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvisosPedidos() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.AvisosPedidosColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'AvisosPedidos' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.AvisosPedidosColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvisosPreparacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.AvisosPreparacionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'AvisosPreparacion' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.AvisosPreparacionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvisosVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.AvisosVentasColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'AvisosVentas' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.AvisosVentasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.ObservacionesColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.ObservacionesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.BancoNombreColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'BancoNombre' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.BancoNombreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.BancoDireccionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'BancoDireccion' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.BancoDireccionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoCodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.BancoCodPostalColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'BancoCodPostal' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.BancoCodPostalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoPoblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedoresAux.BancoPoblacionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'BancoPoblacion' de la tabla 'tProveedoresAux' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedoresAux.BancoPoblacionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
