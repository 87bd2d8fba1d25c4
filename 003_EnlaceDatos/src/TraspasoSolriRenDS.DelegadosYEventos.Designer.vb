Partial Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' A handler for this type must take an Object and a tClientesTarifasRowChangeEvent. The sender
    ''' arrives typed as Object and must be cast before any table member is used. Changing the
    ''' parameter types or count breaks every method bound to this delegate with AddressOf.
    ''' </summary>
    Public Delegate Sub tClientesTarifasRowChangeEventHandler(ByVal sender As Object, ByVal e As tClientesTarifasRowChangeEvent)
    
    Public Delegate Sub tCliCondicionRowChangeEventHandler(ByVal sender As Object, ByVal e As tCliCondicionRowChangeEvent)
    
    Public Delegate Sub tCliOfertasRowChangeEventHandler(ByVal sender As Object, ByVal e As tCliOfertasRowChangeEvent)
    
    Public Delegate Sub tProOfertasRowChangeEventHandler(ByVal sender As Object, ByVal e As tProOfertasRowChangeEvent)
    
    Public Delegate Sub tProCondicionRowChangeEventHandler(ByVal sender As Object, ByVal e As tProCondicionRowChangeEvent)
    
    Public Delegate Sub tArticulosCodigoBarrasRowChangeEventHandler(ByVal sender As Object, ByVal e As tArticulosCodigoBarrasRowChangeEvent)
    
    Public Delegate Sub tCliDirEnvioRowChangeEventHandler(ByVal sender As Object, ByVal e As tCliDirEnvioRowChangeEvent)
    
    Public Delegate Sub tArticulosTarifasRowChangeEventHandler(ByVal sender As Object, ByVal e As tArticulosTarifasRowChangeEvent)
    
    Public Delegate Sub tAgentesRowChangeEventHandler(ByVal sender As Object, ByVal e As tAgentesRowChangeEvent)
    
    Public Delegate Sub tFormasPagoRowChangeEventHandler(ByVal sender As Object, ByVal e As tFormasPagoRowChangeEvent)
    
    Public Delegate Sub tSectorActividadRowChangeEventHandler(ByVal sender As Object, ByVal e As tSectorActividadRowChangeEvent)
    
    Public Delegate Sub tZonaVentasRowChangeEventHandler(ByVal sender As Object, ByVal e As tZonaVentasRowChangeEvent)
    
    Public Delegate Sub tAlmacenUbiLoteRowChangeEventHandler(ByVal sender As Object, ByVal e As tAlmacenUbiLoteRowChangeEvent)
    
    Public Delegate Sub tTarifasRowChangeEventHandler(ByVal sender As Object, ByVal e As tTarifasRowChangeEvent)
    
    Public Delegate Sub tArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As tArticulosRowChangeEvent)
    
    Public Delegate Sub tClientesAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As tClientesAuxRowChangeEvent)
    
    Public Delegate Sub tClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As tClientesRowChangeEvent)
    
    Public Delegate Sub tFamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As tFamiliasRowChangeEvent)
    
    Public Delegate Sub tProveedoresAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As tProveedoresAuxRowChangeEvent)
    
    Public Delegate Sub tProveedoresRowChangeEventHandler(ByVal sender As Object, ByVal e As tProveedoresRowChangeEvent)
    
    Public Delegate Sub tSubfamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As tSubfamiliasRowChangeEvent)
    
    ''' <summary>
    ''' These are the event arguments for a row change in the tClientesTarifas table. They pair the
    ''' changed row with the action that caused the change. The GeneratedCodeAttribute marks the
    ''' class as produced by the typed data set generator, so edits here are lost when the designer
    ''' regenerates the file from the schema. Every RowChangeEvent class below follows the same
    ''' shape and the same rules.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tClientesTarifasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This keeps a reference to the caller's row, because DataRow is a reference type. The
        ''' event object does not own the row, and the row outlives the event.
        ''' </summary>
        Private eventRow As tClientesTarifasRow
        
        ''' <summary>
        ''' Action is a DataRowAction flags value, such as Add, Change, Delete, Commit or Rollback.
        ''' Test it with And or HasFlag rather than =, because combined values such as
        ''' ChangeCurrentAndOriginal exist.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these members when Just My
        ''' Code is on. A breakpoint placed inside them may not be hit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tClientesTarifasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The returned row is the live object the table holds, not a snapshot. If the row is
        ''' changed after the event, its values change here too. When Action is Delete, reading a
        ''' column's current value throws DeletedRowInaccessibleException. Read the original version
        ''' instead, or only read before the row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tClientesTarifasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action is fixed at construction, and no member changes it afterwards. It always reports
        ''' the action given when the event was created, even if the row changes again before a
        ''' handler reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' These are the row-change arguments for tCliCondicion. They follow the same rules as
    ''' tClientesTarifasRowChangeEvent: the row is held by reference, and Action is a flags value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tCliCondicionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tCliCondicionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tCliCondicionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tCliCondicionRow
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
    Public Class tCliOfertasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tCliOfertasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tCliOfertasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tCliOfertasRow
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
    
    ''' <summary>
    ''' These are the row-change arguments for tProOfertas. Row is the live row, so when Action is
    ''' Delete its current values cannot be read.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tProOfertasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tProOfertasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tProOfertasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tProOfertasRow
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
    Public Class tProCondicionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tProCondicionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tProCondicionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tProCondicionRow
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
    Public Class tArticulosCodigoBarrasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tArticulosCodigoBarrasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tArticulosCodigoBarrasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tArticulosCodigoBarrasRow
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
    Public Class tCliDirEnvioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tCliDirEnvioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tCliDirEnvioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tCliDirEnvioRow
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
    Public Class tArticulosTarifasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tArticulosTarifasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tArticulosTarifasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tArticulosTarifasRow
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
    
    ''' <summary>
    ''' These are the row-change arguments for tAgentes. Nothing for row is stored as given, and Row
    ''' then returns Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tAgentesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tAgentesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tAgentesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tAgentesRow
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
    Public Class tFormasPagoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tFormasPagoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tFormasPagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tFormasPagoRow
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
    Public Class tSectorActividadRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tSectorActividadRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tSectorActividadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tSectorActividadRow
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
    Public Class tZonaVentasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tZonaVentasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tZonaVentasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tZonaVentasRow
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
    Public Class tAlmacenUbiLoteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tAlmacenUbiLoteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tAlmacenUbiLoteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tAlmacenUbiLoteRow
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
    
    ''' <summary>
    ''' These are the row-change arguments for tTarifas. Row and Action are read-only and are set
    ''' once, in the constructor.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tTarifasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tTarifasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tTarifasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tTarifasRow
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
    
    ''' <summary>
    ''' Actual and Total are plain Integers, so percentage arithmetic needs care. With Actual 37 and
    ''' Total 250, Actual * 100 \ Total gives 14 because integer division truncates. If Total is 0,
    ''' the \ operator throws DivideByZeroException, while / returns Infinity or NaN. Actual * 100
    ''' overflows Integer once Actual passes 21,474,836, and that throws OverflowException unless
    ''' overflow checks are turned off. Widen to Long or Double first. The same arithmetic applies
    ''' to every MasUno delegate below.
    ''' </summary>
    Public Delegate Sub onStockMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    ''' <summary>
    ''' Start and end signals carry no arguments, so a handler learns nothing about the record count
    ''' here. The Total only arrives with the first MasUno call, and a run with no records may never
    ''' deliver one.
    ''' </summary>
    Public Delegate Sub onStockInicioEventHandler()
    
    Public Delegate Sub onStockFinEventHandler()
    
    ''' <summary>
    ''' This reports per-item progress for the Articulos pass. Guard the Total before dividing, as
    ''' described for the Stock progress delegate.
    ''' </summary>
    Public Delegate Sub onArticulosMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onArticulosInicioEventHandler()
    
    Public Delegate Sub onArticulosFinEventHandler()
    
    Public Delegate Sub onTarifasVentaMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    ''' <summary>
    ''' This has the same signature as onTarifasVentaMasUnoEventHandler. A method written for one
    ''' can be bound to either, so a single handler cannot tell which pass called it unless separate
    ''' handlers are attached.
    ''' </summary>
    Public Delegate Sub onTarifasCompraMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onSubfamiliasMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    ''' <summary>
    ''' onTarifasInicio and onTarifasFin take no arguments, so a handler cannot tell from them
    ''' whether a sale or a purchase price pass is starting or ending. The two MasUno types above
    ''' are the only callbacks that differ by that name.
    ''' </summary>
    Public Delegate Sub onTarifasInicioEventHandler()
    
    Public Delegate Sub onTarifasFinEventHandler()
    
    Public Delegate Sub onAgentesMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onAgentesInicioEventHandler()
    
    Public Delegate Sub onAgentesFinEventHandler()
    
    Public Delegate Sub onFormasPagoMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onFormasPagoInicioEventHandler()
    
    Public Delegate Sub onFormasPagoFinEventHandler()
    
    Public Delegate Sub onFormasTarifasMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onFormasTarifasInicioEventHandler()
    
    Public Delegate Sub onFormasTarifasFinEventHandler()
    
    ''' <summary>
    ''' The lowercase actual parameter does not clash with Actual elsewhere, because Visual Basic
    ''' names are case-insensitive. Callers that pass actual:= or Actual:= as a named argument keep
    ''' working either way.
    ''' </summary>
    Public Delegate Sub onCondicionesClienteMasUnoEventHandler(ByVal actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onCondicionesClienteInicioEventHandler()
    
    Public Delegate Sub onCondicionesClienteFinEventHandler()
    
    Public Delegate Sub onCondicionesProveedorMasUnoEventHandler(ByVal actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onCondicionesProveedorInicioEventHandler()
    
    Public Delegate Sub onCondicionesProveedorFinEventHandler()
    
    Public Delegate Sub onClientesMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onClientesInicioEventHandler()
    
    Public Delegate Sub onClientesFinEventHandler()
    
    ''' <summary>
    ''' This reports per-item progress for the Proveedores pass. It takes two Integer values in the
    ''' order Actual, Total, and nothing checks that Actual stays within Total.
    ''' </summary>
    Public Delegate Sub onProveedoresMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onProveedoresInicioEventHandler()
    
    Public Delegate Sub onProveedoresFinEventHandler()
    
    Public Delegate Sub onFamiliasMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onFamiliasInicioEventHandler()
    
    Public Delegate Sub onFamiliasFinEventHandler()
    
    Public Delegate Sub onSectoresMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onSectoresInicioEventHandler()
    
    Public Delegate Sub onSectoresFinEventHandler()
    
    Public Delegate Sub onZonaVentasMasUnoEventHandler(ByVal Actual As Integer, ByVal Total As Integer)
    
    Public Delegate Sub onZonaVentasInicioEventHandler()
    
    Public Delegate Sub onZonaVentasFinEventHandler()
    
End Class
