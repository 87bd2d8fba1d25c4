Partial Public Class TraspasoSolriRenDS
    Inherits DataSet

#Region " Traspaso "

    ''' <summary>
    ''' Runs every stage in sequence, with no parameters and no return value; callers learn of
    ''' progress through the events only. The destination datasets created in one stage (oSectores,
    ''' oZonaventas, oAgentes, oFormasPago, oFormasTarifas, oProveedores, oFamilias, oArticulos,
    ''' oTarifas) are local variables that later stages read through DataViews and Select calls. A
    ''' stage therefore cannot be moved out or reordered without passing them along. Those lookups
    ''' read the in-memory tables, so they also see rows added earlier in this run.
    ''' </summary>
    Public Sub Traspaso()

        ' An exception in any stage leaves the method through the Catch at the end, so no later
        ' row or stage runs; nothing in this method undoes rows that earlier stages added or
        ' saved.
        Try

            ' Running position shared by the two loops of a conditions stage, so the progress
            ' events count offers and conditions as one sequence; it is reset to zero at the start
            ' of each conditions stage.
            Dim intCont As Integer
            Dim i As Integer
            Dim IDSector As Integer
            Dim dtvClientes As DataView
            Dim dtvFormaPago As DataView
            Dim dtvAgentes As DataView
            Dim IDFormaPago As Integer
            Dim dtvSectores As DataView
            Dim dtvZonaventas As DataView
            Dim IDAgente As Integer
            Dim IDZonaventas As Integer
            Dim IDFormaTarifa As Integer
            Dim NuevoIDCliente As Integer
            Dim dtvSubFamilias As DataView
            Dim arrArticulos() As ArticulosDS.ArticulosRow
            Dim arrCodigoBarras() As DataRow
            Dim dtvClientesTarifas As DataView
            Dim NuevoIDClienteDireccionEnvio As Integer
            Dim arrCli_Dir() As DataRow
            Dim IDFamilia As Integer
            ' This system's family and subfamily IDs, resolved by the helper functions for the
            ' conditions stages; -1 means that level is not written on the tariff.
            Dim NuevoIDFamilia, NuevoIDSubFamilia As Integer
            Dim IDSubFamilia As Integer
            Dim IDArticulo As Integer
            ' IVA ID for the article being created; reset to -1 per article and replaced by 1 when
            ' the source IVA is not found.
            Dim intIVA As Integer

            '---------------------------------
            ' Ahora pasamos a traspasar Data 
            '---------------------------------

            Dim cont As Integer

            ' ID of the article row just created in the articles stage, reused in the conditions
            ' stages for the resolved article ID, which is -1 when unresolved.
            Dim NuevoIDArticulo As Integer

            ' Reused across stages: the new supplier row ID in the suppliers stage, the article's
            ' default supplier (or -1) in the articles stage, and the resolved supplier in the
            ' supplier conditions stage.
            Dim NuevoIDProveedor As Integer

            ' Holds the ID of every tariff row created, whatever its kind: sale price, purchase
            ' price, customer condition or supplier condition.
            Dim NuevoIDTarifaVenta As Integer

            ' Location texts for the stock insert; set to an empty string when the source column
            ' is null, so the insert gets a string either way.
            Dim strUbicacion1 As String
            Dim strUbicacion2 As String
            Dim strUbicacion3 As String
            Dim strUbicacion4 As String

            Dim x As Integer
            Dim arrCliDirEnvio() As DataRow

            ' Lot text for the stock insert, empty when the source lot is null.
            Dim strLote As String

#Region " Traspaso Sectores "

            ' Builds the agent key text for both the agents stage and the customer agent lookup;
            ' it is emptied with Remove before each build, so no text from a previous row is left
            ' in it.
            Dim sbNombreClave As New System.Text.StringBuilder

            ' Each stage is bracketed by events: an Inicio event, a MasUno event per source row
            ' with its 1-based position and the row total, and a Fin event raised after the loop
            ' and before the stage's save call, where the stage has one.
            RaiseEvent onSectoresInicio()


            ' Loads the existing sectors so the new ones join the same table, which the customer
            ' and supplier stages later search by description through dtvSectores.
            Dim oSectores As New SectoresDS
            oSectores.Cargar()

            'Traspasamos el origen de datos de Sectores en solriRen temporal
            Me.taSectorActividad.Fill(Me.tSectorActividad)

            For i = 0 To tSectorActividad.Count - 1

                RaiseEvent onSectoresMasUno(i + 1, tSectorActividad.Count)
                'Cargamos sectores de solriRen temporal

                If Not tSectorActividad(i).IsDescripcionNull AndAlso _
                    Not SectoresDS.ExisteSector(tSectorActividad(i).Descripcion) Then

                    ' Sectors with a null description, or whose description ExisteSector reports,
                    ' are skipped. Nuevo returns the new row's ID, and the row is found again by
                    ' that ID to set its description; nothing else of the source sector is copied.
                    IDSector = oSectores.Nuevo
                    oSectores.Sectores.FindByIDSector(IDSector).Descripcion = tSectorActividad(i).Descripcion
                End If
            Next
            RaiseEvent onSectoresFin()
            ' Saved once, after the loop, for all new sectors.
            oSectores.ActualizarMantenimiento()

#End Region

#Region " Traspaso Zona de ventas "

            RaiseEvent onZonaVentasInicio()

            ' Same pattern as sectors: existing zones are loaded, and this table later serves the
            ' customer zone lookup through dtvZonaventas.
            Dim oZonaventas As New ZonaVentasDS
            oZonaventas.Cargar()

            'Traspasamos el origen de datos de Zona de ventas en solriRen temporal
            Me.taZonaVentas.Fill(Me.tZonaVentas)

            For i = 0 To tZonaVentas.Count - 1

                RaiseEvent onZonaVentasMasUno(i + 1, tZonaVentas.Count)
                'Cargamos zonas de venta de solriRen temporal

                If Not tZonaVentas(i).IsDescripcionNull AndAlso _
                    Not ZonaVentasDS.ExisteZonaVentas(tZonaVentas(i).Descripcion) Then

                    ' Only the description is copied; null descriptions and descriptions that
                    ' ExisteZonaVentas reports are skipped.
                    IDZonaventas = oZonaventas.Nuevo
                    oZonaventas.Zonas_Venta.FindByIDZonaVenta(IDZonaventas).Descripcion = tZonaVentas(i).Descripcion
                End If
            Next
            RaiseEvent onZonaVentasFin()
            oZonaventas.ActualizarMantenimiento()

#End Region

#Region " Traspaso Agentes "

            RaiseEvent onAgentesInicio()

            ' Loaded so that the customer stage can find agents, new and existing, by description
            ' through dtvAgentes.
            Dim oAgentes As New AgentesDS
            oAgentes.Cargar()

            'Traspasamos el origen de datos de Agentes en solriRen temporal
            Me.tatAgentes.Fill(Me.tAgentes)

            For i = 0 To tAgentes.Count - 1

                RaiseEvent onAgentesMasUno(i + 1, tAgentes.Count)

                'Cargamos agentes de solriRen temporal

                sbNombreClave.Remove(0, sbNombreClave.Length)

                ' The key is the trimmed first and second surnames joined with no space between
                ' them, then ", " and the trimmed first name. For example, Apellido1 " Alfa",
                ' Apellido2 "Beta " and Nombre "Gamma" give "AlfaBeta, Gamma".
                If Not tAgentes(i).IsApellido1Null Then sbNombreClave.Append(Trim(tAgentes(i).Apellido1))
                If Not tAgentes(i).IsApellido2Null Then sbNombreClave.Append(Trim(tAgentes(i).Apellido2))

                ' The comma goes in only after some surname text, so a row with only Nombre
                ' "Gamma" gives "Gamma"; a row with every part null gives an empty key, which
                ' still goes to ExisteAgente.
                If sbNombreClave.ToString <> String.Empty Then
                    sbNombreClave.Append(", ")
                End If

                If Not tAgentes(i).IsNombreNull Then sbNombreClave.Append(Trim(tAgentes(i).Nombre))

                ' The customer stage rebuilds this key the same way to find the agent by
                ' Descripcion, so both builds must change together or customers lose their agent.
                If Not AgentesDS.ExisteAgente(sbNombreClave.ToString) Then

                    IDAgente = oAgentes.Nuevo
                    ' Only the key text is stored, as the agent's description.
                    oAgentes.Agentes.FindByIDAgente(IDAgente).Descripcion = sbNombreClave.ToString
                End If
            Next

            RaiseEvent onAgentesFin()
            oAgentes.ActualizarMantenimiento()
#End Region

