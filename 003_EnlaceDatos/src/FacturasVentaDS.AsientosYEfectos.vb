' Builds accounting entries (AsientosDS) and effects (EfectosDS) from the added, modified and
' deleted rows of Facturas_Venta, and afterwards fills each new entry line with its invoice's code
' and customer name. GeneraEfectos and the outer GeneraAsientos first load the existing records
' for DameIDsCargadosYEliminados. They then pass over the invoice table three times through one
' DataView by changing its RowStateFilter. Added rows get new records, modified rows whose key
' fields changed have theirs deleted and rebuilt, and deleted rows have theirs removed using the
' Original row version. The per-invoice GeneraAsientos writes every line of one entry under a
' single number and leaves placeholder concepts such as "F: C: ", which ActualizaAsientosNuevos
' replaces later. QuitarEventos and PonerEventos are a counted pair that detaches and reattaches
' the ColumnChanged handler of _Facturas.
Imports System.Data.SqlClient
Imports System.Transactions

Partial Public Class FacturasVentaDS
    Inherits DataSet
    Implements IReglas
    Implements IMantenimiento

    ''' <summary>
    ''' Increments the shared counter iEventos and detaches the handler only when the counter goes
    ''' from 0 to 1, so calls can be nested. Each call must be matched by one PonerEventos,
    ''' otherwise the handler stays detached.
    ''' </summary>
    Public Sub QuitarEventos()
        Try
            iEventos += 1

            If iEventos = 1 Then
                RemoveHandler _Facturas.ColumnChanged, AddressOf _Facturas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reverses QuitarEventos and reattaches the handler only when the counter returns to 0.
    ''' Example: two QuitarEventos calls raise the counter to 2. The first PonerEventos leaves it at
    ''' 1 with the handler still off, and the second brings it to 0 and reattaches the handler.
    ''' </summary>
    Public Sub PonerEventos()
        Try
            iEventos -= 1

            If iEventos = 0 Then
                AddHandler _Facturas.ColumnChanged, AddressOf _Facturas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Processes only entry lines in the Added state, so lines already stored keep their
    ''' DocumentoID, concept and CodigoDocumento.
    ''' </summary>
    Private Sub ActualizaAsientosNuevos(ByRef oAsientos As AsientosDS)
        Dim i As Integer
        Dim oVistaAsientosLineas As DataView
        Dim oVistaFacturas As DataView
        Dim Concepto As String

        Try
            oVistaAsientosLineas = New DataView
            oVistaAsientosLineas.Table = oAsientos.Asientos
            oVistaAsientosLineas.RowStateFilter = DataViewRowState.Added

            oVistaFacturas = New DataView
            oVistaFacturas.Table = Facturas_Venta

            For i = 0 To oVistaAsientosLineas.Count - 1
                With CType(oVistaAsientosLineas.Item(i).Row, AsientosDS.AsientosRow)
                    ' A negative DocumentoID marks a line created while its invoice had only a
                    ' temporary key. The invoice row whose TempIDFacturaVenta equals that value
                    ' supplies the real IDFacturaVenta. If no row matches, the negative value
                    ' stays, the next lookup finds nothing, and the line is left unchanged.
                    If .DocumentoID < 0 Then
                        oVistaFacturas.RowFilter = "TempIDFacturaVenta=" & .DocumentoID

                        If oVistaFacturas.Count > 0 Then
                            .DocumentoID = oVistaFacturas.Item(0).Item(Facturas_Venta.IDFacturaVentaColumn.ColumnName)
                        End If
                    End If

                    ' Only lines whose DocumentoID matches an invoice in this dataset get a filled
                    ' concept and a CodigoDocumento.
                    oVistaFacturas.RowFilter = "IDFacturaVenta=" & .DocumentoID

                    If oVistaFacturas.Count > 0 Then
                        Concepto = .Concepto
                        ' The five placeholder concepts written by GeneraAsientos are rebuilt with
                        ' the invoice Codigo and NombreComercial. Any other concept is kept as it
                        ' is, but it is still truncated below.
                        If .Concepto = "F: C: " Then
                            Concepto = "F:" & oVistaFacturas.Item(0).Item(Facturas_Venta.CodigoColumn.ColumnName) & " C:" & oVistaFacturas.Item(0).Item(Facturas_Venta.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "DtoPP F: C: " Then
                            Concepto = "DtoPP F:" & oVistaFacturas.Item(0).Item(Facturas_Venta.CodigoColumn.ColumnName) & " C:" & oVistaFacturas.Item(0).Item(Facturas_Venta.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "RecF F: C: " Then
                            Concepto = "RecF F:" & oVistaFacturas.Item(0).Item(Facturas_Venta.CodigoColumn.ColumnName) & " C:" & oVistaFacturas.Item(0).Item(Facturas_Venta.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "IVA F: C: " Then
                            Concepto = "IVA F:" & oVistaFacturas.Item(0).Item(Facturas_Venta.CodigoColumn.ColumnName) & " C:" & oVistaFacturas.Item(0).Item(Facturas_Venta.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "RecE F: C: " Then
                            Concepto = "RecE F:" & oVistaFacturas.Item(0).Item(Facturas_Venta.CodigoColumn.ColumnName) & " C:" & oVistaFacturas.Item(0).Item(Facturas_Venta.NombreComercialColumn.ColumnName)
                        End If

                        ' Keeps at most 25 characters. Example: Codigo "FV000123" and name
                        ' "Distribuciones Norte" give "F:FV000123 C:Distribuciones Norte" (33
                        ' characters), which is stored as "F:FV000123 C:Distribucion".
                        .Concepto = Concepto.Substring(0, IIf(Concepto.Length > 25, 25, Concepto.Length))
                        .CodigoDocumento = oVistaFacturas.Item(0).Item(Facturas_Venta.CodigoColumn.ColumnName)
                    End If
                End With
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the effects of each invoice in step with its row state. Modified invoices depend on a
    ''' subscriber of onModificacionFactura agreeing to a rebuild.
    ''' </summary>
    Private Function GeneraEfectos(ByRef oEfectos As EfectosDS) As Integer
        Dim i As Integer
        Dim oVistaFacturas As DataView
        Dim Cancelar As Boolean

        Try

            ' Loads the existing effects of loaded and deleted invoices so that EliminaEfectos
            ' below can find them. The same value 8 is passed to every EfectosDS call in this
            ' method.
            oEfectos.CargarIDFactura(DameIDsCargadosYEliminados, 8)

            oVistaFacturas = New DataView
            oVistaFacturas.Table = Facturas_Venta
            oVistaFacturas.RowStateFilter = DataViewRowState.Added

            ' Each added invoice gets one generation call built from its client, payment method,
            ' total and date.
            For i = 0 To oVistaFacturas.Count - 1
                With CType(oVistaFacturas.Item(i).Row, FacturasVentaDS.Facturas_VentaRow)
                    oEfectos.GeneraEfectos(8, .IDFacturaVenta, 1, .ClienteID, .FormaPagoID, .TempImporteTotal, .Fecha)
                End With
            Next

            oVistaFacturas.RowStateFilter = DataViewRowState.ModifiedCurrent

            For i = 0 To oVistaFacturas.Count - 1
                With CType(oVistaFacturas.Item(i).Row, FacturasVentaDS.Facturas_VentaRow)
                    ' A modified row is considered only if its total, payment method, date or
                    ' client changed; edits to other fields leave its effects alone.
                    If (Comun.HaCambiadoCampo(oVistaFacturas.Item(i).Row, Facturas_Venta.TempImporteTotalColumn.ColumnName) _
                        Or Comun.HaCambiadoCampo(oVistaFacturas.Item(i).Row, Facturas_Venta.FormaPagoIDColumn.ColumnName) _
                        Or Comun.HaCambiadoCampo(oVistaFacturas.Item(i).Row, Facturas_Venta.FechaColumn.ColumnName) _
                        Or Comun.HaCambiadoCampo(oVistaFacturas.Item(i).Row, Facturas_Venta.ClienteIDColumn.ColumnName)) Then

                        ' Cancelar is reset before each raise. Effects are deleted and regenerated
                        ' only when a handler sets it to True. With no subscriber it stays False
                        ' and the existing effects are kept.
                        Cancelar = False
                        RaiseEvent onModificacionFactura(.Codigo, Cancelar)

                        If Cancelar = True Then
                            oEfectos.EliminaEfectos(.IDFacturaVenta, 8)
                            oEfectos.GeneraEfectos(8, .IDFacturaVenta, 1, .ClienteID, .FormaPagoID, .TempImporteTotal, .Fecha)
                        End If
                    End If
                End With
            Next

            oVistaFacturas.RowStateFilter = DataViewRowState.Deleted

            For i = 0 To oVistaFacturas.Count - 1
                ' A deleted row exposes only its Original version, so the invoice ID is read
                ' through DataRowVersion.Original.
                oEfectos.EliminaEfectos(Comun.DameValorSiExiste(oVistaFacturas.Item(i).Row, Facturas_Venta.IDFacturaVentaColumn.ColumnName, DataRowVersion.Original), 8)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Keeps the accounting entries in step with the invoice table. Entries that are already
    ''' exported are never deleted or rebuilt; their invoice codes are reported through events
    ''' instead.
    ''' </summary>
    Private Sub GeneraAsientos(ByRef oAsientos As AsientosDS)
        Dim i As Integer
        Dim oVistaFacturas As DataView
        Dim Codigos As ArrayList

        Try

            ' Loads the existing entries of loaded and deleted invoices so that EstanExportados
            ' and EliminaAsientos can act on them.
            oAsientos.CargarDocumento(8, DameIDsCargadosYEliminados)

            oVistaFacturas = New DataView
            oVistaFacturas.Table = Facturas_Venta
            oVistaFacturas.RowStateFilter = DataViewRowState.Added

            For i = 0 To oVistaFacturas.Count - 1
                GeneraAsientos(oVistaFacturas.Item(i).Item(Facturas_Venta.IDFacturaVentaColumn.ColumnName), oAsientos)
            Next

            oVistaFacturas.RowStateFilter = DataViewRowState.ModifiedCurrent

            Codigos = New ArrayList

            For i = 0 To oVistaFacturas.Count - 1
                With CType(oVistaFacturas.Item(i).Row, FacturasVentaDS.Facturas_VentaRow)
                    ' Only a change of total or client triggers a rebuild here. Changes of payment
                    ' method or date, which GeneraEfectos reacts to, do not.
                    If (Comun.HaCambiadoCampo(oVistaFacturas.Item(i).Row, Facturas_Venta.TempImporteTotalColumn.ColumnName) _
                        Or Comun.HaCambiadoCampo(oVistaFacturas.Item(i).Row, Facturas_Venta.ClienteIDColumn.ColumnName)) Then
                        ' An exported entry is left unchanged and its invoice Codigo is collected.
                        ' The whole list is raised once after the loop, and only if it is not
                        ' empty.
                        If oAsientos.EstanExportados(8, .IDFacturaVenta) = False Then
                            oAsientos.EliminaAsientos(.IDFacturaVenta, 8)
                            GeneraAsientos(.IDFacturaVenta, oAsientos)
                        Else
                            Codigos.Add(.Codigo)
                        End If
                    End If
                End With
            Next

            If Codigos.Count > 0 Then
                RaiseEvent onModificacionFacturasExportadas(Codigos)
            End If

            oVistaFacturas.RowStateFilter = DataViewRowState.Deleted

            ' A new list, so that codes of deleted invoices are reported separately from those of
            ' modified ones.
            Codigos = New ArrayList

            For i = 0 To oVistaFacturas.Count - 1
                ' Applies the same exported check to deleted invoices, reading both the ID and the
                ' Codigo from the Original version.
                If oAsientos.EstanExportados(8, Comun.DameValorSiExiste(oVistaFacturas.Item(i).Row, Facturas_Venta.IDFacturaVentaColumn.ColumnName, DataRowVersion.Original)) = False Then
                    oAsientos.EliminaAsientos(Comun.DameValorSiExiste(oVistaFacturas.Item(i).Row, Facturas_Venta.IDFacturaVentaColumn.ColumnName, DataRowVersion.Original), 8)
                Else
                    Codigos.Add(Comun.DameValorSiExiste(oVistaFacturas.Item(i).Row, Facturas_Venta.CodigoColumn.ColumnName, DataRowVersion.Original))
                End If
            Next

            If Codigos.Count > 0 Then
                RaiseEvent onEliminacionFacturasExportadas(Codigos)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Writes one complete entry for a single invoice: amount lines, optional variation and freight
    ''' lines, one VAT line per tax base with optional surcharge lines, and a closing line on the
    ''' client's account.
    ''' </summary>
    Private Sub GeneraAsientos(ByVal IDFacturaVentas As Integer, ByRef oAsientos As AsientosDS)
        Dim i As Integer
        Dim oFactura As FacturasVentaDS.Facturas_VentaRow
        Dim Cta As String
        Dim Cuentas As Comun.CuentasContables
        Dim lAsi As Integer
        Dim oVista As DataView
        Dim Cta1, Cta2 As String

        Try
            ' The ID must exist in Facturas_Venta, because a typed FindBy returns Nothing
            ' otherwise and the next line fails.
            oFactura = Facturas_Venta.FindByIDFacturaVenta(IDFacturaVentas)
            Cta = ClientesDS.DameCuentaContable(oFactura.ClienteID)
            Cuentas = Comun.DameCuentasContables
            ' Every line below uses the same number lAsi, so they all belong to one entry.
            lAsi = oAsientos.DameProximoNumeroAsiento

            ' A non-negative total uses the Cargo accounts and their DH settings; a negative total
            ' uses the Abono set. The amounts are passed with their sign unchanged.
            If oFactura.TempImporteTotal >= 0 Then
                ' For each configured account, the DH setting picks the amount slot: "Debe" puts
                ' the amount in the first amount argument, and any other value puts it in the
                ' second.
                If Cuentas.TotalFacturaCargoDH = "Debe" Then
                    oAsientos.Nuevo(lAsi, Cuentas.TotalFacturaCargo, String.Empty, oFactura.Fecha, "F: C: ", oFactura.TempImporteNeto, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                Else
                    oAsientos.Nuevo(lAsi, Cuentas.TotalFacturaCargo, String.Empty, oFactura.Fecha, "F: C: ", 0, oFactura.TempImporteNeto, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                End If

                ' A variation line is added only when ImporteVariacionF is non-zero and
                ' VariacionFinancieraID is 1 (DtoPPago accounts) or 2 (RecargoF accounts). Other
                ' IDs add nothing. The amount posted is TempImporteVariacion.
                If oFactura.ImporteVariacionF <> 0 Then
                    If oFactura.VariacionFinancieraID = 1 Then
                        If Cuentas.DtoPPagoCargoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cuentas.DtoPPagoCargo, String.Empty, oFactura.Fecha, "DtoPP F: C: ", oFactura.TempImporteVariacion, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        Else
                            oAsientos.Nuevo(lAsi, Cuentas.DtoPPagoCargo, String.Empty, oFactura.Fecha, "DtoPP F: C: ", 0, oFactura.TempImporteVariacion, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        End If
                    ElseIf oFactura.VariacionFinancieraID = 2 Then
                        If Cuentas.RecargoFCargoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cuentas.RecargoFCargo, String.Empty, oFactura.Fecha, "RecF F: C: ", oFactura.TempImporteVariacion, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        Else
                            oAsientos.Nuevo(lAsi, Cuentas.RecargoFCargo, String.Empty, oFactura.Fecha, "RecF F: C: ", 0, oFactura.TempImporteVariacion, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        End If
                    End If
                End If

                ' The freight line reuses the concept "F: C: ", so ActualizaAsientosNuevos fills
                ' it in the same way as the amount line.
                If oFactura.TempPortes <> 0 Then
                    If Cuentas.PortesCargoDH = "Debe" Then
                        oAsientos.Nuevo(lAsi, Cuentas.PortesCargo, String.Empty, oFactura.Fecha, "F: C: ", oFactura.TempPortes, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                    Else
                        oAsientos.Nuevo(lAsi, Cuentas.PortesCargo, String.Empty, oFactura.Fecha, "F: C: ", 0, oFactura.TempPortes, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                    End If
                End If

                ' Each Bases_Imponibles row of this invoice produces a VAT line. That line passes
                ' the client account Cta as the second account argument, together with the rate,
                ' the base and a final True.
                oVista = New DataView
                oVista.Table = Bases_Imponibles
                oVista.RowFilter = "FacturaVentaID=" & oFactura.IDFacturaVenta

                For i = 0 To oVista.Count - 1
                    Cta1 = Cuentas.IVARepCargo
                    Cta2 = Cuentas.RecargoECargo

                    ' The last two characters of the configured VAT account are replaced by the
                    ' rate as a two-digit integer. For example, "47700000" with IVA 21 gives
                    ' "47700021", and a rate of 4 gives "47700004". An account
                    ' of two characters or fewer is used unchanged.
                    If Cta1.Length > 2 Then Cta1 = Cta1.Substring(0, Cta1.Length - 2) & Convert.ToInt32(CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA).ToString("00")
                    ' Cta2 is built with the same substitution for each tax base, even when the
                    ' row has no surcharge and Cta2 is not used.
                    If Cta2.Length > 2 Then Cta2 = Cta2.Substring(0, Cta2.Length - 2) & Convert.ToInt32(CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA).ToString("00")

                    ' With TieneRecargo, the VAT line carries RecargoEquivalencia and a second
                    ' line posts ImporteRecargo to Cta2 with a rate of 0. Without it, only the VAT
                    ' line is written, with a surcharge of 0.
                    If CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).TieneRecargo = True Then
                        If Cuentas.IVARepCargoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cta1, Cta, oFactura.Fecha, "IVA F: C: ", CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        Else
                            oAsientos.Nuevo(lAsi, Cta1, Cta, oFactura.Fecha, "IVA F: C: ", 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        End If

                        If Cuentas.RecargoECargoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cta2, Cta, oFactura.Fecha, "RecE F: C: ", CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteRecargo, 0, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        Else
                            oAsientos.Nuevo(lAsi, Cta2, Cta, oFactura.Fecha, "RecE F: C: ", 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteRecargo, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        End If
                    Else
                        If Cuentas.IVARepCargoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cta1, Cta, oFactura.Fecha, "IVA F: C: ", CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        Else
                            oAsientos.Nuevo(lAsi, Cta1, Cta, oFactura.Fecha, "IVA F: C: ", 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        End If
                    End If
                Next

                ' The closing line on the client's account always puts TempImporteTotal in the
                ' first amount slot; no DH setting affects it.
                oAsientos.Nuevo(lAsi, Cta, String.Empty, oFactura.Fecha, "F: C: ", oFactura.TempImporteTotal, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
            Else
                ' The Abono branch has the same structure as the Cargo branch but uses the Abono
                ' accounts and their DH settings.
                If Cuentas.TotalFacturaAbonoDH = "Debe" Then
                    oAsientos.Nuevo(lAsi, Cuentas.TotalFacturaAbono, String.Empty, oFactura.Fecha, "F: C: ", oFactura.TempImporteNeto, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                Else
                    oAsientos.Nuevo(lAsi, Cuentas.TotalFacturaAbono, String.Empty, oFactura.Fecha, "F: C: ", 0, oFactura.TempImporteNeto, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                End If

                If oFactura.ImporteVariacionF <> 0 Then
                    If oFactura.VariacionFinancieraID = 1 Then
                        If Cuentas.DtoPPagoAbonoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cuentas.DtoPPagoAbono, String.Empty, oFactura.Fecha, "DtoPP F: C: ", oFactura.TempImporteVariacion, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        Else
                            oAsientos.Nuevo(lAsi, Cuentas.DtoPPagoAbono, String.Empty, oFactura.Fecha, "DtoPP F: C: ", 0, oFactura.TempImporteVariacion, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        End If
                    ElseIf oFactura.VariacionFinancieraID = 2 Then
                        If Cuentas.RecargoFAbonoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cuentas.RecargoFAbono, String.Empty, oFactura.Fecha, "RecF F: C: ", oFactura.TempImporteVariacion, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        Else
                            oAsientos.Nuevo(lAsi, Cuentas.RecargoFAbono, String.Empty, oFactura.Fecha, "RecF F: C: ", 0, oFactura.TempImporteVariacion, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                        End If
                    End If
                End If

                If oFactura.TempPortes <> 0 Then
                    If Cuentas.PortesAbonoDH = "Debe" Then
                        oAsientos.Nuevo(lAsi, Cuentas.PortesAbono, String.Empty, oFactura.Fecha, "F: C: ", oFactura.TempPortes, 0, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                    Else
                        oAsientos.Nuevo(lAsi, Cuentas.PortesAbono, String.Empty, oFactura.Fecha, "F: C: ", 0, oFactura.TempPortes, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
                    End If
                End If

                oVista = New DataView
                oVista.Table = Bases_Imponibles
                oVista.RowFilter = "FacturaVentaID=" & oFactura.IDFacturaVenta

                For i = 0 To oVista.Count - 1
                    Cta1 = Cuentas.IVARepAbono
                    Cta2 = Cuentas.RecargoEAbono

                    ' Applies the same two-digit rate substitution as the Cargo branch, here to
                    ' IVARepAbono and RecargoEAbono.
                    If Cta1.Length > 2 Then Cta1 = Cta1.Substring(0, Cta1.Length - 2) & Convert.ToInt32(CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA).ToString("00")
                    If Cta2.Length > 2 Then Cta2 = Cta2.Substring(0, Cta2.Length - 2) & Convert.ToInt32(CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA).ToString("00")

                    If CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).TieneRecargo = True Then
                        If Cuentas.IVARepAbonoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, CTa1, Cta, oFactura.Fecha, "IVA F: C: ", CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        Else
                            oAsientos.Nuevo(lAsi, Cta1, Cta, oFactura.Fecha, "IVA F: C: ", 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        End If

                        If Cuentas.RecargoEAbonoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cta2, Cta, oFactura.Fecha, "RecE F: C: ", CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteRecargo, 0, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        Else
                            oAsientos.Nuevo(lAsi, Cta2, Cta, oFactura.Fecha, "RecE F: C: ", 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteRecargo, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).RecargoEquivalencia, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        End If
                    Else
                        If Cuentas.IVARepAbonoDH = "Debe" Then
                            oAsientos.Nuevo(lAsi, Cta1, Cta, oFactura.Fecha, "IVA F: C: ", CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        Else
                            oAsientos.Nuevo(lAsi, Cta1, Cta, oFactura.Fecha, "IVA F: C: ", 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).IVA, 0, CType(oVista.Item(i).Row, FacturasVentaDS.Bases_ImponiblesRow).BaseImponible, oFactura.IDFacturaVenta, String.Empty, 8, True)
                        End If
                    End If
                Next

                ' Here the closing client line puts TempImporteTotal in the second amount slot,
                ' the opposite of the Cargo branch.
                oAsientos.Nuevo(lAsi, Cta, String.Empty, oFactura.Fecha, "F: C: ", 0, oFactura.TempImporteTotal, 0, 0, 0, oFactura.IDFacturaVenta, String.Empty, 8, False)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
