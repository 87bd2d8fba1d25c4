Partial Public Class ArticulosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas
    
    Public Delegate Sub ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticulosRowChangeEvent)
    
    Public Delegate Sub Codigos_BarrasRowChangeEventHandler(ByVal sender As Object, ByVal e As Codigos_BarrasRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ArticulosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFamiliaNull()
            Me(Me.tableArticulos.TempFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempCodSubFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodSubFamiliaNull()
            Me(Me.tableArticulos.TempCodSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempCodFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodFamiliaNull()
            Me(Me.tableArticulos.TempCodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIVANull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIVANull()
            Me(Me.tableArticulos.TempIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempProveedorNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempProveedorNull()
            Me(Me.tableArticulos.TempProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempStockNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempStockNull()
            Me(Me.tableArticulos.TempStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCodigos_BarrasRows() As Codigos_BarrasRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Articulos_Codigos_Barras")),Codigos_BarrasRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Codigos_BarrasRow
        Inherits Global.System.Data.DataRow
        
        Private tableCodigos_Barras As Codigos_BarrasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodigos_Barras = CType(Me.Table,Codigos_BarrasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCodigoBarras() As Integer
            Get
                Return CType(Me(Me.tableCodigos_Barras.IDCodigoBarrasColumn),Integer)
            End Get
            Set
                Me(Me.tableCodigos_Barras.IDCodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tableCodigos_Barras.ArticuloIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCodigos_Barras.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodigos_Barras.CodigoBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoBarras' de la tabla 'Codigos_Barras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigos_Barras.CodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodigoBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodigos_Barras.TempCodigoBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigoBarras' de la tabla 'Codigos_Barras' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigos_Barras.TempCodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticulosRow() As ArticulosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Articulos_Codigos_Barras")),ArticulosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Articulos_Codigos_Barras"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoBarrasNull() As Boolean
            Return Me.IsNull(Me.tableCodigos_Barras.CodigoBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoBarrasNull()
            Me(Me.tableCodigos_Barras.CodigoBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodigoBarrasNull() As Boolean
            Return Me.IsNull(Me.tableCodigos_Barras.TempCodigoBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodigoBarrasNull()
            Me(Me.tableCodigos_Barras.TempCodigoBarrasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArticulosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ArticulosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArticulosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Codigos_BarrasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Codigos_BarrasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Codigos_BarrasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Codigos_BarrasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub onMovimientoExportacionImportacionEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onImportacionFinalizadaEventHandler(ByVal numCreados As Integer, ByVal numModificados As Integer, ByVal numFamCreadas As Integer, ByVal numSubFamCreadas As Integer, ByVal numTarifasCreadas As Integer, ByVal numTarifasModificadas As Integer)
End Class
