' Extends the sales-invoice DataSet with invoice totals and with automatic invoicing of delivery
' notes. FacturacionAutomatica sorts the selected delivery notes by client, payment method and
' agent, and turns each run of equal keys into one invoice through Nuevo. CalculaImportesFactura
' then rebuilds that invoice's Bases_Imponibles rows from the notes and lines held in _Albaranes.
' It groups them through AñadeBaseImponible, sums them with DameSumaBasesImponibles and applies
' the financial variation. The shared functions SePuedeModificar and FacturaCobrada query the
' Efectos table directly and do not touch the DataSet. The public instance methods that rebuild
' data call QuitarEventos first and restore events with PonerEventos in a Finally block.
Partial Public Class FacturasVentaDS
    Inherits DataSet
    Implements IReglas, IMantenimiento

#Region "Métodos Públicos"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Comprueba si se puede modificar o eliminar la factura
    ''' </summary>
    ''' <param name="IDFactura">Identificador de la factura a borrar o modificar</param>
    ''' <returns>Cierto o falso si se puede borrar o modificar</returns>
    ''' -----------------------------------------------------------------------------
    Public Overloads Shared Function SePuedeModificar(ByVal IDFactura As Integer) As Boolean

        ' One matching effect is enough to block the change. Exceptions from the query are
        ' rethrown to the caller.
        Try
            ' An effect of document type 8 for this invoice blocks the change if its situation is
            ' 3 or 4, if it has a RemesaID, or if Liquidado or Gastos is nonzero.
            If Comun.ConsultaDevuelveValor("SELECT COUNT(*) FROM Efectos WHERE TipoDocumentoID=8 AND FacturaID=" & IDFactura & " AND (SituacionID IN (3,4) OR RemesaID IS NOT NULL OR Liquidado<>0 OR Gastos<>0)", Comun.TipoValor.Entero) > 0 Then
                Return False
            End If
            Return True
        Catch exThrow As Exception
            Throw exThrow
        End Try

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Indica si la factura está cobrada o no.
    ''' </summary>
    ''' <param name="IDFactura">Identificador de la factura.</param>
    ''' <returns>Verdadero o false</returns>
    ''' -----------------------------------------------------------------------------
    Public Shared Function FacturaCobrada(ByVal IDFactura As Integer) As Boolean

        Dim arrIDEfectos As ArrayList
        Dim bPendiente As Boolean
        Dim i As Integer

        Try

            ' If the invoice generated no effects of document type 8, control falls through to the
            ' final Return False, so such an invoice is reported as not collected.
            If Comun.ConsultaDevuelveValor("SELECT COUNT(*) FROM Efectos WHERE FacturaID=" & IDFactura & " AND TipoDocumentoID=" & 8, Comun.TipoValor.Entero) > 0 Then
                ' Hay efectos que proceden de la factura.

                If Comun.ConsultaDevuelveValor("SELECT COUNT(*) FROM Efectos WHERE FacturaID=" & IDFactura & " AND TipoDocumentoID=" & 8 & " AND SituacionID NOT IN (3,4)", Comun.TipoValor.Entero) > 0 Then
                    ' Hay efectos pendientes que proceden de la factura.
                    Return False
                End If

                ' Por aquí, todos los efectos que proceden de la factura, están remesados o liquidados.
                ' Ahora hay que comprobar que todos los efectos están liquidados, independientemente de que tengan quebrantos o no.
                arrIDEfectos = Comun.ConsultaDevuelveVariosValores("SELECT IDEfecto FROM Efectos WHERE FacturaID=" & IDFactura & " AND TipoDocumentoID=" & 8 & " AND SituacionID = 4")
                ' If every effect is in situation 3 and none is in situation 4, the list is empty
                ' and the function returns True at the outer level.
                If arrIDEfectos.Count > 0 Then
                    ' Hay efectos liquidados que proceden de la factura, falta por ver si los efectos agrupados están liquidados.
                    bPendiente = False
                    ' Each effect in situation 4 must also pass EfectosDS.EfectoAgrupadoLiquidado.
                    ' A single False marks the invoice as pending.
                    For i = 0 To arrIDEfectos.Count - 1
                        If EfectosDS.EfectoAgrupadoLiquidado(CType(arrIDEfectos(i), Integer)) = False Then
                            bPendiente = True
                        End If
                    Next
                    If bPendiente Then
                        Return False
                    End If

                    Return True
                End If

                Return True
            End If

            Return False

        Catch exThrow As Exception
            Throw exThrow
        End Try

    End Function


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Pone el importe en la columna ImporteSOLO_LISTADO, de la factura
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Sub CorrigeImporteSOLO_LISTADO()

        ' Clear discards every row currently in this DataSet, including invoices built in memory.
        ' Only the rows reloaded by the filter below are then updated and saved.
        Try
            QuitarEventos()
            Clear()
            Cargar("ImporteSOLO_LISTADO IS NULL", "")
            Dim i As Integer
            ' Each reloaded invoice gets its TempImporteTotal as ImporteSOLO_LISTADO, and Guardar
            ' then persists the value.
            For i = 0 To Facturas_Venta.Count - 1
                Facturas_Venta(i).ImporteSOLO_LISTADO = Facturas_Venta(i).TempImporteTotal
            Next
            Guardar()
        Catch exThrow As Exception
            Throw exThrow
        Finally
            ' When this runs inside FacturacionAutomatica, events are restored here, before the
            ' caller's own Finally block runs.
            PonerEventos()
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Genera las facturas, según el criterio de facturación del cliente.
    ''' </summary>
    ''' <param name="IDAlbaranesSeleccionados">Lista de identificadores de albaranes seleccionados.</param>
    ''' -----------------------------------------------------------------------------
    Public Sub FacturacionAutomatica(ByVal IDAlbaranesSeleccionados As ArrayList, ByVal FechaFactura As Date)

        Dim IDFactura As Integer
        Dim arrIDAlbaranesLoteFactura As ArrayList
        Dim oDvAlbaranesSeleccionados As DataView
        Dim oAlbaranesVentaDS As AlbaranesVentaDS
        Dim i As Integer
        Dim iClienteID As Integer
        Dim iAgenteID As Integer
        Dim iFormaPagoID As Integer

        Try
            QuitarEventos()
            Clear()

            oAlbaranesVentaDS = New AlbaranesVentaDS
            ' An empty selection creates no invoices. Only the cleared DataSet and the new
            ' AlbaranesVentaDS remain.
            If IDAlbaranesSeleccionados.Count > 0 Then

                oAlbaranesVentaDS.Cargar("IDAlbaranVenta IN (" & Comun.ArrayListToString(IDAlbaranesSeleccionados) & ")", True)

                If oAlbaranesVentaDS.Albaranes_Venta.Count > 0 Then

                    ' CalculaImportesFactura reads notes and lines from _Albaranes rather than
                    ' from oAlbaranesVentaDS. The object has to exist before the first invoice is
                    ' calculated, or that method fails on a null reference.
                    If IsNothing(_Albaranes) Then
                        _Albaranes = New AlbaranesVentaDS
                    End If

                    oDvAlbaranesSeleccionados = New DataView
                    oDvAlbaranesSeleccionados.Table = oAlbaranesVentaDS.Albaranes_Venta
                    ' Sorting places notes with the same client, payment method and agent next to
                    ' each other. A single pass can then split them into batches wherever one of
                    ' the three values changes.
                    oDvAlbaranesSeleccionados.Sort = "ClienteID ASC, FormaPagoID ASC, AgenteID ASC"

                    iClienteID = oDvAlbaranesSeleccionados(0)(oAlbaranesVentaDS.Albaranes_Venta.ClienteIDColumn.ColumnName)
                    iFormaPagoID = oDvAlbaranesSeleccionados(0)(oAlbaranesVentaDS.Albaranes_Venta.FormaPagoIDColumn.ColumnName)

                    ' -1 stands for a null AgentID in the current key, so notes without an agent
                    ' form their own batch.
                    iAgenteID = -1
                    If Not IsDBNull(oDvAlbaranesSeleccionados(0)(oAlbaranesVentaDS.Albaranes_Venta.AgenteIDColumn.ColumnName)) Then
                        iAgenteID = oDvAlbaranesSeleccionados(0)(oAlbaranesVentaDS.Albaranes_Venta.AgenteIDColumn.ColumnName)
                    End If

                    arrIDAlbaranesLoteFactura = New ArrayList

                    For i = 0 To oDvAlbaranesSeleccionados.Count - 1

                        ' The batch is closed when the client or payment method differs, when the
                        ' row has an agent different from the key, or when the row has no agent
                        ' but the key does. For sorted rows (C1,P1,null), (C1,P1,null), (C1,P1,5),
                        ' (C2,P1,5), breaks happen at rows 2 and 3, which gives invoices of 2, 1
                        ' and 1 notes. Row 0 always matches the key, so the batch is never empty
                        ' here.
                        If iClienteID <> oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.ClienteIDColumn.ColumnName) Or iFormaPagoID <> oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.FormaPagoIDColumn.ColumnName) Or ((Not IsDBNull(oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.AgenteIDColumn.ColumnName)) AndAlso oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.AgenteIDColumn.ColumnName) <> iAgenteID) Or (IsDBNull(oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.AgenteIDColumn.ColumnName)) And iAgenteID <> -1)) Then

                            ' The accumulated batch becomes one invoice. Its totals are calculated
                            ' and saved before the list is cleared for the next key.
                            IDFactura = Nuevo(arrIDAlbaranesLoteFactura, FechaFactura, False, -1)
                            CalculaImportesFactura(IDFactura)

                            Guardar()
                            arrIDAlbaranesLoteFactura.Clear()

                            ' The current row sets the new key and then starts the new batch at
                            ' the Add below.
                            iClienteID = oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.ClienteIDColumn.ColumnName)
                            iFormaPagoID = oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.FormaPagoIDColumn.ColumnName)
                            If Not IsDBNull(oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.AgenteIDColumn.ColumnName)) Then
                                iAgenteID = oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.AgenteIDColumn.ColumnName)
                            Else
                                iAgenteID = -1
                            End If
                        End If
                        arrIDAlbaranesLoteFactura.Add(oDvAlbaranesSeleccionados(i)(oAlbaranesVentaDS.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
                    Next

                    ' The last batch is written after the loop. It always holds at least the final
                    ' row.
                    IDFactura = Nuevo(arrIDAlbaranesLoteFactura, FechaFactura, False, -1)
                    CalculaImportesFactura(IDFactura)

                    Guardar()

                    ' This clears and reloads the DataSet, so afterwards it holds only the
                    ' invoices whose ImporteSOLO_LISTADO was null, not the batch just built.
                    CorrigeImporteSOLO_LISTADO()

                End If

            End If

        Catch exThrow As Exception
            Throw exThrow
        Finally
            PonerEventos()
        End Try

    End Sub

    ''' <summary>
    ''' Only delivery-note rows already loaded in AlbaranesDS are examined; the database is not
    ''' queried. The default DataView state excludes deleted rows.
    ''' </summary>
    Public Function FacturaTieneAlbaranesEnlazados(ByVal IDFactura As Integer) As Boolean
        Try
            Dim oDvAlbaranes As New DataView
            oDvAlbaranes.Table = AlbaranesDS.Albaranes_Venta
            oDvAlbaranes.RowFilter = "FacturaVentaID=" & IDFactura
            If oDvAlbaranes.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch exThrow As Exception
            Throw exThrow
        End Try
    End Function

    ''' <summary>
    ''' The invoice must already be loaded in Facturas_Venta, otherwise the With block has no row to
    ''' work on. Only the in-memory row changes until Guardar is called.
    ''' </summary>
    Public Sub CambiaDireccion(ByVal IDFacturaVenta As Integer, ByVal IDClienteDireccion As Integer)
        Try
            ' Direccion, Poblacion, Provincia, CodPostal and Pais are each fetched with a separate
            ' ClientesDS lookup on the same client address ID.
            With Facturas_Venta.FindByIDFacturaVenta(IDFacturaVenta)
                .Direccion = ClientesDS.DameDireccionDesdeClienteDireccion(IDClienteDireccion)
                .Poblacion = ClientesDS.DamePoblacionDesdeClienteDireccion(IDClienteDireccion)
                .Provincia = ClientesDS.DameProvinciaDesdeClienteDireccion(IDClienteDireccion)
                .CodPostal = ClientesDS.DameCodPostalDesdeClienteDireccion(IDClienteDireccion)
                .Pais = ClientesDS.DamePaisDesdeClienteDireccion(IDClienteDireccion)
            End With
        Catch exthrow As Exception
            Throw exthrow
        End Try
    End Sub

#End Region

#Region "Métodos Privados"

    ''' <summary>
    ''' Returns base plus VAT plus surcharge over all current tax-base rows of the invoice. For
    ''' example, a row with base 100, IVA 21 and surcharge 0 contributes 121. Rows already deleted
    ''' by EliminaBasesImponibles are not returned by Select.
    ''' </summary>
    Private Function DameSumaBasesImponibles(ByVal IDFactura As Integer) As Decimal

        Dim oBasesImponibles() As DataRow
        Dim i As Integer
        Dim dSuma As Decimal

        Try

            dSuma = 0D

            oBasesImponibles = Bases_Imponibles.Select("FacturaVentaID=" & IDFactura)
            If Not IsNothing(oBasesImponibles) Then
                For i = 0 To oBasesImponibles.Length - 1
                    Dim bir As Bases_ImponiblesRow
                    bir = oBasesImponibles(i)
                    dSuma += bir.BaseImponible
                    dSuma += bir.ImporteIVA
                    dSuma += bir.ImporteRecargo
                    bir = Nothing
                Next
            End If

            Return dSuma

        Catch exThrow As Exception
            Throw exThrow
        End Try

    End Function
    ''' <summary>
    ''' Expects the invoice row in Facturas_Venta and its notes and lines in _Albaranes, linked by
    ''' FacturaVentaID. The results go into the Temp fields of the invoice and into the
    ''' Bases_Imponibles rows.
    ''' </summary>
    Private Sub CalculaImportesFactura(ByVal IDFactura As Integer)

        Dim caluh() As DataRow
        Dim vh() As DataRow
        Dim i As Integer
        Dim o As Integer
        Dim fvRow As FacturasVentaDS.Facturas_VentaRow
        Dim iva As Integer
        Dim porc_iva As Decimal
        Dim porc_rec As Decimal
        Dim importeSinImpuestos As Decimal
        Dim importeVariacion As Decimal
        Dim ClienteSinIVA As Boolean

        Try

            fvRow = Facturas_Venta.FindByIDFacturaVenta(IDFactura)

            ' AñadeBaseImponible adds onto existing rows. The old rows must go first, or
            ' recalculating would double the amounts.
            EliminaBasesImponibles(IDFactura)
            fvRow.TempImporteNeto = 0D
            fvRow.TempImporteTotal = 0D
            fvRow.TempPortes = 0D

            vh = _Albaranes.Albaranes_Venta.Select("FacturaVentaID=" & IDFactura)
            ' For a client without VAT, every line and the shipping cost are placed under VAT ID 4
            ' at 0% VAT and 0% surcharge.
            ClienteSinIVA = fvRow.TempClienteSinIVA
            If Not IsNothing(vh) Then
                For i = 0 To vh.Length - 1
                    caluh = _Albaranes.Albaranes_Venta_Lineas.Select("AlbaranVentaID=" & vh(i)(_Albaranes.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
                    If Not IsNothing(caluh) Then
                        For o = 0 To caluh.Length - 1
                            If Not ClienteSinIVA Then
                                iva = CInt(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.IVAIDColumn.ColumnName))
                                porc_iva = CDec(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.TempPorcentajeIVAColumn.ColumnName))
                                porc_rec = CDec(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.TempPorcentajeRecargoColumn.ColumnName))
                            Else
                                iva = 4
                                porc_iva = 0D
                                porc_rec = 0D
                            End If
                            ' On a credit note (Abono), Neto and Cantidad are negated, so the
                            ' amounts are subtracted from the same VAT groups as normal notes.
                            If vh(i)(_Albaranes.Albaranes_Venta.AbonoColumn.ColumnName) = True Then
                                ' Lines with a PrecioTPV, for customers that pay VAT, use the
                                ' overload that takes VAT from the gross price.
                                If Not IsDBNull(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.PrecioTPVColumn.ColumnName)) AndAlso Not ClienteSinIVA Then
                                    AñadeBaseImponible(IDFactura, iva, porc_iva, porc_rec, caluh(o)(_Albaranes.Albaranes_Venta_Lineas.RecargoEquivalenciaColumn.ColumnName), CDec(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.TempNetoColumn.ColumnName) * -1), CDec(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.CantidadColumn.ColumnName) * -1), CDec(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.PrecioTPVColumn.ColumnName)), fvRow.Fecha)
                                Else
                                    ' For example, a credit-note line with neto 10, quantity 2 and
                                    ' PrecioTPV 6.05 reaches the gross overload with -10 and -2.
                                    ' That gives a gross of -12.10 and adds -2.10 to VAT.
                                    AñadeBaseImponible(IDFactura, iva, porc_iva, porc_rec, caluh(o)(_Albaranes.Albaranes_Venta_Lineas.RecargoEquivalenciaColumn.ColumnName), CDec(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.TempNetoColumn.ColumnName) * -1), fvRow.Fecha)
                                End If
                            Else
                                If Not IsDBNull(caluh(o)(_Albaranes.Albaranes_Venta_Lineas.PrecioTPVColumn.ColumnName)) AndAlso Not ClienteSinIVA Then
                                    AñadeBaseImponible(IDFactura, iva, porc_iva, porc_rec, caluh(o)(_Albaranes.Albaranes_Venta_Lineas.RecargoEquivalenciaColumn.ColumnName), caluh(o)(_Albaranes.Albaranes_Venta_Lineas.TempNetoColumn.ColumnName), caluh(o)(_Albaranes.Albaranes_Venta_Lineas.CantidadColumn.ColumnName), caluh(o)(_Albaranes.Albaranes_Venta_Lineas.PrecioTPVColumn.ColumnName), fvRow.Fecha)
                                Else
                                    AñadeBaseImponible(IDFactura, iva, porc_iva, porc_rec, caluh(o)(_Albaranes.Albaranes_Venta_Lineas.RecargoEquivalenciaColumn.ColumnName), caluh(o)(_Albaranes.Albaranes_Venta_Lineas.TempNetoColumn.ColumnName), fvRow.Fecha)
                                End If
                            End If
                        Next
                    End If
                    ' Shipping is added only when PortesPagados is False. It always uses the
                    ' shipping VAT settings, without equivalence surcharge, and TempPortes keeps
                    ' the signed sum.
                    If vh(i)(_Albaranes.Albaranes_Venta.PortesPagadosColumn.ColumnName) = False Then
                        If Not ClienteSinIVA Then
                            iva = Comun.IDIVAPortes
                            porc_iva = Comun.PorcentajeIVAPortes
                            porc_rec = Comun.PorcentajeRecargoPortes
                        Else
                            iva = 4
                            porc_iva = 0D
                            porc_rec = 0D
                        End If
                        If vh(i)(_Albaranes.Albaranes_Venta.AbonoColumn.ColumnName) = True Then
                            AñadeBaseImponible(IDFactura, iva, porc_iva, porc_rec, False, CDec(vh(i)(_Albaranes.Albaranes_Venta.PortesColumn.ColumnName) * -1), fvRow.Fecha)
                            fvRow.TempPortes = fvRow.TempPortes - vh(i)(_Albaranes.Albaranes_Venta.PortesColumn.ColumnName)
                        Else
                            AñadeBaseImponible(IDFactura, iva, porc_iva, porc_rec, False, vh(i)(_Albaranes.Albaranes_Venta.PortesColumn.ColumnName), fvRow.Fecha)
                            fvRow.TempPortes = fvRow.TempPortes + vh(i)(_Albaranes.Albaranes_Venta.PortesColumn.ColumnName)
                        End If

                    End If
                    ' TempImporteNeto accumulates each note's own TempNeto, signed by Abono, and
                    ' does not sum the lines.
                    If vh(i)(_Albaranes.Albaranes_Venta.AbonoColumn.ColumnName) = True Then
                        fvRow.TempImporteNeto = fvRow.TempImporteNeto - vh(i)(_Albaranes.Albaranes_Venta.TempNetoColumn.ColumnName)
                    Else
                        fvRow.TempImporteNeto = fvRow.TempImporteNeto + vh(i)(_Albaranes.Albaranes_Venta.TempNetoColumn.ColumnName)
                    End If
                Next
            End If

            ' Despite the variable name, this total already includes VAT and surcharge.
            importeSinImpuestos = DameSumaBasesImponibles(IDFactura)

            ' A percentage variation is taken on that total and rounded to 2 decimals; otherwise
            ' the fixed amount is used. With a total of 121 and 2%, the variation is 2.42.
            ' TempImporteVariacion keeps it unsigned, and VariacionFinancieraID 1 subtracts it,
            ' giving 118.58 instead of 123.42.
            If Facturas_Venta.FindByIDFacturaVenta(IDFactura).ImporteVariacionF <> 0 Then

                If Facturas_Venta.FindByIDFacturaVenta(IDFactura).PorcVariacionF = True Then
                    importeVariacion = Math.Round((importeSinImpuestos * Facturas_Venta.FindByIDFacturaVenta(IDFactura).ImporteVariacionF) / 100, 2)
                Else
                    importeVariacion = Facturas_Venta.FindByIDFacturaVenta(IDFactura).ImporteVariacionF
                End If
                fvRow.TempImporteVariacion = importeVariacion

                If Facturas_Venta.FindByIDFacturaVenta(IDFactura).VariacionFinancieraID = 1 Then
                    importeVariacion = importeVariacion * (-1)
                End If
                fvRow.TempImporteTotal = importeSinImpuestos + importeVariacion

            Else
                fvRow.TempImporteVariacion = 0D
                fvRow.TempImporteTotal = importeSinImpuestos
            End If


            fvRow = Nothing

        Catch exThrow As Exception
            Throw exThrow
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Rows are deleted from last to first. Rows added since the last load are removed at once, and
    ''' loaded rows are marked for deletion when Guardar runs.
    ''' </summary>
    Private Sub EliminaBasesImponibles(ByVal IDFactura As Integer)

        Dim ayFacturas() As DataRow
        Dim i As Integer

        Try

            ayFacturas = Bases_Imponibles.Select("FacturaVentaID=" & IDFactura)
            If Not IsNothing(ayFacturas) Then
                For i = ayFacturas.Length - 1 To 0 Step -1
                    ayFacturas(i).Delete()
                Next
            End If

        Catch exThrow As Exception
            Throw exThrow
        End Try

    End Sub

    ''' <summary>
    ''' Groups amounts into one tax-base row per invoice, IVAID and TieneRecargo. A zero Neto
    ''' creates no row. The first call for a key fixes its VAT percentage, surcharge percentage and
    ''' TempFecha, and later calls for that key only add Neto.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDFactura As Integer, ByVal IDIVA As Integer, ByVal PorcentajeIVA As Decimal, ByVal PorcentajeRecargo As Decimal, ByVal RecargoEquivalencia As Boolean, ByVal Neto As Decimal, ByVal Fecha As Date)

        Dim oBaseImp() As DataRow
        Dim oBasesImponiblesRow As Bases_ImponiblesRow

        Try

            If Neto <> 0D Then
                ' The boolean TieneRecargo column is filtered as 1 or 0.
                oBaseImp = Bases_Imponibles.Select("FacturaVentaID=" & IDFactura & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia = True, "1", "0"))
                If oBaseImp.Length = 0 Then
                    oBasesImponiblesRow = Bases_Imponibles.NewBases_ImponiblesRow
                    oBasesImponiblesRow.FacturaVentaID = IDFactura
                    oBasesImponiblesRow.IVAID = IDIVA
                    oBasesImponiblesRow.IVA = PorcentajeIVA
                    ' The surcharge percentage is stored only when the group has a surcharge;
                    ' otherwise the column keeps its default.
                    If RecargoEquivalencia = True Then oBasesImponiblesRow.RecargoEquivalencia = PorcentajeRecargo
                    oBasesImponiblesRow.TieneRecargo = RecargoEquivalencia
                    oBasesImponiblesRow.TempFecha = Fecha
                    Bases_Imponibles.AddBases_ImponiblesRow(oBasesImponiblesRow)
                End If


                ' Selecting again returns the row whether it was just added or already existed.
                ' Only one row per key is ever added, so index 0 is that row.
                oBaseImp = Bases_Imponibles.Select("FacturaVentaID=" & IDFactura & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia = True, "1", "0"))
                If Not IsNothing(oBaseImp) Then
                    oBasesImponiblesRow = CType(oBaseImp(0), Bases_ImponiblesRow)
                    oBasesImponiblesRow.BaseImponible = oBasesImponiblesRow.BaseImponible + Neto
                    ' VAT is recalculated on the accumulated base, not per line. Two lines of 0.05
                    ' at 10% give 0.10 × 10 / 100 = 0.01, while each line alone would round 0.005
                    ' to 0.00.
                    oBasesImponiblesRow.ImporteIVA = Math.Round(oBasesImponiblesRow.BaseImponible * oBasesImponiblesRow.IVA / 100, 2)
                    If oBasesImponiblesRow.TieneRecargo = True Then
                        oBasesImponiblesRow.ImporteRecargo = Math.Round(oBasesImponiblesRow.BaseImponible * oBasesImponiblesRow.RecargoEquivalencia / 100, 2)
                    End If
                    oBasesImponiblesRow = Nothing
                End If
            End If

        Catch exThrow As Exception
            Throw exThrow
        End Try

    End Sub

    ''' <summary>
    ''' Used for lines with a PrecioTPV. The grouping into rows is the same as in the net overload,
    ''' but VAT comes from the gross price instead of the percentage.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDFactura As Integer, ByVal IDIVA As Integer, ByVal PorcentajeIVA As Decimal, ByVal PorcentajeRecargo As Decimal, ByVal RecargoEquivalencia As Boolean, ByVal Neto As Decimal, ByVal Cantidad As Decimal, ByVal PrecioTPV As Decimal, ByVal Fecha As Date)

        Dim oBaseImp() As DataRow
        Dim oBasesImponiblesRow As Bases_ImponiblesRow
        Dim Bruto As Decimal

        Try

            If Neto <> 0D Then

                oBaseImp = Bases_Imponibles.Select("FacturaVentaID=" & IDFactura & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia = True, "1", "0"))
                If oBaseImp.Length = 0 Then
                    oBasesImponiblesRow = Bases_Imponibles.NewBases_ImponiblesRow
                    oBasesImponiblesRow.FacturaVentaID = IDFactura
                    oBasesImponiblesRow.IVAID = IDIVA
                    oBasesImponiblesRow.IVA = PorcentajeIVA
                    If RecargoEquivalencia = True Then oBasesImponiblesRow.RecargoEquivalencia = PorcentajeRecargo
                    oBasesImponiblesRow.TieneRecargo = RecargoEquivalencia
                    oBasesImponiblesRow.TempFecha = Fecha
                    Bases_Imponibles.AddBases_ImponiblesRow(oBasesImponiblesRow)
                End If


                oBaseImp = Bases_Imponibles.Select("FacturaVentaID=" & IDFactura & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia = True, "1", "0"))
                If Not IsNothing(oBaseImp) Then
                    oBasesImponiblesRow = CType(oBaseImp(0), Bases_ImponiblesRow)
                    oBasesImponiblesRow.BaseImponible = oBasesImponiblesRow.BaseImponible + Neto
                    ' For example, quantity 3 at PrecioTPV 12.10 gives a gross of 36.30. With Neto
                    ' 30.00, VAT increases by 6.30. VAT accumulates line by line, and a later call
                    ' of the net overload for the same row replaces it with the percentage of the
                    ' whole base.
                    Bruto = Math.Round(Cantidad * PrecioTPV, 2)
                    oBasesImponiblesRow.ImporteIVA = oBasesImponiblesRow.ImporteIVA + (Bruto - Neto)
                    If oBasesImponiblesRow.TieneRecargo = True Then
                        ' The surcharge is still taken as a percentage of the whole accumulated
                        ' base.
                        oBasesImponiblesRow.ImporteRecargo = Math.Round(oBasesImponiblesRow.BaseImponible * oBasesImponiblesRow.RecargoEquivalencia / 100, 2)
                    End If
                    oBasesImponiblesRow = Nothing
                End If

            End If

        Catch exThrow As Exception
            Throw exThrow
        End Try

    End Sub

End Class
