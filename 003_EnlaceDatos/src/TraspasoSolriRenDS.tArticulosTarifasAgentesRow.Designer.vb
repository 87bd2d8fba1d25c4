Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tArticulosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tabletArticulos.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualizaPrecioCostoNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.ActualizaPrecioCostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualizaPrecioCostoNull()
            Me(Me.tabletArticulos.ActualizaPrecioCostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.TempRazonSocialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempRazonSocialNull()
            Me(Me.tabletArticulos.TempRazonSocialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettArticulosTarifasRows() As tArticulosTarifasRow()
            If (Me.Table.ChildRelations("FK_tArticulosTarifas_tArticulos") Is Nothing) Then
                Return New tArticulosTarifasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tArticulosTarifas_tArticulos")),tArticulosTarifasRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettArticulosCodigoBarrasRows() As tArticulosCodigoBarrasRow()
            If (Me.Table.ChildRelations("tArticulos_tArticulosCodigoBarras") Is Nothing) Then
                Return New tArticulosCodigoBarrasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tArticulos_tArticulosCodigoBarras")),tArticulosCodigoBarrasRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tArticulosTarifasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletArticulosTarifas As tArticulosTarifasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletArticulosTarifas = CType(Me.Table,tArticulosTarifasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDArticulosTarifas() As Integer
            Get
                Return CType(Me(Me.tabletArticulosTarifas.IDArticulosTarifasColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulosTarifas.IDArticulosTarifasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tabletArticulosTarifas.ArticuloIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulosTarifas.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TarifaID() As Integer
            Get
                Return CType(Me(Me.tabletArticulosTarifas.TarifaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulosTarifas.TarifaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tabletArticulosTarifas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tabletArticulosTarifas.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tArticulosRow() As tArticulosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tArticulosTarifas_tArticulos")),tArticulosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tArticulosTarifas_tArticulos"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tAgentesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletAgentes As tAgentesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletAgentes = CType(Me.Table,tAgentesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAgente() As Integer
            Get
                Return CType(Me(Me.tabletAgentes.IDAgenteColumn),Integer)
            End Get
            Set
                Me(Me.tabletAgentes.IDAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.Apellido1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Apellido1' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.Apellido1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.Apellido2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Apellido2' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.Apellido2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DNI() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.DNIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DNI' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.DNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.PoblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CP' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComisionID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletAgentes.ComisionIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComisionID' de la tabla 'tAgentes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAgentes.ComisionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tabletAgentes.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tabletAgentes.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellido1Null() As Boolean
            Return Me.IsNull(Me.tabletAgentes.Apellido1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellido1Null()
            Me(Me.tabletAgentes.Apellido1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellido2Null() As Boolean
            Return Me.IsNull(Me.tabletAgentes.Apellido2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellido2Null()
            Me(Me.tabletAgentes.Apellido2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNINull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.DNIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNINull()
            Me(Me.tabletAgentes.DNIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.TelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoNull()
            Me(Me.tabletAgentes.TelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tabletAgentes.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.PoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoblacionNull()
            Me(Me.tabletAgentes.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tabletAgentes.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPNull()
            Me(Me.tabletAgentes.CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComisionIDNull() As Boolean
            Return Me.IsNull(Me.tabletAgentes.ComisionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComisionIDNull()
            Me(Me.tabletAgentes.ComisionIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tFormasPagoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletFormasPago As tFormasPagoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletFormasPago = CType(Me.Table,tFormasPagoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDFormaPago() As Integer
            Get
                Return CType(Me(Me.tabletFormasPago.IDFormaPagoColumn),Integer)
            End Get
            Set
                Me(Me.tabletFormasPago.IDFormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoEfectoID() As Integer
            Get
                Return CType(Me(Me.tabletFormasPago.TipoEfectoIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletFormasPago.TipoEfectoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroGiros() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.NumeroGirosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroGiros' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.NumeroGirosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasEntreVto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.DiasEntreVtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiasEntreVto' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.DiasEntreVtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasPrimerVto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.DiasPrimerVtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiasPrimerVto' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.DiasPrimerVtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACartera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.ACarteraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ACartera' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.ACarteraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtoPP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.DtoPPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DtoPP' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.DtoPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Recargo' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.RecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Porcentaje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.PorcentajeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Porcentaje' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.PorcentajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCobroPago() As String
            Get
                Try 
                    Return CType(Me(Me.tabletFormasPago.TempCobroPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCobroPago' de la tabla 'tFormasPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletFormasPago.TempCobroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tabletFormasPago.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroGirosNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.NumeroGirosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroGirosNull()
            Me(Me.tabletFormasPago.NumeroGirosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasEntreVtoNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.DiasEntreVtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasEntreVtoNull()
            Me(Me.tabletFormasPago.DiasEntreVtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasPrimerVtoNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.DiasPrimerVtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasPrimerVtoNull()
            Me(Me.tabletFormasPago.DiasPrimerVtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACarteraNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.ACarteraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACarteraNull()
            Me(Me.tabletFormasPago.ACarteraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtoPPNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.DtoPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtoPPNull()
            Me(Me.tabletFormasPago.DtoPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecargoNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.RecargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecargoNull()
            Me(Me.tabletFormasPago.RecargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcentajeNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.PorcentajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcentajeNull()
            Me(Me.tabletFormasPago.PorcentajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCobroPagoNull() As Boolean
            Return Me.IsNull(Me.tabletFormasPago.TempCobroPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCobroPagoNull()
            Me(Me.tabletFormasPago.TempCobroPagoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tSectorActividadRow
        Inherits Global.System.Data.DataRow
        
        Private tabletSectorActividad As tSectorActividadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletSectorActividad = CType(Me.Table,tSectorActividadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSector() As Integer
            Get
                Return CType(Me(Me.tabletSectorActividad.IDSectorColumn),Integer)
            End Get
            Set
                Me(Me.tabletSectorActividad.IDSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletSectorActividad.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'tSectorActividad' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletSectorActividad.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tabletSectorActividad.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tabletSectorActividad.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
