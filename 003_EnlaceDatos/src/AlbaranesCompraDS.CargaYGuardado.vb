Option Strict Off
Option Explicit On

Partial Public Class AlbaranesCompraDS
    Inherits System.Data.DataSet
    Implements IMantenimiento
    Implements IReglas

    'factor de ordenación
    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal Value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = Value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            _ColumnaDevolver = Value
        End Set
    End Property

    'para datagridcombobox
    '#########################################################
    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property
    '#########################################################

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            _ColumnaAgrupacion = Value
        End Set
    End Property

    ''' <summary>
    ''' Wraps the single ID in a list and defers to the list overload; the result is headers plus
    ''' lines loaded.
    ''' </summary>
    Public Function Cargar(ByVal IDAlbaran As Integer) As Integer
        Try
            Dim arrayDatos As New ArrayList
            arrayDatos.Add(IDAlbaran)
            Return Cargar(arrayDatos)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Try
            ' With an empty list nothing is cleared or loaded and the function falls through,
            ' returning Integer's default 0.
            If ID.Count > 0 Then
                ' The IDs are joined by Comun.ArrayListToString into an IN list and the whole load
                ' goes through Cargar(Filtro).
                Return Cargar("IDAlbaranCompra IN (" & Comun.ArrayListToString(ID) & ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Appends the filter as a WHERE to both adapters' select text; lines are limited by a subquery
    ''' on the same header filter, so only lines of the loaded headers arrive.
    ''' </summary>
    Public Function Cargar(ByVal Filtro As String) As Integer
        ' The base select texts are saved here and put back in Finally, so the next load starts
        ' from the unfiltered query even after an error.
        Dim sqlAlbTmp As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim sqlAlbLinTmp As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            ' Detaches the column and row handlers while the tables are filled, so loading
            ' triggers none of their recalculation; PonerEventos in Finally reattaches them.
            Me.QuitarEventos()

            ' Clear drops the rows and pending changes of both tables before the new set is
            ' loaded.
            Clear()

            '24-07-2008: añadido respecto a la función anterior
            If LTrim(RTrim(Filtro)) <> String.Empty Then
                taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp & " WHERE " & LTrim(RTrim(Filtro))
                taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp & " WHERE AlbaranCompraID IN (SELECT IDAlbaranCompra FROM Albaranes_Compra WHERE " & LTrim(RTrim(Filtro)) & ")"
            End If

            'Llena
            taAlbaranes.Fill(Albaranes_Compra)
            ' Headers are filled first, so each line's parent row is already present when the line
            ' arrives.
            taAlbaranesLineas.Fill(Albaranes_Compra_Lineas)

            'Añadimos albaranes y lineas virtuales para que en el datagrid podamos tener agrupacion por febrica 
            AñadeTempAlbaranesLineas()
            AñadeTempAlbaran()
            Me.AcceptChanges()

            ' For example 3 headers with 10 lines returns 13.
            Return Albaranes_Compra.Count + Albaranes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            ' Restored after PonerEventos in every outcome, including the blank-filter case where
            ' nothing was changed.
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp

            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp
        End Try
    End Function

    ''' <summary>
    ''' Loads only headers, and only when TablaMantenimiento is the headers table; any other table
    ''' leaves the dataset cleared and returns 0.
    ''' </summary>
    Public Function CargarMantenimiento(ByVal Abonos As Boolean) As Integer
        Try
            Me.QuitarEventos()
            Me.Clear()

            'Mantenimiento
            Select Case TablaMantenimiento.TableName
                Case Albaranes_Compra.TableName
                    taAlbaranes.CargarMantenimiento(Albaranes_Compra, Abonos)
            End Select

            Return Albaranes_Compra.Count

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Same filtering as Cargar(Filtro) but without the temp additions; with CargarLineas False the
    ''' lines table stays empty after Clear, so the count is headers only.
    ''' </summary>
    Public Function CargarMantenimiento(ByVal Filtro As String, Optional ByVal CargarLineas As Boolean = True) As Integer
        Dim sqlAlbTmp As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim sqlAlbLinTmp As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            Me.QuitarEventos()

            Me.Clear()

            '24-07-2008: añadido respecto a la función anterior
            If LTrim(RTrim(Filtro)) <> String.Empty Then
                taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp & " WHERE " & LTrim(RTrim(Filtro))
                taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp & " WHERE AlbaranCompraID IN (SELECT IDAlbaranCompra FROM Albaranes_Compra WHERE " & LTrim(RTrim(Filtro)) & ")"
            End If

            'Llena
            taAlbaranes.Fill(Albaranes_Compra)

            ' With CargarLineas False the line query is still rewritten and later restored, but
            ' never run.
            If CargarLineas Then taAlbaranesLineas.Fill(Albaranes_Compra_Lineas)
            Me.AcceptChanges()

            Return Albaranes_Compra.Count + Albaranes_Compra_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp
        End Try
    End Function
    ''' <summary>
    ''' Loads headers only, those with no FacturaCompraID for the given supplier; no lines are
    ''' loaded, so Albaranes_Compra_Lineas is empty afterwards.
    ''' </summary>
    Public Function CargarMantenimientoNoFacturados(ByVal IDProveedor As Integer) As Integer
        'aquellos albaranes que no tienen ninguna línea facturada
        Dim sqlAlbTmp As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText

        Try
            Me.QuitarEventos()
            Me.Clear()

            ' IDProveedor is an Integer, so the appended text is always a plain number.
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp & " WHERE FacturaCompraID IS NULL AND ProveedorID=" & IDProveedor

            'Llena
            taAlbaranes.Fill(Albaranes_Compra)

            Return Albaranes_Compra.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp
        End Try
    End Function
    Public Function CargarIDFactura(ByVal IDFactura As Integer) As Integer
        Try
            Dim arrayDatos As New ArrayList
            arrayDatos.Add(IDFactura)
            Return CargarIDFactura(arrayDatos)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function CargarIDFactura(ByVal IDFactura As ArrayList) As Integer
        Try
            ' Loads every albaran linked to any of the invoices, with its lines, through
            ' Cargar(Filtro); an empty list returns 0 and keeps the current data.
            If IDFactura.Count > 0 Then
                Return Cargar("FacturaCompraID IN (" & Comun.ArrayListToString(IDFactura) & ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Sub AñadeAlbaran(ByVal IDAlbaran As Integer)
        Try
            Dim arrayDatos As New ArrayList
            arrayDatos.Add(IDAlbaran)
            AñadeAlbaran(arrayDatos)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Unlike Cargar, no Clear happens, so the fetched albaranes join those already loaded; because
    ''' the tables have primary keys, Fill refreshes rows already present instead of duplicating
    ''' them.
    ''' </summary>
    Private Sub AñadeAlbaran(ByVal IDAlbaran As ArrayList)
        Dim sqlAlbTmp As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim sqlAlbLinTmp As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            'Eliminamos eventos 
            Me.QuitarEventos()

            ' An empty list fetches nothing, but events are still removed and restored in pairs.
            If IDAlbaran.Count > 0 Then
                'Cargamos solo los albaranes con los id pasados en el where
                taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp & " WHERE IDAlbaranCompra IN (" & Comun.ArrayListToString(IDAlbaran) & ")"
                taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp & " WHERE AlbaranCompraID IN (" & Comun.ArrayListToString(IDAlbaran) & ")"

                'Llena
                taAlbaranes.Fill(Albaranes_Compra)
                taAlbaranesLineas.Fill(Albaranes_Compra_Lineas)

                'Añadimos albaranes y lineas virtuales para que en el datagrid podamos tener agrupacion por febrica 
                AñadeTempAlbaranesLineas()
                AñadeTempAlbaran()
            End If
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()

            taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp

            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp
        End Try
    End Sub

    '16/04/08: de momento las operaciones de datasets seguirán en procedimientos almacenados 

    Public Function Nuevo(ByVal Abono As Boolean) As Integer
        ' Creates an empty header dated today with the system's supplier payment form; the row
        ' stays in Added state until Actualizar inserts it, and its IDAlbaranCompra is returned as
        ' the table holds it after adding.
        Try
            QuitarEventos()

            Dim AlbaranNuevoRow As AlbaranesCompraDS.Albaranes_CompraRow
            AlbaranNuevoRow = Albaranes_Compra.NewAlbaranes_CompraRow

            With AlbaranNuevoRow
                .Abono = Abono
                .FechaAlta = Date.Today
                .FormaPagoID = EnlaceDatos.FormasPagoDS.DameFormaPagoProvedoresSistema()
            End With

            Albaranes_Compra.AddAlbaranes_CompraRow(AlbaranNuevoRow)

            Return AlbaranNuevoRow.IDAlbaranCompra
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function
    ''' <summary>
    ''' Builds an albaran from a purchase order: the header copies the order's header fields and one
    ''' line is made for each order line still pending; returns -1 when the order is missing or
    ''' nothing is pending.
    ''' </summary>
    Public Function Nuevo(ByVal IDOrdenCompra As Integer) As Integer
        '--------------------------
        '  Alta nuevo Albaran a partir de una orden de Compra
        '----------------------------

        Try
            QuitarEventos()
            Dim miOrdenesCompra As New OrdenesCompraDS

            ' Cargar returns 0 when the order is not found, which ends in -1 without touching this
            ' dataset.
            If miOrdenesCompra.Cargar(IDOrdenCompra) > 0 Then

                '12/08/08: cogemos los importes de portes y no portes

                Dim oOrdenesCompraRow As OrdenesCompraDS.Ordenes_CompraRow

                ' The order row is found by key after the load; its Portes, PortesPagados and
                ' TempImporteSinPortes are copied so the albaran starts with the order's amounts.
                oOrdenesCompraRow = miOrdenesCompra.Ordenes_Compra.FindByIDOrdenCompra(IDOrdenCompra)

                Dim oAlbCompraCabeceraNuevoRow As AlbaranesCompraDS.Albaranes_CompraRow
                oAlbCompraCabeceraNuevoRow = Albaranes_Compra.NewAlbaranes_CompraRow

                With oAlbCompraCabeceraNuevoRow
                    .CIF = oOrdenesCompraRow.CIF
                    .ProveedorID = oOrdenesCompraRow.ProveedorID
                    .CodPostal = oOrdenesCompraRow.CodPostal
                    .Direccion = oOrdenesCompraRow.Direccion
                    .FechaAlta = oOrdenesCompraRow.FechaAlta
                    .FormaPagoID = oOrdenesCompraRow.FormaPagoID
                    .NombreComercial = oOrdenesCompraRow.NombreComercial
                    .Observaciones = oOrdenesCompraRow.Observaciones
                    .Pais = oOrdenesCompraRow.Pais
                    .Poblacion = oOrdenesCompraRow.Poblacion
                    .Provincia = oOrdenesCompraRow.Provincia
                    .RazonSocial = oOrdenesCompraRow.RazonSocial
                    .Portes = oOrdenesCompraRow.Portes
                    .PortesPagados = oOrdenesCompraRow.PortesPagados
                    .TempImporteSinPortes = oOrdenesCompraRow.TempImporteSinPortes
                End With
                ' The header is added before its lines, which are then created with its
                ' IDAlbaranCompra.
                Albaranes_Compra.AddAlbaranes_CompraRow(oAlbCompraCabeceraNuevoRow)

                'creamos las lineas
                Dim oOrdenesCompraLineasNuevoRow As OrdenesCompraDS.Ordenes_Compra_LineasRow
                Dim i As Integer
                'iniciamos el control de error
                Dim LineasGeneradas As Boolean = True

                ' LineasGeneradas stays True only while no line has been created; the first
                ' generated line sets it False, so True after the loop means the albaran is empty.
                For i = 0 To miOrdenesCompra.Ordenes_Compra_Lineas.Count - 1
                    oOrdenesCompraLineasNuevoRow = miOrdenesCompra.Ordenes_Compra_Lineas(i)

                    'solo se generan lineas incumplidas
                    '21/03/08: tb se generan lineas que aun no han llegado

                    If Not oOrdenesCompraLineasNuevoRow.Cumplimentada AndAlso (oOrdenesCompraLineasNuevoRow.Cantidad - oOrdenesCompraLineasNuevoRow.TempCantidadServida) > 0 Then
                        ' A line is copied only if it is not Cumplimentada and something remains:
                        ' Cantidad 10 with TempCantidadServida 4 gives a line of 6, while 10 and
                        ' 10 is skipped.
                        NuevaLinea(oAlbCompraCabeceraNuevoRow.IDAlbaranCompra, _
                                    oOrdenesCompraLineasNuevoRow.IDOrdenCompraLinea, _
                                    oOrdenesCompraLineasNuevoRow.ArticuloID, _
                                    oOrdenesCompraLineasNuevoRow.Descripcion, _
                                    oOrdenesCompraLineasNuevoRow.Cantidad - oOrdenesCompraLineasNuevoRow.TempCantidadServida, _
                                    oOrdenesCompraLineasNuevoRow.Precio, _
                                    oOrdenesCompraLineasNuevoRow.Dto, _
                                    oOrdenesCompraLineasNuevoRow.RecargoEquivalencia)
                        'control de error
                        LineasGeneradas = False
                    End If
                Next

                'control de error

                If LineasGeneradas = True Then
                    ' The event fires before the header is removed; removing the Added row leaves
                    ' nothing of this albaran to save.
                    RaiseEvent onErrorAlbaranSinLineas()
                    'eliminamos el albarán creado
                    Albaranes_Compra.Rows.Remove(oAlbCompraCabeceraNuevoRow)
                    Return -1 'devolvemos osocosa
                End If

                ' Totals are computed only after all lines exist.
                CalculaImportesAlbaran(oAlbCompraCabeceraNuevoRow.IDAlbaranCompra)
                Return oAlbCompraCabeceraNuevoRow.IDAlbaranCompra
            Else
                Return -1 'devolvemos osocosa
            End If

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Sub NuevaLinea(ByVal IDAlbaranCompra As Integer, ByVal IDOrdenCompraLinea As Integer)
        Try
            Dim arrayDatos As New ArrayList
            arrayDatos.Add(IDOrdenCompraLinea)
            NuevaLinea(IDAlbaranCompra, arrayDatos)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' For each order line, the article, description, price, discount and RE come from separate
    ''' OrdenesCompraDS lookups, and the quantity is what remains, DameCantidad minus
    ''' DameCantidadServida. An empty list adds nothing.
    ''' </summary>
    Public Sub NuevaLinea(ByVal IDAlbaranCompra As Integer, ByVal IDOrdenCompraLinea As ArrayList)
        Try
            If IDOrdenCompraLinea.Count > 0 Then
                Dim i As Integer
                For i = 0 To IDOrdenCompraLinea.Count - 1
                    'pasamos la cantidad a servir 
                    'Cantidad - cantidad servida
                    NuevaLinea(IDAlbaranCompra, _
                                CInt(IDOrdenCompraLinea.Item(i)), _
                               OrdenesCompraDS.DameArticuloID(CInt(IDOrdenCompraLinea.Item(i))), _
                               OrdenesCompraDS.DameDescripcion(CInt(IDOrdenCompraLinea.Item(i))), _
                                OrdenesCompraDS.DameCantidad(CInt(IDOrdenCompraLinea.Item(i))) - OrdenesCompraDS.DameCantidadServida(CInt(IDOrdenCompraLinea.Item(i))), _
                                OrdenesCompraDS.DamePrecio(CInt(IDOrdenCompraLinea.Item(i))), _
                                OrdenesCompraDS.DameDto(CInt(IDOrdenCompraLinea.Item(i))), _
                                OrdenesCompraDS.DameRecargoEquivalencia(CInt(IDOrdenCompraLinea.Item(i))))
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds a line for an article given directly: code and description come from ArticulosDS, and
    ''' price and discount come from the supplier's tariff.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDAlbaranCompra As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal) As Integer
        Try
            QuitarEventos()
            Dim AlbaranesCompraLineaNuevoRow As AlbaranesCompraDS.Albaranes_Compra_LineasRow
            AlbaranesCompraLineaNuevoRow = Albaranes_Compra_Lineas.NewAlbaranes_Compra_LineasRow

            With AlbaranesCompraLineaNuevoRow
                .AlbaranCompraID = IDAlbaranCompra

                '12/08/08: miramos si el proveedor está sujeto a RE
                If Not IsDBNull(Albaranes_Compra.FindByIDAlbaranCompra(IDAlbaranCompra)(Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                    ' The header must already be in Albaranes_Compra, or FindByIDAlbaranCompra
                    ' returns Nothing and the index throws; RE is taken from the company only when
                    ' the header has a supplier.
                    .RecargoEquivalencia = EmpresaDS.DameRecargoEquivalencia()
                End If

                .ArticuloID = IDArticulo
                .Cantidad = Cantidad

                '11/03/08 ¿Porqué se situaban estos campos en la línea del pedido a proveedor?
                'con OrdenCompraLineaID había que pasar dos parámetros al stored procedure y otros solo con
                'IDArticuloID , Cantidad servida y Cantidad

                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)

                'miro si el proveedor tiene alguna tarifa

                Dim proveedorID As Integer = -1
                ' The supplier is read through the parent relation, which depends on
                ' AlbaranCompraID having been set at the top of this block.
                If Not IsDBNull(.GetParentRow(relationFK_Albaranes_Compra_Lineas_Albaranes_Compra).Item(Me.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                    proveedorID = .GetParentRow(relationFK_Albaranes_Compra_Lineas_Albaranes_Compra).Item(Me.Albaranes_Compra.ProveedorIDColumn.ColumnName)
                End If

                ' -1 marks a header without supplier; Precio and Dto then keep their defaults and
                ' TempNeto below is computed from them.
                If proveedorID <> -1 Then
                    Dim oTarifasDS As New TarifasDS
                    Dim infoPrecio As EnlaceDatos.TarifasDS.InfoPrecio
                    ' The tariff is looked up for today and for .Cantidad, so Cantidad must be
                    ' assigned before this call.
                    infoPrecio = oTarifasDS.DamePrecio(1, proveedorID, IDArticulo, Date.Today, .Cantidad)
                    .Precio = infoPrecio.Precio
                    .Dto = infoPrecio.Dto
                End If

                .IVAID = ArticulosDS.DameIVAID(IDArticulo)
                ' Computed only after Precio and Dto are final.
                .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                Dim ds As New EstadoAlmacenDS
                ' TempStock is set once, when the line is created.
                .TempStock = ds.DameStock(IDArticulo)
            End With

            Albaranes_Compra_Lineas.AddAlbaranes_Compra_LineasRow(AlbaranesCompraLineaNuevoRow)

            Return AlbaranesCompraLineaNuevoRow.IDAlbaranCompraLinea
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Overload fed with explicit values by Nuevo and by the list overload; unlike the article
    ''' overload it takes RE from the caller and does no tariff or stock lookup.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDAlbaranCompra As Integer, ByVal IDOrdenCompraLinea As Integer, _
                               ByVal IDArticulo As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, _
                               ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal RecargoEquivalencia As Boolean) As Integer

        '  Alta nueva linea en un Albaran de Compra
        '  Añadimos información que no se encuentra en la BBDD

        Try
            QuitarEventos()

            Dim AlbaranesCompraLineaNuevoRow As Albaranes_Compra_LineasRow
            AlbaranesCompraLineaNuevoRow = Albaranes_Compra_Lineas.NewAlbaranes_Compra_LineasRow

            With AlbaranesCompraLineaNuevoRow
                .OrdenCompraLineaID = IDOrdenCompraLinea
                .ArticuloID = IDArticulo
                .Descripcion = Descripcion
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                .Cantidad = Cantidad
                'pendiente de vincular
                .TempPendiente = OrdenesCompraDS.DamePendiente(.OrdenCompraLineaID, .IDAlbaranCompraLinea, .Cantidad)
                .Precio = Precio
                .Dto = Dto

                .IVAID = ArticulosDS.DameIVAID(IDArticulo)

                .RecargoEquivalencia = RecargoEquivalencia

                .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)

                ' Nothing in this block depends on AlbaranCompraID, so it can be set last.
                .AlbaranCompraID = IDAlbaranCompra


            End With

            Albaranes_Compra_Lineas.AddAlbaranes_Compra_LineasRow(AlbaranesCompraLineaNuevoRow)

            Return AlbaranesCompraLineaNuevoRow.IDAlbaranCompraLinea

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' The row is created through DataView.AddNew, so it belongs to the view and stays in edit
    ''' until the caller ends or cancels the edit on the returned DataRowView.
    ''' </summary>
    Public Function NuevaLinea(ByVal miview As DataView, _
                                ByVal IDAlbaran As Integer) As DataRowView

        Try
            QuitarEventos()

            Dim fila As System.Data.DataRowView = miview.AddNew
            Dim AlbaranCompraLineaNuevoRow As AlbaranesCompraDS.Albaranes_Compra_LineasRow = CType(fila.Row, AlbaranesCompraDS.Albaranes_Compra_LineasRow)

            AlbaranCompraLineaNuevoRow.AlbaranCompraID = IDAlbaran

            '12/08/08: miramos si el proveedor está sujeto a RE
            If Not IsDBNull(Albaranes_Compra.FindByIDAlbaranCompra(IDAlbaran)(Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                ' The header for IDAlbaran must be loaded, as in the article overload.
                AlbaranCompraLineaNuevoRow.RecargoEquivalencia = EmpresaDS.DameRecargoEquivalencia()
            End If

            Return fila

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Actualizar runs inside a TransaccionAGI; Complete is called only when it did not return -1,
    ''' and an exception skips Complete as well.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Dim respuesta As Integer

            Using transaccion As New TransaccionAGI
                respuesta = Actualizar()
                If respuesta <> -1 Then transaccion.Complete()
            End Using

            Return respuesta
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Saves in a fixed order: codes are assigned and stock movements generated, then lines are
    ''' deleted before headers, modifications are sent, headers are inserted before lines, and
    ''' finally the movements are saved. A -1 from the movements step returns before any albaran row
    ''' is sent.
    ''' </summary>
    Public Function Actualizar() As Integer
        QuitarEventos()

        Try
            Dim lNumCambios As Integer = 0

            ' AsignacionCodigos runs before the movements and updates, so codes are in place when
            ' the rows are sent.
            AsignacionCodigos()

            Dim lNumCambiosMovimientosArticulo As Integer

            Dim Movimientos As New MovimientosAlmacenDS

            ' Runs before any Update, while every row still carries its pending state; a -1 makes
            ' Actualizar return -1 with nothing written.
            lNumCambiosMovimientosArticulo = GeneraMovimientosAlmacen(Movimientos)

            If lNumCambiosMovimientosArticulo <> -1 Then
                lNumCambios = lNumCambios + lNumCambiosMovimientosArticulo
            Else
                Return -1
            End If

            'Para que no de error de FK
            lNumCambios = lNumCambios + taAlbaranesLineas.Update(Albaranes_Compra_Lineas.Select("", "", DataViewRowState.Deleted))
            lNumCambios = lNumCambios + taAlbaranes.Update(Albaranes_Compra.Select("", "", DataViewRowState.Deleted))

            ' Modified rows follow the deletes; each Update gets rows in a single state only, so
            ' the order between the two tables is set here and not by the adapters.
            lNumCambios = lNumCambios + taAlbaranesLineas.Update(Albaranes_Compra_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            lNumCambios = lNumCambios + taAlbaranes.Update(Albaranes_Compra.Select("", "", DataViewRowState.ModifiedCurrent))

            lNumCambios = lNumCambios + taAlbaranes.Update(Albaranes_Compra.Select("", "", DataViewRowState.Added))

            '19/08/08: Insertamos primero en la tabla de cabeceras y después en las tablas de detalle
            'debido a que estan gestionadas por servidor
            lNumCambios = lNumCambios + taAlbaranesLineas.Update(Albaranes_Compra_Lineas.Select("", "", DataViewRowState.Added))

            ' Runs only after the inserts, so any ID the new rows received during Update is
            ' available when the movements are linked.
            ActualizaIDsMovimientos(Movimientos)

            Movimientos.Actualizar()

            'Actualizamos TempEstados
            AñadeTempAlbaranesLineas()

            ' Accepted after the temp values are recomputed, so the recomputation itself is not
            ' left as a pending change.
            Me.AcceptChanges()

            ' The total adds the movements count to the rows sent by each Update; for example 2
            ' movements, 1 modified header and 3 new lines give 6.
            Return lNumCambios
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Same save order as Actualizar, with headers inserted before lines, but no stock movements
    ''' are generated or saved.
    ''' </summary>
    Public Function ActualizarSimple_NO_UTILIZAR() As Integer
        QuitarEventos()

        Try
            Dim lNumCambios As Integer = 0

            AsignacionCodigos()

            'Para que no de error de FK
            lNumCambios = lNumCambios + taAlbaranesLineas.Update(Albaranes_Compra_Lineas.Select("", "", DataViewRowState.Deleted))
            lNumCambios = lNumCambios + taAlbaranes.Update(Albaranes_Compra.Select("", "", DataViewRowState.Deleted))

            lNumCambios = lNumCambios + taAlbaranesLineas.Update(Albaranes_Compra_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            lNumCambios = lNumCambios + taAlbaranes.Update(Albaranes_Compra.Select("", "", DataViewRowState.ModifiedCurrent))

            lNumCambios = lNumCambios + taAlbaranes.Update(Albaranes_Compra.Select("", "", DataViewRowState.Added))
            lNumCambios = lNumCambios + taAlbaranesLineas.Update(Albaranes_Compra_Lineas.Select("", "", DataViewRowState.Added))

            Me.AcceptChanges()

            Return lNumCambios
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Sends only the header rows that match Filtro; Select with no row state takes current rows,
    ''' so deleted headers and all lines are not sent.
    ''' </summary>
    Public Function Actualizar(ByVal Filtro As String) As Integer
        QuitarEventos()

        Try
            Return taAlbaranes.Update(Albaranes_Compra.Select(Filtro, ""))
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Clear runs before Cargar, so an empty list leaves the dataset empty and returns 0, unlike a
    ''' call to Cargar alone.
    ''' </summary>
    Public Function CargarListado(ByVal IDs As ArrayList) As Integer
        Try
            Me.Clear()
            Return Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function CargarListado(ByVal Desde As Date, ByVal Hasta As Date) As Integer
        'Carga los albaranes entre una fecha desde y hasta.
        'Utiliza la función Cargar() pasando en el filtro de la cláusula WHERE del SqlCommand

        Try
            Me.Clear()
            ' Both bounds are inclusive; the dates go through FechaSQL into a filter on
            ' Albaranes_Compra.FechaAlta.
            Return Cargar("Albaranes_Compra.FechaAlta >= '" & FechaSQL(Desde) & "' AND Albaranes_Compra.FechaAlta <= '" & FechaSQL(Hasta) & "'")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Carga los albaranes de compra según los filtros pasados.
    ''' </summary>
    ''' <param name="FiltroAlbaranes">Filtro de cabecera</param>
    ''' <param name="FiltroLineas">Filtro de lineas</param>
    ''' <remarks></remarks>
    Public Function CargarListado(ByVal FiltroAlbaranes As String, ByVal FiltroLineas As String) As Integer
        ' Builds each select from whichever filters are non-blank. With both filters, headers need
        ' a line matching FiltroLineas, and lines must match FiltroLineas inside headers matching
        ' FiltroAlbaranes. With one filter, the other table follows it through a subquery. With
        ' neither, everything is loaded.
        Dim sqlAlbTmp As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim sqlAlbLinTmp As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()

            'Añadimos el filtro por albaranes
            If LTrim(RTrim(FiltroAlbaranes)) <> String.Empty Then
                If LTrim(RTrim(FiltroLineas)) <> String.Empty Then
                    ' The filters are trimmed only for the blank test and are inserted as given.
                    taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp & " WHERE IDAlbaranCompra IN (SELECT AlbaranCompraID FROM Albaranes_Compra_Lineas WHERE " & FiltroLineas & ") AND " & FiltroAlbaranes
                Else
                    taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp & " WHERE " & FiltroAlbaranes
                End If
            Else
                If LTrim(RTrim(FiltroLineas)) <> String.Empty Then
                    taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp & " WHERE IDAlbaranCompra IN (SELECT AlbaranCompraID FROM Albaranes_Compra_Lineas WHERE " & FiltroLineas & ")"
                End If
            End If

            'Añadimos el filtro por lineas
            If LTrim(RTrim(FiltroLineas)) <> String.Empty Then
                If LTrim(RTrim(FiltroAlbaranes)) <> String.Empty Then
                    'Añadimos el filtro por artículo
                    taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp & " WHERE AlbaranCompraID IN (SELECT IDAlbaranCompra FROM Albaranes_Compra WHERE " & FiltroAlbaranes & ") AND " & FiltroLineas
                Else
                    taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp & " WHERE " & FiltroLineas
                End If
            Else
                If LTrim(RTrim(FiltroAlbaranes)) <> String.Empty Then
                    taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp & " WHERE AlbaranCompraID IN (SELECT IDAlbaranCompra FROM Albaranes_Compra WHERE " & FiltroAlbaranes & ")"
                End If
            End If

            'Cargamos ordenado y que cojan bien la tempfecha que es un procedimiento almacenado
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText &= " ORDER BY Albaranes_Compra.Codigo ASC, TempFechaAlta DESC"

            ''Llena
            taAlbaranes.Fill(Albaranes_Compra)
            
            ' The ORDER BY is appended in every case, so the base line query must expose
            ' Albaranes_Compra.Codigo and TempFechaAlta; lines come ordered by header code, newest
            ' first within each.
            taAlbaranesLineas.Fill(Albaranes_Compra_Lineas)

            'Añadimos albaranes y lineas virtuales para que en el datagrid podamos tener agrupacion por febrica 
            Me.AñadeTempAlbaranesLineas()
            Me.AñadeTempAlbaran()
            AcceptChanges()

            ' Same count as Cargar: headers plus lines.
            Return Albaranes_Compra.Count + Albaranes_Compra_Lineas.Count

        Catch ex As Exception
            Throw ex

        Finally
            PonerEventos()

            'Nos quedamos con la select que realmente va a devolver todas las columnas
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = sqlAlbTmp

            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = sqlAlbLinTmp
        End Try
    End Function


    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            ' GetChanges returns Nothing when a table has no added, modified or deleted rows; Or
            ' evaluates both tables, and changes in either one give True.
            If Not IsNothing(Albaranes_Compra.GetChanges) Or _
               Not IsNothing(Albaranes_Compra_Lineas.GetChanges) Then

                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub QuitarEventos()
        Try
            ' A counter lets these calls nest: only the first removes the handlers, so a nested
            ' call such as NuevaLinea inside Nuevo just raises the count to 2. Every method here
            ' pairs it with PonerEventos in Finally.
            Me.iEventos = Me.iEventos + 1
            If Me.iEventos = 1 Then
                RemoveHandler _Albaranes.ColumnChanged, AddressOf _Albaranes_ColumnChanged
                RemoveHandler _AlbaranesLineas.ColumnChanged, AddressOf _AlbaranesLineas_ColumnChanged
                RemoveHandler _AlbaranesLineas.Albaranes_Compra_LineasRowChanged, AddressOf _AlbaranesLineas_Albaranes_Compra_LineasRowChanged
                RemoveHandler _AlbaranesLineas.RowDeleted, AddressOf _AlbaranesLineas_RowDeleted
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


End Class
