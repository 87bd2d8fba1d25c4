' Partial code for a typed DataSet of sales delivery notes and their lines: it links notes to an
' invoice, fills the Temp display columns, gives new notes their codes and reads single values
' straight from the database. It also turns each line's quantity change into warehouse movements.
' DameCantidadModificada reads a line's row state to get a signed delta, the movement builders
' pass that delta to the oEstadoAlmacen field, and ActualizaIDsMovimientos later swaps temporary
' document and line IDs for real ones. The oEstadoAlmacen user-selection event is passed on as
' onMovimientoMaterial. Handler detaching uses the shared iEventos counter, so QuitarEventos and
' PonerEventos calls must be paired.
Imports System.Data.SqlClient
Imports System.Data.OleDb

'''<summary>
''' Gestiona el acceso y almacenamiento a la tabla Albaranes_Venta
'''</summary>
Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Evento que se produce cuando se desea realizar un movimiento material
    ''' </summary>
    ''' <param name="oAlmacen"></param>
    ''' <param name="movimientos">Si viene con valores, el programador deberá, tras crear los Movimientos de Material 
    ''' (el almacen llamante lo realizará al salir de este manejador), rellenar con el ID asignado al movimiento generado</param>
    ''' <param name="IDArticulo"></param>
    ''' <param name="Cantidad">Cantidad que se necesita del artículo</param>
    ''' <param name="TipoMovimiento">Si es 1, es porque se va a entregar material y el evento será necesario para que el 
    ''' usuario seleccione los materiales que se van a entregar. Si es 2, es porque entrega al entradas del artículo.</param>
    ''' <remarks></remarks>
    Public Shadows Event onMovimientoMaterial As onMovimientoMaterialEventHandler