#Region " Traspaso Formas de Pago "

            RaiseEvent onFormasPagoInicio()

            ' Loaded so the customer and supplier stages can find payment methods by description
            ' and type through dtvFormaPago.
            Dim oFormasPago As New FormasPagoDS
            oFormasPago.Cargar(False)

            'Traspasamos las formas de pago
            Me.tatFormasPago.Fill(Me.tFormasPago)

            For i = 0 To tFormasPago.Count - 1

                RaiseEvent onFormasPagoMasUno(i + 1, tFormasPago.Count)

                'Cargamos formas de pago de solriRen temporal
                If tFormasPago(i).IsDescripcionNull OrElse _
                    Not FormasPagoDS.ExisteFormaPago(tFormasPago(i).Descripcion, _
                                                  IIf((tFormasPago(i).TipoEfectoID <= 5) Or _
                                                      (tFormasPago(i).TipoEfectoID = 11) Or _
                                                      (tFormasPago(i).TipoEfectoID = 12), 1, 2)) Then

                    ' A row is added when its description is null, or when ExisteFormaPago finds
                    ' no method with that description and kind. The kind passed is 1 for source
                    ' TipoEfectoID up to 5, or 11 or 12, and 2 otherwise: TipoEfectoID 7 is
                    ' checked as kind 2 and 11 as kind 1. A null description always leads to an
                    ' insert, unlike sectors and zones, where it is skipped.
                    IDFormaPago = oFormasPago.Nuevo

                    ' Each source column is copied only when not null, so null columns keep
                    ' whatever value the new row already had.
                    With oFormasPago.Formas_Pago.FindByIDFormaPago(IDFormaPago)
                        If Not tFormasPago(i).IsACarteraNull Then .ACartera = tFormasPago(i).ACartera

                        If Not tFormasPago(i).IsDescripcionNull Then .Descripcion = tFormasPago(i).Descripcion

                        If Not tFormasPago(i).IsDiasEntreVtoNull Then .DiasEntreVto = tFormasPago(i).DiasEntreVto

                        If Not tFormasPago(i).IsDiasPrimerVtoNull Then .DiasPrimerVto = tFormasPago(i).DiasPrimerVto

                        ' A non-zero prompt payment discount becomes a percentage financial
                        ' variation of kind 1, with DtoPP as the amount.
                        If Not tFormasPago(i).IsDtoPPNull AndAlso tFormasPago(i).DtoPP <> 0 Then
                            'Traemos el descuento de pronto pago
                            .VariacionFinancieraID = 1
                            .PorcVariacionF = True
                            .ImporteVariacionF = tFormasPago(i).DtoPP
                        End If

                        ' A non-zero surcharge becomes a percentage variation of kind 2. It is
                        ' written after the discount, so when both are non-zero the surcharge
                        ' replaces it: DtoPP 2 and Recargo 3 end as kind 2 with amount 3.
                        If Not tFormasPago(i).IsRecargoNull AndAlso tFormasPago(i).Recargo <> 0 Then
                            'Traemos el recargo de gestion
                            .VariacionFinancieraID = 2
                            .PorcVariacionF = True
                            .ImporteVariacionF = tFormasPago(i).Recargo
                        End If

                        ' NumeroGiros becomes the number of effects and, below, Porcentaje the
                        ' first due date's percentage.
                        If Not tFormasPago(i).IsNumeroGirosNull Then .NumeroEfectos = tFormasPago(i).NumeroGiros

                        If Not tFormasPago(i).IsPorcentajeNull Then .Porcentaje1Vto = tFormasPago(i).Porcentaje


                        ' Source types 1 to 5 map to TipoEfectoID 1, and 6 to 10 map to
                        ' TipoEfectoID 2. Within each group the position picks the form: giros,
                        ' remesas, pagares, certificas, then Giros for 5 and Reposiciones for 10.
                        ' Type 11 maps to 1 with Giros. Any other value, 12 included, leaves both
                        ' fields as the new row had them.
                        Select Case tFormasPago(i).TipoEfectoID
                            Case 1 'Giros
                                .TipoEfectoID = 1
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Giros

                            Case 2 'Remesas
                                .TipoEfectoID = 1
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Remesas

                            Case 3 'Pagarés
                                .TipoEfectoID = 1
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Pagares

                            Case 4 'Certificados
                                .TipoEfectoID = 1
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Certificas

                            Case 5 'Otros
                                .TipoEfectoID = 1
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Giros

                            Case 6 'Giros
                                .TipoEfectoID = 2
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Giros

                            Case 7 'Remesas
                                .TipoEfectoID = 2
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Remesas

                            Case 8 'Pagarés
                                .TipoEfectoID = 2
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Pagares

                            Case 9 'Certificados
                                .TipoEfectoID = 2
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Certificas

                            Case 10 'Otros
                                .TipoEfectoID = 2
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Reposiciones
                            Case 11
                                .TipoEfectoID = 1
                                .FormaEfectoID = FormasPagoDS.EnumFormasPagoEfectos.Giros
                        End Select
                    End With
                End If

            Next

            RaiseEvent onFormasPagoFin()

            ' One save for all new payment methods; the customer and supplier stages read
            ' oFormasPago.Formas_Pago after this.
            oFormasPago.Actualizar()

#End Region

#Region " Traspaso formas de Tarifas de clientes "

            RaiseEvent onFormasTarifasInicio()

            ' Loaded so new forms join the existing ones; dtvFormasTarifas over this table serves
            ' this stage and the sale and purchase price stages.
            Dim oFormasTarifas As New FormasTarifasDS
            oFormasTarifas.Cargar()

            'Traspasamos las Formas de tarifas
            Me.tatTarifas.Fill(Me.tTarifas)

            Dim dtvFormasTarifas As New DataView()
            dtvFormasTarifas.Table = oFormasTarifas.Formas_Tarifas

            For i = 0 To tTarifas.Count - 1

                RaiseEvent onFormasTarifasMasUno(i + 1, tTarifas.Count)

                'Cargamos formas de Tarifas de cliente de solriRen temporal

                If Trim(tTarifas(i).Descripcion) <> String.Empty Then

                    ' Source rows whose trimmed description is empty are skipped. The filter
                    ' searches the in-memory table, including rows added earlier in this loop, so
                    ' a description repeated in the source gives one form. Single quotes are
                    ' doubled for the filter syntax: Cliente's is searched as 'Cliente''s'.
                    ' TipoTarifaID is not part of the filter, so a form of any type with the same
                    ' description prevents the new one.
                    dtvFormasTarifas.RowFilter = "Descripcion='" & Trim(tTarifas(i).Descripcion).Replace("'", "''") & "'"

                    If dtvFormasTarifas.Count = 0 Then

                        Dim lngNuevoTarifa As Integer

                        ' New forms are created as sale tariffs with the trimmed description; the
                        ' customer stage later finds them through DameIDFormaTarifa.
                        lngNuevoTarifa = oFormasTarifas.Nuevo(FormasTarifasDS.TiposTarifa.Venta)
                        oFormasTarifas.Formas_Tarifas.FindByIDFormaTarifa(lngNuevoTarifa).Descripcion = Trim(tTarifas(i).Descripcion)

                    End If
                End If
            Next

            RaiseEvent onFormasTarifasFin()
            oFormasTarifas.ActualizarMantenimiento()
#End Region

