' Keeps each albaran's taxable bases and totals in step with its lines, and runs bulk operations
' over the albaranes held in this dataset. CalculaImportesAlbaran rebuilds the Bases_Imponibles
' rows from scratch: it deletes the old ones, feeds every line net (and unpaid Portes) through an
' AñadeBaseImponible overload that groups by IVAID and surcharge flag, then writes the summed net
' and total back to the albaran row and raises onCambioImporteAlbaran. Most other members filter
' rows with DataTable.Select or a DataView on AlbaranVentaID, FacturaVentaID or the TempValida
' selection flag. AlbaranadoAutomatico and CorrigePreciosCosto call Clear and reload the dataset,
' so any rows the caller held are dropped, and both suspend events with QuitarEventos until a
' Finally block calls PonerEventos.
Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet

    Private Sub CalculaImportesAlbaran(ByVal IDAlbaranVenta As Integer)

        Try

            ' Old bases must go first, because AñadeBaseImponible adds to whatever base row it
            ' finds; skipping this would double every amount on each recalculation. Deleted rows
            ' are left out by later Select calls, so fresh rows are created.
            EliminaBasesImponibles(IDAlbaranVenta)

            Dim AlbaranRow As AlbaranesVentaDS.Albaranes_VentaRow
            AlbaranRow = Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaranVenta)

            'Sacadas del albaran
            Dim LineasAlbaran() As DataRow
            LineasAlbaran = Albaranes_Venta_Lineas.Select("AlbaranVentaID=" & IDAlbaranVenta)

            Dim l As Integer
            Dim PorcentajeIVA As Decimal
            Dim PorcentajeRecargoEqui As Decimal
            Dim TipoIva As Integer


            Dim bemprPideIvaEnVentas As Boolean
            ' When this flag is set, every line and the portes are booked under IVAID 4 with zero
            ' IVA and surcharge percentages, and the PrecioTPV path below is never taken.
            bemprPideIvaEnVentas = AlbaranRow.TempClienteSinIVA
            If Not IsNothing(LineasAlbaran) Then
                For l = 0 To LineasAlbaran.Length - 1
                    If Not bemprPideIvaEnVentas Then
                        TipoIva = CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.IVAIDColumn.ColumnName), Integer)
                        PorcentajeIVA = CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.TempPorcentajeIVAColumn.ColumnName), Decimal)
                        PorcentajeRecargoEqui = CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.TempPorcentajeRecargoColumn.ColumnName), Decimal)
                    Else
                        TipoIva = 4
                        PorcentajeIVA = 0
                        PorcentajeRecargoEqui = 0
                    End If
                    ' Lines with a PrecioTPV take their IVA from the difference between the
                    ' rounded TPV amount and the net. Other lines get IVA as a percentage of the
                    ' accumulated base.
                    If Not IsDBNull(LineasAlbaran(l)(Albaranes_Venta_Lineas.PrecioTPVColumn.ColumnName)) AndAlso Not bemprPideIvaEnVentas Then
                        AñadeBaseImponible(IDAlbaranVenta, TipoIva, PorcentajeIVA, PorcentajeRecargoEqui, _
                                            CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.RecargoEquivalenciaColumn.ColumnName), Boolean), _
                                            CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.TempNetoColumn.ColumnName), Decimal), _
                                            CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.CantidadColumn.ColumnName), Decimal), _
                                            CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.PrecioTPVColumn.ColumnName), Decimal))
                    Else
                        AñadeBaseImponible(IDAlbaranVenta, TipoIva, PorcentajeIVA, PorcentajeRecargoEqui, _
                                           CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.RecargoEquivalenciaColumn.ColumnName), Boolean), _
                                           CType(LineasAlbaran(l)(Albaranes_Venta_Lineas.TempNetoColumn.ColumnName), Decimal))
                    End If
                Next
            End If

            ' Portes join the bases only when they are not paid, using the portes IVA settings,
            ' and they never carry a surcharge because False is passed as the flag.
            If Not AlbaranRow.PortesPagados Then
                If Not bemprPideIvaEnVentas Then
                    TipoIva = IDIVAPortes
                    PorcentajeIVA = PorcentajeIVAPortes
                    PorcentajeRecargoEqui = PorcentajeRecargoPortes
                Else
                    TipoIva = 4
                    PorcentajeIVA = 0
                    PorcentajeRecargoEqui = 0
                End If
                AñadeBaseImponible(IDAlbaranVenta, TipoIva, PorcentajeIVA, PorcentajeRecargoEqui, False, Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaranVenta).Portes)
            End If

            ' Both totals are read back from tables just rebuilt above, so these calls must stay
            ' after the line and portes loop.
            AlbaranRow.TempNeto = CalculaSumaNeto(IDAlbaranVenta)
            AlbaranRow.TempImporteTotal = CalculaImporteTotal(IDAlbaranVenta)

            AlbaranRow.ImporteSOLO_LISTADO = AlbaranRow.TempImporteTotal

            ' Listeners receive the final total only after TempNeto, TempImporteTotal and
            ' ImporteSOLO_LISTADO are already set on the row.
            RaiseEvent onCambioImporteAlbaran(IDAlbaranVenta, AlbaranRow.TempImporteTotal)
            AlbaranRow = Nothing

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub EliminaBasesImponibles(ByVal IDAlbaranVenta As Integer)

        Try
            Dim LineasAEliminar() As DataRow

            LineasAEliminar = Bases_Imponibles.Select("AlbaranVentaID=" & IDAlbaranVenta)

            Dim l As Integer
            If Not IsNothing(LineasAEliminar) Then
                ' The loop runs backwards, so each Delete leaves the array entries still to be
                ' visited where they are.
                For l = LineasAEliminar.Length - 1 To 0 Step -1
                    LineasAEliminar(l).Delete()
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Adds a net amount to the base row for this albaran, IVAID and surcharge flag, creating that
    ''' row on first use. IVA is then recomputed from the whole accumulated base. For example, at
    ''' 21%, a net of 100 gives 21.00. A further 50.55 gives a base of 150.55 and IVA of 31.6155,
    ''' rounded to 31.62.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDAlbaranVenta As Integer, ByVal IDIVA As Integer, ByVal PorcentajeIVA As Decimal, ByVal PorcentajeRecargo As Decimal, ByVal RecargoEquivalencia As Boolean, ByVal Neto As Decimal)

        Dim Linea() As DataRow
        Dim BaseRow As AlbaranesVentaDS.Bases_ImponiblesRow

        Try
            ' no creamos los bases imponibles a 0
            If Neto <> 0 Then

                ' Base rows are keyed by the three values in this filter. TieneRecargo is compared
                ' as 1 or 0, so a surcharged line and a plain line with the same IVAID go to
                ' separate rows.
                Linea = Bases_Imponibles.Select("AlbaranVentaID=" & IDAlbaranVenta & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0"))
                If Linea.Length = 0 Then
                    BaseRow = Bases_Imponibles.NewBases_ImponiblesRow
                    BaseRow.AlbaranVentaID = IDAlbaranVenta
                    BaseRow.IVAID = IDIVA
                    BaseRow.IVA = PorcentajeIVA
                    ' The surcharge percentage is stored only on rows flagged TieneRecargo; the
                    ' ImporteRecargo update below runs only for those rows.
                    If RecargoEquivalencia Then BaseRow.RecargoEquivalencia = PorcentajeRecargo
                    BaseRow.TieneRecargo = RecargoEquivalencia
                    Bases_Imponibles.AddBases_ImponiblesRow(BaseRow)
                End If

                ' The second Select returns the row whether it already existed or was just added,
                ' so both cases share the update below.
                Linea = Bases_Imponibles.Select("AlbaranVentaID=" & IDAlbaranVenta & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0"))
                If Not IsNothing(Linea) Then
                    With CType(Linea(0), AlbaranesVentaDS.Bases_ImponiblesRow)
                        .BaseImponible = .BaseImponible + Neto
                        .ImporteIVA = Math.Round(.BaseImponible * .IVA / 100, 2)
                        If .TieneRecargo Then .ImporteRecargo = Math.Round(.BaseImponible * .RecargoEquivalencia / 100, 2)
                    End With
                End If

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Same grouping as the other overload, but IVA is not recalculated from a percentage. It grows
    ''' by the rounded TPV amount minus the net. For example, Cantidad 3 at PrecioTPV 12.10 with a
    ''' Neto of 30 gives a NetoTPV of 36.30, so 6.30 is added to ImporteIVA. The surcharge is still
    ''' recomputed from the whole base.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDAlbaranVenta As Integer, ByVal IDIVA As Integer, ByVal PorcentajeIVA As Decimal, ByVal PorcentajeRecargo As Decimal, ByVal RecargoEquivalencia As Boolean, ByVal Neto As Decimal, ByVal Cantidad As Decimal, ByVal PrecioTPV As Decimal)

        Dim Linea() As DataRow
        Dim BaseRow As AlbaranesVentaDS.Bases_ImponiblesRow
        Dim NetoTPV As Decimal

        Try
            If Neto <> 0 Then

                Linea = Bases_Imponibles.Select("AlbaranVentaID=" & IDAlbaranVenta & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0"))
                If Linea.Length = 0 Then
                    BaseRow = Bases_Imponibles.NewBases_ImponiblesRow
                    BaseRow.AlbaranVentaID = IDAlbaranVenta
                    BaseRow.IVAID = IDIVA
                    BaseRow.IVA = PorcentajeIVA
                    If RecargoEquivalencia Then BaseRow.RecargoEquivalencia = PorcentajeRecargo
                    BaseRow.TieneRecargo = RecargoEquivalencia
                    Bases_Imponibles.AddBases_ImponiblesRow(BaseRow)
                End If

                Linea = Bases_Imponibles.Select("AlbaranVentaID=" & IDAlbaranVenta & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0"))
                If Not IsNothing(Linea) Then
                    With CType(Linea(0), AlbaranesVentaDS.Bases_ImponiblesRow)
                        .BaseImponible = .BaseImponible + Neto

                        ' The gross amount is rounded to two decimals before the net is taken off,
                        ' so the IVA added carries the rounding of the TPV price.
                        NetoTPV = Math.Round(Cantidad * PrecioTPV, 2)
                        .ImporteIVA = .ImporteIVA + NetoTPV - Neto

                        If .TieneRecargo Then .ImporteRecargo = Math.Round(.BaseImponible * .RecargoEquivalencia / 100, 2)
                    End With
                End If

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Adds up TempNeto over the albaran's lines, skipping DBNull values. No lines gives 0.
    ''' </summary>
    Private Function CalculaSumaNeto(ByVal IDAlbaranVenta As Integer) As Decimal

        Dim Linea() As DataRow
        Dim i As Integer
        Dim Neto As Decimal

        Try

            Linea = Albaranes_Venta_Lineas.Select("AlbaranVentaID=" & IDAlbaranVenta)
            Neto = 0
            If Not IsNothing(Linea) Then
                For i = 0 To Linea.Length - 1
                    If Not IsDBNull(Linea(i)(Albaranes_Venta_Lineas.TempNetoColumn.ColumnName)) Then
                        Neto = Neto + Linea(i)(Albaranes_Venta_Lineas.TempNetoColumn.ColumnName)
                    End If
                Next
            End If

            Return Neto

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Adds base, IVA and surcharge across every base row of the albaran. For example, a base of
    ''' 100 with IVA 21.00 and a surcharge of 5.20 gives 126.20. Because Portes were added as a
    ''' base, they are included here with their IVA.
    ''' </summary>
    Private Function CalculaImporteTotal(ByVal IDAlbaranVenta As Integer) As Decimal

        Dim Linea() As DataRow
        Dim BaseRow As AlbaranesVentaDS.Bases_ImponiblesRow
        Dim i As Integer
        Dim Total As Decimal

        Try
            Total = 0
            Linea = Bases_Imponibles.Select("AlbaranVentaID=" & IDAlbaranVenta)
            If Not IsNothing(Linea) Then
                For i = 0 To Linea.Length - 1
                    BaseRow = CType(Linea(i), AlbaranesVentaDS.Bases_ImponiblesRow)
                    With BaseRow
                        Total = Total + .BaseImponible
                        Total = Total + .ImporteIVA
                        Total = Total + .ImporteRecargo
                    End With
                Next
            End If

            Return Total

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' True when at least one line of the albaran refers to an order line through PedidoLineaID.
    ''' </summary>
    Public Function TieneLineasEnlazadas(ByVal IDAlbaran As Integer) As Boolean

        Try
            Dim Vista As New DataView

            Vista.Table = Albaranes_Venta_Lineas

            Vista.RowFilter = "AlbaranVentaID=" & IDAlbaran & " AND PedidoLineaID IS NOT NULL"
            If Vista.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Builds albaranes from the given order line IDs. It returns -1 as soon as any Guardar returns
    ''' -1; otherwise it returns how many rows are in Albaranes_Venta after the dataset was cleared
    ''' at the start.
    ''' </summary>
    Public Function AlbaranadoAutomatico(ByVal IDPedidoLinea As ArrayList, ByVal AgruparPedidos As Boolean) As Integer

        Try
            QuitarEventos()

            ' Clear empties every table, so the final count covers only albaranes made in this
            ' call.
            Clear()

            Dim mPedidos As New PedidosDS
            mPedidos.CargarPedidosLineas(IDPedidoLinea)

            Dim i As Integer
            Dim j As Integer

            If mPedidos.Pedidos.Count > 0 Then
                Dim VistaPed As New DataView

                VistaPed.Table = mPedidos.Pedidos
                ' Sorting by client, payment method and agent makes orders that can share an
                ' albaran adjacent, so one pass can cut groups wherever a key changes.
                VistaPed.Sort = "ClienteID ASC, FormaPagoID ASC, AgenteID ASC"

                Dim VistaPedLin As New DataView

                VistaPedLin.Table = mPedidos.Pedidos_Lineas

                ' With grouping, consecutive orders with the same client, FormaPagoID and agent
                ' share one albaran; a null agent counts as -1. For example, orders (5,1,null),
                ' (5,1,null), (7,1,2) give two albaranes.
                If AgruparPedidos Then
                    Dim cli As Integer
                    Dim fpa As Integer
                    Dim age As Integer
                    Dim NuevosIDPedidoLinea As ArrayList
                    ' The keys start from the first order, so the first loop step never closes a
                    ' group, and Nuevo is never called with an empty list at that point.
                    cli = CType(VistaPed(0)(mPedidos.Pedidos.ClienteIDColumn.ColumnName), Integer)
                    fpa = CType(VistaPed(0)(mPedidos.Pedidos.FormaPagoIDColumn.ColumnName), Integer)
                    age = -1
                    If Not IsDBNull(VistaPed(0)(mPedidos.Pedidos.AgenteIDColumn.ColumnName)) Then age = CType(VistaPed(0)(mPedidos.Pedidos.AgenteIDColumn.ColumnName), Integer)
                    NuevosIDPedidoLinea = New ArrayList

                    For i = 0 To VistaPed.Count - 1
                        ' And and AndAlso bind tighter than Or, so this reads: client differs, or
                        ' payment differs, or (agent present and different), or (agent null while
                        ' the group has one).
                        If cli <> VistaPed(i)(mPedidos.Pedidos.ClienteIDColumn.ColumnName) Or _
                            fpa <> VistaPed(i)(mPedidos.Pedidos.FormaPagoIDColumn.ColumnName) Or _
                            (Not IsDBNull(VistaPed(i)(mPedidos.Pedidos.AgenteIDColumn.ColumnName)) AndAlso VistaPed(i)(mPedidos.Pedidos.AgenteIDColumn.ColumnName) <> age Or _
                            IsDBNull(VistaPed(i)(mPedidos.Pedidos.AgenteIDColumn.ColumnName)) And age <> -1) Then

                            ' The group collected so far is turned into an albaran and saved
                            ' before the list is cleared and the keys move on to this order.
                            Me.Nuevo(NuevosIDPedidoLinea)

                            If Me.Guardar() = -1 Then
                                Return -1
                            End If

                            NuevosIDPedidoLinea.Clear()

                            cli = CType(VistaPed(i)(mPedidos.Pedidos.ClienteIDColumn.ColumnName), Integer)
                            fpa = CType(VistaPed(i)(mPedidos.Pedidos.FormaPagoIDColumn.ColumnName), Integer)

                            If Not IsDBNull(VistaPed(i)(mPedidos.Pedidos.AgenteIDColumn.ColumnName)) Then
                                age = CType(VistaPed(i)(mPedidos.Pedidos.AgenteIDColumn.ColumnName), Integer)
                            Else
                                age = -1
                            End If

                        End If

                        ' Each order's lines are added to the current group after any group change
                        ' has been decided, so they land in the albaran of their own keys.
                        VistaPedLin.RowFilter = "PedidoID=" & VistaPed(i)(mPedidos.Pedidos.IDPedidoColumn.ColumnName)
                        For j = 0 To VistaPedLin.Count - 1
                            NuevosIDPedidoLinea.Add(VistaPedLin(j)(mPedidos.Pedidos_Lineas.IDPedidoLineaColumn.ColumnName))
                        Next
                    Next
                    ' The last group has no following key change to close it, so it is created and
                    ' saved here after the loop.
                    Me.Nuevo(NuevosIDPedidoLinea)
                    If Me.Guardar() = -1 Then
                        Return -1
                    End If

                Else

                    ' Without grouping, each order becomes its own albaran, made in the sorted
                    ' order.
                    Dim LineasAlbaranar As ArrayList

                    LineasAlbaranar = New ArrayList

                    For i = 0 To VistaPed.Count - 1
                        VistaPedLin.RowFilter = "PedidoID=" & VistaPed(i)(mPedidos.Pedidos.IDPedidoColumn.ColumnName)
                        For j = 0 To VistaPedLin.Count - 1
                            LineasAlbaranar.Add(VistaPedLin(j)(mPedidos.Pedidos_Lineas.IDPedidoLineaColumn.ColumnName))
                        Next
                        Me.Nuevo(LineasAlbaranar)
                        If Me.Guardar() = -1 Then
                            Return -1
                        End If
                        LineasAlbaranar.Clear()
                    Next
                End If
            End If
            Return Albaranes_Venta.Count
        Catch ex As Exception
            Throw ex
        Finally
            ' Events are restored in Finally, so they come back even after an early return of -1
            ' or an exception.
            PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' True as soon as any line of the albaran has TempPendiente greater than zero. No lines gives
    ''' False.
    ''' </summary>
    Public Function AlbaranTienePendiente(ByVal IDAlbaran As Integer) As Boolean

        Dim LineasAlbaran() As DataRow

        Try
            LineasAlbaran = Albaranes_Venta_Lineas.Select("AlbaranVentaID=" & IDAlbaran)
            Dim i As Integer
            If Not IsNothing(LineasAlbaran) Then
                For i = 0 To LineasAlbaran.Length - 1
                    If LineasAlbaran(i)(Albaranes_Venta_Lineas.TempPendienteColumn.ColumnName) > 0 Then Return True
                Next
            End If

            Return False

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#Region " Reglas "

    ''' <summary>
    ''' An albaran can be removed only if it has no FacturaVentaID and no Tickets row in the
    ''' database points to it. The ticket check queries the database, not this dataset.
    ''' </summary>
    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean

        Try
            If Not Albaranes_Venta.FindByIDAlbaranVenta(ID).IsFacturaVentaIDNull Then Return False
            If ConsultaDevuelveValor("SELECT COUNT(*) FROM Tickets WHERE AlbaranVentaID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Sub MarcarTodosAlbaranes(ByVal Filtro As String)

        Try

            Dim i As Integer

            Dim Vista As New DataView
            Vista.Table = Albaranes_Venta
            ' The caller's filter is joined with AND so only rows not yet marked are touched. An
            ' empty filter leaves the TempValida condition on its own.
            If Filtro.ToString <> String.Empty Then
                Filtro = Filtro & " AND TempValida=0"
            Else
                Filtro = Filtro & "TempValida=0"
            End If
            Vista.RowFilter = Filtro

            ' Setting TempValida to True drops the row out of this filtered view at once. Walking
            ' from the end keeps the indexes still to be visited valid.
            For i = Vista.Count - 1 To 0 Step -1
                Vista(i)(Albaranes_Venta.TempValidaColumn.ColumnName) = True
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub DesmarcarTodosAlbaranes()

        Try

            Dim Vista As New DataView
            Vista.Table = Albaranes_Venta
            Vista.RowFilter = "TempValida=1"

            Dim i As Integer
            ' Clearing the flag removes the row from the TempValida=1 view, which is why the loop
            ' runs backwards.
            For i = Vista.Count - 1 To 0 Step -1
                Vista(i)(Albaranes_Venta.TempValidaColumn.ColumnName) = False
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Joins the non-blank Observaciones of every albaran tied to the invoice, each preceded by a
    ''' line "Albaran &lt;Codigo&gt;: " and followed by a blank line. It returns an empty string
    ''' when no albaran matches or none has observations.
    ''' </summary>
    Public Function DameObservacionesConcatenadas(ByVal IDFactura As Integer) As String

        Try
            Dim Vista As New DataView
            Vista.Table = Albaranes_Venta
            Vista.RowFilter = "FacturaVentaID=" & IDFactura
            If Vista.Count > 0 Then
                Dim obs As New System.Text.StringBuilder
                Dim i As Integer
                For i = 0 To Vista.Count - 1
                    If Not IsDBNull(Vista(i)(Albaranes_Venta.ObservacionesColumn.ColumnName)) AndAlso Trim(Vista(i)(Albaranes_Venta.ObservacionesColumn.ColumnName)) <> String.Empty Then
                        obs.AppendLine("Albaran " & Vista(i)(Albaranes_Venta.CodigoColumn.ColumnName) & ": ")
                        obs.Append(Vista(i)(Albaranes_Venta.ObservacionesColumn.ColumnName) & vbNewLine & vbNewLine)
                    End If
                Next
                Return obs.ToString
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Returns the IDAlbaranVenta values of rows marked through TempValida, in the view's order.
    ''' The list is empty when none are marked.
    ''' </summary>
    Public Function DameIDAlbaranesSeleccionados() As ArrayList

        Try
            Dim i As Integer
            Dim Vista As New DataView
            Vista.Table = Albaranes_Venta
            Vista.RowFilter = "TempValida=1"

            Dim IDAlbaran As New ArrayList

            For i = 0 To Vista.Count - 1
                IDAlbaran.Add(Vista(i)(Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
            Next

            Return IDAlbaran
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region " Lineas "

    Public Sub EliminaLinea(ByVal IDAlbaranLinea As Integer)

        Try
            ' Delete marks the row for removal on the next update, or drops it outright if it was
            ' never saved.
            Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(IDAlbaranLinea).Delete()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' The copy starts from NuevaLineaTicket's defaults for the same albaran and article. Cantidad,
    ''' Precio and Dto are then overwritten with the source line's values; other fields keep those
    ''' defaults.
    ''' </summary>
    Public Sub RepetirLinea(ByVal IDAlbaranLinea As Integer)

        Try
            Dim LineaActualRow As AlbaranesVentaDS.Albaranes_Venta_LineasRow
            LineaActualRow = Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(IDAlbaranLinea)

            ' creamos la nueva linea con sus parametros por defectos
            Dim IDLineaNueva As Integer
            IDLineaNueva = NuevaLineaTicket(LineaActualRow.AlbaranVentaID, LineaActualRow.ArticuloID)
            Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(IDLineaNueva).Cantidad = LineaActualRow.Cantidad
            Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(IDLineaNueva).Precio = LineaActualRow.Precio
            Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(IDLineaNueva).Dto = LineaActualRow.Dto

            LineaActualRow = Nothing

        Catch ex As Exception
            Throw ex
        End Try


    End Sub

#End Region

    Public Sub CorrigePreciosCosto()

        ' The original select texts are kept so that Finally can restore them; every later load
        ' through these adapters depends on that.
        Dim s_SelectAlbaranes As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim s_SelectAlbaranesLineas As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            QuitarEventos()

            ' limpiamos el ds
            Clear()

            ' cargamos los albaranes lineas con un comando adecuado
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = s_SelectAlbaranesLineas & " WHERE PrecioCosto IS NULL"

            '   y cargamos los albaranes
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = s_SelectAlbaranes & " WHERE IDAlbaranVenta IN (SELECT AlbaranVentaID FROM Albaranes_Venta_Lineas WHERE PrecioCosto IS NULL)"

            ' Albaranes are filled before their lines, so every loaded line finds its parent row
            ' already present.
            taAlbaranes.Fill(Me.Albaranes_Venta)
            taAlbaranesLineas.Fill(Albaranes_Venta_Lineas)

            Dim i As Integer

            Dim Tarifas As New TarifasDS
            Dim Articulo As TarifasDS.InfoPrecio

            For i = 0 To Albaranes_Venta_Lineas.Count - 1
                With Albaranes_Venta_Lineas(i)
                    ' calculamos el costo
                    If .IsPrecioCostoNull Then
                        ' Only lines with no PrecioCosto get a value, taken from the price that
                        ' Tarifas.DamePrecio returns for the article, today's date and the line
                        ' quantity.
                        Articulo = Tarifas.DamePrecio(1, -1, .ArticuloID, DateTime.Today, .Cantidad)
                        .PrecioCosto = Articulo.Precio
                    End If
                End With
            Next

            ' The corrected costs are written back in one update after every line has been
            ' handled.
            Me.Actualizar(False)

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            ' restauramos
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = s_SelectAlbaranes
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = s_SelectAlbaranesLineas
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the albaran's address fields with the five values that ClientesDS looks up for the
    ''' given client address ID.
    ''' </summary>
    Public Sub CambiaDireccion(ByVal IDAlbaranVenta As Integer, ByVal IDClienteDireccion As Integer)

        Dim m_albaran As AlbaranesVentaDS.Albaranes_VentaRow

        Try

            m_albaran = Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaranVenta)
            With m_albaran
                .Direccion = ClientesDS.DameDireccionDesdeClienteDireccion(IDClienteDireccion)
                .Poblacion = ClientesDS.DamePoblacionDesdeClienteDireccion(IDClienteDireccion)
                .Provincia = ClientesDS.DameProvinciaDesdeClienteDireccion(IDClienteDireccion)
                .CodPostal = ClientesDS.DameCodPostalDesdeClienteDireccion(IDClienteDireccion)
                .Pais = ClientesDS.DamePaisDesdeClienteDireccion(IDClienteDireccion)
            End With

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

End Class
