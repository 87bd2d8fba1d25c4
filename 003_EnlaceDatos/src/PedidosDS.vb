Option Strict Off
Option Explicit On

Imports System.Transactions

Partial Public Class PedidosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Empties the dataset, then loads orders and their lines with the same filter. The lines query
    ''' reuses the filter through a subquery on Pedidos, so only lines of the loaded orders come
    ''' back. Example: Filtro "ClienteID = 5" gives "&lt;base&gt; WHERE ClienteID = 5" for orders
    ''' and "&lt;base&gt; WHERE PedidoID IN (SELECT IDPedido FROM Pedidos WHERE ClienteID = 5)" for
    ''' lines. A blank or whitespace filter leaves both base queries as they are and loads every
    ''' row. Returns the combined row count.
    ''' </summary>
    Public Overloads Function Cargar(ByVal Filtro As String) As Integer
        Dim oldPedidos, oldLineas As String
        ' Both base command texts are kept so the Finally block can put them back, and each later
        ' call starts again from the unfiltered query.
        oldPedidos = taPedidos.daPedidos.SelectCommand.CommandText
        oldLineas = taPedidosLineas.daPedidosLineas.SelectCommand.CommandText

        Try
            ' Paired with PonerEventos in the Finally block, so the pair is restored even when a
            ' load throws.
            QuitarEventos()

            Clear()

            ' The filter is trimmed before use. It is appended verbatim after WHERE, so it must be
            ' a valid SQL condition on the Pedidos columns.
            If Trim(Filtro) <> String.Empty Then
                taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos & " WHERE " & Trim(Filtro)
                taPedidosLineas.daPedidosLineas.SelectCommand.CommandText = oldLineas & " WHERE PedidoID IN (SELECT IDPedido FROM Pedidos WHERE " & Trim(Filtro) & ")"
            End If

            taPedidos.Fill(Pedidos)
            taPedidosLineas.Fill(Pedidos_Lineas)

            ' The Temp columns are filled only after both tables hold data: lines first, then
            ' orders.
            AñadeTempPedidosLineas()
            AñadeTempPedidos()

            ' Marks the loaded rows, including the Temp values just written, as unchanged.
            ' TieneCambios then reports False right after a load, and Actualizar sends none of
            ' these rows back.
            AcceptChanges()

            ' Counts both tables together, e.g. 3 orders with 7 lines returns 10.
            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            ' Restored on every path, including failure, so a filtered text never leaks into the
            ' next load.
            taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos
            taPedidosLineas.daPedidosLineas.SelectCommand.CommandText = oldLineas
        End Try
    End Function

    ''' <summary>
    ''' Loads only order headers through the adapter's CargarMantenimiento query. The lines table is
    ''' left empty by Clear, and the result is the header count alone.
    ''' </summary>
    Public Function CargarMantenimientoPedidos() As Integer
        Try
            QuitarEventos()

            Clear()

            taPedidos.CargarMantenimiento(Pedidos)

            Return Pedidos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Uses the same filter scheme as Cargar but does not fill the Temp columns. Lines are loaded
    ''' only when CargarLineas is True. When it is False the lines table stays empty after Clear, so
    ''' the returned total equals the header count.
    ''' </summary>
    Public Function CargarMantenimientoPedidos(ByVal Filtro As String, Optional ByVal CargarLineas As Boolean = True) As Integer
        Dim oldPedidos, oldLineas As String
        oldPedidos = taPedidos.daPedidos.SelectCommand.CommandText
        oldLineas = taPedidosLineas.daPedidosLineas.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()

            If Trim(Filtro) <> String.Empty Then
                taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos & " WHERE " & Trim(Filtro)
                taPedidosLineas.daPedidosLineas.SelectCommand.CommandText = oldLineas & " WHERE PedidoID IN (SELECT IDPedido FROM Pedidos WHERE " & Trim(Filtro) & ")"
            End If

            taPedidos.Fill(Pedidos)

            ' Even when lines are skipped, the lines command text was already rewritten. The
            ' Finally block restores it either way.
            If CargarLineas = True Then
                taPedidosLineas.Fill(Pedidos_Lineas)
            End If

            AcceptChanges()

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos
            taPedidosLineas.daPedidosLineas.SelectCommand.CommandText = oldLineas
        End Try
    End Function

    ''' <summary>
    ''' Loads every order header but only pending lines, using the adapter's CargarPendiente query.
    ''' No Temp columns are computed and AcceptChanges is not called here.
    ''' </summary>
    Public Function CargarLineasPendientes() As Integer
        Try
            QuitarEventos()

            Clear()

            taPedidos.Fill(Pedidos)
            taPedidosLineas.CargarPendiente(Pedidos_Lineas)

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Same as the parameterless version, except the lines are the pending ones for one client.
    ''' Headers are still loaded in full.
    ''' </summary>
    Public Function CargarLineasPendientes(ByVal IDCliente As Integer) As Integer
        Try
            QuitarEventos()

            Clear()

            taPedidos.Fill(Pedidos)
            taPedidosLineas.CargarPendienteCliente(Pedidos_Lineas, IDCliente)

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Loads pending orders and pending lines, fills the Temp columns in the same order as Cargar,
    ''' then accepts changes so the loaded data counts as unmodified.
    ''' </summary>
    Public Function CargarPendiente() As Integer
        Try
            QuitarEventos()

            Clear()

            taPedidos.CargarPendiente(Pedidos)
            taPedidosLineas.CargarPendiente(Pedidos_Lineas)

            AñadeTempPedidosLineas()
            AñadeTempPedidos()

            AcceptChanges()

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Client-specific version of CargarPendiente: both tables are restricted to the given
    ''' IDCliente before the Temp columns are filled.
    ''' </summary>
    Public Function CargarPendiente(ByVal IDCliente As Integer) As Integer
        Try
            QuitarEventos()

            Clear()

            taPedidos.CargarPendienteCliente(Pedidos, IDCliente)
            taPedidosLineas.CargarPendienteCliente(Pedidos_Lineas, IDCliente)

            AñadeTempPedidosLineas()
            AñadeTempPedidos()

            AcceptChanges()

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Loads specific lines by IDPedidoLinea plus the orders that own them. The order query selects
    ''' any order having at least one of those lines. All its other lines are not loaded, because
    ''' the lines query filters on the same IDs. With an empty list nothing is queried and, after
    ''' Clear, the method returns 0.
    ''' </summary>
    Public Function CargarPedidosLineas(ByVal IDPedidoLinea As ArrayList) As Integer
        Dim oldPedidos, oldLineas As String
        oldPedidos = taPedidos.daPedidos.SelectCommand.CommandText
        oldLineas = taPedidosLineas.daPedidosLineas.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()

            If IDPedidoLinea.Count > 0 Then
                ' The text built by ArrayListToString is placed inside IN (...), so the list must
                ' hold values that form a valid SQL list.
                taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos & " WHERE IDPedido IN (SELECT PedidoID FROM Pedidos_Lineas WHERE IDPedidoLinea IN (" & ArrayListToString(IDPedidoLinea) & "))"
                taPedidosLineas.daPedidosLineas.SelectCommand.CommandText = oldLineas & " WHERE IDPedidoLinea IN (" & ArrayListToString(IDPedidoLinea) & ")"

                taPedidos.Fill(Pedidos)
                taPedidosLineas.Fill(Pedidos_Lineas)

                AñadeTempPedidosLineas()
                AñadeTempPedidos()

                AcceptChanges()
            End If

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos
            taPedidosLineas.daPedidosLineas.SelectCommand.CommandText = oldLineas
        End Try
    End Function

    ''' <summary>
    ''' Loads every order header and the pending lines. Only the line Temp columns are filled; the
    ''' order Temp columns are not computed by this loader.
    ''' </summary>
    Public Function CargarNecesidad() As Integer
        Try
            QuitarEventos()

            Clear()

            taPedidos.Fill(Pedidos)
            taPedidosLineas.CargarPendiente(Pedidos_Lineas)
            AñadeTempPedidosLineas()
            AcceptChanges()

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Like CargarNecesidad() but limited to lines due on or before Fecha. It rewrites the
    ''' adapter's cmCargarPendiente command, not the select command, so that is the text saved and
    ''' restored here.
    ''' </summary>
    Public Function CargarNecesidad(ByVal Fecha As Date) As Integer
        Dim oldPedidos, oldLineas As String
        oldPedidos = taPedidos.daPedidos.SelectCommand.CommandText
        oldLineas = taPedidosLineas.cmCargarPendiente.CommandText

        Try
            QuitarEventos()

            Clear()

            ' Orders are chosen by any of their lines being due by Fecha, whether or not that line
            ' is pending. Only the lines query applies the pending condition.
            taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos & " WHERE IDPedido IN (SELECT PedidoID FROM Pedidos_Lineas WHERE FechaEntrega <= '" & FechaSQL(Fecha) & "')"
            ' String.Replace changes every occurrence of "WHERE" in the pending query, so each
            ' WHERE gains the date condition followed by AND. If the base text contains no
            ' "WHERE", it is left unchanged and no date limit applies to lines.
            taPedidosLineas.cmCargarPendiente.CommandText = taPedidosLineas.cmCargarPendiente.CommandText.Replace("WHERE", "WHERE Pedidos_Lineas.FechaEntrega <= '" & FechaSQL(Fecha) & "' AND ")

            taPedidos.Fill(Pedidos)
            taPedidosLineas.CargarPendiente(Pedidos_Lineas)
            AñadeTempPedidosLineas()
            AcceptChanges()

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos
            taPedidosLineas.cmCargarPendiente.CommandText = oldLineas
        End Try
    End Function

    ''' <summary>
    ''' Restricts need loading to lines of the given articles, inserted into the pending-lines query
    ''' the same way as the date variant. An empty list skips all queries and returns 0.
    ''' </summary>
    Public Function CargarNecesidad(ByVal IDArticulo As ArrayList) As Integer
        Dim oldPedidos, oldLineas As String
        oldPedidos = taPedidos.daPedidos.SelectCommand.CommandText
        oldLineas = taPedidosLineas.cmCargarPendiente.CommandText

        Try
            QuitarEventos()

            Clear()

            If IDArticulo.Count > 0 Then
                taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos & " WHERE IDPedido IN (SELECT PedidoID FROM Pedidos_Lineas WHERE ArticuloID IN (" & ArrayListToString(IDArticulo) & "))"
                taPedidosLineas.cmCargarPendiente.CommandText = taPedidosLineas.cmCargarPendiente.CommandText.Replace("WHERE", "WHERE Pedidos_Lineas.ArticuloID IN (" & ArrayListToString(IDArticulo) & ") AND ")

                taPedidos.Fill(Pedidos)
                taPedidosLineas.CargarPendiente(Pedidos_Lineas)
                AñadeTempPedidosLineas()
                AcceptChanges()
            End If

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos
            taPedidosLineas.cmCargarPendiente.CommandText = oldLineas
        End Try
    End Function

    ''' <summary>
    ''' Combines both restrictions: lines due on or before Fecha and belonging to one of the listed
    ''' articles. Orders are selected by the same pair of conditions on their lines. An empty
    ''' article list loads nothing, even though a date was given.
    ''' </summary>
    Public Function CargarNecesidad(ByVal IDArticulo As ArrayList, ByVal Fecha As Date) As Integer
        Dim oldPedidos, oldLineas As String
        oldPedidos = taPedidos.daPedidos.SelectCommand.CommandText
        oldLineas = taPedidosLineas.cmCargarPendiente.CommandText

        Try
            QuitarEventos()

            Clear()

            If IDArticulo.Count > 0 Then
                taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos & " WHERE IDPedido IN (SELECT PedidoID FROM Pedidos_Lineas WHERE FechaEntrega <= '" & FechaSQL(Fecha) & "' AND ArticuloID IN (" & ArrayListToString(IDArticulo) & "))"
                taPedidosLineas.cmCargarPendiente.CommandText = taPedidosLineas.cmCargarPendiente.CommandText.Replace("WHERE", "WHERE Pedidos_Lineas.FechaEntrega <= '" & FechaSQL(Fecha) & "' AND Pedidos_Lineas.ArticuloID IN (" & ArrayListToString(IDArticulo) & ") AND ")

                taPedidos.Fill(Pedidos)
                taPedidosLineas.CargarPendiente(Pedidos_Lineas)
                AñadeTempPedidosLineas()
                AcceptChanges()
            End If

            Return Pedidos.Count + Pedidos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taPedidos.daPedidos.SelectCommand.CommandText = oldPedidos
            taPedidosLineas.cmCargarPendiente.CommandText = oldLineas
        End Try
    End Function

    ''' <summary>
    ''' Creates and adds a new order. It sets the "Pedido" state, today's date for both registration
    ''' and delivery, and the system's default client payment method, then returns the IDPedido read
    ''' from the added row. NuevaLinea later uses that ID to find the header.
    ''' </summary>
    Public Function Nuevo() As Integer
        Try
            QuitarEventos() 'Para evitar el evento de autoasignación

            Dim miPedidosRow As PedidosRow
            miPedidosRow = Pedidos.NewPedidosRow

            With miPedidosRow
                .EstadoPedidoID = EstadoPedidoDS.DameID("Pedido")
                .FechaAlta = Date.Today
                .FechaEntrega = Date.Today
                .FormaPagoID = FormasPagoDS.DameFormaPagoClientesSistema
            End With

            Pedidos.AddPedidosRow(miPedidosRow)

            Return miPedidosRow.IDPedido
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds a line through the given DataView, so the row stays a pending DataRowView edit until
    ''' the caller commits it. The delivery date is copied from the order header. The surcharge flag
    ''' is copied from the client only when the header has a ClienteID. The order must already be in
    ''' Pedidos; otherwise FindByIDPedido yields Nothing and the property access throws.
    ''' </summary>
    Public Function NuevaLinea(ByVal miview As DataView, ByVal IDPedido As Integer) As DataRowView
        Try
            QuitarEventos()

            Dim miNuevoRowView As DataRowView
            miNuevoRowView = miview.AddNew
            Dim miPedidos_LineasRow As Pedidos_LineasRow
            miPedidos_LineasRow = miNuevoRowView.Row

            miPedidos_LineasRow.PedidoID = IDPedido
            miPedidos_LineasRow.FechaEntrega = Pedidos.FindByIDPedido(IDPedido).FechaEntrega
            ' Checking ClienteID for DBNull first avoids the typed ClienteID getter, which throws
            ' on a null value.
            If IsDBNull(Pedidos.FindByIDPedido(IDPedido).Item(Pedidos.ClienteIDColumn.ColumnName)) = False Then miPedidos_LineasRow.RecargoEquivalencia = ClientesDS.DameRecargoEquivalencia(Pedidos.FindByIDPedido(IDPedido).ClienteID)
            Return miNuevoRowView
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Builds a complete line for an article and quantity. It takes the code, description and IVA
    ''' from the article and the delivery date and surcharge from the order. Price and discount come
    ''' from the client's tariff for today and this quantity. TempNeto is computed last, from the
    ''' final quantity, price and discount. Returns the new IDPedidoLinea.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDPedido As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal) As Integer
        Try
            QuitarEventos()

            Dim miRow As Pedidos_LineasRow = Pedidos_Lineas.NewPedidos_LineasRow

            With miRow
                .PedidoID = IDPedido
                .FechaEntrega = Pedidos.FindByIDPedido(IDPedido).FechaEntrega
                If IsDBNull(Pedidos.FindByIDPedido(IDPedido).Item(Pedidos.ClienteIDColumn.ColumnName)) = False Then .RecargoEquivalencia = ClientesDS.DameRecargoEquivalencia(Pedidos.FindByIDPedido(IDPedido).ClienteID)
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)
                ' -1 is kept as the "no client" marker. When the parent order has a null
                ' ClienteID, tariff lookup is skipped and Precio and Dto keep the values the row
                ' already had.
                Dim ClienteID As Integer = -1
                ' The client is read from the parent row found through the dataset's first
                ' relation, keyed by the PedidoID set above.
                If IsDBNull(.GetParentRow(Relations(0).ToString).Item(Pedidos.ClienteIDColumn.ColumnName)) = False Then ClienteID = .GetParentRow(Relations(0).ToString).Item(Pedidos.ClienteIDColumn.ColumnName)
                If ClienteID <> -1 Then
                    Dim mitarifa As New TarifasDS
                    Dim miinfo As TarifasDS.InfoPrecio
                    miinfo = mitarifa.DamePrecio(2, ClienteID, IDArticulo, Date.Today, .Cantidad)
                    .Precio = miinfo.Precio
                    .Dto = miinfo.Dto
                End If
                .IVAID = ArticulosDS.DameIVAID(IDArticulo)
                ' Must come after Precio and Dto are set, since the net depends on quantity, price
                ' and discount.
                .TempNeto = CalculaNeto(.Cantidad, .Precio, .Dto)
            End With

            Pedidos_Lineas.AddPedidos_LineasRow(miRow)

            Return miRow.IDPedidoLinea
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Runs Actualizar inside a TransaccionVALLELOR. Complete is reached only when Actualizar
    ''' returns without throwing, and the using block disposes the transaction in every case.
    ''' Returns the number of rows Actualizar reported.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Dim miret As Integer

        Try
            Using mit As New TransaccionVALLELOR
                miret = Actualizar()
                mit.Complete()
            End Using

            Return miret
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Assigns codes first, then sends changes in a fixed order. Deletions go lines before orders,
    ''' and additions go orders before lines. A line is never left referencing an order already
    ''' deleted, and a new order exists before its lines are inserted. Returns the total rows
    ''' affected by the six updates.
    ''' </summary>
    Public Function Actualizar() As Integer
        QuitarEventos()
        Try
            AsignacionCodigos()

            Dim intActualizados As Integer = 0

            ' Select with an empty filter and sort returns all rows in the given state, so each
            ' Update call only sends rows of that state.
            intActualizados = intActualizados + taPedidosLineas.Update(Pedidos_Lineas.Select("", "", DataViewRowState.Deleted))
            intActualizados = intActualizados + taPedidos.Update(Pedidos.Select("", "", DataViewRowState.Deleted))

            intActualizados = intActualizados + taPedidosLineas.Update(Pedidos_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            intActualizados = intActualizados + taPedidos.Update(Pedidos.Select("", "", DataViewRowState.ModifiedCurrent))

            intActualizados = intActualizados + taPedidos.Update(Pedidos.Select("", "", DataViewRowState.Added))
            intActualizados = intActualizados + taPedidosLineas.Update(Pedidos_Lineas.Select("", "", DataViewRowState.Added))

            Return intActualizados
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Empties the dataset and delegates to the Cargar overload that takes an ID list, returning
    ''' its count.
    ''' </summary>
    Public Function CargarListado(ByVal IDs As ArrayList) As Integer
        Try
            Clear()

            Return Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Passes the filter straight to Cargar and returns its combined row count. OrderBy does not
    ''' reach the query.
    ''' </summary>
    Public Function CargarListado(ByVal Filtro As String, Optional ByVal OrderBy As String = "") As Integer
        Try
            Clear()

            Return Cargar(Filtro)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function CargarListado(ByVal Desde As Date, ByVal Hasta As Date) As Integer
        Try
            Clear()

            ' Both bounds are inclusive on Pedidos.FechaAlta. The dates are written in the text
            ' format FechaSQL produces.
            Return Cargar("Pedidos.FechaAlta >= '" & FechaSQL(Desde) & "' AND Pedidos.FechaAlta <= '" & FechaSQL(Hasta) & "'")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' GetChanges returns Nothing when a table has no added, modified or deleted rows. The result
    ''' is True if either table has any pending change. Because Or is not short-circuit, both tables
    ''' are always checked.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            If IsNothing(Pedidos.GetChanges) = False Or IsNothing(Pedidos_Lineas.GetChanges) = False Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills every string with an empty value and every amount or flag with zero or False on a new
    ''' order row. Typed getters then do not throw on DBNull before the user fills them in. Codigo
    ''' starts as the placeholder "----".
    ''' </summary>
    Private Sub _Pedidos_TableNewRow(ByVal sender As System.Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Pedidos.TableNewRow
        QuitarEventos()

        Try
            With CType(e.Row, PedidosRow)
                .CIF = String.Empty
                .Codigo = "----"
                .CodPostal = String.Empty
                .Direccion = String.Empty
                .NombreComercial = String.Empty
                .Observaciones = String.Empty
                .Pais = String.Empty
                .Poblacion = String.Empty
                .Provincia = String.Empty
                .RazonSocial = String.Empty

                .Portes = 0
                .PortesPagados = False
                .TempImporteSinPortes = 0

                .TempNeto = 0
                .TempImporteTotal = 0

                .TempAgente = String.Empty
                .TempEstadoPedido = String.Empty
                .TempFormaPago = String.Empty

                .ImporteSOLO_LISTADO = 0

                .Referencia = String.Empty
                .Param1 = String.Empty
                .Param2 = String.Empty
                .Param3 = String.Empty
                .Param4 = String.Empty
                .Param5 = String.Empty
                .Param6 = String.Empty
                .Param7 = String.Empty
                .Param8 = String.Empty
                .Param9 = String.Empty
                .Param10 = String.Empty
            End With

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub

    ''' <summary>
    ''' Gives a new line zeroed quantities and amounts, empty texts, no surcharge and today's
    ''' delivery date. Callers such as NuevaLinea then overwrite what they know.
    ''' </summary>
    Private Sub _PedidosLineas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _PedidosLineas.TableNewRow
        QuitarEventos()

        Try
            With CType(e.Row, Pedidos_LineasRow)
                .Cantidad = 0
                .TempCodigo = String.Empty
                .Cumplimentada = False
                .Descripcion = String.Empty
                .Dto = 0
                .Precio = 0
                .TempNeto = 0
                .TempCantidadServida = 0

                .TempValida = False
                .TempCodigo = String.Empty
                .TempNombreComercial = String.Empty
                .TempFormaPago = String.Empty
                .TempAgente = String.Empty
                .TempPedido = String.Empty

                .FechaEntrega = Date.Today

                .RecargoEquivalencia = False
            End With

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Zeroes the tax-base row's amounts and rates. Unlike the other new-row handlers, it does not
    ''' call QuitarEventos and PonerEventos.
    ''' </summary>
    Private Sub _BasesImponibles_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _BasesImponibles.TableNewRow
        Try
            With CType(e.Row, Bases_ImponiblesRow)
                .BaseImponible = 0
                .ImporteIVA = 0
                .ImporteRecargo = 0
                .TieneRecargo = False
                .IVA = 0
                .RecargoEquivalencia = 0
            End With

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reacts to two columns. A non-null TempImporteTotal is mirrored into ImporteSOLO_LISTADO. A
    ''' non-null ClienteID either copies the client's data into the order or is reverted. The copy
    ''' happens when the proposed client equals the current one (a null current value counts as -1)
    ''' or when the order has no linked lines.
    ''' </summary>
    Private Sub _Pedidos_ColumnChanged(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Pedidos.ColumnChanged
        QuitarEventos()

        Try
            Dim miMensaje As String
            Dim miAgenteID As Integer

            Select Case e.Column.ColumnName
                Case Pedidos.TempImporteTotalColumn.ColumnName
                    If IsDBNull(e.ProposedValue) = False Then
                        With CType(e.Row, PedidosRow)
                            .ImporteSOLO_LISTADO = .TempImporteTotal
                        End With
                    End If

                Case Pedidos.ClienteIDColumn.ColumnName
                    If IsDBNull(e.ProposedValue) = False Then
                        With CType(e.Row, PedidosRow)

                            'Si el pedido ya tiene líneas, solo actualiza si el cliente cambiado es el mismo al que tenía (para permitir cambio de dirección, etc...)

                            If SiEsDBNULL(DameValorSiExiste(e.Row, Pedidos.ClienteIDColumn.ColumnName, DataRowVersion.Current), -1) = e.ProposedValue _
                            Or PedidoTieneLineasEnlazadas(.IDPedido) = False Then

                                ' Customer name, address and tax data are copied into the order,
                                ' so the order keeps its own snapshot of them.
                                .RazonSocial = ClientesDS.DameRazonSocial(CInt(e.ProposedValue))
                                .NombreComercial = ClientesDS.DameNombreComercial(CInt(e.ProposedValue))
                                .Direccion = ClientesDS.DameDireccion(CInt(e.ProposedValue))
                                .CodPostal = ClientesDS.DameCodPostal(CInt(e.ProposedValue))
                                .CIF = ClientesDS.DameCIF(CInt(e.ProposedValue))
                                .Poblacion = ClientesDS.DamePoblacion(CInt(e.ProposedValue))
                                .Provincia = ClientesDS.DameProvincia(CInt(e.ProposedValue))
                                .Pais = ClientesDS.DamePais(CInt(e.ProposedValue))

                                .TempImporteSinPortes = ClientesDS.DameImporteSinPortes(CInt(e.ProposedValue))

                                .TempObservacionesPedido = ClientesDS.DameObservacionesPedido(CInt(e.ProposedValue))

                                .FormaPagoID = ClientesDS.DameFormaPagoID(CInt(e.ProposedValue))

                                miAgenteID = ClientesDS.DameAgenteID(CInt(e.ProposedValue))

                                ' A -1 from DameAgenteID leaves the order's existing AgenteID
                                ' untouched.
                                If miAgenteID <> -1 Then
                                    .AgenteID = miAgenteID
                                End If

                                .Portes = ClientesDS.DamePortes(CInt(e.ProposedValue))

                                ' Free shipping depends on the order's net sum compared with the
                                ' client's threshold. Example: net 80 with TempImporteSinPortes
                                ' 100 gives PortesPagados False; net 150 gives True.
                                If CalculaSumaNeto(.IDPedido) < .TempImporteSinPortes Then
                                    .PortesPagados = False
                                Else
                                    .PortesPagados = True
                                End If

                                ' Recalculates the order's amounts after the client's portes
                                ' values and PortesPagados are in place.
                                CalculaImportesPedido(.IDPedido)

                                ' Only a non-blank notice is raised, and it is sent trimmed.
                                miMensaje = ClientesDS.DameAvisosPedido(CInt(e.ProposedValue))
                                If Trim(miMensaje) <> String.Empty Then
                                    RaiseEvent onAvisoPedido(Trim(miMensaje))
                                End If
                            Else
                                ' Puts back the value DameValorSiExiste returns for the current
                                ' version. Listeners then learn through
                                ' onErrorCambioClienteConLineasEnlazadas that the change was
                                ' refused.
                                .Item(Pedidos.ClienteIDColumn.ColumnName) = DameValorSiExiste(e.Row, Pedidos.ClienteIDColumn.ColumnName, DataRowVersion.Current)

                                RaiseEvent onErrorCambioClienteConLineasEnlazadas()
                            End If
                        End With
                    End If
            End Select

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

End Class