#Region " Traspaso Clientes "

            RaiseEvent onClientesInicio()

            Dim oClientes As New ClientesDS


            ' DataViews built before the fills below still follow their tables, so filling
            ' tClientesAux and tClientesTarifas afterwards is enough. The views over destination
            ' tables see the sectors, zones, agents and payment methods loaded or added by the
            ' earlier stages.
            dtvClientes = New DataView
            dtvClientes.Table = Me.tClientesAux

            dtvFormaPago = New DataView
            dtvFormaPago.Table = oFormasPago.Formas_Pago

            dtvAgentes = New DataView
            dtvAgentes.Table = oAgentes.Agentes


            dtvSectores = New DataView
            dtvSectores.Table = oSectores.Sectores


            dtvClientesTarifas = New DataView
            dtvClientesTarifas.Table = Me.tClientesTarifas

            dtvZonaventas = New DataView
            dtvZonaventas.Table = oZonaventas.Zonas_Venta

            'Traspasamos el origen de datos de clientes en solriRen temporal
            Me.tatClientes.Fill(Me.tClientes)

            ' Auxiliary customer data, customer tariffs and shipping addresses are filled into
            ' this dataset and then read per customer by source ClienteID.
            Me.tatClientesAux.Fill(Me.tClientesAux)
            Me.taClientesTarifas.Fill(Me.tClientesTarifas)
            Me.tatCliDirEnvio.Fill(Me.tCliDirEnvio)

            ' A source customer is added only when ExisteCliente does not report its trimmed
            ' RazonSocial; an existing customer is skipped whole, shipping addresses included.
            For i = 0 To tClientes.Count - 1


                RaiseEvent onClientesMasUno(i + 1, tClientes.Count)

                'Cargamos clientes de solriRen temporal

                If Not ClientesDS.ExisteCliente(Trim(tClientes(i).RazonSocial)) Then


                    ' -1 marks a lookup with no result; resetting here keeps the previous
                    ' customer's IDs from being written to this one.
                    IDFormaPago = -1
                    IDAgente = -1
                    IDSector = -1
                    IDZonaventas = -1
                    IDFormaTarifa = -1

                    'Hay que buscar los correspondientes datos en tclientesaux
                    dtvClientes.RowFilter = "ClienteID=" & tClientes(i).IDCliente

                    'Buscamos la formatarifa
                    dtvClientesTarifas.RowFilter = "ClienteID = " & tClientes(i).IDCliente
                    ' Only the customer's tariff with the lowest Orden is used: with rows of Orden
                    ' 2 and 1, the sort puts the Orden 1 row first.
                    dtvClientesTarifas.Sort = "Orden ASC"


                    If dtvClientesTarifas.Count > 0 Then

                        If Not IsNothing(tTarifas.FindByIDTarifa(dtvClientesTarifas(0)("TarifaID"))) Then

                            Dim lID As Integer

                            ' The form is found through the source tariff's Descripcion; when
                            ' DameIDFormaTarifa returns -1, IDFormaTarifa stays -1 and the
                            ' customer's form is not written.
                            lID = FormasTarifasDS.DameIDFormaTarifa(tTarifas.FindByIDTarifa(dtvClientesTarifas(0)("TarifaID"))("Descripcion"))

                            If lID <> -1 Then IDFormaTarifa = lID

                        End If

                    End If

                    'Buscamos la formadepago
                    If Not tClientes(i).IsFormaPagoIDNull AndAlso _
                            Not IsNothing(tFormasPago.FindByIDFormaPago(tClientes(i).FormaPagoID)) AndAlso _
                            Not tFormasPago.FindByIDFormaPago(tClientes(i).FormaPagoID).IsDescripcionNull Then

                        ' Payment methods are matched on the source description with TipoEfectoID
                        ' 1, and the first match in the view is used. With no match, IDFormaPago
                        ' stays -1 and the fallback below applies.
                        dtvFormaPago.RowFilter = "Descripcion='" & tFormasPago.FindByIDFormaPago(tClientes(i).FormaPagoID).Descripcion.Replace("'", "''") & "' " & _
                            "AND TipoEfectoID=1"

                        If dtvFormaPago.Count > 0 Then
                            IDFormaPago = dtvFormaPago(0)(oFormasPago.Formas_Pago.IDFormaPagoColumn.ColumnName)
                        End If
                    End If

                    'buscamos agente
                    If Not tClientes(i).IsAgente1Null Then

                        ' Rebuilds the same surnames, comma and name key the agents stage stored
                        ' as Descripcion; a source agent ID not found in tAgentes leaves IDAgente
                        ' at -1.
                        sbNombreClave.Remove(0, sbNombreClave.Length)

                        If Not IsNothing(tAgentes.FindByIDAgente(tClientes(i).Agente1)) Then

                            If Not tAgentes.FindByIDAgente(tClientes(i).Agente1).IsApellido1Null Then
                                sbNombreClave.Append(Trim(tAgentes.FindByIDAgente(tClientes(i).Agente1).Apellido1))
                            End If
                            If Not tAgentes.FindByIDAgente(tClientes(i).Agente1).IsApellido2Null Then
                                sbNombreClave.Append(Trim(tAgentes.FindByIDAgente(tClientes(i).Agente1).Apellido2))
                            End If

                            If sbNombreClave.ToString <> String.Empty Then
                                sbNombreClave.Append(", ")
                            End If

                            If Not tAgentes.FindByIDAgente(tClientes(i).Agente1).IsNombreNull Then
                                sbNombreClave.Append(Trim(tAgentes.FindByIDAgente(tClientes(i).Agente1).Nombre))
                            End If

                            dtvAgentes.RowFilter = "Descripcion='" & sbNombreClave.ToString.Replace("'", "''") & "'"

                            If dtvAgentes.Count > 0 Then IDAgente = dtvAgentes(0)(oAgentes.Agentes.IDAgenteColumn.ColumnName)
                        End If
                    End If

                    'Buscamos Sector
                    If Not tClientes(i).IsSectorActividadNull AndAlso _
                            Not IsNothing(tSectorActividad.FindByIDSector(tClientes(i).SectorActividad)) AndAlso _
                            Not tSectorActividad.FindByIDSector(tClientes(i).SectorActividad).IsDescripcionNull Then

                        ' Sector and zone are matched on the trimmed source description against
                        ' the destination tables, the same text their own stages stored.
                        dtvSectores.RowFilter = "Descripcion='" & Trim(tSectorActividad.FindByIDSector(tClientes(i).SectorActividad).Descripcion).Replace("'", "''") & "'"

                        If dtvSectores.Count > 0 Then IDSector = dtvSectores(0)(oSectores.Sectores.IDSectorColumn.ColumnName)
                    End If

                    'Buscamos zona de ventas

                    If Not tClientes(i).IsZonaVentaNull AndAlso _
                            Not IsNothing(tZonaVentas.FindByIDZonaVentas(tClientes(i).ZonaVenta)) AndAlso _
                            Not tZonaVentas.FindByIDZonaVentas(tClientes(i).ZonaVenta).IsDescripcionNull Then

                        dtvZonaventas.RowFilter = "Descripcion='" & Trim(tZonaVentas.FindByIDZonaVentas(tClientes(i).ZonaVenta).Descripcion).Replace("'", "''") & "'"

                        If dtvZonaventas.Count > 0 Then IDZonaventas = dtvZonaventas(0)(oZonaventas.Zonas_Venta.IDZonaVentaColumn.ColumnName)
                    End If

                    'Primero hay que dar de alta el cliente, ya que los datos de direccion son de la misma tabla
                    NuevoIDCliente = oClientes.Nuevo()


                    ' Nuevo returned the new customer's ID; its address data lives in
                    ' Clientes_Direcciones, and the first row Select returns for that customer
                    ' receives the main address fields.
                    With oClientes.Clientes.FindByIDCliente(NuevoIDCliente)


                        'obtenemos la primera direccion de este cliente
                        arrCli_Dir = oClientes.Clientes_Direcciones.Select("ClienteID=" & NuevoIDCliente)

                        ' When no address row exists for the new customer, no source field is
                        ' copied at all, RazonSocial included, and the customer keeps the values
                        ' the new row already had.
                        If Not IsNothing(arrCli_Dir) AndAlso arrCli_Dir.Length > 0 Then

                            'Traspasamos los datos 
                            If IDFormaTarifa <> -1 Then .FormaTarifaID = IDFormaTarifa

                            If IDAgente <> -1 Then .AgenteID = IDAgente

                            If Not tClientes(i).IsCifNull Then .CIF = Trim(tClientes(i).Cif)

                            If Not tClientes(i).IsCtaContableNull Then .CuentaContable = Trim(tClientes(i).CtaContable)
                            ' Postal code, address, e-mail, fax, mobile, country, town, province,
                            ' phones and web go to the first address row; the other fields go to
                            ' the customer row itself.
                            If Not tClientes(i).IsCodPostalNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).CodPostal = Trim(tClientes(i).CodPostal)
                            If Not tClientes(i).IsDireccionNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Direccion = Trim(tClientes(i).Direccion)
                            If Not tClientes(i).IsEmailNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).EMail = Trim(tClientes(i).Email)
                            If Not tClientes(i).IsFaxNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Fax = Trim(tClientes(i).Fax)

                            ' CDate converts the trimmed text with the current culture's date
                            ' rules; text it cannot convert throws and ends the transfer through
                            ' the outer Catch.
                            If Not tClientes(i).IsFechaAltaNull Then .FechaAlta = CDate(Trim(tClientes(i).FechaAlta))

                            If Not tClientes(i).IsFechaBajaNull Then .FechaBaja = CDate(Trim(tClientes(i).FechaBaja))

                            If IDFormaPago <> -1 Then
                                .FormaPagoID = IDFormaPago
                            Else
                                ' Without a matched payment method, the customer gets the one
                                ' DameFormaPagoClientesSistema returns.
                                .FormaPagoID = FormasPagoDS.DameFormaPagoClientesSistema
                            End If

                            If Not tClientes(i).IsMovilNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Movil = Trim(tClientes(i).Movil)

                            If Not tClientes(i).IsNombreComercialNull Then .NombreComercial = Trim(tClientes(i).NombreComercial)

                            If Not tClientes(i).IsPaisNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Pais = Trim(tClientes(i).Pais)
                            If Not tClientes(i).IsPoblacionNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Poblacion = Trim(tClientes(i).Poblacion)
                            If Not tClientes(i).IsProvinciaNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Provincia = Trim(tClientes(i).Provincia)

                            ' Stored trimmed; the conditions stage looks the customer up with
                            ' DameIDCliente on the same trimmed text.
                            .RazonSocial = Trim(tClientes(i).RazonSocial)

                            If IDSector <> -1 Then .SectorID = IDSector

                            If Not tClientes(i).IsTelefono1Null Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Telefono1 = Trim(tClientes(i).Telefono1)
                            If Not tClientes(i).IsTelefono2Null Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Telefono2 = Trim(tClientes(i).Telefono2)

                            'TipoIva que no recogemos dejamos el tipo de iva por defecto

                            If Not tClientes(i).IsWebNull Then CType(arrCli_Dir(0), ClientesDS.Clientes_DireccionesRow).Web = Trim(tClientes(i).Web)

                            If IDZonaventas <> -1 Then .ZonaVentasID = IDZonaventas

                            ' EstadoID is set to 2 only for customers marked active; inactive or
                            ' null leaves the value the new row had.
                            If Not tClientes(i).IsClienteActivoNull AndAlso tClientes(i).ClienteActivo Then .EstadoID = 2

                            ' Extra data comes from the first tClientesAux row with this source
                            ' ClienteID; with none, these fields stay unset.
                            If dtvClientes.Count > 0 Then
                                If Not IsDBNull(dtvClientes(0)("AvisosPedidos")) Then .AvisosPedido = CType(dtvClientes(0)("AvisosPedidos"), String)
                                If Not IsDBNull(dtvClientes(0)("AvisosPreparacion")) Then .AvisosPreparacion = CType(dtvClientes(0)("AvisosPreparacion"), String)
                                If Not IsDBNull(dtvClientes(0)("AvisosVentas")) Then .AvisosVentas = CType(dtvClientes(0)("AvisosVentas"), String)

                                If Not IsDBNull(dtvClientes(0)("RAdmin")) Then .Contacto = Trim(CType(dtvClientes(0)("RAdmin"), String))

                                If Not IsDBNull(dtvClientes(0)("CodigoCuenta")) Then .CuentaBancaria = Trim(CType(dtvClientes(0)("CodigoCuenta"), String))

                                ' A payment day is taken only when it is numeric and between 1 and
                                ' 31: "15" gives 15, while "0", "32" or "x" are skipped. AndAlso
                                ' stops before the comparisons when the value is not numeric.
                                If Not IsDBNull(dtvClientes(0)("DiasPago1")) AndAlso _
                                    IsNumeric(dtvClientes(0)("DiasPago1")) AndAlso _
                                    (dtvClientes(0)("DiasPago1") > 0 And dtvClientes(0)("DiasPago1") < 32) Then .DiaPago1 = CInt(Trim(CType(dtvClientes(0)("DiasPago1"), String)))

                                If Not IsDBNull(dtvClientes(0)("DiasPago2")) AndAlso _
                                    IsNumeric(dtvClientes(0)("DiasPago2")) AndAlso _
                                    (dtvClientes(0)("DiasPago2") > 0 And dtvClientes(0)("DiasPago2") < 32) Then .DiaPago2 = CInt(Trim(CType(dtvClientes(0)("DiasPago2"), String)))

                                If Not IsDBNull(dtvClientes(0)("DiasPago3")) AndAlso _
                                    IsNumeric(dtvClientes(0)("DiasPago3")) AndAlso _
                                    (dtvClientes(0)("DiasPago3") > 0 And dtvClientes(0)("DiasPago3") < 32) Then .DiaPago3 = CInt(Trim(CType(dtvClientes(0)("DiasPago3"), String)))

                                If Not IsDBNull(dtvClientes(0)("Observaciones")) Then .Observaciones = Trim(CType(dtvClientes(0)("Observaciones"), String))

                            End If

                            'Ahora recorremos las posibles direcciones de envio
                            arrCliDirEnvio = Me.tCliDirEnvio.Select("ClienteID=" & tClientes(i).IDCliente)

                            ' DataTable.Select returns an empty array rather than Nothing when no
                            ' row matches, so a customer without shipping addresses runs the loop
                            ' zero times.
                            If Not IsNothing(arrCliDirEnvio) Then

                                'Recorremos las direciones encontradas e insertamos
                                For x = 0 To arrCliDirEnvio.Length - 1

                                    'creamos un registro de clientedireccionenvio
                                    NuevoIDClienteDireccionEnvio = oClientes.NuevaDireccion(NuevoIDCliente)

                                    'Traspasamos los datos de las direcciones

                                    If Not CType(arrCliDirEnvio(x), tCliDirEnvioRow).IsCodPostalNull Then oClientes.Clientes_Direcciones.FindByIDClienteDireccion(NuevoIDClienteDireccionEnvio).CodPostal = Trim(CType(arrCliDirEnvio(x), tCliDirEnvioRow).CodPostal)
                                    ' NuevaDireccion adds an address row for the new customer and
                                    ' returns its ID; each non-null source field is copied to it
                                    ' by finding the row again by that ID.
                                    If Not CType(arrCliDirEnvio(x), tCliDirEnvioRow).IsDireccionNull Then oClientes.Clientes_Direcciones.FindByIDClienteDireccion(NuevoIDClienteDireccionEnvio).Direccion = Trim(CType(arrCliDirEnvio(x), tCliDirEnvioRow).Direccion)
                                    If Not CType(arrCliDirEnvio(x), tCliDirEnvioRow).IsPaisNull Then oClientes.Clientes_Direcciones.FindByIDClienteDireccion(NuevoIDClienteDireccionEnvio).Pais = Trim(CType(arrCliDirEnvio(x), tCliDirEnvioRow).Pais)
                                    If Not CType(arrCliDirEnvio(x), tCliDirEnvioRow).IsPoblacionNull Then oClientes.Clientes_Direcciones.FindByIDClienteDireccion(NuevoIDClienteDireccionEnvio).Poblacion = Trim(CType(arrCliDirEnvio(x), tCliDirEnvioRow).Poblacion)
                                    If Not CType(arrCliDirEnvio(x), tCliDirEnvioRow).IsProvinciaNull Then oClientes.Clientes_Direcciones.FindByIDClienteDireccion(NuevoIDClienteDireccionEnvio).Provincia = Trim(CType(arrCliDirEnvio(x), tCliDirEnvioRow).Provincia)

                                    ' The source flag column is named Prederteminada; when it is
                                    ' true the new address is marked Predeterminada, otherwise the
                                    ' flag keeps its default.
                                    If Not CType(arrCliDirEnvio(x), tCliDirEnvioRow).IsPrederteminadaNull AndAlso _
                                    CType(arrCliDirEnvio(x), tCliDirEnvioRow).Prederteminada Then oClientes.Clientes_Direcciones.FindByIDClienteDireccion(NuevoIDClienteDireccionEnvio).Predeterminada = True

                                Next


                            End If
                        End If
                    End With 'cliente

                End If
            Next
            RaiseEvent onClientesFin()

            ' All new customers and their addresses are saved in one call after the loop.
            oClientes.Actualizar(CType(-1, DataViewRowState))

