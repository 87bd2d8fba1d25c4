Option Strict Off
Option Explicit On

Partial Public Class AlbaranesCompraDS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub Albaranes_Compra_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Albaranes_Compra_LineasRowChangeEvent)
    
    Public Delegate Sub Albaranes_CompraRowChangeEventHandler(ByVal sender As Object, ByVal e As Albaranes_CompraRowChangeEvent)
    
    Partial Public Class Bases_ImponiblesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteIVANull()
            Me(Me.tableBases_Imponibles.ImporteIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteRecargoNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.ImporteRecargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteRecargoNull()
            Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTieneRecargoNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.TieneRecargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTieneRecargoNull()
            Me(Me.tableBases_Imponibles.TieneRecargoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Public Delegate Sub Bases_ImponiblesRowChangeEventHandler(ByVal sender As Object, ByVal e As Bases_ImponiblesRowChangeEvent)
    
    Public Delegate Sub onCambioTarifaEnLineaEventHandler(ByVal Precio As Decimal, ByVal Dto As Decimal)
    
    Public Delegate Sub onMovimientoMaterialEventHandler(ByVal MovimientosRealizados As MovimientosAlmacenDS, ByRef movimientos As ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento)
    
    Public Delegate Sub onSeleccionarArticuloVariosCodigosBarrasEventHandler(ByVal CodigoBarras As String, ByRef IDArticulo As Integer)
    
    Public Delegate Sub onErrorAlbaranSinLineasEventHandler()
    
    Public Delegate Sub onErrorCambioProveedorConLineasEnlazadasEventHandler()
    
    Public Delegate Sub onErrorCambioArticuloConMovimientosEventHandler()
    
    Public Delegate Sub onErrorCambioArticuloEnLineaEnlazadaEventHandler()
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Albaranes_CompraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Albaranes_CompraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Albaranes_CompraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Albaranes_CompraRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Albaranes_Compra_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Albaranes_Compra_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Albaranes_Compra_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Albaranes_Compra_LineasRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Bases_ImponiblesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Bases_ImponiblesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Bases_ImponiblesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Bases_ImponiblesRow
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
End Class
