' Keeps a typed table of cash-accounting movements, loads it through one table adapter whose
' select command is briefly extended with WHERE clauses, and saves it back inside a transaction.
' Each row stores a signed Importe, while TempImporte and TempEntradaSalida hold its absolute
' value and direction for editing; AñadeTempMovimientos derives that pair after a load, and the
' RowChanged handler derives Importe back after edits. Loading, adding and saving detach that
' handler with QuitarEventos and reattach it with PonerEventos, which share a nesting counter. The
' Initialized handler has to run first, because it creates the adapter and sets every maintenance
' value the interface properties return.
Partial Class MovimientosCajaContablesDS
    Implements IReglas, IMantenimiento

    ''' <summary>
    ''' Single adapter shared by every load and save; Cargar and CargarListado change its select
    ''' command and parameters and put them back in their Finally blocks.
    ''' </summary>
    Private taMovimientos As MovimientosCajaContablesDSTableAdapters.Movimientos_CajaContableTableAdapter
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

#Region " Inicializacion "
    ''' <summary>
    ''' WithEvents alias of Movimientos_CajaContable, so the Handles clauses below attach to this
    ''' table.
    ''' </summary>
    Private WithEvents _Movimientos As Movimientos_CajaContableDataTable


    Private Sub MovimientosCajaContablesDS_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Initialized

        taMovimientos = New MovimientosCajaContablesDSTableAdapters.Movimientos_CajaContableTableAdapter

        ' Must be set before any QuitarEventos or PonerEventos call, since both add or remove
        ' handlers on this field.
        Me._Movimientos = Me.Movimientos_CajaContable

        ' Column names shown in the maintenance list, in this order.
        Me._ColumnasMantenimiento = New ArrayList()
        Me._ColumnasMantenimiento.Add(Me.Movimientos_CajaContable.IDMovimientoCajaContableColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Movimientos_CajaContable.FechaColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Movimientos_CajaContable.TempBancoColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Movimientos_CajaContable.ConceptoColumn.ColumnName)
        Me._ColumnasMantenimiento.Add(Me.Movimientos_CajaContable.ImporteColumn.ColumnName)

        Me._TablaMantenimiento = Me.Movimientos_CajaContable
        Me._ColumnaOrdenacion = Me.Movimientos_CajaContable.IDMovimientoCajaContableColumn.ColumnName
        ' The maintenance list is sorted by movement ID, newest first.
        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente

        Me._ColumnaDevolver = Movimientos_CajaContable.IDMovimientoCajaContableColumn.ColumnName
        Me._CampoCabecera = Me.Movimientos_CajaContable.IDMovimientoCajaContableColumn.ColumnName

        ' Empty means no grouping column.
        Me._ColumnaAgrupacion = String.Empty

        Me.Movimientos_CajaContable.IDMovimientoCajaContableColumn.Caption = "Nº Movimiento"
        Me.Movimientos_CajaContable.TempBancoColumn.Caption = "Banco"

        ' The adapter's connection takes the shared connection string before any Fill or Update
        ' can run.
        taMovimientos.Connection.ConnectionString = Comun.CadenaConexion

    End Sub

#End Region

#Region " IMantenimiento "

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return Me._ColumnasMantenimiento
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            Me._ColumnasMantenimiento = Value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return Me._TablaMantenimiento
        End Get
        Set(ByVal Value As System.Data.DataTable)
            Me._TablaMantenimiento = Value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return Me._ColumnaOrdenacion
        End Get
        Set(ByVal Value As String)
            Me._ColumnaOrdenacion = Value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return Me._TipoOrdenacionColumna
        End Get
        Set(ByVal Value As IMantenimiento.TipoOrdenacion)
            Me._TipoOrdenacionColumna = Value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return Me._ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            Me._ColumnaDevolver = Value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return Me._ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            Me._ColumnaAgrupacion = Value
        End Set
    End Property

    ''' <summary>
    ''' Loads every movement with the unmodified select command and returns the row count; unlike
    ''' Cargar it does not fill the Temp columns.
    ''' </summary>
    Public Function CargarMantenimiento() As Integer
        'Quitar eventos del DataTable
        QuitarEventos()

        Try
            Me.Clear()

            taMovimientos.Fill(Me.Movimientos_CajaContable)

            Return Me.Movimientos_CajaContable.Count

        Catch ex As Exception
            Throw ex
        Finally
            'Poner eventos del DataTable
            PonerEventos()
        End Try

    End Function

#End Region