#End Region

#Region " Traspaso Proveedores "

            RaiseEvent onProveedoresInicio()

            Dim oProveedores As New ProveedoresDS


            ' Views the auxiliary supplier data; at the articles stage this same view is pointed
            ' at the destination suppliers table.
            Dim dtvProveedoresTemp As New DataView
            dtvProveedoresTemp.Table = Me.tProveedoresAux

            Me.tatProveedores.Fill(Me.tProveedores)
            Me.tatProveedoresAux.Fill(Me.tProveedoresAux)

            For i = 0 To tProveedores.Count - 1

                RaiseEvent onProveedoresMasUno(i + 1, tProveedores.Count)
                'Cargamos proveedores de solriRen temporal

                If Not ProveedoresDS.ExisteProveedor(Trim(tProveedores(i).RazonSocial)) Then

                    ' Suppliers whose trimmed RazonSocial ExisteProveedor reports were skipped
                    ' above. Only payment method and sector are looked up for suppliers, and both
                    ' restart at -1 per supplier.
                    IDFormaPago = -1
                    IDSector = -1

                    ' Filters the auxiliary data to this source supplier; the fields below read
                    ' its first row only when one exists.
                    dtvProveedoresTemp.RowFilter = "ProveedorID=" & tProveedores(i).IDProveedor

                    'Buscamos la formadepago
                    If Not tProveedores(i).IsFormaPagoIDNull AndAlso _
                            Not IsNothing(tFormasPago.FindByIDFormaPago(tProveedores(i).FormaPagoID)) AndAlso _
                            Not tFormasPago.FindByIDFormaPago(tProveedores(i).FormaPagoID).IsDescripcionNull Then

                        ' Same rule as for customers: description plus TipoEfectoID 1, first
                        ' match.
                        dtvFormaPago.RowFilter = "Descripcion='" & tFormasPago.FindByIDFormaPago(tProveedores(i).FormaPagoID).Descripcion.Replace("'", "''") & "' " & _
                            "AND TipoEfectoID=1"

                        If dtvFormaPago.Count > 0 Then IDFormaPago = dtvFormaPago(0)(oFormasPago.Formas_Pago.IDFormaPagoColumn.ColumnName)
                    End If

                    'Buscamos Sector
                    If Not tProveedores(i).IsSectorActividadNull AndAlso _
                            Not IsNothing(tSectorActividad.FindByIDSector(tProveedores(i).SectorActividad)) AndAlso _
                            Not tSectorActividad.FindByIDSector(tProveedores(i).SectorActividad).IsDescripcionNull Then

                        dtvSectores.RowFilter = "Descripcion='" & Trim(tSectorActividad.FindByIDSector(tProveedores(i).SectorActividad).Descripcion).Replace("'", "''") & "'"

                        If dtvSectores.Count > 0 Then IDSector = dtvSectores(0)(oSectores.Sectores.IDSectorColumn.ColumnName)
                    End If

                    'Primero hay que dar de alta el proveedor, ya que los datos de direccion son de la misma tabla
                    NuevoIDProveedor = oProveedores.Nuevo


                    ' Suppliers keep their address, phones and contact fields on the supplier row
                    ' itself, so every field is written here without the customers' address-row
                    ' step.
                    With oProveedores.Proveedores.FindByIDProveedor(NuevoIDProveedor)

                        ' AvisosPedidos is copied twice: untrimmed to AvisosPedido here and
                        ' trimmed to ObservacionesPedido below.
                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("AvisosPedidos")) Then .AvisosPedido = CType(dtvProveedoresTemp(0)("AvisosPedidos"), String)

                        If Not tProveedores(i).IsCifNull Then .CIF = Trim(tProveedores(i).Cif)

                        If Not tProveedores(i).IsCodPostalNull Then .CodPostal = Trim(tProveedores(i).CodPostal)

                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("RAdmin")) Then .Contacto = Trim(CType(dtvProveedoresTemp(0)("RAdmin"), String))

                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("CodigoCuenta")) Then .CuentaBancaria = Trim(CType(dtvProveedoresTemp(0)("CodigoCuenta"), String))

                        If Not tProveedores(i).IsCtaContableNull Then .CuentaContable = Trim(tProveedores(i).CtaContable)

                        ' Same numeric 1 to 31 rule as the customers' payment days.
                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("DiasPago1")) AndAlso _
                            IsNumeric(dtvProveedoresTemp(0)("DiasPago1")) AndAlso _
                            (dtvProveedoresTemp(0)("DiasPago1") > 0 And dtvProveedoresTemp(0)("DiasPago1") < 32) Then .DiaPago1 = CInt(Trim(CType(dtvProveedoresTemp(0)("DiasPago1"), String)))

                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("DiasPago2")) AndAlso _
                            IsNumeric(dtvProveedoresTemp(0)("DiasPago2")) AndAlso _
                            (dtvProveedoresTemp(0)("DiasPago2") > 0 And dtvProveedoresTemp(0)("DiasPago2") < 32) Then .DiaPago2 = CInt(Trim(CType(dtvProveedoresTemp(0)("DiasPago2"), String)))

                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("DiasPago3")) AndAlso _
                            IsNumeric(dtvProveedoresTemp(0)("DiasPago3")) AndAlso _
                            (dtvProveedoresTemp(0)("DiasPago3") > 0 And dtvProveedoresTemp(0)("DiasPago3") < 32) Then .DiaPago3 = CInt(Trim(CType(dtvProveedoresTemp(0)("DiasPago3"), String)))

                        If Not tProveedores(i).IsDireccionNull Then .Direccion = Trim(tProveedores(i).Direccion)

                        If Not tProveedores(i).IsEmailNull Then .EMail = Trim(tProveedores(i).Email)

                        If Not tProveedores(i).IsFaxNull Then .Fax = Trim(tProveedores(i).Fax)

                        If Not tProveedores(i).IsFechaAltaNull Then .FechaAlta = CDate(Trim(tProveedores(i).FechaAlta))

                        If Not tProveedores(i).IsFechaBajaNull Then .FechaBaja = CDate(Trim(tProveedores(i).FechaBaja))

                        If IDFormaPago <> -1 Then
                            .FormaPagoID = IDFormaPago
                        Else
                            ' Unmatched payment methods fall back to the same
                            ' DameFormaPagoClientesSistema value the customers use.
                            .FormaPagoID = FormasPagoDS.DameFormaPagoClientesSistema
                        End If
                        If Not tProveedores(i).IsMovilNull Then .Movil = Trim(tProveedores(i).Movil)

                        If Not tProveedores(i).IsNombreComercialNull Then .NombreComercial = Trim(tProveedores(i).NombreComercial)

                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("Observaciones")) Then .Observaciones = Trim(CType(dtvProveedoresTemp(0)("Observaciones"), String))

                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("AvisosPedidos")) Then .ObservacionesPedido = Trim(CType(dtvProveedoresTemp(0)("AvisosPedidos"), String))

                        If dtvProveedoresTemp.Count > 0 AndAlso Not IsDBNull(dtvProveedoresTemp(0)("AvisosPreparacion")) Then .ObservacionesPreparacion = Trim(CType(dtvProveedoresTemp(0)("AvisosPreparacion"), String))


                        If Not tProveedores(i).IsPaisNull Then .Pais = Trim(tProveedores(i).Pais)

                        If Not tProveedores(i).IsPoblacionNull Then .Poblacion = Trim(tProveedores(i).Poblacion)

                        If Not tProveedores(i).IsProvinciaNull Then .Provincia = Trim(tProveedores(i).Provincia)


                        ' Stored trimmed; the articles stage and the supplier conditions find
                        ' suppliers by this text.
                        .RazonSocial = Trim(tProveedores(i).RazonSocial)

                        If IDSector <> -1 Then .SectorID = IDSector

                        If Not tProveedores(i).IsTelefono1Null Then .Telefono1 = Trim(tProveedores(i).Telefono1)

                        If Not tProveedores(i).IsTelefono2Null Then .Telefono2 = Trim(tProveedores(i).Telefono2)

                        'TipoIva que no recogemos dejamos el tipo de iva por defecto

                        If Not tProveedores(i).IsWebNull Then .Web = Trim(tProveedores(i).Web)

                        ' The source supplier table marks activity in a column named
                        ' ClienteActivo; true sets EstadoID to 2.
                        If Not tProveedores(i).IsClienteActivoNull AndAlso tProveedores(i).ClienteActivo Then .EstadoID = 2

                    End With  'proveedor

                End If
            Next

            RaiseEvent onProveedoresFin()

            ' One save for all new suppliers.
            oProveedores.Actualizar(CType(-1, DataViewRowState))

