' Keeps load sheets (Hojas_Carga) and their lines (Hojas_Carga_Lineas) in a typed dataset. It
' loads them by ID through table adapters whose select text is extended for one call, builds lines
' from pending order lines, and writes changes back inside a transaction. The warehouse movements
' of every loaded line live in one shared MovimientosAlmacenDS. A line's TempBalance is its
' CantidadPrevista plus the sum of its movements, floored at zero, and a sheet's TempPendiente is
' true while any of its lines has a non-zero balance. Removing lines or sheets first books
' movements through EstadoAlmacenDS, and AlbaranarHojaCarga turns the sheet's lines into
' AlbaranesVentaDS documents grouped by client and moves the line movements onto them.
' QuitarEventos and PonerEventos form a nesting pair that switches the line-table handlers off
' during bulk work.
Imports EnlaceDatos.HojasCargaDSTableAdapters
Imports System.Transactions

Partial Public Class HojasCargaDS
    Implements IMantenimiento, IReglas


    ''' <summary>
    ''' Both adapters are created during initialization with Comun.CadenaConexion as their
    ''' connection string. Cargar and CargarListado append a WHERE clause to their select text for
    ''' one call and restore it afterwards.
    ''' </summary>
    Private taHojasCarga As Hojas_CargaTableAdapter
    Private taHojasCargaLineas As Hojas_Carga_LineasTableAdapter

#Region " Declaraciones Mantenimiento "
    ''' <summary>
    ''' Settings that the maintenance screen reads through IMantenimiento. They are filled once
    ''' during initialization: which columns are shown, sorting by Fecha descending, returning
    ''' IDHojaCarga, and no grouping column.
    ''' </summary>
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

#End Region

    ''' <summary>
    ''' WithEvents aliases of the typed tables, assigned during initialization. The Handles clauses
    ''' below bind through them, and QuitarEventos/PonerEventos detach and reattach two of those
    ''' handlers on the lines alias.
    ''' </summary>
    Private WithEvents _HojasCarga As Hojas_CargaDataTable
    Private WithEvents _HojasCargaLineas As Hojas_Carga_LineasDataTable
    ''' <summary>
    ''' Nesting depth of QuitarEventos calls. At 0 the ColumnChanged and RowChanged handlers of the
    ''' lines table are attached; above 0 they are detached.
    ''' </summary>
    Private iEventos As Integer = 0

    ''' <summary>
    ''' Raised by AlbaranarHojaCarga instead of throwing, so the caller decides what to show. The
    ''' pending-material event passes a ByRef flag that a handler must set to True for the process
    ''' to continue.
    ''' </summary>
    Public Event onErrorHojaCargaAlbaranada()
    Public Event onErrorHojaCargaConMaterialPendiente(ByRef Confirmacion As Boolean)
    Public Event onErrorAlbaranadoSinLineas()
    ''' <summary>
    ''' Re-raises EstadoAlmacenDS's request to choose movements. The movimientos list is ByRef, so
    ''' whatever the subscriber puts into it flows back to the movement generator.
    ''' </summary>
    Public Event onMovimientoMaterial(ByVal MovimientosRealizados As MovimientosAlmacenDS, ByRef movimientos As ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento)

