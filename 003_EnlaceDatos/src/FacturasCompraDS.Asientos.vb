' Generates the accounting entries (asientos) for purchase invoices from the pending changes in
' this DataSet. It also offers scalar lookups of one invoice field by ID or code, a sum of an
' invoice's tax bases, and a counter that detaches and reattaches the invoice column-changed
' handler. GeneraAsientos(oAsientos) walks the added, modified and deleted invoice rows. For each
' invoice that needs entries it calls the per-invoice overload, which writes every line of one
' entry into the shared AsientosDS. Invoices whose entries are already exported are left
' untouched, and their codes are reported through the onModificacionFacturasExportadas and
' onEliminacionFacturasExportadas events. QuitarEventos and PonerEventos share the iEventos
' counter and must be called in matched pairs.
Partial Public Class FacturasCompraDS
    Inherits DataSet
    Implements IReglas, IMantenimiento

    ''' <summary>
    ''' Reads the supplier ID of one stored invoice with a scalar query. The Integer parameter is
    ''' concatenated, so the SQL always holds a plain number.
    ''' </summary>
    Public Shared Function DameProveedorID(ByVal IDFacturaCompra As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ProveedorID FROM Facturas_Compra WHERE IDFacturaCompra=" & IDFacturaCompra, Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' Reads the stored invoice date with the same scalar-query pattern, asking for a date-typed
    ''' value.
    ''' </summary>
    Public Shared Function DameFecha(ByVal IDFacturaCompra As Integer) As Date
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Fecha FROM Facturas_Compra WHERE IDFacturaCompra=" & IDFacturaCompra, Comun.TipoValor.Fecha)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameIDFacturaCompra(ByVal Codigo As String) As Integer
        Try
            ' Single quotes in the code are doubled so it fits inside the quoted SQL literal. For
            ' example, the code A'1 is sent as 'A''1'.
            Return Comun.ConsultaDevuelveValor("SELECT IDFacturaCompra FROM Facturas_Compra WHERE Codigo='" & Replace(Codigo, "'", "''") & "'", Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' Handles the three kinds of pending invoice change in order (added, modified, deleted),
    ''' reusing one DataView and switching only its RowStateFilter. oAsientos receives every new
    ''' line and deletion, so the caller persists it afterwards.
    ''' </summary>
    Private Sub GeneraAsientos(ByRef oAsientos As AsientosDS)
        Dim i As Integer

        Try
            ' Loads the stored entries of this document type for the invoice IDs the dataset holds
            ' or has deleted. This happens before any export check or deletion below, which all
            ' work on this same AsientosDS.
            oAsientos.CargarDocumento(Documentos.tdFacturaCompra, Me.DameIDsCargadosYEliminados)

            'Miramos las añadidas
            'Miramos las modificadas que han cambiado el total, en estas miramos si estab exportadas.
            'Sino se eliminan los asientos y se vuelven a crear

            Dim dw As DataView = New DataView
            dw.Table = Me.Facturas_Compra

            ' Every newly added invoice gets a fresh entry, built from the current version of its
            ' row.
            dw.RowStateFilter = DataViewRowState.Added
            For i = 0 To dw.Count - 1
                GeneraAsientos(dw(i)(Facturas_Compra.IDFacturaCompraColumn.ColumnName), oAsientos)
            Next

            ' Among edited invoices, only a change to TempImporteTotal or ProveedorID leads to
            ' regeneration. Edits to any other field leave the existing entries as they are.
            dw.RowStateFilter = DataViewRowState.ModifiedCurrent
            Dim aCodFacturas As ArrayList = New ArrayList
            For i = 0 To dw.Count - 1
                With CType(dw(i).Row, Facturas_CompraRow)
                    If Comun.HaCambiadoCampo(dw(i).Row, Facturas_Compra.TempImporteTotalColumn.ColumnName) Or Comun.HaCambiadoCampo(dw(i).Row, Facturas_Compra.ProveedorIDColumn.ColumnName) Then
                        ' Unexported entries are deleted before regenerating, so the invoice does
                        ' not end up with two sets of lines. Exported ones are never rewritten
                        ' here; only the invoice code is collected.
                        If Not oAsientos.EstanExportados(Documentos.tdFacturaCompra, .IDFacturaCompra) Then
                            oAsientos.EliminaAsientos(.IDFacturaCompra, Documentos.tdFacturaCompra)
                            GeneraAsientos(.IDFacturaCompra, oAsientos)
                        Else
                            aCodFacturas.Add(.Codigo)
                        End If
                    End If
                End With
            Next

            ' Raised once with all collected codes, and only when at least one edited invoice was
            ' already exported.
            If aCodFacturas.Count > 0 Then RaiseEvent onModificacionFacturasExportadas(aCodFacturas)

            ' Deleted rows expose only their Original version, because reading the current version
            ' of a deleted DataRow throws. That is why the ID and code below are read with
            ' DataRowVersion.Original.
            dw.RowStateFilter = DataViewRowState.Deleted
            Dim aEliminados As ArrayList = New ArrayList
            For i = 0 To dw.Count - 1
                If Not oAsientos.EstanExportados(Documentos.tdFacturaCompra, Comun.DameValorSiExiste(dw(i).Row, Facturas_Compra.IDFacturaCompraColumn.ColumnName, DataRowVersion.Original)) Then
                    oAsientos.EliminaAsientos(Comun.DameValorSiExiste(dw(i).Row, Facturas_Compra.IDFacturaCompraColumn.ColumnName, DataRowVersion.Original), Documentos.tdFacturaCompra)
                Else
                    ' A deleted invoice whose entries were exported keeps them, and its original
                    ' code is reported instead.
                    aEliminados.Add(Comun.DameValorSiExiste(dw(i).Row, Facturas_Compra.CodigoColumn.ColumnName, DataRowVersion.Original))
                End If
            Next

            If aEliminados.Count > 0 Then RaiseEvent onEliminacionFacturasExportadas(aEliminados)

        Catch ex As Exception
            Throw ex

        End Try
    End Sub

    ''' <summary>
    ''' Builds one entry for the invoice: all lines share the single number taken from
    ''' DameProximoNumeroAsiento. A TempImporteTotal of zero or more follows the charge (Cargo)
    ''' accounts, a negative total the credit-note (Abono) accounts. After the expense, variation,
    ''' freight, tax and retention lines, a closing line posts TempImporteTotal to the supplier
    ''' account. That line goes to credit for a charge and to debit for a credit note.
    ''' </summary>
    Private Sub GeneraAsientos(ByVal IDFacturaCompras As Integer, ByRef oAsientos As AsientosDS)
        Try
            ' An ID missing from Facturas_Compra makes FindByIDFacturaCompra return Nothing, so
            ' the first member access inside the With block throws.
            With Facturas_Compra.FindByIDFacturaCompra(IDFacturaCompras)
                ' The supplier's account is the counter account on the tax and retention lines and
                ' the account of the closing line.
                Dim CuentaProveedor As String = ProveedoresDS.DameCuentaContable(.ProveedorID)
                Dim cr As Comun.CuentasContables = Comun.DameCuentasContables
                Dim i As Integer
                Dim j As Integer

                ' One number is reserved up front so every line of this invoice lands in the same
                ' entry.
                Dim lAsiento As Integer = oAsientos.DameProximoNumeroAsiento


                'Asiento con la contrapartida al proveedor
                '*****************************************

                If .TempImporteTotal >= 0 Then

                    'Debe
                    If cr.TotalFacturaCompraCargoDH = "Debe" Then
                        ' The side is chosen by an exact, case-sensitive comparison with "Debe":
                        ' the amount goes in the debit argument, and any other configured value,
                        ' including empty, sends it to credit. Every line below follows this rule
                        ' with its own DH setting.
                        oAsientos.Nuevo(lAsiento, cr.TotalFacturaCompraCargo, String.Empty, .Fecha, "F: P: ", .TempImporteNeto, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        'Haber
                    Else
                        oAsientos.Nuevo(lAsiento, cr.TotalFacturaCompraCargo, String.Empty, .Fecha, "F: P: ", 0, .TempImporteNeto, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                    End If

                    'Variacion
                    If .ImporteVariacionF <> 0 Then
                        ' The guard tests ImporteVariacionF but posts TempImporteVariacion. ID 1
                        ' posts to the prompt-payment discount account and ID 2 to the financial
                        ' surcharge account. Any other ID with a nonzero variation posts no line.
                        If .VariacionFinancieraID = 1 Then 'Descuento
                            'Debe
                            If cr.DtoPPagoCompraCargoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, cr.DtoPPagoCompraCargo, String.Empty, .Fecha, "DtoPP F: P: ", .TempImporteVariacion, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                                'Haber
                            Else
                                oAsientos.Nuevo(lAsiento, cr.DtoPPagoCompraCargo, String.Empty, .Fecha, "DtoPP F: P: ", 0, .TempImporteVariacion, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                            End If

                        ElseIf .VariacionFinancieraID = 2 Then 'Recargo
                            'Debe
                            If cr.RecargoFCompraCargoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, cr.RecargoFCompraCargo, String.Empty, .Fecha, "RecF F: P: ", .TempImporteVariacion, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                                'Haber
                            Else
                                oAsientos.Nuevo(lAsiento, cr.RecargoFCompraCargo, String.Empty, .Fecha, "RecF F: P: ", 0, .TempImporteVariacion, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                            End If

                        End If
                    End If


                    ' Freight gets a line only when TempPortes is nonzero, in either sign.
                    If .TempPortes <> 0 Then
                        'Debe
                        If cr.PortesCompraCargoDH = "Debe" Then
                            oAsientos.Nuevo(lAsiento, cr.PortesCompraCargo, String.Empty, .Fecha, "F: P: ", .TempPortes, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                            'Haber
                        Else
                            oAsientos.Nuevo(lAsiento, cr.PortesCompraCargo, String.Empty, .Fecha, "F: P: ", 0, .TempPortes, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        End If
                    End If


                    'Staff
                    '*****
                    Dim sSopIVACargo As String
                    Dim sSopIVACargoRE As String
                    Dim dwBases As DataView = New DataView
                    dwBases.Table = Me.Bases_Imponibles
                    ' The DataView's default row state keeps current rows only, so tax bases
                    ' deleted but not yet saved produce no line. Each remaining base row of this
                    ' invoice yields its own tax lines.
                    dwBases.RowFilter = "FacturaCompraID=" & .IDFacturaCompra

                    'Web para evitar doble IVA
                    For j = 0 To dwBases.Count - 1

                        ' Both accounts are reset from the configuration on every pass. Otherwise
                        ' the suffixing below would start from the previous base's rate-adjusted
                        ' code.
                        sSopIVACargo = cr.IVASopCompraCargo
                        sSopIVACargoRE = cr.RecargoECompraCargo

                        ' Replaces the last two characters of the account code with the VAT rate
                        ' as an integer, giving one account per rate: "47200000" with IVA 10
                        ' becomes "47200010". A rate under 10 is padded to two digits, so IVA 4
                        ' gives "47200004". Convert.ToInt32 rounds fractional rates to even,
                        ' so 10.5 gives 10. Codes of two characters or fewer are used unchanged.
                        If sSopIVACargo.Length > 2 Then sSopIVACargo = sSopIVACargo.Substring(0, sSopIVACargo.Length - 2) & System.Convert.ToInt32(CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA).ToString("00")
                        If sSopIVACargoRE.Length > 2 Then sSopIVACargoRE = sSopIVACargoRE.Substring(0, sSopIVACargoRE.Length - 2) & System.Convert.ToInt32(CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA).ToString("00")

                        ' A base with equivalence surcharge produces two lines: an IVA line
                        ' carrying rate, surcharge rate and base, and a surcharge line for
                        ' ImporteRecargo. A base without it produces one IVA line with a surcharge
                        ' rate of 0. Tax lines pass True as the last argument, and all other lines
                        ' pass False.
                        If CType(dwBases.Item(j).Row, Bases_ImponiblesRow).TieneRecargo Then
                            If cr.IVASopCompraCargoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, sSopIVACargo, CuentaProveedor, .Fecha, "IVA F: P: ", CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            Else
                                oAsientos.Nuevo(lAsiento, sSopIVACargo, CuentaProveedor, .Fecha, "IVA F: P: ", 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            End If

                            If cr.RecargoECompraCargoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, sSopIVACargoRE, CuentaProveedor, .Fecha, "RecE F: P: ", CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteRecargo, 0, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            Else
                                oAsientos.Nuevo(lAsiento, sSopIVACargoRE, CuentaProveedor, .Fecha, "RecE F: P: ", 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteRecargo, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            End If
                        Else
                            If cr.IVASopCompraCargoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, sSopIVACargo, CuentaProveedor, .Fecha, "IVA F: P: ", CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            Else
                                oAsientos.Nuevo(lAsiento, sSopIVACargo, CuentaProveedor, .Fecha, "IVA F: P: ", 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            End If
                        End If
                    Next

                    ' A retention line is written only when TempCuota is nonzero. It carries the
                    ' retention rate and BaseRetencion against the supplier account.
                    If .TempCuota <> 0 Then
                        If cr.RetencionCompraCargoDH = "Debe" Then
                            oAsientos.Nuevo(lAsiento, cr.RetencionCompraCargo, CuentaProveedor, .Fecha, "Ret F: P: ", .TempCuota, 0, .Retencion, 0, .BaseRetencion, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        Else
                            oAsientos.Nuevo(lAsiento, cr.RetencionCompraCargo, CuentaProveedor, .Fecha, "Ret: ", 0, .TempCuota, .Retencion, 0, .BaseRetencion, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        End If
                    End If

                    'Contrapartida Proveedor
                    oAsientos.Nuevo(lAsiento, CuentaProveedor, String.Empty, .Fecha, "F: P: ", 0, .TempImporteTotal, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)

                Else
                    ' Se trata de un Abono

                    'Debe
                    If cr.TotalFacturaCompraAbonoDH = "Debe" Then
                        ' A credit note mirrors the charge branch step by step but reads the Abono
                        ' accounts and their DH settings.
                        oAsientos.Nuevo(lAsiento, cr.TotalFacturaCompraAbono, String.Empty, .Fecha, "F: P: ", .TempImporteNeto, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        'Haber
                    Else
                        oAsientos.Nuevo(lAsiento, cr.TotalFacturaCompraAbono, String.Empty, .Fecha, "F: P: ", 0, .TempImporteNeto, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                    End If


                    'Variacion
                    If .ImporteVariacionF <> 0 Then
                        ' Same variation rule as for charges: ID 1 is the discount, ID 2 the
                        ' surcharge, and any other ID posts nothing.
                        If .VariacionFinancieraID = 1 Then 'Descuento
                            'Debe
                            If cr.DtoPPagoCompraAbonoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, cr.DtoPPagoCompraAbono, String.Empty, .Fecha, "DtoPP F: P: ", .TempImporteVariacion, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                                'Haber
                            Else
                                oAsientos.Nuevo(lAsiento, cr.DtoPPagoCompraAbono, String.Empty, .Fecha, "DtoPP F: P: ", 0, .TempImporteVariacion, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                            End If

                        ElseIf .VariacionFinancieraID = 2 Then 'Recargo
                            'Debe
                            If cr.RecargoFCompraAbonoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, cr.RecargoFCompraAbono, String.Empty, .Fecha, "RecF F: P: ", .TempImporteVariacion, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                                'Haber
                            Else
                                oAsientos.Nuevo(lAsiento, cr.RecargoFCompraAbono, String.Empty, .Fecha, "RecF F: P: ", 0, .TempImporteVariacion, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                            End If

                        End If
                    End If

                    ' Credit-note freight is posted only when TempPortes is nonzero.
                    If .TempPortes <> 0 Then
                        'Debe
                        If cr.PortesCompraAbonoDH = "Debe" Then
                            oAsientos.Nuevo(lAsiento, cr.PortesCompraAbono, String.Empty, .Fecha, "F: P: ", .TempPortes, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                            'Haber
                        Else
                            oAsientos.Nuevo(lAsiento, cr.PortesCompraAbono, String.Empty, .Fecha, "F: P: ", 0, .TempPortes, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        End If
                    End If


                    'Staff
                    '*****
                    Dim sSopIVAAbono As String
                    Dim sSopIVAAbonoRE As String
                    Dim dwBases As DataView = New DataView
                    dwBases.Table = Me.Bases_Imponibles
                    dwBases.RowFilter = "FacturaCompraID=" & .IDFacturaCompra
                    ' One pass per current tax base row of the invoice. The accounts are reset
                    ' each time for the same reason as in the charge branch.
                    For j = 0 To dwBases.Count - 1
                        sSopIVAAbono = cr.IVASopCompraAbono
                        sSopIVAAbonoRE = cr.RecargoECompraAbono
                        ' The Abono IVA and surcharge accounts get the same two-digit rate suffix
                        ' as the charge accounts.
                        If sSopIVAAbono.Length > 2 Then sSopIVAAbono = sSopIVAAbono.Substring(0, sSopIVAAbono.Length - 2) & System.Convert.ToInt32(CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA).ToString("00")
                        If sSopIVAAbonoRE.Length > 2 Then sSopIVAAbonoRE = sSopIVAAbonoRE.Substring(0, sSopIVAAbonoRE.Length - 2) & System.Convert.ToInt32(CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA).ToString("00")


                        ' With surcharge there are two lines (IVA and RE), without it one IVA line
                        ' with a surcharge rate of 0.
                        If CType(dwBases.Item(j).Row, Bases_ImponiblesRow).TieneRecargo Then
                            If cr.IVASopCompraAbonoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, sSopIVAAbono, CuentaProveedor, .Fecha, "IVA F: P: ", CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            Else
                                oAsientos.Nuevo(lAsiento, sSopIVAAbono, CuentaProveedor, .Fecha, "IVA F: P: ", 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            End If

                            If cr.RecargoECompraAbonoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, sSopIVAAbonoRE, CuentaProveedor, .Fecha, "RecE F: P: ", CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteRecargo, 0, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            Else
                                oAsientos.Nuevo(lAsiento, sSopIVAAbonoRE, CuentaProveedor, .Fecha, "RecE F: P: ", 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteRecargo, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).RecargoEquivalencia, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            End If
                        Else
                            If cr.IVASopCompraAbonoDH = "Debe" Then
                                oAsientos.Nuevo(lAsiento, sSopIVAAbono, CuentaProveedor, .Fecha, "IVA F: P: ", CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            Else
                                oAsientos.Nuevo(lAsiento, sSopIVAAbono, CuentaProveedor, .Fecha, "IVA F: P: ", 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).ImporteIVA, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).IVA, 0, CType(dwBases.Item(j).Row, Bases_ImponiblesRow).BaseImponible, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, True)
                            End If
                        End If

                    Next

                    ' The credit-note retention line appears only for a nonzero TempCuota.
                    If .TempCuota <> 0 Then
                        If cr.RetencionCompraAbonoDH = "Debe" Then
                            oAsientos.Nuevo(lAsiento, cr.RetencionCompraAbono, CuentaProveedor, .Fecha, "Ret: ", .TempCuota, 0, .Retencion, 0, .BaseRetencion, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        Else
                            oAsientos.Nuevo(lAsiento, cr.RetencionCompraAbono, CuentaProveedor, .Fecha, "Ret: ", 0, .TempCuota, .Retencion, 0, .BaseRetencion, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)
                        End If
                    End If


                    'Contrapartida Proveedor
                    oAsientos.Nuevo(lAsiento, CuentaProveedor, String.Empty, .Fecha, "F: P: ", .TempImporteTotal, 0, 0, 0, 0, .IDFacturaCompra, String.Empty, Documentos.tdFacturaCompra, False)

                End If

            End With

        Catch ex As Exception
            Throw ex

        End Try
    End Sub

#Region " Eventos "

    ''' <summary>
    ''' Calls can nest: iEventos counts them, and only the first call detaches the handler. For
    ''' example, two calls raise the counter to 2 but remove the handler once. Each call must later
    ''' be matched by one PonerEventos.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler Me._Facturas.ColumnChanged, AddressOf _Facturas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only the call that brings iEventos back to 0 reattaches the handler. Continuing the example,
    ''' the first PonerEventos leaves 1 and does nothing, and the second reaches 0 and reattaches.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler Me._Facturas.ColumnChanged, AddressOf Me._Facturas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Adds base, IVA amount and surcharge amount over the invoice's current tax base rows. For
    ''' example, bases of 100 + 21 + 5.2 and 50 + 5 + 0 give 181.2. An invoice with no base rows
    ''' gives 0.
    ''' </summary>
    Private Function DameSumaBasesImponibles(ByVal IDFactura As Integer) As Decimal
        Try
            Dim i As Integer
            Dim dvBases As DataView
            Dim dImporteTotalBases As Decimal = 0

            dvBases = New DataView
            dvBases.Table = Me.Bases_Imponibles
            ' Filtering by the Integer ID gives a plain numeric comparison in the RowFilter
            ' expression.
            dvBases.RowFilter = "FacturaCompraID=" & IDFactura

            For i = 0 To dvBases.Count - 1
                With CType(dvBases(i).Row, EnlaceDatos.FacturasCompraDS.Bases_ImponiblesRow)
                    dImporteTotalBases += .BaseImponible
                    dImporteTotalBases += .ImporteIVA
                    dImporteTotalBases += .ImporteRecargo
                End With
            Next

            Return dImporteTotalBases

        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