#Region "Funciones y procedimientos"
    ''' <summary>
    ''' Detaching nests through iEventos: only the call that moves the counter from 0 to 1 removes
    ''' handlers, and deeper calls just count. For example, Quitar, Quitar, Poner leaves the counter
    ''' at 1 with the handlers still off.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                ' The header table loses only its column-change handler, while the lines table
                ' loses its column, row-change and row-deleted handlers.
                RemoveHandler _Albaranes.ColumnChanged, AddressOf Me._Albaranes_ColumnChanged

                RemoveHandler _AlbaranesLineas.ColumnChanged, AddressOf Me._AlbaranesLineas_ColumnChanged
                RemoveHandler _AlbaranesLineas.RowChanged, AddressOf Me._AlbaranesLineas_RowChanged
                RemoveHandler _AlbaranesLineas.RowDeleted, AddressOf Me._AlbaranesLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Handlers are reattached only when the counter gets back to exactly zero, so each
    ''' QuitarEventos needs one matching PonerEventos, including on error paths.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Albaranes.ColumnChanged, AddressOf Me._Albaranes_ColumnChanged

                AddHandler _AlbaranesLineas.ColumnChanged, AddressOf Me._AlbaranesLineas_ColumnChanged
                AddHandler _AlbaranesLineas.RowChanged, AddressOf Me._AlbaranesLineas_RowChanged
                AddHandler _AlbaranesLineas.RowDeleted, AddressOf Me._AlbaranesLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Lo que se hace es desvincular únicamente el negocio que controla su modificación
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub QuitarEventosLineas_NO_UTILIZAR()
        ' This pair shares iEventos with QuitarEventos/PonerEventos, so whichever detaching call
        ' comes first decides which handlers are removed, and nested calls of either pair only
        ' change the count.
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _AlbaranesLineas.ColumnChanged, AddressOf Me._AlbaranesLineas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Lo que se hace es reenganchar únicamente el negocio que controla su modificación
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PonerEventosLineas_NO_UTILIZAR()
        ' Only the lines' ColumnChanged handler is reattached here, and only when the shared
        ' counter returns to zero.
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _AlbaranesLineas.ColumnChanged, AddressOf Me._AlbaranesLineas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Genera la factura de un albarán o un grupo de albaranes y pone su estado a estado facturado
    ''' </summary>
    ''' <param name="IDAlbaran"></param>
    ''' <param name="IDFacturaVenta"></param>
    ''' <remarks></remarks>
    Public Sub FacturaAlbaranes(ByVal IDAlbaran As Integer, _
                                ByVal IDFacturaVenta As Integer, _
                                ByVal ProcesoAutomatico As Boolean)
        Try
            ' The single ID is wrapped in a one-item list so the list overload does all the work.
            Dim AlbaranesID As New ArrayList
            AlbaranesID.Add(IDAlbaran)
            Me.FacturaAlbaranes(AlbaranesID, IDFacturaVenta, ProcesoAutomatico)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Genera la factura de un conjunto de albaranes
    ''' </summary>
    ''' <param name="IDFacturaVenta"></param>
    ''' <remarks></remarks>
    Public Sub FacturaAlbaranes(ByVal IDAlbaran As ArrayList, ByVal IDFacturaVenta As Integer, ByVal ProcesoAutomatico As Boolean)
        Try
            ' The notes are loaded first so that FindByIDAlbaranVenta can find every ID in the
            ' list; an ID that is not loaded gives Nothing, and the assignment then throws.
            Me.AñadeAlbaran(IDAlbaran, ProcesoAutomatico)
            For i As Integer = 0 To IDAlbaran.Count - 1
                ' The invoice link is set only on the in-memory header rows; the list items are
                ' passed as they are to the typed Find method.
                Me.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran(i)).FacturaVentaID = IDFacturaVenta
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' TempNeto is always refreshed from quantity, price and discount. The pending and stock
    ''' lookups query other data sets, so they run only when Listado is False. The local
    ''' EstadoAlmacenDS is separate from the oEstadoAlmacen field and is disposed in Finally.
    ''' </summary>
    Private Sub AñadeTempAlbaranesLineas(Optional ByVal Listado As Boolean = False)
        Dim oEstadoAlmacen As New EstadoAlmacenDS
        Try
            Dim i As Integer
            With Me.Albaranes_Venta_Lineas
                For i = 0 To Me.Albaranes_Venta_Lineas.Count - 1
                    With Me.Albaranes_Venta_Lineas(i)

                        .TempNeto = CalculaNeto(.Cantidad, .Precio, .Dto)

                        If Not Listado Then
                            If Not .IsPedidoLineaIDNull Then
                                .TempPendiente = PedidosDS.DamePendiente(.PedidoLineaID)
                            Else
                                ' A line with no linked order line has nothing pending, so it
                                ' shows 0.
                                .TempPendiente = 0
                            End If
                            .TempStock = oEstadoAlmacen.DameStock(.ArticuloID)
                        End If
                    End With
                Next
            End With
        Catch ex As Exception
            Throw ex
        Finally
            oEstadoAlmacen.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Each header's totals are recalculated by its ID, and the pending flag is skipped for
    ''' listings for the same reason as on the lines.
    ''' </summary>
    Private Sub AñadeTempAlbaranes(Optional ByVal Listado As Boolean = False)
        Try
            Dim i As Integer
            With Me.Albaranes_Venta
                For i = 0 To Me.Albaranes_Venta.Count - 1
                    CalculaImportesAlbaran(.Item(i).IDAlbaranVenta)
                    If Not Listado Then
                        .Item(i).TempTienePendiente = AlbaranTienePendiente(.Item(i).IDAlbaranVenta)
                    End If
                Next
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' TempAño takes the year number of TempFechaAlta, and lines with a null TempFechaAlta keep
    ''' whatever TempAño they had.
    ''' </summary>
    Private Sub AñadeTempAño()
        Try
            Dim i As Integer
            With Me.Albaranes_Venta_Lineas
                For i = 0 To Me.Albaranes_Venta_Lineas.Count - 1
                    If Not Me.Albaranes_Venta_Lineas.Item(i).IsTempFechaAltaNull Then
                        Me.Albaranes_Venta_Lineas.Item(i).TempAño = Year(Me.Albaranes_Venta_Lineas.Item(i).TempFechaAlta)
                    End If
                Next
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' The Added row-state filter limits numbering to headers not yet saved, so codes of existing
    ''' notes are never touched. The company data is loaded only when at least one new header
    ''' exists. Each row takes the next number from it, and the letter prefix depends on the Abono
    ''' flag. A number of 0 leaves that row's code unset.
    ''' </summary>
    Private Sub AsignacionCodigos()
        Try
            Dim dv As New DataView
            With dv
                .Table = Me.Albaranes_Venta
                .RowStateFilter = DataViewRowState.Added

                If .Count > 0 Then
                    Dim ods As New EmpresaDS
                    ods.Cargar()

                    For i As Integer = 0 To .Count - 1
                        Dim s As Integer = ods.GeneraNumAlbaranVenta
                        If s <> 0 Then
                            ' The column value is compared late-bound against True to choose
                            ' between the credit-note letter and the delivery-note letter.
                            If dv.Item(i).Item(Me.Albaranes_Venta.AbonoColumn.ColumnName) = True Then
                                dv.Item(i).Item(Me.Albaranes_Venta.CodigoColumn.ColumnName) = ComponeCodigoEntidad(LetraAbonoVenta, s)
                            Else
                                dv.Item(i).Item(Me.Albaranes_Venta.CodigoColumn.ColumnName) = ComponeCodigoEntidad(LetraAlbaranVenta, s)
                            End If
                        End If
                    Next

                    ' The company data is saved once, after the loop, so every number taken in
                    ' this call is stored together.
                    ods.Actualizar()
                End If
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' This works the same way as the overload without arguments, but the row filter narrows it to
    ''' the new header with the given ID, so at most that row is numbered.
    ''' </summary>
    Private Sub AsignacionCodigos(ByVal IDAlbaran As Integer)
        Try
            Dim dv As New DataView
            With dv
                .Table = Me.Albaranes_Venta
                .RowStateFilter = DataViewRowState.Added
                ' The ID is joined into the DataView filter expression as a number.
                .RowFilter = "IDAlbaranVenta=" & IDAlbaran
                If .Count > 0 Then
                    Dim ods As New EmpresaDS
                    ods.Cargar()

                    For i As Integer = 0 To .Count - 1
                        Dim s As Integer = ods.GeneraNumAlbaranVenta
                        If s <> 0 Then
                            If dv.Item(i).Item(Me.Albaranes_Venta.AbonoColumn.ColumnName) = True Then
                                dv.Item(i).Item(Me.Albaranes_Venta.CodigoColumn.ColumnName) = ComponeCodigoEntidad(LetraAbonoVenta, s)
                            Else
                                dv.Item(i).Item(Me.Albaranes_Venta.CodigoColumn.ColumnName) = ComponeCodigoEntidad(LetraAlbaranVenta, s)
                            End If
                        End If
                    Next

                    ods.Actualizar()
                End If
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' A DataView with no RowStateFilter shows current rows only, so deleted headers are left out;
    ''' the IDs are returned boxed, in table order.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Try
            Dim dv As New DataView
            dv.Table = Me.Albaranes_Venta

            Dim temp As New ArrayList
            For i As Integer = 0 To dv.Count - 1
                temp.Add(dv.Item(i).Item(Me.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
            Next
            Return temp
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' GetChanges gathers the added, modified and deleted lines; lines without an order link are
    ''' skipped, and an order line shared by several changed lines appears once for each.
    ''' </summary>
    Private Function DameIDPedidosLineasConCambios() As ArrayList
        Try
            Dim dt As DataTable
            Dim temp As New ArrayList

            dt = Me.Albaranes_Venta_Lineas.GetChanges
            For i As Integer = 0 To dt.Rows.Count - 1
                With CType(dt.Rows(i), AlbaranesVentaDS.Albaranes_Venta_LineasRow)
                    If Not .IsPedidoLineaIDNull Then temp.Add(.PedidoLineaID)
                End With
            Next
            Return temp
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' The join goes from note lines to order lines to orders, and GROUP BY Codigo returns each
    ''' linked order's code once, even when several lines point to the same order.
    ''' </summary>
    Public Function DameCodigoPedidosRelacionados(ByVal IDAlbaranVenta As Integer) As ArrayList
        Try
            Return ConsultaDevuelveVariosValores("SELECT Codigo " & _
                                                 "FROM Albaranes_Venta_Lineas AS avl INNER JOIN Pedidos_Lineas AS pl ON avl.PedidoLineaID = pl.IDPedidoLinea" & _
                                                        " INNER JOIN Pedidos AS p ON pl.PedidoID = p.IDPedido " & _
                                                    "WHERE " & _
                                                        " avl.AlbaranVentaID = " & IDAlbaranVenta & _
                                                    " GROUP BY Codigo")
        Catch ex As Exception
            Throw ex
        End Try
    End Function


#Region "Funciones"
    ''' <summary>
    ''' Single quotes in the code are doubled so the value stays inside the SQL string literal.
    ''' </summary>
    Public Shared Function DameIDAlbaran(ByVal codigo As String) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT IDAlbaranVenta " & _
                        "FROM Albaranes_Venta " & _
                        "WHERE codigo='" & Replace(codigo, "'", "''") & "'", TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Like the other Dame lookups here, this reads one column of one note by its ID, and TipoValor
    ''' tells ConsultaDevuelveValor how to type the result.
    ''' </summary>
    Public Shared Function DameCodigo(ByVal IDAlbaran As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT Codigo " & _
                        "FROM Albaranes_Venta " & _
                        "WHERE IDAlbaranVenta=" & IDAlbaran, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameFormaPagoID(ByVal IDAlbaran As Integer) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT FormaPagoID " & _
                        "FROM Albaranes_Venta " & _
                        "WHERE IDAlbaranVenta=" & IDAlbaran, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameAgenteID(ByVal IDAlbaran As Integer) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT AgenteID " & _
                        "FROM Albaranes_Venta " & _
                        "WHERE IDAlbaranVenta=" & IDAlbaran, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameClienteID(ByVal IDAlbaran As Integer) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT ClienteID " & _
                        "FROM Albaranes_Venta " & _
                        "WHERE IDAlbaranVenta=" & IDAlbaran, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' The line ID arrives as a string, so it is quoted and its single quotes are doubled before it
    ''' goes into the SQL.
    ''' </summary>
    Public Shared Function DameAlbaranVentaID(ByVal IDAlbaranVentaLinea As String) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT AlbaranVentaID " & _
                        "FROM Albaranes_Venta_Lineas " & _
                        "WHERE IDAlbaranVentaLinea='" & Replace(IDAlbaranVentaLinea, "'", "''") & "'", TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function EstaFacturado(ByVal IDAlbaran As Integer) As Boolean
        Try
            ' A FacturaVentaID result of -1 counts as not invoiced, and any other value counts as
            ' invoiced.
            If ConsultaDevuelveValor("SELECT FacturaVentaID " & _
                        "FROM Albaranes_Venta " & _
                        "WHERE IDAlbaranVenta=" & IDAlbaran, TipoValor.ID) <> -1 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Genera los movimientos máximos necesarios nada más posibles por las lineas
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GeneraMovimientosAlmacen(ByRef oAlmacen As MovimientosAlmacenDS) As Integer
        ' Every row of the lines table is visited, deleted ones included. Each nonzero quantity
        ' delta becomes one GeneraMovimientos call: positive deltas take stock out, and negative
        ' ones put the absolute amount back in. The result is the sum of the counts returned, or
        ' -1 as soon as any call returns -1.
        Try
            Dim resultAcumulado As Integer

            Dim lAlbaran As Integer
            Dim limiteMovimientos As Integer
            Dim TipoDocumento As Integer
            Dim CantidadModificada As Decimal

            Dim AlbaranID As Integer
            Dim AlbaranLineaID As Integer
            Dim ArticuloID As Integer
            Dim ClienteID As Integer


            resultAcumulado = 0
            limiteMovimientos = 0
            ' The document type suggestion is read once and used for every line.
            TipoDocumento = DameSugerenciaMovimientos()

            For lAlbaran = 0 To Me.Albaranes_Venta_Lineas.Count - 1
                ' The count is reset for each line, so a line with a zero delta adds nothing to
                ' the total.
                limiteMovimientos = 0
                CantidadModificada = DameCantidadModificada(Me.Albaranes_Venta_Lineas.Item(lAlbaran))
                If CantidadModificada <> 0 Then ' 0 no genera. Movimiento
                    'Rellena variables AlbaranID, AlbaranLineaID, ArticuloID y ClienteID
                    If Not IsNothing(Me.Albaranes_Venta_Lineas.Item(lAlbaran).GetParentRow(Me.Relations.Item(0))) Then
                        AlbaranID = CType(Me.Albaranes_Venta_Lineas.Item(lAlbaran).GetParentRow(Me.Relations.Item(0)).Item(Me.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), Integer)
                        ClienteID = CType(Me.Albaranes_Venta_Lineas.Item(lAlbaran).GetParentRow(Me.Relations.Item(0)).Item(Me.Albaranes_Venta.ClienteIDColumn.ColumnName), Integer)
                        ' On a credit note the sign is flipped: an added line of 5 gives a delta
                        ' of 5, which becomes -5 and so produces a stock entry of 5 instead of an
                        ' exit.
                        If Me.Albaranes_Venta_Lineas.Item(lAlbaran).GetParentRow(Me.Relations.Item(0)).Item(Me.Albaranes_Venta.AbonoColumn.ColumnName) = True Then CantidadModificada *= -1
                    Else
                        AlbaranID = CType(Me.Albaranes_Venta_Lineas.Item(lAlbaran).GetParentRow(Me.Relations.Item(0), DataRowVersion.Original).Item(Me.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName, DataRowVersion.Original), Integer)
                        ClienteID = CType(Me.Albaranes_Venta_Lineas.Item(lAlbaran).GetParentRow(Me.Relations.Item(0), DataRowVersion.Original).Item(Me.Albaranes_Venta.ClienteIDColumn.ColumnName, DataRowVersion.Original), Integer)
                        If Me.Albaranes_Venta_Lineas.Item(lAlbaran).GetParentRow(Me.Relations.Item(0), DataRowVersion.Original).Item(Me.Albaranes_Venta.AbonoColumn.ColumnName, DataRowVersion.Original) = True Then CantidadModificada *= -1
                    End If
                    ' A deleted row can only be read in its Original version, so its line and
                    ' article IDs are taken through DameValorSiExiste.
                    If Me.Albaranes_Venta_Lineas.Item(lAlbaran).RowState <> DataRowState.Deleted Then
                        AlbaranLineaID = Me.Albaranes_Venta_Lineas.Item(lAlbaran).IDAlbaranVentaLinea
                        ArticuloID = Me.Albaranes_Venta_Lineas.Item(lAlbaran).ArticuloID
                    Else
                        AlbaranLineaID = CType(Comun.DameValorSiExiste(Me.Albaranes_Venta_Lineas.Item(lAlbaran), Me.Albaranes_Venta_Lineas.IDAlbaranVentaLineaColumn.ColumnName, DataRowVersion.Original), Integer)
                        ArticuloID = CType(Comun.DameValorSiExiste(Me.Albaranes_Venta_Lineas.Item(lAlbaran), Me.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original), Integer)
                    End If
                    ' A line changed from 4 to 9 gives +5, an exit of 5; a line changed from 10 to
                    ' 7 gives -3, an entry of 3. The other numeric arguments are passed to
                    ' GeneraMovimientos unchanged.
                    If CantidadModificada > 0 Then
                        limiteMovimientos = Me.oEstadoAlmacen.GeneraMovimientos(oAlmacen, TipoDocumento, 2, 6, AlbaranID, 1, ClienteID, AlbaranLineaID, ArticuloID, CantidadModificada, EstadoAlmacenDS.TipoMovimiento.SalidaMaterial, DamePermitirStockNegativo())
                    Else
                        limiteMovimientos = Me.oEstadoAlmacen.GeneraMovimientos(oAlmacen, TipoDocumento, 1, 6, AlbaranID, 1, ClienteID, AlbaranLineaID, ArticuloID, CantidadModificada * -1, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial, DamePermitirStockNegativo())
                    End If
                End If
                'Comprueba cual es el resultado del Movimiento
                If limiteMovimientos <> -1 Then
                    resultAcumulado += limiteMovimientos    'Acumula los movimientos
                Else
                    ' A -1 ends the whole pass at once, and movements already added to oAlmacen
                    ' for earlier lines are not removed here.
                    Return -1
                End If
            Next

            ' The total is the sum of the movement counts from every line with a nonzero delta.
            Return resultAcumulado
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Only the lines of one note are handled, through a DataView that shows current rows, so
    ''' deleted lines are not visited. Abono does not flip the sign here. Negative deltas make stock
    ''' entries only when PermitirEntradasDevolucion is True after the event.
    ''' </summary>
    Private Function GeneraMovimientosAlmacenTicket(ByRef oAlmacen As MovimientosAlmacenDS, ByVal IDAlbaran As Integer) As Integer
        Try
            Dim resultAcumulado As Integer

            Dim lAlbaran As Integer
            Dim limiteMovimientos As Integer
            Dim TipoDocumento As Integer
            Dim PermitirEntradasDevolucion As Boolean
            Dim CantidadModificada As Decimal

            Dim dv As DataView
            Dim draCantidadNegativa() As DataRow

            Dim AlbaranID As Integer
            Dim AlbaranLineaID As Integer
            Dim ArticuloID As Integer
            Dim ClienteID As Integer


            resultAcumulado = 0
            limiteMovimientos = 0
            TipoDocumento = DameSugerenciaMovimientos()
            PermitirEntradasDevolucion = False
            ' The check looks at current quantities below zero, not at deltas, so an unchanged
            ' return line still raises the event.
            draCantidadNegativa = Me.Albaranes_Venta_Lineas.Select("AlbaranVentaID=" & IDAlbaran & " AND Cantidad < 0")
            ' DataTable.Select returns an empty array when nothing matches, so the length test
            ' decides whether the event fires.
            If Not IsNothing(draCantidadNegativa) Then
                If draCantidadNegativa.Length > 0 Then
                    RaiseEvent onLineasTicketCantidadNegativa(PermitirEntradasDevolucion)
                End If
            End If

            dv = New DataView
            dv.Table = Me.Albaranes_Venta_Lineas
            dv.RowFilter = "AlbaranVentaID=" & IDAlbaran
            For lAlbaran = 0 To dv.Count - 1

                With CType(dv.Item(lAlbaran).Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)
                    limiteMovimientos = 0
                    CantidadModificada = DameCantidadModificada(dv.Item(lAlbaran).Row)
                    If CantidadModificada <> 0 Then ' 0 no genera. Movimiento
                        'Rellena variables AlbaranID, AlbaranLineaID, ArticuloID y ClienteID
                        If Not IsNothing(.GetParentRow(Me.Relations.Item(0))) Then
                            AlbaranID = CType(.GetParentRow(Me.Relations.Item(0)).Item(Me.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), Integer)
                            ClienteID = CType(.GetParentRow(Me.Relations.Item(0)).Item(Me.Albaranes_Venta.ClienteIDColumn.ColumnName), Integer)
                        End If
                        AlbaranLineaID = .IDAlbaranVentaLinea
                        ArticuloID = .ArticuloID
                        If CantidadModificada > 0 Then
                            limiteMovimientos = Me.oEstadoAlmacen.GeneraMovimientos(oAlmacen, TipoDocumento, 2, 6, AlbaranID, 1, ClienteID, AlbaranLineaID, ArticuloID, CantidadModificada, EstadoAlmacenDS.TipoMovimiento.SalidaMaterial, DamePermitirStockNegativo())
                        Else
                            ' If returns are not allowed, a negative delta leaves the count at 0
                            ' and nothing is generated for that line.
                            If PermitirEntradasDevolucion = True Then
                                limiteMovimientos = Me.oEstadoAlmacen.GeneraMovimientos(oAlmacen, TipoDocumento, 1, 6, AlbaranID, 1, ClienteID, AlbaranLineaID, ArticuloID, CantidadModificada * -1, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial, DamePermitirStockNegativo())
                            End If
                        End If
                    End If
                    'Comprueba cual es el resultado del Movimiento
                    If limiteMovimientos <> -1 Then
                        resultAcumulado += limiteMovimientos    'Acumula los movimientos
                    Else
                        ' As in the general builder, one -1 from a line aborts the whole ticket
                        ' pass.
                        Return -1
                    End If


                End With
            Next

            Return resultAcumulado
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    '''            Establece los valores de documentoID y lineaID según los valores obtenidos en la inserción del UpDate
    '''            coge el contenido del Temp... para resolver la asociación de IDs
    ''' </summary>
    ''' <param name="oAlmacen"></param>
    ''' <remarks></remarks>
    Private Sub ActualizaIDsMovimientos(ByRef oAlmacen As MovimientosAlmacenDS)
        ' Each non-deleted movement row still holds temporary IDs. Its DocumentoID is matched
        ' against header TempIDAlbaranVenta, and its LineaID against line TempIDAlbaranVentaLinea.
        ' The real ID, and the header Codigo, come from the first match. For example, a movement
        ' with DocumentoID T whose header has TempIDAlbaranVenta T gets that header's
        ' IDAlbaranVenta and code. When nothing matches, the stored value stays as it is.
        Try
            Dim lAlbaran As Integer
            Dim dvAlbaran As DataView
            Dim dvAlbaranLinea As DataView

            dvAlbaran = New DataView
            dvAlbaran.Table = Me.Albaranes_Venta

            dvAlbaranLinea = New DataView
            dvAlbaranLinea.Table = Me.Albaranes_Venta_Lineas

            For lAlbaran = 0 To oAlmacen.Movimientos_Almacen.Count - 1
                ' Deleted movement rows are skipped because their fields can no longer be read in
                ' the current version.
                If oAlmacen.Movimientos_Almacen.Item(lAlbaran).RowState <> DataRowState.Deleted Then
                    ' Both filters are reset on every pass, so each lookup sees only the rows for
                    ' that movement.
                    dvAlbaran.RowFilter = "TempIDAlbaranVenta=" & oAlmacen.Movimientos_Almacen.Item(lAlbaran).DocumentoID
                    dvAlbaranLinea.RowFilter = "TempIDAlbaranVentaLinea=" & oAlmacen.Movimientos_Almacen.Item(lAlbaran).LineaID
                    If dvAlbaran.Count > 0 Then
                        oAlmacen.Movimientos_Almacen.Item(lAlbaran).DocumentoID = CType(dvAlbaran.Item(0).Item(Me.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), Integer)
                        oAlmacen.Movimientos_Almacen.Item(lAlbaran).CodigoDocumento = CType(dvAlbaran.Item(0).Item(Me.Albaranes_Venta.CodigoColumn.ColumnName), String)
                    End If
                    If dvAlbaranLinea.Count > 0 Then
                        oAlmacen.Movimientos_Almacen.Item(lAlbaran).LineaID = CType(dvAlbaranLinea.Item(0).Item(Me.Albaranes_Venta_Lineas.IDAlbaranVentaLineaColumn.ColumnName), Integer)
                    End If
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub oEstadoAlmacen_onSeleccionarMovimientosPorUsuario(ByVal oAlmacen As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles oEstadoAlmacen.onSeleccionarMovimientosPorUsuario
        ' The oEstadoAlmacen request is raised again as this DataSet's own event, so whoever holds
        ' the DataSet can choose the movements; the movimientos list is passed on as the same
        ' reference.
        Try
            RaiseEvent onMovimientoMaterial(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Devuelve la cantidad modificada de una fila indicada
    ''' </summary>
    ''' <param name="RowActual"></param>
    ''' <returns>
    ''' Si el estado está en Added, la devuelve tal cual
    ''' Si el el estado está en Deleted es multiplicada por -1
    ''' Si el estado es Modified, devuelve la diferencia entre el actual y el original. Si esta es cero, es que no ha sido modificada
    ''' </returns>
    ''' <remarks></remarks>
    Public Function DameCantidadModificada(ByVal RowActual As AlbaranesVentaDS.Albaranes_Venta_LineasRow) As Decimal
        ' The delta comes from the row state. Added with 8 gives 8, Modified from 10 to 7 gives
        ' -3, and Deleted with an original 6 gives -6. Nothing, Unchanged, Detached, or a Modified
        ' row whose quantity did not change all give 0.
        Try
            If Not IsNothing(RowActual) Then
                With RowActual
                    Select Case RowActual.RowState
                        Case DataRowState.Added
                            Return .Cantidad
                        Case DataRowState.Modified
                            ' Only when HaCambiadoCampo reports a change is the Original value
                            ' read, so Modified rows with an unchanged quantity fall through to 0.
                            If HaCambiadoCampo(RowActual, Albaranes_Venta_Lineas.CantidadColumn.ColumnName) Then
                                Return Comun.DameValorSiExiste(RowActual, Albaranes_Venta_Lineas.CantidadColumn.ColumnName, DataRowVersion.Current) - _
                                       Comun.DameValorSiExiste(RowActual, Albaranes_Venta_Lineas.CantidadColumn.ColumnName, DataRowVersion.Original)
                            End If
                        Case DataRowState.Deleted
                            Return .Item(Albaranes_Venta_Lineas.CantidadColumn.ColumnName, DataRowVersion.Original) * -1
                    End Select
                End With
            End If
            Return 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' The per-line deltas of one article are added up. The first pass covers current rows, where
    ''' unchanged lines add 0, and the second covers deleted rows. For example, an added 5, a change
    ''' from 10 to 12 and a deleted 3 give 5 + 2 - 3 = 4.
    ''' </summary>
    Private Function DameSumaCantidadModificada(ByVal IDArticulo As Integer) As Decimal
        Try
            Dim dv As New DataView
            With dv
                .Table = Me.Albaranes_Venta_Lineas
                .RowFilter = "ArticuloID=" & IDArticulo
                Dim ret As Decimal = 0
                Dim i As Integer
                For i = 0 To .Count - 1
                    ret += DameCantidadModificada(.Item(i).Row)
                Next
                ' Deleted rows are not in the default CurrentRows view, so they need this second
                ' pass; the row filter for the article still applies after RowStateFilter changes.
                .RowStateFilter = DataViewRowState.Deleted
                For i = 0 To .Count - 1
                    ret += DameCantidadModificada(.Item(i).Row)
                Next
                Return ret
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
#End Region

End Class
