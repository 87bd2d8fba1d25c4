Option Explicit On

Partial Public Class EstadoAlmacenDS
    Implements IReglas

#Region "Structures"
    ''' <summary>
    ''' Result of DameInfoStock: the total Stock of the lines loaded for one article, plus a view
    ''' bound to the whole Estado_Almacen table, which keeps following the table after later loads.
    ''' </summary>
    Public Structure InfoStock
        Dim Stock As Decimal
        ''' <summary>
        ''' A DataView follows its table, so reloading this dataset later changes what LineasAlmacen
        ''' shows.
        ''' </summary>
        Dim LineasAlmacen As DataView
    End Structure

    ''' <summary>
    ''' Direction used inside this class. Indefinido is the starting value of _EntradaSalida; under
    ''' it the ColumnChanged handler applies no stock limit and SeleccionaAutomaticamente only
    ''' clears selections. Actualizar uses EnlaceDatos.TipoMovimiento instead of this enum.
    ''' </summary>
    Public Enum TipoMovimiento
        EntradaMaterial
        SalidaMaterial
        Indefinido
    End Enum

    ''' <summary>
    ''' One suggested movement: where it happens, which lot, an optional expiry and a quantity
    ''' without its sign; GeneraMovimientos multiplies Cantidad by +1 or -1 from the requested
    ''' direction when writing it.
    ''' </summary>
    Public Structure MovimientoMaterial
        Dim IDArticulo As Integer
        Dim Ubicacion1 As String
        Dim Ubicacion2 As String
        Dim Ubicacion3 As String
        Dim Ubicacion4 As String
        Dim Lote As String
        ''' <summary>
        ''' Caducidad only has meaning when this is True; a reused structure can keep an older date
        ''' in Caducidad while this flag is False.
        ''' </summary>
        Dim TieneCaducidad As Boolean
        Dim Caducidad As Date
        ''' <summary>
        ''' Kept without sign here, e.g. an exit of 4 is stored as 4 and written as -4 by
        ''' GeneraMovimientos.
        ''' </summary>
        Dim Cantidad As Decimal
        Dim TipoMovimiento As EstadoAlmacenDS.TipoMovimiento
    End Structure
#End Region

#Region "DataSet Events"
    ''' <summary>
    ''' Raised by the ColumnChanged handler after it has already reset Stock to 0, so listeners only
    ''' need to inform the user.
    ''' </summary>
    Public Event onErrorStockNegativo()
    ''' <summary>
    ''' Raised after a negative TempSeleccionado has already been reset to 0.
    ''' </summary>
    Public Event onErrorTempSeleccionadoNegativo()
    ''' <summary>
    ''' Raised after TempSeleccionado has already been cut down to the line's Stock during an exit.
    ''' </summary>
    Public Event onErrorInsuficienteStock()
    ''' <summary>
    ''' Raised whenever lines cannot be chosen automatically. The handler is expected to fill
    ''' movimientos, passed ByRef, with MovimientoMaterial items; if it leaves it Nothing, or no
    ''' handler is attached, GeneraMovimientos returns -1.
    ''' </summary>
    Public Event onSeleccionarMovimientosPorUsuario(ByVal MovimientosRealizados As MovimientosAlmacenDS, ByRef movimientos As ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento)
#End Region

#Region "Variables privadas"
    ''' <summary>
    ''' Created on Initialized. The filtered Cargar overloads rewrite its
    ''' daEstadoAlmacen.SelectCommand.CommandText, so each of them saves the text first and puts it
    ''' back in Finally.
    ''' </summary>
    Private taEstadoAlmacen As EstadoAlmacenDSTableAdapters.Estado_AlmacenTableAdapter
    ''' <summary>
    ''' The same table as Me.Estado_Almacen, held WithEvents so the Handles clauses below attach to
    ''' it once it is assigned.
    ''' </summary>
    Private WithEvents _EstadoAlmacen As Estado_AlmacenDataTable
    ''' <summary>
    ''' Nesting depth of QuitarEventos calls; handlers come back only when it returns to 0, so each
    ''' QuitarEventos needs exactly one matching PonerEventos.
    ''' </summary>
    Private iEventos As Integer = 0
    ''' <summary>
    ''' Direction set by the caller through EntradaSalida; the TempSeleccionado rule in
    ''' ColumnChanged and SeleccionaAutomaticamente both read it.
    ''' </summary>
    Private _EntradaSalida As TipoMovimiento
    ''' <summary>
    ''' Warehouse used by the Fill-based loads, stamped on new rows and written on every movement;
    ''' -1 until Initialized copies Comun.IDAlmacen.
    ''' </summary>
    Private _IDAlmacen As Integer = -1
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Runs when the dataset finishes initialisation; creates the adapter, points it at
    ''' Comun.CadenaConexion and sets the column defaults before any row can exist.
    ''' </summary>
    Private Sub EstadoAlmacenDS_Initialized(sender As Object, e As System.EventArgs) Handles Me.Initialized
        'Asignamos el objeto al table adapter
        'Inicializamos las variables internas
        taEstadoAlmacen = New EnlaceDatos.EstadoAlmacenDSTableAdapters.Estado_AlmacenTableAdapter()
        ' Assigning the WithEvents field is what wires the Handles _EstadoAlmacen methods, so no
        ' row rule runs before this point.
        _EstadoAlmacen = Me.Estado_Almacen
        'Ponemos la cadena de conexión
        taEstadoAlmacen.Connection.ConnectionString = Comun.CadenaConexion
        'Inicializamos los datos por defecto de las columnas del dataset
        Me.Estado_Almacen.TempEliminadaColumn.DefaultValue = False
        ' New rows start with no selection, which keeps them out of the TempSeleccionado>0 views.
        Me.Estado_Almacen.TempSeleccionadoColumn.DefaultValue = 0
        ' Starts undefined, so the stock limit on TempSeleccionado stays off until the caller sets
        ' EntradaSalida.
        _EntradaSalida = TipoMovimiento.Indefinido
        ' Each instance starts from the shared warehouse and can be moved to another one through
        ' IDAlmacen before loading.
        _IDAlmacen = Comun.IDAlmacen
    End Sub

    ''' <summary>
    ''' Changing it affects later loads, new rows and movements; rows already loaded keep the
    ''' AlmacenID they were stamped with.
    ''' </summary>
    Property IDAlmacen As Integer
        Get
            Return _IDAlmacen
        End Get
        Set(value As Integer)
            _IDAlmacen = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the user edits TempSeleccionado or SeleccionaAutomaticamente is called,
    ''' since both read it at that moment.
    ''' </summary>
    Property EntradaSalida As TipoMovimiento
        Get
            Return _EntradaSalida
        End Get
        Set(value As TipoMovimiento)
            _EntradaSalida = value
        End Set
    End Property
#End Region

#Region "Propiedades"
    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            ' Always returns an empty string, and the setter discards whatever it is given.
            Return String.Empty
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
#End Region