#End Region

#Region " Traspaso Familias "

            RaiseEvent onFamiliasInicio()


            Dim oFamilias As New FamiliasDS
            oFamilias.Cargar()

            ' Views the destination families by Codigo, for the subfamily parent lookup below and
            ' for the articles stage.
            Dim dtvFamiliasTemp As New DataView
            dtvFamiliasTemp.Table = oFamilias.Familias

            'Traspasamos el origen de datos de familias en solriRen
            Me.tatFamilias.Fill(Me.tFamilias)

            'traspasamos el origen de datos de subfamilias de solriRen temporal
            Me.tatSubFamilias.Fill(Me.tSubfamilias)

            'obtenemos las familias
            For i = 0 To tFamilias.Count - 1

                RaiseEvent onFamiliasMasUno(i + 1, tFamilias.Count)

                ' Families are matched by trimmed code; a new one gets the trimmed code and
                ' description.
                If Not FamiliasDS.ExisteFamilia(Trim(tFamilias(i).CodigoFamilia)) Then oFamilias.NuevaFamilia(Trim(tFamilias(i).CodigoFamilia), Trim(tFamilias(i).Descripcion))

            Next

            'obtenemos las subfamilias
            For i = 0 To tSubfamilias.Count - 1

                ' Subfamilies report progress with their own event and count but share the
                ' families' start and end events.
                RaiseEvent onSubfamiliasMasUno(i + 1, tSubfamilias.Count)

                'Buscamos la familia
                'Hay que buscar el campo nombre clave de familia para encontrar su Id

                dtvFamiliasTemp.RowFilter = "Codigo='" & Trim(tFamilias.FindByIDFamilia(tSubfamilias(i).FamiliaID).CodigoFamilia) & "'"

                ' The parent is found by the trimmed code of the source subfamily's family, among
                ' the destination families, including the ones just added; without a match the
                ' subfamily is skipped.
                If dtvFamiliasTemp.Count > 0 Then
                    ' Subfamily existence is checked per code within that parent family, so the
                    ' same code can exist under different families.
                    If Not FamiliasDS.ExisteSubFamilia(Trim(tSubfamilias(i).CodSubFamilia), dtvFamiliasTemp(0)(oFamilias.Familias.IDFamiliaColumn.ColumnName)) _
                    Then oFamilias.NuevaSubFamilia(Trim(tSubfamilias(i).CodSubFamilia), _
                                                                Trim(tSubfamilias(i).Descripcion), _
                                                                dtvFamiliasTemp(0)(oFamilias.Familias.IDFamiliaColumn.ColumnName))
                End If
            Next

            RaiseEvent onFamiliasFin()

            ' Families and subfamilies are saved together.
            oFamilias.Actualizar()

#End Region

