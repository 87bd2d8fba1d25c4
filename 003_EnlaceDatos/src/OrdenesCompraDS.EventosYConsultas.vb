' Keeps purchase orders and their lines consistent inside the typed DataSet and offers database
' lookups about orders, lines and delivery notes. Column and row events on the order and line
' tables copy supplier and article data, fetch tariff prices and recompute line net amounts,
' freight status and order totals. Each handler detaches all four handlers through QuitarEventos
' before writing to rows and reattaches them through PonerEventos in its Finally block, so its own
' writes do not re-enter it. The shared static helpers build SQL text and read single or multiple
' values through Comun.
Imports System.Data

Partial Public Class OrdenesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas


    ''' <summary>
    ''' Reacts to edits on the order header. Only TempImporteTotal and ProveedorID are handled; a
    ''' DBNull proposed value on either leaves the row untouched.
    ''' </summary>
    Private Sub _OrdenesCompra_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _OrdenesCompra.ColumnChanged

        ' Handlers are detached before any assignment below, because each write to r raises
        ' ColumnChanged again; PonerEventos in Finally reattaches them even when a lookup throws.
        QuitarEventos()

        Try
            Dim sAvisoPedido As String

            Select Case e.Column.ColumnName
                Case Ordenes_Compra.TempImporteTotalColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim r As Ordenes_CompraRow = e.Row
                        r.ImporteSOLO_LISTADO = r.TempImporteTotal
                    End If
                Case Ordenes_Compra.ProveedorIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim r As Ordenes_CompraRow = e.Row
                        ' A supplier change is accepted when the Current-version value read from
                        ' the row equals the proposed one, or when the order has no linked lines.
                        ' A missing value is read as -1 so that it can be compared. Otherwise the
                        ' Else branch writes that value back into the column and raises the error
                        ' event.
                        If Comun.SiEsDBNULL(Comun.DameValorSiExiste(e.Row, Ordenes_Compra.ProveedorIDColumn.ColumnName, DataRowVersion.Current), -1) = e.ProposedValue _
                          Or Not (OrdenCompraTieneLineasEnlazadas(r.IDOrdenCompra)) Then
                            r.RazonSocial = ProveedoresDS.DameRazonSocial(e.ProposedValue)
                            r.NombreComercial = ProveedoresDS.DameNombreComercial(e.ProposedValue)
                            r.Direccion = ProveedoresDS.DameDireccion(e.ProposedValue)
                            r.CodPostal = ProveedoresDS.DameCodPostal(e.ProposedValue)
                            r.CIF = ProveedoresDS.DameCIF(e.ProposedValue)
                            r.Poblacion = ProveedoresDS.DamePoblacion(e.ProposedValue)
                            r.Provincia = ProveedoresDS.DameProvincia(e.ProposedValue)
                            r.Pais = ProveedoresDS.DamePais(e.ProposedValue)
                            r.Portes = ProveedoresDS.DamePortes(e.ProposedValue)
                            r.TempImporteSinPortes = ProveedoresDS.DameImporteSinPortes(e.ProposedValue)
                            r.TempObservacionesPedido = ProveedoresDS.DameObservacionesPedido(e.ProposedValue)
                            r.FormaPagoID = ProveedoresDS.DameFormaPago(e.ProposedValue)

                            ' Freight is paid when the lines' net sum reaches the supplier's
                            ' threshold. For example, with lines netting 80 and
                            ' TempImporteSinPortes 100, PortesPagados becomes False; at 100 or
                            ' more it becomes True.
                            If DameSumaNeto(r.IDOrdenCompra) < r.TempImporteSinPortes Then
                                r.PortesPagados = False
                            Else
                                r.PortesPagados = True
                            End If

                            ' Totals are recomputed after PortesPagados is set, so the new freight
                            ' status is already on the row when CalculaImportesOrdenCompra runs.
                            CalculaImportesOrdenCompra(r.IDOrdenCompra)

                            sAvisoPedido = ProveedoresDS.DameAvisosPedido(e.ProposedValue)
                            ' Whitespace-only notices are ignored; listeners receive the trimmed
                            ' text.
                            If Trim(sAvisoPedido) <> String.Empty Then
                                RaiseEvent onAvisoPedido(Trim(sAvisoPedido))
                            End If
                        Else
                            r.Item(Ordenes_Compra.ProveedorIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Ordenes_Compra.ProveedorIDColumn.ColumnName, DataRowVersion.Current)
                            RaiseEvent onErrorCambioProveedorConLineasEnlazadas()
                        End If
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Reacts to line edits on article, code, quantity, price and discount, and keeps TempNeto in
    ''' step through Comun.CalculaNeto(Cantidad, Precio, Dto).
    ''' </summary>
    Private Sub _OrdenesCompraLineas_ColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs) Handles _OrdenesCompraLineas.ColumnChanged
        QuitarEventos()
        Try
            Dim dtInfoPrecio As TarifasDS.InfoPrecio
            Dim oTarifas As TarifasDS
            Dim bEsta As Boolean
            Dim iArticulo As Integer
            Dim aryCodigos As ArrayList
            Dim proveedorID As Integer

            Select Case e.Column.ColumnName

                Case Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim r As OrdenesCompraDS.Ordenes_Compra_LineasRow = e.Row

                        ' A line that is already linked keeps its article. The Else branch writes
                        ' the Current-version article back and raises an error event instead of
                        ' refreshing the code, description and price.
                        If Not OrdenCompraLineaEstaEnlazada(r.IDOrdenCompraLinea) Then

                            r.TempCodigo = ArticulosDS.DameCodigo(e.ProposedValue)
                            r.Descripcion = ArticulosDS.DameDescripcion(e.ProposedValue)

                            ' -1 marks "order has no supplier". The parent is reached through the
                            ' FK relation between orders and lines, so the line must already be
                            ' attached to an order row.
                            proveedorID = -1
                            If Not IsDBNull(r.GetParentRow( _
                                relationFK_ordenes_compra_ordenes_compra_lineas.ToString) _
                                .Item(Ordenes_Compra.ProveedorIDColumn.ColumnName)) Then
                                proveedorID = r.GetParentRow( _
                                relationFK_ordenes_compra_ordenes_compra_lineas.ToString) _
                                .Item(Ordenes_Compra.ProveedorIDColumn.ColumnName)
                            End If
                            ' With no supplier, Precio and Dto keep their existing values and only
                            ' IVA and net are refreshed.
                            If proveedorID <> -1 Then
                                oTarifas = New TarifasDS
                                dtInfoPrecio = oTarifas.DamePrecio(1, proveedorID, e.ProposedValue, DateTime.Today, r.Cantidad)
                                r.Precio = dtInfoPrecio.Precio
                                r.Dto = dtInfoPrecio.Dto
                            End If

                            r.IVAID = ArticulosDS.DameIVAID(e.ProposedValue)
                            r.TempNeto = Comun.CalculaNeto(r.Cantidad, r.Precio, r.Dto)
                        Else
                            r.Item(Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName) _
                                = Comun.DameValorSiExiste(e.Row, Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                            RaiseEvent onErrorCambioArticuloEnLineaEnlazada()

                        End If

                    End If

                ' Resolves a typed code to an article. It first tries the article code, then the
                ' barcode table. A single barcode match is used directly and its canonical code is
                ' written back. Several matches are handed to listeners through
                ' onSeleccionarArticuloVariosCodigosBarras.
                Case Ordenes_Compra_Lineas.TempCodigoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim r As OrdenesCompraDS.Ordenes_Compra_LineasRow = e.Row
                        iArticulo = ArticulosDS.DameIDArticulo(e.ProposedValue)
                        If iArticulo = -1 Then
                            aryCodigos = ArticulosDS.DameIDArticuloConCodigoBarras(e.ProposedValue)
                            If aryCodigos.Count > 0 Then
                                If aryCodigos.Count = 1 Then
                                    iArticulo = aryCodigos.Item(0)
                                    r.TempCodigo = ArticulosDS.DameCodigo(iArticulo)
                                Else
                                    ' iArticulo is still -1 here and is read again afterwards, so
                                    ' any choice made by the listener only comes back through this
                                    ' variable.
                                    RaiseEvent onSeleccionarArticuloVariosCodigosBarras(e.ProposedValue, iArticulo)

                                    If iArticulo <> -1 Then
                                        r.TempCodigo = ArticulosDS.DameCodigo(iArticulo)
                                    End If
                                End If
                            End If
                        End If


                        bEsta = OrdenCompraLineaEstaEnlazada(r.IDOrdenCompraLinea)

                        ' Both conditions must hold: a resolved article and an unlinked line.
                        ' Writing ArticuloID does not trigger the ArticuloID branch, because the
                        ' handlers are detached at this point.
                        If iArticulo <> -1 And Not bEsta Then

                            r.ArticuloID = iArticulo
                            r.Descripcion = ArticulosDS.DameDescripcion(iArticulo)

                            proveedorID = -1
                            If Not IsDBNull(r.GetParentRow( _
                                relationFK_ordenes_compra_ordenes_compra_lineas.ToString) _
                                .Item(Ordenes_Compra.ProveedorIDColumn.ColumnName)) Then
                                proveedorID = r.GetParentRow( _
                                relationFK_ordenes_compra_ordenes_compra_lineas.ToString) _
                                .Item(Ordenes_Compra.ProveedorIDColumn.ColumnName)
                            End If
                            If proveedorID <> -1 Then
                                oTarifas = New TarifasDS
                                dtInfoPrecio = oTarifas.DamePrecio(1, proveedorID, r.ArticuloID, DateTime.Today, r.Cantidad)
                                r.Precio = dtInfoPrecio.Precio
                                r.Dto = dtInfoPrecio.Dto
                            End If

                            r.IVAID = ArticulosDS.DameIVAID(iArticulo)
                            r.TempNeto = Comun.CalculaNeto(r.Cantidad, r.Precio, r.Dto)

                        Else
                            ' On a failed or rejected lookup, the code text is reset to the code
                            ' of the article the line already has, or cleared together with the
                            ' description when the line has none.
                            If Not r.IsNull(Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName) Then
                                r.TempCodigo = ArticulosDS.DameCodigo(r.ArticuloID)
                            Else
                                r.TempCodigo = String.Empty
                                r.Descripcion = String.Empty
                            End If
                            If bEsta Then
                                RaiseEvent onErrorCambioArticuloEnLineaEnlazada()
                            End If


                        End If

                    End If

                ' A quantity change can move the line into a different tariff bracket. The new
                ' price and discount are not applied. Listeners receive them through
                ' onCambioTarifaEnLinea only when either differs, and TempNeto is recomputed with
                ' the line's current price and discount.
                Case Ordenes_Compra_Lineas.CantidadColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim r As OrdenesCompraDS.Ordenes_Compra_LineasRow = e.Row

                        proveedorID = -1
                        If Not IsDBNull(r.GetParentRow( _
                            relationFK_ordenes_compra_ordenes_compra_lineas.ToString) _
                            .Item(Ordenes_Compra.ProveedorIDColumn.ColumnName)) Then
                            proveedorID = r.GetParentRow( _
                            relationFK_ordenes_compra_ordenes_compra_lineas.ToString) _
                            .Item(Ordenes_Compra.ProveedorIDColumn.ColumnName)
                        End If
                        If proveedorID <> -1 And Not IsDBNull(r.Item(Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName)) Then
                            oTarifas = New TarifasDS
                            dtInfoPrecio = oTarifas.DamePrecio(1, proveedorID, r.ArticuloID, DateTime.Today, r.Cantidad)
                            ' Or here evaluates both comparisons; the event fires if the price or
                            ' the discount differs.
                            If dtInfoPrecio.Precio <> r.Precio Or _
                                dtInfoPrecio.Dto <> r.Dto Then
                                RaiseEvent onCambioTarifaEnLinea(dtInfoPrecio.Precio, dtInfoPrecio.Dto)
                            End If
                        End If
                        r.TempNeto = Comun.CalculaNeto(r.Cantidad, r.Precio, r.Dto)
                    End If

                Case Ordenes_Compra_Lineas.PrecioColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim r As OrdenesCompraDS.Ordenes_Compra_LineasRow = e.Row
                        r.TempNeto = Comun.CalculaNeto(r.Cantidad, r.Precio, r.Dto)
                    End If

                Case Ordenes_Compra_Lineas.DtoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim r As OrdenesCompraDS.Ordenes_Compra_LineasRow = e.Row
                        r.TempNeto = Comun.CalculaNeto(r.Cantidad, r.Precio, r.Dto)

                    End If
            End Select

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a line row is committed. It reaches the order through the DataSet's first
    ''' relation, Relations(0), and recomputes the order amounts. Unlike the column handlers it does
    ''' not detach events, so writes to the order header still pass through
    ''' _OrdenesCompra_ColumnChanged.
    ''' </summary>
    Private Sub _OrdenesCompraLineas_Ordenes_Compra_LineasRowChanged(ByVal sender As Object, ByVal e As Ordenes_Compra_LineasRowChangeEvent) Handles _OrdenesCompraLineas.Ordenes_Compra_LineasRowChanged
        Dim neto As Decimal
        Try
            If Not IsNothing(e.Row.GetParentRow(Relations(0))) Then
                Dim r As Ordenes_CompraRow = e.Row.GetParentRow(Relations(0))

                neto = DameSumaNeto(r.IDOrdenCompra)
                ' PortesPagados is reevaluated only when the lines' sum differs from the order's
                ' stored TempNeto; totals are recomputed in either case.
                If neto <> r.TempNeto Then
                    If neto < r.TempImporteSinPortes Then
                        r.PortesPagados = False
                    Else
                        r.PortesPagados = True
                    End If
                End If
                CalculaImportesOrdenCompra(r.IDOrdenCompra)
            End If

        Catch ex As Exception
            Throw ex
        End Try


    End Sub

    ''' <summary>
    ''' A deleted line's parent is not used, so every order still present is recalculated instead of
    ''' only the affected one.
    ''' </summary>
    Private Sub _OrdenesCompraLineas_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles _OrdenesCompraLineas.RowDeleted
        Dim iOrden As Integer
        Dim neto As Decimal
        Try
            QuitarEventos()
            For iOrden = 0 To Ordenes_Compra.Count - 1
                With Ordenes_Compra(iOrden)
                    ' Deleted order rows are skipped because reading their current fields throws
                    ' DeletedRowInaccessibleException.
                    If .RowState <> DataRowState.Deleted Then
                    neto = DameSumaNeto(.IDOrdenCompra)
                    If neto <> .TempNeto Then
                        If neto < .TempImporteSinPortes Then
                            .PortesPagados = False
                        Else
                            .PortesPagados = True
                        End If
                    End If
                    CalculaImportesOrdenCompra(.IDOrdenCompra)
                    End If
                End With
            Next
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Nesting counter for event detachment. Only the call that moves iEventos from 0 to 1 removes
    ''' the handlers, so nested calls are harmless. Every call must be paired with PonerEventos or
    ''' the handlers stay detached.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _OrdenesCompra.ColumnChanged, AddressOf _OrdenesCompra_ColumnChanged
                RemoveHandler _OrdenesCompraLineas.ColumnChanged, AddressOf _OrdenesCompraLineas_ColumnChanged
                RemoveHandler _OrdenesCompraLineas.Ordenes_Compra_LineasRowChanged, _
                                        AddressOf _OrdenesCompraLineas_Ordenes_Compra_LineasRowChanged
                RemoveHandler _OrdenesCompraLineas.RowDeleted, _
                                        AddressOf _OrdenesCompraLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of QuitarEventos: handlers are reattached only when the counter returns to 0. For
    ''' example, an outer Quitar (1), an inner Quitar (2), an inner Poner (1) and an outer Poner (0)
    ''' reattach them exactly once, at the end.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _OrdenesCompra.ColumnChanged, AddressOf _OrdenesCompra_ColumnChanged
                AddHandler _OrdenesCompraLineas.ColumnChanged, AddressOf _OrdenesCompraLineas_ColumnChanged
                AddHandler _OrdenesCompraLineas.Ordenes_Compra_LineasRowChanged, _
                                        AddressOf _OrdenesCompraLineas_Ordenes_Compra_LineasRowChanged
                AddHandler _OrdenesCompraLineas.RowDeleted, _
                                        AddressOf _OrdenesCompraLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' True when another order already uses the code. The order passed in is excluded, so saving an
    ''' order with its own code is not a clash. The code is trimmed and single quotes are doubled
    ''' before it goes into the SQL text; for example, AB'1 becomes 'AB''1'.
    ''' </summary>
    Public Shared Function ExisteCodigo(ByVal IDOrdenCompra As Integer, ByVal Codigo As String) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDOrdenCompra) FROM ordenes_compra " & _
                                            "WHERE Codigo='" & Replace(Trim(Codigo), "'", "''") & "' " & _
                                            "AND IDOrdenCompra <> " & IDOrdenCompra, Comun.TipoValor.Entero) > 0 Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Fills the non-persisted line columns after loading: the net amount from quantity, price and
    ''' discount, and the quantity already served from delivery-note lines. Each line issues its own
    ''' database query.
    ''' </summary>
    Private Sub AñadeTempOrdenesCompraLineas()
        Dim i As Integer

        Try
            For i = 0 To Ordenes_Compra_Lineas.Count - 1
                Ordenes_Compra_Lineas(i).TempNeto = Comun.CalculaNeto(Ordenes_Compra_Lineas(i).Cantidad, _
                                                            Ordenes_Compra_Lineas(i).Precio, _
                                                            Ordenes_Compra_Lineas(i).Dto)
                Ordenes_Compra_Lineas(i).TempCantidadServida = _
                    DameCantidadServida(Ordenes_Compra_Lineas(i).IDOrdenCompraLinea)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the calculated amounts of each loaded order, one call per order.
    ''' </summary>
    Private Sub AñadeTempOrdenesCompra()
        Dim i As Integer

        Try
            For i = 0 To Ordenes_Compra.Count - 1
                CalculaImportesOrdenCompra(Ordenes_Compra(i).IDOrdenCompra)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Gives each newly added order a code built from LetraOrdenCompra and the next number from the
    ''' company record. Rows that were only modified keep their code.
    ''' </summary>
    Private Sub AsignacionCodigos()
        Dim iContador As Integer
        Dim dv As DataView
        Dim empresa As EmpresaDS
        Dim numOC As Integer

        Try
            dv = New DataView
            dv.Table = Ordenes_Compra
            dv.RowStateFilter = DataViewRowState.Added
            ' The company record is loaded and saved only when there are new orders, so an
            ' unchanged save does not touch the counter.
            If dv.Count > 0 Then
                empresa = New EmpresaDS
                empresa.Cargar()

                For iContador = 0 To dv.Count - 1
                    numOC = empresa.GeneraNumOC
                    ' A number of 0 from GeneraNumOC leaves that order's code as it was.
                    If numOC <> 0 Then
                        dv.Item(iContador).Item(Ordenes_Compra.CodigoColumn.ColumnName) = _
                                        Comun.ComponeCodigoEntidad(LetraOrdenCompra, numOC)
                    End If
                Next

                ' The counter advanced by GeneraNumOC is written back once, after all new rows are
                ' numbered.
                empresa.Actualizar()
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Codes of the delivery notes that serve any line of the order. GROUP BY returns each code
    ''' once even when several of its lines point at the same order. The untyped parameter is
    ''' concatenated into the SQL text as is.
    ''' </summary>
    Public Function DameCodigoAlbaranesRelacionados(ByVal idOrdenCompra) As ArrayList
        Return Comun.ConsultaDevuelveVariosValores("SELECT ac.Codigo " & _
                                                    "FROM Albaranes_Compra AS ac INNER JOIN " & _
                                                        "Albaranes_Compra_Lineas AS acl ON " & _
                                                            "ac.IDAlbaranCompra = acl.AlbaranCompraID INNER JOIN " & _
                                                            "Ordenes_Compra_Lineas AS ocl ON " & _
                                                            "acl.OrdenCompraLineaID = ocl.IDOrdenCompraLinea " & _
                                                    "WHERE (ocl.OrdenCompraID = " & idOrdenCompra & " ) " & _
                                                    "GROUP BY ac.Codigo")
    End Function

    ''' <summary>
    ''' IDs of the orders in the table. A DataView with no RowStateFilter shows current rows, so
    ''' deleted orders are left out.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Dim iContador As Integer
        Dim dv As DataView
        Dim a As ArrayList

        Try
            dv = New DataView
            dv.Table = Ordenes_Compra
            a = New ArrayList

            For iContador = 0 To dv.Count - 1
                a.Add(dv.Item(iContador).Item(Ordenes_Compra.IDOrdenCompraColumn.ColumnName))
            Next

            Return a
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' IDs of the current, non-deleted lines belonging to one order, selected with a RowFilter on
    ''' OrdenCompraID.
    ''' </summary>
    Public Function DameIDsLineas(ByVal IDOrdenCompra As Integer) As ArrayList
        Dim iContador As Integer
        Dim dv As DataView
        Dim a As ArrayList

        Try
            dv = New DataView
            dv.Table = Ordenes_Compra_Lineas
            dv.RowFilter = "OrdenCompraID=" & IDOrdenCompra
            a = New ArrayList

            For iContador = 0 To dv.Count - 1
                a.Add(dv.Item(iContador).Item(Ordenes_Compra_Lineas.IDOrdenCompraLineaColumn.ColumnName))
            Next

            Return a
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Total quantity received against the order line across all delivery-note lines; the value
    ''' goes through Comun's NumDecimal conversion.
    ''' </summary>
    Public Shared Function DameCantidadServida(ByVal IDOrdenCompraLinea As Integer) As Decimal
        Try
            Return Comun.ConsultaDevuelveValor("SELECT SUM(Cantidad) FROM Albaranes_Compra_Lineas " & _
                                                "WHERE OrdenCompraLineaID=" & IDOrdenCompraLinea, _
                                                Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same total but leaving out one delivery-note line, for example the one being edited. With
    ''' received lines of 5, 3 and 2 and the line holding 3 excluded, the result is 7.
    ''' </summary>
    Public Shared Function DameCantidadServida(ByVal IDOrdenCompraLinea As Integer, ByVal IDAlbaranCompraLinea As Integer) As Decimal
        Try
            Return Comun.ConsultaDevuelveValor("SELECT SUM(Cantidad) FROM Albaranes_Compra_Lineas " & _
                                                "WHERE OrdenCompraLineaID=" & IDOrdenCompraLinea & " " & _
                                                "AND IDAlbaranCompraLinea<>" & IDAlbaranCompraLinea, _
                                                Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the ordered quantity stored in the database, not the value in this DataSet.
    ''' </summary>
    Public Shared Function DameCantidad(ByVal IDOrdenCompraLinea As Integer) As Decimal
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Cantidad FROM Ordenes_Compra_Lineas " & _
                                                "WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, _
                                                Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the database's Cumplimentada flag for the line.
    ''' </summary>
    Public Shared Function DameCumplimentado(ByVal IDOrdenCompraLinea As Integer) As Boolean
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Cumplimentada FROM Ordenes_Compra_Lineas " & _
                                                "WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, _
                                                Comun.TipoValor.Booleano)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Parent order of a line as stored in the database, read through Comun's ID conversion.
    ''' </summary>
    Public Shared Function DameOrdenCompraID(ByVal IDOrdenCompraLinea As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT OrdenCompraID FROM Ordenes_Compra_Lineas " & _
                                                "WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, _
                                                Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Dado  el código devuelve el ID de la orden de compra
    ''' </summary>
    ''' <param name="Codigo">Código de la orden de compra</param>
    Public Shared Function DameIDOrdenCompra(ByVal Codigo As String) As Integer
        ' Unlike ExisteCodigo, the code is not trimmed here; only single quotes are doubled.
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IDOrdenCompra FROM Ordenes_Compra " & _
                                                "WHERE Codigo='" & Replace(Codigo, "'", "''") & "'", _
                                                Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Article of a line as stored in the database, read through Comun's ID conversion.
    ''' </summary>
    Public Shared Function DameArticuloID(ByVal IDOrdenCompraLinea As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ArticuloID FROM Ordenes_Compra_Lineas " & _
                                                "WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, _
                                                Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function


End Class
