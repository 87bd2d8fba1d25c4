Option Strict Off
Option Explicit On

Partial Public Class OrdenesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento
    Implements IReglas

    ''' <summary>
    ''' Wraps a single order ID in a one-item list and delegates to the ArrayList overload, so both
    ''' paths build the same IN filter and return the same header-plus-line count.
    ''' </summary>
    Public Function Cargar(ByVal IDOrdenCompra As Integer) As Integer
        Try
            Dim ID As New ArrayList

            ID.Add(IDOrdenCompra)

            Return Cargar(ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Turns the ID list into an "IDOrdenCompra IN (...)" filter for the string overload. With an
    ''' empty list no query runs and nothing is cleared, and the function falls through to return 0,
    ''' the default Integer.
    ''' </summary>
    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Try
            If ID.Count > 0 Then
                Return Cargar("IDOrdenCompra IN (" & Comun.ArrayListToString(ID) & ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Both select commands are captured before any change so the Finally block can restore them.
    ''' Without the restore, the next load would append a second WHERE to an already filtered
    ''' command.
    ''' </summary>
    Public Function Cargar(ByVal Filtro As String) As Integer
        Dim ComandoOriginal As String = taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText
        Dim ComandoOriginalLineas As String = taOrdenesCompraLineas.daOrdenesCompraLineas.SelectCommand.CommandText

        Try
            ' QuitarEventos and PonerEventos bracket every load. PonerEventos sits in Finally, so
            ' it runs even when a fill throws.
            QuitarEventos()

            Clear()

            ' A blank or whitespace-only filter leaves both commands untouched and loads every
            ' order. For example, filter "ProveedorID = 5" makes the header command end in "WHERE
            ' ProveedorID = 5". The lines command gets "WHERE OrdenCompraID IN (SELECT
            ' IDOrdenCompra FROM Ordenes_Compra WHERE ProveedorID = 5)", so the filter must be
            ' valid against the Ordenes_Compra table on its own.
            If Trim(Filtro) <> String.Empty Then
                taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal & " WHERE " & Trim(Filtro)

                taOrdenesCompraLineas.daOrdenesCompraLineas.SelectCommand.CommandText = ComandoOriginalLineas & " WHERE OrdenCompraID IN (SELECT IDOrdenCompra FROM Ordenes_Compra WHERE " & Trim(Filtro) & ")"
            End If

            ' Headers are filled before lines, so the parent rows are already present when line
            ' rows arrive for the relation between the two tables.
            taOrdenesCompra.Fill(Ordenes_Compra)

            taOrdenesCompraLineas.Fill(Ordenes_Compra_Lineas)

            ' The two temp-field routines run after both fills and before AcceptChanges. Whatever
            ' they write is therefore accepted as original data and does not show up in
            ' TieneCambios or get sent by Actualizar.
            AñadeTempOrdenesCompraLineas()

            AñadeTempOrdenesCompra()

            AcceptChanges()

            ' The result counts headers and lines together. For example, 2 orders with 5 lines in
            ' total give 7.
            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal
            taOrdenesCompraLineas.daOrdenesCompraLineas.SelectCommand.CommandText = ComandoOriginalLineas
        End Try
    End Function

    ''' <summary>
    ''' Loads pending orders and lines through the adapters' own pending queries. Unlike
    ''' Cargar(String), it fills only the line temp fields and does not call AñadeTempOrdenesCompra.
    ''' </summary>
    Public Function CargarPendiente() As Integer
        Try
            QuitarEventos()

            Clear()

            taOrdenesCompra.CargarPendiente(Ordenes_Compra)

            taOrdenesCompraLineas.CargarPendiente(Ordenes_Compra_Lineas)

            AñadeTempOrdenesCompraLineas()

            AcceptChanges()

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Same flow as CargarPendiente, with both pending queries restricted to one supplier.
    ''' </summary>
    Public Function CargarPendiente(ByVal IDProveedor As Integer) As Integer
        Try
            QuitarEventos()

            Clear()

            taOrdenesCompra.CargarPendienteProveedor(Ordenes_Compra, IDProveedor)

            taOrdenesCompraLineas.CargarPendienteProveedor(Ordenes_Compra_Lineas, IDProveedor)

            AñadeTempOrdenesCompraLineas()

            AcceptChanges()

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Loads every header and no lines, so the count is headers only. Rows stay as the fill left
    ''' them because AcceptChanges is not called here.
    ''' </summary>
    Public Function CargarMantenimientoOrdenesCompra() As Integer
        Try
            QuitarEventos()

            Clear()

            taOrdenesCompra.Fill(Ordenes_Compra)

            Return Ordenes_Compra.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Uses the same filter building and restore pattern as Cargar(String), but skips the
    ''' temp-field routines. With CargarLineas = False the line table stays empty after Clear, so
    ''' the returned count is headers only.
    ''' </summary>
    Public Function CargarMantenimientoOrdenesCompra(ByVal Filtro As String, Optional ByVal CargarLineas As Boolean = True) As Integer
        Dim ComandoOriginal As String = taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText
        Dim ComandoOriginalLineas As String = taOrdenesCompraLineas.daOrdenesCompraLineas.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()

            If Trim(Filtro) <> String.Empty Then
                taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal & " WHERE " & Trim(Filtro)

                taOrdenesCompraLineas.daOrdenesCompraLineas.SelectCommand.CommandText = ComandoOriginalLineas & " WHERE OrdenCompraID IN (SELECT IDOrdenCompra FROM Ordenes_Compra WHERE " & Trim(Filtro) & ")"
            End If

            taOrdenesCompra.Fill(Ordenes_Compra)

            If CargarLineas Then taOrdenesCompraLineas.Fill(Ordenes_Compra_Lineas)

            AcceptChanges()

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal
            taOrdenesCompraLineas.daOrdenesCompraLineas.SelectCommand.CommandText = ComandoOriginalLineas
        End Try
    End Function

    ''' <summary>
    ''' Fills every header but only the pending lines of one supplier, so many headers can end up
    ''' with no lines. There is no AcceptChanges call and no temp-field step.
    ''' </summary>
    Public Function CargarLineasPendientes(ByVal IDProveedor As Integer) As Integer
        Try
            QuitarEventos()

            Clear()

            taOrdenesCompra.Fill(Ordenes_Compra)

            taOrdenesCompraLineas.CargarPendienteProveedor(Ordenes_Compra_Lineas, IDProveedor)

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Loads all headers and all pending lines, then fills the line temp fields before accepting
    ''' the rows as unchanged.
    ''' </summary>
    Public Function CargarNecesidad() As Integer
        Try
            QuitarEventos()

            Clear()

            taOrdenesCompra.Fill(Ordenes_Compra)

            taOrdenesCompraLineas.CargarPendiente(Ordenes_Compra_Lineas)

            AñadeTempOrdenesCompraLineas()

            AcceptChanges()

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' The header query keeps only orders with at least one line due on or before Fecha
    ''' (inclusive). The pending-lines command is narrowed the same way, and both commands are saved
    ''' first and restored in Finally.
    ''' </summary>
    Public Function CargarNecesidad(ByVal Fecha As Date) As Integer
        Dim ComandoOriginal As String = taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText
        Dim cmCargarPendienteBak As String = taOrdenesCompraLineas.cmCargarPendiente.CommandText

        Try
            QuitarEventos()

            Clear()

            taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal & " WHERE IDOrdenCompra IN (SELECT OrdenCompraID FROM Ordenes_Compra_Lineas WHERE FechaEntrega <= '" & FechaSQL(Fecha) & "')"

            ' String.Replace rewrites every "WHERE" in the pending command. For example, "...
            ' WHERE X" becomes "... WHERE Ordenes_Compra_Lineas.FechaEntrega <= '<date>' AND X".
            ' If the command has no WHERE, the lines are not narrowed by date at all.
            taOrdenesCompraLineas.cmCargarPendiente.CommandText = taOrdenesCompraLineas.cmCargarPendiente.CommandText.Replace("WHERE", "WHERE Ordenes_Compra_Lineas.FechaEntrega <= '" & FechaSQL(Fecha) & "' AND ")
            taOrdenesCompra.Fill(Ordenes_Compra)
            taOrdenesCompraLineas.CargarPendiente(Ordenes_Compra_Lineas)

            AñadeTempOrdenesCompraLineas()

            AcceptChanges()

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal
            taOrdenesCompraLineas.cmCargarPendiente.CommandText = cmCargarPendienteBak
        End Try
    End Function

    ''' <summary>
    ''' Restricts the headers to orders containing any of the given articles, and the pending lines
    ''' to those articles.
    ''' </summary>
    Public Function CargarNecesidad(ByVal IDArticulo As ArrayList) As Integer
        Dim ComandoOriginal As String = taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText
        Dim cmCargarPendienteBak As String = taOrdenesCompraLineas.cmCargarPendiente.CommandText

        Try
            QuitarEventos()

            Clear()

            ' With an empty list the tables are only cleared: nothing is filled and AcceptChanges
            ' is skipped, so the function returns 0.
            If IDArticulo.Count > 0 Then
                taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal & " WHERE IDOrdenCompra IN (SELECT OrdenCompraID FROM Ordenes_Compra_Lineas WHERE ArticuloID IN (" & Comun.ArrayListToString(IDArticulo) & "))"

                taOrdenesCompraLineas.cmCargarPendiente.CommandText = taOrdenesCompraLineas.cmCargarPendiente.CommandText.Replace("WHERE", "WHERE Ordenes_Compra_Lineas.ArticuloID IN (" & Comun.ArrayListToString(IDArticulo) & ") AND ")
                taOrdenesCompra.Fill(Ordenes_Compra)
                taOrdenesCompraLineas.CargarPendiente(Ordenes_Compra_Lineas)

                AñadeTempOrdenesCompraLineas()

                AcceptChanges()
            End If

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal
            taOrdenesCompraLineas.cmCargarPendiente.CommandText = cmCargarPendienteBak
        End Try
    End Function

    ''' <summary>
    ''' Combines the date cutoff and the article list. Both conditions are applied in the header
    ''' subquery and injected into the pending-lines command after each "WHERE".
    ''' </summary>
    Public Function CargarNecesidad(ByVal IDArticulo As ArrayList, ByVal Fecha As Date) As Integer
        Dim ComandoOriginal As String = taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText
        Dim cmCargarPendienteBak As String = taOrdenesCompraLineas.cmCargarPendiente.CommandText

        Try
            QuitarEventos()

            Clear()

            ' An empty article list skips loading entirely, even though a date was given, and the
            ' function returns 0.
            If IDArticulo.Count > 0 Then
                taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal & " WHERE IDOrdenCompra IN (SELECT OrdenCompraID FROM Ordenes_Compra_Lineas WHERE FechaEntrega <= '" & FechaSQL(Fecha) & "' AND ArticuloID IN (" & Comun.ArrayListToString(IDArticulo) & "))"

                taOrdenesCompraLineas.cmCargarPendiente.CommandText = taOrdenesCompraLineas.cmCargarPendiente.CommandText.Replace("WHERE", "WHERE Ordenes_Compra_Lineas.FechaEntrega <= '" & FechaSQL(Fecha) & "' AND Ordenes_Compra_Lineas.ArticuloID IN (" & Comun.ArrayListToString(IDArticulo) & ") AND ")
                taOrdenesCompra.Fill(Ordenes_Compra)
                taOrdenesCompraLineas.CargarPendiente(Ordenes_Compra_Lineas)

                AñadeTempOrdenesCompraLineas()

                AcceptChanges()
            End If

            Return Ordenes_Compra.Count + Ordenes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taOrdenesCompra.daOrdenesCompra.SelectCommand.CommandText = ComandoOriginal
            taOrdenesCompraLineas.cmCargarPendiente.CommandText = cmCargarPendienteBak
        End Try
    End Function

    ''' <summary>
    ''' Creates a blank header dated today with the system supplier payment method and no supplier
    ''' set. The row is added to the table but not saved, and the ID it returns is the one the new
    ''' row carries.
    ''' </summary>
    Public Function Nuevo() As Integer
        Try
            QuitarEventos()

            Dim r As Ordenes_CompraRow = Ordenes_Compra.NewOrdenes_CompraRow

            r.FechaAlta = Date.Today
            r.FechaEntrega = Date.Today
            r.FormaPagoID = FormasPagoDS.DameFormaPagoProvedoresSistema()
            Ordenes_Compra.AddOrdenes_CompraRow(r)

            Return r.IDOrdenCompra
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Builds a one-line order for a supplier. The header has to be added to the table before
    ''' NuevaLinea is called, because NuevaLinea finds the supplier through the parent row.
    ''' </summary>
    Public Function Nuevo(ByVal IDProveedor As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal) As Integer
        Try
            QuitarEventos()

            Dim r As Ordenes_CompraRow

            r = Ordenes_Compra.NewOrdenes_CompraRow

            rellenaCamposCabeceraOC(IDProveedor, r)

            With r
                Ordenes_Compra.AddOrdenes_CompraRow(r)
                NuevaLinea(.IDOrdenCompra, IDArticulo, Cantidad)
                ' Delivery charges count as paid once the lines' net sum reaches the supplier
                ' threshold held in TempImporteSinPortes. For example, with a threshold of 300, a
                ' net of 250 gives False and a net of 300 gives True.
                If DameSumaNeto(.IDOrdenCompra) < .TempImporteSinPortes Then
                    .PortesPagados = False
                Else
                    .PortesPagados = True
                End If
                ' Totals are recalculated after PortesPagados is set, and TempImporteTotal is then
                ' copied into ImporteSOLO_LISTADO by hand.
                CalculaImportesOrdenCompra(.IDOrdenCompra)
                .ImporteSOLO_LISTADO = .TempImporteTotal
            End With

            Return r.IDOrdenCompra
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Turns article-need rows into purchase orders, one per supplier. Only rows with a positive
    ''' TempComprar and a supplier are taken, and they are sorted by supplier so that each
    ''' supplier's rows come out consecutively.
    ''' </summary>
    Public Sub Nuevo(ByVal oNecesidad As NecesidadArticulosDS)
        Try
            QuitarEventos()

            Dim miview As New DataView

            With miview
                .Table = oNecesidad.NecesidadArticulos
                .RowFilter = "TempComprar > 0 AND IDProveedor IS NOT NULL"
                .Sort = "IDProveedor"
            End With

            Dim Proveedor As Integer
            Dim Articulo As Integer
            Dim Cantidad As Decimal
            Dim IDOrden As Integer
            Dim LastProveedor As Integer
            Dim r As Ordenes_CompraRow

            ' Trace for suppliers 3, 3, 7. At i = 0 order A is created for supplier 3 and then
            ' falls into the equal-supplier branch, which adds the first line. At i = 1 a second
            ' line goes to A. At i = 2 the supplier changes, so order B is created for 7 with its
            ' line. An empty view creates no orders.
            For i As Integer = 0 To miview.Count - 1
                Proveedor = CType(miview.Item(i)(oNecesidad.NecesidadArticulos.IDProveedorColumn.ColumnName), Integer)
                Articulo = CType(miview.Item(i)(oNecesidad.NecesidadArticulos.IDArticuloColumn.ColumnName), Integer)
                Cantidad = CType(miview.Item(i)(oNecesidad.NecesidadArticulos.TempComprarColumn.ColumnName), Decimal)

                ' The first iteration only creates the header. Its line is added by the following
                ' If, because LastProveedor now equals Proveedor.
                If i = 0 Then
                    LastProveedor = Proveedor
                    r = Ordenes_Compra.NewOrdenes_CompraRow
                    IDOrden = r.IDOrdenCompra
                    rellenaCamposCabeceraOC(Proveedor, r)

                    With r
                        Ordenes_Compra.AddOrdenes_CompraRow(r)
                    End With
                End If

                ' Grouping relies on the sort by IDProveedor. Without it, a supplier whose rows
                ' are not adjacent would get more than one order.
                If Proveedor = LastProveedor Then
                    NuevaLinea(IDOrden, Articulo, Cantidad)
                Else
                    LastProveedor = Proveedor
                    Dim r2 As Ordenes_CompraRow = Ordenes_Compra.NewOrdenes_CompraRow
                    IDOrden = r2.IDOrdenCompra
                    rellenaCamposCabeceraOC(Proveedor, r2)

                    With r2
                        Ordenes_Compra.AddOrdenes_CompraRow(r2)
                        NuevaLinea(.IDOrdenCompra, Articulo, Cantidad)
                    End With
                End If
                ' After every added line, the current order's delivery-charge flag and totals are
                ' recomputed, so the last line of each supplier leaves that order's final values.
                With Ordenes_Compra.FindByIDOrdenCompra(IDOrden)
                    If DameSumaNeto(.IDOrdenCompra) < .TempImporteSinPortes Then
                        .PortesPagados = False
                    Else
                        .PortesPagados = True
                    End If
                End With
                CalculaImportesOrdenCompra(IDOrden)
                ' The events are off, so the TempImporteTotal handler doesn't copy the total for the listing.
                Ordenes_Compra.FindByIDOrdenCompra(IDOrden).ImporteSOLO_LISTADO = Ordenes_Compra.FindByIDOrdenCompra(IDOrden).TempImporteTotal
            Next
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the supplier's identity, address, delivery charge and free-delivery threshold onto a
    ''' header, and sets both dates to today. The row is passed ByRef, but only its fields are
    ''' changed; the reference itself is not reassigned.
    ''' </summary>
    Public Sub rellenaCamposCabeceraOC(ByVal IDProveedor As Integer, ByRef miOrdenCompraRow As Ordenes_CompraRow)
        With miOrdenCompraRow
            .FechaAlta = Date.Today
            .FechaEntrega = Date.Today
            .FormaPagoID = FormasPagoDS.DameFormaPagoProvedoresSistema()
            .ProveedorID = IDProveedor
            .RazonSocial = ProveedoresDS.DameRazonSocial(IDProveedor)
            .NombreComercial = ProveedoresDS.DameNombreComercial(IDProveedor)
            .Direccion = ProveedoresDS.DameDireccion(IDProveedor)
            .CodPostal = ProveedoresDS.DameCodPostal(IDProveedor)
            .CIF = ProveedoresDS.DameCIF(IDProveedor)
            .Poblacion = ProveedoresDS.DamePoblacion(IDProveedor)
            .Provincia = ProveedoresDS.DameProvincia(IDProveedor)
            .Pais = ProveedoresDS.DamePais(IDProveedor)
            .Portes = ProveedoresDS.DamePortes(IDProveedor)
            ' This threshold is what both Nuevo overloads compare against the net sum when setting
            ' PortesPagados.
            .TempImporteSinPortes = ProveedoresDS.DameImporteSinPortes(IDProveedor)
        End With
    End Sub

    ''' <summary>
    ''' Builds a line from the article's code, description and VAT, with today's delivery date.
    ''' Precio and Dto come from the supplier tariff only when the parent header has a supplier.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDOrdenCompra As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal) As Integer
        Try
            QuitarEventos()
            Dim r As Ordenes_Compra_LineasRow = Ordenes_Compra_Lineas.NewOrdenes_Compra_LineasRow

            With r
                .OrdenCompraID = IDOrdenCompra
                .FechaEntrega = Date.Today
                .RecargoEquivalencia = EmpresaDS.DameRecargoEquivalencia()
                .ArticuloID = IDArticulo
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)
                .Cantidad = Cantidad

                'Comprobamos si el proveedor está madado por parámetro. 
                'Este caso es para el cálculo de la necesidad, que genera OC
                Dim IDProveedor As Integer = -1
                ' OrdenCompraID has just linked the line to its header through the relation. The
                ' header must already be in Ordenes_Compra; otherwise GetParentRow returns Nothing
                ' and reading Item throws.
                If Not IsDBNull(.GetParentRow(relationFK_ordenes_compra_ordenes_compra_lineas.ToString).Item(Ordenes_Compra.ProveedorIDColumn.ColumnName)) Then
                    IDProveedor = CType(.GetParentRow(relationFK_ordenes_compra_ordenes_compra_lineas.ToString).Item(Ordenes_Compra.ProveedorIDColumn.ColumnName), Integer)
                End If

                ' The value -1 marks a header without a supplier. In that case no tariff lookup is
                ' made, and Precio and Dto stay as the new row holds them.
                If IDProveedor <> -1 Then
                    'Obtenemos el precio
                    Dim oTarifas As New TarifasDS
                    Dim miInfoPrecio As TarifasDS.InfoPrecio
                    miInfoPrecio = oTarifas.DamePrecio(1, IDProveedor, IDArticulo, Date.Today, .Cantidad)
                    .Precio = miInfoPrecio.Precio
                    .Dto = miInfoPrecio.Dto
                End If
                .IVAID = ArticulosDS.DameIVAID(IDArticulo)
                ' The net is computed from Cantidad, Precio and Dto after pricing, so it reflects
                ' the tariff price when one was found.
                .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)
            End With

            ' The row is added only after every lookup has succeeded, so a failing lookup leaves
            ' the line table unchanged.
            Ordenes_Compra_Lineas.AddOrdenes_Compra_LineasRow(r)

            ' The returned ID is read from the row after it has been added to the table.
            Return r.IDOrdenCompraLinea
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds a line through the caller's DataView. AddNew leaves the row as a pending edit that only
    ''' enters the table when the caller ends the edit, which is why the DataRowView is returned
    ''' rather than an ID.
    ''' </summary>
    Public Function NuevaLinea(ByVal miview As DataView, ByVal IDOrdenCompra As Integer) As DataRowView
        Try
            QuitarEventos()

            Dim mirowview As DataRowView = miview.AddNew

            Dim r As Ordenes_Compra_LineasRow = CType(mirowview.Row, Ordenes_Compra_LineasRow)


            With r
                .OrdenCompraID = IDOrdenCompra
                ' The line inherits the header's delivery date. FindByIDOrdenCompra returns
                ' Nothing when the order is not loaded, and this line then throws.
                .FechaEntrega = Ordenes_Compra.FindByIDOrdenCompra(IDOrdenCompra).FechaEntrega
                .RecargoEquivalencia = EmpresaDS.DameRecargoEquivalencia()
            End With

            Return mirowview

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Complete is reached only when Actualizar returns without throwing. The value returned is
    ''' whatever Actualizar reports.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Using miTransaccion As New TransaccionAGI
                Dim i As Integer = Actualizar()

                Call miTransaccion.Complete()
                Return i
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Actualizar() As Integer
        QuitarEventos()

        Try
            ' Code assignment runs before any row is sent, so the added rows carry their codes
            ' when inserted.
            AsignacionCodigos()

            Dim i As Integer = 0

            ' Deletions go lines before headers and insertions go headers before lines, so a line
            ' is never left without its header in the database. Each Update overwrites i, so the
            ' result is only the count from the last call, the added lines. For example, 2 new
            ' lines give 2 even if headers were also changed.
            i = taOrdenesCompraLineas.Update(Ordenes_Compra_Lineas.Select("", "", DataViewRowState.Deleted))
            i = taOrdenesCompra.Update(Ordenes_Compra.Select("", "", DataViewRowState.Deleted))
            i = taOrdenesCompraLineas.Update(Ordenes_Compra_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            i = taOrdenesCompra.Update(Ordenes_Compra.Select("", "", DataViewRowState.ModifiedCurrent))
            i = taOrdenesCompra.Update(Ordenes_Compra.Select("", "", DataViewRowState.Added))
            i = taOrdenesCompraLineas.Update(Ordenes_Compra_Lineas.Select("", "", DataViewRowState.Added))

            Return i
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Clears the tables and delegates to Cargar(ArrayList). An empty list therefore leaves the
    ''' tables empty and returns 0.
    ''' </summary>
    Public Function CargarListado(ByVal IDs As System.Collections.ArrayList) As Integer
        Try
            Clear()

            Return Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function CargarListado(ByVal filtro As String) As Integer
        Try
            Clear()

            Return Cargar(filtro)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Both bounds are inclusive. The column is qualified with Ordenes_Compra because Cargar pastes
    ''' the same filter into a subquery over that table for the lines.
    ''' </summary>
    Public Function CargarListado(ByVal Desde As Date, ByVal Hasta As Date) As Integer
        Try
            Clear()

            Return Cargar("Ordenes_Compra.FechaAlta >= '" & FechaSQL(Desde) & "' AND Ordenes_Compra.FechaAlta <= '" & FechaSQL(Hasta) & "'")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' GetChanges returns Nothing when a table has no added, modified or deleted rows. Because Or
    ''' evaluates both sides, both tables are always checked.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            'compruebo primero las cabeceras

            If Not IsNothing(Ordenes_Compra.GetChanges) Or Not IsNothing(Ordenes_Compra_Lineas.GetChanges) Then Return True

            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Plain pass-through to _CampoCabecera with no validation.
    ''' </summary>
    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal value As String)
            _CampoCabecera = value
        End Set
    End Property

    '------CAPTURA DE EVENTOS PARA INICIALIZAR CAMPOS DE TEMPORALES-------
    Private Sub _OrdenesCompra_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _OrdenesCompra.TableNewRow
        ' Gives every non-temporary text field an empty value and every numeric and flag field 0
        ' or False. Typed row getters can then be read without hitting DBNull. Codigo starts as
        ' "----".
        QuitarEventos()

        Try
            With CType(e.Row, OrdenesCompraDS.Ordenes_CompraRow)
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
                .PedidoCompleto = False
                .TempImporteSinPortes = 0
                .TempImporteTotal = 0
                .TempNeto = 0
                .ImporteSOLO_LISTADO = 0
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
    ''' Starts each new line with zero quantity, price and discount, today's delivery date and no
    ''' equivalence surcharge. TempValida starts as False.
    ''' </summary>
    Private Sub _OrdenesCompraLineas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _OrdenesCompraLineas.TableNewRow
        QuitarEventos()

        Try
            With CType(e.Row, OrdenesCompraDS.Ordenes_Compra_LineasRow)
                .Cantidad = 0
                .TempCodigo = String.Empty
                .Cumplimentada = False
                .Descripcion = String.Empty
                .Dto = 0
                .Precio = 0
                .TempNeto = 0
                .TempCantidadServida = 0
                .FechaEntrega = Date.Today
                .RecargoEquivalencia = False
                .TempOrdenCompra = String.Empty
                .TempValida = False
            End With
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Zeroes the tax-base amounts of each new row. Unlike the other two handlers, this one does
    ''' not call QuitarEventos and PonerEventos.
    ''' </summary>
    Private Sub _BasesImponibles_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _BasesImponibles.TableNewRow
        Try
            With CType(e.Row, OrdenesCompraDS.Bases_ImponiblesRow)
                .BaseImponible = 0
                .ImporteIVA = 0
                .ImporteRecargo = 0
                .TieneRecargo = False
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    '-----------------------------------------------------------------------
End Class
