Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tSubfamiliasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tFamiliasRow() As tFamiliasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tSubfamilias_tFamilias")),tFamiliasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tSubfamilias_tFamilias"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaVentasNull() As Boolean
            Return Me.IsNull(Me.tabletSubfamilias.CuentaVentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaVentasNull()
            Me(Me.tabletSubfamilias.CuentaVentasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tArticulosRow
        Inherits Global.System.Data.DataRow
        
        Private tabletArticulos As tArticulosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletArticulos = CType(Me.Table,tArticulosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDArticulo() As Integer
            Get
                Return CType(Me(Me.tabletArticulos.IDArticuloColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulos.IDArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodArticulo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.CodArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodArticulo' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.CodArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubfamiliaID() As Integer
            Get
                Return CType(Me(Me.tabletArticulos.SubfamiliaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulos.SubfamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoAlfa() As String
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.CodigoAlfaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoAlfa' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.CodigoAlfaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.PrecioVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioVenta' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.PrecioVentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadPrecio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.UnidadPrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadPrecio' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.UnidadPrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioCosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.PrecioCostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosto' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.PrecioCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioMedioP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.PrecioMedioPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioMedioP' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.PrecioMedioPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioUltimaCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.PrecioUltimaCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioUltimaCompra' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.PrecioUltimaCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoEan() As String
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.CodigoEanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoEan' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.CodigoEanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Trazabilidad' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.TrazabilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Normalizado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.NormalizadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Normalizado' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.NormalizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoteProveedor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.LoteProveedorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LoteProveedor' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.LoteProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuministradoCajas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.SuministradoCajasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SuministradoCajas' de la tabla 'tArticulos' es DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.SuministradoCajasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadesCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.UnidadesCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadesCaja' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.UnidadesCajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlazoReposicion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.PlazoReposicionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PlazoReposicion' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.PlazoReposicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Compuesto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.CompuestoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Compuesto' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.CompuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedidaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.UnidadMedidaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadMedidaID' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.UnidadMedidaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorDefectoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.ProveedorDefectoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProveedorDefectoID' de la tabla 'tArticulos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.ProveedorDefectoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IvaID() As Integer
            Get
                Return CType(Me(Me.tabletArticulos.IvaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulos.IvaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dimension() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.DimensionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dimension' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.DimensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caducidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.CaducidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Caducidad' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.CaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ingredientes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.IngredientesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ingredientes' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.IngredientesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.ClienteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteID' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.ClienteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualizaPrecioCosto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.ActualizaPrecioCostoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ActualizaPrecioCosto' de la tabla 'tArticulos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.ActualizaPrecioCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodSubFamilia() As String
            Get
                Return CType(Me(Me.tabletArticulos.TempCodSubFamiliaColumn),String)
            End Get
            Set
                Me(Me.tabletArticulos.TempCodSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodFamilia() As Integer
            Get
                Return CType(Me(Me.tabletArticulos.TempCodFamiliaColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulos.TempCodFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIVA() As Integer
            Get
                Return CType(Me(Me.tabletArticulos.TempIVAColumn),Integer)
            End Get
            Set
                Me(Me.tabletArticulos.TempIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempRazonSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tabletArticulos.TempRazonSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempRazonSocial' de la tabla 'tArticulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletArticulos.TempRazonSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.CodArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodArticuloNull()
            Me(Me.tabletArticulos.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoAlfaNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.CodigoAlfaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoAlfaNull()
            Me(Me.tabletArticulos.CodigoAlfaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tabletArticulos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioVentaNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.PrecioVentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioVentaNull()
            Me(Me.tabletArticulos.PrecioVentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadPrecioNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.UnidadPrecioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadPrecioNull()
            Me(Me.tabletArticulos.UnidadPrecioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioCostoNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.PrecioCostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioCostoNull()
            Me(Me.tabletArticulos.PrecioCostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioMedioPNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.PrecioMedioPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioMedioPNull()
            Me(Me.tabletArticulos.PrecioMedioPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioUltimaCompraNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.PrecioUltimaCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioUltimaCompraNull()
            Me(Me.tabletArticulos.PrecioUltimaCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoEanNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.CodigoEanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoEanNull()
            Me(Me.tabletArticulos.CodigoEanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.TrazabilidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrazabilidadNull()
            Me(Me.tabletArticulos.TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNormalizadoNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.NormalizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNormalizadoNull()
            Me(Me.tabletArticulos.NormalizadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoteProveedorNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.LoteProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoteProveedorNull()
            Me(Me.tabletArticulos.LoteProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSuministradoCajasNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.SuministradoCajasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSuministradoCajasNull()
            Me(Me.tabletArticulos.SuministradoCajasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadesCajaNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.UnidadesCajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadesCajaNull()
            Me(Me.tabletArticulos.UnidadesCajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlazoReposicionNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.PlazoReposicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlazoReposicionNull()
            Me(Me.tabletArticulos.PlazoReposicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompuestoNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.CompuestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompuestoNull()
            Me(Me.tabletArticulos.CompuestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadMedidaIDNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.UnidadMedidaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadMedidaIDNull()
            Me(Me.tabletArticulos.UnidadMedidaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProveedorDefectoIDNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.ProveedorDefectoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProveedorDefectoIDNull()
            Me(Me.tabletArticulos.ProveedorDefectoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDimensionNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.DimensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDimensionNull()
            Me(Me.tabletArticulos.DimensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaducidadNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.CaducidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaducidadNull()
            Me(Me.tabletArticulos.CaducidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngredientesNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.IngredientesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngredientesNull()
            Me(Me.tabletArticulos.IngredientesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteIDNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.ClienteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteIDNull()
            Me(Me.tabletArticulos.ClienteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tabletArticulos.ObservacionesColumn)
        End Function
        
    End Class
    
End Class
