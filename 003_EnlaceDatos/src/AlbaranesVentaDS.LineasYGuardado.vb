Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Transactions
Imports VALLELOR.Documento.DS

Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

#Region " Data set "

#End Region


#Region " Adaptadores "

#End Region

#Region " Funciones "

#Region " Nuevo "

    ''' <summary>
    ''' Crea una nueva línea de albarán
    ''' </summary>
    ''' <param name="IDAlbaranVenta">Identificador del albarán al que se le añade la línea</param>
    ''' <param name="IDArticulo">Identificador del artículo a añadir</param>
    ''' <param name="Cantidad">Cantidad pedida</param>
    ''' <returns>Identificador de la nueva línea</returns>
    ''' <remarks>
    ''' 	17/02/2006	Creado
    '''     01/04/2008  Modificado. Trae el precio de coste
    ''' </remarks>
    Public Function NuevaLinea(ByVal IDAlbaranVenta As Integer, ByVal IDArticulo As Integer, _
        ByVal Cantidad As Decimal) As Integer
        Try
            QuitarEventos()
            Dim nFila As Albaranes_Venta_LineasRow

            nFila = Me.Albaranes_Venta_Lineas.NewAlbaranes_Venta_LineasRow()

            'Valores generales a todos los movimientos
            With nFila
                .AlbaranVentaID = IDAlbaranVenta
                If Not IsDBNull(Me.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaranVenta)(Me.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                    .RecargoEquivalencia = ClientesDS.DameRecargoEquivalencia(Me.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaranVenta).ClienteID)
                End If

                .ArticuloID = IDArticulo
                nFila.Cantidad = Cantidad
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)

                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)

                Dim IDTarifa As Integer = -1

                If Not IsDBNull(.GetParentRow(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)(Me.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                    IDTarifa = .GetParentRow(Me.relationFK_Albaranes_Venta_Lineas_Albaranes_Venta)(Me.Albaranes_Venta.ClienteIDColumn.ColumnName)
                End If

                If IDTarifa <> -1 Then
                    Dim dsTarifas As New TarifasDS
                    Dim IP As EnlaceDatos.TarifasDS.InfoPrecio

                    IP = dsTarifas.DamePrecio(TarifasDS.TiposTarifa.CLIENTE, IDTarifa, IDArticulo, Date.Today, .Cantidad)

                    .Precio = IP.Precio
                    .Dto = IP.Dto
                End If

                Dim oTaPrecio As New TarifasDS
                Dim IPCoste As TarifasDS.InfoPrecio = oTaPrecio.DamePrecio(TarifasDS.TiposTarifa.COSTE, -1, IDArticulo, Date.Today, .Cantidad)

                .PrecioCosto = IPCoste.Precio

                nFila.IVAID = ArticulosDS.DameIVAID(IDArticulo)
                .TempPorcentajeIVA = IVADS.DameIVA(.IVAID)
                .TempPorcentajeRecargo = IVADS.DameRecargoEquivalencia(.IVAID)

                Dim dsAlmacen As New EstadoAlmacenDS

                .TempStock = dsAlmacen.DameStock(.ArticuloID)
                nFila.TempNeto = EnlaceDatos.Comun.CalculaNeto(.Cantidad, .Precio, .Dto)
            End With

            Me.Albaranes_Venta_Lineas.AddAlbaranes_Venta_LineasRow(nFila)
            Return nFila.IDAlbaranVentaLinea
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function
    ''' <param name="IDAlbaranVenta">Identificador del albarán al que se le añade la línea</param>
    ''' <remarks>
    '''     01/04/2008  Modificado. Trae el precio de coste
    ''' </remarks>
    Public Function NuevaLinea(ByVal IDAlbaranVenta As Integer, ByVal IDArticulo As Integer, _
        ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Precio As Decimal, _
        ByVal Dto As Decimal, ByVal RecargoEquivalencia As Boolean) As Integer

        Try
            Me.QuitarEventos()
            Dim nFila As Albaranes_Venta_LineasRow

            nFila = Me.Albaranes_Venta_Lineas.NewAlbaranes_Venta_LineasRow()

            'Valores generales a todos los movimientos
            With nFila
                .ArticuloID = IDArticulo
                .Descripcion = Descripcion
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)

                .Cantidad = Cantidad
                .Precio = Precio

                .Dto = Dto

                nFila.IVAID = ArticulosDS.DameIVAID(IDArticulo)
                .TempPorcentajeIVA = IVADS.DameIVA(.IVAID)
                .TempPorcentajeRecargo = IVADS.DameRecargoEquivalencia(.IVAID)

                Dim oTaPrecio As New TarifasDS
                Dim IPCoste As TarifasDS.InfoPrecio = oTaPrecio.DamePrecio(TarifasDS.TiposTarifa.COSTE, _
                                                                        -1, _
                                                                        IDArticulo, _
                                                                        Date.Today, _
                                                                        .Cantidad)

                .PrecioCosto = IPCoste.Precio

                .TempNeto = CalculaNeto(.Cantidad, .Precio, .Dto)

                Dim dsAlmacen As New EstadoAlmacenDS

                .TempStock = dsAlmacen.DameStock(.ArticuloID)
                .RecargoEquivalencia = RecargoEquivalencia
                .AlbaranVentaID = IDAlbaranVenta
            End With

            Me.Albaranes_Venta_Lineas.AddAlbaranes_Venta_LineasRow(nFila)
            Return nFila.IDAlbaranVentaLinea

        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try

    End Function
    ''' <param name="IDAlbaranVenta">Identificador del albarán al que se le añade la línea</param>
    ''' <remarks>
    '''     01/04/2008  Modificado. Trae el precio de coste
    '''     26/03/2010  Modificado. Se pasa la cantidad a mayores en función del stock.
    ''' </remarks>
    Public Function NuevaLinea(ByVal IDAlbaranVenta As Integer, ByVal IDPedidoLinea As Integer, _
        ByVal IDArticulo As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, _
        ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal RecargoEquivalencia As Boolean, _
        Optional ByVal ComprobarStock As Boolean = True) As Integer
        Try
            Me.QuitarEventos()
            Dim nFila As Albaranes_Venta_LineasRow

            nFila = Me.Albaranes_Venta_Lineas.NewAlbaranes_Venta_LineasRow()

            'Valores generales a todos los movimientos
            With nFila
                .PedidoLineaID = IDPedidoLinea

                .ArticuloID = IDArticulo
                .Descripcion = Descripcion
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                If ComprobarStock Then
                    'Obtenemos el stock actual
                    Dim dsAlmacen As New EstadoAlmacenDS

                    .TempStock = dsAlmacen.DameStock(.ArticuloID)
                    Dim decDisponible As Decimal = .TempStock - DameSumaCantidadModificada(.ArticuloID)
                    If decDisponible >= Cantidad Then
                        .Cantidad = Cantidad
                    Else
                        .Cantidad = Math.Max(decDisponible, 0D)
                    End If
                Else
                    .Cantidad = Cantidad
                End If

                .TempPendiente = PedidosDS.DamePendiente(.PedidoLineaID, .IDAlbaranVentaLinea, .Cantidad)
                .Precio = Precio
                .Dto = Dto

                .IVAID = ArticulosDS.DameIVAID(IDArticulo)
                .TempPorcentajeIVA = IVADS.DameIVA(.IVAID)
                .TempPorcentajeRecargo = IVADS.DameRecargoEquivalencia(.IVAID)

                Dim oTaPrecio As New TarifasDS
                Dim IPCoste As TarifasDS.InfoPrecio = oTaPrecio.DamePrecio(TarifasDS.TiposTarifa.COSTE, _
                                                                        -1, _
                                                                        IDArticulo, _
                                                                        Date.Today, _
                                                                        .Cantidad)

                .PrecioCosto = IPCoste.Precio
                .TempNeto = CalculaNeto(.Cantidad, .Precio, .Dto)
                .RecargoEquivalencia = RecargoEquivalencia
                .AlbaranVentaID = IDAlbaranVenta
            End With

            Me.Albaranes_Venta_Lineas.AddAlbaranes_Venta_LineasRow(nFila)
            Return nFila.IDAlbaranVentaLinea

        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try

    End Function
    ''' <summary>
    ''' Crea una nueva línea de albarán
    ''' </summary>
    ''' <param name="miview">Vista de la tabla</param>
    ''' <param name="IDAlbaran">Identificador del albarán al que se le añade la línea</param>
    ''' <returns>Objeto que representa la nueva línea</returns>
    ''' <remarks>
    '''     27/06/2006	Creado
    '''     23/10/2006	Modificado. Carga los valores por defecto
    '''     02/09/2009  Modificado. El tema del RE. no lo hacia
    ''' </remarks>
    Public Function NuevaLinea(ByVal miview As DataView, ByVal IDAlbaran As Integer) As DataRowView
        Try
            Me.QuitarEventos()
            Dim nFila As Albaranes_Venta_LineasRow
            Dim nView As DataRowView

            nView = miview.AddNew()
            nFila = nView.Row

            'Valores por defecto que no están en el artículo
            nFila.AlbaranVentaID = IDAlbaran

            If Not IsDBNull(Me.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran)(Me.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                nFila.RecargoEquivalencia = ClientesDS.DameRecargoEquivalencia(Me.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).ClienteID)
            End If

            Return nView
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function

    Public Function NuevoTicket(ByVal IDCliente As Integer) As Integer
        Try
            Me.QuitarEventos()
            Dim nFila As Albaranes_VentaRow

            nFila = Me.Albaranes_Venta.NewAlbaranes_VentaRow()

            nFila.FormaPagoID = ClientesDS.DameFormaPagoID(IDCliente)
            Dim IDAgente As Integer = ClientesDS.DameAgenteID(IDCliente)
            If IDAgente <> -1 Then
                nFila.AgenteID = IDAgente
            End If
            nFila.CIF = ClientesDS.DameCIF(IDCliente)
            nFila.ClienteID = IDCliente
            nFila.TempClienteSinIVA = ClientesDS.DameClienteSinIva(IDCliente)

            nFila.CodPostal = ClientesDS.DameCodPostal(IDCliente)
            nFila.Direccion = ClientesDS.DameDireccion(IDCliente)
            nFila.FechaAlta = Date.Today
            nFila.NombreComercial = ClientesDS.DameNombreComercial(IDCliente)
            nFila.Observaciones = String.Empty
            nFila.Pais = ClientesDS.DamePais(IDCliente)
            nFila.Poblacion = ClientesDS.DamePoblacion(IDCliente)
            nFila.Provincia = ClientesDS.DameProvincia(IDCliente)
            nFila.RazonSocial = ClientesDS.DameRazonSocial(IDCliente)
            nFila.Portes = 0
            nFila.TempImporteSinPortes = 0

            Me.Albaranes_Venta.AddAlbaranes_VentaRow(nFila)

            Return nFila.IDAlbaranVenta
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Crea una nueva línea de albarán
    ''' </summary>
    ''' <param name="IDAlbaranVenta">Identificador del albarán al que se le añade la línea</param>
    ''' <param name="IDArticulo">Identificador del artículo a añadir</param>
    ''' <returns>Identificador de la nueva línea</returns>
    ''' <remarks>
    ''' 	16/01/2007	Creado
    '''     21/11/2007  Modificado. Trae el precio como el IVA incluido
    '''     01/04/2008  Modificado. Trae el precio de coste
    ''' </remarks>
    Public Function NuevaLineaTicket(ByVal IDAlbaranVenta As Integer, ByVal IDArticulo As Integer) As Integer
        Try
            Me.QuitarEventos()

            Dim nFila As Albaranes_Venta_LineasRow
            nFila = Me.Albaranes_Venta_Lineas.NewAlbaranes_Venta_LineasRow

            'Valores generales a todos los movimientos
            With nFila
                .AlbaranVentaID = IDAlbaranVenta

                .ArticuloID = IDArticulo
                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)

                Dim IDTarifa As Integer = -1

                If Not IsNothing(.GetParentRow(Me.Relations(0).ToString())) Then
                    If Not IsDBNull(.GetParentRow(Me.Relations(0).ToString())(Me.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                        IDTarifa = .GetParentRow(Me.Relations(0).ToString())(Me.Albaranes_Venta.ClienteIDColumn.ColumnName)
                    End If
                End If

                If IDTarifa <> -1 Then
                    Dim dsTarifas As New TarifasDS
                    Dim IP As EnlaceDatos.TarifasDS.InfoPrecio

                    IP = dsTarifas.DamePrecio(TarifasDS.TiposTarifa.CLIENTE, _
                                              IDTarifa, _
                                              IDArticulo, _
                                              Date.Today(), _
                                              1)

                    .Precio = IP.Precio
                    .Dto = IP.Dto

                    IP = dsTarifas.DamePrecio(TarifasDS.TiposTarifa.COSTE, _
                                              -1, _
                                              IDArticulo, _
                                              Date.Today, _
                                              1)

                    .PrecioCosto = IP.Precio
                End If
                .Cantidad = 1
                .IVAID = ArticulosDS.DameIVAID(IDArticulo)
                .TempPorcentajeIVA = IVADS.DameIVA(.IVAID)
                .TempPorcentajeRecargo = IVADS.DameRecargoEquivalencia(.IVAID)

                'Calculamos el neto
                .TempNeto = CalculaNeto(.Cantidad, .Precio, .Dto)
                .PrecioTPV = .Precio * (1 + (IVADS.DameIVA(ArticulosDS.DameIVAID(.ArticuloID)) / 100)) 'IVA
                If .Dto <> 0 Then
                    .PrecioTPV = (.PrecioTPV - (.PrecioTPV * .Dto / 100)) 'DTO
                End If
                .PrecioTPV = Math.Round(.PrecioTPV, 2)

                Dim dsAlmacen As New EstadoAlmacenDS

                .TempStock = dsAlmacen.DameStock(IDArticulo)

            End With
            Me.Albaranes_Venta_Lineas.AddAlbaranes_Venta_LineasRow(nFila)
            CalculaImportesAlbaran(IDAlbaranVenta)

            Return nFila.IDAlbaranVentaLinea
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' 18/10/2006	Modificado. Acepta la actualización
    ''' </summary>
    Public Function Duplicar(ByVal IDAlbaran As Integer) As Integer
        Try
            Me.QuitarEventos()

            Dim otA As New AlbaranesVentaDS
            Dim Aviso As String

            'Tenemos que tener los datos cargados o establecidos en la fila
            If otA.Cargar(IDAlbaran) > 0 Then
                Dim nFilaO As Albaranes_VentaRow
                Dim nFilaN As Albaranes_VentaRow

                'Cargamos la fila
                nFilaO = otA.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran)

                'Creamos la cabecera
                nFilaN = Albaranes_Venta.NewAlbaranes_VentaRow

                If Not nFilaO.IsAgenteIDNull Then
                    nFilaN.AgenteID = nFilaO.AgenteID
                End If
                nFilaN.CIF = nFilaO.CIF
                nFilaN.ClienteID = nFilaO.ClienteID
                nFilaN.CodPostal = nFilaO.CodPostal
                nFilaN.Direccion = nFilaO.Direccion
                nFilaN.FechaAlta = Date.Today()
                nFilaN.FormaPagoID = nFilaO.FormaPagoID
                nFilaN.NombreComercial = nFilaO.NombreComercial
                nFilaN.Observaciones = nFilaO.Observaciones
                nFilaN.Pais = nFilaO.Pais
                nFilaN.Poblacion = nFilaO.Poblacion
                nFilaN.Provincia = nFilaO.Provincia
                nFilaN.RazonSocial = nFilaO.RazonSocial
                nFilaN.Portes = nFilaO.Portes
                nFilaN.PortesPagados = nFilaO.PortesPagados
                nFilaN.TempImporteSinPortes = nFilaO.TempImporteSinPortes
                nFilaN.Param1 = nFilaO.Param1
                nFilaN.Param2 = nFilaO.Param2
                nFilaN.Param3 = nFilaO.Param3
                nFilaN.Param4 = nFilaO.Param4
                nFilaN.Param5 = nFilaO.Param5
                nFilaN.Param6 = nFilaO.Param6
                nFilaN.Param7 = nFilaO.Param7
                nFilaN.Param8 = nFilaO.Param8
                nFilaN.Param9 = nFilaO.Param9
                nFilaN.Param10 = nFilaO.Param10

                Me.Albaranes_Venta.AddAlbaranes_VentaRow(nFilaN)

                Dim i As Integer
                For i = 0 To otA.Albaranes_Venta_Lineas.Count - 1
                    With otA.Albaranes_Venta_Lineas(i)
                        Me.NuevaLinea(nFilaN.IDAlbaranVenta, .ArticuloID, .Descripcion, .Cantidad, .Precio, .Dto, .RecargoEquivalencia)
                    End With
                Next

                CalculaImportesAlbaran(nFilaN.IDAlbaranVenta)

                'Si ya tiene el efecto impagado, se avisa
                If ClientesDS.tieneEfectosImpagados(nFilaO.ClienteID) Then
                    RaiseEvent onAvisoClienteEfectosImpagados()
                End If

                Aviso = ClientesDS.DameAvisosPreparacion(nFilaO.ClienteID)
                If Trim(Aviso) <> String.Empty Then
                    RaiseEvent onAvisoPreparacion(Trim(Aviso))
                End If

                Return nFilaN.IDAlbaranVenta
            Else
                'Error. no se puede realizar la operación
                Return -1
            End If
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function


#End Region

#Region " mantenimiento "

    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Using otrans As New TransaccionVALLELOR
                Dim i As Integer

                i = Actualizar()
                If i <> -1 Then otrans.Complete()
                Return i
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Actualiza el origen de datos de los albaranes
    ''' </summary>
    ''' <returns>Número de registros actualizados</returns>
    ''' <remarks>
    '''     16/11/2005  Creado
    '''     27/06/2006	Modificado. Al tener un SaveFile, la seleccion de Deleted debe hacerse 
    '''                 sobre el origen de datos, no sobre la vista
    '''     26/01/2007  Módificado. Actualizar acepta no generar movimientos de almacen
    '''     02/10/2008  Modificado. Actualiza primero las líneas de los pedidos
    ''' </remarks>
    Public Function Actualizar(Optional ByVal GenerarMovimientosAlmacen As Boolean = True) As Integer

        Me.QuitarEventos()
        Try
            Dim tot As Integer = 0
            Dim actualizados As Integer
            Me.AsignacionCodigos()

            Dim dsMov As New MovimientosAlmacenDS

            actualizados = 0
            If GenerarMovimientosAlmacen Then
                actualizados = Me.GeneraMovimientosAlmacen(dsMov)
                If actualizados <> -1 Then
                    tot += actualizados
                Else
                    Return -1
                End If
            End If

            'Esto lo hacemos así para evitar el error de concurrencia en la lectura de las líneas
            tot += Me.taAlbaranesLineas.Update(Me.Albaranes_Venta_Lineas.Select("", "", DataViewRowState.Deleted))
            tot += Me.taAlbaranes.Update(Me.Albaranes_Venta.Select("", "", DataViewRowState.Deleted))
            tot += Me.taAlbaranesLineas.Update(Me.Albaranes_Venta_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            tot += Me.taAlbaranes.Update(Me.Albaranes_Venta.Select("", "", DataViewRowState.ModifiedCurrent))
            tot += Me.taAlbaranes.Update(Me.Albaranes_Venta.Select("", "", DataViewRowState.Added))
            tot += Me.taAlbaranesLineas.Update(Me.Albaranes_Venta_Lineas.Select("", "", DataViewRowState.Added))


            Me.ActualizaIDsMovimientos(dsMov)
            dsMov.Actualizar()

            Me.AñadeTempAlbaranesLineas(False)

            Me.AcceptChanges()

            Return tot
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' Actualiza el albarán de TPV
    ''' </summary>
    ''' <param name="IDAlbaran">Ticket a actualizar</param>
    ''' <returns>Registros actualizados</returns>
    ''' <remarks>
    '''     23/09/2008  Creado. Al tener que borrar líneas, se ha creado esta función
    '''     02/10/2008  Modificado. Actualiza primero las líneas de los pedidos
    '''     15/01/2010  Se borran las líneas de albarán ANTES que el albarán
    ''' </remarks>
    Public Function ActualizarTicket(ByVal IDAlbaran As Integer) As Integer
        Me.QuitarEventos()
        Try
            Dim tot As Integer = 0
            Dim actualizados As Integer
            Dim oArrayList As ArrayList
            Dim i As Integer
            Dim oDataView As DataView

            Me.AsignacionCodigos(IDAlbaran)

            Dim dsMov As New MovimientosAlmacenDS

            actualizados = 0
            actualizados = Me.GeneraMovimientosAlmacenTicket(dsMov, IDAlbaran)
            If actualizados <> -1 Then
                tot += actualizados
            Else
                Return -1
            End If

            'Esto lo hacemos así para evitar el error de concurrencia en la lectura de las líneas
            oArrayList = New ArrayList
            oDataView = New DataView
            oDataView.Table = Me.Albaranes_Venta_Lineas
            oDataView.RowFilter = "AlbaranVentaID=" & IDAlbaran
            oDataView.RowStateFilter = DataViewRowState.CurrentRows Or DataViewRowState.Deleted
            For i = 0 To oDataView.Count - 1
                oArrayList.Add(oDataView.Item(i)(Me.Albaranes_Venta_Lineas.IDAlbaranVentaLineaColumn.ColumnName))
            Next
            If oArrayList.Count > 0 Then
                tot += Me.taAlbaranesLineas.Update(Me.Albaranes_Venta_Lineas.Select("IDAlbaranVentaLinea IN (" & _
                                                                                ArrayListToString(oArrayList) & ")", _
                                                                                "", _
                                                                                DataViewRowState.Deleted))
            End If
            tot += Me.taAlbaranes.Update(Me.Albaranes_Venta.Select("IDAlbaranVenta=" & IDAlbaran, "", DataViewRowState.Deleted))

            'Continuamos llamando mejor a la función ArrayListToString en la cadena de filtro 
            If oArrayList.Count > 0 Then
                tot += Me.taAlbaranesLineas.Update(Me.Albaranes_Venta_Lineas.Select("IDAlbaranVentaLinea IN (" & _
                                                                                ArrayListToString(oArrayList) & ")", _
                                                                                "", _
                                                                                DataViewRowState.ModifiedCurrent))
            End If
            tot += Me.taAlbaranes.Update(Me.Albaranes_Venta.Select("IDAlbaranVenta=" & IDAlbaran, "", DataViewRowState.ModifiedCurrent))


            tot += Me.taAlbaranes.Update(Me.Albaranes_Venta.Select("IDAlbaranVenta=" & IDAlbaran, "", DataViewRowState.Added))
            If oArrayList.Count > 0 Then
                tot += Me.taAlbaranesLineas.Update(Me.Albaranes_Venta_Lineas.Select("IDAlbaranVentaLinea IN (" & _
                                                                                 ArrayListToString(oArrayList) & ")", _
                                                                                 "", _
                                                                                 DataViewRowState.Added))
            End If


            Me.ActualizaIDsMovimientos(dsMov)
            dsMov.Actualizar()

            Return tot
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try

    End Function

    Public Function Actualizar(ByVal Filtro As String) As Integer
        Me.QuitarEventos()
        Try
            Return Me.taAlbaranes.Update(Me.Albaranes_Venta.Select(Filtro, ""))
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function

#End Region

#Region " gestion "

    ''' <summary>
    ''' Carga los registros indicados en el ArrayList
    ''' </summary>
    ''' <param name="IDs">ArrayList con los identificadores a cargar</param>
    ''' <returns>Número de registros cargados</returns>
    ''' <remarks>
    '''     13/12/2005	Creado
    '''     14/06/2006	Modificado. Limpia los datos antes de la carga
    ''' </remarks>
    Public Function CargarListado(ByVal IDs As ArrayList) As Integer
        Try
            Me.Clear()
            Return Me.Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Carga el rango de albaranes indicado
    ''' </summary>
    ''' <param name="Desde">Fecha de inicio</param>
    ''' <param name="Hasta">Fecha de fin</param>
    ''' <returns>Número de filas cargadas</returns>
    ''' <remarks>
    '''     10/02/2006	Creado
    '''     14/02/2006	Modificado. Renombrada la tabla
    '''     14/06/2006	Modificado. Limpia los datos antes de realizar la carga
    ''' </remarks>
    Public Function CargarListado(ByVal Desde As Date, ByVal Hasta As Date) As Integer
        Try

            Me.Clear()
            Return Me.Cargar( _
                            "Albaranes_Venta.FechaAlta >= '" & FechaSQL(Desde) & _
                            "' AND Albaranes_Venta.FechaAlta <= '" & FechaSQL(Hasta) & "'", False)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Carga los registros indicados en los filtros
    ''' </summary>
    ''' <param name="FiltroAlbaranes">Filtro para los registros de albaranes.</param>
    ''' <param name="FiltroLineas">Filtro para los registros de líneas</param>
    ''' <returns>Número de registros cargados</returns>
    ''' <remarks>
    ''' 	21/12/2005	Creado
    ''' 	14/02/2006	Modificada. Renombrada la tabla
    ''' 	02/03/2006	Modificada. Utiliza un DataView para eliminar la duplicidad de filas
    '''                 añadidas en la tabla de albaranes
    ''' 	14/06/2006	Modificado. Limpia los datos antes de realizar la carga
    '''     30/10/2006	Modificado. Ordena los datos
    '''     06/02/2007  Eliminados los datos sin cabecera o líneas
    '''     04/06/2007  Modificado. Desactiva eventos antes de realizar la carga de datos.
    '''     08/09/2010  Modificado. Si solo ponen filtro líneas, hay que buscar las cabeceras correspondientes.
    '''     30/10/2015  Modificado. Restauramos los comandos de los adaptadores al formato original.
    ''' </remarks>
    Public Function CargarListado(ByVal FiltroAlbaranes As String, ByVal FiltroLineas As String) As Integer
        Dim Select_Albaranes_Orig As String
        Dim Select_Lineas_Orig As String

        Select_Albaranes_Orig = Me.taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Select_Lineas_Orig = Me.taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            Me.QuitarEventos()

            Me.Clear()

            'Crear las sentencias de selección de datos
            If Trim(FiltroAlbaranes) <> String.Empty Then
                If Trim(FiltroLineas) <> String.Empty Then
                    Me.taAlbaranes.daAlbaranes.SelectCommand.CommandText = _
                        Select_Albaranes_Orig & " WHERE IDAlbaranVenta IN (" & _
                        "SELECT AlbaranVentaID FROM Albaranes_Venta_Lineas WHERE " & _
                        FiltroLineas & ") AND " & FiltroAlbaranes
                Else
                    Me.taAlbaranes.daAlbaranes.SelectCommand.CommandText = _
                        Select_Albaranes_Orig & " WHERE " & FiltroAlbaranes
                End If
            Else
                If Trim(FiltroLineas) <> String.Empty Then
                    Me.taAlbaranes.daAlbaranes.SelectCommand.CommandText = _
                        Select_Albaranes_Orig & " WHERE IDAlbaranVenta IN (" & _
                        "SELECT AlbaranVentaID FROM Albaranes_Venta_Lineas WHERE " & _
                        FiltroLineas & ")"
                End If
            End If

            If Trim(FiltroLineas) <> String.Empty Then
                If Trim(FiltroAlbaranes) <> String.Empty Then
                    Me.taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = _
                        Select_Lineas_Orig & " WHERE AlbaranVentaID IN (" & _
                        "SELECT IDAlbaranVenta FROM Albaranes_Venta WHERE " & _
                        FiltroAlbaranes & ") AND " & FiltroLineas
                Else
                    Me.taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = _
                        Select_Lineas_Orig & " WHERE " & FiltroLineas
                End If
            Else
                If Trim(FiltroAlbaranes) <> String.Empty Then
                    Me.taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = _
                        Select_Lineas_Orig & " WHERE AlbaranVentaID IN (" & _
                        "SELECT IDAlbaranVenta FROM Albaranes_Venta WHERE " & _
                        FiltroAlbaranes & ")"
                End If
            End If

            Me.taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText &= " ORDER BY TempFechaAlta DESC"

            taAlbaranes.Fill(Me.Albaranes_Venta)
            taAlbaranesLineas.Fill(Me.Albaranes_Venta_Lineas)

            Me.AñadeTempAlbaranesLineas(True)
            Me.AñadeTempAlbaranes(True)
            Me.AñadeTempAño()

            Me.AcceptChanges()

            Return Me.Albaranes_Venta.Count + Me.Albaranes_Venta_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
            Me.taAlbaranes.daAlbaranes.SelectCommand.CommandText = Select_Albaranes_Orig
            Me.taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = Select_Lineas_Orig
        End Try
    End Function

#End Region

#End Region

#Region " Manejo de errores "

    ''' <summary>
    ''' Comprueba si existen cambios en el origen de datos
    ''' </summary>
    ''' <returns>Cierto si hay cambios</returns>
    ''' <remarks>
    ''' 	15/06/2006	Creado
    '''     25/06/2006  Se comprueba el estado de Albaranes_Venta
    ''' </remarks>
    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios, IMantenimiento.TieneCambios
        Try
            If (Not (IsNothing(Me.Albaranes_Venta.GetChanges()))) Or _
                (Not (IsNothing(Me.Albaranes_Venta_Lineas.GetChanges()))) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal value As String)
            _CampoCabecera = value
        End Set
    End Property

End Class
