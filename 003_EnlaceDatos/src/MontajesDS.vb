' Keeps assembly documents, a Montaje header table with its Montaje_Lineas lines, in step with the
' database, the user interface and the stock module. Cargar fills both tables through table
' adapters whose SELECT text is filtered only for that call. Nuevo and NuevaLinea add rows whose
' defaults and prices come from the TableNewRow and ColumnChanged handlers. Guardar runs
' Actualizar inside a transaction. Actualizar assigns codes, turns each line's quantity change
' into stock movements, writes rows in parent/child order and then remaps the movements' IDs
' through the temporary ID columns. The iEventos counter, shared by QuitarEventos and
' PonerEventos, keeps the line ColumnChanged handler detached while any of these methods edit
' rows.
Imports VALLELOR.EnlaceDatos
Imports VALLELOR.Tipos

Partial Public Class MontajesDS
    Implements IReglas
    Implements IMantenimiento

#Region "Constantes"
    ''' <summary>
    ''' Prefix passed to Comun.ComponeCodigoEntidad when AsignacionCodigos builds the code of a new
    ''' header.
    ''' </summary>
    Public Const LetraMontaje As String = "DM"
#End Region

#Region "Variables privadas"

    ''' <summary>
    ''' Adapters created and pointed at Comun.CadenaConexion in MontajesDS_Initialized; Cargar
    ''' changes their SELECT text only for the length of one load.
    ''' </summary>
    Private taMontaje As EnlaceDatos.MontajesDSTableAdapters.MontajeTableAdapter
    Private taMontajeLineas As EnlaceDatos.MontajesDSTableAdapters.Montaje_LineasTableAdapter

#End Region

#Region " Variables privadas para Mantenimiento"
    ''' <summary>
    ''' Backing fields for the IMantenimiento and IReglas properties below, all set in
    ''' MontajesDS_Initialized.
    ''' </summary>
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String
#End Region

#Region " Eventos para la comunicación con interface de usuario "

    ''' <summary>
    ''' Relayed from oEstadoAlmacen when it asks for movements to be chosen by the user; movimientos
    ''' is ByRef so a handler can hand a list back to the raiser.
    ''' </summary>
    Public Event onMovimientoMaterial(ByVal MovimientosRealizados As MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento)
    ''' <summary>
    ''' Raised by the line ColumnChanged handler when the article of a line whose RowState is
    ''' neither Added nor Detached is changed to a different one.
    ''' </summary>
    Public Event onErrorCambioArticuloConMovimientos()