#Region " Declaraciones Acceso a datos "
    ''' <summary>
    ''' Movements of all loaded sheets. The balance, removal and albaranar methods read it through
    ''' the MovimientosAlmacenDS property, so a caller must set it, or load through
    ''' Cargar/CargarListado (which create it if missing), before using them.
    ''' </summary>
    Private _MovimientosAlmacenDS As MovimientosAlmacenDS
    Private WithEvents oEstadoAlmacen As EstadoAlmacenDS

#End Region

    ''' <summary>
    ''' Runs when the dataset raises Initialized. It wires the adapters, the WithEvents aliases, the
    ''' maintenance settings, column captions and default values before any loading happens.
    ''' </summary>
    Private Sub HojasCargaDS_Initialized(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Initialized
        taHojasCarga = New Hojas_CargaTableAdapter
        taHojasCargaLineas = New Hojas_Carga_LineasTableAdapter

        ' Assigning the WithEvents fields is what attaches the Handles methods to the typed
        ' tables, so every table handler depends on these two lines.
        _HojasCarga = Hojas_Carga
        _HojasCargaLineas = Hojas_Carga_Lineas
        oEstadoAlmacen = New EstadoAlmacenDS

        _ColumnasMantenimiento = New ArrayList
        _ColumnasMantenimiento.Add(Hojas_Carga.IDHojaCargaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Hojas_Carga.FechaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Hojas_Carga.AlbaranadaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Hojas_Carga.TempPendienteColumn.ColumnName)
        _TablaMantenimiento = Hojas_Carga
        _ColumnaOrdenacion = Hojas_Carga.FechaColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Hojas_Carga.IDHojaCargaColumn.ColumnName
        _CampoCabecera = Hojas_Carga.IDHojaCargaColumn.ColumnName
        _ColumnaAgrupacion = String.Empty

        Hojas_Carga.IDHojaCargaColumn.Caption = "Nº Hoja Carga"
        Hojas_Carga.TempPendienteColumn.Caption = "Mat. Pendiente"

        ' Cambiar las cadenas de conexión
        taHojasCarga.Connection.ConnectionString = Comun.CadenaConexion
        taHojasCargaLineas.Connection.ConnectionString = Comun.CadenaConexion

        ' New rows start with no pending material and a zero balance. These are the values
        ' HojaCargaPendiente and the balance calculation treat as "nothing outstanding".
        Hojas_Carga.TempPendienteColumn.DefaultValue = False
        Hojas_Carga_Lineas.TempBalanceColumn.DefaultValue = 0
    End Sub
    ''' <summary>
    ''' Lets a caller supply the movements dataset that the balances and removals work on, for
    ''' example one shared with other documents.
    ''' </summary>
    Public Property MovimientosAlmacenDS() As MovimientosAlmacenDS
        Get
            Return _MovimientosAlmacenDS
        End Get
        Set(ByVal Value As MovimientosAlmacenDS)
            _MovimientosAlmacenDS = Value
        End Set
    End Property
#Region " Declaraciones Mantenimiento "

    Public Sub ActualizarMantenimiento() Implements EnlaceDatos.IMantenimiento.ActualizarMantenimiento


    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements EnlaceDatos.IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            _ColumnasMantenimiento = Value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements EnlaceDatos.IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal Value As System.Data.DataTable)
            _TablaMantenimiento = Value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements EnlaceDatos.IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal Value As String)
            _ColumnaOrdenacion = Value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As EnlaceDatos.IMantenimiento.TipoOrdenacion Implements EnlaceDatos.IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal Value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = Value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements EnlaceDatos.IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            _ColumnaDevolver = Value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements EnlaceDatos.IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            _ColumnaAgrupacion = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Convenience overload that wraps a single sheet ID in a list and defers to the list version
    ''' of Cargar.
    ''' </summary>
    Public Function Cargar(ByVal IDHojaCarga As Integer) As Integer
        Try
            Dim IDs As New ArrayList

            IDs.Add(IDHojaCarga)
            Return Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Passes every element through CInt before joining, so the IN list holds only integers. For
    ''' example, 7.0 or "7" becomes 7, and an element that cannot convert throws before any query
    ''' runs.
    ''' </summary>
    Private Shared Function ListaIDsSQL(ByVal IDs As ArrayList) As String
        Dim Valores As New ArrayList
        For Each Valor As Object In IDs
            Valores.Add(CInt(Valor))
        Next
        Return Comun.ArrayListToString(Valores)
    End Function

    ''' <summary>
    ''' Replaces the dataset's contents with the given sheets, their lines and their movements, then
    ''' computes the Temp columns. It returns headers plus lines; for example, 2 sheets with 3 lines
    ''' each give 8. An empty list just clears the dataset and returns 0.
    ''' </summary>
    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements EnlaceDatos.IReglas.Cargar
        ' The base select texts are kept so the Finally block can restore them. Without this, each
        ' call would keep appending WHERE clauses to the previous ones.
        Dim SelectComandTextHojasCarga As String = taHojasCarga.daHojasCarga.SelectCommand.CommandText
        Dim SelectComandTextHojasCargaLineas As String = taHojasCargaLineas.daHojasCargaLineas.SelectCommand.CommandText

        Try
            ' Handlers go off before Clear and Fill so that loading rows does not recompute
            ' balances and header flags row by row. The calculations are done once, in bulk,
            ' below.
            QuitarEventos()
            ' Clear discards everything loaded before, including unsaved changes.
            Clear()

            If ID.Count > 0 Then
                If IsNothing(_MovimientosAlmacenDS) Then
                    _MovimientosAlmacenDS = New MovimientosAlmacenDS
                End If

                ' The header query filters on IDHojaCarga and the line query on HojaCargaID with
                ' the same list, so each line loaded belongs to a loaded sheet.
                taHojasCarga.daHojasCarga.SelectCommand.CommandText = SelectComandTextHojasCarga & " WHERE IDHojaCarga IN (" & ListaIDsSQL(ID) & ")"
                taHojasCargaLineas.daHojasCargaLineas.SelectCommand.CommandText = SelectComandTextHojasCargaLineas & " WHERE HojaCargaID IN (" & ListaIDsSQL(ID) & ")"

                taHojasCarga.Fill(Hojas_Carga)
                taHojasCargaLineas.Fill(Hojas_Carga_Lineas)

                ' Movements are loaded with the same ID list and the same literal 9 that the
                ' removal methods pass to GeneraMovimientos.
                _MovimientosAlmacenDS.CargarDocumento(9, ID)

                ' Lines are computed first because AñadeTempHojasCarga derives each header's
                ' TempPendiente from the lines' TempBalance values.
                AñadeTempHojasCargaLineas()
                AñadeTempHojasCarga()
                ' Accepting here keeps the computed Temp values from counting as pending changes,
                ' so TieneCambios stays false right after a load.
                AcceptChanges()
            End If

            Cargar = Hojas_Carga.Count + Hojas_Carga_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs even when a fill throws, so the event counter returns to its previous level and
            ' the adapters get their original select text back.
            PonerEventos()
            taHojasCarga.daHojasCarga.SelectCommand.CommandText = SelectComandTextHojasCarga
            taHojasCargaLineas.daHojasCargaLineas.SelectCommand.CommandText = SelectComandTextHojasCargaLineas
        End Try
    End Function
    ''' <summary>
    ''' Loads every sheet header with the unmodified base query, and no lines or movements, for the
    ''' maintenance list. TempPendiente is not recomputed here.
    ''' </summary>
    Public Function CargarMantenimiento() As Integer
        Try
            QuitarEventos()
            Clear()

            taHojasCarga.Fill(Hojas_Carga)

            Return Hojas_Carga.Count

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds a sheet dated today and one line per order line ID. It returns the IDHojaCarga value
    ''' the new row holds once it has been added to the table.
    ''' </summary>
    Public Function Nuevo(ByVal IDPedidosLineas As ArrayList) As Integer
        Try
            QuitarEventos()
            ' NewHojas_CargaRow raises TableNewRow, whose handler sets TempPendiente and
            ' Albaranada to False before Fecha is assigned.
            Dim Fila As Hojas_CargaRow = Hojas_Carga.NewHojas_CargaRow
            Dim i As Integer

            Fila.Fecha = Date.Today
            Hojas_Carga.AddHojas_CargaRow(Fila)

            If IDPedidosLineas.Count > 0 Then
                For i = 0 To IDPedidosLineas.Count - 1
                    ' Each element is an Object, so the overload is chosen at run time; an Integer
                    ' element goes to the NuevaLinea overload that adds one line.
                    NuevaLinea(Fila.IDHojaCarga, IDPedidosLineas(i))
                Next
            End If

            Return Fila.IDHojaCarga

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Adds one line per element of the list to the given sheet, by calling the single-line
    ''' overload.
    ''' </summary>
    Public Sub NuevaLinea(ByVal IDHojaCarga As Integer, ByVal IDPedidosLineas As ArrayList)
        Try
            Dim i As Integer
            If IDPedidosLineas.Count > 0 Then
                For i = 0 To IDPedidosLineas.Count - 1
                    NuevaLinea(IDHojaCarga, IDPedidosLineas(i))
                Next
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Creates a line for one order line and fills its display columns (article, family, stock,
    ''' order, client) through lookups in other datasets. It returns the new line's
    ''' IDHojaCargaLinea.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDHojaCarga As Integer, ByVal IDPedidoLinea As Integer) As Integer
        Try

            ' TableNewRow fires inside NewHojas_Carga_LineasRow and sets empty strings and zero
            ' quantities; the assignments below then overwrite them.
            Dim Fila As Hojas_Carga_LineasRow = Hojas_Carga_Lineas.NewHojas_Carga_LineasRow
            Dim PedidoID As Integer

            Fila.HojaCargaID = IDHojaCarga
            Fila.PedidoLineaID = IDPedidoLinea

            ' The lookups chain from the order line to its article, from the article to its
            ' subfamily, and from the subfamily to its family, so each one depends on the result
            ' before it.
            Fila.TempIDArticulo = PedidosDS.DameArticuloID(IDPedidoLinea)
            Fila.TempSubFamiliaID = ArticulosDS.DameSubFamiliaID(Fila.TempIDArticulo)
            Fila.TempSubFamilia = FamiliasDS.DameDescripcionSubFamilia(Fila.TempSubFamiliaID)
            Fila.TempFamiliaID = FamiliasDS.DameFamiliaID(Fila.TempSubFamiliaID)
            Fila.TempFamilia = FamiliasDS.DameDescripcionFamilia(Fila.TempFamiliaID)
            Fila.TempCodigo = ArticulosDS.DameCodigo(Fila.TempIDArticulo)
            Fila.TempDescripcion = ArticulosDS.DameDescripcion(Fila.TempIDArticulo)

            ' Las líneas de pedidos que se cargan son las líneas pendientes pues las servidas se filtran en la consulta.
            ' Éste es el criterio requerido por el cliente
            Fila.CantidadPrevista = PedidosDS.DameCantidad(IDPedidoLinea) - PedidosDS.DameCantidadServida(IDPedidoLinea)
            ' The new line starts with its whole pending quantity as balance. For example, 10
            ' ordered and 4 served gives CantidadPrevista 6 and TempBalance 6, since the line has
            ' no movements yet.
            Fila.TempBalance = Fila.CantidadPrevista
            ' Stock is read through a new EstadoAlmacenDS instance, not the WithEvents field.
            Dim Dt As New EstadoAlmacenDS
            Fila.TempStock = Dt.DameStock(Fila.TempIDArticulo)
            PedidoID = PedidosDS.DamePedidoID(IDPedidoLinea)
            ' When DamePedidoID returns -1, the order code, client and trade name keep the values
            ' set by TableNewRow.
            If PedidoID <> -1 Then
                Fila.TempCodigoPedido = PedidosDS.DameCodigo(PedidoID)
                Fila.TempIDCliente = PedidosDS.DameClienteID(PedidoID)
                Fila.TempNombreComercial = PedidosDS.DameNombreComercial(PedidoID)
            End If

            ' Adding the row raises RowChanged, which refreshes the header's TempPendiente when
            ' the handlers are attached. Inside Nuevo they are off, because Nuevo holds
            ' QuitarEventos.
            Hojas_Carga_Lineas.AddHojas_Carga_LineasRow(Fila)
            Return Fila.IDHojaCargaLinea
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Removes one line. If the line has movements, it first books an EntradaMaterial movement for
    ''' its CantidadPrevista. It then saves and recomputes the Temp columns. The line must be loaded
    ''' and MovimientosAlmacenDS must be set.
    ''' </summary>
    Public Sub EliminarLinea(ByVal IDHojaCargaLinea As Integer)
        Try
            Dim IDHojaCarga As Integer
            Dim Linea As Hojas_Carga_LineasRow = Hojas_Carga_Lineas.FindByIDHojaCargaLinea(IDHojaCargaLinea)

            If Me.MovimientosAlmacenDS.DameSumaCantidad(IDHojaCargaLinea) <> 0 Then
                IDHojaCarga = CType(Linea.GetParentRow(relationFK_Hojas_Carga_Lineas_Hojas_Carga), Hojas_CargaRow).IDHojaCarga
                ' A return of -1 from GeneraMovimientos stops the removal. The line is not deleted
                ' and nothing is saved.
                If oEstadoAlmacen.GeneraMovimientos(Me.MovimientosAlmacenDS, Comun.DameSugerenciaMovimientos, 1, 9, IDHojaCarga, Linea.IDHojaCargaLinea, Linea.TempIDArticulo, Linea.CantidadPrevista, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial) = -1 Then
                    ' RejectChanges undoes every pending change in the movements dataset, not only
                    ' those made by this call.
                    Me.MovimientosAlmacenDS.RejectChanges()
                    Exit Sub
                End If
            End If
            ' The deletion and the new movements are written together by Guardar, inside one
            ' transaction.
            Linea.Delete()
            Guardar()
            AñadeTempHojasCargaLineas()
            AñadeTempHojasCarga()
            ' After the save, the recomputed Temp values are accepted, so they do not show as
            ' pending changes.
            AcceptChanges()

            Linea = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Removes a whole sheet. For each of its lines with movements, it books an EntradaMaterial
    ''' movement, then deletes the header, saves and recomputes. A -1 from GeneraMovimientos on any
    ''' line aborts the whole removal before the header is deleted.
    ''' </summary>
    Public Sub Eliminar(ByVal IDHojaCarga As Integer)
        Try
            Dim V As New DataView

            ' The DataView with RowFilter limits the loop to the lines whose HojaCargaID is this
            ' sheet.
            V.Table = Hojas_Carga_Lineas
            V.RowFilter = "HojaCargaID=" & IDHojaCarga
            Dim i As Integer
            For i = 0 To V.Count - 1
                Dim FilaLinea As Hojas_Carga_LineasRow = CType(V.Item(i).Row, Hojas_Carga_LineasRow)

                If Me.MovimientosAlmacenDS.DameSumaCantidad(FilaLinea.IDHojaCargaLinea) <> 0 Then
                    If oEstadoAlmacen.GeneraMovimientos(Me.MovimientosAlmacenDS, Comun.DameSugerenciaMovimientos, 1, 9, IDHojaCarga, FilaLinea.IDHojaCargaLinea, FilaLinea.TempIDArticulo, FilaLinea.CantidadPrevista, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial) = -1 Then
                        ' Rejecting here also drops the movements already generated for earlier
                        ' lines in this loop, since they are still pending in the same dataset.
                        Me.MovimientosAlmacenDS.RejectChanges()
                        Exit Sub
                    End If
                End If

                FilaLinea = Nothing
            Next

            Hojas_Carga.FindByIDHojaCarga(IDHojaCarga).Delete()
            Guardar()
            AñadeTempHojasCargaLineas()
            AñadeTempHojasCarga()
            AcceptChanges()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Books a SalidaMaterial movement for the line's whole remaining TempBalance, then saves and
    ''' recomputes line balances. A zero balance does nothing.
    ''' </summary>
    Public Sub DesubicarMaterial(ByVal IDHojaCargaLinea As Integer)
        Try
            Dim IDHojaCarga As Integer
            Dim Linea As Hojas_Carga_LineasRow = Hojas_Carga_Lineas.FindByIDHojaCargaLinea(IDHojaCargaLinea)

            If Linea.TempBalance > 0 Then
                IDHojaCarga = CType(Linea.GetParentRow(relationFK_Hojas_Carga_Lineas_Hojas_Carga), Hojas_CargaRow).IDHojaCarga
                ' The quantity is TempBalance rather than CantidadPrevista; for example, with
                ' CantidadPrevista 6 and existing movements of -2, the balance is 4 and 4 units
                ' are moved.
                oEstadoAlmacen.GeneraMovimientos(Me.MovimientosAlmacenDS, Comun.DameSugerenciaMovimientos, 2, 9, IDHojaCarga, Linea.IDHojaCargaLinea, Linea.TempIDArticulo, Linea.TempBalance, EstadoAlmacenDS.TipoMovimiento.SalidaMaterial)

                Guardar()
                AñadeTempHojasCargaLineas()
            End If

            Linea = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Writes sheets, lines and movements in one transaction scope, and returns Actualizar's row
    ''' count.
    ''' </summary>
    Public Function Guardar() As Integer Implements EnlaceDatos.IReglas.Guardar
        Try
            Using oTransaction As New TransaccionVALLELOR
                Guardar = Actualizar()
                ' Complete is reached only if Actualizar did not throw. Otherwise the scope is
                ' disposed without being completed.
                oTransaction.Complete()
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Sends pending changes to the database in a fixed order, then saves the movements. It returns
    ''' the sum of the six adapter Update results. It opens no transaction of its own, so callers
    ''' wrap it; Guardar and AlbaranarHojaCarga both do.
    ''' </summary>
    Public Function Actualizar() As Integer
        QuitarEventos()
        Try

            Actualizar = 0

            ' Deleted lines are sent before deleted headers, and, further down, added headers
            ' before added lines. This way a line is never written without its sheet, nor a sheet
            ' removed while its lines still exist.
            Actualizar = Actualizar + taHojasCargaLineas.Update(Hojas_Carga_Lineas.Select("", "", DataViewRowState.Deleted))
            Actualizar = Actualizar + taHojasCarga.Update(Hojas_Carga.Select("", "", DataViewRowState.Deleted))
            Actualizar = Actualizar + taHojasCargaLineas.Update(Hojas_Carga_Lineas.Select("", "", DataViewRowState.ModifiedCurrent))
            Actualizar = Actualizar + taHojasCarga.Update(Hojas_Carga.Select("", "", DataViewRowState.ModifiedCurrent))
            Actualizar = Actualizar + taHojasCarga.Update(Hojas_Carga.Select("", "", DataViewRowState.Added))
            Actualizar = Actualizar + taHojasCargaLineas.Update(Hojas_Carga_Lineas.Select("", "", DataViewRowState.Added))

            ' Movements go last, in the same transaction as the sheet rows when called through
            ' Guardar or AlbaranarHojaCarga.
            Me.MovimientosAlmacenDS.Actualizar()
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Same load as Cargar, but the lines come ordered by family, subfamily and article code for
    ''' printing.
    ''' </summary>
    Public Function CargarListado(ByVal IDs As ArrayList) As Integer
        Dim SelectComandTextHojasCarga As String = taHojasCarga.daHojasCarga.SelectCommand.CommandText
        Dim SelectComandTextHojasCargaLineas As String = taHojasCargaLineas.daHojasCargaLineas.SelectCommand.CommandText

        Try
            QuitarEventos()
            Clear()

            If IDs.Count > 0 Then
                If IsNothing(_MovimientosAlmacenDS) Then
                    _MovimientosAlmacenDS = New MovimientosAlmacenDS
                End If

                taHojasCarga.daHojasCarga.SelectCommand.CommandText = SelectComandTextHojasCarga & " WHERE IDHojaCarga IN (" & ListaIDsSQL(IDs) & ")"
                ' The ORDER BY clause is appended after the WHERE clause and removed again with
                ' the rest of the text in Finally.
                taHojasCargaLineas.daHojasCargaLineas.SelectCommand.CommandText = SelectComandTextHojasCargaLineas & " WHERE HojaCargaID IN (" & ListaIDsSQL(IDs) & ") ORDER BY TempFamilia, TempSubFamilia, TempCodigo"

                taHojasCarga.Fill(Hojas_Carga)
                taHojasCargaLineas.Fill(Hojas_Carga_Lineas)

                _MovimientosAlmacenDS.CargarDocumento(9, IDs)

                AñadeTempHojasCargaLineas()
                AñadeTempHojasCarga()
                AcceptChanges()
            End If

            CargarListado = Hojas_Carga.Count + Hojas_Carga_Lineas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taHojasCarga.daHojasCarga.SelectCommand.CommandText = SelectComandTextHojasCarga
            taHojasCargaLineas.daHojasCargaLineas.SelectCommand.CommandText = SelectComandTextHojasCargaLineas
        End Try

    End Function
    ''' <summary>
    ''' GetChanges returns Nothing when a table has no added, modified or deleted rows, so the
    ''' result is true if either table has any pending change.
    ''' </summary>
    Public Function TieneCambios() As Boolean
        Try
            If Not IsNothing(Hojas_Carga.GetChanges) = True Or Not IsNothing(Hojas_Carga_Lineas.GetChanges) = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' IReglas and IMantenimiento each declare TieneCambios, and both implementations route to the
    ''' same public method.
    ''' </summary>
    Private Function ReglasIReglas_TieneCambios() As Boolean Implements EnlaceDatos.IReglas.TieneCambios
        Return Me.TieneCambios
    End Function

    Private Function ReglasIMantenimiento_TieneCambios() As Boolean Implements EnlaceDatos.IMantenimiento.TieneCambios
        Return Me.TieneCambios
    End Function

    Property CampoCabecera() As String Implements EnlaceDatos.IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property


    ''' <summary>
    ''' Runs inside NewHojas_CargaRow, before the caller sets any field, so every new header starts
    ''' not albaranada and not pending. Events are off while it writes, so these assignments do not
    ''' trigger the line handlers.
    ''' </summary>
    Private Sub _HojasCarga_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _HojasCarga.TableNewRow
        QuitarEventos()
        Try
            Dim Fila As Hojas_CargaRow = CType(e.Row, Hojas_CargaRow)
            Fila.TempPendiente = False
            Fila.Albaranada = False
            Fila = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
    ''' <summary>
    ''' Runs inside NewHojas_Carga_LineasRow and gives each new line zero quantities and empty
    ''' display strings. Callers such as NuevaLinea overwrite them afterwards.
    ''' </summary>
    Private Sub _HojasCargaLineas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _HojasCargaLineas.TableNewRow
        QuitarEventos()
        Try
            Dim Fila As Hojas_Carga_LineasRow = CType(e.Row, Hojas_Carga_LineasRow)
            Fila.CantidadPrevista = 0
            Fila.TempBalance = 0

            Fila.TempCodigo = String.Empty
            Fila.TempCodigoPedido = String.Empty
            Fila.TempDescripcion = String.Empty
            ' Copies the key value the row has at creation into TempIDHojaCargaLinea.
            Fila.TempIDHojaCargaLinea = Fila.IDHojaCargaLinea
            Fila.TempNombreComercial = String.Empty
            Fila.TempSubFamilia = String.Empty
            Fila.TempFamilia = String.Empty
            Fila = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
    ''' <summary>
    ''' Recomputes TempBalance when CantidadPrevista changes. It uses the same formula as
    ''' AñadeTempHojasCargaLineas but without the check for an already delivered line. Events are
    ''' off while it writes, so setting TempBalance does not re-enter this handler.
    ''' </summary>
    Private Sub _HojasCargaLineas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _HojasCargaLineas.ColumnChanged
        QuitarEventos()
        Try
            Select Case e.Column.ColumnName
                Case Hojas_Carga_Lineas.CantidadPrevistaColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim Fila As Hojas_Carga_LineasRow = CType(e.Row, Hojas_Carga_LineasRow)
                        ' For example, CantidadPrevista 8 with a movement sum of -3 gives a
                        ' balance of 5; with a sum of -10 the result, -2, is stored as 0.
                        Dim Cantidad As Decimal = Fila.CantidadPrevista + Me.MovimientosAlmacenDS.DameSumaCantidad(Fila.IDHojaCargaLinea)
                        If Cantidad > 0 Then
                            Fila.TempBalance = Cantidad
                        Else
                            Fila.TempBalance = 0
                        End If

                        Fila = Nothing
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
    ''' <summary>
    ''' Whenever a line changes, its sheet's TempPendiente is recomputed from all of that sheet's
    ''' lines.
    ''' </summary>
    Private Sub _HojasCargaLineas_Hojas_Carga_LineasRowChanged(ByVal sender As Object, ByVal e As Hojas_Carga_LineasRowChangeEvent) Handles _HojasCargaLineas.Hojas_Carga_LineasRowChanged
        Try
            QuitarEventos()
            ' A line with no parent sheet in the dataset is ignored.
            If Not IsNothing(e.Row.GetParentRow(relationFK_Hojas_Carga_Lineas_Hojas_Carga)) Then
                Dim FilaCabecera As Hojas_CargaRow = CType(e.Row.GetParentRow(relationFK_Hojas_Carga_Lineas_Hojas_Carga), Hojas_CargaRow)

                FilaCabecera.TempPendiente = HojaCargaPendiente(FilaCabecera.IDHojaCarga)
                FilaCabecera = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
    ''' <summary>
    ''' This handler is not among those detached by QuitarEventos, so it runs on every line
    ''' deletion. It fires before the row is marked deleted. EliminarLinea and Eliminar recompute
    ''' every header with AñadeTempHojasCarga after saving anyway.
    ''' </summary>
    Private Sub _HojasCargaLineas_Hojas_Carga_LineasRowDeleting(ByVal sender As Object, ByVal e As Hojas_Carga_LineasRowChangeEvent) Handles _HojasCargaLineas.Hojas_Carga_LineasRowDeleting
        Try
            If Not IsNothing(e.Row.GetParentRow(relationFK_Hojas_Carga_Lineas_Hojas_Carga)) Then
                Dim FilaCabecera As Hojas_CargaRow = CType(e.Row.GetParentRow(relationFK_Hojas_Carga_Lineas_Hojas_Carga), Hojas_CargaRow)

                FilaCabecera.TempPendiente = HojaCargaPendiente(FilaCabecera.IDHojaCarga)
                FilaCabecera = Nothing
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only the first call detaches the handlers, and only the matching last PonerEventos
    ''' reattaches them. For example, Nuevo raises the count to 1, and adding a line raises
    ''' TableNewRow, whose handler goes to 2 and back to 1; the handlers stay off until Nuevo's
    ''' Finally returns the count to 0. Every call must be paired with PonerEventos, usually in a
    ''' Finally block.
    ''' </summary>
    Public Sub QuitarEventos()
        Try
            iEventos = iEventos + 1
            If iEventos = 1 Then
                RemoveHandler _HojasCargaLineas.ColumnChanged, AddressOf _HojasCargaLineas_ColumnChanged
                RemoveHandler _HojasCargaLineas.Hojas_Carga_LineasRowChanged, AddressOf _HojasCargaLineas_Hojas_Carga_LineasRowChanged
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Reattaches the two line-table handlers only when the count falls back to 0.
    ''' </summary>
    Public Sub PonerEventos()
        Try
            iEventos = iEventos - 1
            If iEventos = 0 Then
                AddHandler _HojasCargaLineas.ColumnChanged, AddressOf _HojasCargaLineas_ColumnChanged
                AddHandler _HojasCargaLineas.Hojas_Carga_LineasRowChanged, AddressOf _HojasCargaLineas_Hojas_Carga_LineasRowChanged
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Returns the IDHojaCarga of each header visible in a default DataView, which leaves out rows
    ''' marked deleted.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Try
            Dim Vista As New DataView
            Dim i As Integer

            Vista.Table = Hojas_Carga

            Dim IDs As New ArrayList

            For i = 0 To Vista.Count - 1
                IDs.Add(Vista.Item(i).Item(Hojas_Carga.IDHojaCargaColumn.ColumnName))
            Next

            Return IDs
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' For each line, sets TempBalance from CantidadPrevista plus its movements, floored at zero,
    ''' and refreshes TempStock from EstadoAlmacenDS.
    ''' </summary>
    Private Sub AñadeTempHojasCargaLineas()
        Try
            Dim i As Integer
            Dim oEstadoAlmacen As New EstadoAlmacenDS
            Dim Cantidad As Decimal

            For i = 0 To Hojas_Carga_Lineas.Count - 1
                ' A line that already has an AlbaranVentaLineaID has been delivered, so its
                ' balance is 0 regardless of its movements.
                If Hojas_Carga_Lineas.Item(i).IsAlbaranVentaLineaIDNull Then
                    ' For example, CantidadPrevista 10 and movements summing -4 give a balance of
                    ' 6; a sum of -12 gives -2, which is stored as 0.
                    Cantidad = Hojas_Carga_Lineas.Item(i).CantidadPrevista + Me.MovimientosAlmacenDS.DameSumaCantidad(Hojas_Carga_Lineas.Item(i).IDHojaCargaLinea)

                    If Cantidad > 0 Then
                        Hojas_Carga_Lineas.Item(i).TempBalance = Cantidad
                    Else
                        Hojas_Carga_Lineas.Item(i).TempBalance = 0
                    End If

                Else
                    Hojas_Carga_Lineas.Item(i).TempBalance = 0
                End If

                Hojas_Carga_Lineas.Item(i).TempStock = oEstadoAlmacen.DameStock(Hojas_Carga_Lineas.Item(i).TempIDArticulo)
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Sets TempPendiente on each sheet from its lines' current balances, so it must run after
    ''' AñadeTempHojasCargaLineas.
    ''' </summary>
    Private Sub AñadeTempHojasCarga()
        Try
            Dim i As Integer

            For i = 0 To Hojas_Carga.Count - 1
                Hojas_Carga.Item(i).TempPendiente = HojaCargaPendiente(Hojas_Carga.Item(i).IDHojaCarga)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub oEstadoAlmacen_onSeleccionarMovimientosPorUsuario(ByVal MovimientosRealizados As MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento) Handles oEstadoAlmacen.onSeleccionarMovimientosPorUsuario
        Try
            ' The event carries this dataset's own movements rather than the instance
            ' EstadoAlmacenDS passed in. Any change the handler makes to movimientos reaches the
            ' generator, because the list is ByRef on both events.
            RaiseEvent onMovimientoMaterial(_MovimientosAlmacenDS, movimientos, IDArticulo, Cantidad, TipoMovimiento)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Creates albaranes from the lines of a loaded sheet, one per consecutive run of lines with
    ''' the same client, and moves the lines' movements onto them. It then marks the sheet
    ''' Albaranada and saves, all in one transaction. It returns False without changes if the sheet
    ''' is already albaranada, has no lines, or is pending and the event handler does not confirm.
    ''' </summary>
    Public Function AlbaranarHojaCarga(ByVal IDHojaCarga As Integer) As Boolean
        Try
            ' The sheet must already be loaded in Hojas_Carga.
            Dim FilaHojaCarga As Hojas_CargaRow = Hojas_Carga.FindByIDHojaCarga(IDHojaCarga)


            If FilaHojaCarga.Albaranada Then
                RaiseEvent onErrorHojaCargaAlbaranada()
                Return False
            End If

            If FilaHojaCarga.TempPendiente Then
                Dim Confirmacion As Boolean
                ' Confirmacion starts as False, so when no handler is attached, or a handler
                ' leaves it unchanged, the process stops here.
                RaiseEvent onErrorHojaCargaConMaterialPendiente(Confirmacion)
                If Not Confirmacion Then
                    Return False
                End If
            End If

            Dim V As New DataView
            V.Table = Hojas_Carga_Lineas
            V.RowFilter = "HojaCargaID=" & IDHojaCarga
            ' Sorting by client makes all lines of one client contiguous, which the grouping loop
            ' below relies on.
            V.Sort = "TempIDCliente"
            If V.Count > 0 Then
                Dim ClienteID As Integer
                Dim oAlbaran As New AlbaranesVentaDS
                Dim IDLineas As New ArrayList
                Dim Indice As Integer

                ' The first group starts with the client of the first sorted line.
                ClienteID = V.Item(0).Item(Hojas_Carga_Lineas.TempIDClienteColumn.ColumnName)

                For Indice = 0 To V.Count - 1
                    ' Only lines with a non-zero movement sum go into an albaran; the rest are
                    ' skipped.
                    If Me.MovimientosAlmacenDS.DameSumaCantidad(V.Item(Indice).Item(Hojas_Carga_Lineas.IDHojaCargaLineaColumn.ColumnName)) <> 0 Then
                        ' When the client changes, the lines collected so far become one albaran
                        ' and a new group starts. For example, moved lines for clients 4, 4 and 9
                        ' give Nuevo(4, two lines) and then Nuevo(9, one line).
                        If V.Item(Indice).Item(Hojas_Carga_Lineas.TempIDClienteColumn.ColumnName) <> ClienteID Then
                            If IDLineas.Count > 0 Then
                                oAlbaran.Nuevo(ClienteID, IDLineas, Me)
                            End If
                            ClienteID = V.Item(Indice).Item(Hojas_Carga_Lineas.TempIDClienteColumn.ColumnName)
                            IDLineas.Clear()
                        End If

                        IDLineas.Add(V.Item(Indice).Item(Hojas_Carga_Lineas.PedidoLineaIDColumn.ColumnName))
                    End If
                Next

                ' The last group is never closed by a client change, so it is added after the
                ' loop.
                If IDLineas.Count > 0 Then
                    oAlbaran.Nuevo(ClienteID, IDLineas, Me)
                End If

                Using oTransaction As New TransaccionVALLELOR

                    ' The new albaranes are saved first, inside the transaction, so their line
                    ' IDs, albaran ID and code can be copied onto the sheet lines and movements
                    ' below.
                    oAlbaran.Actualizar(False)

                    Dim VPedidoLinea As New DataView
                    VPedidoLinea.Table = oAlbaran.Albaranes_Venta_Lineas

                    Dim VMovimientos As New DataView
                    VMovimientos.Table = Me.MovimientosAlmacenDS.Movimientos_Almacen
                    Dim Fila As AlbaranesVentaDS.Albaranes_VentaRow

                    For Indice = 0 To V.Count - 1
                        ' Each sheet line is matched to its albaran line through the shared
                        ' PedidoLineaID.
                        VPedidoLinea.RowFilter = "PedidoLineaID=" & V.Item(Indice).Item(Hojas_Carga_Lineas.PedidoLineaIDColumn.ColumnName)

                        If VPedidoLinea.Count > 0 Then
                            V.Item(Indice).Item(Hojas_Carga_Lineas.AlbaranVentaLineaIDColumn.ColumnName) = VPedidoLinea.Item(0).Item(oAlbaran.Albaranes_Venta_Lineas.IDAlbaranVentaLineaColumn.ColumnName)
                        End If

                        ' This selects the movements still linked to this sheet line.
                        VMovimientos.RowFilter = "LineaID=" & V.Item(Indice).Item(Hojas_Carga_Lineas.IDHojaCargaLineaColumn.ColumnName)

                        ' The loop runs backwards because setting LineaID to the albaran line
                        ' drops the row out of this filtered view. Counting down keeps the
                        ' remaining indexes valid.
                        For i As Integer = VMovimientos.Count - 1 To 0 Step -1
                            Fila = CType(VPedidoLinea.Item(0).Row.GetParentRow(oAlbaran.Relations(0)), AlbaranesVentaDS.Albaranes_VentaRow)
                            VMovimientos.Item(i).Item(Me.MovimientosAlmacenDS.Movimientos_Almacen.TipoDocumentoIDColumn.ColumnName) = CType(EstadoAlmacenDS.TipoDocumento.AlbaranVenta, Integer)
                            VMovimientos.Item(i).Item(Me.MovimientosAlmacenDS.Movimientos_Almacen.DocumentoIDColumn.ColumnName) = Fila.IDAlbaranVenta
                            VMovimientos.Item(i).Item(Me.MovimientosAlmacenDS.Movimientos_Almacen.CodigoDocumentoColumn.ColumnName) = Fila.Codigo
                            VMovimientos.Item(i).Item(Me.MovimientosAlmacenDS.Movimientos_Almacen.TipoSujetoIDColumn.ColumnName) = CType(EstadoAlmacenDS.TipoSujeto.Cliente, Integer)
                            VMovimientos.Item(i).Item(Me.MovimientosAlmacenDS.Movimientos_Almacen.SujetoIDColumn.ColumnName) = Fila.ClienteID
                            VMovimientos.Item(i).Item(Me.MovimientosAlmacenDS.Movimientos_Almacen.LineaIDColumn.ColumnName) = V.Item(Indice).Item(Hojas_Carga_Lineas.AlbaranVentaLineaIDColumn.ColumnName)
                        Next

                    Next
                    ' The sheet is flagged and saved in the same transaction as the albaranes and
                    ' the rewritten movements.
                    FilaHojaCarga.Albaranada = True
                    Actualizar()
                    oTransaction.Complete()
                End Using

            Else
                RaiseEvent onErrorAlbaranadoSinLineas()
                Return False
            End If

            FilaHojaCarga = Nothing

            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function DameSumaMovimientos(ByVal IDPedidoLinea As Integer) As Decimal
        Try
            Dim i As Integer
            Dim VHojasCargasLineas As New DataView
            Dim IDs As New ArrayList
            VHojasCargasLineas.Table = Hojas_Carga_Lineas
            VHojasCargasLineas.RowFilter = "PedidoLineaID=" & IDPedidoLinea

            DameSumaMovimientos = 0

            For i = 0 To VHojasCargasLineas.Count - 1
                IDs.Add(VHojasCargasLineas.Item(i).Item(Hojas_Carga_Lineas.IDHojaCargaLineaColumn.ColumnName))
            Next

            If IDs.Count > 0 Then
                ' The same DataView is reused, switched from the lines table to the movements
                ' table, and filtered by the collected line IDs.
                VHojasCargasLineas.Table = Me.MovimientosAlmacenDS.Movimientos_Almacen
                VHojasCargasLineas.RowFilter = "LineaID IN (" & Comun.ArrayListToString(IDs) & ")"

                For i = 0 To VHojasCargasLineas.Count - 1
                    DameSumaMovimientos = DameSumaMovimientos + VHojasCargasLineas.Item(i).Item(Me.MovimientosAlmacenDS.Movimientos_Almacen.CantidadColumn.ColumnName)
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' True if any line of the sheet has a non-zero TempBalance. Because balances are floored at
    ''' zero, this means some quantity is still outstanding.
    ''' </summary>
    Private Function HojaCargaPendiente(ByVal IDHojaCarga As Integer) As Boolean
        Try
            Dim VHojasCargasLineas As New DataView
            VHojasCargasLineas.Table = Hojas_Carga_Lineas
            VHojasCargasLineas.RowFilter = "HojaCargaID=" & IDHojaCarga & " AND TempBalance<>0"

            If VHojasCargasLineas.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Returns the IDs of the albaranes that the sheet's delivered lines belong to, each listed
    ''' once, in the order the lines are visited.
    ''' </summary>
    Public Function DameIDAlbaranesCreados(ByVal IDHojaCarga As Integer) As ArrayList
        Try
            Dim AlbaranID As Integer
            Dim V As New DataView
            Dim IDAlbaranesCreados As New ArrayList
            V.Table = Hojas_Carga_Lineas
            ' Only lines that have an AlbaranVentaLineaID are looked up.
            V.RowFilter = "HojaCargaID=" & IDHojaCarga & " AND AlbaranVentaLineaID IS NOT NULL"

            For i As Integer = 0 To V.Count - 1
                AlbaranID = AlbaranesVentaDS.DameAlbaranVentaID(V.Item(i).Item(Hojas_Carga_Lineas.AlbaranVentaLineaIDColumn.ColumnName))
                If Not IDAlbaranesCreados.Contains(AlbaranID) Then
                    IDAlbaranesCreados.Add(AlbaranID)
                End If
            Next

            Return IDAlbaranesCreados
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
