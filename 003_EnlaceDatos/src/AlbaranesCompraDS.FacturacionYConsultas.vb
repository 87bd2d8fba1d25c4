' Adds the operational side of the purchase albarán dataset: counted attaching of change handlers,
' linking albaranes to a purchase invoice, numbering new albaranes, filling computed Temp columns,
' turning line quantity changes into stock movements, and reading single header fields straight
' from the database. Handler wiring hangs on the shared counter iEventos, which PonerEventos
' decrements and which re-attaches handlers only when it returns to zero, so every suppression
' must be balanced. GeneraMovimientosAlmacen asks DameCantidadModificada for each line's signed
' quantity change and adds movements to a caller-supplied MovimientosAlmacenDS.
' ActualizaIDsMovimientos then maps the temporary IDs in those movements to the current IDs.
Option Strict Off
Option Explicit On

Partial Public Class AlbaranesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Decrements the shared counter and attaches the four table handlers only when it reaches
    ''' zero, so nested suppress and restore pairs attach them once, at the outermost restore. If
    ''' the counter stood at 2, the first call leaves it at 1 and attaches nothing, and the second
    ''' brings it to 0 and attaches all four.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Albaranes.ColumnChanged, AddressOf _Albaranes_ColumnChanged
                AddHandler _AlbaranesLineas.ColumnChanged, AddressOf _AlbaranesLineas_ColumnChanged
                AddHandler _AlbaranesLineas.Albaranes_Compra_LineasRowChanged, AddressOf _AlbaranesLineas_Albaranes_Compra_LineasRowChanged
                AddHandler _AlbaranesLineas.RowDeleted, AddressOf _AlbaranesLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Increments the same counter and detaches only the lines ColumnChanged handler, and only on
    ''' the step from 0 to 1; the header handler and the other line handlers stay attached.
    ''' </summary>
    Public Sub QuitarEventosLineas_NO_UTILIZAR()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _AlbaranesLineas.ColumnChanged, AddressOf _AlbaranesLineas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the call above for the lines ColumnChanged handler. It shares iEventos with
    ''' PonerEventos, so whichever restore call brings the count to zero decides which handlers get
    ''' attached.
    ''' </summary>
    Public Sub PonerEventosLineas_NO_UTILIZAR()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _AlbaranesLineas.ColumnChanged, AddressOf _AlbaranesLineas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the single ID in a list so both overloads run through the same loading and assignment
    ''' code.
    ''' </summary>
    Public Sub FacturaAlbaranes(ByVal IDAlbaran As Integer, ByVal IDFacturaCompra As Integer)
        Try
            Dim vAlbaranes As New ArrayList
            vAlbaranes.Add(IDAlbaran)
            FacturaAlbaranes(vAlbaranes, IDFacturaCompra)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the listed albaranes through AñadeAlbaran before the loop, because the typed
    ''' FindByIDAlbaranCompra returns Nothing for an ID not in Albaranes_Compra, and setting
    ''' FacturaCompraID on it would then throw. The assignment only changes the in-memory header
    ''' rows.
    ''' </summary>
    Public Sub FacturaAlbaranes(ByVal IDAlbaran As ArrayList, ByVal IDFacturaCompra As Integer)
        Try
            AñadeAlbaran(IDAlbaran)
            For i As Integer = 0 To IDAlbaran.Count - 1
                Me.Albaranes_Compra.FindByIDAlbaranCompra(IDAlbaran(i)).FacturaCompraID = IDFacturaCompra
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Gives each header row inserted since the last AcceptChanges a code built from a company
    ''' counter value, with LetraAbonoCompra as prefix when Abono is True and LetraAlbaranCompra
    ''' otherwise. The Added row-state filter leaves the codes of rows that already existed
    ''' untouched.
    ''' </summary>
    Private Sub AsignacionCodigos()
        Try
            Dim dv As New DataView
            dv.Table = Albaranes_Compra
            dv.RowStateFilter = DataViewRowState.Added
            If dv.Count > 0 Then
                Dim oEmpresa As New EmpresaDS
                oEmpresa.Cargar()
                Dim codigo As Integer
                For i As Integer = 0 To dv.Count - 1
                    ' The counter is read once per added row, so two new albaranes get two
                    ' separate numbers; a value of 0 leaves that row's code as it was, normally
                    ' the "----" set when the row was created.
                    codigo = oEmpresa.GeneraNumAlbaranCompras
                    If codigo <> 0 Then
                        If dv.Item(i).Item(Albaranes_Compra.AbonoColumn.ColumnName) = True Then
                            'Es un abono
                            dv.Item(i).Item(Albaranes_Compra.CodigoColumn.ColumnName) = Comun.ComponeCodigoEntidad(LetraAbonoCompra, codigo)
                        Else
                            dv.Item(i).Item(Albaranes_Compra.CodigoColumn.ColumnName) = Comun.ComponeCodigoEntidad(LetraAlbaranCompra, codigo)
                        End If
                    End If
                Next
                ' The company record is updated once after the loop, and only when at least one
                ' added row was found.
                oEmpresa.Actualizar()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Fills the Temp columns of every line: net amount from quantity, price and discount via
    ''' Comun.CalculaNeto, quantity still pending on the linked order line, and current stock of the
    ''' article. A line with no order line link gets a pending of 0.
    ''' </summary>
    Private Sub AñadeTempAlbaranesLineas()
        Dim oEstadoAlmacen As New EstadoAlmacenDS
        Try
            For i As Integer = 0 To Albaranes_Compra_Lineas.Count - 1
                Albaranes_Compra_Lineas(i).TempNeto = Comun.CalculaNeto(Albaranes_Compra_Lineas(i).Cantidad, Albaranes_Compra_Lineas(i).Precio, Albaranes_Compra_Lineas(i).Dto)
                If Albaranes_Compra_Lineas(i).IsOrdenCompraLineaIDNull = False Then
                    Albaranes_Compra_Lineas(i).TempPendiente = OrdenesCompraDS.DamePendiente(Albaranes_Compra_Lineas(i).OrdenCompraLineaID)
                Else
                    Albaranes_Compra_Lineas(i).TempPendiente = 0
                End If
                Albaranes_Compra_Lineas(i).TempStock = oEstadoAlmacen.DameStock(Albaranes_Compra_Lineas(i).ArticuloID)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates the amounts of every loaded header by passing its ID to CalculaImportesAlbaran.
    ''' </summary>
    Private Sub AñadeTempAlbaran()
        Try
            For i As Integer = 0 To Albaranes_Compra.Count - 1
                CalculaImportesAlbaran(Me.Albaranes_Compra(i).IDAlbaranCompra)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' A DataView built without filters uses the default CurrentRows state filter, so rows marked
    ''' deleted are left out of the returned IDs, unlike a loop straight over the table.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Try
            Dim dv As New DataView
            dv.Table = Me.Albaranes_Compra
            Dim ids As New ArrayList
            For i As Integer = 0 To dv.Count - 1
                ids.Add(dv.Item(i).Item(Albaranes_Compra.IDAlbaranCompraColumn.ColumnName))
            Next
            Return ids
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the order codes reached from this albarán's lines through their order line link.
    ''' GROUP BY Codigo collapses repeats when several lines point into one order, and lines without
    ''' an order link drop out of the inner join.
    ''' </summary>
    Public Function DameCodigoPedidosRelacionados(ByVal IDAlbaran As Integer) As ArrayList
        Try
            Dim sSQL As String
            sSQL = "SELECT Codigo FROM Ordenes_Compra_Lineas ocl " & _
                    "INNER JOIN  Albaranes_Compra_Lineas acl ON ocl.IDOrdenCompraLinea = acl.OrdenCompraLineaID " & _
                    "INNER JOIN  Ordenes_Compra oc ON ocl.OrdenCompraID = oc.IDOrdenCompra " & _
                    "WHERE  acl.AlbaranCompraID = " & IDAlbaran.ToString & " " & _
                    "GROUP BY Codigo"
            Return Comun.ConsultaDevuelveVariosValores(sSQL)
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Reads the stored value from the database, so it reflects the saved row and not edits still
    ''' pending in a loaded dataset.
    ''' </summary>
    Public Shared Function DameCodigo(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Codigo FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Turns each line's quantity change since load into stock movements added to oAlmacen, all
    ''' under one LoteID. Credit-note lines have their sign flipped first: an added credit-note line
    ''' of 5 gives -5 and so becomes a SalidaMaterial of 5 against TipoAlmacen.Devolucion. Returns
    ''' the sum of the per-line results, or -1 as soon as one call returns -1, leaving movements for
    ''' earlier lines in oAlmacen.
    ''' </summary>
    Private Function GeneraMovimientosAlmacen(ByRef oAlmacen As MovimientosAlmacenDS) As Integer
        Try
            Dim ret As Integer = 0
            Dim tmpRet As Integer = 0
            Dim j As Integer = 0
            Dim LoteID As Integer = Comun.DameSugerenciaMovimientos()
            Dim Cantidad As Decimal
            Dim IDAlbaran As Integer
            Dim IDProveedor As Integer
            Dim IDLinea, IDArticulo As Integer
            For j = 0 To Albaranes_Compra_Lineas.Count - 1
                Cantidad = DameCantidadModificada(Albaranes_Compra_Lineas(j))
                ' Reads the header through the current parent lookup when it yields a row, and
                ' otherwise through the Original versions of the relation and header columns,
                ' which still hold values once rows are deleted. Relations.Item(0) is used as the
                ' header-to-line relation.
                If Not IsNothing(Albaranes_Compra_Lineas(j).GetParentRow(Relations.Item(0))) Then
                    IDAlbaran = Albaranes_Compra_Lineas(j).GetParentRow(Relations.Item(0)).Item(Albaranes_Compra.IDAlbaranCompraColumn.ColumnName)
                    IDProveedor = Albaranes_Compra_Lineas(j).GetParentRow(Relations.Item(0)).Item(Albaranes_Compra.ProveedorIDColumn.ColumnName)
                    If Albaranes_Compra_Lineas(j).GetParentRow(Relations.Item(0)).Item(Albaranes_Compra.AbonoColumn.ColumnName) = True Then
                        Cantidad *= -1
                    End If
                Else
                    IDAlbaran = Albaranes_Compra_Lineas(j).GetParentRow(Relations.Item(0), DataRowVersion.Original).Item(Albaranes_Compra.IDAlbaranCompraColumn.ColumnName, DataRowVersion.Original)
                    IDProveedor = Albaranes_Compra_Lineas(j).GetParentRow(Relations.Item(0), DataRowVersion.Original).Item(Albaranes_Compra.ProveedorIDColumn.ColumnName, DataRowVersion.Original)
                    If Albaranes_Compra_Lineas(j).GetParentRow(Relations.Item(0), DataRowVersion.Original).Item(Albaranes_Compra.AbonoColumn.ColumnName, DataRowVersion.Original) = True Then
                        Cantidad *= -1
                    End If
                End If
                ' A deleted row keeps only its Original values, so the line and article IDs are
                ' read from that version.
                If Albaranes_Compra_Lineas(j).RowState <> DataRowState.Deleted Then
                    IDLinea = Albaranes_Compra_Lineas(j).IDAlbaranCompraLinea
                    IDArticulo = Albaranes_Compra_Lineas(j).ArticuloID
                Else
                    IDLinea = Comun.DameValorSiExiste(Albaranes_Compra_Lineas(j), Albaranes_Compra_Lineas.IDAlbaranCompraLineaColumn.ColumnName, DataRowVersion.Original)
                    IDArticulo = Comun.DameValorSiExiste(Albaranes_Compra_Lineas(j), Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original)
                End If
                tmpRet = 0
                ' Unchanged lines, and modified lines whose quantity did not change, give 0; no
                ' movement is made and tmpRet stays 0, adding nothing to the total.
                If Cantidad <> 0 Then
                    'Si ha cambiado la cantidad generaré movimiento
                    If Cantidad > 0 Then
                        'EntradaMaterial
                        tmpRet = oEstadoAlmacen.GeneraMovimientos(oAlmacen, LoteID, EstadoAlmacenDS.TipoAlmacen.Envio, EstadoAlmacenDS.TipoEntidad.Provedor, IDAlbaran, EstadoAlmacenDS.TipoEntidad.Provedor, IDProveedor, IDLinea, IDArticulo, Cantidad, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial, Comun.DamePermitirStockNegativo)
                    Else
                        'SalidaMaterial
                        tmpRet = oEstadoAlmacen.GeneraMovimientos(oAlmacen, LoteID, EstadoAlmacenDS.TipoAlmacen.Devolucion, EstadoAlmacenDS.TipoEntidad.Provedor, IDAlbaran, EstadoAlmacenDS.TipoEntidad.Provedor, IDProveedor, IDLinea, IDArticulo, Cantidad * -1, EstadoAlmacenDS.TipoMovimiento.SalidaMaterial, Comun.DamePermitirStockNegativo)
                    End If
                End If
                If tmpRet <> -1 Then
                    ret += tmpRet
                Else
                    Return -1
                End If
            Next
            Return ret
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Maps the temporary document and line IDs stored in the movements to the current ones by
    ''' matching them against TempIDAlbaranCompra and TempIDAlbaranCompraLinea, which the new-row
    ''' handlers copy from the initial IDs; the albarán code is copied along with the document ID.
    ''' Deleted movements are skipped, and a movement with no match keeps its values.
    ''' </summary>
    Private Sub ActualizaIDsMovimientos(ByRef oAlmacen As MovimientosAlmacenDS)
        Try
            Dim dvAlbaranes As New DataView
            dvAlbaranes.Table = Me.Albaranes_Compra
            Dim dvAlbaranesLineas As New DataView
            dvAlbaranesLineas.Table = Me.Albaranes_Compra_Lineas
            For i As Integer = 0 To oAlmacen.Movimientos_Almacen.Count - 1
                If oAlmacen.Movimientos_Almacen(i).RowState <> DataRowState.Deleted Then
                    ' Both filters are reset for each movement, and when more than one row carries
                    ' the same temporary ID the first one in the view is used.
                    dvAlbaranes.RowFilter = "TempIDAlbaranCompra=" & oAlmacen.Movimientos_Almacen(i).DocumentoID
                    dvAlbaranesLineas.RowFilter = "TempIDAlbaranCompraLinea=" & oAlmacen.Movimientos_Almacen(i).LineaID
                    If dvAlbaranes.Count > 0 Then
                        oAlmacen.Movimientos_Almacen(i).DocumentoID = dvAlbaranes.Item(0).Item(Albaranes_Compra.IDAlbaranCompraColumn.ColumnName)
                        oAlmacen.Movimientos_Almacen(i).CodigoDocumento = dvAlbaranes.Item(0).Item(Albaranes_Compra.CodigoColumn.ColumnName)
                    End If
                    If dvAlbaranesLineas.Count > 0 Then
                        oAlmacen.Movimientos_Almacen(i).LineaID = dvAlbaranesLineas.Item(0).Item(Albaranes_Compra_Lineas.IDAlbaranCompraLineaColumn.ColumnName)
                    End If
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Re-raises the stock component's request for a user choice of movements as this dataset's
    ''' onMovimientoMaterial event, passing the same arguments, the movements list included.
    ''' </summary>
    Private Sub oEstadoAlmacen_onSeleccionarMovimientosPorUsuario(ByVal oAlmacen As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles oEstadoAlmacen.onSeleccionarMovimientosPorUsuario
        Try
            RaiseEvent onMovimientoMaterial(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Devuelve la cantidad de la linea, teniendo en cuenta si es una modificación, restando la OldCantidad total de
    'la linea con la NewCantidad o si su estado es eliminada, poniendo la cantidad a cero.
    Public Function DameCantidadModificada(ByVal RowActual As Albaranes_Compra_LineasRow) As Decimal
        Try
            If Not IsNothing(RowActual) Then
                ' Examples: an added line of 6 returns 6, a modified line going from 10 to 7
                ' returns -3, and a deleted line of 4 returns -4. A modified row whose Cantidad
                ' did not change, and any other row state, falls through to 0.
                Select Case RowActual.RowState
                    Case DataRowState.Added
                        Return RowActual.Cantidad
                    Case DataRowState.Modified
                        'Campo OldCantidad
                        If Comun.HaCambiadoCampo(RowActual, Albaranes_Compra_Lineas.CantidadColumn.ColumnName) Then
                            Dim NewC As Object = Comun.DameValorSiExiste(RowActual, Albaranes_Compra_Lineas.CantidadColumn.ColumnName, DataRowVersion.Current)
                            Dim OldC As Object = Comun.DameValorSiExiste(RowActual, Albaranes_Compra_Lineas.CantidadColumn.ColumnName, DataRowVersion.Original)
                            ' Both values are Object under Option Strict Off, so the subtraction
                            ' is resolved at run time from the stored numeric values.
                            Return (NewC - OldC)
                        End If
                    Case DataRowState.Deleted
                        Return RowActual.Item(Albaranes_Compra_Lineas.CantidadColumn.ColumnName, DataRowVersion.Original) * -1
                End Select
            End If
            Return 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIDAlbaran(ByVal codigo As String) As Integer
        ' Single quotes in the code are doubled before it is placed inside the SQL literal, so a
        ' quote in the code does not end the string early.
        Return Comun.ConsultaDevuelveValor("SELECT IDAlbaranCompra FROM Albaranes_Compra WHERE Codigo='" & Replace(codigo, "'", "''") & "'", Comun.TipoValor.ID)
    End Function

    ''' <summary>
    ''' This and the following shared getters each read one column of the stored header by ID
    ''' through Comun.ConsultaDevuelveValor, using TipoValor.ID for key columns and TipoValor.Texto
    ''' for text columns.
    ''' </summary>
    Public Shared Function DameProveedorID(ByVal IDAlbaran As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ProveedorID FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFormaPagoID(ByVal IDAlbaran As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT FormaPagoID FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCIF(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT CIF FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCodPostal(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT CodPostal FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDireccion(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Direccion FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameNombreComercial(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT NombreComercial FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameRazonSocial(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT RazonSocial FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DamePais(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Pais FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DamePoblacion(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Poblacion FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameProvincia(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Provincia FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    Public Shared Function DameObservaciones(ByVal IDAlbaran As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Observaciones FROM Albaranes_Compra WHERE IDAlbaranCompra=" & IDAlbaran.ToString, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region "Eventos"
    ''' <summary>
    ''' QuitarEventos before and PonerEventos in Finally bracket the defaults, so the counter is
    ''' restored even when an assignment throws. Codigo starts as "----" until AsignacionCodigos
    ''' replaces it on added rows.
    ''' </summary>
    Private Sub _Albaranes_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Albaranes.TableNewRow
        QuitarEventos()
        Try
            Dim row As Albaranes_CompraRow = CType(e.Row, Albaranes_CompraRow)
            row.Abono = False
            row.CIF = String.Empty
            row.Codigo = "----"
            row.CodPostal = String.Empty
            row.Direccion = String.Empty
            row.NombreComercial = String.Empty
            row.Observaciones = String.Empty
            row.Pais = String.Empty
            row.Poblacion = String.Empty
            row.Provincia = String.Empty
            row.RazonSocial = String.Empty
            ' Keeps the ID the row was created with, which ActualizaIDsMovimientos later matches
            ' against the document IDs stored in movements.
            row.TempIDAlbaranCompra = row.IDAlbaranCompra
            row.TempImporteSinPortes = 0
            row.TempImporteTotal = 0
            row.TempNeto = 0
            row.Portes = 0
            row.PortesPagados = False
            row.ImporteSOLO_LISTADO = 0
            row.Param1 = String.Empty
            row.Param2 = String.Empty
            row.Param3 = String.Empty
            row.Param4 = String.Empty
            row.Param5 = String.Empty
            row.Param6 = String.Empty
            row.Param7 = String.Empty
            row.Param8 = String.Empty
            row.Param9 = String.Empty
            row.Param10 = String.Empty
            row = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Same bracketing for lines. Cantidad starts at 0, so a new line yields a quantity change of 0
    ''' and no stock movement until a quantity is entered.
    ''' </summary>
    Private Sub _AlbaranesLineas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _AlbaranesLineas.TableNewRow
        QuitarEventos()
        Try
            Dim row As Albaranes_Compra_LineasRow = CType(e.Row, Albaranes_Compra_LineasRow)
            row.Cantidad = 0
            row.TempCodigo = String.Empty
            row.Descripcion = String.Empty
            row.Dto = 0
            row.Precio = 0
            row.TempNeto = 0
            row.TempPendiente = 0
            ' Keeps the initial line ID, which ActualizaIDsMovimientos matches against the LineaID
            ' stored in movements.
            row.TempIDAlbaranCompraLinea = row.IDAlbaranCompraLinea
            row.RecargoEquivalencia = False
            row.TempValida = False
            row.TempStock = 0
            row = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Sets zero and False defaults on new tax-base rows without touching iEventos, since
    ''' PonerEventos wires no handler on this table.
    ''' </summary>
    Private Sub _BasesImponibles_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _BasesImponibles.TableNewRow
        Try
            Dim row As Bases_ImponiblesRow = CType(e.Row, Bases_ImponiblesRow)
            row.BaseImponible = 0
            row.ImporteIVA = 0
            row.ImporteRecargo = 0
            row.IVA = 0
            row.RecargoEquivalencia = 0
            row.TieneRecargo = False
            row = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