#Region "Rutinas asociadas a Eventos"
    ''' <summary>
    ''' Fires for NewEstado_AlmacenRow and for DataView.AddNew before the caller fills the row. It
    ''' blanks the lot, locations and display text and sets Stock to 0, so the typed getters used by
    ''' RowChanged and Actualizar read values instead of DBNull.
    ''' </summary>
    Private Sub _EstadoAlmacen_TableNewRow(sender As Object, e As System.Data.DataTableNewRowEventArgs) Handles _EstadoAlmacen.TableNewRow
        Try
            ' Handlers are detached while the defaults are written so these assignments do not go
            ' through the ColumnChanged rules.
            QuitarEventos()
            Dim drNuevo As EstadoAlmacenDS.Estado_AlmacenRow = e.Row
            drNuevo.Lote = String.Empty
            drNuevo.Stock = 0
            drNuevo.TempCodigo = String.Empty
            drNuevo.TempDescripcion = String.Empty
            drNuevo.Ubicacion1 = String.Empty
            drNuevo.Ubicacion2 = String.Empty
            drNuevo.Ubicacion3 = String.Empty
            drNuevo.Ubicacion4 = String.Empty
            ' AlmacenID comes from this instance, so IDAlmacen must already hold the target
            ' warehouse when a line is created.
            drNuevo.AlmacenID = _IDAlmacen
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub

    ''' <summary>
    ''' Normalises the four locations and the lot to upper case after a row is added or changed.
    ''' </summary>
    Private Sub _EstadoAlmacen_estado_almacenRowChanged(ByVal sender As System.Object, ByVal e As EstadoAlmacenDS.Estado_AlmacenRowChangeEvent) Handles _EstadoAlmacen.Estado_AlmacenRowChanged
        Try
            QuitarEventos()
            'Para que las ubicaciones siempre aparezcan en mayúsculas
            If e.Row.Ubicacion1 <> e.Row.Ubicacion1.ToUpper Then
                ' Each column is written only when it differs, and handlers are detached, so the
                ' rewrite does not trigger this method again.
                e.Row.Ubicacion1 = e.Row.Ubicacion1.ToUpper
            End If
            If e.Row.Ubicacion2 <> e.Row.Ubicacion2.ToUpper Then
                e.Row.Ubicacion2 = e.Row.Ubicacion2.ToUpper
            End If
            If e.Row.Ubicacion3 <> e.Row.Ubicacion3.ToUpper Then
                e.Row.Ubicacion3 = e.Row.Ubicacion3.ToUpper
            End If
            If e.Row.Ubicacion4 <> e.Row.Ubicacion4.ToUpper Then
                e.Row.Ubicacion4 = e.Row.Ubicacion4.ToUpper
            End If
            'Para que el lote siempre se muestre en mayúsculas
            If e.Row.Lote <> e.Row.Lote.ToUpper Then
                ' Upper-cased lots matter later, because DameSumaStock and Eliminar filter on Lote
                ' with the stored value.
                e.Row.Lote = e.Row.Lote.ToUpper
            End If
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Enforces per-column rules after a value has been stored; e.ProposedValue is the value just
    ''' written, and correcting it means writing the column again with handlers detached so the
    ''' correction is not checked again.
    ''' </summary>
    Private Sub _EstadoAlmacen_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _EstadoAlmacen.ColumnChanged
        Try
            QuitarEventos()
            Select Case e.Column.ColumnName
                ' Negative stock becomes 0, e.g. typing -5 leaves Stock at 0 and raises
                ' onErrorStockNegativo; DBNull is left as it is.
                Case Me.Estado_Almacen.StockColumn.ColumnName
                    'Solo deben quedar valores positivos en el Stock
                    If Not IsDBNull(e.ProposedValue) Then
                        ' The comparison works on Object by late binding, which compiles only with
                        ' Option Strict off.
                        If e.ProposedValue < 0 Then
                            e.Row(e.Column.ColumnName) = 0
                            RaiseEvent onErrorStockNegativo()
                        End If
                    End If

                ' Negative selections become 0 first; only non-negative values go on to the stock
                ' limit below.
                Case Me.Estado_Almacen.TempSeleccionadoColumn.ColumnName
                    'Solo deben quedar valores positivos en el TempSeleccionado
                    'y no puede ser superior al stock si se trata de una Salida de Material
                    If Not IsDBNull(e.ProposedValue) Then
                        If e.ProposedValue < 0 Then
                            e.Row(e.Column.ColumnName) = 0
                            RaiseEvent onErrorTempSeleccionadoNegativo()
                        Else
                            ' For an exit the selection cannot pass the line's Stock, e.g. Stock 8
                            ' and a selection of 10 leaves 8 and raises onErrorInsuficienteStock;
                            ' for entries or Indefinido any positive amount stays.
                            If _EntradaSalida = TipoMovimiento.SalidaMaterial Then
                                'Sólo verificamos si se trata de una salida de material
                                If e.ProposedValue > e.Row.Item(Me.Estado_Almacen.StockColumn.ColumnName) Then
                                    'Se está intentando seleccionar una cantidad superior al Stock
                                    'la limitamos al Stock disponible
                                    e.Row(e.Column.ColumnName) = e.Row.Item(Me.Estado_Almacen.StockColumn.ColumnName)
                                    RaiseEvent onErrorInsuficienteStock()
                                End If
                            End If
                        End If
                    End If
                ' Setting ArticuloID refreshes the display columns TempCodigo, TempDescripcion and
                ' TempSubFamiliaID from ArticulosDS; Actualizar never reads these Temp columns.
                Case Me.Estado_Almacen.ArticuloIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        e.Row.Item(Me.Estado_Almacen.TempCodigoColumn.ColumnName) = ArticulosDS.DameCodigo(CInt(e.ProposedValue))
                        e.Row.Item(Me.Estado_Almacen.TempDescripcionColumn.ColumnName) = ArticulosDS.DameDescripcion(CInt(e.ProposedValue))
                        e.Row.Item(Me.Estado_Almacen.TempSubFamiliaIDColumn.ColumnName) = ArticulosDS.DameSubFamiliaID(CInt(e.ProposedValue))
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
#End Region

#Region "Cargar datos"
    ''' <summary>
    ''' Unfiltered load for the current warehouse: clears every table of the dataset, fills
    ''' Estado_Almacen with the adapter's stored query and returns the row count.
    ''' </summary>
    Public Function Cargar() As Integer
        ' Detaching before Clear and Fill keeps the row handlers from running for each row that
        ' Fill adds.
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' The adapter's query takes the warehouse as its parameter, so set IDAlmacen before
            ' calling.
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Narrows the adapter's SELECT by inserting a condition before its GROUP BY, e.g. IDArticulo
    ''' 25 turns "... GROUP BY" into "... AND ArticuloID=25 GROUP BY". The stored text must
    ''' therefore contain GROUP BY after a condition the AND can follow, and every occurrence is
    ''' replaced.
    ''' </summary>
    Public Function Cargar(ByVal IDArticulo As Integer) As Integer
        ' Saved before anything else so the Finally block can restore it even when Fill fails;
        ' otherwise the next load would inherit this filter.
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Clear has already run, so a failure here leaves the dataset empty rather than
            ' holding older rows.
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND ArticuloID=" & IDArticulo & " GROUP BY")

            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Loads the article's stored lines and then folds in the movements still pending in
    ''' Movimientos, so the lines show stock with those movements applied;
    ''' GeneracionAutomaticaMovimientos loads through this overload.
    ''' </summary>
    Public Function Cargar(ByVal IDArticulo As Integer, ByVal Movimientos As MovimientosAlmacenDS) As Integer
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND ArticuloID=" & IDArticulo & " GROUP BY")
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)

            ' Runs with handlers still detached, so Stock changes here skip the negative clamp and
            ' new lines are kept as given. These adjustments leave rows Modified or Added, so
            ' Actualizar on this same instance would see them as changes.
            ActualizaEstadoConMovimientosRealizados(Movimientos)

            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' IReglas load for a list of articles, built into an IN list by ArrayListToString.
    ''' </summary>
    Public Function Cargar(ByVal IDArticulo As System.Collections.ArrayList) As Integer Implements IReglas.Cargar
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' An empty list skips Fill and returns 0 after Clear, so the query never receives an
            ' empty IN list.
            If IDArticulo.Count > 0 Then
                Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND ArticuloID IN (" & ArrayListToString(IDArticulo) & ") GROUP BY")
                Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            End If
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Stock as of a date: only rows with FechaMovimiento on or before Fecha reach the GROUP BY.
    ''' </summary>
    Public Function Cargar(ByVal Fecha As Date) As Integer
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Fecha is written into the query in the ISO format, which the database reads the same
            ' whatever its language.
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND FechaMovimiento <= '" & FechaSQL(Fecha) & "' GROUP BY")
            ' Runs with the warehouse parameter like the other Fill-based loads; the date
            ' condition is part of the text, not a parameter.
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds the article and date conditions in one insertion; the dated DameStock overloads load
    ''' through this.
    ''' </summary>
    Public Function Cargar(ByVal IDArticulo As Integer, ByVal Fecha As Date) As Integer
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND ArticuloID=" & IDArticulo & " AND FechaMovimiento <= '" & FechaSQL(Fecha) & "' GROUP BY")
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Same text-splicing pattern filtered on SubFamiliaID, so the stored query must expose that
    ''' column before GROUP BY.
    ''' </summary>
    Public Function CargarSubFamilia(ByVal IDSubFamilia As Integer) As Integer
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND SubFamiliaID=" & IDSubFamilia & " GROUP BY")
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Subfamily and date conditions together, as of Fecha inclusive.
    ''' </summary>
    Public Function CargarSubFamilia(ByVal IDSubFamilia As Integer, ByVal Fecha As Date) As Integer
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND SubFamiliaID=" & IDSubFamilia & " AND FechaMovimiento <= '" & FechaSQL(Fecha) & "' GROUP BY")
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Same pattern filtered on FamiliaID, so the stored query must expose that column before GROUP
    ''' BY.
    ''' </summary>
    Public Function CargarFamilia(ByVal IDFamilia As Integer) As Integer
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND FamiliaID=" & IDFamilia & " GROUP BY")
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Family and date conditions together, as of Fecha inclusive.
    ''' </summary>
    Public Function CargarFamilia(ByVal IDFamilia As Integer, ByVal Fecha As Date) As Integer
        Dim strSelect As String = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText.Replace("GROUP BY", " AND FamiliaID=" & IDFamilia & " AND FechaMovimiento <= '" & FechaSQL(Fecha) & "' GROUP BY")
            Me.taEstadoAlmacen.Fill(Me.Estado_Almacen, _IDAlmacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.taEstadoAlmacen.daEstadoAlmacen.SelectCommand.CommandText = strSelect
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Delegates to the ArrayList Cargar, so an empty list also gives 0 rows here.
    ''' </summary>
    Public Function CargarListado(ByVal IDArticulo As System.Collections.ArrayList) As Integer
        Try
            Return Me.Cargar(IDArticulo)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Uses a dedicated adapter query that takes only the expiry date; _IDAlmacen is not passed,
    ''' unlike the Fill-based loads.
    ''' </summary>
    Public Function CargarNecesidad(ByVal Caducidad As Date) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.CargarNecesidad(Me.Estado_Almacen, Caducidad)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' The CargarTodo family calls dedicated adapter queries that take no warehouse argument, so
    ''' they ignore _IDAlmacen and need no CommandText save and restore.
    ''' </summary>
    Public Function CargarTodo() As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            Me.taEstadoAlmacen.CargarTodo(Me.Estado_Almacen)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarTodo(ByVal IDArticulo As Integer) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Dedicated query restricted to one article, no warehouse argument.
            Me.taEstadoAlmacen.CargarTodoArticulo(Me.Estado_Almacen, IDArticulo)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarTodo(ByVal Fecha As Date) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Dedicated query as of a date, no warehouse argument.
            Me.taEstadoAlmacen.CargarTodoAFecha(Me.Estado_Almacen, Fecha)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarTodo(ByVal IDArticulo As Integer, ByVal Fecha As Date) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' The adapter method takes Fecha before IDArticulo, the reverse of this method's own
            ' parameters.
            Me.taEstadoAlmacen.CargarTodoArticuloAFecha(Me.Estado_Almacen, Fecha, IDArticulo)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarTodoSubFamilia(ByVal IDSubFamilia As Integer) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Dedicated subfamily query, no warehouse argument.
            Me.taEstadoAlmacen.CargarTodoSubFamilia(Me.Estado_Almacen, IDSubFamilia)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarTodoSubFamilia(ByVal IDSubFamilia As Integer, ByVal Fecha As Date) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Again Fecha comes before the subfamily ID in the adapter call.
            Me.taEstadoAlmacen.CargarTodoSubFamiliaAFecha(Me.Estado_Almacen, Fecha, IDSubFamilia)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarTodoFamilia(ByVal IDFamilia As Integer) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Dedicated family query, no warehouse argument.
            Me.taEstadoAlmacen.CargaTodoFamilia(Me.Estado_Almacen, IDFamilia)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarTodoFamilia(ByVal IDFamilia As Integer, ByVal Fecha As Date) As Integer
        QuitarEventos()
        Try
            'Limpiamos el dataset por si hubiera datos
            Me.Clear()
            ' Fecha before the family ID in the adapter call.
            Me.taEstadoAlmacen.CargaTodoFamiliaAFecha(Me.Estado_Almacen, Fecha, IDFamilia)
            Return Me.Estado_Almacen.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Reloads the dataset for the article, replacing anything loaded before, and returns the sum
    ''' of Stock over all its lines, e.g. lines of 5, 3 and 0 give 8.
    ''' </summary>
    Public Function DameStock(ByVal IDArticulo As Integer) As Decimal
        Try
            Me.Cargar(IDArticulo)
            'Una vez cargado el artículo, recorremos las líneas y
            'acumulamos todos los totales de stock
            Return Me.DameSumaStock()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Dated variant: reloads the article as of Fecha and totals every line.
    ''' </summary>
    Public Function DameStock(ByVal IDArticulo As Integer, ByVal Fecha As Date) As Decimal
        Try
            Me.Cargar(IDArticulo, Fecha)
            'Una vez cargado el artículo, recorremos las líneas y
            'acumulamos todos los totales de stock
            Return Me.DameSumaStock()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reloads the article as of Fecha, then totals only the lines whose four locations match the
    ''' trimmed arguments.
    ''' </summary>
    Public Function DameStock(ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String) As Decimal
        Try
            Me.Cargar(IDArticulo, Fecha)
            'Una vez cargado el artículo, recorremos las líneas y
            'acumulamos todos los totales de stock
            Return Me.DameSumaStock(Ubicacion1, Ubicacion2, Ubicacion3, Ubicacion4)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same, also requiring the lot to match.
    ''' </summary>
    Public Function DameStock(ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String) As Decimal
        Try
            Me.Cargar(IDArticulo, Fecha)
            'Una vez cargado el artículo, recorremos las líneas y
            'acumulamos todos los totales de stock
            Return Me.DameSumaStock(Ubicacion1, Ubicacion2, Ubicacion3, Ubicacion4, Lote)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same, also requiring the expiry to match.
    ''' </summary>
    Public Function DameStock(ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date) As Decimal
        Try
            Me.Cargar(IDArticulo, Fecha)
            'Una vez cargado el artículo, recorremos las líneas y
            'acumulamos todos los totales de stock
            Return Me.DameSumaStock(Ubicacion1, Ubicacion2, Ubicacion3, Ubicacion4, Lote, Caducidad)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Totals whatever Estado_Almacen holds from the last load, including rows added locally; an
    ''' empty table gives 0.
    ''' </summary>
    Private Function DameSumaStock() As Decimal
        Dim i As Integer
        Dim decSuma As Decimal
        Try
            decSuma = New Decimal()
            For i = 0 To Me.Estado_Almacen.Count - 1
                decSuma += Me.Estado_Almacen(i).Stock
            Next
            Return decSuma
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Totals one article among the rows already loaded, without reloading; mode 3 of
    ''' GeneracionAutomaticaMovimientos uses it to check whether the stock adjusted by pending
    ''' movements covers the quantity.
    ''' </summary>
    Public Function DameSumaStock(ByVal IDArticulo As Integer) As Decimal
        Dim drDatos As DataRow()
        Dim decTotalStock As Decimal
        Dim i As Integer
        Try
            decTotalStock = New Decimal
            ' Select with no row state argument returns current rows, so deleted rows are not
            ' summed.
            drDatos = Me.Estado_Almacen.Select("ArticuloID=" & IDArticulo)
            For i = 0 To drDatos.Length - 1
                decTotalStock += DirectCast(drDatos(i), Estado_AlmacenRow).Stock
            Next
            Return decTotalStock
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds a view so the location filter can be applied; the arguments are trimmed before
    ''' comparison, and case sensitivity follows the dataset's CaseSensitive setting.
    ''' </summary>
    Private Function DameSumaStock(ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String) As Decimal
        Dim dvDatos As DataView
        Dim decTotalStock As Decimal
        Dim i As Integer
        Try
            decTotalStock = New Decimal
            dvDatos = New DataView
            dvDatos.Table = Me.Estado_Almacen
            ' CurrentRows leaves out rows in Deleted state.
            dvDatos.RowStateFilter = DataViewRowState.CurrentRows
            dvDatos.RowFilter = "Ubicacion1='" & Trim(Ubicacion1) & "' AND Ubicacion2='" & Trim(Ubicacion2) & "' AND Ubicacion3='" & Trim(Ubicacion3) & "' AND Ubicacion4='" & Trim(Ubicacion4) & "'"
            For i = 0 To dvDatos.Count - 1
                decTotalStock += CType(dvDatos(i).Row, Estado_AlmacenRow).Stock
            Next
            Return decTotalStock
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function DameSumaStock(ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String) As Decimal
        Dim dvDatos As DataView
        Dim decTotalStock As Decimal
        Dim i As Integer
        Try
            decTotalStock = New Decimal
            dvDatos = New DataView
            dvDatos.Table = Me.Estado_Almacen
            dvDatos.RowStateFilter = DataViewRowState.CurrentRows
            ' Adds the trimmed Lote to the location filter.
            dvDatos.RowFilter = "Ubicacion1='" & Trim(Ubicacion1) & "' AND Ubicacion2='" & Trim(Ubicacion2) & "' AND Ubicacion3='" & Trim(Ubicacion3) & "' AND Ubicacion4='" & Trim(Ubicacion4) & "' AND Lote='" & Trim(Lote) & "'"
            For i = 0 To dvDatos.Count - 1
                decTotalStock += CType(dvDatos(i).Row, Estado_AlmacenRow).Stock
            Next
            Return decTotalStock
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function DameSumaStock(ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date) As Decimal
        Dim dvDatos As DataView
        Dim decTotalStock As Decimal
        Dim i As Integer
        Try
            decTotalStock = New Decimal
            dvDatos = New DataView
            dvDatos.Table = Me.Estado_Almacen
            dvDatos.RowStateFilter = DataViewRowState.CurrentRows
            ' Caducidad is concatenated as text in the current culture's format and compared with
            ' the Caducidad column by the view's expression parser.
            dvDatos.RowFilter = "Ubicacion1='" & Trim(Ubicacion1) & "' AND Ubicacion2='" & Trim(Ubicacion2) & "' AND Ubicacion3='" & Trim(Ubicacion3) & "' AND Ubicacion4='" & Trim(Ubicacion4) & "' AND Lote='" & Trim(Lote) & "' AND Caducidad='" & Caducidad & "'"
            For i = 0 To dvDatos.Count - 1
                decTotalStock += CType(dvDatos(i).Row, Estado_AlmacenRow).Stock
            Next
            Return decTotalStock
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Funciones privadas"
    ''' <summary>
    ''' Counted detach: the first call of a nested sequence removes the RowChanged and ColumnChanged
    ''' handlers and deeper calls only count. E.g. Cargar with movements goes to 1, each Nuevo it
    ''' calls goes to 2 and back to 1, and handlers stay off until Cargar's Finally reaches 0.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                ' TableNewRow is never detached; its own QuitarEventos and PonerEventos pair
                ' simply nests inside the caller's.
                RemoveHandler _EstadoAlmacen.Estado_AlmacenRowChanged, AddressOf Me._EstadoAlmacen_estado_almacenRowChanged
                RemoveHandler _EstadoAlmacen.ColumnChanged, AddressOf Me._EstadoAlmacen_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reattaches only when the count is back at 0; every caller runs it in Finally so the pairing
    ''' holds even when the body throws.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _EstadoAlmacen.Estado_AlmacenRowChanged, AddressOf Me._EstadoAlmacen_estado_almacenRowChanged
                AddHandler _EstadoAlmacen.ColumnChanged, AddressOf Me._EstadoAlmacen_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Guardar datos"
    ''' <summary>
    ''' True when any row is Added, Modified or Deleted since the last AcceptChanges; setting
    ''' TempSeleccionado counts as well, because it is an ordinary column.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios
        Try
            If Not IsNothing(Me.Estado_Almacen.GetChanges()) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Runs Actualizar inside a TransaccionVALLELOR scope. Complete is reached only when Actualizar
    ''' throws nothing. Returns the number of movements generated.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            'Es necesario utilizar transacciones explícitas ya que se deben realizar las actualizaciones
            'de diferentes DAL y no podemos controlar que se realice la transacción de forma automática
            'Comenzamos la transacción
            Using scope As New TransaccionVALLELOR()
                ' Assigning to Guardar sets the return value without leaving the Using block, so
                ' scope.Complete still runs afterwards.
                Guardar = Actualizar()
                'Damos conformidad a la transacción
                scope.Complete()
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Turns changed lines into movements instead of writing Estado_Almacen: a change of location,
    ''' lot or expiry becomes an exit of the original quantity at the original place plus an entry
    ''' of the current quantity at the new place; a Stock-only change becomes one movement for the
    ''' difference; a TempEliminada line becomes an exit of its original stock; a new line with
    ''' positive Stock becomes an entry. Returns how many movements were queued.
    ''' </summary>
    Public Function Actualizar() As Integer
        Dim dtCambios As DataTable
        Dim iActualizaciones, i As Integer
        Dim drModificada As Estado_AlmacenRow
        Dim decDiferencia As Decimal
        Dim TipoMovimiento As Integer
        Try
            QuitarEventos()
            iActualizaciones = 0
            ' GetChanges works on a copy, so RowState and both row versions are read from it while
            ' Estado_Almacen itself stays untouched until LimpiaEstadoAlmacen.
            dtCambios = Me.Estado_Almacen.GetChanges()
            If Not IsNothing(dtCambios) AndAlso dtCambios.Rows.Count > 0 Then
                'Hay cambios en los datos
                Dim oMovimientosAlmacen As New MovimientosAlmacenDS
                For i = 0 To dtCambios.Rows.Count - 1
                    drModificada = dtCambios.Rows(i)
                    ' Rows in Deleted state have no case here; removal goes through the
                    ' TempEliminada flag, which keeps the row Modified with its original values
                    ' readable.
                    Select Case drModificada.RowState
                        Case DataRowState.Modified
                            ' A live Modified line: a change in any place field means moving the
                            ' stock, otherwise only the quantity is considered.
                            If Not drModificada.TempEliminada Then
                                'Generar un movimiento inverso al de entrada 
                                'para eliminar la línea si se han modificado los valores
                                'de la entrada
                                If HaCambiadoCampo(drModificada, Me.Estado_Almacen.Ubicacion1Column.ColumnName) _
                                Or HaCambiadoCampo(drModificada, Me.Estado_Almacen.Ubicacion2Column.ColumnName) _
                                Or HaCambiadoCampo(drModificada, Me.Estado_Almacen.Ubicacion3Column.ColumnName) _
                                Or HaCambiadoCampo(drModificada, Me.Estado_Almacen.Ubicacion4Column.ColumnName) _
                                Or HaCambiadoCampo(drModificada, Me.Estado_Almacen.LoteColumn.ColumnName) _
                                Or HaCambiadoCampo(drModificada, Me.Estado_Almacen.CaducidadColumn.ColumnName) Then
                                    ' The exit uses the Original version of each field and Stock
                                    ' times -1, and the entry uses the Current version. E.g. 12 at
                                    ' A/1 moved to B/2 and lowered to 10 gives -12 at A/1 and then
                                    ' +10 at B/2. The overload with an expiry argument is chosen
                                    ' separately for each side.
                                    If Not IsDBNull(DameValorSiExiste(drModificada, Me.Estado_Almacen.CaducidadColumn.ColumnName, DataRowVersion.Original)) Then
                                        'Si tiene fecha de caducidad el original
                                        With oMovimientosAlmacen
                                            'Añadimos el registro que elimina la línea a insertar
                                            .Nuevo(EnlaceDatos.TipoMovimiento.SalidaMaterial, drModificada.ArticuloID, DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion1Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion2Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion3Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion4Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.LoteColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.CaducidadColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Original) * -1, _IDAlmacen)
                                            iActualizaciones += 1
                                        End With
                                    Else
                                        'Si no tiene fecha de caducidad el original
                                        With oMovimientosAlmacen
                                            'Primero insertamos el registro que elimina la línea
                                            .Nuevo(EnlaceDatos.TipoMovimiento.SalidaMaterial, drModificada.ArticuloID, DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion1Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion2Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion3Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion4Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.LoteColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Original) * -1, _IDAlmacen)
                                            iActualizaciones += 1
                                        End With
                                    End If
                                    'Ahora generamos un nuevo registro de entrada con los datos actuales
                                    If Not IsDBNull(DameValorSiExiste(drModificada, Me.Estado_Almacen.CaducidadColumn.ColumnName, DataRowVersion.Current)) Then
                                        'Si tiene fecha de caducidad actual
                                        With oMovimientosAlmacen
                                            'Añadimos el registro que crea la nueva línea
                                            .Nuevo(EnlaceDatos.TipoMovimiento.EntradaMaterial, drModificada.ArticuloID, DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion1Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion2Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion3Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion4Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.LoteColumn.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.CaducidadColumn.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Current), _IDAlmacen)
                                            iActualizaciones += 1
                                        End With
                                    Else
                                        'Si no tiene fecha de caducidad actual
                                        With oMovimientosAlmacen
                                            'Añadimos el registro que crea la nueva línea
                                            .Nuevo(EnlaceDatos.TipoMovimiento.EntradaMaterial, drModificada.ArticuloID, DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion1Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion2Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion3Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion4Column.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.LoteColumn.ColumnName, DataRowVersion.Current), DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Current), _IDAlmacen)
                                            iActualizaciones += 1
                                        End With
                                    End If
                                Else
                                    ' Reached only when no location, lot or expiry changed, so
                                    ' those fields are read straight from the current row.
                                    If HaCambiadoCampo(drModificada, Me.Estado_Almacen.StockColumn.ColumnName) Then
                                        'Solo ha cambiado el stock, entonces generamos el movimiento en la tabla de movimientos
                                        'que conforme el incremento si lo ha habido o genere el movimiento negativo.
                                        decDiferencia = DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Current) - DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Original)
                                        ' A change that ends at the same value, e.g. 10 to 12 and
                                        ' back to 10, gives no movement.
                                        If decDiferencia <> 0 Then
                                            'Ha habido un cambio en el stock
                                            If decDiferencia > 0 Then
                                                'Entrada de Material
                                                TipoMovimiento = EnlaceDatos.TipoMovimiento.EntradaMaterial
                                            Else
                                                'Salida de Material
                                                TipoMovimiento = EnlaceDatos.TipoMovimiento.SalidaMaterial
                                            End If
                                            ' The expiry overload is used only when the line has
                                            ' one.
                                            If Not drModificada.IsCaducidadNull Then
                                                With oMovimientosAlmacen
                                                    'Se genera un nuevo Movimiento de Entrada si ha crecido
                                                    'o uno de Salida si ha disminuído
                                                    .Nuevo(TipoMovimiento, drModificada.ArticuloID, drModificada.Ubicacion1, drModificada.Ubicacion2, drModificada.Ubicacion3, drModificada.Ubicacion4, drModificada.Lote, drModificada.Caducidad, decDiferencia, _IDAlmacen)
                                                    iActualizaciones += 1
                                                End With
                                            Else
                                                With oMovimientosAlmacen
                                                    'Se genera un nuevo Movimiento de Entrada si ha crecido
                                                    'o uno de Salida si ha disminuído
                                                    .Nuevo(TipoMovimiento, drModificada.ArticuloID, drModificada.Ubicacion1, drModificada.Ubicacion2, drModificada.Ubicacion3, drModificada.Ubicacion4, drModificada.Lote, decDiferencia, _IDAlmacen)
                                                    iActualizaciones += 1
                                                End With
                                            End If
                                        End If
                                    End If
                                End If
                            Else
                                ' A flagged line becomes an exit of its full original stock, with
                                ' ArticuloID also taken from the Original version, so edits made
                                ' before flagging do not change what is removed.
                                If Not IsDBNull(DameValorSiExiste(drModificada, Me.Estado_Almacen.CaducidadColumn.ColumnName, DataRowVersion.Original)) Then
                                    'Si tiene fecha de caducidad el original
                                    With oMovimientosAlmacen
                                        'Añadimos el registro que elimina la línea a insertar
                                        .Nuevo(EnlaceDatos.TipoMovimiento.SalidaMaterial, DameValorSiExiste(drModificada, Me.Estado_Almacen.ArticuloIDColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion1Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion2Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion3Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion4Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.LoteColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.CaducidadColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Original) * -1, _IDAlmacen)
                                        iActualizaciones += 1
                                    End With
                                Else
                                    'Si no tiene fecha de caducidad el original
                                    With oMovimientosAlmacen
                                        'Añadimos el registro que elimina la línea
                                        .Nuevo(EnlaceDatos.TipoMovimiento.SalidaMaterial, DameValorSiExiste(drModificada, Me.Estado_Almacen.ArticuloIDColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion1Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion2Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion3Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.Ubicacion4Column.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.LoteColumn.ColumnName, DataRowVersion.Original), DameValorSiExiste(drModificada, Me.Estado_Almacen.StockColumn.ColumnName, DataRowVersion.Original) * -1, _IDAlmacen)
                                        iActualizaciones += 1
                                    End With
                                End If
                            End If

                        ' New lines produce an entry only when they are not flagged and Stock is
                        ' above 0; a new line with Stock 0 produces nothing.
                        Case DataRowState.Added
                            If Not drModificada.TempEliminada Then
                                If drModificada.Stock > 0 Then
                                    If Not drModificada.IsCaducidadNull Then
                                        'Si tiene Caducidad, informamos este dato
                                        oMovimientosAlmacen.Nuevo(EnlaceDatos.TipoMovimiento.EntradaMaterial, drModificada.ArticuloID, drModificada.Ubicacion1, drModificada.Ubicacion2, drModificada.Ubicacion3, drModificada.Ubicacion4, drModificada.Lote, drModificada.Caducidad, drModificada.Stock, _IDAlmacen)
                                        iActualizaciones += 1
                                    Else
                                        'Si no tiene Caducidad, no insertamos este dato
                                        oMovimientosAlmacen.Nuevo(EnlaceDatos.TipoMovimiento.EntradaMaterial, drModificada.ArticuloID, drModificada.Ubicacion1, drModificada.Ubicacion2, drModificada.Ubicacion3, drModificada.Ubicacion4, drModificada.Lote, drModificada.Stock, _IDAlmacen)
                                        iActualizaciones += 1
                                    End If
                                End If
                            End If
                    End Select
                Next
                ' All movements are written in one call after the loop; if it throws,
                ' LimpiaEstadoAlmacen is skipped and the rows keep their changes, so the same
                ' edits can be saved again.
                oMovimientosAlmacen.Actualizar()

                ' Accepting after the movements exist makes the current values the new originals,
                ' so the next Actualizar only sees later edits.
                LimpiaEstadoAlmacen()
            End If
            ' Counts queued movements, so a moved line counts 2 and a flagged one counts 1.
            Return iActualizaciones
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Drops the lines flagged TempEliminada, then accepts every remaining change so the table
    ''' matches the movements just saved.
    ''' </summary>
    Private Sub LimpiaEstadoAlmacen()
        Dim dr As DataRow()

        Try
            'Quitamos todas las líneas borradas
            dr = Me.Estado_Almacen.Select("TempEliminada=1")
            ' Select returns a separate array, so removing rows from the table does not disturb
            ' this loop.
            For i As Integer = dr.Length - 1 To 0 Step -1
                Me.Estado_Almacen.RemoveEstado_AlmacenRow(CType(dr(i), EstadoAlmacenDS.Estado_AlmacenRow))
            Next
            ' Also resets rows added locally to Unchanged, which makes them look like loaded lines
            ' from now on.
            Me.Estado_Almacen.AcceptChanges()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Añadir líneas"
    ''' <summary>
    ''' Adds one default line per element; each element is an Object bound at run time to
    ''' Nuevo(Integer), so elements must convert to Integer.
    ''' </summary>
    Public Sub Nuevo(ByVal IDArticulo As ArrayList)
        Dim i As Integer
        Try
            For i = 0 To IDArticulo.Count - 1
                Nuevo(IDArticulo(i))
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds a line with the article's default locations from ArticulosDS, Stock 0 and an empty
    ''' lot from TableNewRow, and adds it; with handlers detached, the upper-casing in RowChanged
    ''' does not run for it.
    ''' </summary>
    Public Sub Nuevo(ByVal IDArticulo As Integer)
        Dim drNuevo As Estado_AlmacenRow
        Try
            QuitarEventos()
            drNuevo = Estado_Almacen.NewEstado_AlmacenRow
            drNuevo.ArticuloID = IDArticulo
            drNuevo.Ubicacion1 = ArticulosDS.DameUbicacion1(IDArticulo)
            drNuevo.Ubicacion2 = ArticulosDS.DameUbicacion2(IDArticulo)
            drNuevo.Ubicacion3 = ArticulosDS.DameUbicacion3(IDArticulo)
            drNuevo.Ubicacion4 = ArticulosDS.DameUbicacion4(IDArticulo)
            drNuevo.TempSubFamiliaID = ArticulosDS.DameSubFamiliaID(IDArticulo)
            drNuevo.TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
            drNuevo.TempDescripcion = ArticulosDS.DameDescripcion(IDArticulo)
            Estado_Almacen.AddEstado_AlmacenRow(drNuevo)
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Same defaults as Nuevo(Integer), but created through Vista.AddNew, so the row stays pending
    ''' in the view until the caller calls EndEdit or CancelEdit on the returned DataRowView.
    ''' </summary>
    Public Function Nuevo(ByVal Vista As DataView, ByVal IDArticulo As Integer) As DataRowView
        Dim drNuevo As Estado_AlmacenRow
        Try
            QuitarEventos()
            Dim drvNueva As DataRowView = Vista.AddNew
            drNuevo = DirectCast(drvNueva.Row, Estado_AlmacenRow)
            drNuevo.ArticuloID = IDArticulo
            drNuevo.Ubicacion1 = ArticulosDS.DameUbicacion1(IDArticulo)
            drNuevo.Ubicacion2 = ArticulosDS.DameUbicacion2(IDArticulo)
            drNuevo.Ubicacion3 = ArticulosDS.DameUbicacion3(IDArticulo)
            drNuevo.Ubicacion4 = ArticulosDS.DameUbicacion4(IDArticulo)
            drNuevo.TempSubFamiliaID = ArticulosDS.DameSubFamiliaID(IDArticulo)
            drNuevo.TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
            drNuevo.TempDescripcion = ArticulosDS.DameDescripcion(IDArticulo)
            Return drvNueva
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds a line with an explicit quantity and place and no expiry;
    ''' ActualizaEstadoConMovimientosRealizados uses it for pending movements with no matching line.
    ''' </summary>
    Public Sub Nuevo(ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String)
        Dim drNuevo As Estado_AlmacenRow
        Try
            QuitarEventos()
            drNuevo = Estado_Almacen.NewEstado_AlmacenRow
            drNuevo.ArticuloID = IDArticulo
            drNuevo.TempSubFamiliaID = ArticulosDS.DameSubFamiliaID(IDArticulo)
            drNuevo.TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
            drNuevo.TempDescripcion = ArticulosDS.DameDescripcion(IDArticulo)
            drNuevo.Ubicacion1 = Ubicacion1
            drNuevo.Ubicacion2 = Ubicacion2
            drNuevo.Ubicacion3 = Ubicacion3
            drNuevo.Ubicacion4 = Ubicacion4
            drNuevo.Lote = Lote
            ' With handlers detached the value is kept as given, e.g. a pending exit of -4 at an
            ' unused place gives a line with Stock -4.
            drNuevo.Stock = Cantidad
            Estado_Almacen.AddEstado_AlmacenRow(drNuevo)
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Same as the previous overload but also stores the expiry date.
    ''' </summary>
    Public Sub Nuevo(ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date)
        Dim drNuevo As Estado_AlmacenRow
        Try
            QuitarEventos()
            drNuevo = Estado_Almacen.NewEstado_AlmacenRow
            drNuevo.ArticuloID = IDArticulo
            drNuevo.TempSubFamiliaID = ArticulosDS.DameSubFamiliaID(IDArticulo)
            drNuevo.TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
            drNuevo.TempDescripcion = ArticulosDS.DameDescripcion(IDArticulo)
            drNuevo.Ubicacion1 = Ubicacion1
            drNuevo.Ubicacion2 = Ubicacion2
            drNuevo.Ubicacion3 = Ubicacion3
            drNuevo.Ubicacion4 = Ubicacion4
            drNuevo.Lote = Lote
            drNuevo.Caducidad = Caducidad
            drNuevo.Stock = Cantidad
            Estado_Almacen.AddEstado_AlmacenRow(drNuevo)
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Flags, instead of deleting, the single line that matches the article, four locations and lot
    ''' and has no expiry; Actualizar later turns the flag into an exit movement.
    ''' </summary>
    Public Function Eliminar(ByVal IDArticulo As Integer, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String) As Boolean
        Dim dvDatos As DataView
        Try
            dvDatos = New DataView
            dvDatos.Table = Me.Estado_Almacen
            dvDatos.RowStateFilter = DataViewRowState.CurrentRows
            dvDatos.RowFilter = "ArticuloID=" & IDArticulo & " AND Ubicacion1='" & Trim(Ubicacion1) & "' AND Ubicacion2='" & Trim(Ubicacion2) & "' AND Ubicacion3='" & Trim(Ubicacion3) & "' AND Ubicacion4='" & Trim(Ubicacion4) & "' AND Lote='" & Trim(Lote) & "' AND Caducidad IS NULL"
            ' Zero or several matches return False and leave every row untouched.
            If dvDatos.Count = 1 Then
                'Hemos encontrado el registro a eliminar
                dvDatos(0).Item(Me.Estado_Almacen.TempEliminadaColumn.ColumnName) = True
                Return True
            Else
                'No se puede eliminar por la PK, no es única
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Variant for a line with a given expiry; the date goes into the filter as concatenated text,
    ''' the same way as in DameSumaStock.
    ''' </summary>
    Public Function Eliminar(ByVal IDArticulo As Integer, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date) As Boolean
        Dim dvDatos As DataView
        Try
            dvDatos = New DataView
            dvDatos.Table = Me.Estado_Almacen
            dvDatos.RowStateFilter = DataViewRowState.CurrentRows
            dvDatos.RowFilter = "ArticuloID=" & IDArticulo & " AND Ubicacion1='" & Trim(Ubicacion1) & "' AND Ubicacion2='" & Trim(Ubicacion2) & "' AND Ubicacion3='" & Trim(Ubicacion3) & "' AND Ubicacion4='" & Trim(Ubicacion4) & "' AND Lote='" & Trim(Lote) & "' AND Caducidad='" & Caducidad & "'"
            If dvDatos.Count = 1 Then
                'Hemos encontrado el registro a eliminar
                dvDatos(0).Item(Me.Estado_Almacen.TempEliminadaColumn.ColumnName) = True
                Return True
            Else
                'No se puede eliminar por la PK, no es única
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Inicializar Stock"
    ''' <summary>
    ''' Returns the article's total stock together with a view of the table after reloading it for
    ''' that article.
    ''' </summary>
    Public Function DameInfoStock(ByVal IDArticulo As Integer) As EstadoAlmacenDS.InfoStock
        Dim dvArticulos As DataView
        Dim datosStock As InfoStock

        Try
            dvArticulos = New DataView
            dvArticulos.Table = Me.Estado_Almacen
            ' The view was bound before this reload and still shows the reloaded rows, since a
            ' DataView follows its table.
            Cargar(IDArticulo)
            With datosStock
                .LineasAlmacen = dvArticulos
                .Stock = DameSumaStock()
            End With
            Return datosStock
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Salidas de material"
    ''' <summary>
    ''' Totals the quantities selected across all loaded lines, whatever the article.
    ''' </summary>
    Public Function DameSumaTempSeleccionado() As Decimal
        Dim dvMovimientos As DataView
        Dim i As Integer
        Dim decSumatemp As Decimal

        Try
            dvMovimientos = New DataView
            dvMovimientos.Table = Me.Estado_Almacen
            ' The view's default row state filter leaves out deleted rows.
            dvMovimientos.RowFilter = "TempSeleccionado>0"
            decSumatemp = New Decimal
            For i = 0 To dvMovimientos.Count - 1
                decSumatemp += dvMovimientos(i).Item(Me.Estado_Almacen.TempSeleccionadoColumn.ColumnName)
            Next
            Return decSumatemp
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Generar Movimientos"


    ''' <summary>
    ''' Turns each line with a positive selection into a MovimientoMaterial whose Cantidad is the
    ''' selected amount, not the line's Stock.
    ''' </summary>
    Public Function DameMovimientosMaterial() As System.Collections.ArrayList
        Dim dvMovimientos As DataView
        Dim alMovimientos As ArrayList
        ' A Structure reused across iterations: Add stores a boxed copy. TipoMovimiento is never
        ' assigned, so it holds the enum's first member, EntradaMaterial.
        Dim infoMaterial As MovimientoMaterial
        Dim i As Integer

        Try
            alMovimientos = New ArrayList
            dvMovimientos = New DataView
            dvMovimientos.Table = Me.Estado_Almacen
            dvMovimientos.RowFilter = "TempSeleccionado>0"
            For i = 0 To dvMovimientos.Count - 1
                infoMaterial.IDArticulo = dvMovimientos(i).Item(Me.Estado_Almacen.ArticuloIDColumn.ColumnName)
                infoMaterial.Ubicacion1 = dvMovimientos(i).Item(Me.Estado_Almacen.Ubicacion1Column.ColumnName)
                infoMaterial.Ubicacion2 = dvMovimientos(i).Item(Me.Estado_Almacen.Ubicacion2Column.ColumnName)
                infoMaterial.Ubicacion3 = dvMovimientos(i).Item(Me.Estado_Almacen.Ubicacion3Column.ColumnName)
                infoMaterial.Ubicacion4 = dvMovimientos(i).Item(Me.Estado_Almacen.Ubicacion4Column.ColumnName)
                infoMaterial.Lote = dvMovimientos(i).Item(Me.Estado_Almacen.LoteColumn.ColumnName)
                ' When the line has no expiry, Caducidad keeps the previous line's date, so
                ' readers must check TieneCaducidad.
                If Not IsDBNull(dvMovimientos(i).Item(Me.Estado_Almacen.CaducidadColumn.ColumnName)) Then
                    infoMaterial.Caducidad = dvMovimientos(i).Item(Me.Estado_Almacen.CaducidadColumn.ColumnName)
                    infoMaterial.TieneCaducidad = True
                Else
                    infoMaterial.TieneCaducidad = False
                End If
                ' Implicit conversion from the Object cell to Decimal.
                infoMaterial.Cantidad = dvMovimientos(i).Item(Me.Estado_Almacen.TempSeleccionadoColumn.ColumnName)
                alMovimientos.Add(infoMaterial)
            Next
            Return alMovimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Gets movement lines from GeneracionAutomaticaMovimientos and adds one movement per line to
    ''' oAlmacen with the sign of the direction. Returns the number added, 0 for an empty list, or
    ''' -1 when no list came back: user selection unhandled or left Nothing, or a suggestion mode
    ''' other than 1, 2 or 3. This overload never allows negative stock and passes no lot.
    ''' </summary>
    Public Function GeneraMovimientos(ByVal oAlmacen As MovimientosAlmacenDS, ByVal IDSugerenciaMovimientos As Integer, ByVal IDTipoMovimiento As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento, ByVal IDAlmacenDestino As Integer) As Integer
        Dim alMovimientos As ArrayList
        Dim decMovimiento As EstadoAlmacenDS.MovimientoMaterial
        Dim iMovimientos, i, iSigno As Integer
        Try
            ' alMovimientos starts as Nothing and is filled through the ByRef argument.
            GeneracionAutomaticaMovimientos(alMovimientos, oAlmacen, IDSugerenciaMovimientos, IDArticulo, Cantidad, TipoMovimiento, False, String.Empty)
            iMovimientos = 0
            If Not IsNothing(alMovimientos) Then
                'El usuario no ha cancelado el proceso
                If alMovimientos.Count > 0 Then
                    'Si hay movimientos que generar
                    For i = 0 To alMovimientos.Count - 1
                        ' The sign is set again on each pass; Indefinido keeps +1. E.g. a
                        ' suggested 4 for a SalidaMaterial is written as -4.
                        iSigno = 1
                        Select Case TipoMovimiento
                            Case EstadoAlmacenDS.TipoMovimiento.EntradaMaterial
                                iSigno = 1
                            Case EstadoAlmacenDS.TipoMovimiento.SalidaMaterial
                                iSigno = -1
                        End Select
                        decMovimiento = CType(alMovimientos(i), EstadoAlmacenDS.MovimientoMaterial)
                        ' The article written is the IDArticulo argument, not the item's own
                        ' IDArticulo; both warehouses, _IDAlmacen and IDAlmacenDestino, go on
                        ' every movement.
                        If decMovimiento.TieneCaducidad Then
                            'Se diferencia en el caso de que tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDArticulo, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), decMovimiento.Caducidad, decMovimiento.Cantidad * iSigno, _IDAlmacen, IDAlmacenDestino)
                        Else
                            'O no tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDArticulo, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), decMovimiento.Cantidad * iSigno, _IDAlmacen, IDAlmacenDestino)
                        End If
                        iMovimientos += 1
                    Next
                End If
            Else
                'Ha cancelado el proceso
                Return -1
            End If
            Return iMovimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds document type, document and line references; the source warehouse is read through the
    ''' IDAlmacen property, which returns the same _IDAlmacen.
    ''' </summary>
    Public Function GeneraMovimientos(ByVal oAlmacen As MovimientosAlmacenDS, ByVal IDSugerenciaMovimientos As Integer, ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento, ByVal IDAlmacenDestino As Integer) As Integer
        Dim alMovimientos As ArrayList
        Dim decMovimiento As EstadoAlmacenDS.MovimientoMaterial
        Dim iMovimientos, i, iSigno As Integer
        Try
            GeneracionAutomaticaMovimientos(alMovimientos, oAlmacen, IDSugerenciaMovimientos, IDArticulo, Cantidad, TipoMovimiento, False, String.Empty)
            iMovimientos = 0
            If Not IsNothing(alMovimientos) Then
                'El usuario no ha cancelado el proceso
                If alMovimientos.Count > 0 Then
                    'Si hay movimientos que generar
                    For i = 0 To alMovimientos.Count - 1
                        iSigno = 1
                        Select Case TipoMovimiento
                            Case EstadoAlmacenDS.TipoMovimiento.EntradaMaterial
                                iSigno = 1
                            Case EstadoAlmacenDS.TipoMovimiento.SalidaMaterial
                                iSigno = -1
                        End Select
                        decMovimiento = CType(alMovimientos(i), EstadoAlmacenDS.MovimientoMaterial)
                        If decMovimiento.TieneCaducidad Then
                            'Se diferencia en el caso de que tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), decMovimiento.Caducidad, IDAlmacen, IDAlmacenDestino)
                        Else
                            'O no tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), IDAlmacen, IDAlmacenDestino)
                        End If
                        iMovimientos += 1
                    Next
                End If
            Else
                'Ha cancelado el proceso
                Return -1
            End If
            Return iMovimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Also records subject type and subject, and forwards PermitirStockNegativo; no destination
    ''' warehouse is passed.
    ''' </summary>
    Public Function GeneraMovimientos(ByVal oAlmacen As MovimientosAlmacenDS, ByVal IDSugerenciaMovimientos As Integer, ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento, ByVal PermitirStockNegativo As Boolean) As Integer
        Dim alMovimientos As ArrayList
        Dim decMovimiento As EstadoAlmacenDS.MovimientoMaterial
        Dim iMovimientos, i, iSigno As Integer
        Try
            GeneracionAutomaticaMovimientos(alMovimientos, oAlmacen, IDSugerenciaMovimientos, IDArticulo, Cantidad, TipoMovimiento, PermitirStockNegativo, String.Empty)
            iMovimientos = 0
            If Not IsNothing(alMovimientos) Then
                'El usuario no ha cancelado el proceso
                If alMovimientos.Count > 0 Then
                    'Si hay movimientos que generar
                    For i = 0 To alMovimientos.Count - 1
                        iSigno = 1
                        Select Case TipoMovimiento
                            Case EstadoAlmacenDS.TipoMovimiento.EntradaMaterial
                                iSigno = 1
                            Case EstadoAlmacenDS.TipoMovimiento.SalidaMaterial
                                iSigno = -1
                        End Select
                        decMovimiento = CType(alMovimientos(i), EstadoAlmacenDS.MovimientoMaterial)
                        If decMovimiento.TieneCaducidad Then
                            'Se diferencia en el caso de que tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDTipoSujeto, IDSujeto, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), decMovimiento.Caducidad, Me._IDAlmacen)
                        Else
                            'O no tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDTipoSujeto, IDSujeto, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), Me._IDAlmacen)
                        End If
                        iMovimientos += 1
                    Next
                End If
            Else
                'Ha cancelado el proceso
                Return -1
            End If
            Return iMovimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Forwards Lote, so entries in modes 2 and 3 narrow the candidate lines to that lot;
    ''' PermitirStockNegativo is forwarded too.
    ''' </summary>
    Public Function GeneraMovimientos(ByVal oAlmacen As MovimientosAlmacenDS, ByVal IDSugerenciaMovimientos As Integer, ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento, ByVal Lote As String, ByVal PermitirStockNegativo As Boolean) As Integer
        Dim alMovimientos As ArrayList
        Dim decMovimiento As EstadoAlmacenDS.MovimientoMaterial
        Dim iMovimientos, i, iSigno As Integer
        Try
            GeneracionAutomaticaMovimientos(alMovimientos, oAlmacen, IDSugerenciaMovimientos, IDArticulo, Cantidad, TipoMovimiento, PermitirStockNegativo, Lote)
            iMovimientos = 0
            If Not IsNothing(alMovimientos) Then
                'El usuario no ha cancelado el proceso
                If alMovimientos.Count > 0 Then
                    'Si hay movimientos que generar
                    For i = 0 To alMovimientos.Count - 1
                        iSigno = 1
                        Select Case TipoMovimiento
                            Case EstadoAlmacenDS.TipoMovimiento.EntradaMaterial
                                iSigno = 1
                            Case EstadoAlmacenDS.TipoMovimiento.SalidaMaterial
                                iSigno = -1
                        End Select
                        decMovimiento = CType(alMovimientos(i), EstadoAlmacenDS.MovimientoMaterial)
                        If decMovimiento.TieneCaducidad Then
                            'Se diferencia en el caso de que tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), decMovimiento.Caducidad, Me._IDAlmacen)
                        Else
                            'O no tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), Me._IDAlmacen)
                        End If
                        iMovimientos += 1
                    Next
                End If
            Else
                'Ha cancelado el proceso
                Return -1
            End If
            Return iMovimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Document variant with no lot, no destination warehouse and negative stock not allowed.
    ''' </summary>
    Public Function GeneraMovimientos(ByVal oAlmacen As MovimientosAlmacenDS, ByVal IDSugerenciaMovimientos As Integer, ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento) As Integer
        Dim alMovimientos As ArrayList
        Dim decMovimiento As EstadoAlmacenDS.MovimientoMaterial
        Dim iMovimientos, i, iSigno As Integer
        Try
            GeneracionAutomaticaMovimientos(alMovimientos, oAlmacen, IDSugerenciaMovimientos, IDArticulo, Cantidad, TipoMovimiento, False, String.Empty)
            iMovimientos = 0
            If Not IsNothing(alMovimientos) Then
                'El usuario no ha cancelado el proceso
                If alMovimientos.Count > 0 Then
                    'Si hay movimientos que generar
                    For i = 0 To alMovimientos.Count - 1
                        iSigno = 1
                        Select Case TipoMovimiento
                            Case EstadoAlmacenDS.TipoMovimiento.EntradaMaterial
                                iSigno = 1
                            Case EstadoAlmacenDS.TipoMovimiento.SalidaMaterial
                                iSigno = -1
                        End Select
                        decMovimiento = CType(alMovimientos(i), EstadoAlmacenDS.MovimientoMaterial)
                        If decMovimiento.TieneCaducidad Then
                            'Se diferencia en el caso de que tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), decMovimiento.Caducidad, Me._IDAlmacen)
                        Else
                            'O no tenga Caducidad
                            oAlmacen.Nuevo(IDTipoMovimiento, IDTipoDocumento, IDDocumento, IDLinea, IDArticulo, decMovimiento.Cantidad * iSigno, Trim(decMovimiento.Ubicacion1), Trim(decMovimiento.Ubicacion2), Trim(decMovimiento.Ubicacion3), Trim(decMovimiento.Ubicacion4), Trim(decMovimiento.Lote), Me._IDAlmacen)
                        End If
                        iMovimientos += 1
                    Next
                End If
            Else
                'Ha cancelado el proceso
                Return -1
            End If
            Return iMovimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Chooses the lines a movement of Cantidad should use. Mode 1 always asks through
    ''' onSeleccionarMovimientosPorUsuario. Mode 2 uses a single candidate directly and asks when
    ''' there are several. Mode 3 drains exits from the largest stock down and puts entries on the
    ''' largest line. Stock here is the stored stock adjusted by movements pending in oAlmacen; any
    ''' other mode leaves movimientos as passed.
    ''' </summary>
    Private Function GeneracionAutomaticaMovimientos(ByRef movimientos As System.Collections.ArrayList, ByVal oAlmacen As MovimientosAlmacenDS, ByVal IDSugerenciaMovimientos As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento, ByVal PermitirStockNegativo As Boolean, ByVal Lote As String)
        Dim dr() As DataRow
        Dim strCaduci As String
        Dim decCantidadPendiente As Decimal
        Dim i As Integer
        Try
            Select Case IDSugerenciaMovimientos
                Case 1  'Selección manual, el usuario tiene que elegirlos en el arraylist que le devolvemos
                    RaiseEvent onSeleccionarMovimientosPorUsuario(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
                Case 2  'Salida directa, un movimiento igual por la cantidad a trasladar
                    'Fill Estado de Almacen para tener las posibilidades de movimiento
                    Me.Cargar(IDArticulo, oAlmacen)
                    ' Sorted by Stock descending, so index 0 is always the line with most stock.
                    dr = Me.Estado_Almacen.Select("ArticuloID=" & IDArticulo, "Stock DESC")
                    If TipoMovimiento = EstadoAlmacenDS.TipoMovimiento.SalidaMaterial Then
                        '----------------------------------------------------------------------
                        'Tenemos que ver si hay stock suficiente antes de generar el movimiento
                        'El Gasto por ejemplo no necesita comprobar stock por lo tanto la sugerencia
                        'de movimientos directa puede no tener stock suficiente
                        '----------------------------------------------------------------------
                        'Existen registros para ese artículo, entonces podemos generar el movimiento
                        If dr.Length = 0 Then
                            'No existe stock
                            'Sin embargo comprobamos si se permite que el stock se quede negativo ya que puede ser
                            'una salida como gasto o a la espera de una posterior entrada
                            If PermitirStockNegativo Then
                                ' No line at all and negative stock allowed: one movement at the
                                ' article's default locations, with no lot and no expiry.
                                AñadeMovimiento(movimientos, IDArticulo, Cantidad, TipoMovimiento, String.Empty)
                            Else
                                RaiseEvent onSeleccionarMovimientosPorUsuario(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
                            End If
                        ElseIf dr.Length = 1 Then
                            'Solo hay un registro
                            Dim drEstadoAlmacen As Estado_AlmacenRow = CType(dr(0), Estado_AlmacenRow)
                            ' The expiry travels as short date text because AñadeMovimiento takes
                            ' it as a String; an empty string means no expiry.
                            strCaduci = String.Empty
                            If Not drEstadoAlmacen.IsCaducidadNull Then
                                strCaduci = drEstadoAlmacen.Caducidad.ToShortDateString
                            End If
                            'Comprobamos el stock suficiente para esa entrada de material
                            If drEstadoAlmacen.Stock >= Cantidad Then
                                ' E.g. one line with Stock 10 and Cantidad 6: one movement of 6
                                ' from that line.
                                AñadeMovimiento(movimientos, IDArticulo, Cantidad, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                            Else
                                'No hay stock suficiente
                                'Informamos al usuario
                                'Sin embargo comprobamos si se permite que el stock se quede negativo ya que puede ser
                                'una salida como gasto o a la espera de una posterior entrada
                                If PermitirStockNegativo Then
                                    ' E.g. Stock 4 and Cantidad 6 with negative stock allowed: one
                                    ' movement of 6 from that line, which would take it to -2.
                                    AñadeMovimiento(movimientos, IDArticulo, Cantidad, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                                Else
                                    RaiseEvent onSeleccionarMovimientosPorUsuario(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
                                End If
                            End If
                            drEstadoAlmacen = Nothing
                        Else    'Más de una posibilidad, luego intervención del usuario
                            ' Two or more lines always go to the user in mode 2, even when one of
                            ' them alone could cover the quantity.
                            RaiseEvent onSeleccionarMovimientosPorUsuario(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
                        End If
                    ElseIf TipoMovimiento = EstadoAlmacenDS.TipoMovimiento.EntradaMaterial Then
                        ' With a lot given, candidates narrow to lines of that lot; otherwise all
                        ' lines of the article stay candidates.
                        If Trim(Lote) <> String.Empty Then
                            dr = Me.Estado_Almacen.Select("ArticuloID=" & IDArticulo & " AND TRIM(Lote)='" & Trim(Lote) & "'", "Stock DESC")
                        End If
                        'Para la entrada de material generamos directamente el movimiento sin verificar el stock
                        If dr.Length = 0 Then
                            ' No matching line: one entry at the article's default locations with
                            ' the given lot.
                            AñadeMovimiento(movimientos, IDArticulo, Cantidad, TipoMovimiento, Lote)
                        ElseIf dr.Length = 1 Then
                            'Solo hay un registro
                            Dim drEstadoAlmacen As Estado_AlmacenRow = CType(dr(0), Estado_AlmacenRow)
                            strCaduci = String.Empty
                            If Not drEstadoAlmacen.IsCaducidadNull Then
                                strCaduci = drEstadoAlmacen.Caducidad.ToShortDateString
                            End If
                            ' A single candidate: the entry takes that line's place, lot and
                            ' expiry.
                            AñadeMovimiento(movimientos, IDArticulo, Cantidad, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                            drEstadoAlmacen = Nothing
                        Else
                            ' Several candidates for an entry are left to the user.
                            RaiseEvent onSeleccionarMovimientosPorUsuario(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
                        End If
                    End If
                    '--------------------------------------------------------------------------   
                Case 3  'Comenzamos por los artículos con más stock y generamos movimientos hasta alcanzar el stock
                    'Fill Estado de Almacen para tener las posibilidades de movimiento
                    Me.Cargar(IDArticulo, oAlmacen)
                    ' Same descending order as mode 2; the walk below relies on it.
                    dr = Me.Estado_Almacen.Select("ArticuloID=" & IDArticulo, "Stock DESC")
                    If TipoMovimiento = EstadoAlmacenDS.TipoMovimiento.SalidaMaterial Then
                        '----------------------------------------------------------------------
                        'Tenemos que ver si hay stock suficiente antes de generar el movimiento
                        '----------------------------------------------------------------------
                        If Me.DameSumaStock(IDArticulo) >= Cantidad Then
                            'Para cada resultado o registro del Estado de Almacen
                            decCantidadPendiente = Cantidad
                            i = 0
                            While decCantidadPendiente > 0
                                'Debe existir stock suficiente para generar los movimientos
                                Dim drEstadoAlmacen As Estado_AlmacenRow = CType(dr(i), Estado_AlmacenRow)
                                'Movimiento por todo el Stock actual de la línea
                                strCaduci = String.Empty
                                If Not drEstadoAlmacen.IsCaducidadNull Then
                                    strCaduci = drEstadoAlmacen.Caducidad.ToShortDateString
                                End If
                                ' A line whose whole stock is needed is emptied; the last line
                                ' used gives only the remainder.
                                If drEstadoAlmacen.Stock <= decCantidadPendiente Then
                                    AñadeMovimiento(movimientos, IDArticulo, drEstadoAlmacen.Stock, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                                    decCantidadPendiente -= drEstadoAlmacen.Stock
                                Else
                                    'Movimiento con el resto, Cantidad Pendiente, que no cubre la línea.
                                    AñadeMovimiento(movimientos, IDArticulo, decCantidadPendiente, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                                    decCantidadPendiente = 0
                                End If
                                drEstadoAlmacen = Nothing
                                i += 1
                            End While
                        Else
                            'No hay stock suficiente
                            'Sin embargo comprobamos si se permite que el stock se quede negativo ya que puede ser
                            'una salida como gasto o a la espera de una posterior entrada
                            If PermitirStockNegativo Then
                                decCantidadPendiente = Cantidad
                                'Recorremos los movimientos del Estado de Almacen
                                For i = 0 To dr.Length - 1
                                    Dim drEstadoAlmacen As Estado_AlmacenRow = CType(dr(i), Estado_AlmacenRow)
                                    strCaduci = String.Empty
                                    If Not drEstadoAlmacen.IsCaducidadNull Then
                                        strCaduci = drEstadoAlmacen.Caducidad.ToShortDateString
                                    End If
                                    AñadeMovimiento(movimientos, IDArticulo, drEstadoAlmacen.Stock, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                                    decCantidadPendiente -= drEstadoAlmacen.Stock
                                    drEstadoAlmacen = Nothing
                                Next

                                'Añadimos el último movimiento que restaría lo que resta a la última línea de Estado de Almacen
                                If dr.Length > 0 Then
                                    'Si existe alguna línea en Estado de Almacen
                                    'Insertamos un único movimiento "traspasando" con el stock a 0
                                    'hay que poner una ubicación, pero el Stock Estado de Almacen será negativo
                                    Dim drEstadoAlmacen As Estado_AlmacenRow = CType(dr(dr.Length - 1), Estado_AlmacenRow)
                                    strCaduci = String.Empty
                                    If Not drEstadoAlmacen.IsCaducidadNull Then
                                        strCaduci = drEstadoAlmacen.Caducidad.ToShortDateString
                                    End If
                                    AñadeMovimiento(movimientos, IDArticulo, decCantidadPendiente, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                                    drEstadoAlmacen = Nothing
                                Else
                                    ' No line at all: the whole quantity at the article's default
                                    ' locations with no lot.
                                    AñadeMovimiento(movimientos, IDArticulo, decCantidadPendiente, TipoMovimiento, String.Empty)
                                End If
                            Else
                                ' Not enough stock and negative stock not allowed: the user
                                ' decides.
                                RaiseEvent onSeleccionarMovimientosPorUsuario(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
                            End If
                        End If
                    ElseIf TipoMovimiento = EstadoAlmacenDS.TipoMovimiento.EntradaMaterial Then
                        'Para la entrada se comportará como un movimiento directo, dando prioridad, si hubiera a la
                        'línea del Estado de Almacen con mayor stock. Si no existe lo crea.
                        If Trim(Lote) <> String.Empty Then
                            dr = Me.Estado_Almacen.Select("ArticuloID=" & IDArticulo & " AND TRIM(Lote)='" & Trim(Lote) & "'", "Stock DESC")
                        End If
                        ' Entries go to the candidate with most stock, e.g. lines of 10 and 2
                        ' receive the entry on the line of 10.
                        If dr.Length > 0 Then
                            'Existe por lo menos una línea en Estado de Almacen
                            Dim drEstadoAlmacen As Estado_AlmacenRow = CType(dr(0), Estado_AlmacenRow)
                            strCaduci = String.Empty
                            If Not drEstadoAlmacen.IsCaducidadNull Then
                                strCaduci = drEstadoAlmacen.Caducidad.ToShortDateString
                            End If
                            AñadeMovimiento(movimientos, IDArticulo, Cantidad, drEstadoAlmacen.Ubicacion1, drEstadoAlmacen.Ubicacion2, drEstadoAlmacen.Ubicacion3, drEstadoAlmacen.Ubicacion4, drEstadoAlmacen.Lote, strCaduci, TipoMovimiento)
                            drEstadoAlmacen = Nothing
                        Else
                            'Añadimos el movimiento, no existe línea en Estado de Almacen
                            AñadeMovimiento(movimientos, IDArticulo, Cantidad, TipoMovimiento, Lote)
                        End If
                    End If
            End Select
            ' The function has no declared type, so it returns Object; the GeneraMovimientos
            ' overloads read the list through the ByRef argument and ignore this value.
            Return movimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Creates the list on first use, which is how an automatic choice turns Nothing into a list;
    ''' places come from the article's defaults in ArticulosDS and the movement never carries an
    ''' expiry.
    ''' </summary>
    Private Sub AñadeMovimiento(ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento, ByVal Lote As String)
        Dim decMovimiento As EstadoAlmacenDS.MovimientoMaterial
        Try
            If IsNothing(movimientos) Then
                movimientos = New ArrayList
            End If
            'Primero añadimos un movimiento con la Cantidad al ArrayList
            decMovimiento.IDArticulo = IDArticulo
            'Obtenemos las ubicaciones por defecto
            decMovimiento.Ubicacion1 = ArticulosDS.DameUbicacion1(IDArticulo)
            decMovimiento.Ubicacion2 = ArticulosDS.DameUbicacion2(IDArticulo)
            decMovimiento.Ubicacion3 = ArticulosDS.DameUbicacion3(IDArticulo)
            decMovimiento.Ubicacion4 = ArticulosDS.DameUbicacion4(IDArticulo)
            decMovimiento.TieneCaducidad = False
            ' The lot is trimmed here, while the other overload keeps the lot it receives as
            ' given.
            decMovimiento.Lote = Trim(Lote)
            decMovimiento.Cantidad = Cantidad
            decMovimiento.TipoMovimiento = TipoMovimiento
            movimientos.Add(decMovimiento)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Copies the place and lot of an existing line; the expiry arrives as text produced by
    ''' ToShortDateString.
    ''' </summary>
    Private Sub AñadeMovimiento(ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As String, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento)
        Dim decMovimiento As EstadoAlmacenDS.MovimientoMaterial
        Try
            If IsNothing(movimientos) Then
                movimientos = New ArrayList
            End If
            'Primero añadimos un movimiento con la Cantidad al ArrayList
            decMovimiento.IDArticulo = IDArticulo
            decMovimiento.Ubicacion1 = Ubicacion1
            decMovimiento.Ubicacion2 = Ubicacion2
            decMovimiento.Ubicacion3 = Ubicacion3
            decMovimiento.Ubicacion4 = Ubicacion4
            decMovimiento.Lote = Lote
            ' An empty or unparsable string means no expiry; otherwise CDate reads it back in the
            ' current culture, the same one that produced it.
            If Caducidad <> String.Empty And IsDate(Caducidad) Then
                decMovimiento.TieneCaducidad = True
                decMovimiento.Caducidad = CDate(Caducidad)
            Else
                decMovimiento.TieneCaducidad = False
            End If
            decMovimiento.Cantidad = Cantidad
            decMovimiento.TipoMovimiento = TipoMovimiento
            movimientos.Add(decMovimiento)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Clears every selection, then fills TempSeleccionado on the article's lines in the order
    ''' given by OrderBy, a DataView sort string. For an entry the whole Cantidad goes on the first
    ''' line, creating a default line when none exists; for an exit lines are filled in order until
    ''' Cantidad is reached. Under Indefinido only the clearing happens.
    ''' </summary>
    Public Sub SeleccionaAutomaticamente(ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal OrderBy As String)
        Dim dvDatos As DataView
        Dim decSumaTemp As Decimal
        Dim i As Integer
        Try
            LimpiaSeleccion()
            dvDatos = New DataView
            dvDatos.Table = Me.Estado_Almacen
            dvDatos.RowFilter = "ArticuloID=" & IDArticulo
            dvDatos.Sort = OrderBy
            Select Case _EntradaSalida
                Case TipoMovimiento.EntradaMaterial
                    ' Nuevo adds the row to the table and the filtered view picks it up, so
                    ' dvDatos(0) exists afterwards.
                    If dvDatos.Count = 0 Then
                        'Si no hay línea, la generamos
                        Nuevo(IDArticulo)
                    End If
                    ' Handlers are attached here, so this write passes through ColumnChanged; for
                    ' an entry no stock limit applies.
                    dvDatos(0).Item(Me.Estado_Almacen.TempSeleccionadoColumn.ColumnName) = Cantidad
                Case TipoMovimiento.SalidaMaterial
                    ' An article with no lines gets no selection for an exit.
                    If dvDatos.Count > 0 Then
                        decSumaTemp = New Decimal
                        For i = 0 To dvDatos.Count - 1
                            '------------------------------------------------------------------------------------
                            'Si el Stock actual es menor a la Cantidad pendiente
                            If dvDatos(i).Item(Me.Estado_Almacen.StockColumn.ColumnName) < (Cantidad - decSumaTemp) Then
                                'Seleccionamos todo el Stock actual
                                dvDatos(i).Item(Me.Estado_Almacen.TempSeleccionadoColumn.ColumnName) = dvDatos(i).Item(Me.Estado_Almacen.StockColumn.ColumnName)
                            Else
                                'Si el Stock es suficiente, seleccionamos el total Cantidad - Total Stock Seleccionado
                                dvDatos(i).Item(Me.Estado_Almacen.TempSeleccionadoColumn.ColumnName) = Cantidad - decSumaTemp
                            End If
                            ' Adds back what was actually stored, so a value cut by ColumnChanged
                            ' counts as cut. E.g. Cantidad 12 over lines of 5 and 9 selects 5 then
                            ' 7; any later line gets 12 - 12 = 0.
                            decSumaTemp += dvDatos(i).Item(Me.Estado_Almacen.TempSeleccionadoColumn.ColumnName)
                        Next
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Resets the selection of every loaded line, whatever its article, so only the lines chosen
    ''' next carry TempSeleccionado.
    ''' </summary>
    Private Sub LimpiaSeleccion()
        Dim i As Integer
        Try
            'Ponemos a cero la selección de todas las líneas del almacen
            For i = 0 To Me.Estado_Almacen.Count - 1
                ' Goes through ColumnChanged, which accepts 0 unchanged.
                Me.Estado_Almacen(i).TempSeleccionado = 0
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' For each movement added to Movimientos but not yet saved and belonging to this warehouse,
    ''' adds its signed Cantidad to the loaded lines with the same article, places, lot and expiry,
    ''' or creates a line with that quantity when none matches. E.g. a pending -3 on a line of 10
    ''' leaves 7, and a pending +5 at an unused place adds a line of 5.
    ''' </summary>
    Private Sub ActualizaEstadoConMovimientosRealizados(ByVal Movimientos As MovimientosAlmacenDS)
        Dim i As Integer
        Dim j As Integer
        Dim bEncontrado As Boolean
        Try
            'Para todos los movimientos realizados
            For i = 0 To Movimientos.Movimientos_Almacen.Count - 1
                ' Rows in other states are skipped, as are movements of other warehouses;
                ' IDAlmacen is read through the property.
                If Movimientos.Movimientos_Almacen(i).RowState = DataRowState.Added AndAlso _
                    Movimientos.Movimientos_Almacen(i).AlmacenID = IDAlmacen Then
                    bEncontrado = False
                    ' Every matching line is adjusted, not just the first; bEncontrado only
                    ' records that at least one matched.
                    For j = 0 To Me.Estado_Almacen.Count - 1
                        If ComparaMovimientoEstadoAlmacen(Me.Estado_Almacen(j), Movimientos.Movimientos_Almacen(i)) Then
                            ' A line that receives several pending movements collects all of them,
                            ' e.g. -3 and -2 on 10 leave 5.
                            Me.Estado_Almacen(j).Stock += Movimientos.Movimientos_Almacen(i).Cantidad
                            bEncontrado = True
                        End If
                    Next
                    If Not bEncontrado Then
                        'Es una nueva línea
                        With Movimientos.Movimientos_Almacen(i)
                            ' The new line keeps the movement's expiry only when it has one.
                            If Not .IsCaducidadNull Then
                                Nuevo(.ArticuloID, .Cantidad, .Ubicacion1, .Ubicacion2, .Ubicacion3, .Ubicacion4, .Lote, .Caducidad)
                            Else
                                Nuevo(.ArticuloID, .Cantidad, .Ubicacion1, .Ubicacion2, .Ubicacion3, .Ubicacion4, .Lote)
                            End If
                        End With
                    End If
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Trims both sides and compares article, four locations and lot; the expiry must be equal on
    ''' both or null on both, and one null against one set never matches.
    ''' </summary>
    Private Function ComparaMovimientoEstadoAlmacen(ByVal miEstadoAlmacenRow As Estado_AlmacenRow, ByVal MovimientoRow As MovimientosAlmacenDS.Movimientos_AlmacenRow) As Boolean
        Try
            If _
            MovimientoRow.ArticuloID = miEstadoAlmacenRow.ArticuloID _
            AndAlso (Trim(MovimientoRow.Ubicacion1) = Trim(miEstadoAlmacenRow.Ubicacion1) _
            And Trim(MovimientoRow.Ubicacion2) = Trim(miEstadoAlmacenRow.Ubicacion2) _
            And Trim(MovimientoRow.Ubicacion3) = Trim(miEstadoAlmacenRow.Ubicacion3) _
            And Trim(MovimientoRow.Ubicacion4) = Trim(miEstadoAlmacenRow.Ubicacion4) _
            And Trim(MovimientoRow.Lote) = Trim(miEstadoAlmacenRow.Lote)) Then

                ' Not binds tighter than And, so this reads as both expiries present.
                If Not miEstadoAlmacenRow.IsCaducidadNull And Not MovimientoRow.IsCaducidadNull Then
                    If miEstadoAlmacenRow.Caducidad = MovimientoRow.Caducidad Then
                        Return True
                    End If
                ElseIf miEstadoAlmacenRow.IsCaducidadNull And MovimientoRow.IsCaducidadNull Then
                    Return True
                End If
            End If
            ' Reached when a field differs or the expiry check fails.
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function


#End Region

End Class
