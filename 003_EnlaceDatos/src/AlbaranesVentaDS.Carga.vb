' Loads sales delivery note headers and lines into this DataSet, and builds new delivery notes
' from orders, order lines or a loading sheet. Each load saves the table adapters' SELECT text,
' appends a WHERE clause, fills, and restores the original text in Finally, so later loads start
' from the base query. Data changes are bracketed by QuitarEventos and PonerEventos, so row
' handlers do not fire while rows are filled or built. Fill appends rather than replaces, so every
' full load calls Clear first, while AñadeAlbaran adds to rows already loaded.
Option Strict Off
Option Explicit On

Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento
    Implements IReglas

#Region "Propiedades privadas"


    ' hacemos referencia a todas las columnas que apareceran en la columna de mantenimiento

#End Region

    'Metodo privado para inicializar - sustituye al New() de los DataSets
    Private Sub ArticulosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        ' Inicializamos los TableAdapters
        taAlbaranes = New AlbaranesVentaDSTableAdapters.Albaranes_VentaTableAdapter
        ' The header and line adapters are the only database access used by every load method
        ' below, which temporarily rewrite their SelectCommand text.
        taAlbaranesLineas = New AlbaranesVentaDSTableAdapters.Albaranes_Venta_LineasTableAdapter

        ' With ClearBeforeFill off, Fill adds to whatever the tables already hold. The Cargar and
        ' CargarMantenimiento methods call Clear() themselves, and AñadeAlbaran relies on this
        ' setting to add notes to rows already loaded.
        taAlbaranes.ClearBeforeFill = False
        taAlbaranesLineas.ClearBeforeFill = False

        ' Created once per DataSet instance when it initializes; it is not used anywhere in this
        ' code.
        oEstadoAlmacen = New EstadoAlmacenDS

        ' Establecemos las propiedades privadas
        _Albaranes = Albaranes_Venta
        ' The private fields alias the typed tables, so other parts of the class can use
        ' _Albaranes, _AlbaranesLineas and _BasesImponibles instead of the generated properties.
        _AlbaranesLineas = Albaranes_Venta_Lineas
        _BasesImponibles = Bases_Imponibles

        ' para el funcionamiento del mantenimiento
        _ColumnasMantenimiento = New ArrayList
        ' The maintenance grid gets its columns in this order. Only column names are stored, so
        ' the grid looks them up by name in TablaMantenimiento.
        With Albaranes_Venta
            _ColumnasMantenimiento.Add(.CodigoColumn.ColumnName)
            _ColumnasMantenimiento.Add(.ClienteIDColumn.ColumnName)
            _ColumnasMantenimiento.Add(.NombreComercialColumn.ColumnName)
            _ColumnasMantenimiento.Add(.FechaAltaColumn.ColumnName)
            _ColumnasMantenimiento.Add(.TempAgenteColumn.ColumnName)
            _ColumnasMantenimiento.Add(.TempFormaPagoColumn.ColumnName)
            _ColumnasMantenimiento.Add(.ImporteSOLO_LISTADOColumn.ColumnName)
            _ColumnasMantenimiento.Add(.AbonoColumn.ColumnName)
        End With
        ' Maintenance settings: the header table is shown sorted by Codigo, newest first.
        ' Selecting a row returns its IDAlbaranVenta. An empty grouping column means no grouping.
        _TablaMantenimiento = Albaranes_Venta
        _ColumnaOrdenacion = Albaranes_Venta.CodigoColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Albaranes_Venta.IDAlbaranVentaColumn.ColumnName
        _CampoCabecera = Albaranes_Venta.CodigoColumn.ColumnName
        _ColumnaAgrupacion = String.Empty

        ' Captions are set for the maintenance columns, except Abono, which keeps its default
        ' caption.
        Albaranes_Venta.CodigoColumn.Caption = "Nº Albaran"
        Albaranes_Venta.ClienteIDColumn.Caption = "Nº Cliente"
        Albaranes_Venta.NombreComercialColumn.Caption = "Nombre Comercial"
        Albaranes_Venta.FechaAltaColumn.Caption = "Fecha Alta"
        Albaranes_Venta.TempAgenteColumn.Caption = "Agente"
        Albaranes_Venta.TempFormaPagoColumn.Caption = "Forma de Pago"
        Albaranes_Venta.ImporteSOLO_LISTADOColumn.Caption = "Importe"

        ' Both adapters get the shared connection string here, before any Fill in this file runs.
        taAlbaranes.Connection.ConnectionString = Comun.CadenaConexion
        taAlbaranesLineas.Connection.ConnectionString = Comun.CadenaConexion

        ' El cliente del albaran puede ser nulo
        Albaranes_Venta.ClienteIDColumn.AllowDBNull = True

        ' A throwaway ArticulosDS is created only to read the article code column's MaxLength, and
        ' it is disposed at the end of this handler.
        Dim dsArt As New ArticulosDS

        ' The temporary code on a line can hold exactly as many characters as an article code, so
        ' a typed code that fits one fits the other.
        Albaranes_Venta_Lineas.TempCodigoColumn.MaxLength = dsArt.Articulos.CodigoColumn.MaxLength

        ' Ahora se usa el nº de ticket como identificador de albaran
        Albaranes_Venta.CodigoColumn.Unique = False

        ' Defaults of False make new rows start with these flags set rather than DBNull, so
        ' boolean reads on fresh rows do not fail.
        Albaranes_Venta_Lineas.TempValidaColumn.DefaultValue = False
        Albaranes_Venta.TempTienePendienteColumn.DefaultValue = False
        Albaranes_Venta.TempValidaColumn.DefaultValue = False

        dsArt.Dispose()

    End Sub