#Region " IReglas "

    ''' <summary>
    ''' Wraps a single ID in a list so it goes through the same filtered load as the list overload.
    ''' </summary>
    Public Function Cargar(ByVal IDMovimiento As Integer) As Integer
        Dim Codigos As ArrayList
        Try
            Codigos = New ArrayList()
            Codigos.Add(IDMovimiento)
            Cargar = Cargar(Codigos)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        ' Base query kept so it can be restored in Finally whether the load succeeds or throws.
        Dim sSql As String = taMovimientos.daMovimientosCajaContable.SelectCommand.CommandText

        'Quitar eventos del DataTable
        QuitarEventos()

        Try
            Me.Clear()

            ' An empty ID list only clears the dataset, and the method returns 0.
            If ID.Count > 0 Then

                ' The IDs are turned into text by Comun.ArrayListToString and appended to the base
                ' query as an IN list.
                taMovimientos.daMovimientosCajaContable.SelectCommand.CommandText = sSql + _
                    " WHERE IDMovimientoCajaContable IN (" & _
                    Comun.ArrayListToString(ID) & ")"

                taMovimientos.Fill(Me.Movimientos_CajaContable)

                'Añadir los movimientos temporales para poder editarlo correctamente
                Me.AñadeTempMovimientos()

                ' The Temp assignments mark every row as modified; accepting changes returns them
                ' to unchanged, so TieneCambios reports False straight after a load and Update
                ' writes nothing for them.
                Me.AcceptChanges()
            End If


            Return Me.Movimientos_CajaContable.Count

        Catch ex As Exception
            Throw ex
        Finally
            ' Restoring the base query keeps the next Fill from reusing this WHERE clause.
            taMovimientos.daMovimientosCajaContable.SelectCommand.CommandText = sSql

            'Poner eventos del DataTable
            PonerEventos()
        End Try
    End Function

    Public Function CargarListado(ByVal TieneDesde As Boolean, ByVal Desde As Object, ByVal TieneHasta As Boolean, ByVal Hasta As Object, ByVal IDBanco As Integer) As Integer
        Dim where As String
        Dim sSql As String = taMovimientos.daMovimientosCajaContable.SelectCommand.CommandText
        Dim pDesde As IDataParameter = Nothing
        Dim pHasta As IDataParameter = Nothing

        'Quitar eventos del DataTable
        QuitarEventos()

        Try
            Me.Clear()

            If TieneDesde Then
                pDesde = taMovimientos.daMovimientosCajaContable.SelectCommand.CreateParameter()
                pDesde.ParameterName = "@Desde"
                ' A Nothing bound is sent as an empty string rather than left without a value.
                pDesde.Value = If(Desde, CObj(String.Empty))
                taMovimientos.daMovimientosCajaContable.SelectCommand.Parameters.Add(pDesde)
                where &= "Fecha >= @Desde"
            End If

            If TieneHasta Then
                ' " AND " is added only when an earlier condition already exists.
                If where <> String.Empty Then where += " AND "
                pHasta = taMovimientos.daMovimientosCajaContable.SelectCommand.CreateParameter()
                pHasta.ParameterName = "@Hasta"
                pHasta.Value = If(Hasta, CObj(String.Empty))
                taMovimientos.daMovimientosCajaContable.SelectCommand.Parameters.Add(pHasta)
                where &= "Fecha <= @Hasta"
            End If

            If IDBanco <> -1 Then
                If where <> String.Empty Then where += " AND "
                where += "BancoID =" & IDBanco
            End If

            ' With no conditions the command text stays as the base query.
            If where <> String.Empty Then
                taMovimientos.daMovimientosCajaContable.SelectCommand.CommandText = sSql & " WHERE " & where
            End If

            taMovimientos.Fill(Me.Movimientos_CajaContable)

            'Añadir los movimientos temporales para poder editarlo correctamente
            Me.AñadeTempMovimientos()

            Me.AcceptChanges()

            Return Me.Movimientos_CajaContable.Count

        Catch ex As Exception
            Throw ex
        Finally
            ' Command text and both parameters are put back so the shared command is unchanged for
            ' the next load.
            taMovimientos.daMovimientosCajaContable.SelectCommand.CommandText = sSql
            If pDesde IsNot Nothing Then taMovimientos.daMovimientosCajaContable.SelectCommand.Parameters.Remove(pDesde)
            If pHasta IsNot Nothing Then taMovimientos.daMovimientosCajaContable.SelectCommand.Parameters.Remove(pHasta)

            'Poner eventos del DataTable
            PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' Splits each signed Importe into a positive TempImporte and a direction flag. For example,
    ''' Importe -25 gives TempImporte 25 and TempEntradaSalida False, and Importe 0 counts as an
    ''' entry with True.
    ''' </summary>
    Private Sub AñadeTempMovimientos()
        Try
            Dim nRow As Integer
            For nRow = 0 To Me.Movimientos_CajaContable.Count - 1
                If Me.Movimientos_CajaContable(nRow).Importe < 0 Then
                    Me.Movimientos_CajaContable(nRow).TempImporte = Me.Movimientos_CajaContable(nRow).Importe * -1
                    Me.Movimientos_CajaContable(nRow).TempEntradaSalida = False
                Else
                    Me.Movimientos_CajaContable(nRow).TempImporte = Me.Movimientos_CajaContable(nRow).Importe
                    Me.Movimientos_CajaContable(nRow).TempEntradaSalida = True
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds a row dated today, assigns the bank ID returned for "CAJA" when the lookup does not
    ''' return -1, and returns the ID the new row holds before it is saved.
    ''' </summary>
    Public Function Nuevo() As Integer
        Try
            'Quitar eventos del DataTable
            QuitarEventos()

            Dim Movimiento As MovimientosCajaContablesDS.Movimientos_CajaContableRow
            Movimiento = Me.Movimientos_CajaContable.NewMovimientos_CajaContableRow

            Movimiento.Fecha = Date.Today
            Dim nIDBanco As Integer = BancosDS.DameIDBanco("CAJA")

            If nIDBanco <> -1 Then
                Movimiento.BancoID = nIDBanco
            End If

            ' The handler is detached here, so adding the row does not recompute Importe; it keeps
            ' the defaults set by the TableNewRow handler.
            Me.Movimientos_CajaContable.AddMovimientos_CajaContableRow(Movimiento)

            Return Movimiento.IDMovimientoCajaContable

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Saves through Actualizar inside a TransaccionAGI; Complete is reached only when Actualizar
    ''' returns without throwing. Returns the number of rows Update processed.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Dim nResultado As Integer
            Using tr As TransaccionAGI = New TransaccionAGI
                nResultado = Actualizar()
                tr.Complete()
            End Using
            Return nResultado
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Writes pending inserts, updates and deletes with the handler detached, so any row changes
    ''' made during the update do not recompute Importe.
    ''' </summary>
    Public Function Actualizar() As Integer
        'Quitar eventos del DataTable
        QuitarEventos()

        Try
            Return taMovimientos.Update(Me.Movimientos_CajaContable)

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios, IMantenimiento.TieneCambios
        Try
            ' GetChanges returns Nothing when no row is added, modified or deleted.
            If Not IsNothing(Me.Movimientos_CajaContable.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " Propiedades "

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return Me._CampoCabecera
        End Get
        Set(ByVal Value As String)
            Me._CampoCabecera = Value
        End Set
    End Property

#End Region

#Region " Eventos "

    ''' <summary>
    ''' Gives each new row empty text and zero amounts, so the RowChanged handler and
    ''' AñadeTempMovimientos never read unset values.
    ''' </summary>
    Private Sub _MovimientosCajaContables_TableNewRow(ByVal sender As System.Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Movimientos.TableNewRow
        Try
            Dim Movimiento As MovimientosCajaContablesDS.Movimientos_CajaContableRow
            Movimiento = CType(e.Row, MovimientosCajaContablesDS.Movimientos_CajaContableRow)

            'Poner valores por defecto
            Movimiento.Concepto = String.Empty
            Movimiento.Importe = 0
            Movimiento.TempImporte = 0
            Movimiento.TempBanco = String.Empty
            ' A new movement defaults to an entry, so its Importe stays positive.
            Movimiento.TempEntradaSalida = True

            Movimiento = Nothing

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the signed Importe from the edited Temp columns. For example, TempImporte 40 with
    ''' TempEntradaSalida False sets Importe to -40.
    ''' </summary>
    Private Sub _MovimientosCajaContables_MovimientosRowChanged(ByVal sender As System.Object, ByVal e As MovimientosCajaContablesDS.Movimientos_CajaContableRowChangeEvent) Handles _Movimientos.Movimientos_CajaContableRowChanged
        Try
            'Cambiar el campo importe en función del tipo de movimiento
            QuitarEventos()
            If e.Row.TempEntradaSalida Then
                e.Row.Importe = e.Row.TempImporte
            Else
                e.Row.Importe = e.Row.TempImporte * -1
            End If
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Nesting depth of QuitarEventos calls not yet matched by PonerEventos; zero means the
    ''' RowChanged handler is attached.
    ''' </summary>
    Dim iEventos As Integer = 0

    Private Sub QuitarEventos()
        Try
            iEventos += 1

            ' Only the outermost call removes the handler, so nested calls do not try to remove it
            ' again.
            If iEventos = 1 Then
                RemoveHandler _Movimientos.Movimientos_CajaContableRowChanged, AddressOf _MovimientosCajaContables_MovimientosRowChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub PonerEventos()
        Try
            iEventos -= 1

            ' The handler is reattached only when the last pending QuitarEventos has been matched,
            ' so each QuitarEventos needs exactly one PonerEventos, which is why the callers place
            ' it in Finally.
            If iEventos = 0 Then
                AddHandler _Movimientos.Movimientos_CajaContableRowChanged, AddressOf _MovimientosCajaContables_MovimientosRowChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region


End Class
