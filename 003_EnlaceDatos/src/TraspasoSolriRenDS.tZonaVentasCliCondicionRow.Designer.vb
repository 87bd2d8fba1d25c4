Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tZonaVentasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletZonaVentas As tZonaVentasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletZonaVentas = CType(Me.Table,tZonaVentasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDZonaVentas() As Integer
            Get
                Return CType(Me(Me.tabletZonaVentas.IDZonaVentasColumn),Integer)
            End Get
            Set
                Me(Me.tabletZonaVentas.IDZonaVentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletZonaVentas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'tZonaVentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletZonaVentas.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tabletZonaVentas.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tabletZonaVentas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tAlmacenUbiLoteRow
        Inherits Global.System.Data.DataRow
        
        Private tabletAlmacenUbiLote As tAlmacenUbiLoteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletAlmacenUbiLote = CType(Me.Table,tAlmacenUbiLoteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAlmacenUbiLote() As Integer
            Get
                Return CType(Me(Me.tabletAlmacenUbiLote.IDAlmacenUbiLoteColumn),Integer)
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.IDAlmacenUbiLoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlmacenArtID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.AlmacenArtIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlmacenArtID' de la tabla 'tAlmacenUbiLote' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.AlmacenArtIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.Ubicacion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion1' de la tabla 'tAlmacenUbiLote' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.Ubicacion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.Ubicacion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion2' de la tabla 'tAlmacenUbiLote' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.Ubicacion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.Ubicacion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion3' de la tabla 'tAlmacenUbiLote' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.Ubicacion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.Ubicacion4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion4' de la tabla 'tAlmacenUbiLote' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.Ubicacion4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lote' de la tabla 'tAlmacenUbiLote' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.CaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Caducidad' de la tabla 'tAlmacenUbiLote' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.CaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.StockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Stock' de la tabla 'tAlmacenUbiLote' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.StockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoteProveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.LoteProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LoteProveedor' de la tabla 'tAlmacenUbiLote' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.LoteProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodigo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletAlmacenUbiLote.TempCodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigo' de la tabla 'tAlmacenUbiLote' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletAlmacenUbiLote.TempCodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlmacenArtIDNull() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.AlmacenArtIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlmacenArtIDNull()
            Me(Me.tabletAlmacenUbiLote.AlmacenArtIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion1Null() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.Ubicacion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion1Null()
            Me(Me.tabletAlmacenUbiLote.Ubicacion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion2Null() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.Ubicacion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion2Null()
            Me(Me.tabletAlmacenUbiLote.Ubicacion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion3Null() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.Ubicacion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion3Null()
            Me(Me.tabletAlmacenUbiLote.Ubicacion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion4Null() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.Ubicacion4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion4Null()
            Me(Me.tabletAlmacenUbiLote.Ubicacion4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.LoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoteNull()
            Me(Me.tabletAlmacenUbiLote.LoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaducidadNull() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.CaducidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaducidadNull()
            Me(Me.tabletAlmacenUbiLote.CaducidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockNull() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.StockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockNull()
            Me(Me.tabletAlmacenUbiLote.StockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoteProveedorNull() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.LoteProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoteProveedorNull()
            Me(Me.tabletAlmacenUbiLote.LoteProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodigoNull() As Boolean
            Return Me.IsNull(Me.tabletAlmacenUbiLote.TempCodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodigoNull()
            Me(Me.tabletAlmacenUbiLote.TempCodigoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tTarifasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletTarifas As tTarifasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTarifas = CType(Me.Table,tTarifasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTarifa() As Integer
            Get
                Return CType(Me(Me.tabletTarifas.IDTarifaColumn),Integer)
            End Get
            Set
                Me(Me.tabletTarifas.IDTarifaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tabletTarifas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tabletTarifas.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletTarifas.GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'General' de la tabla 'tTarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTarifas.GeneralColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeneralNull() As Boolean
            Return Me.IsNull(Me.tabletTarifas.GeneralColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeneralNull()
            Me(Me.tabletTarifas.GeneralColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tClientesTarifasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletClientesTarifas As tClientesTarifasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletClientesTarifas = CType(Me.Table,tClientesTarifasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDClientesTarifas() As Integer
            Get
                Return CType(Me(Me.tabletClientesTarifas.IDClientesTarifasColumn),Integer)
            End Get
            Set
                Me(Me.tabletClientesTarifas.IDClientesTarifasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientesTarifas.ClienteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteID' de la tabla 'tClientesTarifas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesTarifas.ClienteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientesTarifas.GrupoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GrupoID' de la tabla 'tClientesTarifas' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesTarifas.GrupoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientesTarifas.CadenaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaID' de la tabla 'tClientesTarifas' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesTarifas.CadenaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TarifaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientesTarifas.TarifaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TarifaID' de la tabla 'tClientesTarifas' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesTarifas.TarifaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orden() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientesTarifas.OrdenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Orden' de la tabla 'tClientesTarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientesTarifas.OrdenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteIDNull() As Boolean
            Return Me.IsNull(Me.tabletClientesTarifas.ClienteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteIDNull()
            Me(Me.tabletClientesTarifas.ClienteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupoIDNull() As Boolean
            Return Me.IsNull(Me.tabletClientesTarifas.GrupoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupoIDNull()
            Me(Me.tabletClientesTarifas.GrupoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaIDNull() As Boolean
            Return Me.IsNull(Me.tabletClientesTarifas.CadenaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaIDNull()
            Me(Me.tabletClientesTarifas.CadenaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarifaIDNull() As Boolean
            Return Me.IsNull(Me.tabletClientesTarifas.TarifaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarifaIDNull()
            Me(Me.tabletClientesTarifas.TarifaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdenNull() As Boolean
            Return Me.IsNull(Me.tabletClientesTarifas.OrdenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdenNull()
            Me(Me.tabletClientesTarifas.OrdenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tCliCondicionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletCliCondicion As tCliCondicionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletCliCondicion = CType(Me.Table,tCliCondicionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCliCondicion() As Integer
            Get
                Return CType(Me(Me.tabletCliCondicion.IDCliCondicionColumn),Integer)
            End Get
            Set
                Me(Me.tabletCliCondicion.IDCliCondicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.CadenaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaID' de la tabla 'tCliCondicion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.CadenaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.GrupoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GrupoID' de la tabla 'tCliCondicion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.GrupoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.ClienteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteID' de la tabla 'tCliCondicion' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.ClienteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.FamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FamiliaID' de la tabla 'tCliCondicion' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.FamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.SubFamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubFamiliaID' de la tabla 'tCliCondicion' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.SubFamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.ArticuloIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ArticuloID' de la tabla 'tCliCondicion' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.PrecioNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioNeto' de la tabla 'tCliCondicion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.PrecioNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' de la tabla 'tCliCondicion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.FechaInicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicio' de la tabla 'tCliCondicion' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.FechaInicioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
