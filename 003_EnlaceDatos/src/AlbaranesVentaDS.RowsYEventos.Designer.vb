Option Strict Off
Option Explicit On

Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub Albaranes_VentaRowChangeEventHandler(ByVal sender As Object, ByVal e As Albaranes_VentaRowChangeEvent)
    
    Public Delegate Sub Albaranes_Venta_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Albaranes_Venta_LineasRowChangeEvent)
    
    Public Delegate Sub Bases_ImponiblesRowChangeEventHandler(ByVal sender As Object, ByVal e As Bases_ImponiblesRowChangeEvent)
    
    Public Delegate Sub onAvisoClienteEfectosImpagadosEventHandler()
    
    Public Delegate Sub onAvisoPreparacionEventHandler(ByVal Aviso As String)
    
    Public Delegate Sub onCambioImporteAlbaranEventHandler(ByVal IDAlbaranVenta As Integer, ByVal ImporteNuevo As Decimal)
    
    Public Delegate Sub onCambioTarifaEnLineaEventHandler(ByVal Precio As Decimal, ByVal Dto As Decimal)
    
    Public Delegate Sub onErrorAlbaranSinLineasEventHandler()
    
    Public Delegate Sub onErrorCambioArticuloConMovimientosEventHandler()
    
    Public Delegate Sub onErrorCambioArticuloEnLineaEnlazadaEventHandler()
    
    Public Delegate Sub onErrorCambioClienteConLineasEnlazadasEventHandler()
    
    Public Delegate Sub onErrorPedidoEstadoIncorrectoEventHandler()
    
    Public Delegate Sub onLineasTicketCantidadNegativaEventHandler(ByRef Respuesta As Boolean)
    
    Public Delegate Sub onMovimientoMaterialEventHandler(ByVal MovimientosRealizados As MovimientosAlmacenDS, ByRef movimientos As Global.System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento)
    
    Public Delegate Sub onSeleccionarArticuloVariosCodigosBarrasEventHandler(ByVal CodigoBarras As String, ByRef IDArticulo As Integer)
    
    Partial Public Class Albaranes_Venta_LineasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempClienteIDNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempClienteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempNombreComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNombreComercialNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempNombreComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAñoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempAñoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAñoNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempAñoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Bases_ImponiblesRow
        Inherits Global.System.Data.DataRow
        
        Private tableBases_Imponibles As Bases_ImponiblesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBases_Imponibles = CType(Me.Table,Bases_ImponiblesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDBaseImponible() As Integer
            Get
                Return CType(Me(Me.tableBases_Imponibles.IDBaseImponibleColumn),Integer)
            End Get
            Set
                Me(Me.tableBases_Imponibles.IDBaseImponibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlbaranVentaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.AlbaranVentaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlbaranVentaID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.AlbaranVentaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.IVAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVAID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.IVAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseImponible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.BaseImponibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseImponible' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.BaseImponibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoEquivalencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia' de la tabla 'Bases_Imponibles' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.ImporteIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteRecargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.ImporteRecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRecargo' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TieneRecargo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.TieneRecargoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TieneRecargo' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.TieneRecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Albaranes_VentaRow() As Albaranes_VentaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Albaranes_Venta_Bases_Imponibles")),Albaranes_VentaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Albaranes_Venta_Bases_Imponibles"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlbaranVentaIDNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.AlbaranVentaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlbaranVentaIDNull()
            Me(Me.tableBases_Imponibles.AlbaranVentaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVAIDNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.IVAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVAIDNull()
            Me(Me.tableBases_Imponibles.IVAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaseImponibleNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.BaseImponibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaseImponibleNull()
            Me(Me.tableBases_Imponibles.BaseImponibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableBases_Imponibles.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecargoEquivalenciaNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.RecargoEquivalenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecargoEquivalenciaNull()
            Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteIVANull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.ImporteIVAColumn)
        End Function
        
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Albaranes_VentaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Albaranes_VentaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Albaranes_VentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Albaranes_VentaRow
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
    Public Class Albaranes_Venta_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Albaranes_Venta_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Albaranes_Venta_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Albaranes_Venta_LineasRow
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