#Region " Traspaso Articulos "

            RaiseEvent onArticulosInicio()

            Dim oArticulos As New ArticulosDS
            oArticulos.CargarMantenimiento(False)


            ' tArticulos is read again by the price stages, the stock stage's code lookup and the
            ' article helper.
            Me.tatArticulos.Fill(Me.tArticulos)
            Me.tatArticulosCodigosBarras.Fill(Me.tArticulosCodigoBarras)

            dtvSubFamilias = New DataView
            dtvSubFamilias.Table = oFamilias.SubFamilias


            ' The supplier view is pointed at the destination suppliers so the default supplier
            ' can be matched by RazonSocial; each use below sets its own filter first.
            dtvProveedoresTemp.Table = oProveedores.Proveedores

            For i = 0 To tArticulos.Count - 1

                RaiseEvent onArticulosMasUno(i + 1, tArticulos.Count)

                ' Articles are matched by trimmed code; existing ones are skipped here, and later
                ' stages still find them by that code.
                If Not ArticulosDS.ExisteCodigo(Trim(tArticulos(i).CodArticulo)) Then

                    intIVA = -1
                    'Traer el nombre familia para buscarla
                    dtvFamiliasTemp.RowFilter = "Codigo='" & Trim(tFamilias.FindByIDFamilia(tSubfamilias.FindByIDSubFamilia(tArticulos(i).SubfamiliaID).FamiliaID).CodigoFamilia) & "'"

                    ' The source article's subfamily gives its family code, which finds the
                    ' destination family; the subfamily is then looked up by its trimmed code
                    ' within that family. For example, source subfamily S1 under family F1 maps to
                    ' the destination row with Codigo 'S1' and the FamiliaID of destination F1. An
                    ' article whose family or subfamily is not found is not created.
                    If dtvFamiliasTemp.Count > 0 Then
                        dtvSubFamilias.RowFilter = "Codigo='" & _
                        Trim(tSubfamilias.FindByIDSubFamilia(tArticulos(i).SubfamiliaID).CodSubFamilia) & "' AND FamiliaID=" & _
                        dtvFamiliasTemp(0)(oFamilias.Familias.IDFamiliaColumn.ColumnName)


                        If dtvSubFamilias.Count > 0 Then

                            ' The default supplier starts unresolved for each article.
                            NuevoIDProveedor = -1

                            ' A supplier is set only when the source has both a default supplier
                            ' ID and TempRazonSocial, and a destination supplier has exactly that
                            ' RazonSocial; the first match wins.
                            If Not tArticulos(i).IsProveedorDefectoIDNull AndAlso _
                                Not tArticulos(i).IsTempRazonSocialNull() Then

                                dtvProveedoresTemp.RowFilter = "RazonSocial='" & tArticulos(i).TempRazonSocial.Replace("'", "''") & "'"

                                If (dtvProveedoresTemp.Count > 0) Then
                                    NuevoIDProveedor = dtvProveedoresTemp(0)(oProveedores.Proveedores.IDProveedorColumn.ColumnName)

                                End If

                            End If

                            'Primero hay que dar de alta el articulo, ya que los datos de proveedores son de la misma tabla
                            NuevoIDArticulo = oArticulos.Nuevo(IIf(Not tArticulos(i).IsCodArticuloNull, Trim(tArticulos(i).CodArticulo), String.Empty), _
                                                               IIf(Not tArticulos(i).IsDescripcionNull, Trim(tArticulos(i).Descripcion), String.Empty), _
                                                               dtvSubFamilias(0)(oFamilias.SubFamilias.IDSubFamiliaColumn.ColumnName), _
                                                               "")


                            ' Nuevo received the trimmed code and description (empty strings when
                            ' null), the subfamily ID and an empty string, and returned the new
                            ' ID; the remaining fields are set on the row found by it.
                            With oArticulos.Articulos.FindByIDArticulo(NuevoIDArticulo)

                                'Buscamos el id del IVA
                                intIVA = IVADS.DameID(tArticulos(i).TempIVA)

                                ' IVADS.DameID gives -1 when TempIVA matches no IVA row; such
                                ' articles get IVA ID 1.
                                If intIVA = -1 Then intIVA = 1

                                .IVAID = intIVA

                                If Not tArticulos(i).IsObservacionesNull Then .Observaciones = Trim(tArticulos(i).Observaciones)

                                If NuevoIDProveedor <> -1 Then .ProveedorID = NuevoIDProveedor

                                .SubFamiliaID = dtvSubFamilias(0)(oFamilias.SubFamilias.IDSubFamiliaColumn.ColumnName)

                                ' Trazabilidad is copied to Trazable only when not null.
                                If Not tArticulos(i).IsTrazabilidadNull Then .Trazable = tArticulos(i).Trazabilidad

                                'Cargamos Códigos de barras
                                arrCodigoBarras = Me.tArticulosCodigoBarras.Select("ArticuloID=" & tArticulos(i).IDArticulo)

                                ' Barcodes come from the source by source article ID. Select does
                                ' not return Nothing, so this check passes, and an empty array
                                ' skips the loop. A barcode that ExisteEnTablaCodigoBarras reports
                                ' is not added again, for this article or any other.
                                If Not IsNothing(arrCodigoBarras) Then

                                    For cont = 0 To arrCodigoBarras.Length - 1

                                        If Not oArticulos.ExisteEnTablaCodigoBarras(CType(arrCodigoBarras(cont), tArticulosCodigoBarrasRow).CodigoBarras) Then _
                                            oArticulos.NuevoCodigoBarras(NuevoIDArticulo, CType(arrCodigoBarras(cont), tArticulosCodigoBarrasRow).CodigoBarras)

                                    Next
                                End If


                            End With 'articulo

                        End If

                    End If

                End If

            Next
            RaiseEvent onArticulosFin()

            ' Saved once with the Added row state; the price and stock stages find articles
            ' through oArticulos.Articulos in memory.
            oArticulos.Actualizar(DataViewRowState.Added)

#End Region

#Region " Traspaso Tarifas "

            RaiseEvent onTarifasInicio()


            ' Loaded so the existence checks see existing tariff rows; this dataset gathers sale
            ' and purchase prices and customer and supplier conditions until the single save after
            ' the supplier conditions.
            Dim oTarifas As New TarifasDS
            oTarifas.Cargar()

            'Traspasamos los precios de venta de los articulos
            Me.tatArticulosTarifas.Fill(Me.tArticulosTarifas)

            ' One sale price per source article-tariff row; a row whose source article is missing
            ' from tArticulos is skipped.
            For i = 0 To tArticulosTarifas.Count - 1

                RaiseEvent onTarifasVentaMasUno(i + 1, tArticulosTarifas.Count)

                NuevoIDTarifaVenta = -1

                If Not IsNothing(tArticulos.FindByIDArticulo(tArticulosTarifas(i).ArticuloID)) Then

                    ' The destination article is found by the trimmed source code, and the form by
                    ' the source tariff's trimmed description restricted to the sale type.
                    arrArticulos = oArticulos.Articulos.Select("Codigo='" & Trim(tArticulos.FindByIDArticulo(tArticulosTarifas(i).ArticuloID).CodArticulo) & "'")

                    'Buscamos la forma de tarifa
                    dtvFormasTarifas.RowFilter = "Descripcion='" & Trim(tTarifas.FindByIDTarifa(tArticulosTarifas(i).TarifaID).Descripcion).Replace("'", "''") & "' AND TipoTarifaID=" & FormasTarifasDS.TiposTarifa.Venta

                    'si selecciona alguna fila
                    If arrArticulos.Length > 0 And dtvFormasTarifas.Count > 0 Then

                        ' A price is created only when both were found and no sale tariff exists
                        ' yet for that form and article, so the first source row for a pair wins.
                        ' The new row takes the source Precio and the form that was found.
                        If Not oTarifas.ExisteTarifaArticulo(dtvFormasTarifas(0)(oFormasTarifas.Formas_Tarifas.IDFormaTarifaColumn.ColumnName), arrArticulos(0)(oArticulos.Articulos.IDArticuloColumn.ColumnName), FormasTarifasDS.TiposTarifa.Venta) Then

                            NuevoIDTarifaVenta = oTarifas.NuevoArticulo(arrArticulos(0)(oArticulos.Articulos.IDArticuloColumn.ColumnName), FormasTarifasDS.TiposTarifa.Venta)

                            oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta).Precio = tArticulosTarifas(i).Precio
                            oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta).FormaTarifaID = dtvFormasTarifas(0)(oFormasTarifas.Formas_Tarifas.IDFormaTarifaColumn.ColumnName)

                        End If

                    End If
                End If
            Next

            'Traspasamos los precios de compra de los articulos
            For i = 0 To tArticulos.Count - 1

                ' Purchase prices come from the source articles themselves, one per article, taken
                ' from PrecioCosto.
                RaiseEvent onTarifasCompraMasUno(i + 1, tArticulos.Count)

                NuevoIDTarifaVenta = -1

                arrArticulos = oArticulos.Articulos.Select("Codigo='" & Trim(tArticulos(i).CodArticulo) & "'")

                'Buscamos la forma de tarifa de compra
                dtvFormasTarifas.RowFilter = "Descripcion='General' AND TipoTarifaID=" & FormasTarifasDS.TiposTarifa.Compra

                'si selecciona alguna fila
                If arrArticulos.Length > 0 AndAlso _
                        Not tArticulos(i).IsPrecioCostoNull AndAlso _
                        Not oTarifas.ExisteTarifaArticulo(dtvFormasTarifas(0)(oFormasTarifas.Formas_Tarifas.IDFormaTarifaColumn.ColumnName), arrArticulos(0)(oArticulos.Articulos.IDArticuloColumn.ColumnName), FormasTarifasDS.TiposTarifa.Compra) Then

                    ' The form used is the purchase-type form described 'General'. Articles with
                    ' no destination match, a null PrecioCosto or an existing purchase tariff in
                    ' that form get none.
                    NuevoIDTarifaVenta = oTarifas.NuevoArticulo(arrArticulos(0)(oArticulos.Articulos.IDArticuloColumn.ColumnName), FormasTarifasDS.TiposTarifa.Compra)

                    oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta).Precio = tArticulos(i).PrecioCosto
                    oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta).FormaTarifaID = dtvFormasTarifas(0)(oFormasTarifas.Formas_Tarifas.IDFormaTarifaColumn.ColumnName)
                End If
            Next

            ' No save here: these rows are saved with the conditions at the end of the supplier
            ' conditions stage.
            RaiseEvent onTarifasFin()
#End Region

