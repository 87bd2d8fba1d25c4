Imports System.Transactions

Partial Class DocumentosTraspasoDS
    Private taTraspasos As DocumentosTraspasoDSTableAdapters.TraspasosTableAdapter
    Private taTraspasosLineas As DocumentosTraspasoDSTableAdapters.Traspasos_LineasTableAdapter
    Private WithEvents _Traspasos As TraspasosDataTable
    Private WithEvents _TraspasosLineas As Traspasos_LineasDataTable

    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

    Private iEventos As Integer = 0

    ''' <summary>
    ''' Left empty, so a call through IMantenimiento changes nothing in this dataset.
    ''' </summary>
    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
    End Sub

    ''' <summary>
    ''' The list of column names shown by the maintenance grid; it is filled in the Initialized
    ''' handler and can be replaced by the caller.
    ''' </summary>
    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _ColumnasMantenimiento = value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal value As System.Data.DataTable)
            _TablaMantenimiento = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property


    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    Private Sub DocumentosTraspasoDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taTraspasos = New DocumentosTraspasoDSTableAdapters.TraspasosTableAdapter()
        taTraspasosLineas = New DocumentosTraspasoDSTableAdapters.Traspasos_LineasTableAdapter()

        ' Asignación de las tables
        _Traspasos = Traspasos
        _TraspasosLineas = Traspasos_Lineas

        ' Asignamos los datos propios para el Mantenimiento
        _ColumnasMantenimiento = New ArrayList
        ' Only these five header columns appear in maintenance, in this order; the captions set
        ' below give their display headings.
        _ColumnasMantenimiento.Add(Traspasos.IDTraspasoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Traspasos.TempAlmacenOrigenColumn.ColumnName)
        _ColumnasMantenimiento.Add(Traspasos.TempAlmacenDestinoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Traspasos.FechaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Traspasos.ServidoColumn.ColumnName)

        ' Maintenance works on the header table: newest first by date, and the selected row hands
        ' back its IDTraspaso.
        _TablaMantenimiento = Traspasos
        _ColumnaOrdenacion = Traspasos.FechaColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Traspasos.IDTraspasoColumn.ColumnName

        _CampoCabecera = Traspasos.IDTraspasoColumn.ColumnName

        ' An empty string means the maintenance view groups by no column.
        _ColumnaAgrupacion = String.Empty

        Traspasos.IDTraspasoColumn.Caption = "Nº Trapaso"
        Traspasos.TempAlmacenOrigenColumn.Caption = "Almacén Origen"
        Traspasos.TempAlmacenDestinoColumn.Caption = "Almacén Destino"
        Traspasos.FechaColumn.Caption = "Fecha Alta"
        Traspasos.ServidoColumn.Caption = "Servido"

        ' Both adapters take the shared connection string, so headers and lines always read from
        ' and write to the same database.
        taTraspasos.Connection.ConnectionString = EnlaceDatos.Comun.CadenaConexion
        taTraspasosLineas.Connection.ConnectionString = EnlaceDatos.Comun.CadenaConexion

        ' A throwaway ArticulosDS is built only to read the article code length, so a code typed
        ' into a line can be no longer than a real article code.
        Dim dsArticulos As New EnlaceDatos.ArticulosDS
        Traspasos_Lineas.TempCodigoColumn.MaxLength = dsArticulos.Articulos.CodigoColumn.MaxLength
        dsArticulos.Dispose()

        ' New lines start with nothing to serve, so CompruebaDocumentoCompleto reports them
        ' incomplete until TempServir is raised to Cantidad.
        Traspasos_Lineas.TempServirColumn.DefaultValue = 0
    End Sub

    ''' <summary>
    ''' GetChanges returns Nothing when a table has no added, modified or deleted rows, so this is
    ''' true as soon as either table holds any pending edit, including an edit to a Temp column made
    ''' after the last AcceptChanges.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            If Not IsNothing(Traspasos.GetChanges()) Or Not IsNothing(Traspasos_Lineas.GetChanges()) Then Return True
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal value As String)
            _CampoCabecera = value
        End Set
    End Property

    ''' <summary>
    ''' Column events are off while the header is built, so the two warehouse descriptions are
    ''' looked up here directly rather than by _Traspasos_ColumnChanged; the destination warehouse
    ''' is always the one in Comun.IDAlmacen.
    ''' </summary>
    Public Function Nuevo(ByVal IDAlmacenOrigen As Integer) As Integer
        Try
            QuitarEventos()

            Dim oNewRow As DocumentosTraspasoDS.TraspasosRow

            oNewRow = Traspasos.NewTraspasosRow
            With oNewRow
                .Fecha = Date.Today
                .AlmacenOrigenID = IDAlmacenOrigen
                .TempAlmacenOrigen = EnlaceDatos.AlmacenesDS.DameDescripcion(.AlmacenOrigenID)
                .AlmacenDestinoID = EnlaceDatos.Comun.IDAlmacen
                .TempAlmacenDestino = EnlaceDatos.AlmacenesDS.DameDescripcion(.AlmacenDestinoID)
            End With
            Traspasos.AddTraspasosRow(oNewRow)

            ' Read after AddTraspasosRow, so the caller gets whatever ID the row holds once it is
            ' in the table.
            Return oNewRow.IDTraspaso
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' DataView.AddNew calls the table's NewRow, which fires _TraspasosLineas_TableNewRow for the
    ''' zero defaults; the row joins the table only when the caller ends the edit on the returned
    ''' DataRowView.
    ''' </summary>
    Public Function NuevaLinea(ByVal miview As DataView, ByVal IDTraspaso As Integer) As DataRowView
        Try
            QuitarEventos()

            Dim orowview As DataRowView
            Dim oNewRow As DocumentosTraspasoDS.Traspasos_LineasRow

            orowview = miview.AddNew
            oNewRow = orowview.Row
            With oNewRow
                .TraspasoID = IDTraspaso
            End With

            Return orowview
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function


    ''' <summary>
    ''' Loads only the headers, with no lines and no computed line columns, and returns the number
    ''' of header rows.
    ''' </summary>
    Public Function CargarMantenimiento()
        Try
            QuitarEventos()

            Clear()
            taTraspasos.Fill(Traspasos)

            Return Traspasos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' With an empty list nothing is loaded and the function returns its default of 0, leaving the
    ''' tables as they were.
    ''' </summary>
    Public Function Cargar(ByVal ID As System.Collections.ArrayList) As Integer Implements IReglas.Cargar
        Try
            If ID.Count > 0 Then
                Cargar = Cargar("IDTraspaso IN (" + EnlaceDatos.Comun.ArrayListToString(ID) + ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The adapters' base SELECT texts are saved first so the Finally block can restore them, and
    ''' the next call then starts from the unfiltered query again.
    ''' </summary>
    Public Function Cargar(ByVal Filtro As String) As Integer
        Dim selectTraspasos As String = taTraspasos.daTraspasos.SelectCommand.CommandText
        Dim selectTraspasosLineas As String = taTraspasosLineas.daTraspasosLineas.SelectCommand.CommandText
        Try
            QuitarEventos()

            Clear()
            ' A blank filter loads both tables in full; otherwise the header filter is reused
            ' inside a subquery so only lines of the selected headers come back, e.g. "Servido =
            ' 0" gives "... WHERE TraspasoID IN (SELECT IDTraspaso FROM Traspasos WHERE Servido =
            ' 0)". The filter must therefore use Traspasos column names.
            If Trim(Filtro) <> String.Empty Then
                taTraspasos.daTraspasos.SelectCommand.CommandText = selectTraspasos + " WHERE " + Filtro
                taTraspasosLineas.daTraspasosLineas.SelectCommand.CommandText = selectTraspasosLineas + " WHERE TraspasoID IN (SELECT IDTraspaso FROM Traspasos WHERE " + Trim(Filtro) + ")"
            End If
            taTraspasos.Fill(Traspasos)
            taTraspasosLineas.Fill(Traspasos_Lineas)
            ' The computed line columns are filled before AcceptChanges, so loading alone leaves
            ' TieneCambios false.
            AñadeTempLineas()
            AcceptChanges()

            ' Counts rows from both tables, e.g. 2 headers with 5 lines between them returns 7.
            Return Traspasos.Count + Traspasos_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taTraspasos.daTraspasos.SelectCommand.CommandText = selectTraspasos
            taTraspasosLineas.daTraspasosLineas.SelectCommand.CommandText = selectTraspasosLineas
        End Try
    End Function

    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Dim retorno As Integer = 0

            ' Complete is reached only when Actualizar does not return -1; any exception leaves
            ' the Using block without it.
            Using transaccion As New TransaccionAGI()
                retorno = Actualizar()
                If retorno <> -1 Then transaccion.Complete()
            End Using

            Return retorno
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Runs with column events off so that accepting changes does not recompute lookups. Rows are
    ''' sent in an order that keeps each line tied to an existing header: deleted lines before
    ''' deleted headers, then modified lines and headers, then added headers before added lines.
    ''' </summary>
    Public Function Actualizar() As Integer
        QuitarEventos()
        Try
            Dim i As Integer = 0

            ' Each Select call hands the adapter only rows in one state, which is what lets this
            ' ordering work; i sums the rows the adapters report as affected.
            i += taTraspasosLineas.Update(Traspasos_Lineas.Select("", "", DataViewRowState.Deleted))
            i += taTraspasos.Update(Traspasos.Select("", "", DataViewRowState.Deleted))

            i += taTraspasosLineas.Update(Traspasos_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            i += taTraspasos.Update(Traspasos.Select("", "", DataViewRowState.ModifiedCurrent))

            i += taTraspasos.Update(Traspasos.Select("", "", DataViewRowState.Added))
            i += taTraspasosLineas.Update(Traspasos_Lineas.Select("", "", DataViewRowState.Added))

            ' Marks everything as saved, so TieneCambios turns false after a successful update.
            AcceptChanges()

            Return i
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Fills the non-stored line columns after a load. Each line looks up its header through
    ''' Relations(0), so that relation must be the one from headers to lines. A single
    ''' EstadoAlmacenDS is reused by switching IDAlmacen before each stock query.
    ''' </summary>
    Private Sub AñadeTempLineas()
        Try
            Dim oEstadoAlmacen As New EstadoAlmacenDS
            Dim i As Integer

            For i = 0 To Traspasos_Lineas.Count - 1
                Dim fila As DocumentosTraspasoDS.TraspasosRow = Traspasos_Lineas(i).GetParentRow(Relations(0))

                ' The quantity already served is the sum of traspaso movements recorded for this
                ' line in the destination warehouse.
                Traspasos_Lineas(i).TempServido = EnlaceDatos.MovimientosAlmacenDS.DameSumaMovimientosLinea(Traspasos_Lineas(i).IDTraspasoLinea, Comun.TipoDocumentoMovimiento.Traspaso, fila.AlmacenDestinoID)

                oEstadoAlmacen.IDAlmacen = fila.AlmacenOrigenID
                Traspasos_Lineas(i).TempStockOrigen = oEstadoAlmacen.DameStock(Traspasos_Lineas(i).ArticuloID)

                oEstadoAlmacen.IDAlmacen = fila.AlmacenDestinoID
                Traspasos_Lineas(i).TempStockDestino = oEstadoAlmacen.DameStock(Traspasos_Lineas(i).ArticuloID)

                fila = Nothing
            Next i
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Gives every new header non-null starting values, so typed property reads on it do not fail
    ''' on DBNull before the user fills it in.
    ''' </summary>
    Private Sub _Traspasos_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Traspasos.TableNewRow
        QuitarEventos()
        Try
            With CType(e.Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow)
                .TempAlmacenOrigen = String.Empty
                .TempAlmacenDestino = String.Empty
                .Fecha = Date.Today
                .Observaciones = String.Empty
                .Servido = False
            End With
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Zero and empty defaults for a new line; the stock and served columns stay 0 until an article
    ''' is chosen or the document is reloaded.
    ''' </summary>
    Private Sub _TraspasosLineas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _TraspasosLineas.TableNewRow
        QuitarEventos()
        Try
            With CType(e.Row, EnlaceDatos.DocumentosTraspasoDS.Traspasos_LineasRow)
                .Cantidad = 0
                .TempCodigo = String.Empty
                .TempDescripcion = String.Empty
                .TempServido = 0
                .TempServir = 0
                .TempStockOrigen = 0
                .TempStockDestino = 0
            End With
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps each description column in step with its warehouse ID. Events are off while the
    ''' description is written, so that write is never handled again; a DBNull ID leaves the
    ''' previous description.
    ''' </summary>
    Private Sub _Traspasos_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Traspasos.ColumnChanged
        QuitarEventos()
        Try
            Select Case e.Column.ColumnName
                Case Traspasos.AlmacenOrigenIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow)
                            .TempAlmacenOrigen = EnlaceDatos.AlmacenesDS.DameDescripcion(e.ProposedValue)
                        End With
                    End If
                Case Traspasos.AlmacenDestinoIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow)
                            .TempAlmacenDestino = EnlaceDatos.AlmacenesDS.DameDescripcion(e.ProposedValue)
                        End With
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the article ID or the typed code of a line changes. Setting ArticuloID from the
    ''' code branch does not re-enter the ArticuloID branch, because events are off, so that branch
    ''' fills the description and stock itself.
    ''' </summary>
    Private Sub _TraspasosLineas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _TraspasosLineas.ColumnChanged
        QuitarEventos()
        Try
            Select Case e.Column.ColumnName
                Case Traspasos_Lineas.ArticuloIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, EnlaceDatos.DocumentosTraspasoDS.Traspasos_LineasRow)
                            .TempCodigo = EnlaceDatos.ArticulosDS.DameCodigo(e.ProposedValue)
                            .TempDescripcion = EnlaceDatos.ArticulosDS.DameDescripcion(e.ProposedValue)

                            Dim oEstadoAlmacen As EstadoAlmacenDS = New EstadoAlmacenDS

                            ' A line not yet attached to a header has no parent row, and then the
                            ' stock columns keep their current values; each warehouse with a
                            ' DBNull ID is skipped on its own.
                            If Not IsNothing(.GetParentRow(Relations(0).ToString)) Then
                                If Not IsDBNull(.GetParentRow(Relations(0).ToString)(Traspasos.AlmacenOrigenIDColumn.ColumnName)) Then
                                    oEstadoAlmacen.IDAlmacen = .GetParentRow(Relations(0).ToString)(Traspasos.AlmacenOrigenIDColumn.ColumnName)
                                    .TempStockOrigen = oEstadoAlmacen.DameStock(e.ProposedValue)
                                End If
                                If Not IsDBNull(.GetParentRow(Relations(0).ToString)(Traspasos.AlmacenDestinoIDColumn.ColumnName)) Then
                                    oEstadoAlmacen.IDAlmacen = .GetParentRow(Relations(0).ToString)(Traspasos.AlmacenDestinoIDColumn.ColumnName)
                                    .TempStockDestino = oEstadoAlmacen.DameStock(e.ProposedValue)
                                End If
                            End If
                        End With
                    End If
                Case Traspasos_Lineas.TempCodigoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, EnlaceDatos.DocumentosTraspasoDS.Traspasos_LineasRow)
                            ' A result of -1 means the text matched no article code, so it is then
                            ' tried as a barcode.
                            Dim IDArticulo As Integer = EnlaceDatos.ArticulosDS.DameIDArticulo(e.ProposedValue)

                            ' Búsqueda del código de barras
                            If IDArticulo = -1 Then
                                Dim aIDArticulos As ArrayList = EnlaceDatos.ArticulosDS.DameIDArticuloConCodigoBarras(e.ProposedValue)
                                If aIDArticulos.Count > 0 Then
                                    ' With exactly one barcode match, TempCodigo is rewritten from
                                    ' the barcode to that article's code.
                                    If aIDArticulos.Count = 1 Then  ' Hay un solo artículo con ese código de barras
                                        IDArticulo = aIDArticulos(0)
                                        .TempCodigo = EnlaceDatos.ArticulosDS.DameCodigo(IDArticulo)
                                    Else ' Más de un artículo con ese código de barras
                                        ' IDArticulo is passed ByRef, so a listener can choose
                                        ' among the matching articles by setting it; if no
                                        ' listener changes it, it stays -1 and the line is handled
                                        ' as not found.
                                        RaiseEvent onSeleccionarArticuloVariosCodigosBarras(e.ProposedValue, IDArticulo)
                                        If IDArticulo <> -1 Then .TempCodigo = EnlaceDatos.ArticulosDS.DameCodigo(IDArticulo)
                                    End If
                                End If
                            End If

                            ' Resolved: the article, description and both warehouse stocks are
                            ' set, as in the ArticuloID branch.
                            If IDArticulo <> -1 Then
                                .ArticuloID = IDArticulo
                                .TempDescripcion = EnlaceDatos.ArticulosDS.DameDescripcion(IDArticulo)

                                Dim oEstadoAlmacen As EstadoAlmacenDS = New EstadoAlmacenDS

                                If Not IsNothing(.GetParentRow(Relations(0).ToString)) Then
                                    If Not IsDBNull(.GetParentRow(Relations(0).ToString)(Traspasos.AlmacenOrigenIDColumn.ColumnName)) Then
                                        oEstadoAlmacen.IDAlmacen = .GetParentRow(Relations(0).ToString)(Traspasos.AlmacenOrigenIDColumn.ColumnName)
                                        .TempStockOrigen = oEstadoAlmacen.DameStock(IDArticulo)
                                    End If
                                    If Not IsDBNull(.GetParentRow(Relations(0).ToString)(Traspasos.AlmacenDestinoIDColumn.ColumnName)) Then
                                        oEstadoAlmacen.IDAlmacen = .GetParentRow(Relations(0).ToString)(Traspasos.AlmacenDestinoIDColumn.ColumnName)
                                        .TempStockDestino = oEstadoAlmacen.DameStock(IDArticulo)
                                    End If
                                End If
                            Else
                                ' Unresolved: a line that already had an article gets that
                                ' article's code back, so the typed text is discarded; a line with
                                ' no article has its code and description cleared.
                                If Not .IsNull(Traspasos_Lineas.ArticuloIDColumn.ColumnName) Then
                                    .TempCodigo = EnlaceDatos.ArticulosDS.DameCodigo(.ArticuloID)
                                Else
                                    .TempCodigo = String.Empty
                                    .TempDescripcion = String.Empty
                                End If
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

    ''' <summary>
    ''' Calls nest: iEventos counts the depth, and only the outermost call detaches the
    ''' ColumnChanged handlers. For example, Nuevo raises it to 1 and detaches, the TableNewRow
    ''' handler inside raises it to 2 and changes nothing, and each matching PonerEventos lowers it
    ''' again. Only ColumnChanged is detached; TableNewRow keeps firing.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _Traspasos.ColumnChanged, AddressOf _Traspasos_ColumnChanged
                RemoveHandler _TraspasosLineas.ColumnChanged, AddressOf _TraspasosLineas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Handlers come back only when the count returns to 0, so every QuitarEventos needs exactly
    ''' one matching PonerEventos, which the callers place in Finally blocks.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Traspasos.ColumnChanged, AddressOf _Traspasos_ColumnChanged
                AddHandler _TraspasosLineas.ColumnChanged, AddressOf _TraspasosLineas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function DameIDsCargados() As System.Collections.ArrayList
        Try
            ' A new DataView shows only current rows, so deleted headers are left out; with no
            ' Sort the IDs follow table order.
            Dim dvCabeceras As New DataView
            dvCabeceras.Table = Traspasos
            Dim i As Integer
            Dim aRetorno As New ArrayList
            For i = 0 To dvCabeceras.Count - 1
                aRetorno.Add(dvCabeceras(i).Item(Traspasos.IDTraspasoColumn.ColumnName))
            Next i
            Return aRetorno
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Movements go into a fresh MovimientosAlmacenDS and are saved only when generation did not
    ''' return -1; on -1 nothing is saved and -1 is returned.
    ''' </summary>
    Public Function ServirDocumento(ByVal IDTraspaso As Integer) As Integer
        Try
            Dim ds As New MovimientosAlmacenDS
            Dim totmovimientos As Integer

            totmovimientos = GeneraMovimientosAlmacen(IDTraspaso, ds)
            If totmovimientos <> -1 Then
                ds.Guardar()
            Else
                Return -1
            End If
            Return totmovimientos

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' True when every current line of the document has TempServir at least equal to Cantidad; a
    ''' document with no lines counts as complete. For example, Cantidad 10 with TempServir 6 gives
    ''' False.
    ''' </summary>
    Public Function CompruebaDocumentoCompleto(ByVal IDTraspaso As Integer) As Boolean
        Try
            Dim rows As DataRow()
            Dim i As Integer

            rows = Traspasos_Lineas.Select("TraspasoID=" & IDTraspaso, "", DataViewRowState.CurrentRows)
            For i = 0 To rows.Length - 1
                With CType(rows(i), Traspasos_LineasRow)
                    If .TempServir < .Cantidad Then
                        Return False
                    End If
                End With
            Next
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Assigns the WithEvents origin and destination EstadoAlmacenDS fields, so their
    ''' onSeleccionarMovimientosPorUsuario events reach the handlers below while movements are
    ''' generated. The header must be loaded in Traspasos for FindByIDTraspaso to find it.
    ''' </summary>
    Private Function GeneraMovimientosAlmacen(ByVal IDTraspaso As Integer, ByRef oAlmacen As MovimientosAlmacenDS) As Integer
        Try
            Dim TotalMovimientos As Integer
            Dim Movimiento As Decimal
            Dim TotMov As Integer
            Dim TotMov2 As Decimal
            Dim i As Integer
            Dim MovimientosPorUsuario As Integer
            Dim dataview As DataView
            Dim TraspasoRow As TraspasosRow

            TotMov = 0
            MovimientosPorUsuario = EnlaceDatos.Comun.DameSugerenciaMovimientos()

            TraspasoRow = Traspasos.FindByIDTraspaso(IDTraspaso)

            oEstadoAlmacenOrigen = New EnlaceDatos.EstadoAlmacenDS
            oEstadoAlmacenOrigen.IDAlmacen = TraspasoRow.AlmacenOrigenID
            oEstadoAlmacenDestino = New EnlaceDatos.EstadoAlmacenDS
            oEstadoAlmacenDestino.IDAlmacen = TraspasoRow.AlmacenDestinoID

            dataview = New DataView
            dataview.Table = Traspasos_Lineas
            dataview.RowFilter = "TraspasoID=" & IDTraspaso

            ' Lines with TempServir 0 generate nothing. Each other line makes an exit from the
            ' origin warehouse and then an entry into the destination, and each call also names
            ' the other warehouse.
            For i = 0 To dataview.Count - 1
                With CType(dataview(i).Row, DocumentosTraspasoDS.Traspasos_LineasRow)
                    If .TempServir <> 0 Then
                        Movimiento = oEstadoAlmacenOrigen.GeneraMovimientos(oAlmacen, MovimientosPorUsuario, 2, Comun.TipoDocumentoMovimiento.Traspaso, TraspasoRow.IDTraspaso, .IDTraspasoLinea, .ArticuloID, .TempServir, EstadoAlmacenDS.TipoMovimiento.SalidaMaterial, TraspasoRow.AlmacenDestinoID)
                        ' A -1 from either call stops the whole document at once; movements
                        ' already added to oAlmacen stay in it, but ServirDocumento does not save
                        ' them.
                        If Movimiento = -1 Then Return -1

                        TotMov2 = oEstadoAlmacenDestino.GeneraMovimientos(oAlmacen, MovimientosPorUsuario, 1, Comun.TipoDocumentoMovimiento.Traspaso, TraspasoRow.IDTraspaso, .IDTraspasoLinea, .ArticuloID, .TempServir, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial, TraspasoRow.AlmacenOrigenID)
                        If TotMov2 = -1 Then Return -1

                        ' The total adds both calls' results, e.g. if each call reports 1, two
                        ' lines served give 4.
                        TotalMovimientos += Movimiento
                        TotalMovimientos += TotMov2
                    End If
                End With
            Next i

            Return TotalMovimientos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Passes the origin warehouse's request up to the form with that warehouse's ID added;
    ''' movimientos is ByRef, so a listener's choice flows back to EstadoAlmacenDS.
    ''' </summary>
    Private Sub oEstadoAlmacenOrigen_onSeleccionarMovimientosPorUsuario(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles oEstadoAlmacenOrigen.onSeleccionarMovimientosPorUsuario
        Try
            RaiseEvent onMovimientoMaterial(MovimientosRealizados, movimientos, IDArticulo, Cantidad, TipoMovimiento, oEstadoAlmacenOrigen.IDAlmacen)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The same relay for the destination warehouse, so a listener can tell the two sides apart by
    ''' IDAlmacen.
    ''' </summary>
    Private Sub oEstadoAlmacenDestino_onSeleccionarMovimientosPorUsuario(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles oEstadoAlmacenDestino.onSeleccionarMovimientosPorUsuario
        Try
            RaiseEvent onMovimientoMaterial(MovimientosRealizados, movimientos, IDArticulo, Cantidad, TipoMovimiento, oEstadoAlmacenDestino.IDAlmacen)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sets the quantity to serve equal to the ordered quantity on every current line, after which
    ''' CompruebaDocumentoCompleto returns True and ServirDocumento moves the full amounts.
    ''' </summary>
    Public Sub ServirCompleto(ByVal IDTraspaso As Integer)
        Try
            Dim rows As DataRow()
            Dim i As Integer

            rows = Traspasos_Lineas.Select("TraspasoID=" & IDTraspaso, "", DataViewRowState.CurrentRows)
            For i = 0 To rows.Length - 1
                With CType(rows(i), Traspasos_LineasRow)
                    .TempServir = .Cantidad
                End With
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Set only inside GeneraMovimientosAlmacen; WithEvents is what binds their events to the two
    ''' handlers above.
    ''' </summary>
    Private WithEvents oEstadoAlmacenOrigen As EstadoAlmacenDS
    Private WithEvents oEstadoAlmacenDestino As EstadoAlmacenDS
    ''' <summary>
    ''' Raised from either warehouse handler; the last argument names the warehouse the request
    ''' concerns.
    ''' </summary>
    Public Event onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento, ByVal IDAlmacen As Integer)

    ''' <summary>
    ''' Raised when a typed barcode matches more than one article; the listener picks one by setting
    ''' IDArticulo.
    ''' </summary>
    Public Event onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer)

End Class
