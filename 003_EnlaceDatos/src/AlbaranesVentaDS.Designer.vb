Option Strict Off
Option Explicit On

Imports System.Data

Partial Public Class AlbaranesVentaDS
    Inherits DataSet
    Implements IMantenimiento
    Implements IReglas

    Private relationFK_Albaranes_Venta_Lineas_Albaranes_Venta As Global.System.Data.DataRelation

    Public Event onErrorCambioClienteConLineasEnlazadas As onErrorCambioClienteConLineasEnlazadasEventHandler
    Public Event onErrorCambioArticuloEnLineaEnlazada As onErrorCambioArticuloEnLineaEnlazadaEventHandler
    Public Event onErrorCambioArticuloConMovimientos As onErrorCambioArticuloConMovimientosEventHandler
    Public Event onCambioTarifaEnLinea As onCambioTarifaEnLineaEventHandler
    Public Event onAvisoPreparacion As onAvisoPreparacionEventHandler
    Public Event onAvisoClienteEfectosImpagados As onAvisoClienteEfectosImpagadosEventHandler
    Public Event onSeleccionarArticuloVariosCodigosBarras As onSeleccionarArticuloVariosCodigosBarrasEventHandler

#Region " Eventos "

    'Añadimos un valor por defecto a la fila que vamos a añadir
    Private Sub _Albaranes_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Albaranes.TableNewRow

        'sólo queremos cambiar el comportamiento cuando nos estamos utilizando 
        QuitarEventos()

        Try

            With CType(e.Row, AlbaranesVentaDS.Albaranes_VentaRow)
                .Abono = False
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
                .Portes = 0.0
                .PortesPagados = False
                .TempIDAlbaranVenta = .IDAlbaranVenta
                .TempNeto = 0.0
                .TempImporteTotal = 0.0
                .TempImporteSinPortes = 0.0
                .TempTienePendiente = False
                .TempValida = False
                .TempAgente = String.Empty
                .TempFormaPago = String.Empty
                .TempObservacionesPreparacion = String.Empty
                .TempClienteSinIVA = False
                .ImporteSOLO_LISTADO = 0.0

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
    Private Sub _AlbaranesLineas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _AlbaranesLineas.TableNewRow

        'sólo queremos cambiar el comportamiento cuando nos estamos utilizando 
        QuitarEventos()

        Try

            With CType(e.Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)
                .Cantidad = 0.0
                .TempCodigo = String.Empty
                .Descripcion = String.Empty
                .Dto = 0.0
                .Precio = 0.0
                .RecargoEquivalencia = False
                .TempNeto = 0.0
                .TempPendiente = 0.0
                .TempStock = 0.0
                .TempIDAlbaranVentaLinea = .IDAlbaranVentaLinea
                .TempValida = False
                .PrecioCosto = 0.0
                .TempPorcentajeIVA = 0.0
                .TempPorcentajeRecargo = 0.0
                .TempAlbaran = String.Empty
                .TempNombreComercial = String.Empty
            End With

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub
    Private Sub _BasesImponibles_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _BasesImponibles.TableNewRow

        Try

            With CType(e.Row, AlbaranesVentaDS.Bases_ImponiblesRow)
                .BaseImponible = 0.0
                .ImporteIVA = 0.0
                .ImporteRecargo = 0.0
                .IVA = 0.0
                .RecargoEquivalencia = 0.0
                .TieneRecargo = False
            End With

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub _Albaranes_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Albaranes.ColumnChanged

        'sólo queremos cambiar el comportamiento cuando nos estamos utilizando 
        QuitarEventos()

        Try

            Select Case e.Column.ColumnName
                Case Albaranes_Venta.TempImporteTotalColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, AlbaranesVentaDS.Albaranes_VentaRow)
                            .ImporteSOLO_LISTADO = .TempImporteTotal
                        End With
                    End If
                Case Albaranes_Venta.ClienteIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, AlbaranesVentaDS.Albaranes_VentaRow)
                            If Comun.SiEsDBNULL(Comun.DameValorSiExiste(e.Row, Albaranes_Venta.ClienteIDColumn.ColumnName, DataRowVersion.Current), -1) = e.ProposedValue Or Not TieneLineasEnlazadas(.IDAlbaranVenta) Then
                                .RazonSocial = ClientesDS.DameRazonSocial(CInt(e.ProposedValue))
                                .NombreComercial = ClientesDS.DameNombreComercial(CInt(e.ProposedValue))
                                .Direccion = ClientesDS.DameDireccion(CInt(e.ProposedValue))
                                .CodPostal = ClientesDS.DameCodPostal(CInt(e.ProposedValue))
                                .CIF = ClientesDS.DameCIF(CInt(e.ProposedValue))
                                .Poblacion = ClientesDS.DamePoblacion(CInt(e.ProposedValue))
                                .Provincia = ClientesDS.DameProvincia(CInt(e.ProposedValue))
                                .Pais = ClientesDS.DamePais(CInt(e.ProposedValue))
                                .Portes = ClientesDS.DamePortes(CInt(e.ProposedValue))
                                .FormaPagoID = ClientesDS.DameFormaPagoID(CInt(e.ProposedValue))
                                Dim Agente As Integer = ClientesDS.DameAgenteID(CInt(e.ProposedValue))
                                If Agente <> -1 Then
                                    .AgenteID = Agente
                                Else
                                    .Item("AgenteID") = DBNull.Value
                                End If
                                .TempImporteSinPortes = ClientesDS.DameImporteSinPortes(CInt(e.ProposedValue))

                                .TempObservacionesPreparacion = ClientesDS.DameObservacionesPreparacion(CInt(e.ProposedValue))
                                If CalculaSumaNeto(.IDAlbaranVenta) < .TempImporteSinPortes Then
                                    .PortesPagados = False
                                Else
                                    .PortesPagados = True
                                End If
                                CalculaImportesAlbaran(.IDAlbaranVenta)

                                Dim Avisos As String = ClientesDS.DameAvisosPreparacion(CInt(e.ProposedValue))
                                If Trim(Avisos) <> String.Empty Then
                                    RaiseEvent onAvisoPreparacion(Trim(Avisos))
                                End If

                                If ClientesDS.tieneEfectosImpagados(CInt(e.ProposedValue)) Then
                                    RaiseEvent onAvisoClienteEfectosImpagados()
                                End If

                                .TempClienteSinIVA = ClientesDS.DameClienteSinIva(CInt(e.ProposedValue))
                            Else
                                'no se puede modificar el cliente porque hay lineas que están enlazadas con pedidos
                                .Item(Albaranes_Venta.ClienteIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Venta.ClienteIDColumn.ColumnName, DataRowVersion.Current)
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
    Private Sub _AlbaranesLineas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _AlbaranesLineas.ColumnChanged

        'sólo queremos cambiar el comportamiento cuando nos estamos utilizando 
        QuitarEventos()

        Try

            Select Case e.Column.ColumnName
                Case Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        'comprobamos que hayamos cogido el último código puesto
                        With CType(e.Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)
                            If .IsPedidoLineaIDNull Then
                                If e.Row.RowState <> DataRowState.Added And e.Row.RowState <> DataRowState.Detached Then
                                    If e.ProposedValue <> Comun.DameValorSiExiste(e.Row, Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) Then
                                        .Item(Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                        RaiseEvent onErrorCambioArticuloConMovimientos()
                                        Exit Sub
                                    End If
                                End If

                                'modificamos la descripcion del código
                                .TempCodigo = ArticulosDS.DameCodigo(e.ProposedValue)
                                .Descripcion = ArticulosDS.DameDescripcion(e.ProposedValue)

                                Dim ClienteID As Integer = -1
                                Dim IDAlbaranVenta As Integer
                                If Not IsNothing(.GetParentRow(Me.Relations.Item(0).ToString)) Then
                                    If Not IsDBNull(.GetParentRow(Me.Relations.Item(0).ToString)(Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                                        ClienteID = .GetParentRow(Me.Relations.Item(0).ToString)(Albaranes_Venta.ClienteIDColumn.ColumnName)
                                    End If
                                    IDAlbaranVenta = .GetParentRow(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)(Albaranes_Venta.IDAlbaranVentaColumn.ColumnName)
                                End If
                                If ClienteID <> -1 Then
                                    Dim Tarifas As New TarifasDS
                                    Dim Info As TarifasDS.InfoPrecio = Tarifas.DamePrecio(TarifasDS.clTipoIVAES.Venta, ClienteID, e.ProposedValue, Date.Today, .Cantidad)
                                    .Precio = Info.Precio
                                    .Dto = Info.Dto
                                End If

                                .IVAID = ArticulosDS.DameIVAID(CInt(e.ProposedValue))
                                .TempPorcentajeIVA = IVADS.DameIVA(.IVAID)
                                .TempPorcentajeRecargo = IVADS.DameRecargoEquivalencia(.IVAID)
                                .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                                Dim tempEstado As New EstadoAlmacenDS
                                .TempStock = tempEstado.DameStock(e.ProposedValue)

                                Dim Tarifas2 As New TarifasDS
                                Dim Info2 As TarifasDS.InfoPrecio = Tarifas2.DamePrecio(TarifasDS.clTipoCoste.CosteMedioAdquisicionVenta, -1, e.ProposedValue, Date.Today, .Cantidad)
                                .PrecioCosto = Info2.Precio

                                If Not _EsTPV Then
                                    .Item("PrecioTPV") = DBNull.Value
                                End If
                            Else
                                .Item(Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                RaiseEvent onErrorCambioArticuloEnLineaEnlazada()
                            End If
                        End With
                    End If
                Case Albaranes_Venta_Lineas.TempCodigoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        'buscamos el código en la tabla artículos
                        With CType(e.Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)
                            Dim IDArticulo As Integer = ArticulosDS.DameIDArticulo(e.ProposedValue)
                            If IDArticulo = -1 Then
                                'puede que introduzcan el codigo de barras ean128
                                Dim idsConCodigoBarras As ArrayList = ArticulosDS.DameIDArticuloConCodigoBarras(e.ProposedValue)
                                If idsConCodigoBarras.Count > 0 Then
                                    If idsConCodigoBarras.Count = 1 Then
                                        IDArticulo = idsConCodigoBarras(0)
                                        .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                                    Else
                                        RaiseEvent onSeleccionarArticuloVariosCodigosBarras(e.ProposedValue, IDArticulo)
                                        If IDArticulo <> -1 Then
                                            .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                                        End If
                                    End If
                                End If
                            End If
                            If IDArticulo <> -1 And .IsPedidoLineaIDNull() Then
                                'Comprobamos que no tenga movimientos de serie o lote, sólo cuando cambiemos
                                'Si es nuevo no tiene movimientos
                                If e.Row.RowState <> DataRowState.Added And e.Row.RowState <> DataRowState.Detached Then
                                    If IDArticulo <> Comun.DameValorSiExiste(e.Row, Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) Then
                                        .Item(Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                        .TempCodigo = ArticulosDS.DameCodigo(.ArticuloID)
                                        RaiseEvent onErrorCambioArticuloConMovimientos()
                                        Exit Sub
                                    End If
                                End If
                                'modificamos la descripcion del código
                                .ArticuloID = IDArticulo
                                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)

                                Dim ClienteID As Integer = -1
                                Dim IDAlbaranVenta As Integer
                                If Not IsNothing(.GetParentRow(Me.Relations.Item(0).ToString)) Then
                                    If Not IsDBNull(.GetParentRow(Me.Relations.Item(0).ToString)(Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                                        ClienteID = .GetParentRow(Me.Relations.Item(0).ToString)(Albaranes_Venta.ClienteIDColumn.ColumnName)
                                    End If
                                    IDAlbaranVenta = .GetParentRow(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)(Albaranes_Venta.IDAlbaranVentaColumn.ColumnName)
                                End If
                                If ClienteID <> -1 Then
                                    Dim Tarifas As New TarifasDS
                                    Dim Info As TarifasDS.InfoPrecio = Tarifas.DamePrecio(TarifasDS.clTipoIVAES.Venta, ClienteID, .ArticuloID, Date.Today, .Cantidad)
                                    .Precio = Info.Precio
                                    .Dto = Info.Dto
                                End If

                                .IVAID = ArticulosDS.DameIVAID(IDArticulo)

                                .TempPorcentajeIVA = IVADS.DameIVA(.IVAID)
                                .TempPorcentajeRecargo = IVADS.DameRecargoEquivalencia(.IVAID)

                                .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                                Dim tempEstado As New EstadoAlmacenDS
                                .TempStock = tempEstado.DameStock(IDArticulo)

                                Dim Tarifas2 As New TarifasDS
                                Dim Info2 As TarifasDS.InfoPrecio = Tarifas2.DamePrecio(TarifasDS.clTipoCoste.CosteMedioAdquisicionVenta, -1, .ArticuloID, Date.Today, .Cantidad)
                                .PrecioCosto = Info2.Precio

                                If Not _EsTPV Then
                                    .Item("PrecioTPV") = DBNull.Value
                                End If
                            Else
                                If Not .IsNull(Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName) Then
                                    .TempCodigo = ArticulosDS.DameCodigo(.ArticuloID)
                                Else
                                    .TempCodigo = String.Empty
                                    .Descripcion = String.Empty
                                End If
                                If Not .IsPedidoLineaIDNull Then
                                    RaiseEvent onErrorCambioArticuloEnLineaEnlazada()
                                End If
                            End If
                        End With
                    End If
                Case Albaranes_Venta_Lineas.CantidadColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)
                            Dim ClienteID As Integer = -1
                            Dim IDAlbaranVenta As Integer
                            If Not IsNothing(.GetParentRow(Me.Relations.Item(0).ToString)) Then
                                If Not IsDBNull(.GetParentRow(Me.Relations.Item(0).ToString)(Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                                    ClienteID = .GetParentRow(Me.Relations.Item(0).ToString)(Albaranes_Venta.ClienteIDColumn.ColumnName)
                                End If
                                IDAlbaranVenta = .GetParentRow(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)(Albaranes_Venta.IDAlbaranVentaColumn.ColumnName)
                            End If
                            If ClienteID <> -1 And Not IsDBNull(.Item(Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName)) Then
                                Dim Tarifas As New TarifasDS
                                Dim Info As TarifasDS.InfoPrecio = Tarifas.DamePrecio(TarifasDS.clTipoIVAES.Venta, ClienteID, .ArticuloID, Date.Today, .Cantidad)
                                If Info.Precio <> .Precio Or Info.Dto <> .Dto Then
                                    RaiseEvent onCambioTarifaEnLinea(Info.Precio, Info.Dto)
                                End If
                            End If
                            .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)
                            If Not .IsPedidoLineaIDNull Then
                                .TempPendiente = PedidosDS.DamePendiente(.PedidoLineaID, .IDAlbaranVentaLinea, .Cantidad)
                            End If

                            'Modificamos el Precio de costo
                            If Not IsDBNull(.Item(Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName)) Then
                                Dim Tarifas2 As New TarifasDS
                                Dim Info2 As TarifasDS.InfoPrecio = Tarifas2.DamePrecio(TarifasDS.clTipoCoste.CosteMedioAdquisicionVenta, -1, .ArticuloID, Date.Today, CDec(e.ProposedValue))
                                .PrecioCosto = Info2.Precio
                            End If

                            If Not _EsTPV Then
                                .Item("PrecioTPV") = DBNull.Value
                            End If
                        End With
                    End If
                Case Albaranes_Venta_Lineas.PrecioColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)

                            Dim IDAlbaranVenta As Integer
                            If Not IsNothing(.GetParentRow(Me.Relations.Item(0).ToString)) Then
                                IDAlbaranVenta = .GetParentRow(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)(Albaranes_Venta.IDAlbaranVentaColumn.ColumnName)
                            End If

                            .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                            If Not _EsTPV Then
                                .Item("PrecioTPV") = DBNull.Value
                            End If
                        End With
                    End If
                Case Albaranes_Venta_Lineas.DtoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, AlbaranesVentaDS.Albaranes_Venta_LineasRow)
                            Dim IDAlbaranVenta As Integer
                            If Not IsNothing(.GetParentRow(Me.Relations.Item(0).ToString)) Then
                                IDAlbaranVenta = .GetParentRow(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)(Albaranes_Venta.IDAlbaranVentaColumn.ColumnName)
                            End If

                            .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                            If Not .IsPrecioTPVNull Then
                                Dim PrecioTPV As Decimal
                                PrecioTPV = Math.Round(.Precio * (1 + (IVADS.DameIVA(ArticulosDS.DameIVAID(.ArticuloID)) / 100)), 2)
                                .PrecioTPV = Math.Round(PrecioTPV - (PrecioTPV * .Dto / 100), 2)
                            End If

                            If Not _EsTPV Then
                                .Item("PrecioTPV") = DBNull.Value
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
    Private Sub _AlbaranesLineas_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) _
                Handles _AlbaranesLineas.RowChanged

        Try
            QuitarEventos()

            If Not IsNothing(e.Row.GetParentRow(Me.Relations.Item(0))) Then
                With CType(e.Row.GetParentRow(Me.Relations.Item(0)), AlbaranesVentaDS.Albaranes_VentaRow)
                    Dim TotalNeto As Decimal = CalculaSumaNeto(.IDAlbaranVenta)
                    If TotalNeto <> .TempNeto Then
                        If TotalNeto < .TempImporteSinPortes Then
                            .PortesPagados = False
                        Else
                            .PortesPagados = True
                        End If
                    End If
                    CalculaImportesAlbaran(.IDAlbaranVenta)

                    'columna solo de lectura para mostrar si el albarán tiene líneas pendientes
                    .TempTienePendiente = AlbaranTienePendiente(.IDAlbaranVenta)
                End With
            End If

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub
    Private Sub _AlbaranesLineas_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles _AlbaranesLineas.RowDeleted

        Try
            QuitarEventos()

            For i As Integer = 0 To Me.Albaranes_Venta.Count - 1
                With Me.Albaranes_Venta(i)
                    Dim TotalNeto As Decimal = CalculaSumaNeto(.IDAlbaranVenta)
                    If TotalNeto <> .TempNeto Then
                        If TotalNeto < .TempImporteSinPortes Then
                            .PortesPagados = False
                        Else
                            .PortesPagados = True
                        End If
                    End If
                    CalculaImportesAlbaran(.IDAlbaranVenta)

                    'columna solo de lectura para mostrar si el albarán tiene líneas pendientes
                    .TempTienePendiente = AlbaranTienePendiente(.IDAlbaranVenta)
                End With
            Next

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub
#End Region


End Class
