Option Strict Off
Option Explicit On

Partial Public Class PedidosDS
    Inherits Global.System.Data.DataSet

#Region "Miembros privados"

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Runs after a line's column value changes. It keeps the dependent fields of the line (code,
    ''' description, price, discount, VAT and TempNeto) in step with whichever column was edited.
    ''' The assignments it makes would fire this same handler again, so all handlers are detached
    ''' first.
    ''' </summary>
    Private Sub _PedidosLineas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _PedidosLineas.ColumnChanged
        ' Detaches the handlers before any write below, so setting TempCodigo, ArticuloID, Precio
        ' and the other columns does not re-enter this method or the row-changed recalculation.
        ' PonerEventos in the Finally block restores them.
        QuitarEventos()
        Try
            With e
                ' Dispatches on the edited column. A DBNull proposed value is ignored in every
                ' branch, so clearing a column leaves the rest of the line untouched.
                Select Case .Column.ColumnName
                    Case Pedidos_Lineas.ArticuloIDColumn.ColumnName
                        If Not IsDBNull(.ProposedValue) Then
                            Dim row As Pedidos_LineasRow = .Row
                            ' A line that PedidoLineaEstaEnlazada reports as linked may not change
                            ' its article. Only unlinked lines get their code, description, tariff
                            ' and VAT refreshed from the new article.
                            If Not PedidoLineaEstaEnlazada(row.IDPedidoLinea) Then
                                row.TempCodigo = ArticulosDS.DameCodigo(.ProposedValue)
                                row.Descripcion = ArticulosDS.DameDescripcion(.ProposedValue)
                                Dim ClienteID As Integer = -1
                                ' Reads ClienteID from the parent order through Relations(0), so
                                ' the first relation of the dataset must be the order-to-lines
                                ' relation. If the order has no client, ClienteID stays -1 and the
                                ' tariff lookup below is skipped, leaving Precio and Dto as they
                                ' were.
                                If Not IsDBNull(row.GetParentRow(Relations(0).ToString)(Pedidos.ClienteIDColumn.ColumnName)) Then ClienteID = row.GetParentRow(Relations(0).ToString)(Pedidos.ClienteIDColumn.ColumnName)
                                If ClienteID <> -1 Then
                                    Dim tds As New TarifasDS
                                    ' Looks up the client tariff for today's date and the line's
                                    ' current Cantidad. A change of quantity can therefore give a
                                    ' different price or discount, which the Cantidad branch
                                    ' checks for.
                                    Dim rowPrecio As TarifasDS.InfoPrecio = tds.DamePrecio(TarifasDS.OrigenEnum.Cliente, ClienteID, .ProposedValue, Date.Today, row.Cantidad)
                                    row.Precio = rowPrecio.Precio
                                    row.Dto = rowPrecio.Dto
                                End If
                                row.IVAID = ArticulosDS.DameIVAID(.ProposedValue)
                                ' TempNeto is recomputed last because it depends on the Precio and
                                ' Dto that may have just been set.
                                row.TempNeto = Comun.CalculaNeto(row.Cantidad, row.Precio, row.Dto)
                            Else
                                ' For a linked line, this writes back the value
                                ' Comun.DameValorSiExiste gives for the Current version of
                                ' ArticuloID. It then raises onErrorCambioArticuloEnLineaEnlazada
                                ' so a listener can report the refusal. Handlers are detached, so
                                ' this write does not loop.
                                row(Pedidos_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Pedidos_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                RaiseEvent onErrorCambioArticuloEnLineaEnlazada()
                            End If
                            row = Nothing
                        End If
                    Case Pedidos_Lineas.TempCodigoColumn.ColumnName
                        If Not IsDBNull(.ProposedValue) Then
                            Dim rowLinea As Pedidos_LineasRow = e.Row
                            ' The typed code is first resolved as an article code. Only when that
                            ' returns -1 are barcodes tried.
                            Dim IDArticulo As Integer = ArticulosDS.DameIDArticulo(.ProposedValue)
                            If IDArticulo = -1 Then
                                'Vemos si hay varios códigos de barras con el mismo código
                                Dim vArticulos As ArrayList = ArticulosDS.DameIDArticuloConCodigoBarras(.ProposedValue)
                                ' A barcode may match zero, one or several articles. With none,
                                ' IDArticulo stays -1. With exactly one, it is taken and
                                ' TempCodigo is rewritten to that article's own code. With
                                ' several, a listener is asked to choose.
                                If vArticulos.Count > 0 Then
                                    If vArticulos.Count = 1 Then
                                        IDArticulo = vArticulos(0)
                                        rowLinea.TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                                    Else
                                        RaiseEvent onSeleccionarArticuloVariosCodigosBarras(.ProposedValue, IDArticulo)
                                        ' IDArticulo is checked again after the event. If it is
                                        ' still -1, no article was chosen and the code falls
                                        ' through to the else branch below.
                                        If IDArticulo <> -1 Then rowLinea.TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                                    End If
                                End If
                            End If
                            ' Linked status is read once and used twice: to block the assignment
                            ' and to decide whether to raise the error.
                            Dim EstabaEnlazada As Boolean = PedidoLineaEstaEnlazada(rowLinea.IDPedidoLinea)
                            ' The article is applied only when a code resolved and the line is not
                            ' linked. Assigning ArticuloID here does not trigger the ArticuloID
                            ' branch, since handlers are detached, so the same derivation is
                            ' repeated in this branch.
                            If IDArticulo <> -1 And Not EstabaEnlazada Then
                                rowLinea.ArticuloID = IDArticulo
                                rowLinea.Descripcion = ArticulosDS.DameDescripcion(IDArticulo)
                                Dim ClienteID As Integer = -1
                                If Not IsDBNull(rowLinea.GetParentRow(Relations(0).ToString)(Pedidos.ClienteIDColumn.ColumnName)) Then ClienteID = rowLinea.GetParentRow(Relations(0).ToString)(Pedidos.ClienteIDColumn.ColumnName)
                                If ClienteID <> -1 Then
                                    Dim tds As New TarifasDS
                                    Dim rowPrecio As TarifasDS.InfoPrecio = tds.DamePrecio(TarifasDS.OrigenEnum.Cliente, ClienteID, rowLinea.ArticuloID, Date.Today, rowLinea.Cantidad)
                                    rowLinea.Precio = rowPrecio.Precio
                                    rowLinea.Dto = rowPrecio.Dto
                                End If
                                rowLinea.IVAID = ArticulosDS.DameIVAID(IDArticulo)
                                rowLinea.TempNeto = Comun.CalculaNeto(rowLinea.Cantidad, rowLinea.Precio, rowLinea.Dto)
                            Else
                                ' When nothing can be applied, TempCodigo is reset to the existing
                                ' article's code. If the line has no article yet, code and
                                ' description are blanked, so an unknown code never stays in the
                                ' cell.
                                If Not rowLinea.IsNull(Pedidos_Lineas.ArticuloIDColumn.ColumnName) Then
                                    rowLinea.TempCodigo = ArticulosDS.DameCodigo(rowLinea.ArticuloID)
                                Else
                                    rowLinea.TempCodigo = String.Empty
                                    rowLinea.Descripcion = String.Empty
                                End If
                                If EstabaEnlazada Then
                                    RaiseEvent onErrorCambioArticuloEnLineaEnlazada()
                                End If
                            End If
                            rowLinea = Nothing
                        End If
                    Case Pedidos_Lineas.CantidadColumn.ColumnName
                        If Not IsDBNull(.ProposedValue) Then
                            Dim row As Pedidos_LineasRow = CType(.Row, Pedidos_LineasRow)
                            Dim ClienteID As Integer = -1
                            If Not IsDBNull(row.GetParentRow(Relations(0).ToString)(Pedidos.ClienteIDColumn.ColumnName)) Then ClienteID = row.GetParentRow(Relations(0).ToString)(Pedidos.ClienteIDColumn.ColumnName)
                            ' A new quantity only triggers a tariff check when the order has a
                            ' client and the line already has an article.
                            If ClienteID <> -1 And Not IsDBNull(row(Pedidos_Lineas.ArticuloIDColumn.ColumnName)) Then
                                Dim tds As New TarifasDS
                                Dim rowPrecio As TarifasDS.InfoPrecio = tds.DamePrecio(TarifasDS.OrigenEnum.Cliente, ClienteID, row.ArticuloID, Date.Today, row.Cantidad)
                                ' The new tariff is not written to the line. When price or
                                ' discount differ, onCambioTarifaEnLinea passes the tariff values
                                ' out and leaves it to the listener to apply them. For example,
                                ' Precio 10 / Dto 0 on the line against a tariff of 9 / 5 raises
                                ' the event.
                                If Not rowPrecio.Precio = row.Precio Or Not rowPrecio.Dto = row.Dto Then
                                    RaiseEvent onCambioTarifaEnLinea(rowPrecio.Precio, rowPrecio.Dto)
                                End If
                            End If
                            ' TempNeto is refreshed with the line's present Precio and Dto whether
                            ' or not the tariff differed.
                            row.TempNeto = Comun.CalculaNeto(row.Cantidad, row.Precio, row.Dto)
                            row = Nothing
                        End If
                    Case Pedidos_Lineas.PrecioColumn.ColumnName
                        If Not IsDBNull(.ProposedValue) Then
                            Dim rowLinea As Pedidos_LineasRow = CType(.Row, Pedidos_LineasRow)
                            ' Price and discount edits only need the line net recomputed. The
                            ' order totals follow from the row-changed handler once the row change
                            ' is committed.
                            rowLinea.TempNeto = Comun.CalculaNeto(rowLinea.Cantidad, rowLinea.Precio, rowLinea.Dto)
                            rowLinea = Nothing
                        End If
                    Case Pedidos_Lineas.DtoColumn.ColumnName
                        If Not IsDBNull(.ProposedValue) Then
                            Dim rowLinea As Pedidos_LineasRow = CType(.Row, Pedidos_LineasRow)
                            rowLinea.TempNeto = Comun.CalculaNeto(rowLinea.Cantidad, rowLinea.Precio, rowLinea.Dto)
                            rowLinea = Nothing
                        End If
                End Select
            End With
        Catch ex As Exception
            ' The exception is passed on unchanged. The Finally block still re-attaches the
            ' handlers, so a failed edit does not leave the dataset with events switched off.
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a line row changes. It refreshes the parent order's carriage-paid flag and
    ''' totals. Unlike the column handler, it does not detach events itself.
    ''' </summary>
    Private Sub _PedidosLineas_Pedidos_LineasRowChanged(ByVal sender As Object, ByVal e As Pedidos_LineasRowChangeEvent) Handles _PedidosLineas.Pedidos_LineasRowChanged
        Try
            ' Lines with no parent order in Relations(0) are skipped, since there is no order to
            ' recalculate.
            If IsNothing(e.Row.GetParentRow(Relations(0))) Then Exit Sub
            Dim rowPedido As PedidosRow = e.Row.GetParentRow(Relations(0))
            ' The carriage flag is only touched when the net from CalculaSumaNeto differs from the
            ' order's stored TempNeto. For example, with TempImporteSinPortes 100, a new net of 80
            ' sets PortesPagados False and a new net of 120 sets it True. An unchanged net keeps
            ' whatever flag the user set.
            Dim NetoActual As Decimal = CalculaSumaNeto(rowPedido.IDPedido)
            If NetoActual <> rowPedido.TempNeto Then
                If NetoActual < rowPedido.TempImporteSinPortes Then
                    rowPedido.PortesPagados = False
                Else
                    rowPedido.PortesPagados = True
                End If
            End If
            ' CalculaImportesPedido runs after the flag is decided, on every call, whether or not
            ' the net moved.
            CalculaImportesPedido(rowPedido.IDPedido)
            rowPedido = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' A deleted line's parent is not looked up. Instead every loaded order is re-evaluated with
    ''' the same carriage and total rules as the row-changed handler, inside a detach/attach pair.
    ''' </summary>
    Private Sub _PedidosLineas_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles _PedidosLineas.RowDeleted
        Try
            QuitarEventos()
            For i As Integer = 0 To Pedidos.Count - 1
                Dim rowPedido As PedidosRow = Pedidos(i)
                Dim NetoActual As Decimal = CalculaSumaNeto(rowPedido.IDPedido)
                If NetoActual <> rowPedido.TempNeto Then
                    If NetoActual < rowPedido.TempImporteSinPortes Then
                        rowPedido.PortesPagados = False
                    Else
                        rowPedido.PortesPagados = True
                    End If
                End If
                CalculaImportesPedido(rowPedido.IDPedido)
                rowPedido = Nothing
            Next
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
#End Region

#Region "Metodos Privados"
    ''' <summary>
    ''' Detaches the four handlers using the counter iEventos, so calls can nest. The handlers are
    ''' removed only when the counter reaches 1. Each call must be matched by one PonerEventos, or
    ''' the handlers stay detached.
    ''' </summary>
    Public Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _Pedidos.ColumnChanged, AddressOf _Pedidos_ColumnChanged
                RemoveHandler _PedidosLineas.ColumnChanged, AddressOf _PedidosLineas_ColumnChanged
                RemoveHandler _PedidosLineas.Pedidos_LineasRowChanged, AddressOf _PedidosLineas_Pedidos_LineasRowChanged
                RemoveHandler _PedidosLineas.RowDeleted, AddressOf _PedidosLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Decrements the counter and re-attaches the handlers only when it returns to 0. An inner
    ''' QuitarEventos/PonerEventos pair inside an outer one therefore leaves events off until the
    ''' outer pair finishes.
    ''' </summary>
    Public Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Pedidos.ColumnChanged, AddressOf _Pedidos_ColumnChanged
                AddHandler _PedidosLineas.ColumnChanged, AddressOf _PedidosLineas_ColumnChanged
                AddHandler _PedidosLineas.Pedidos_LineasRowChanged, AddressOf _PedidosLineas_Pedidos_LineasRowChanged
                AddHandler _PedidosLineas.RowDeleted, AddressOf _PedidosLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reports whether another order in the database already uses Codigo, excluding the order
    ''' IDPedido itself. For example, if order 7 has code P-1, ExisteCodigo(7,"P-1") is False and
    ''' ExisteCodigo(8,"P-1") is True.
    ''' </summary>
    Public Shared Function ExisteCodigo(ByVal IDPedido As Integer, ByVal Codigo As String) As Boolean
        ' The code is trimmed and single quotes are doubled, so a code with an apostrophe still
        ' forms a valid SQL string literal.
        Dim strSQL As String = "SELECT COUNT(IDPedido) FROM pedidos " &
                                    "WHERE Codigo='" & Trim(Codigo).Replace("'", "''") & "' " &
                                    "AND IDPedido <> " & IDPedido

        Try
            If Comun.ConsultaDevuelveValor(strSQL, Comun.TipoValor.Entero) > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '*** AñadeTempPedidosLineas ***
    ' Añade las columnas Temp a PedidosLineas (tablas en memoria)
    '******************************
    Private Sub AñadeTempPedidosLineas()
        Try
            ' Fills the in-memory Temp columns of every loaded line. TempCantidadServida costs one
            ' database query per line.
            For RowIndice As Integer = 0 To Pedidos_Lineas.Count - 1
                Pedidos_Lineas(RowIndice).TempNeto = Comun.CalculaNeto(Pedidos_Lineas(RowIndice).Cantidad, Pedidos_Lineas(RowIndice).Precio, Pedidos_Lineas(RowIndice).Dto)
                Pedidos_Lineas(RowIndice).TempCantidadServida = DameCantidadServida(Pedidos_Lineas(RowIndice).IDPedidoLinea)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    '*** AñadeTempPedidos ***
    ' Añade las columnas Temp a Pedidos (tablas en memoria), inicializando los valores
    '****************************
    Private Sub AñadeTempPedidos()
        Try
            ' Derives the in-memory totals of every loaded order through CalculaImportesPedido,
            ' one order at a time.
            For RowIndice As Integer = 0 To Pedidos.Count - 1
                CalculaImportesPedido(Pedidos(RowIndice).IDPedido)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    '*** AsignacionCodigos ***
    'Asigna los nuevos códigos a los pedidos añadidos.
    '*********************
    Private Sub AsignacionCodigos()
        Try
            ' The view shows only rows in Added state. Assigning Codigo to such a row keeps it
            ' Added, so the view's count does not shrink while the loop writes codes.
            Dim dv As New DataView
            dv.Table = Pedidos
            dv.RowStateFilter = DataViewRowState.Added
            If dv.Count > 0 Then
                Dim rowEmpresa As New EmpresaDS
                rowEmpresa.Cargar()
                Dim NumPedido As Integer
                For RowIndice As Integer = 0 To dv.Count - 1
                    ' Each new order takes the next number from the company data. A returned 0
                    ' leaves that order's code unchanged. The company data is saved once after the
                    ' loop, so the numbers handed out here are persisted together.
                    NumPedido = rowEmpresa.GeneraNumPedido()
                    If NumPedido <> 0 Then
                        dv.Item(RowIndice)(Pedidos.CodigoColumn.ColumnName) = Comun.ComponeCodigoEntidad(PedidosDS.LetraPedido, NumPedido)
                    End If
                Next
                rowEmpresa.Actualizar()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Metodos Publicos"
    '**** DameIDsCargados ****
    'Devuelve un array con los IDs de los pedidos cargados
    '*************************
    Public Function DameIDsCargados() As ArrayList
        Try
            ' A DataView with no filter shows current rows, so orders marked deleted are not
            ' included. The IDs follow the table's order.
            Dim dv As New DataView
            dv.Table = Pedidos
            Dim IDs As New ArrayList
            For RowIndice As Integer = 0 To dv.Count - 1
                IDs.Add(dv(RowIndice)(Pedidos.IDPedidoColumn.ColumnName))
            Next
            DameIDsCargados = IDs
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameIDsLineas ****
    'Devuelve un array con los IDs de las lineas
    '**************************************************
    Public Function DameIDsLineas(ByVal IDPedido As Integer) As ArrayList
        Try
            Dim dv As New DataView
            dv.Table = Pedidos_Lineas
            ' Only lines whose PedidoID equals IDPedido are returned, again excluding deleted
            ' lines.
            dv.RowFilter = "PedidoID=" & IDPedido
            Dim IDs As New ArrayList
            For RowIndice As Integer = 0 To dv.Count - 1
                IDs.Add(dv(RowIndice)(Pedidos_Lineas.IDPedidoLineaColumn.ColumnName))
            Next
            DameIDsLineas = IDs
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameCantidadServida ****
    'Devuelve la cantidad que se ha servido de una línea
    '*****************************
    Public Shared Function DameCantidadServida(ByVal IDPedidoLinea As Integer) As Decimal
        Try
            ' Sums the delivery-note quantities linked to this order line. It reads the database,
            ' so unsaved delivery lines are not counted.
            Dim SQL As String = "SELECT SUM(Cantidad) FROM Albaranes_Venta_Lineas " &
                                "WHERE PedidoLineaID=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameCantidadServida ****
    'Devuelve la cantidad que se ha servido de una línea sin contar el albaranlinea pasado
    '*****************************
    Public Shared Function DameCantidadServida(ByVal IDPedidoLinea As Integer, ByVal IDAlbaranLinea As Integer) As Decimal
        Try
            ' Same sum, leaving out one delivery line. The caller can then measure what was served
            ' by all other notes while that line is being edited.
            Dim SQL As String = "SELECT SUM(Cantidad) FROM Albaranes_Venta_Lineas " &
                                "WHERE PedidoLineaID=" & IDPedidoLinea & " " &
                                "AND IDAlbaranVentaLinea<>" & IDAlbaranLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameCantidad ****
    'Devuelve la cantidad de una línea
    '**********************
    Public Shared Function DameCantidad(ByVal IDPedidoLinea As Integer) As Decimal
        Try
            ' This and the following Dame functions read the stored database row, not this
            ' dataset. Edits that have not been saved are not seen.
            Dim SQL As String = "SELECT Cantidad FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameCumplimentado ****
    'Devuelve el estado de Cumplimentado de la línea
    '**************************
    Public Shared Function DameCumplimentado(ByVal IDPedidoLinea As Integer) As Boolean
        Try
            Dim SQL As String = "SELECT Cumplimentada FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.Booleano)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DamePedidoID ****
    ' Devuelve el IDPedido de un idlinea
    '**********************
    Public Shared Function DamePedidoID(ByVal IDPedidoLinea As Integer) As Integer
        Try
            Dim SQL As String = "SELECT PedidoID FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return CInt(Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameArticuloID ****
    'Devuelve el ArticuloID de una linea del pedido
    '************************
    Public Shared Function DameArticuloID(ByVal IDPedidoLinea As Integer) As Integer
        Try
            Dim SQL As String = "SELECT ArticuloID FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameDescripcion ****
    'Devuelve la Descripcion de una linea
    '*************************
    Public Shared Function DameDescripcion(ByVal IDPedidoLinea As Integer) As String
        Try
            Dim SQL As String = "SELECT Descripcion FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '****DameCodigoAlbaranesRelacionados ****
    'Devuelve el código de todos los albaranes que estén relacionados con las lineas_pedido del pedido dado
    '***************************************
    Public Function DameCodigoAlbaranesRelacionados(idpedido As Integer) As ArrayList
        ' Joins delivery notes to their lines and to this order's lines. GROUP BY returns each
        ' delivery-note code once, even when several of its lines serve the same order.
        Return Comun.ConsultaDevuelveVariosValores("SELECT av.Codigo" &
                                                   " FROM Albaranes_Venta av" &
                                                   " INNER JOIN Albaranes_Venta_Lineas avl ON av.IDAlbaranVenta = avl.AlbaranVentaID" &
                                                   " INNER JOIN Pedidos_Lineas pl ON avl.PedidoLineaID = pl.IDPedidoLinea" &
                                                   " WHERE (pl.PedidoID =" & idpedido & ")" &
                                                   " group by  av.Codigo")
    End Function

    '**** DameIDPedido ****
    ' Devuelve el IDPedido de un codigo
    Public Shared Function DameIDPedido(ByVal Codigo As String) As Integer
        Try
            ' Quotes are doubled as in ExisteCodigo, but the code is not trimmed here, so
            ' surrounding spaces must match the stored code.
            Dim SQL As String = "SELECT IDPedido FROM Pedidos " &
                                "WHERE Codigo='" & Replace(Codigo, "'", "''") & "'"
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameCodigo ****
    ' Devuelve el código de un Pedido
    '*******************
    Public Shared Function DameCodigo(ByVal IDPedido As Integer) As String
        Try
            Dim SQL As String = "SELECT Codigo FROM Pedidos " &
                                "WHERE IDPedido=" & IDPedido
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameClienteID ****
    'Devuelve el ClienteID del pedidoID dado
    '*************************
    Public Shared Function DameClienteID(ByVal IDPedido As Integer) As Integer
        Try
            Dim SQL As String = "SELECT ClienteID FROM Pedidos " &
                                "WHERE IDPedido=" & IDPedido
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameNombreComercial ****
    'Devuelve el nombre comercial de un pedido
    '**************************
    Public Shared Function DameNombreComercial(ByVal IDPedido As Integer) As String
        Try
            Dim SQL As String = "SELECT NombreComercial FROM Pedidos " &
                                "WHERE IDPedido=" & IDPedido
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DamePrecio ****
    'Devuelve el Precio de una linea
    '********************************
    Public Shared Function DamePrecio(ByVal IDPedidoLinea As Integer) As Decimal
        Try
            Dim SQL As String = "SELECT Precio FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameDto ****
    'Devuelve el Descuento Comercial de una Linea
    '*********************************************
    Public Shared Function DameDto(ByVal IDPedidoLinea As Integer) As Decimal
        Try
            Dim SQL As String = "SELECT Dto FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameRecargoEquivalencia ****
    'Devuelve si en la linea se aplica o no recargo de equivalencia
    '****************************************************************
    Public Shared Function DameRecargoEquivalencia(ByVal IDPedidoLinea As Integer) As Boolean
        Try
            Dim SQL As String = "SELECT RecargoEquivalencia FROM Pedidos_Lineas " &
                                "WHERE IDPedidoLinea=" & IDPedidoLinea
            Return Comun.ConsultaDevuelveValor(SQL, Comun.TipoValor.Booleano)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DamePendiente ****
    'Devuelve la cantidad pendiente de servirse de una línea del pedido
    'Realmente se trata de Cantidad (pedido) - CantidadServida (Albaranes)
    '***********************************************************************
    Public Shared Function DamePendiente(ByVal IDPedidoLinea As Integer) As Decimal
        Try
            ' Pending is ordered minus served, floored at 0. A line marked Cumplimentada always
            ' returns 0. For example, ordered 10 with served 4 gives 6; served 12 gives 0.
            Dim Cantidad As Decimal = DameCantidad(IDPedidoLinea)
            Dim Servida As Decimal = DameCantidadServida(IDPedidoLinea)
            If DameCumplimentado(IDPedidoLinea) Then
                Return 0
            Else
                If Cantidad - Servida > 0 Then
                    Return Cantidad - Servida
                Else
                    Return 0
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DamePendiente ****
    'Devuelve la cantidad pendiente de servirse de una línea del pedido
    'sin contar la linea del albaran pasado y la cantidad nueva.
    'Realmente se trata de Cantidad (pedido) - CantidadServida (Albaranes)
    '***********************************************************************
    Public Shared Function DamePendiente(ByVal IDPedidoLinea As Integer, ByVal IDAlbaranVentaLinea As Integer, ByVal Cantidad As Decimal) As Decimal
        Try
            ' Served is counted without the given delivery line, and the new Cantidad for that
            ' line is subtracted instead. For example, ordered 10, served elsewhere 4 and new
            ' quantity 3 gives 3; a new quantity of 8 gives 0.
            Dim CantidadPedida As Decimal = DameCantidad(IDPedidoLinea)
            Dim Servida As Decimal = DameCantidadServida(IDPedidoLinea, IDAlbaranVentaLinea)
            If DameCumplimentado(IDPedidoLinea) Then
                Return 0
            Else
                If CantidadPedida - Servida - Cantidad > 0 Then
                    Return CantidadPedida - Servida - Cantidad
                Else
                    Return 0
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** DameInfoPedido ****
    'Devuelve la información de un pedido. Esta función no utiliza caché de objetos
    '                       el objeto construido se desliga de la Caché del sistema
    '************************
    Public Function DameInfoPedido(ByVal IDPedidoLinea As Integer) As InfoPedido
        Try
            Dim i As New InfoPedido
            ' The view is built before Cargar and filters on TempValida. Because a DataView tracks
            ' its table, it reflects the lines loaded by Cargar and any line later marked valid.
            Dim dv As New DataView
            dv.Table = Pedidos_Lineas
            dv.RowFilter = "TempValida=1"     'Sólo quiero las lineas de importación válidas
            ' The order ID comes from the database through the line ID, then that order is loaded
            ' into this dataset.
            Dim IDPedido As Integer = DamePedidoID(IDPedidoLinea)
            Cargar(IDPedido)
            ' If no order is loaded, the function reaches its end without a Return and gives
            ' Nothing.
            If Pedidos.Count > 0 Then
                i.rowPedido = Pedidos.FindByIDPedido(IDPedido)
                i.LineasPedido = dv
                'Lo bueno es que la referencia del dataview está conectada con la Caché
                'Por tanto puedo marcar la cantidad como procesada
                Pedidos_Lineas.FindByIDPedidoLinea(IDPedidoLinea).TempValida = True
                Return i
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '**** PedidoTieneStock ****
    'Devuelve si el pedido tiene stock y se puede servir en contra de esta nueva
    'el total del pedido
    'Solo mira las lineas que estan pendientes de servir, las que ya estan cumplimentadas no las tiene en cuenta
    '****************************
    Public Function PedidoTieneStock(ByVal IDPedido As Integer) As Boolean
        Try
            Dim edsNew As New EstadoAlmacenDS
            Dim HayStock As Boolean = False
            Dim dv As New DataView
            dv.Table = Pedidos_Lineas
            ' Only lines not yet fulfilled for this order are checked against the warehouse stock.
            dv.RowFilter = "Cumplimentada=0 AND PedidoID=" & IDPedido
            For i As Integer = 0 To dv.Count - 1
                ' HayStock becomes True when a line's stock is below its quantity, so the function
                ' returns False as soon as any pending line is short. For example, quantity 5 with
                ' stock 3 gives False. With no pending lines it returns True.
                If edsNew.DameStock(dv(i)(Pedidos_Lineas.ArticuloIDColumn.ColumnName)) < dv(i)(Pedidos_Lineas.CantidadColumn.ColumnName) Then HayStock = True
            Next
            Return Not HayStock
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