#Region "IMantenimiento"

    ''' <summary>
    ''' Empty: calling it through the interface has no effect.
    ''' </summary>
    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

    ''' <summary>
    ''' The interface properties expose the fields filled in the Initialized handler. Setting them
    ''' changes what the maintenance screen uses, including which table CargarMantenimiento(Boolean)
    ''' recognises.
    ''' </summary>
    Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _ColumnasMantenimiento = value
        End Set
    End Property

    Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal value As System.Data.DataTable)
            _TablaMantenimiento = value
        End Set
    End Property

    Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Property TipoOrdenacionColumna() As EnlaceDatos.IMantenimiento.TipoOrdenacion Implements EnlaceDatos.IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As EnlaceDatos.IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Property ColumnaDevolver() As String Implements EnlaceDatos.IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property

    Property ColumnaAgrupacion() As String Implements EnlaceDatos.IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

#End Region

#Region "Metodos Públicos"

    ''' <summary>
    ''' Wraps a single ID in a one-item list and delegates to the list overload, so both forms build
    ''' the same filter.
    ''' </summary>
    Public Function Cargar(ByVal IDAlbaran As Integer) As Integer

        Try
            Dim ArraylistAux As New ArrayList
            ArraylistAux.Add(IDAlbaran)

            Return Cargar(ArraylistAux)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' An empty list skips the load and the function returns the Integer default 0, without
    ''' clearing data already loaded. Otherwise the IDs go into an IN filter through
    ''' ArrayListToString, with Listado False.
    ''' </summary>
    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar

        Try
            If ID.Count > 0 Then
                Return Cargar("IDAlbaranVenta IN (" & ArrayListToString(ID) & ")", False)
            End If
        Catch ex As Exception
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' This is the main loader. A blank or whitespace-only filter keeps the base SELECT and loads
    ''' every note. The same filter is reused inside a subquery on Albaranes_Venta for the lines, so
    ''' it must be valid SQL against that table's columns without a table prefix.
    ''' </summary>
    Public Function Cargar(ByVal Filtro As String, Optional ByVal Listado As Boolean = False) As Integer

        ' The original SELECT texts are captured before anything changes, so Finally can put them
        ' back even if Fill throws.
        Dim strSQLCabecera As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim strSQLLineas As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            ' Events are switched off before Clear and Fill, so handlers do not run for each
            ' loaded row. PonerEventos in Finally turns them back on in every case.
            QuitarEventos()

            Clear()

            ' Trim is applied to the lines subquery but not to the header clause. Both still
            ' receive the same filter content.
            If Trim(Filtro) <> String.Empty Then
                taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera & " WHERE " & Filtro
                taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLineas & " WHERE AlbaranVentaID IN (SELECT IDAlbaranVenta FROM Albaranes_Venta WHERE " & Trim(Filtro) & ")"
            End If
            ' The headers are filled before the lines, so each line finds its header already
            ' present when the relation between the tables is checked.
            taAlbaranes.Fill(Albaranes_Venta)
            taAlbaranesLineas.Fill(Albaranes_Venta_Lineas)

            ' Se añaden las columnas temporales
            AñadeTempAlbaranesLineas(Listado)
            ' The temporary values of the lines are filled in first and the headers second.
            ' Listado is passed through to both steps.
            AñadeTempAlbaranes(Listado)

            ' AcceptChanges marks the loaded rows and their computed temporary values as
            ' unchanged, so an update right after a load finds nothing to save.
            AcceptChanges()

            ' The count covers both tables. For example, 2 notes with 3 and 4 lines return 2 + 7 =
            ' 9, so 0 means nothing matched.
            Return Albaranes_Venta.Count + Albaranes_Venta_Lineas.Count

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLineas
        End Try


    End Function

    ''' <summary>
    ''' Loads every note not yet linked to an invoice, with Listado True for the temporary column
    ''' calculations.
    ''' </summary>
    Public Function CargarNoFacturados() As Integer

        Try
            Return Cargar("FacturaVentaID IS NULL", True)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Loads headers only, through the adapter's own CargarMantenimiento query filtered by the
    ''' Abonos flag. If TablaMantenimiento is not the header table, nothing is filled after Clear
    ''' and the function returns 0. No temporary columns are computed, and AcceptChanges is not
    ''' called.
    ''' </summary>
    Public Function CargarMantenimiento(ByVal Abonos As Boolean) As Integer

        Try
            QuitarEventos()

            Clear()
            Select Case TablaMantenimiento.TableName
                Case Albaranes_Venta.TableName
                    taAlbaranes.CargarMantenimiento(Albaranes_Venta, Abonos)
                    Return Albaranes_Venta.Count
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try


    End Function

    ''' <summary>
    ''' Same filter handling as Cargar, but no temporary columns are computed. With CargaLineas
    ''' False, the lines table stays empty after Clear, so the count is the header count alone.
    ''' </summary>
    Public Function CargarMantenimiento(ByVal Filtro As String, Optional ByVal CargaLineas As Boolean = True) As Integer

        Dim strSQLCabecera As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim strSQLLineas As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()

            If Trim(Filtro) <> String.Empty Then
                taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera & " WHERE " & Filtro
                taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLineas & " WHERE AlbaranVentaID IN (SELECT IDAlbaranVenta FROM Albaranes_Venta WHERE " & Trim(Filtro) & ")"
            End If

            taAlbaranes.Fill(Albaranes_Venta)

            If CargaLineas Then
                taAlbaranesLineas.Fill(Albaranes_Venta_Lineas)
            End If

            AcceptChanges()

            Return Albaranes_Venta.Count + Albaranes_Venta_Lineas.Count

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLineas
        End Try

    End Function

    ''' <summary>
    ''' Headers only: not-yet-invoiced notes of one customer, with the ID concatenated into the
    ''' WHERE. For example, 17 gives "WHERE FacturaVentaID IS NULL AND ClienteID=17". The lines
    ''' query is not touched.
    ''' </summary>
    Public Function CargarMantenimientoNoFacturados(ByVal IDCliente As Integer) As Integer

        Dim strSQLCabecera As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()
            ' Events are already off here, and Finally restores the header SELECT even when Fill
            ' fails.
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera & " WHERE FacturaVentaID IS NULL AND ClienteID=" & IDCliente

            taAlbaranes.Fill(Albaranes_Venta)

            Return Albaranes_Venta.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera
        End Try

    End Function

    ''' <summary>
    ''' The counterpart of CargarNoFacturados: it loads every note that is already invoiced,
    ''' together with its lines, and computes temporary columns in listing mode.
    ''' </summary>
    Public Function CargarMantenimientoFacturas() As Integer
        Dim strSQLCabecera As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim strSQLLineas As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText

        Try
            QuitarEventos()
            Clear()
            ' The same condition is written twice, once for the headers and once inside the lines
            ' subquery, so both tables hold the same set of notes.
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera & " WHERE FacturaVentaID IS NOT NULL"
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLineas & " WHERE AlbaranVentaID IN (SELECT IDAlbaranVenta FROM Albaranes_Venta WHERE FacturaVentaID IS NOT NULL)"

            taAlbaranes.Fill(Albaranes_Venta)
            taAlbaranesLineas.Fill(Albaranes_Venta_Lineas)

            AñadeTempAlbaranesLineas(True)
            AñadeTempAlbaranes(True)

            AcceptChanges()

            Return Albaranes_Venta.Count + Albaranes_Venta_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLineas
        End Try

    End Function

    ''' <summary>
    ''' The single-invoice form always uses Listado False, because the optional argument of the list
    ''' overload is left at its default.
    ''' </summary>
    Public Function CargarIDFactura(ByVal IDFactura As Integer) As Integer

        Try
            Dim ArraylistAux As New ArrayList
            ArraylistAux.Add(IDFactura)

            Return CargarIDFactura(ArraylistAux)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' As with Cargar(ArrayList), an empty list returns 0 and leaves the current data as it is.
    ''' Otherwise it loads every note whose FacturaVentaID is in the list.
    ''' </summary>
    Public Function CargarIDFactura(ByVal IDFactura As ArrayList, Optional ByVal Listado As Boolean = False) As Integer

        Try
            If IDFactura.Count > 0 Then
                Return Cargar("FacturaVentaID IN (" & ArrayListToString(IDFactura) & ")", Listado)
            End If
        Catch ex As Exception
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Adds one note to the DataSet without clearing it first, through the list overload.
    ''' </summary>
    Private Sub AñadeAlbaran(ByVal IDAlbaran As Integer, ByVal ProcesoAutomatico As Boolean)

        Try
            Dim ArraylistAux As New ArrayList
            ArraylistAux.Add(IDAlbaran)
            AñadeAlbaran(ArraylistAux, ProcesoAutomatico)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Unlike Cargar, there is no Clear: the filled rows are added to what is already loaded, which
    ''' works because ClearBeforeFill is False. The lines are filtered directly by AlbaranVentaID
    ''' instead of through a subquery.
    ''' </summary>
    Private Sub AñadeAlbaran(ByVal IDAlbaran As ArrayList, ByVal ProcesoAutomatico As Boolean)

        Dim strSQLCabecera As String = taAlbaranes.daAlbaranes.SelectCommand.CommandText
        Dim strSQLLinea As String = taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText
        Try

            QuitarEventos()

            If IDAlbaran.Count > 0 Then
                taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera & " WHERE IDAlbaranVenta IN (" & ArrayListToString(IDAlbaran) & ")"
                taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLinea & " WHERE AlbaranVentaID IN (" & ArrayListToString(IDAlbaran) & ")"
                taAlbaranes.Fill(Albaranes_Venta)
                taAlbaranesLineas.Fill(Albaranes_Venta_Lineas)

                ' In automatic processing the temporary columns are not computed, so rows added
                ' that way keep their defaults, such as False for the Temp flags.
                If Not ProcesoAutomatico Then
                    ' Se añaden las columnas temporales
                    AñadeTempAlbaranesLineas(False)
                    AñadeTempAlbaranes(False)
                End If

            End If

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taAlbaranes.daAlbaranes.SelectCommand.CommandText = strSQLCabecera
            taAlbaranesLineas.daAlbaranesLineas.SelectCommand.CommandText = strSQLLinea
        End Try

    End Sub

    ''' <summary>
    ''' Creates a blank note in memory only. The date is today and the payment method is the
    ''' system's default for customers. The returned ID is whatever the table has assigned to the
    ''' row once it is added.
    ''' </summary>
    Public Function Nuevo(ByVal Abono As Boolean) As Integer

        Try
            QuitarEventos()
            Dim NuevaAlbaraRow As AlbaranesVentaDS.Albaranes_VentaRow

            'Creamos la nueva linea
            NuevaAlbaraRow = Albaranes_Venta.NewAlbaranes_VentaRow

            ' Establecemos los DEFAULT
            NuevaAlbaraRow.Abono = Abono

            ' DEFAULTS:
            ' Formas de pago "Forma de pago de clientes del sistema"
            NuevaAlbaraRow.FechaAlta = Date.Today
            ' The payment method is set before AddAlbaranes_VentaRow, so the row already has it
            ' when it enters the table.
            NuevaAlbaraRow.FormaPagoID = FormasPagoDS.DameFormaPagoClientesSistema

            Albaranes_Venta.AddAlbaranes_VentaRow(NuevaAlbaraRow)

            Return NuevaAlbaraRow.IDAlbaranVenta
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Builds a note from a whole order. It returns the new note's ID, or -1 if the order does not
    ''' load, is not in state 2, or has no line to serve. Only the state check raises an error
    ''' event; the no-lines case raises onErrorAlbaranSinLineas, and a failed load raises nothing.
    ''' </summary>
    Public Function Nuevo(ByVal IDPedido As Integer) As Integer
        Try
            QuitarEventos()

            ' cargo el pedido
            Dim PedidoDS As New PedidosDS

            ' Montaje del albaran.
            If PedidoDS.Cargar(IDPedido) > 0 Then
                Dim PedidoRow As PedidosDS.PedidosRow
                ' PedidoDS was loaded from this one ID, so the lookup by primary key finds the row
                ' that Cargar returned.
                PedidoRow = PedidoDS.Pedidos.FindByIDPedido(IDPedido)

                ' Si el estado del pedido ya no es 2 - Pedido confirmado
                ' no dejamos seguir
                If PedidoRow.EstadoPedidoID <> 2 Then
                    ' After the event, Clear() empties the whole DataSet, including notes already
                    ' loaded, and not only a note in progress.
                    RaiseEvent onErrorPedidoEstadoIncorrecto()
                    ' Se borra cualquier albaran que pueda estar vacio esperando unas lineas
                    Clear()
                    Return -1
                End If

                Dim DireccionEntrega As Boolean

                ' Crear la nueva cabecera
                Dim AlbaranesRow As Albaranes_VentaRow
                ' NewAlbaranes_VentaRow only creates the row. It is added to the table further
                ' down, after its fields are copied from the order.
                AlbaranesRow = Albaranes_Venta.NewAlbaranes_VentaRow

                ' rellenamos los datos que tengamos
                If Not PedidoRow.IsAgenteIDNull Then
                    ' AgenteID is copied only when the order has one, so the header keeps its
                    ' default agent value otherwise.
                    AlbaranesRow.AgenteID = PedidoRow.AgenteID
                End If

                AlbaranesRow.CIF = PedidoRow.CIF
                ' The customer's no-VAT flag is read from the customer record, not from the order.
                AlbaranesRow.ClienteID = PedidoRow.ClienteID

                ' Precio sin Iva
                AlbaranesRow.TempClienteSinIVA = ClientesDS.DameClienteSinIva(PedidoRow.ClienteID)

                ' The address, names and freight fields are copied from the order header, not from
                ' the current customer record.
                AlbaranesRow.CodPostal = PedidoRow.CodPostal
                AlbaranesRow.Direccion = PedidoRow.Direccion
                AlbaranesRow.FechaAlta = Date.Today
                AlbaranesRow.FormaPagoID = PedidoRow.FormaPagoID
                AlbaranesRow.NombreComercial = PedidoRow.NombreComercial
                AlbaranesRow.Observaciones = PedidoRow.Observaciones
                AlbaranesRow.Pais = PedidoRow.Pais
                AlbaranesRow.Poblacion = PedidoRow.Poblacion
                AlbaranesRow.Provincia = PedidoRow.Provincia
                AlbaranesRow.RazonSocial = PedidoRow.RazonSocial
                AlbaranesRow.Portes = PedidoRow.Portes
                ' PortesPagados comes from the order as it stands. Unlike the line-based
                ' overloads, this method does not recompute it from the net total.
                AlbaranesRow.PortesPagados = PedidoRow.PortesPagados

                'en el nuevo albaran se mantiene si se han pagado los portes en el pedido
                AlbaranesRow.TempImporteSinPortes = PedidoRow.TempImporteSinPortes

                ' Anyadimos la cabecera
                Albaranes_Venta.AddAlbaranes_VentaRow(AlbaranesRow)

                ' DireccionEntrega is True only when negative stock is not allowed. The same flag
                ' goes to every NuevaLinea call in this method.
                DireccionEntrega = Not Comun.DamePermitirStockNegativo

                ' Anyadimos las lineas.
                ' FirstLine sigue a True mientras no se haya anyadido ninguna linea
                Dim FirstLine As Boolean = True

                ' NuevaCantidad is reset to 0 for every order line, so a value never carries over
                ' from the previous line.
                Dim NuevaCantidad As Decimal

                Dim i As Integer
                For i = 0 To PedidoDS.Pedidos_Lineas.Count - 1

                    NuevaCantidad = 0
                    With PedidoDS.Pedidos_Lineas(i)

                        ' Default mode: only incomplete lines with a positive remainder produce a
                        ' line. For example, Cantidad 10 and TempCantidadServida 4 give a line of
                        ' 6, while 10 and 10 give none.
                        If Not Comun.DamePermitirStockNegativo Then
                            ' Opcion por defecto
                            If Not .Cumplimentada Then

                                If .Cantidad - .TempCantidadServida > 0 Then
                                    NuevaCantidad = .Cantidad - .TempCantidadServida
                                    ' Opcion por defecto

                                    NuevaLinea(AlbaranesRow.IDAlbaranVenta, .IDPedidoLinea, .ArticuloID, .Descripcion, NuevaCantidad, _
                                                          .Precio, .Dto, .RecargoEquivalencia, DireccionEntrega)
                                    FirstLine = False

                                End If
                            End If
                        Else
                            ' When negative stock is allowed, every incomplete line calls
                            ' NuevaLinea below, even when NuevaCantidad stays 0.
                            If Not .Cumplimentada Then
                                ' En servidas no existe negativo; los albaranes de devoluciones
                                ' hacen entrada en almacén
                                If .Cantidad < 0 Then
                                    ' Se calcula la diferencia. Si ha habido devoluciones parciales 
                                    If .TempCantidadServida <= 0 Then
                                        ' Return lines (negative Cantidad) take the remaining
                                        ' difference only while the served amount is zero or
                                        ' negative. For example, Cantidad -5 and
                                        ' TempCantidadServida -2 give -3. If anything positive was
                                        ' served, or the difference is not negative, the quantity
                                        ' stays 0.
                                        If .Cantidad - .TempCantidadServida < 0 Then
                                            NuevaCantidad = .Cantidad - .TempCantidadServida
                                        End If
                                    End If
                                Else
                                    ' For a positive line, a positive served amount is subtracted:
                                    ' 10 and 4 give 6. A zero or negative served amount adds its
                                    ' absolute value: 10 and -3 give 13.
                                    If .TempCantidadServida > 0 Then
                                        NuevaCantidad = .Cantidad - .TempCantidadServida
                                    Else
                                        NuevaCantidad = .Cantidad + Math.Abs(.TempCantidadServida)
                                    End If
                                End If


                                ' The note ID read from AlbaranesRow is the one the table assigned
                                ' when the header was added above, so every line links to that
                                ' header.
                                NuevaLinea(AlbaranesRow.IDAlbaranVenta, .IDPedidoLinea, .ArticuloID, .Descripcion, NuevaCantidad, _
                                  .Precio, .Dto, .RecargoEquivalencia, DireccionEntrega)

                                FirstLine = False

                            End If
                        End If

                    End With
                Next

                ' aviso al usuario si el cliente tiene avisos de 
                ' preparacion del pedido 

                Dim avisos As String = ClientesDS.DameAvisosPreparacion(PedidoRow.ClienteID)

                ' The preparation notes are trimmed, and the event fires only when something
                ' remains.
                If Trim(avisos) <> String.Empty Then
                    RaiseEvent onAvisoPreparacion(Trim(avisos))
                End If

                ' aviso al usuario si el cliente tiene efectos impagados
                If ClientesDS.tieneEfectosImpagados(PedidoRow.ClienteID) Then
                    ' The warning events fire before the empty-note check, so the caller sees them
                    ' even when the method then returns -1.
                    RaiseEvent onAvisoClienteEfectosImpagados()
                End If

                ' FirstLine is still True only if no line was added. The new header is then
                ' removed and -1 is returned.
                If FirstLine Then
                    ' No se ha aniadido ninguna linea:
                    ' avisamos que no se puede generar el albaran porque no hay 
                    ' lineas pendientes 

                    ' borramos para evitar una entidad no completa
                    RaiseEvent onErrorAlbaranSinLineas()
                    ' The unsaved header is taken out of the table, so an empty note is never left
                    ' behind.
                    Albaranes_Venta.RemoveAlbaranes_VentaRow(AlbaranesRow)
                    Return -1
                Else
                    Return AlbaranesRow.IDAlbaranVenta
                End If
            Else
                Return -1
            End If

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' Builds one note from a list of order lines. It does not call QuitarEventos, so row event
    ''' handlers stay active while the header and lines are added. It returns -1 if no line loads or
    ''' none has a positive remainder, and in that case no error event is raised.
    ''' </summary>
    Public Function Nuevo(ByVal IDPedidoLinea As ArrayList) As Integer

        Try

            ' cargo las lineas de pedido
            Dim PedidosDS As New PedidosDS

            ' Montaje del albaran.
            If PedidosDS.CargarPedidosLineas(IDPedidoLinea) > 0 Then

                ' The customer, payment method and agent come from the first loaded order only.
                ' The address and fiscal data are read from the customer record, not from the
                ' order.
                Dim LCliente As Integer = PedidosDS.Pedidos(0).ClienteID

                ' Crear la nueva cabecera
                Dim AlbaranesRow As Albaranes_VentaRow
                AlbaranesRow = Albaranes_Venta.NewAlbaranes_VentaRow

                ' rellenamos los datos que tengamos
                AlbaranesRow.FormaPagoID = PedidosDS.Pedidos(0).FormaPagoID

                If Not PedidosDS.Pedidos(0).IsAgenteIDNull Then
                    AlbaranesRow.AgenteID = PedidosDS.Pedidos(0).AgenteID
                End If

                AlbaranesRow.CIF = ClientesDS.DameCIF(LCliente)
                AlbaranesRow.ClienteID = LCliente

                ' Precio sin Iva
                AlbaranesRow.TempClienteSinIVA = ClientesDS.DameClienteSinIva(LCliente)

                AlbaranesRow.CodPostal = ClientesDS.DameCodPostal(LCliente)
                AlbaranesRow.Direccion = ClientesDS.DameDireccion(LCliente)
                AlbaranesRow.FechaAlta = Date.Today
                AlbaranesRow.NombreComercial = ClientesDS.DameNombreComercial(LCliente)
                ' Observations and freight are derived from every loaded order, through
                ' concatenation and the largest freight amount, not just from the first order.
                AlbaranesRow.Observaciones = PedidosDS.DameObservacionesConcatenadas
                AlbaranesRow.Pais = ClientesDS.DamePais(LCliente)
                AlbaranesRow.Poblacion = ClientesDS.DamePoblacion(LCliente)
                AlbaranesRow.Provincia = ClientesDS.DameProvincia(LCliente)
                AlbaranesRow.RazonSocial = ClientesDS.DameRazonSocial(LCliente)
                AlbaranesRow.Portes = PedidosDS.DamePortesMayores
                AlbaranesRow.TempImporteSinPortes = ClientesDS.DameImporteSinPortes(LCliente)

                Albaranes_Venta.AddAlbaranes_VentaRow(AlbaranesRow)
                Dim DireccionEntrega As Boolean

                ' As in the per-order overload, DireccionEntrega is True only when negative stock
                ' is not allowed.
                DireccionEntrega = Not Comun.DamePermitirStockNegativo

                ' Anyadimos las lineas.
                ' FirstLine sigue a True mientras no se haya anyadido ninguna linea
                Dim FirstLine As Boolean = True

                Dim SumaNeto As Decimal
                Dim i As Integer

                For i = 0 To PedidosDS.Pedidos_Lineas.Count - 1

                    With PedidosDS.Pedidos_Lineas(i)

                        ' Opcion por defecto
                        If Not .Cumplimentada AndAlso .Cantidad - .TempCantidadServida > 0 Then

                            ' Only incomplete lines with a positive remainder are added. For
                            ' example, Cantidad 8 and TempCantidadServida 5 give a line of 3.
                            NuevaLinea(AlbaranesRow.IDAlbaranVenta, .IDPedidoLinea, .ArticuloID, .Descripcion, .Cantidad - .TempCantidadServida, _
                                      .Precio, .Dto, .RecargoEquivalencia, DireccionEntrega)
                            FirstLine = False
                        End If

                    End With

                Next

                ' No se ha aniadido ninguna linea: se quita la cabecera vacia
                If FirstLine Then
                    ' The empty header is removed before the freight and totals are calculated, so
                    ' those steps run only for a note that has lines.
                    Albaranes_Venta.RemoveAlbaranes_VentaRow(AlbaranesRow)
                    Return -1
                End If


                ' controlo el estado de los portes 
                SumaNeto = CalculaSumaNeto(AlbaranesRow.IDAlbaranVenta)

                ' pongo el check de pagado si supera el minimo
                If SumaNeto < AlbaranesRow.TempImporteSinPortes Then
                    ' Freight counts as paid once the net sum reaches the customer's threshold.
                    ' With a threshold of 300, a net of 250 gives False and a net of 300 gives
                    ' True.
                    AlbaranesRow.PortesPagados = False
                Else
                    AlbaranesRow.PortesPagados = True

                End If

                ' Calculo los portes en Baseimponible
                CalculaImportesAlbaran(AlbaranesRow.IDAlbaranVenta)

                ' Marcamos si el albaran tiene alguna linea pendiente
                AlbaranesRow.TempTienePendiente = AlbaranTienePendiente(AlbaranesRow.IDAlbaranVenta)

                ' CalculaImportesAlbaran and AlbaranTienePendiente have run by this point, so the
                ' returned note already has its totals and pending flag.
                Return AlbaranesRow.IDAlbaranVenta

            Else
                Return -1
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' <para>Crea un albaran a partir de un array con los ID de pedidos lineas que no se han servido a través
    ''' de la hoja de carga</para>
    ''' <para>Cada línea va por linea entera</para>
    ''' </summary>
    ''' <param name="IDCliente">Id del cliente</param>
    ''' <param name="IDPedidosLineas">Array List de Id,s de pedidos lineas a servir</param>
    ''' <param name="miHojasCargaDS">instancia del objeto que contiene la hoja de carga</param>
    ''' <returns>ID del albaran creado</returns>
    ''' <remarks></remarks>
    Public Function Nuevo(ByVal IDCliente As Integer, ByVal IDPedidosLineas As ArrayList, ByVal miHojasCargaDS As HojasCargaDS) As Integer

        ' Events stay off from here until Finally, across the header, line, freight and total
        ' steps.
        Try
            QuitarEventos()

            ' cargo las lineas de pedido
            Dim PedidosDS As New PedidosDS

            ' Montaje del albaran.
            If PedidosDS.CargarPedidosLineas(IDPedidosLineas) > 0 Then

                ' Crear la nueva cabecera
                Dim AlbaranesRow As Albaranes_VentaRow
                ' Every header field is read from the customer record. Observations are empty and
                ' Portes is zero, because there is no single source order.
                AlbaranesRow = Albaranes_Venta.NewAlbaranes_VentaRow

                AlbaranesRow.FormaPagoID = ClientesDS.DameFormaPagoID(IDCliente)

                ' An agent value of -1 means the customer has none, and AgenteID is then left
                ' unset.
                Dim idAgente As Integer = ClientesDS.DameAgenteID(IDCliente)

                If Not idAgente = -1 Then
                    AlbaranesRow.AgenteID = idAgente
                End If

                AlbaranesRow.CIF = ClientesDS.DameCIF(IDCliente)
                AlbaranesRow.ClienteID = IDCliente
                AlbaranesRow.TempClienteSinIVA = ClientesDS.DameClienteSinIva(IDCliente)
                AlbaranesRow.CodPostal = ClientesDS.DameCodPostal(IDCliente)
                AlbaranesRow.Direccion = ClientesDS.DameDireccion(IDCliente)
                AlbaranesRow.FechaAlta = Date.Today
                AlbaranesRow.NombreComercial = ClientesDS.DameNombreComercial(IDCliente)
                AlbaranesRow.Observaciones = String.Empty
                AlbaranesRow.Pais = ClientesDS.DamePais(IDCliente)
                AlbaranesRow.Poblacion = ClientesDS.DamePoblacion(IDCliente)
                AlbaranesRow.Provincia = ClientesDS.DameProvincia(IDCliente)
                AlbaranesRow.RazonSocial = ClientesDS.DameRazonSocial(IDCliente)
                AlbaranesRow.Portes = Decimal.Zero
                AlbaranesRow.TempImporteSinPortes = ClientesDS.DameImporteSinPortes(IDCliente)

                Albaranes_Venta.AddAlbaranes_VentaRow(AlbaranesRow)

                Dim SumaNeto As Decimal

                For i As Integer = 0 To PedidosDS.Pedidos_Lineas.Count - 1

                    With PedidosDS.Pedidos_Lineas(i)

                        ' The remaining quantity is the negated sum of the line's movements on the
                        ' loading sheet. For example, a sum of -4 gives a line of 4. A sum of 0 or
                        ' a positive sum adds no line.
                        Dim CantidadResto As Decimal = miHojasCargaDS.DameSumaMovimientos(.IDPedidoLinea) * -1

                        ' Opcion por defecto
                        If CantidadResto > 0 Then
                            ' Every line here passes False for DireccionEntrega, whatever the
                            ' negative-stock setting.
                            NuevaLinea(AlbaranesRow.IDAlbaranVenta, .IDPedidoLinea, .ArticuloID, .Descripcion, CantidadResto, .Precio, .Dto, .RecargoEquivalencia, False)
                        End If

                    End With

                Next


                ' controlo el estado de los portes 
                SumaNeto = CalculaSumaNeto(AlbaranesRow.IDAlbaranVenta)

                ' pongo el check de pagado si supera el minimo
                If SumaNeto < AlbaranesRow.TempImporteSinPortes Then
                    ' With Portes set to zero above, this flag only records whether the net total
                    ' reached the customer's threshold.
                    AlbaranesRow.PortesPagados = False
                Else
                    AlbaranesRow.PortesPagados = True

                End If

                ' Calculo los portes en Baseimponible
                CalculaImportesAlbaran(AlbaranesRow.IDAlbaranVenta)

                ' Marcamos si el albaran tiene alguna linea pendiente
                AlbaranesRow.TempTienePendiente = AlbaranTienePendiente(AlbaranesRow.IDAlbaranVenta)

                ' The header is kept and its ID returned even when no order line produced a line,
                ' because this overload has no FirstLine check.
                Return AlbaranesRow.IDAlbaranVenta

            Else
                Return -1
            End If

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function

    ' METODO DE ADICION DE LINEA.
    Public Sub NuevaLinea(ByVal IDAlbaranVenta As Integer, ByVal IDPedidoLinea As Integer)
        ' Wraps a single order line ID in a list and uses the list overload, so both forms compute
        ' the quantity in the same way.
        Try
            Dim aux As New ArrayList
            aux.Add(IDPedidoLinea)
            NuevaLinea(IDAlbaranVenta, aux)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each order line is read field by field through PedidosDS lookups keyed by the line ID. The
    ''' quantity is total minus served, with no check on the result, so a zero or negative remainder
    ''' is passed as it is. Every call sends True as the last argument. An empty list adds nothing.
    ''' </summary>
    Public Sub NuevaLinea(ByVal IDAlbaranVenta As Integer, ByVal IDPedidoLinea As ArrayList)

        Dim i As Integer
        Try
            If IDPedidoLinea.Count > 0 Then

                For i = 0 To IDPedidoLinea.Count - 1
                    ' The quantity is DameCantidad minus DameCantidadServida. For example, 12 and
                    ' 5 give a line of 7.
                    NuevaLinea(IDAlbaranVenta, IDPedidoLinea(i), PedidosDS.DameArticuloID(IDPedidoLinea(i)), PedidosDS.DameDescripcion(IDPedidoLinea(i)), PedidosDS.DameCantidad(IDPedidoLinea(i)) - PedidosDS.DameCantidadServida(IDPedidoLinea(i)), _
                               PedidosDS.DamePrecio(IDPedidoLinea(i)), PedidosDS.DameDto(IDPedidoLinea(i)), PedidosDS.DameRecargoEquivalencia(IDPedidoLinea(i)), True)

                Next

            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub


#End Region

#Region "Eventos"

#End Region

End Class
