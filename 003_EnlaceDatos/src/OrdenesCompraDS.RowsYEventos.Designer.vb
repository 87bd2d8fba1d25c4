Option Strict Off
Option Explicit On

Partial Public Class OrdenesCompraDS
    Inherits DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Pairs an order header with a view over its lines. This is a Structure, so a copy duplicates
    ''' only the two references. Both copies share the same row and the same DataView, and changing
    ''' the view's filter or sort through one copy is seen through the other.
    ''' </summary>
    Public Structure InfoOrdenCompra
        Public rowOrdenCompra As OrdenesCompraDS.Ordenes_CompraRow
        Public LineasOrdenesCompra As DataView
    End Structure

    Public Delegate Sub onAvisoPedidoEventHandler(ByVal Aviso As String)
    ''' <summary>
    ''' Price and discount travel together in one call, so a handler receives both values even if it
    ''' uses only one.
    ''' </summary>
    Public Delegate Sub onCambioTarifaEnLineaEventHandler(ByVal Precio As Decimal, ByVal Dto As Decimal)
    Public Delegate Sub onErrorCambioArticuloEnLineaEnlazadaEventHandler()
    Public Delegate Sub onErrorCambioProveedorConLineasEnlazadasEventHandler()
    ''' <summary>
    ''' IDArticulo is passed ByRef, so the handler writes the selected article ID back into the
    ''' raiser's variable. If no handler assigns it, the raiser keeps the value it passed in. With
    ''' several handlers attached, each one sees the previous handler's value and the last
    ''' assignment wins.
    ''' </summary>
    Public Delegate Sub onSeleccionarArticuloVariosCodigosBarrasEventHandler(ByVal CodigoBarras As String, ByRef IDArticulo As Integer)

#Region " Código generado por el Diseñador de componentes "

    ''' <summary>
    ''' Handlers receive the typed row through the event argument, so they need no cast from
    ''' DataRow.
    ''' </summary>
    Public Delegate Sub Ordenes_CompraRowChangeEventHandler(ByVal sender As Object, ByVal e As Ordenes_CompraRowChangeEvent)

    Public Delegate Sub Ordenes_Compra_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Ordenes_Compra_LineasRowChangeEvent)

    Public Delegate Sub Bases_ImponiblesRowChangeEventHandler(ByVal sender As Object, ByVal e As Bases_ImponiblesRowChangeEvent)

    Partial Public Class Ordenes_CompraRow
        Inherits DataRow

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors, so an exception raised
        ''' here is reported at the caller's line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempObservacionesPedidoNull() As Boolean
            ' True when the column holds DBNull. Test this before any typed read of
            ' TempObservacionesPedido.
            Return IsNull(Me.tableOrdenes_Compra.TempObservacionesPedidoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempObservacionesPedidoNull()
            ' Clears the column to DBNull. The Is/Set Null pair is the only way this class exposes
            ' that state.
            Me(Me.tableOrdenes_Compra.TempObservacionesPedidoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempFormaPagoNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra.TempFormaPagoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempFormaPagoNull()
            Me(Me.tableOrdenes_Compra.TempFormaPagoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetBases_ImponiblesRows() As OrdenesCompraDS.Bases_ImponiblesRow()
            ' The relation name is shared with Bases_ImponiblesRow.Ordenes_CompraRow and must stay
            ' identical in both places. A header with no tax bases yields an empty array.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Ordenes_Compra_Bases_Imponibles")), OrdenesCompraDS.Bases_ImponiblesRow())
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOrdenes_Compra_LineasRows() As OrdenesCompraDS.Ordenes_Compra_LineasRow()
            ' This relation name must match the one the line row's Ordenes_CompraRow property
            ' uses. If either is renamed alone, headers and lines stop linking. The cast of the
            ' whole array works because a typed child table builds arrays of its own row type. A
            ' header with no lines yields an empty array, not Nothing.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_ordenes_compra_ordenes_compra_lineas")), OrdenesCompraDS.Ordenes_Compra_LineasRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Ordenes_Compra_LineasRow
        Inherits DataRow

        Private tableOrdenes_Compra_Lineas As Ordenes_Compra_LineasDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to the typed lines table. The field caches the result so
            ' every accessor reaches the typed columns without repeating the cast. The constructor
            ' is Friend, so code outside the assembly cannot build these rows directly.
            Me.tableOrdenes_Compra_Lineas = CType(Me.Table, Ordenes_Compra_LineasDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDOrdenCompraLinea() As Integer
            Get
                ' Unlike the nullable columns, this getter has no Try. A DBNull value surfaces as
                ' a bare InvalidCastException, and there is no IsNull helper for this column.
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.IDOrdenCompraLineaColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableOrdenes_Compra_Lineas.IDOrdenCompraLineaColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrdenCompraID() As Integer
            Get
                ' Not nullable on lines, unlike OrdenCompraID on Bases_Imponibles. Reading it
                ' after the header link has been cleared throws InvalidCastException.
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.OrdenCompraIDColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableOrdenes_Compra_Lineas.OrdenCompraIDColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.ArticuloIDColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableOrdenes_Compra_Lineas.ArticuloIDColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descripcion() As String
            Get
                Try
                    ' A DBNull value fails this cast, and the catch turns it into a
                    ' StrongTypingException. Call IsDescripcionNull first when the column may be
                    ' empty.
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.DescripcionColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Ordenes_Compra_Lineas' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableOrdenes_Compra_Lineas.DescripcionColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.CantidadColumn), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableOrdenes_Compra_Lineas.CantidadColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.PrecioColumn), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableOrdenes_Compra_Lineas.PrecioColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dto() As Decimal
            Get
                Try
                    ' Dto may be DBNull, so check IsDtoNull before reading. How a missing discount
                    ' is priced is left to the caller, since this getter only throws.
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.DtoColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Dto' de la tabla 'Ordenes_Compra_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableOrdenes_Compra_Lineas.DtoColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cumplimentada() As Boolean
            Get
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.CumplimentadaColumn), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableOrdenes_Compra_Lineas.CumplimentadaColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaEntrega() As Date
            Get
                ' No null helper exists for the delivery date. The column must hold a date before
                ' this is read, or InvalidCastException follows.
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.FechaEntregaColumn), Date)
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableOrdenes_Compra_Lineas.FechaEntregaColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempNeto() As Decimal
            Get
                Try
                    ' All Temp columns on a line are nullable and have Is/Set Null helpers. Each
                    ' getter raises StrongTypingException on DBNull instead of returning a
                    ' default.
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.TempNetoColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Ordenes_Compra_Lineas' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableOrdenes_Compra_Lineas.TempNetoColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempCantidadServida() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.TempCantidadServidaColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempCantidadServida' de la tabla 'Ordenes_Compra_Lineas' e" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableOrdenes_Compra_Lineas.TempCantidadServidaColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempOrdenCompra() As String
            Get
                Try
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.TempOrdenCompraColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempOrdenCompra' de la tabla 'Ordenes_Compra_Lineas' es DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableOrdenes_Compra_Lineas.TempOrdenCompraColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempValida() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.TempValidaColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempValida' de la tabla 'Ordenes_Compra_Lineas' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableOrdenes_Compra_Lineas.TempValidaColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecargoEquivalencia() As Boolean
            Get
                ' This is a Boolean flag per line. Bases_ImponiblesRow has a Decimal column with
                ' the same name, so the two must not be mixed up when copying values between
                ' tables.
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.RecargoEquivalenciaColumn), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableOrdenes_Compra_Lineas.RecargoEquivalenciaColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempProveedor() As String
            Get
                Try
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.TempProveedorColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempProveedor' de la tabla 'Ordenes_Compra_Lineas' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableOrdenes_Compra_Lineas.TempProveedorColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IVAID() As Integer
            Get
                Return CType(Me(Me.tableOrdenes_Compra_Lineas.IVAIDColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableOrdenes_Compra_Lineas.IVAIDColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempCodigo() As String
            Get
                Try
                    Return CType(Me(Me.tableOrdenes_Compra_Lineas.TempCodigoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempCodigo' de la tabla 'Ordenes_Compra_Lineas' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableOrdenes_Compra_Lineas.TempCodigoColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ordenes_CompraRow() As Ordenes_CompraRow
            Get
                ' Returns Nothing when no header in the relation matches this line's
                ' OrdenCompraID, so check the result before using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ordenes_compra_ordenes_compra_lineas")), Ordenes_CompraRow)
            End Get
            Set(ByVal Value As Ordenes_CompraRow)
                ' Assigning a header copies its key into this line's OrdenCompraID. Assigning
                ' Nothing sets that column to DBNull, and OrdenCompraID then throws on read
                ' because its getter has no null handling.
                Me.SetParentRow(Value, Me.Table.ParentRelations("FK_ordenes_compra_ordenes_compra_lineas"))
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescripcionNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.DescripcionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescripcionNull()
            Me(Me.tableOrdenes_Compra_Lineas.DescripcionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDtoNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.DtoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDtoNull()
            Me(Me.tableOrdenes_Compra_Lineas.DtoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempNetoNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.TempNetoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempNetoNull()
            Me(Me.tableOrdenes_Compra_Lineas.TempNetoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempCantidadServidaNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.TempCantidadServidaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempCantidadServidaNull()
            Me(Me.tableOrdenes_Compra_Lineas.TempCantidadServidaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempOrdenCompraNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.TempOrdenCompraColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempOrdenCompraNull()
            Me(Me.tableOrdenes_Compra_Lineas.TempOrdenCompraColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempValidaNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.TempValidaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempValidaNull()
            Me(Me.tableOrdenes_Compra_Lineas.TempValidaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempProveedorNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.TempProveedorColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempProveedorNull()
            Me(Me.tableOrdenes_Compra_Lineas.TempProveedorColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempCodigoNull() As Boolean
            Return IsNull(Me.tableOrdenes_Compra_Lineas.TempCodigoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempCodigoNull()
            Me(Me.tableOrdenes_Compra_Lineas.TempCodigoColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Bases_ImponiblesRow
        Inherits DataRow

        Private tableBases_Imponibles As Bases_ImponiblesDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Same pattern as the line row. The cast fails unless the row is created by a
            ' Bases_ImponiblesDataTable.
            Me.tableBases_Imponibles = CType(Me.Table, Bases_ImponiblesDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDBaseImponible() As Integer
            Get
                Return CType(Me(Me.tableBases_Imponibles.IDBaseImponibleColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableBases_Imponibles.IDBaseImponibleColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the line's OrdenCompraID, this link is nullable. A base row can exist without a
        ''' header, and reading the ID then raises StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OrdenCompraID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.OrdenCompraIDColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'OrdenCompraID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableBases_Imponibles.OrdenCompraIDColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IVAID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.IVAIDColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'IVAID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableBases_Imponibles.IVAIDColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BaseImponible() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.BaseImponibleColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'BaseImponible' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableBases_Imponibles.BaseImponibleColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IVA() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.IVAColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'IVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableBases_Imponibles.IVAColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' This is a Decimal on tax bases, while the line's RecargoEquivalencia is a Boolean. The
        ''' same name carries different types across the two tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecargoEquivalencia() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'RecargoEquivalencia' de la tabla 'Bases_Imponibles' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteIVA() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.ImporteIVAColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ImporteIVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableBases_Imponibles.ImporteIVAColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteRecargo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.ImporteRecargoColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ImporteRecargo' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' This flag is a separate column from the RecargoEquivalencia and ImporteRecargo amounts.
        ''' Each of them can be DBNull independently.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TieneRecargo() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableBases_Imponibles.TieneRecargoColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TieneRecargo' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableBases_Imponibles.TieneRecargoColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ordenes_CompraRow() As Ordenes_CompraRow
            Get
                ' Returns Nothing when no header carries this base's OrdenCompraID, which includes
                ' the case where that column is DBNull.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ordenes_Compra_Bases_Imponibles")), Ordenes_CompraRow)
            End Get
            Set(ByVal Value As Ordenes_CompraRow)
                ' Assigning Nothing sets OrdenCompraID to DBNull. On this table
                ' IsOrdenCompraIDNull reports that state, and the getter raises
                ' StrongTypingException.
                Me.SetParentRow(Value, Me.Table.ParentRelations("Ordenes_Compra_Bases_Imponibles"))
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOrdenCompraIDNull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.OrdenCompraIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOrdenCompraIDNull()
            Me(Me.tableBases_Imponibles.OrdenCompraIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIVAIDNull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.IVAIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIVAIDNull()
            Me(Me.tableBases_Imponibles.IVAIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBaseImponibleNull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.BaseImponibleColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBaseImponibleNull()
            Me(Me.tableBases_Imponibles.BaseImponibleColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIVANull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.IVAColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIVANull()
            Me(Me.tableBases_Imponibles.IVAColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRecargoEquivalenciaNull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.RecargoEquivalenciaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRecargoEquivalenciaNull()
            Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteIVANull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.ImporteIVAColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteIVANull()
            Me(Me.tableBases_Imponibles.ImporteIVAColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteRecargoNull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.ImporteRecargoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteRecargoNull()
            Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTieneRecargoNull() As Boolean
            Return IsNull(Me.tableBases_Imponibles.TieneRecargoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTieneRecargoNull()
            Me(Me.tableBases_Imponibles.TieneRecargoColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Ordenes_CompraRowChangeEvent
        Inherits EventArgs

        Private eventRow As Ordenes_CompraRow
        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Ordenes_CompraRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Row and action are fixed here. Both properties are read-only, so a handler cannot
            ' point the event at another row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Ordenes_CompraRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Ordenes_Compra_LineasRowChangeEvent
        Inherits EventArgs

        Private eventRow As Ordenes_Compra_LineasRow
        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Ordenes_Compra_LineasRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Same as the header event. The row and action cannot change after construction.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Ordenes_Compra_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Bases_ImponiblesRowChangeEvent
        Inherits EventArgs

        Private eventRow As Bases_ImponiblesRow
        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Bases_ImponiblesRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Same as the header event. The row and action cannot change after construction.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Bases_ImponiblesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
#End Region
End Class