#Region " Traspaso Condiciones Clientes "

            RaiseEvent onCondicionesClienteInicio()

            ' Offers and conditions are two source tables handled alike; only the offers also
            ' carry a minimum quantity.
            Me.tatCliOfertas.Fill(Me.tCliOfertas)
            Me.tatCliCondicion.Fill(Me.tCliCondicion)

            ' Progress counts across both tables: 3 offers and 2 conditions raise positions 1 to 5
            ' of 5.
            intCont = 0

            For i = 0 To tCliOfertas.Count - 1


                intCont += 1

                ' Each level starts unset for every row; -1 reaches the helpers, which return -1
                ' for it.
                IDFamilia = -1
                IDSubFamilia = -1
                IDArticulo = -1

                RaiseEvent onCondicionesClienteMasUno(intCont, tCliOfertas.Count + tCliCondicion.Count)

                ' Rows without a customer are skipped but still counted. The customer is found
                ' with DameIDCliente on the trimmed RazonSocial of the source customer, the same
                ' text the customers stage stored.
                If Not tCliOfertas(i).IsClienteIDNull Then

                    If Not tCliOfertas(i).IsFamiliaIDNull Then IDFamilia = tCliOfertas(i).FamiliaID
                    If Not tCliOfertas(i).IsSubFamiliaIDNull Then IDSubFamilia = tCliOfertas(i).SubFamiliaID
                    If Not tCliOfertas(i).IsArticuloIDNull Then IDArticulo = tCliOfertas(i).ArticuloID

                    NuevoIDCliente = ClientesDS.DameIDCliente(Trim(tClientes.FindByIDCliente(tCliOfertas(i).ClienteID).RazonSocial))

                    ' An existing customer tariff with the same family, subfamily and article
                    ' combination is not duplicated. The tariffs hold this system's IDs, so the
                    ' check takes the IDs the insert below sets. -1 stands for a level that is not
                    ' set or not found.
                    NuevoIDFamilia = DameNuevoIDFamilia(oFamilias, IDFamilia)
                    NuevoIDSubFamilia = DameNuevoIDSubFamilia(oFamilias, IDSubFamilia)
                    NuevoIDArticulo = DameNuevoIDArticulo(oArticulos, IDArticulo)
                    ' When a tariff with the same customer and levels already exists, the source
                    ' row is dropped and the existing tariff is left as it is.
                    If Not oTarifas.ExisteTarifaCliente(NuevoIDCliente, NuevoIDFamilia, NuevoIDSubFamilia, NuevoIDArticulo) Then

                        ' NuevoCliente creates a tariff row tied to the customer and returns its
                        ' ID; only resolved levels are written, so an unresolved one keeps the
                        ' value the new row had.
                        NuevoIDTarifaVenta = oTarifas.NuevoCliente(NuevoIDCliente)

                        With oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta)

                            If NuevoIDFamilia <> -1 Then
                                .FamiliaID = NuevoIDFamilia
                            End If

                            If NuevoIDSubFamilia <> -1 Then

                                .SubFamiliaID = NuevoIDSubFamilia
                            End If

                            If NuevoIDArticulo <> -1 Then
                                .ArticuloID = NuevoIDArticulo
                            End If

                            ' Price, discount, minimum quantity and dates are copied only when not
                            ' null.
                            If Not tCliOfertas(i).IsPrecioNetoNull Then .Precio = tCliOfertas(i).PrecioNeto
                            If Not tCliOfertas(i).IsDescuentoNull Then .Dto = tCliOfertas(i).Descuento

                            If Not tCliOfertas(i).IsCantidadNull Then .CantidadMin = tCliOfertas(i).Cantidad

                            If Not tCliOfertas(i).IsFechaInicioNull Then .FechaInicio = tCliOfertas(i).FechaInicio
                            If Not tCliOfertas(i).IsFechaFinalNull Then .FechaFin = tCliOfertas(i).FechaFinal

                        End With
                    End If

                End If

            Next

            ' Conditions continue the offers' count; unlike offers, they have no quantity to copy.
            For i = 0 To tCliCondicion.Count - 1

                intCont += 1

                IDFamilia = -1
                IDSubFamilia = -1
                IDArticulo = -1

                RaiseEvent onCondicionesClienteMasUno(intCont, tCliOfertas.Count + tCliCondicion.Count)

                If Not tCliCondicion(i).IsClienteIDNull Then

                    If Not tCliCondicion(i).IsFamiliaIDNull Then IDFamilia = tCliCondicion(i).FamiliaID
                    If Not tCliCondicion(i).IsSubFamiliaIDNull Then IDSubFamilia = tCliCondicion(i).SubFamiliaID
                    If Not tCliCondicion(i).IsArticuloIDNull Then IDArticulo = tCliCondicion(i).ArticuloID

                    NuevoIDCliente = ClientesDS.DameIDCliente(Trim(tClientes.FindByIDCliente(tCliCondicion(i).ClienteID).RazonSocial))
                    NuevoIDFamilia = DameNuevoIDFamilia(oFamilias, IDFamilia)
                    NuevoIDSubFamilia = DameNuevoIDSubFamilia(oFamilias, IDSubFamilia)
                    NuevoIDArticulo = DameNuevoIDArticulo(oArticulos, IDArticulo)
                    If Not oTarifas.ExisteTarifaCliente(NuevoIDCliente, NuevoIDFamilia, NuevoIDSubFamilia, NuevoIDArticulo) Then

                        NuevoIDTarifaVenta = oTarifas.NuevoCliente(NuevoIDCliente)

                        With oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta)

                            If NuevoIDFamilia <> -1 Then
                                .FamiliaID = NuevoIDFamilia
                            End If

                            If NuevoIDSubFamilia <> -1 Then
                                .SubFamiliaID = NuevoIDSubFamilia
                            End If

                            If NuevoIDArticulo <> -1 Then
                                .ArticuloID = NuevoIDArticulo
                            End If

                            If Not tCliCondicion(i).IsPrecioNetoNull Then .Precio = tCliCondicion(i).PrecioNeto
                            If Not tCliCondicion(i).IsDescuentoNull Then .Dto = tCliCondicion(i).Descuento

                            If Not tCliCondicion(i).IsFechaInicioNull Then .FechaInicio = tCliCondicion(i).FechaInicio
                            If Not tCliCondicion(i).IsFechaFinalNull Then .FechaFin = tCliCondicion(i).FechaFinal

                        End With
                    End If

                End If

            Next

            RaiseEvent onCondicionesClienteFin()

#End Region

