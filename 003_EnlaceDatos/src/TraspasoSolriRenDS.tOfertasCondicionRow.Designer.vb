Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tCliCondicionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliCondicion.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'tCliCondicion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliCondicion.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.CadenaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaIDNull()
            Me(Me.tabletCliCondicion.CadenaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupoIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.GrupoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupoIDNull()
            Me(Me.tabletCliCondicion.GrupoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.ClienteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteIDNull()
            Me(Me.tabletCliCondicion.ClienteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.FamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamiliaIDNull()
            Me(Me.tabletCliCondicion.FamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.SubFamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubFamiliaIDNull()
            Me(Me.tabletCliCondicion.SubFamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticuloIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.ArticuloIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticuloIDNull()
            Me(Me.tabletCliCondicion.ArticuloIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioNetoNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.PrecioNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioNetoNull()
            Me(Me.tabletCliCondicion.PrecioNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.DescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoNull()
            Me(Me.tabletCliCondicion.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicioNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.FechaInicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicioNull()
            Me(Me.tabletCliCondicion.FechaInicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tabletCliCondicion.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tabletCliCondicion.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tCliOfertasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletCliOfertas As tCliOfertasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletCliOfertas = CType(Me.Table,tCliOfertasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCliOfertas() As Integer
            Get
                Return CType(Me(Me.tabletCliOfertas.IDCliOfertasColumn),Integer)
            End Get
            Set
                Me(Me.tabletCliOfertas.IDCliOfertasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.CadenaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaID' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.CadenaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.GrupoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GrupoID' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.GrupoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.ClienteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteID' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.ClienteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.FamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FamiliaID' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.FamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.SubFamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubFamiliaID' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.SubFamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.ArticuloIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ArticuloID' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.PrecioNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioNeto' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.PrecioNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.FechaInicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicio' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.FechaInicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletCliOfertas.CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'tCliOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletCliOfertas.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.CadenaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaIDNull()
            Me(Me.tabletCliOfertas.CadenaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupoIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.GrupoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupoIDNull()
            Me(Me.tabletCliOfertas.GrupoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.ClienteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteIDNull()
            Me(Me.tabletCliOfertas.ClienteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.FamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamiliaIDNull()
            Me(Me.tabletCliOfertas.FamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.SubFamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubFamiliaIDNull()
            Me(Me.tabletCliOfertas.SubFamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticuloIDNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.ArticuloIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticuloIDNull()
            Me(Me.tabletCliOfertas.ArticuloIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioNetoNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.PrecioNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioNetoNull()
            Me(Me.tabletCliOfertas.PrecioNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.DescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoNull()
            Me(Me.tabletCliOfertas.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicioNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.FechaInicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicioNull()
            Me(Me.tabletCliOfertas.FechaInicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tabletCliOfertas.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tabletCliOfertas.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tabletCliOfertas.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tProOfertasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletProOfertas As tProOfertasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletProOfertas = CType(Me.Table,tProOfertasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProOfertas() As Integer
            Get
                Return CType(Me(Me.tabletProOfertas.IDProOfertasColumn),Integer)
            End Get
            Set
                Me(Me.tabletProOfertas.IDProOfertasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Return CType(Me(Me.tabletProOfertas.ProveedorIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletProOfertas.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProOfertas.FamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FamiliaID' de la tabla 'tProOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProOfertas.FamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProOfertas.SubFamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubFamiliaID' de la tabla 'tProOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProOfertas.SubFamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProOfertas.ArticuloIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ArticuloID' de la tabla 'tProOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProOfertas.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProOfertas.PrecioNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioNeto' de la tabla 'tProOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProOfertas.PrecioNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProOfertas.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' de la tabla 'tProOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProOfertas.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletProOfertas.FechaInicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicio' de la tabla 'tProOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProOfertas.FechaInicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletProOfertas.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'tProOfertas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProOfertas.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tabletProOfertas.FamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamiliaIDNull()
            Me(Me.tabletProOfertas.FamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tabletProOfertas.SubFamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubFamiliaIDNull()
            Me(Me.tabletProOfertas.SubFamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticuloIDNull() As Boolean
            Return Me.IsNull(Me.tabletProOfertas.ArticuloIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticuloIDNull()
            Me(Me.tabletProOfertas.ArticuloIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioNetoNull() As Boolean
            Return Me.IsNull(Me.tabletProOfertas.PrecioNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioNetoNull()
            Me(Me.tabletProOfertas.PrecioNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tabletProOfertas.DescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoNull()
            Me(Me.tabletProOfertas.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicioNull() As Boolean
            Return Me.IsNull(Me.tabletProOfertas.FechaInicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicioNull()
            Me(Me.tabletProOfertas.FechaInicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tabletProOfertas.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tabletProOfertas.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tProCondicionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletProCondicion As tProCondicionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletProCondicion = CType(Me.Table,tProCondicionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProCondicion() As Integer
            Get
                Return CType(Me(Me.tabletProCondicion.IDProCondicionColumn),Integer)
            End Get
            Set
                Me(Me.tabletProCondicion.IDProCondicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Return CType(Me(Me.tabletProCondicion.ProveedorIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletProCondicion.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProCondicion.FamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FamiliaID' de la tabla 'tProCondicion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProCondicion.FamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProCondicion.SubFamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubFamiliaID' de la tabla 'tProCondicion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProCondicion.SubFamiliaIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
