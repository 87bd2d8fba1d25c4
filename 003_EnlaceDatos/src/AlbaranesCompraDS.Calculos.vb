' Keeps a purchase delivery note's derived fields in step with edits to its header and line rows,
' by reacting to DataTable events. A supplier change on the header fills in supplier data and
' totals. An article, code, quantity, price or discount change on a line fills in article data,
' tariff price and line net. Line row changes and deletions trigger a rebuild of the note's tax
' bases, grouped by IVA and surcharge, from which the header's net and total are taken. Each
' handler does its work between QuitarEventos and PonerEventos, with PonerEventos in a Finally
' block so it also runs when an exception propagates.
Option Explicit On

Partial Public Class AlbaranesCompraDS
    Inherits DataSet

#Region " _Albaranes "

    ''' <summary>
    ''' Handles header column changes for two columns only: the temporary total is copied into
    ''' ImporteSOLO_LISTADO, and a supplier change either reloads the supplier's data or is refused.
    ''' Null proposed values are ignored in both cases.
    ''' </summary>
    Private Sub _Albaranes_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Albaranes.ColumnChanged

        ' Everything up to the Finally block runs between QuitarEventos and PonerEventos,
        ' including the column writes made by this handler.
        Me.QuitarEventos()

        Try

            Select Case e.Column.ColumnName

                ' CalculaImportesAlbaran also writes TempImporteTotal and copies it into
                ' ImporteSOLO_LISTADO itself, so this case keeps the two in step for other writers
                ' of TempImporteTotal.
                Case Albaranes_Compra.TempImporteTotalColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, Albaranes_CompraRow)
                            .ImporteSOLO_LISTADO = .TempImporteTotal
                        End With
                    End If

                Case Albaranes_Compra.ProveedorIDColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, Albaranes_CompraRow)

                            ' The row's Current ProveedorID is compared with the proposed one,
                            ' with null treated as -1. The supplier data is reloaded when the two
                            ' match or when the note has no lines tied to a purchase order line.
                            ' For example, Current 5 and proposed 5 reload even with tied lines,
                            ' while Current 5 and proposed 7 with a tied line fall through to the
                            ' Else branch.
                            If (Comun.SiEsDBNULL(Comun.DameValorSiExiste(e.Row, Albaranes_Compra.ProveedorIDColumn.ColumnName, DataRowVersion.Current), -1) = e.ProposedValue) Or _
                               (Not Me.TieneLineasEnlazadas(.IDAlbaranCompra)) Then

                                ' Each header field is looked up separately from ProveedoresDS,
                                ' using the proposed supplier ID.
                                .RazonSocial = ProveedoresDS.DameRazonSocial(CInt(e.ProposedValue))

                                .NombreComercial = ProveedoresDS.DameNombreComercial(CInt(e.ProposedValue))

                                .Direccion = ProveedoresDS.DameDireccion(CInt(e.ProposedValue))
                                .CodPostal = ProveedoresDS.DameCodPostal(CInt(e.ProposedValue))
                                .CIF = ProveedoresDS.DameCIF(CInt(e.ProposedValue))
                                .Poblacion = ProveedoresDS.DamePoblacion(CInt(e.ProposedValue))
                                .Provincia = ProveedoresDS.DameProvincia(CInt(e.ProposedValue))
                                .Pais = ProveedoresDS.DamePais(CInt(e.ProposedValue))

                                .Portes = ProveedoresDS.DamePortes(CInt(e.ProposedValue))

                                .FormaPagoID = ProveedoresDS.DameFormaPago(CInt(e.ProposedValue))

                                ' TempImporteSinPortes is the supplier's threshold that the
                                ' comparison below checks the summed line net against.
                                .TempImporteSinPortes = ProveedoresDS.DameImporteSinPortes(CInt(e.ProposedValue))

                                .TempObservacionesPreparacion = ProveedoresDS.DameObservacionesPreparacion(CInt(e.ProposedValue))

                                ' Portes count as paid when the summed net reaches the threshold.
                                ' For example, nets of 80 against a threshold of 100 give False,
                                ' and 100 against 100 gives True.
                                If Me.CalculaSumaNeto(.IDAlbaranCompra) < .TempImporteSinPortes Then
                                    .PortesPagados = False
                                Else
                                    .PortesPagados = True
                                End If

                                ' Must run after PortesPagados is set, because unpaid portes are
                                ' added as an extra tax base during the rebuild.
                                Me.CalculaImportesAlbaran(.IDAlbaranCompra)

                            Else

                                ' The change is refused by writing the Current value back into the
                                ' column, and the UI is then told through the event. No exception
                                ' is thrown.
                                .Item(Albaranes_Compra.ProveedorIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Compra.ProveedorIDColumn.ColumnName, DataRowVersion.Current)
                                RaiseEvent onErrorCambioProveedorConLineasEnlazadas()

                            End If

                        End With

                    End If

            End Select

        Catch ex As Exception

            Throw ex

        Finally

            ' Runs on every exit, including the Exit Sub paths and rethrown exceptions, so events
            ' are always restored.
            Me.PonerEventos()

        End Try

    End Sub

#End Region

#Region " _AlbaranesLineas "

    ''' <summary>
    ''' Handles line column changes. A new article or code fills in description, tariff price and
    ''' discount, IVA, net and stock. A new quantity asks for the tariff again and reports a
    ''' different price rather than applying it. A new price or discount only recomputes the net.
    ''' </summary>
    Private Sub _AlbaranesLineas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _AlbaranesLineas.ColumnChanged

        Me.QuitarEventos()

        Try

            Dim Precios As TarifasDS.InfoPrecio
            Dim oTarifas As TarifasDS
            Dim ProveedorID As Integer

            Dim IDArticulo As Integer
            Dim Articulos As ArrayList
            Dim EstadoAlmacen As EstadoAlmacenDS
            Dim PreciosConDescuentoRecargo As TarifasDS.InfoPrecio

            Select Case e.Column.ColumnName

                ' An article can only be chosen directly on a line that is not tied to a purchase
                ' order line; on a tied line the change is reverted in the Else branch.
                Case Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, Albaranes_Compra_LineasRow)

                            If .IsOrdenCompraLineaIDNull Then

                                'Si el valor que vamos a asignar ahora es el mismo que el valor "original" 
                                'ejecutamos el codigo de cambiar articulo, si no salimos con la excepcion.
                                If Not (e.Row.RowState = DataRowState.Added) And Not (e.Row.RowState = DataRowState.Detached) Then
                                    ' A row that is neither Added nor Detached already exists in
                                    ' the store, so its article may only be set back to its
                                    ' Original value. Any other value is reverted to Current, the
                                    ' event is raised, and the handler leaves; the Finally block
                                    ' still restores events.
                                    If e.ProposedValue <> Comun.DameValorSiExiste(e.Row, Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) Then
                                        'Ha intentado modificar el codigo con movimientos.
                                        .Item(Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                        RaiseEvent onErrorCambioArticuloConMovimientos()
                                        Exit Sub
                                    End If
                                End If


                                ' TempCodigo is written here while events are off, so setting it
                                ' does not re-run the TempCodigo case below.
                                .TempCodigo = ArticulosDS.DameCodigo(CInt(e.ProposedValue))
                                .Descripcion = ArticulosDS.DameDescripcion(CInt(e.ProposedValue))


                                ' Choosing the article directly unties the line from any order
                                ' line and clears the pending quantity.
                                .Item(Albaranes_Compra_Lineas.OrdenCompraLineaIDColumn.ColumnName) = DBNull.Value
                                .TempPendiente = Decimal.Zero

                                ' -1 marks "no supplier". It stays so when the line has no parent
                                ' header through the DataSet's first relation or the header's
                                ' ProveedorID is null. In either case no tariff is looked up and
                                ' the existing Precio and Dto remain.
                                ProveedorID = -1

                                If Not IsNothing(.GetParentRow(Relations(0).ToString)) Then
                                    If Not IsDBNull(.GetParentRow(Relations(0).ToString)(Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                                        ProveedorID = CInt(.GetParentRow(Relations(0).ToString)(Albaranes_Compra.ProveedorIDColumn.ColumnName))
                                    End If
                                End If

                                If ProveedorID <> -1 Then

                                    oTarifas = New TarifasDS

                                    ' The tariff lookup uses today's date and the line's current
                                    ' Cantidad, so the returned price and discount can depend on
                                    ' quantity.
                                    Precios = oTarifas.DamePrecio(1, _
                                                                  ProveedorID _
                                                                  , CInt(e.ProposedValue) _
                                                                  , Date.Today, .Cantidad)

                                    .Precio = Precios.Precio
                                    .Dto = Precios.Dto

                                End If

                                .IVAID = ArticulosDS.DameIVAID(CInt(e.ProposedValue))

                                ' The net is recomputed after Precio and Dto may have changed, so
                                ' it reflects the new tariff.
                                .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                                EstadoAlmacen = New EstadoAlmacenDS

                                ' A new EstadoAlmacenDS is created for each lookup; the stock is
                                ' read for the proposed article.
                                .TempStock = EstadoAlmacen.DameStock(CInt(e.ProposedValue))

                            Else

                                ' The line is tied to an order line, so the article change is
                                ' reverted to the Current value and reported.
                                .Item(Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                RaiseEvent onErrorCambioArticuloEnLineaEnlazada()

                            End If

                        End With

                    End If

                ' A typed code is resolved to an article, first as an article code and then as a
                ' barcode. When it resolves, the line is filled in the same way as for a direct
                ' article change.
                Case Albaranes_Compra_Lineas.TempCodigoColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, Albaranes_Compra_LineasRow)

                            ' DameIDArticulo returns -1 when the code does not match; that
                            ' sentinel drives the barcode fallback below.
                            IDArticulo = ArticulosDS.DameIDArticulo(CStr(e.ProposedValue))

                            If IDArticulo = -1 Then

                                'Comprobamos si el código de barras corresponde a varios articulos
                                Articulos = ArticulosDS.DameIDArticuloConCodigoBarras(CStr(e.ProposedValue))

                                ' No barcode matches leave IDArticulo at -1, which sends control
                                ' to the Else branch further down.
                                If Articulos.Count > 0 Then

                                    ' A single match is taken directly, and TempCodigo is replaced
                                    ' by the article's real code instead of the barcode.
                                    If Articulos.Count = 1 Then

                                        IDArticulo = CInt(Articulos.Item(0))
                                        .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)

                                    Else
                                        ' Si el código de barras corresponde a varios artículos ... 
                                        ' Abrir una ventana de selección de artículos ...
                                        RaiseEvent onSeleccionarArticuloVariosCodigosBarras(CStr(e.ProposedValue), IDArticulo)
                                        ' Several matches are resolved by whoever handles the
                                        ' event. The code continues with an article only if
                                        ' IDArticulo is no longer -1 after the event returns.
                                        If IDArticulo <> -1 Then
                                            .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                                        End If

                                    End If

                                End If

                            End If

                            ' The line is filled only when an article was found and the line is
                            ' not tied to an order line; otherwise the Else branch restores the
                            ' display.
                            If (IDArticulo <> -1) And (.IsOrdenCompraLineaIDNull()) Then

                                'Si el valor que vamos a asignar ahora es el mismo que el valor "original" 
                                'ejecutamos el codigo de cambiar articulo, si no salimos con la excepcion.
                                If Not (e.Row.RowState = DataRowState.Added) And Not (e.Row.RowState = DataRowState.Detached) Then
                                    ' This is the same guard as for ArticuloID: an existing row
                                    ' may only switch back to its Original article. On refusal,
                                    ' both ArticuloID and the displayed code are restored before
                                    ' the event is raised.
                                    If IDArticulo <> Comun.DameValorSiExiste(e.Row, Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) Then
                                        'Ha intentado modificar el codigo con movimientos.
                                        .Item(Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                        .TempCodigo = ArticulosDS.DameCodigo(.ArticuloID)
                                        RaiseEvent onErrorCambioArticuloConMovimientos()
                                        Exit Sub
                                    End If
                                End If

                                ' ArticuloID is set here with events off, so the ArticuloID case
                                ' above does not run again; this branch repeats its filling steps
                                ' itself.
                                .ArticuloID = IDArticulo
                                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)

                                .Item(Albaranes_Compra_Lineas.OrdenCompraLineaIDColumn.ColumnName) = DBNull.Value
                                .TempPendiente = Decimal.Zero

                                ' This repeats the supplier lookup from the ArticuloID case: -1
                                ' skips the tariff, and the existing price and discount remain.
                                ProveedorID = -1
                                If Not IsNothing(.GetParentRow(Relations(0).ToString)) Then
                                    If Not IsDBNull(.GetParentRow(Relations(0).ToString)(Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                                        ProveedorID = CInt(.GetParentRow(Relations(0).ToString)(Albaranes_Compra.ProveedorIDColumn.ColumnName))
                                    End If
                                End If

                                If ProveedorID <> -1 Then

                                    oTarifas = New TarifasDS

                                    Precios = oTarifas.DamePrecio(1, _
                                                                  ProveedorID _
                                                                  , .ArticuloID _
                                                                  , Date.Today, .Cantidad)

                                    .Precio = Precios.Precio
                                    .Dto = Precios.Dto

                                End If

                                .IVAID = ArticulosDS.DameIVAID(IDArticulo)

                                .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                                EstadoAlmacen = New EstadoAlmacenDS

                                .TempStock = EstadoAlmacen.DameStock(IDArticulo)

                            Else

                                ' Reached for an unknown code or a tied line. The previous
                                ' article's code is shown again, or code and description are
                                ' cleared when the line has no article.
                                If Not .IsNull(Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName) Then
                                    .TempCodigo = ArticulosDS.DameCodigo(.ArticuloID)
                                Else
                                    .TempCodigo = String.Empty
                                    .Descripcion = String.Empty
                                End If

                                ' Only a tied line raises the error event. An unknown code on an
                                ' untied line is just reset without notice.
                                If Not .IsOrdenCompraLineaIDNull Then
                                    RaiseEvent onErrorCambioArticuloEnLineaEnlazada()
                                End If

                            End If

                        End With

                    End If

                ' A quantity change can move the line into a different tariff band, so the tariff
                ' is looked up again when a supplier and an article are both present.
                Case Albaranes_Compra_Lineas.CantidadColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then

                        With CType(e.Row, Albaranes_Compra_LineasRow)

                            ProveedorID = -1
                            If Not IsNothing(.GetParentRow(Relations(0).ToString)) Then
                                If Not IsDBNull(.GetParentRow(Relations(0).ToString)(Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                                    ProveedorID = CInt(.GetParentRow(Relations(0).ToString)(Albaranes_Compra.ProveedorIDColumn.ColumnName))
                                End If
                            End If

                            If (ProveedorID <> -1) And Not IsDBNull(.Item(Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName)) Then

                                oTarifas = New TarifasDS

                                PreciosConDescuentoRecargo = oTarifas.DamePrecio(1, _
                                                                            ProveedorID _
                                                                            , .ArticuloID _
                                                                            , Date.Today, .Cantidad)

                                ' A different price or discount is only reported through the
                                ' event, and Precio and Dto stay as they are. The net below uses
                                ' the existing values.
                                If (PreciosConDescuentoRecargo.Precio <> .Precio) Or _
                                   (PreciosConDescuentoRecargo.Dto <> .Dto) Then
                                    RaiseEvent onCambioTarifaEnLinea(PreciosConDescuentoRecargo.Precio, _
                                                                     PreciosConDescuentoRecargo.Dto)
                                End If

                            End If

                            .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                            ' Tied lines also refresh the pending quantity of their order line
                            ' from the new Cantidad.
                            If Not .IsOrdenCompraLineaIDNull Then
                                .TempPendiente = OrdenesCompraDS.DamePendiente(.OrdenCompraLineaID, .IDAlbaranCompraLinea, .Cantidad)
                            End If

                        End With

                    End If

                ' Price and discount changes only recompute the net. Totals are updated by the
                ' RowChanged handler, not here.
                Case Albaranes_Compra_Lineas.PrecioColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then

                        With CType(e.Row, Albaranes_Compra_LineasRow)

                            .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                        End With

                    End If

                Case Albaranes_Compra_Lineas.DtoColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then

                        With CType(e.Row, Albaranes_Compra_LineasRow)

                            .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                        End With

                    End If

            End Select

        Catch ex As Exception

            Throw ex

        Finally

            Me.PonerEventos()

        End Try

    End Sub

    ''' <summary>
    ''' After a line row change, the parent header's portes flag and tax bases are recalculated. A
    ''' line with no parent row through the DataSet's first relation is skipped.
    ''' </summary>
    Private Sub _AlbaranesLineas_Albaranes_Compra_LineasRowChanged(ByVal sender As Object, ByVal e As Albaranes_Compra_LineasRowChangeEvent) Handles _AlbaranesLineas.Albaranes_Compra_LineasRowChanged

        Dim NetoActual As Decimal

        Try

            Me.QuitarEventos()

            If Not IsNothing(e.Row.GetParentRow(Me.Relations(0))) Then
                With CType(e.Row.GetParentRow(Me.Relations(0)), Albaranes_CompraRow)

                    NetoActual = Me.CalculaSumaNeto(.IDAlbaranCompra)

                    ' PortesPagados is re-evaluated only when the summed line net differs from the
                    ' header's stored TempNeto. While the net is unchanged, the flag keeps
                    ' whatever value it already has.
                    If NetoActual <> .TempNeto Then
                        If NetoActual < .TempImporteSinPortes Then
                            .PortesPagados = False
                        Else
                            .PortesPagados = True
                        End If
                    End If

                    'Calculamos bases imponibles.
                    Me.CalculaImportesAlbaran(.IDAlbaranCompra)


                End With
            End If

        Catch ex As Exception

            Throw ex

        Finally

            Me.PonerEventos()

        End Try

    End Sub

    ''' <summary>
    ''' The deleted line's header is not looked up; instead every header row loaded in the table is
    ''' recalculated. A deleted row has Deleted state, and the DataViews used by the helpers show
    ''' current rows by default, so its net is left out of the sums.
    ''' </summary>
    Private Sub _AlbaranesLineas_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles _AlbaranesLineas.RowDeleted

        Dim i As Integer
        Dim NetoActual As Decimal

        Try

            Me.QuitarEventos()

            For i = 0 To Me.Albaranes_Compra.Count - 1

                With Me.Albaranes_Compra.Item(i)

                    ' The same rule as in RowChanged applies: the portes flag changes only when
                    ' the net moved. The tax bases are rebuilt for every header regardless.
                    NetoActual = Me.CalculaSumaNeto(.IDAlbaranCompra)

                    If NetoActual <> .TempNeto Then
                        If NetoActual < .TempImporteSinPortes Then
                            .PortesPagados = False
                        Else
                            .PortesPagados = True
                        End If
                    End If

                    'Calculamos bases imponibles.
                    Me.CalculaImportesAlbaran(.IDAlbaranCompra)

                End With

            Next

        Catch ex As Exception

            Throw ex

        Finally

            Me.PonerEventos()

        End Try

    End Sub

#End Region

#Region " Funciones Privadas "

    ''' <summary>
    ''' Rebuilds the note's tax bases from scratch and then derives the header's net and total from
    ''' them. It requires the header row to exist in Albaranes_Compra, and every line of the note to
    ''' have non-null IVAID, RecargoEquivalencia and TempNeto, because of the CInt, CBool and CDec
    ''' conversions.
    ''' </summary>
    Private Sub CalculaImportesAlbaran(ByVal IDAlbaranCompra As Integer)

        Dim i As Integer
        Dim dv As DataView

        Try

            ' Existing bases are removed first, so adding each line below cannot count a line
            ' twice.
            Me.EliminaBasesImponibles(IDAlbaranCompra)

            With Me.Albaranes_Compra.FindByIDAlbaranCompra(IDAlbaranCompra)

                dv = New DataView
                dv.Table = Me.Albaranes_Compra_Lineas
                dv.RowFilter = "AlbaranCompraID=" & CStr(IDAlbaranCompra)

                ' Each line is added into the base for its IVA and surcharge pair. For example,
                ' lines of 100 and 50 with the same IVA and no surcharge end up as one base of
                ' 150.
                For i = 0 To dv.Count - 1
                    Me.AñadeBaseImponible(IDAlbaranCompra, _
                               CInt(dv.Item(i).Item(Albaranes_Compra_Lineas.IVAIDColumn.ColumnName)), _
                               CBool(dv.Item(i).Item(Albaranes_Compra_Lineas.RecargoEquivalenciaColumn.ColumnName)), _
                               CDec(dv.Item(i).Item(Albaranes_Compra_Lineas.TempNetoColumn.ColumnName)))

                Next

                ' Unpaid portes become one more base, using the IVA ID that IVADS.DameID returns
                ' for Comun.DameIVAPortes and no surcharge. A zero Portes amount adds nothing,
                ' because AñadeBaseImponible skips zero amounts.
                If Not .PortesPagados Then
                    Me.AñadeBaseImponible(IDAlbaranCompra, _
                                   IVADS.DameID(Convert.ToInt32(Comun.DameIVAPortes())), _
                                   False, _
                                   Me.Albaranes_Compra.FindByIDAlbaranCompra(IDAlbaranCompra).Portes)
                End If

                ' TempNeto is the sum of the line nets only and excludes portes, while
                ' TempImporteTotal includes portes together with all IVA and surcharge amounts.
                .TempNeto = Me.CalculaSumaNeto(IDAlbaranCompra)
                .TempImporteTotal = Me.CalculaImporteTotal(IDAlbaranCompra)
                .ImporteSOLO_LISTADO = .TempImporteTotal

            End With

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Deletes every tax base row of one note.
    ''' </summary>
    Private Sub EliminaBasesImponibles(ByVal IDAlbaranCompra As Integer)

        Dim i As Integer
        Dim dv As New DataView

        Try

            dv.Table = Me.Bases_Imponibles
            dv.RowFilter = "AlbaranCompraID=" & CStr(IDAlbaranCompra)

            ' The loop runs backwards because a deleted row drops out of the filtered view, which
            ' shifts the indexes of the rows after it. Going from the end keeps the remaining
            ' indexes valid.
            For i = dv.Count - 1 To 0 Step -1
                dv.Item(i).Delete()
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Adds an amount into the tax base for one note, IVA and surcharge combination, creating that
    ''' base on first use, and then recomputes its tax amounts from the accumulated base.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDAlbaranCompra As Integer, _
                                   ByVal IDIVA As Integer, _
                                   ByVal RecargoEquivalencia As Boolean, _
                                   ByVal Neto As Decimal)

        Dim dv As DataView
        Dim BaseImponible As Bases_ImponiblesRow

        Try

            ' A zero amount neither creates a base nor changes one, so IVA groups whose lines all
            ' have a zero net do not appear.
            If Neto <> Decimal.Zero Then

                dv = New DataView
                dv.Table = Me.Bases_Imponibles

                ' The surcharge flag is matched as 1 or 0, so the same IVA with and without
                ' surcharge makes two separate bases.
                dv.RowFilter = "AlbaranCompraID=" & CStr(IDAlbaranCompra) & " AND IVAID=" & _
                               CStr(IDIVA) & " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0")

                ' The new row comes from IVADS: its IVA rate always, and its surcharge rate only
                ' when a surcharge applies.
                If dv.Count = 0 Then

                    BaseImponible = Me.Bases_Imponibles.NewBases_ImponiblesRow
                    BaseImponible.AlbaranCompraID = IDAlbaranCompra
                    BaseImponible.IVAID = IDIVA
                    BaseImponible.IVA = IVADS.DameIVA(IDIVA)
                    If RecargoEquivalencia Then BaseImponible.RecargoEquivalencia = IVADS.DameRecargoEquivalencia(IDIVA)
                    BaseImponible.TieneRecargo = RecargoEquivalencia
                    Me.Bases_Imponibles.AddBases_ImponiblesRow(BaseImponible)

                End If

                ' The view is live, so after AddBases_ImponiblesRow the new row is the view's only
                ' entry and index 0 finds it in both cases.
                With CType(dv.Item(0).Row, Bases_ImponiblesRow)
                    .BaseImponible += Neto

                    ' IVA is recomputed from the running base on each call and is not the sum of
                    ' per-line rounded amounts. For example, a base of 150.55 at 21 gives 31.6155,
                    ' which rounds to 31.62. Math.Round with two digits rounds midpoints to even.
                    .ImporteIVA = Math.Round(.BaseImponible * .IVA / 100, 2)

                    If .TieneRecargo Then
                        ' ImporteRecargo is written only for bases with a surcharge; bases without
                        ' one keep whatever value the row already had.
                        .ImporteRecargo = Math.Round(.BaseImponible * .RecargoEquivalencia / 100, 2)
                    End If

                End With

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Sums TempNeto over the note's lines in the Albaranes_Compra_Lineas table. Lines with a null
    ''' net are skipped, and a note without lines gives zero.
    ''' </summary>
    Private Function CalculaSumaNeto(ByVal IDAlbaranCompra As Integer) As Decimal

        Dim i As Integer
        Dim dv As DataView
        Dim Neto As Decimal

        Try

            dv = New DataView
            dv.Table = Me.Albaranes_Compra_Lineas
            dv.RowFilter = "AlbaranCompraID=" & CStr(IDAlbaranCompra)

            Neto = Decimal.Zero

            For i = 0 To dv.Count - 1
                If Not IsDBNull(dv.Item(i).Item(Albaranes_Compra_Lineas.TempNetoColumn.ColumnName)) Then
                    Neto += dv.Item(i).Item(Albaranes_Compra_Lineas.TempNetoColumn.ColumnName)
                End If
            Next

            Return Neto

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Adds base, IVA and surcharge for every tax base of the note. For example, a base of 150 with
    ''' IVA 31.50 and surcharge 7.80 gives 189.30. A note without bases gives zero.
    ''' </summary>
    Private Function CalculaImporteTotal(ByVal IDAlbaranCompra As Integer) As Decimal

        Dim i As Integer
        Dim dv As DataView
        Dim Total As Decimal

        Try

            Total = Decimal.Zero

            dv = New DataView
            dv.Table = Me.Bases_Imponibles
            dv.RowFilter = "AlbaranCompraID=" & CStr(IDAlbaranCompra)

            For i = 0 To dv.Count - 1

                With CType(dv.Item(i).Row, Bases_ImponiblesRow)

                    Total += .BaseImponible
                    Total += .ImporteIVA
                    Total += .ImporteRecargo

                End With

            Next

            Return Total

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region " Funciones Públicas "

    ''' <summary>
    ''' Returns True when at least one line of the note is tied to a purchase order line. This
    ''' blocks supplier changes in the header handler.
    ''' </summary>
    Public Function TieneLineasEnlazadas(ByVal IDAlbaran As Integer) As Boolean

        Dim dv As DataView

        Try

            dv = New DataView
            dv.Table = Me.Albaranes_Compra_Lineas
            dv.RowFilter = "AlbaranCompraID=" & CStr(IDAlbaran) & " AND OrdenCompraLineaID IS NOT NULL"

            If dv.Count > 0 Then
                Return True
            End If

            Return False

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' The filter checks every header row loaded in Albaranes_Compra and does not use ID. It
    ''' returns False as soon as any loaded row has a non-null FacturaCompraID.
    ''' </summary>
    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean

        Dim dv As DataView

        Try

            dv = New DataView
            dv.Table = Me.Albaranes_Compra
            dv.RowFilter = "FacturaCompraID IS NOT NULL"

            If dv.Count > 0 Then Return False

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Unlike the methods above, this asks the database through Comun.ConsultaDevuelveValor instead
    ''' of the loaded tables, and it can be called without an instance.
    ''' </summary>
    Public Shared Function EstaFacturado(ByVal IDAlbaran As Integer) As Boolean

        Try

            ' The ID is joined into the SQL text as a number. Any result other than -1 counts as
            ' invoiced.
            If Comun.ConsultaDevuelveValor("SELECT FacturaCompraID FROM Albaranes_Compra WHERE IDAlbaranCompra=" & CStr(IDAlbaran), Comun.TipoValor.ID) <> -1 Then
                Return True
            End If

            Return False

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region


End Class