#Region " Traspaso Condiciones Proveedores "

            RaiseEvent onCondicionesProveedorInicio()

            ' Supplier offers and conditions follow the customer pattern, without a quantity
            ' field.
            Me.tatProOfertas.Fill(Me.tProOfertas)
            Me.tatProCondicion.Fill(Me.tProCondicion)

            ' The counter restarts for this stage and spans both supplier tables.
            intCont = 0

            For i = 0 To tProOfertas.Count - 1

                intCont += 1

                IDFamilia = -1
                IDSubFamilia = -1
                IDArticulo = -1

                RaiseEvent onCondicionesProveedorMasUno(intCont, tProOfertas.Count + tProCondicion.Count)

                ' Rows without a supplier are skipped but still counted; the supplier column is
                ' tested through Item rather than a typed null check.
                If Not IsDBNull(tProOfertas(i).Item("ProveedorID")) Then

                    If Not tProOfertas(i).IsFamiliaIDNull Then IDFamilia = tProOfertas(i).FamiliaID
                    If Not tProOfertas(i).IsSubFamiliaIDNull Then IDSubFamilia = tProOfertas(i).SubFamiliaID
                    If Not tProOfertas(i).IsArticuloIDNull Then IDArticulo = tProOfertas(i).ArticuloID

                    ' The supplier is found again by its trimmed source RazonSocial, which is
                    ' how the suppliers step stored it. As for customers, the check takes the IDs
                    ' the insert below sets.
                    NuevoIDProveedor = ProveedoresDS.DameIDProveedor(Trim(tProveedores.FindByIDProveedor(tProOfertas(i).ProveedorID).RazonSocial))
                    NuevoIDFamilia = DameNuevoIDFamilia(oFamilias, IDFamilia)
                    NuevoIDSubFamilia = DameNuevoIDSubFamilia(oFamilias, IDSubFamilia)
                    NuevoIDArticulo = DameNuevoIDArticulo(oArticulos, IDArticulo)
                    ' An existing supplier tariff with the same supplier and levels is kept, and
                    ' the source row is dropped.
                    If Not oTarifas.ExisteTarifaProveedor(NuevoIDProveedor, NuevoIDFamilia, NuevoIDSubFamilia, NuevoIDArticulo) Then

                        ' NuevoProveedor creates a tariff row tied to the supplier; resolved
                        ' levels, price, discount and dates are copied as for customers.
                        NuevoIDTarifaVenta = oTarifas.NuevoProveedor(NuevoIDProveedor)

                        With oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta)

                            If NuevoIDFamilia <> -1 Then
                                .FamiliaID = NuevoIDFamilia
                            End If

                            If NuevoIDSubFamilia <> -1 Then
                                .SubFamiliaID = NuevoIDSubFamilia
                            End If

                            If NuevoIDArticulo <> -1 Then
                                .ArticuloID = NuevoIDArticulo
                            End If

                            If Not tProOfertas(i).IsPrecioNetoNull Then .Precio = tProOfertas(i).PrecioNeto
                            If Not tProOfertas(i).IsDescuentoNull Then .Dto = tProOfertas(i).Descuento

                            If Not tProOfertas(i).IsFechaInicioNull Then .FechaInicio = tProOfertas(i).FechaInicio
                            If Not tProOfertas(i).IsFechaFinalNull Then .FechaFin = tProOfertas(i).FechaFinal
                        End With
                    End If
                End If
            Next

            ' Conditions carry on the offers' count for the progress event.
            For i = 0 To tProCondicion.Count - 1
                intCont += 1

                IDFamilia = -1
                IDSubFamilia = -1
                IDArticulo = -1

                RaiseEvent onCondicionesProveedorMasUno(intCont, tProOfertas.Count + tProCondicion.Count)

                If Not IsDBNull(tProCondicion(i).Item("ProveedorID")) Then

                    If Not tProCondicion(i).IsFamiliaIDNull Then IDFamilia = tProCondicion(i).FamiliaID
                    If Not tProCondicion(i).IsSubFamiliaIDNull Then IDSubFamilia = tProCondicion(i).SubFamiliaID
                    If Not tProCondicion(i).IsArticuloIDNull Then IDArticulo = tProCondicion(i).ArticuloID

                    NuevoIDProveedor = ProveedoresDS.DameIDProveedor(Trim(tProveedores.FindByIDProveedor(tProCondicion(i).ProveedorID).RazonSocial))
                    NuevoIDFamilia = DameNuevoIDFamilia(oFamilias, IDFamilia)
                    NuevoIDSubFamilia = DameNuevoIDSubFamilia(oFamilias, IDSubFamilia)
                    NuevoIDArticulo = DameNuevoIDArticulo(oArticulos, IDArticulo)
                    If Not oTarifas.ExisteTarifaProveedor(NuevoIDProveedor, NuevoIDFamilia, NuevoIDSubFamilia, NuevoIDArticulo) Then

                        NuevoIDTarifaVenta = oTarifas.NuevoProveedor(NuevoIDProveedor)

                        With oTarifas.Tarifas.FindByIDTarifa(NuevoIDTarifaVenta)

                            If NuevoIDFamilia <> -1 Then
                                .FamiliaID = NuevoIDFamilia
                            End If

                            If NuevoIDSubFamilia <> -1 Then
                                .SubFamiliaID = NuevoIDSubFamilia
                            End If

                            If NuevoIDArticulo <> -1 Then
                                .ArticuloID = NuevoIDArticulo
                            End If

                            If Not tProCondicion(i).IsPrecioNetoNull Then .Precio = tProCondicion(i).PrecioNeto
                            If Not tProCondicion(i).IsDescuentoNull Then .Dto = tProCondicion(i).Descuento

                            If Not tProCondicion(i).IsFechaInicioNull Then .FechaInicio = tProCondicion(i).FechaInicio
                            If Not tProCondicion(i).IsFechaFinalNull Then .FechaFin = tProCondicion(i).FechaFinal
                        End With
                    End If
                End If
            Next

            RaiseEvent onCondicionesProveedorFin()

            ' The single save for every tariff row added since the prices stage: sale and purchase
            ' prices, customer conditions and supplier conditions.
            oTarifas.Actualizar(CType(-1, DataViewRowState))

#End Region

#Region " Traspaso Stocks "

            RaiseEvent onStockInicio()

            'Traspasamos los stock de almacen
            Dim oEstado As New EstadoAlmacenDS
            ' Existing warehouse state is loaded before the new stock rows are added.
            oEstado.Cargar()

            Me.tatAlmacenUbiLote.Fill(Me.tAlmacenUbiLote)

            Dim dtvEstadoTemp As New DataView
            dtvEstadoTemp.Table = oEstado.Estado_Almacen

            For i = 0 To tAlmacenUbiLote.Count - 1

                RaiseEvent onStockMasUno(i + 1, tAlmacenUbiLote.Count)

                ' Rows without TempCodigo are skipped. The article is found by trimmed code among
                ' the destination articles, new and existing, and rows with no match are skipped.
                If Not tAlmacenUbiLote(i).IsTempCodigoNull() Then
                    'obtenemos el id del producto
                    arrArticulos = oArticulos.Articulos.Select("Codigo='" & Trim(tAlmacenUbiLote(i).TempCodigo) & "'")

                    If arrArticulos.Length > 0 Then

                        ' Null locations and lot become empty strings, so the insert below
                        ' receives five strings in every case.
                        If Not tAlmacenUbiLote(i).IsUbicacion1Null Then
                            strUbicacion1 = Trim(tAlmacenUbiLote(i).Ubicacion1)
                        Else
                            strUbicacion1 = String.Empty
                        End If

                        If Not tAlmacenUbiLote(i).IsUbicacion2Null Then
                            strUbicacion2 = Trim(tAlmacenUbiLote(i).Ubicacion2)
                        Else
                            strUbicacion2 = String.Empty
                        End If

                        If Not tAlmacenUbiLote(i).IsUbicacion3Null Then
                            strUbicacion3 = Trim(tAlmacenUbiLote(i).Ubicacion3)
                        Else
                            strUbicacion3 = String.Empty
                        End If

                        If Not tAlmacenUbiLote(i).IsUbicacion4Null Then
                            strUbicacion4 = Trim(tAlmacenUbiLote(i).Ubicacion4)
                        Else
                            strUbicacion4 = String.Empty
                        End If

                        If Not tAlmacenUbiLote(i).IsLoteNull Then
                            strLote = Trim(tAlmacenUbiLote(i).Lote)
                        Else
                            strLote = String.Empty
                        End If

                        ' Caducidad goes to the insert overload that takes an expiry date only
                        ' when it is not null; otherwise the overload without it is called.
                        If Not tAlmacenUbiLote(i).IsCaducidadNull() Then
                            oEstado.Nuevo(arrArticulos(0)(oArticulos.Articulos.IDArticuloColumn.ColumnName), _
                                          tAlmacenUbiLote(i).Stock, strUbicacion1, strUbicacion2, _
                                          strUbicacion3, strUbicacion4, strLote, tAlmacenUbiLote(i).Caducidad)
                        Else
                            oEstado.Nuevo(arrArticulos(0)(oArticulos.Articulos.IDArticuloColumn.ColumnName), _
                                          tAlmacenUbiLote(i).Stock, strUbicacion1, strUbicacion2, _
                                          strUbicacion3, strUbicacion4, strLote)
                        End If
                    End If
                End If
            Next

            RaiseEvent onStockFin()

            ' All new stock rows are saved in one call.
            oEstado.Actualizar()

#End Region

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' This system's ID of a source family, matched on code, for the offers' and conditions'
    ''' duplicate check and insert; -1 when IDFamilia is -1 or no family has that code.
    ''' </summary>
    Private Function DameNuevoIDFamilia(ByVal oFamilias As FamiliasDS, ByVal IDFamilia As Integer) As Integer
        Try
            ' An unset level passes straight through as -1.
            If IDFamilia = -1 Then Return -1
            ' The source ID gives the source family's CodigoFamilia, which is searched as Codigo
            ' among the destination families, new ones included. A source ID missing from
            ' tFamilias makes FindByIDFamilia return Nothing; the property read then throws, and
            ' the Catch passes the exception on, ending Traspaso.
            Dim arrFamilias() As DataRow = oFamilias.Familias.Select("Codigo='" & tFamilias.FindByIDFamilia(IDFamilia).CodigoFamilia & "'")
            If arrFamilias.Length > 0 Then Return CType(arrFamilias(0), FamiliasDS.FamiliasRow).IDFamilia
            Return -1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' This system's ID of a source subfamily, matched on code alone, for the offers' and
    ''' conditions' duplicate check and insert; -1 when IDSubFamilia is -1 or no subfamily has that code.
    ''' </summary>
    Private Function DameNuevoIDSubFamilia(ByVal oFamilias As FamiliasDS, ByVal IDSubFamilia As Integer) As Integer
        Try
            If IDSubFamilia = -1 Then Return -1
            ' Only the code is compared, not the parent family; when several families hold a
            ' subfamily with this code, the first row Select returns is used.
            Dim arrSubFamilias() As DataRow = oFamilias.SubFamilias.Select("Codigo='" & tSubfamilias.FindByIDSubFamilia(IDSubFamilia).CodSubFamilia & "'")
            If arrSubFamilias.Length > 0 Then Return CType(arrSubFamilias(0), FamiliasDS.SubFamiliasRow).IDSubFamilia
            Return -1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' This system's ID of a source article, matched on code, for the offers' and conditions'
    ''' duplicate check and insert; -1 when IDArticulo is -1 or no article has that code.
    ''' </summary>
    Private Function DameNuevoIDArticulo(ByVal oArticulos As ArticulosDS, ByVal IDArticulo As Integer) As Integer
        Try
            If IDArticulo = -1 Then Return -1
            ' The source article's code is searched as Codigo among the destination articles,
            ' including those created by the articles stage.
            Dim arrArticulos() As DataRow = oArticulos.Articulos.Select("Codigo='" & tArticulos.FindByIDArticulo(IDArticulo).CodArticulo & "'")
            If arrArticulos.Length > 0 Then Return CType(arrArticulos(0), ArticulosDS.ArticulosRow).IDArticulo
            Return -1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