#End Region

    ''' <summary>
    ''' WithEvents aliases of Montaje and Montaje_Lineas, needed so the Handles clauses below bind
    ''' to these tables.
    ''' </summary>
    Private WithEvents _Montajes As MontajeDataTable
    Private WithEvents _MontajesLineas As Montaje_LineasDataTable
    ''' <summary>
    ''' Nesting depth of QuitarEventos calls; the line ColumnChanged handler is attached only while
    ''' this is 0.
    ''' </summary>
    Private iEventos As Integer = 0

    ''' <summary>
    ''' Stock service used by GeneraMovimientosAlmacen; its onSeleccionarMovimientosPorUsuario event
    ''' is forwarded to the UI.
    ''' </summary>
    Private WithEvents oEstadoAlmacen As EstadoAlmacenDS

    ''' <summary>
    ''' Runs once when the dataset initializes: creates the adapters and the stock service, links
    ''' the WithEvents aliases, configures the maintenance list and sets both connection strings
    ''' before any load.
    ''' </summary>
    Private Sub MontajesDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taMontaje = New EnlaceDatos.MontajesDSTableAdapters.MontajeTableAdapter
        taMontajeLineas = New EnlaceDatos.MontajesDSTableAdapters.Montaje_LineasTableAdapter
        oEstadoAlmacen = New EstadoAlmacenDS

        Me._Montajes = Me.Montaje
        Me._MontajesLineas = Me.Montaje_Lineas

        Me._ColumnasMantenimiento = New ArrayList
        ' Columns shown in the maintenance list, in this order; the captions set below become
        ' their headers.
        Me._ColumnasMantenimiento.Add(Me.Montaje.CodigoColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Montaje.FechaAltaColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Montaje.LoteColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Montaje.ObservacionesColumn.ColumnName)
        Me._TablaMantenimiento = Me.Montaje
        Me._ColumnaOrdenacion = Me.Montaje.CodigoColumn.ColumnName
        ' The maintenance list sorts by Codigo descending and hands back IDMontaje for the chosen
        ' row.
        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        Me._ColumnaDevolver = Me.Montaje.IDMontajeColumn.ColumnName
        Me._CampoCabecera = Me.Montaje.CodigoColumn.ColumnName
        Me._ColumnaAgrupacion = String.Empty
        Me.Montaje.CodigoColumn.Caption = "Nº Documento"
        Me.Montaje.FechaAltaColumn.Caption = "Fecha"
        Me.Montaje.LoteColumn.Caption = "Asignar a Lote"
        Me.Montaje.ObservacionesColumn.Caption = "Observaciones"

        Me.taMontaje.Connection.ConnectionString = Comun.CadenaConexion
        Me.taMontajeLineas.Connection.ConnectionString = Comun.CadenaConexion

        Dim odsArticulos As New ArticulosDS
        ' TempCodigo holds an article code typed by the user, so it takes the article code
        ' column's length limit.
        Me.Montaje_Lineas.TempCodigoColumn.MaxLength = odsArticulos.Articulos.CodigoColumn.MaxLength
        ' Unique is off because every new header starts with the same placeholder code "----"
        ' until AsignacionCodigos replaces it on save.
        Me.Montaje.CodigoColumn.Unique = False
        odsArticulos.Dispose()
    End Sub

#Region " Funciones específicas para MANTENIMIENTO "
    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        'Sin código
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return Me._ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            Me._ColumnasMantenimiento = value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return Me._TablaMantenimiento
        End Get
        Set(ByVal value As System.Data.DataTable)
            Me._TablaMantenimiento = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return Me._ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            Me._ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return Me._TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            Me._TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return Me._ColumnaDevolver
        End Get
        Set(ByVal value As String)
            Me._ColumnaDevolver = value
        End Set
    End Property

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return Me._CampoCabecera
        End Get
        Set(ByVal value As String)
            Me._CampoCabecera = value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return Me._ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            Me._ColumnaAgrupacion = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Single-ID form of Cargar; wraps the ID in a list and loads that header and its lines.
    ''' </summary>
    Public Overloads Function Cargar(ByVal IDMontaje As Integer) As Integer
        Try
            Dim ListaIDs As New ArrayList
            ListaIDs.Add(IDMontaje)
            Return Me.Cargar(ListaIDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds an IN filter from the list through Comun.ArrayListToString. With an empty list
    ''' nothing is loaded, the current data stays, and the function returns 0, the default Integer
    ''' value.
    ''' </summary>
    Public Overloads Function Cargar(ByVal ID As System.Collections.ArrayList) As Integer Implements IReglas.Cargar
        Try
            If ID.Count > 0 Then
                Return Me.Cargar("IDMontaje IN (" & Comun.ArrayListToString(ID) & ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads headers matching Filtro, a SQL condition on Montaje, plus the lines of those headers.
    ''' The original SELECT texts are saved first so the Finally block can restore them; without
    ''' that, the next call would append a second WHERE. A blank filter loads every row. The result
    ''' is headers plus lines, so one header with three lines returns 4.
    ''' </summary>
    Public Overloads Function Cargar(ByVal Filtro As String) As Integer
        Dim cmdMontaje As String = taMontaje.daMontajes.SelectCommand.CommandText
        Dim cmdMontajeLineas As String = taMontajeLineas.daMontajesLineas.SelectCommand.CommandText

        Try
            ' Events are off during Clear and Fill so loading lines does not trigger the article
            ' and price lookups in the ColumnChanged handler.
            QuitarEventos()
            Me.Clear()
            If Trim(Filtro) <> String.Empty Then
                taMontaje.daMontajes.SelectCommand.CommandText = cmdMontaje & " WHERE " & Filtro
                ' Lines are filtered through a subquery with the same condition, so only lines
                ' belonging to the loaded headers come back.
                taMontajeLineas.daMontajesLineas.SelectCommand.CommandText = cmdMontajeLineas & " WHERE MontajeID IN (SELECT IDMontaje FROM Montaje WHERE " & Trim(Filtro) & ")"
            End If
            ' Headers are filled before lines so the relation finds each line's header already
            ' present.
            Me.taMontaje.Fill(Me.Montaje)
            Me.taMontajeLineas.Fill(Me.Montaje_Lineas)

            'Añadir eventos ya que se tendrán que perder las columnas temporales.
            AñadeTempAlbaranesLineas()
            ' AcceptChanges after recomputing TempNeto leaves every loaded row Unchanged, so
            ' TieneCambios reports False right after loading.
            Me.AcceptChanges()
            Cargar = Me.Montaje.Count + Me.Montaje_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taMontaje.daMontajes.SelectCommand.CommandText = cmdMontaje
            taMontajeLineas.daMontajesLineas.SelectCommand.CommandText = cmdMontajeLineas
        End Try

    End Function

    ''' <summary>
    ''' Loads all headers without lines, for the maintenance list, and returns the number of
    ''' headers.
    ''' </summary>
    Public Function CargarMantenimiento() As Integer
        Try
            QuitarEventos()
            Clear()
            Me.taMontaje.Fill(Me.Montaje)
            Return Me.Montaje.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds an empty header dated today; the TableNewRow handler fills the remaining defaults and
    ''' copies the new row's IDMontaje into TempIDMontaje. Returns that creation-time ID.
    ''' </summary>
    Public Function Nuevo() As Integer
        Try
            QuitarEventos()
            Dim rowMontaje As MontajeRow
            rowMontaje = Me.Montaje.NewMontajeRow
            rowMontaje.FechaAlta = Today
            Me.Montaje.AddMontajeRow(rowMontaje)
            Return rowMontaje.IDMontaje
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds a fully filled line from code. Because events are off, the ColumnChanged handler does
    ''' not run, so code, description, price, discount and TempNeto are set here by hand with the
    ''' same lookups the handler uses. Returns the new IDMontajeLinea.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDMontaje As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Entrada As Boolean) As Integer
        Try
            QuitarEventos()
            Dim rowMontajeLinea As MontajesDS.Montaje_LineasRow
            rowMontajeLinea = Me.Montaje_Lineas.NewMontaje_LineasRow
            With rowMontajeLinea
                .MontajeID = IDMontaje
                .Entrada = Entrada
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                .Descripcion = ArticulosDS.DameDescripcion(IDArticulo)

                'Obtenemos info de precio
                Dim odsTarifa As New TarifasDS
                ' Same TarifasDS.DamePrecio arguments as the ColumnChanged handler, priced for
                ' today and the line's quantity.
                Dim oPrecio As TarifasDS.InfoPrecio = odsTarifa.DamePrecio(1, -1, IDArticulo, Date.Today, .Cantidad)
                .Precio = oPrecio.Precio
                .Dto = oPrecio.Dto
                rowMontajeLinea.TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)
            End With
            Me.Montaje_Lineas.AddMontaje_LineasRow(rowMontajeLinea)
            Return rowMontajeLinea.IDMontajeLinea
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Starts a new line through the given view for grid editing. DataView.AddNew leaves the row
    ''' pending until the caller ends the edit, so the DataRowView is returned for the caller to
    ''' complete; only MontajeID and Entrada are set here.
    ''' </summary>
    Public Function NuevaLinea(ByVal miview As DataView, ByVal IDMontaje As Integer, ByVal Entrada As Boolean) As DataRowView
        Try
            QuitarEventos()
            Dim rowMontajeLinea As MontajesDS.Montaje_LineasRow
            Dim rowvMontajeLinea As DataRowView = miview.AddNew

            rowMontajeLinea = rowvMontajeLinea.Row
            rowMontajeLinea.MontajeID = IDMontaje
            rowMontajeLinea.Entrada = Entrada
            Return rowvMontajeLinea
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Complete is called only when Actualizar did not return -1, so a failed stock step, like an
    ''' exception, leaves the transaction uncompleted when Using disposes it.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Using tr As New TransaccionVALLELOR
                Dim Ret As Integer = Actualizar()
                If Ret <> -1 Then
                    tr.Complete()
                End If
                Return Ret
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Writes pending changes and returns the number of rows affected, or -1 when movement
    ''' generation fails before the adapters write any row. Order matters: codes are assigned first
    ''' so remapped movements get the final code, and movements are generated while RowState and
    ''' Original versions still show what changed, because Update accepts the rows it saves.
    ''' </summary>
    Public Function Actualizar(Optional ByVal GenerarMovimientosAlmacen As Boolean = True) As Integer
        QuitarEventos()
        Try
            Dim numRegs As Integer = 0
            AsignacionCodigos()
            Dim oAlmacen As New MovimientosAlmacenDS

            'Primero hacemos las bajas de las líneas
            Dim iResult As Integer = 0
            ' Passing False skips movement generation entirely; the rows are still written.
            If GenerarMovimientosAlmacen Then
                iResult = GeneraMovimientosAlmacen(oAlmacen)
                If iResult <> -1 Then
                    numRegs += iResult
                Else
                    Return -1
                End If
            End If
            'Actualizamos.
            numRegs += taMontajeLineas.Update(Me.Montaje_Lineas.Select("", "", DataViewRowState.Deleted))
            numRegs += taMontaje.Update(Me.Montaje.Select("", "", DataViewRowState.Deleted))

            numRegs += taMontajeLineas.Update(Me.Montaje_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            numRegs += taMontaje.Update(Me.Montaje.Select("", "", DataViewRowState.ModifiedCurrent))
            numRegs += taMontaje.Update(Me.Montaje.Select("", "", DataViewRowState.Added))
            numRegs += taMontajeLineas.Update(Me.Montaje_Lineas.Select("", "", DataViewRowState.Added))
            ' After Update the rows carry their stored IDs, so movements recorded with
            ' creation-time IDs are remapped before the stock dataset is saved.
            ActualizaIDsMovimientos(oAlmacen)
            oAlmacen.Actualizar()
            'Añadir eventos ya que se tendrán que perder las columnas temporales.
            AñadeTempAlbaranesLineas()
            ' AcceptChanges clears the states left by the selective Update calls and the TempNeto
            ' recalculation, so TieneCambios returns False after a save.
            Me.AcceptChanges()
            Return numRegs
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Clears the dataset, then delegates to Cargar(ArrayList) and returns its count.
    ''' </summary>
    Public Function CargarListado(ByVal IDs As ArrayList) As Integer
        Try

            Me.Clear()
            Return Cargar(IDs)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' GetChanges returns Nothing when a table has no added, modified or deleted rows, so a change
    ''' in either table gives True.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios, IMantenimiento.TieneCambios
        Try
            'Si no hay cambios  en la fila principal, ni en los detalles
            If Not IsNothing(Me.Montaje.GetChanges) Or Not IsNothing(Me.Montaje_Lineas.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region " Eventos "

    ''' <summary>
    ''' Fills the defaults of every new header. TempIDMontaje records the initial IDMontaje so
    ''' ActualizaIDsMovimientos can match movements to this row after saving; Codigo gets the
    ''' placeholder that AsignacionCodigos replaces.
    ''' </summary>
    Private Sub _Montajes_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Montajes.TableNewRow
        QuitarEventos()
        Try
            With CType(e.Row, MontajesDS.MontajeRow)
                .TempIDMontaje = .IDMontaje
                .Codigo = "----"
                .Lote = String.Empty
                .Observaciones = String.Empty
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

    ''' <summary>
    ''' Defaults for a new line: zero quantity, price, discount and net, and Entrada False, which
    ''' GeneraMovimientosAlmacen treats as outgoing. TempIDMontajeLinea keeps the creation-time ID
    ''' for the same remapping the header uses.
    ''' </summary>
    Private Sub _MontajesLineas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _MontajesLineas.TableNewRow
        QuitarEventos()
        Try
            With CType(e.Row, MontajesDS.Montaje_LineasRow)
                .Cantidad = 0
                .TempCodigo = String.Empty
                .Descripcion = String.Empty
                .Dto = 0
                .Precio = 0
                .TempNeto = 0
                .Entrada = False
                .TempIDMontajeLinea = .IDMontajeLinea
            End With
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Reacts to user edits of a line. Its first step, QuitarEventos, detaches this handler, so the
    ''' column assignments it makes do not re-enter it; the Exit Sub paths still pass through
    ''' Finally and reattach it.
    ''' </summary>
    Private Sub _MontajesLineas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _MontajesLineas.ColumnChanged
        QuitarEventos()
        Try
            Select Case e.Column.ColumnName
                ' A new article fills code, description, tariff price and discount, then TempNeto.
                Case Montaje_Lineas.ArticuloIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then

                        Dim oRowLinea As MontajesDS.Montaje_LineasRow = e.Row

                        'No permitimos cambiar el campo artículo en filas que ya han realizado movimientos
                        If Not e.Row.RowState = DataRowState.Added And Not e.Row.RowState = DataRowState.Detached Then
                            ' For a row already in the database, an article that differs from the
                            ' Original version makes the code assign the column from its Current
                            ' version and raise onErrorCambioArticuloConMovimientos instead of
                            ' refreshing the line.
                            If e.ProposedValue <> Comun.DameValorSiExiste(e.Row, Montaje_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) Then
                                oRowLinea(Montaje_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Montaje_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                RaiseEvent onErrorCambioArticuloConMovimientos()
                                Exit Sub
                            End If
                        End If

                        oRowLinea.TempCodigo = ArticulosDS.DameCodigo(CInt(e.ProposedValue))
                        oRowLinea.Descripcion = ArticulosDS.DameDescripcion(CInt(e.ProposedValue))

                        'Obtenemos información de precio
                        Dim oTarifas As New TarifasDS
                        Dim oPrecio As TarifasDS.InfoPrecio = oTarifas.DamePrecio(1, -1, CInt(e.ProposedValue), Date.Today, oRowLinea.Cantidad)
                        oRowLinea.Precio = oPrecio.Precio
                        oRowLinea.Dto = oPrecio.Dto

                        oRowLinea.TempNeto = Comun.CalculaNeto(oRowLinea.Cantidad, oRowLinea.Precio, oRowLinea.Dto)
                    End If
                ' A typed code is resolved first as an article code, then as a barcode. A barcode
                ' counts only when it matches exactly one article, whose real code then replaces
                ' the typed text; with two matches IDArticulo stays -1 and the else branch below
                ' runs.
                Case Montaje_Lineas.TempCodigoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim rowLin As MontajesDS.Montaje_LineasRow
                        rowLin = e.Row

                        Dim IDArticulo As Integer = ArticulosDS.DameIDArticulo(e.ProposedValue)
                        If IDArticulo = -1 Then
                            Dim aIDs As ArrayList = ArticulosDS.DameIDArticuloConCodigoBarras(e.ProposedValue)
                            If aIDs.Count > 0 AndAlso aIDs.Count = 1 Then
                                IDArticulo = aIDs(0)
                                rowLin.TempCodigo = ArticulosDS.DameCodigo(IDArticulo)
                            End If
                        End If

                        If IDArticulo <> -1 Then

                            'No permitimos cambiar el campo artículo en filas que ya han realizado movimientos
                            If Not e.Row.RowState = DataRowState.Added And Not e.Row.RowState = DataRowState.Detached Then
                                If IDArticulo <> Comun.DameValorSiExiste(e.Row, Montaje_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) Then
                                    rowLin(Montaje_Lineas.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Montaje_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                                    rowLin.TempCodigo = ArticulosDS.DameCodigo(rowLin.ArticuloID)
                                    RaiseEvent onErrorCambioArticuloConMovimientos()
                                    Exit Sub
                                End If
                            End If

                            ' Setting ArticuloID while this handler is detached does not run the
                            ' ArticuloID branch, so description and price are filled here
                            ' directly.
                            rowLin.ArticuloID = IDArticulo
                            rowLin.Descripcion = ArticulosDS.DameDescripcion(IDArticulo)

                            'Obtenemos información de precio
                            Dim oTarifas As New TarifasDS
                            Dim oPrecio As TarifasDS.InfoPrecio = oTarifas.DamePrecio(1, -1, rowLin.ArticuloID, Date.Today, rowLin.Cantidad)
                            rowLin.Precio = oPrecio.Precio
                            rowLin.Dto = oPrecio.Dto

                            rowLin.TempNeto = Comun.CalculaNeto(rowLin.Cantidad, rowLin.Precio, rowLin.Dto)
                        Else
                            'Recuperamos valores de código y descripción en función del código de artículo.
                            If Not rowLin.IsNull(Montaje_Lineas.ArticuloIDColumn.ColumnName) Then
                                rowLin.TempCodigo = ArticulosDS.DameCodigo(rowLin.ArticuloID)
                            Else
                                rowLin.TempCodigo = String.Empty
                                rowLin.Descripcion = String.Empty
                            End If
                        End If

                    End If
                ' Quantity, price and discount edits only recompute TempNeto from the row's three
                ' values; a new quantity does not fetch a new tariff price.
                Case Montaje_Lineas.CantidadColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim rowLin As MontajesDS.Montaje_LineasRow
                        rowLin = e.Row

                        'Calculamos totales
                        rowLin.TempNeto = Comun.CalculaNeto(rowLin.Cantidad, rowLin.Precio, rowLin.Dto)
                    End If
                Case Montaje_Lineas.PrecioColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim rowLin As MontajesDS.Montaje_LineasRow
                        rowLin = e.Row
                        'Calculamos totales
                        rowLin.TempNeto = Comun.CalculaNeto(rowLin.Cantidad, rowLin.Precio, rowLin.Dto)
                    End If
                Case Montaje_Lineas.DtoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim rowLin As MontajesDS.Montaje_LineasRow
                        rowLin = e.Row
                        'Calculamos totales
                        rowLin.TempNeto = Comun.CalculaNeto(rowLin.Cantidad, rowLin.Precio, rowLin.Dto)
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

#End Region

#Region " Eventos Privados "

    ''' <summary>
    ''' Nestable suspension of the line ColumnChanged handler; only the first call removes it. E.g.
    ''' Nuevo raises the counter to 1, the TableNewRow handler it triggers takes it to 2 and back to
    ''' 1, and Nuevo's Finally returns it to 0, reattaching the handler once.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1

            If iEventos = 1 Then
                RemoveHandler _MontajesLineas.ColumnChanged, AddressOf _MontajesLineas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each QuitarEventos needs exactly one matching call here, placed in Finally by every caller;
    ''' the handler is re-added only when the counter comes back to 0.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1

            If iEventos = 0 Then
                AddHandler _MontajesLineas.ColumnChanged, AddressOf _MontajesLineas_ColumnChanged
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes TempNeto for every line after a load or save, since the adapters do not fill it;
    ''' callers run this before AcceptChanges so the recalculation leaves no pending changes.
    ''' </summary>
    Private Sub AñadeTempAlbaranesLineas(Optional ByVal Listado As Boolean = False)
        Try
            Dim i As Integer
            For i = 0 To Montaje_Lineas.Count - 1
                With Montaje_Lineas(i)
                    .TempNeto = Comun.CalculaNeto(.Cantidad, .Precio, .Dto)
                End With
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Gives each added header a code built from LetraMontaje and the next number from
    ''' EmpresaDS.GeneraNumMontaje, then saves EmpresaDS once. The view filters on the Added state,
    ''' and changing Codigo keeps a row Added, so indexing stays valid through the loop. A number of
    ''' 0 leaves the placeholder. Without new headers EmpresaDS is not loaded.
    ''' </summary>
    Private Sub AsignacionCodigos()
        Try
            Dim vwTemp As New DataView
            vwTemp.Table = Montaje
            vwTemp.RowStateFilter = DataViewRowState.Added
            If vwTemp.Count > 0 Then
                Dim oEmpDS As New EmpresaDS
                oEmpDS.Cargar()
                Dim iNum As Integer
                For i As Integer = 0 To vwTemp.Count - 1
                    iNum = oEmpDS.GeneraNumMontaje()
                    If iNum <> 0 Then vwTemp(i)(Montaje.CodigoColumn.ColumnName) = Comun.ComponeCodigoEntidad(LetraMontaje, iNum)
                Next
                oEmpDS.Actualizar()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns the IDMontaje of every header; a new DataView shows current rows, so deleted headers
    ''' are left out.
    ''' </summary>
    Public Function DameIDsCargados() As System.Collections.ArrayList
        Try
            Dim vwTemp As New DataView
            vwTemp.Table = Montaje
            Dim ListaIDs As New ArrayList
            For i As Integer = 0 To vwTemp.Count - 1
                ListaIDs.Add(vwTemp(i).Item(Montaje.IDMontajeColumn.ColumnName))
            Next
            Return ListaIDs
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Looks up an ID by document code in the database; single quotes are doubled so the code stays
    ''' one SQL string literal.
    ''' </summary>
    Public Shared Function DameIDMontaje(ByVal codigo As String) As Integer
        Try
            Return CInt(Comun.ConsultaDevuelveValor("SELECT IDMontaje FROM Montaje WHERE codigo='" & Replace(codigo, "'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Reads a header's code straight from the database, not from this dataset.
    ''' </summary>
    Public Shared Function DameCodigo(ByVal IDMontaje As Integer) As String
        Try
            Return CStr(Comun.ConsultaDevuelveValor("SELECT Codigo FROM Montaje WHERE IDMontaje=" & IDMontaje, Comun.TipoValor.Texto))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Turns each line's quantity change into stock movements in oAlmacen before the rows are
    ''' saved. All lines are scanned, deleted ones included; DameCantidadModificada gives the signed
    ''' change, which is negated for outgoing lines. A positive result is sent as a MontajeEntrada
    ''' document, otherwise as MontajeSalida with the quantity made positive. E.g. a new outgoing
    ''' line of 2 gives -2, so MontajeSalida with 2 and its header's Lote. A -1 from
    ''' GeneraMovimientos stops the loop and returns -1.
    ''' </summary>
    Private Function GeneraMovimientosAlmacen(ByRef oAlmacen As MovimientosAlmacenDS) As Integer
        Try
            Dim iResult As Integer = 0
            Dim iRes As Integer = 0
            ' Fetched once and passed to every GeneraMovimientos call in the loop.
            Dim lngIDMovimiento As Integer = Comun.DameSugerenciaMovimientos

            For i As Integer = 0 To Montaje_Lineas.Count - 1
                Dim cant As Decimal = DameCantidadModificada(Montaje_Lineas(i))
                Dim Lote As String = String.Empty
                If cant <> 0 Then
                    Dim IDDoc As Integer
                    Dim IDDocLin As Integer
                    Dim IDArt As Integer
                    If Montaje_Lineas(i).RowState <> DataRowState.Deleted Then
                        IDDoc = Montaje_Lineas(i).MontajeID
                        IDDocLin = Montaje_Lineas(i).IDMontajeLinea
                        IDArt = Montaje_Lineas(i).ArticuloID
                        If Not Montaje_Lineas(i).Entrada Then
                            cant *= -1
                            'Obtenemos lote
                            If Not IsNothing(Montaje_Lineas(i).GetParentRow(relationFK_Montaje_Lineas_Montaje)) Then Lote = CType(Montaje_Lineas(i).GetParentRow(relationFK_Montaje_Lineas_Montaje), MontajesDS.MontajeRow).Lote
                        End If
                    Else
                        ' A deleted row only exposes its Original version, so IDs, article and
                        ' direction are read from it.
                        IDDoc = CType(Comun.DameValorSiExiste(Montaje_Lineas(i), Montaje_Lineas.MontajeIDColumn.ColumnName, DataRowVersion.Original), Integer)
                        IDDocLin = CType(Comun.DameValorSiExiste(Montaje_Lineas(i), Montaje_Lineas.IDMontajeLineaColumn.ColumnName, DataRowVersion.Original), Integer)
                        IDArt = CType(Comun.DameValorSiExiste(Montaje_Lineas(i), Montaje_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original), Integer)
                        If Not Comun.DameValorSiExiste(Montaje_Lineas(i), Montaje_Lineas.EntradaColumn.ColumnName, DataRowVersion.Original) Then
                            cant *= -1

                            'Obtenemos Lote
                            If Not IsNothing(Me.Montaje.FindByIDMontaje(CInt(Comun.DameValorSiExiste(Montaje_Lineas(i), Montaje_Lineas.MontajeIDColumn.ColumnName, DataRowVersion.Original)))) Then
                                Lote = Me.Montaje.FindByIDMontaje(CInt(Comun.DameValorSiExiste(Montaje_Lineas(i), Montaje_Lineas.MontajeIDColumn.ColumnName, DataRowVersion.Original))).Lote
                            Else
                                Dim oRows() As DataRow = Me.Montaje.Select("IDMontaje=" & Comun.DameValorSiExiste(Montaje_Lineas(i), Montaje_Lineas.MontajeIDColumn.ColumnName, DataRowVersion.Original), "", DataViewRowState.Deleted)
                                If oRows.Length > 0 Then
                                    Dim oRowMontaje As MontajesDS.MontajeRow = oRows(0)
                                    Lote = CType(Comun.DameValorSiExiste(oRowMontaje, Montaje.LoteColumn.ColumnName, DataRowVersion.Original), String)
                                End If
                            End If

                        End If
                    End If

                    If cant > 0 Then
                        'Entrada de material
                        iResult = oEstadoAlmacen.GeneraMovimientos(oAlmacen, lngIDMovimiento, Comun.TipoDocumentoBD.TipoDocBD.MontajeEntrada, Comun.TipoEntidadBD.TipoEntidadDB.MovimientosMontajes, IDDoc, IDDocLin, IDArt, cant, EstadoAlmacenDS.TipoMovimiento.SalidaMaterial, Lote, Comun.DamePermitirStockNegativo)
                    Else
                        'Salida de material
                        iResult = oEstadoAlmacen.GeneraMovimientos(oAlmacen, lngIDMovimiento, Comun.TipoDocumentoBD.TipoDocBD.MontajeSalida, Comun.TipoEntidadBD.TipoEntidadDB.MovimientosMontajes, IDDoc, IDDocLin, IDArt, cant * -1, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial, Lote, Comun.DamePermitirStockNegativo)
                    End If
                End If

                If iResult <> -1 Then
                    iRes += iResult
                Else
                    Return -1
                End If
            Next
            Return iRes
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Movements were recorded with creation-time header and line IDs. Each non-deleted movement is
    ''' matched through TempIDMontaje and TempIDMontajeLinea and given the stored IDMontaje,
    ''' IDMontajeLinea and the header's final Codigo; movements without a match keep their values.
    ''' </summary>
    Private Sub ActualizaIDsMovimientos(ByRef oAlmacen As MovimientosAlmacenDS)
        Try
            Dim vwMontaje As New DataView
            vwMontaje.Table = Montaje
            Dim vwMontajeLineas As New DataView
            vwMontajeLineas.Table = Montaje_Lineas
            For i As Integer = 0 To oAlmacen.Movimientos_Almacen.Count - 1
                If oAlmacen.Movimientos_Almacen(i).RowState <> DataRowState.Deleted Then
                    vwMontaje.RowFilter = "TempIDMontaje=" & oAlmacen.Movimientos_Almacen(i).DocumentoID
                    vwMontajeLineas.RowFilter = "TempIDMontajeLinea=" & oAlmacen.Movimientos_Almacen(i).LineaID
                    If vwMontaje.Count > 0 Then
                        oAlmacen.Movimientos_Almacen(i).DocumentoID = CInt(vwMontaje(0)(Montaje.IDMontajeColumn.ColumnName))
                        oAlmacen.Movimientos_Almacen(i).CodigoDocumento = CStr(vwMontaje(0)(Montaje.CodigoColumn.ColumnName))
                    End If
                    If vwMontajeLineas.Count > 0 Then
                        oAlmacen.Movimientos_Almacen(i).LineaID = CInt(vwMontajeLineas(0)(Montaje_Lineas.IDMontajeLineaColumn.ColumnName))
                    End If
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Forwards the stock service's request for user-selected movements to the UI; movimientos
    ''' stays ByRef so the list a UI handler sets reaches the stock service.
    ''' </summary>
    Private Sub oEstadoAlmacen_onSeleccionarMovimientosPorUsuario(ByVal oAlmacen As MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento) Handles oEstadoAlmacen.onSeleccionarMovimientosPorUsuario
        Try
            RaiseEvent onMovimientoMaterial(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Signed change of a line's quantity since load: Added gives the whole quantity, Deleted gives
    ''' minus the original, Modified gives current minus original, e.g. 5 edited to 8 gives 3. A
    ''' modified row whose Cantidad did not change, an Unchanged or Detached row, or Nothing gives
    ''' 0.
    ''' </summary>
    Public Function DameCantidadModificada(ByVal RowActual As MontajesDS.Montaje_LineasRow) As Decimal
        Try
            If Not IsNothing(RowActual) Then
                Select Case RowActual.RowState
                    Case DataRowState.Added
                        Return RowActual.Cantidad
                    Case DataRowState.Modified
                        Dim CantAct As Object
                        Dim CantOri As Object
                        If Comun.HaCambiadoCampo(RowActual, Montaje_Lineas.CantidadColumn.ColumnName) Then
                            CantAct = Comun.DameValorSiExiste(RowActual, Montaje_Lineas.CantidadColumn.ColumnName, DataRowVersion.Current)
                            CantOri = Comun.DameValorSiExiste(RowActual, Montaje_Lineas.CantidadColumn.ColumnName, DataRowVersion.Original)
                            Return CantAct - CantOri
                        End If
                    Case DataRowState.Deleted
                        Return RowActual(Montaje_Lineas.CantidadColumn.ColumnName, DataRowVersion.Original) * -1
                End Select
            End If
            Return 0
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Sums TempNeto over the lines of one header, both incoming and outgoing; Select with only a
    ''' filter skips deleted lines. A header without lines gives 0.
    ''' </summary>
    Public Function DameTotalEntrada(ByVal IDMontaje As Integer) As Decimal
        Dim aRowsLineas() As DataRow
        Dim Total As Decimal = 0
        Try
            aRowsLineas = Montaje_Lineas.Select("MontajeID=" & IDMontaje)
            For i As Integer = 0 To aRowsLineas.Length - 1
                Total += DirectCast(aRowsLineas(i), MontajesDS.Montaje_LineasRow).TempNeto
            Next
            Return Total
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
