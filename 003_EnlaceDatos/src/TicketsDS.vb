' Keeps the point-of-sale tickets of a till in memory, each tied to a sales delivery note held in
' the companion AlbaranesVentaDS, and saves them together with the till's cash movements. A new
' ticket is created with Nuevo, which also creates its delivery note, and NuevaLinea adds article
' lines to that note. FinalizaTicket turns the payments into cash movements and saves the ticket,
' note and movements in one transaction through Guardar and Actualizar; then it starts a fresh
' ticket. Rows created in memory carry negative IDs, so after each save the helper methods copy
' the saved IDs into the rows that point to them. Ticket state lives in EstadoTicketID, where 1 is
' the active ticket, 2 is on hold and 3 is finished.
Partial Public Class TicketsDS
    Implements IReglas
    Implements IMantenimiento

    ''' <summary>
    ''' Payment kinds accepted at the till. FinalizaTicket maps each one by name, not by number, to
    ''' the matching MovimientosCajaDS.FormasPago value.
    ''' </summary>
    Public Enum FormaPagoTPV As Integer
        ContadoEfectivo = 1
        TarjetaCredito = 2
        Cheque = 3
        ValeProveedor = 4
        ImporteEnvases = 5
        ValePropio = 6
    End Enum

    ''' <summary>
    ''' One payment line given to FinalizaTicket. Entrada is recorded under FormaPago and a non-zero
    ''' Salida is recorded as a separate cash-out movement.
    ''' </summary>
    Public Structure MovimientoCaja
        Dim FormaPago As FormaPagoTPV
        Dim Entrada As Decimal
        Dim Salida As Decimal
    End Structure


    ''' <summary>
    ''' Adapter for the Tickets table. Cargar and CargarTicketsCaja change its select text for one
    ''' fill and then restore it.
    ''' </summary>
    Private taTickets As TicketsDSTableAdapters.TicketsTableAdapter
    'Metodos de mantenimiento
    Private _ColumnasMantenimiento As ArrayList
    Private _TablaMantenimiento As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _CampoCabecera As String
    Private _ColumnaAgrupacion As String

    ''' <summary>
    ''' Declared WithEvents so _Tickets_TableNewRow can set default values on each new ticket row.
    ''' </summary>
    Private WithEvents _Tickets As TicketsDataTable
    ''' <summary>
    ''' Nesting counter for QuitarEventos and PonerEventos. Only the outermost call moves it between
    ''' 0 and 1.
    ''' </summary>
    Private iEventos As Integer = 0
    ''' <summary>
    ''' Declared WithEvents so a change in a delivery note's total reaches the ticket through
    ''' _Albaranes_onCambioImporteAlbaran.
    ''' </summary>
    Private WithEvents _Albaranes As AlbaranesVentaDS

    'Sobreescrio el método Initialize()de la tabla Tickets
    Private Sub TicketsDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        ' Runs once the dataset is initialised. It creates the adapter and the delivery-note
        ' dataset, and it must set _Tickets before any row is added, or new rows get no defaults.
        taTickets = New TicketsDSTableAdapters.TicketsTableAdapter()
        Me.AlbaranesDS = New AlbaranesVentaDS()
        _Tickets = Me.Tickets
        'Metodos de mantenimiento
        'Campos mostrados en el mantenimiento
        _ColumnasMantenimiento = New ArrayList()
        ' These are the columns the maintenance grid shows, in the order they are added.
        _ColumnasMantenimiento.Add(Tickets.IDTicketColumn.ColumnName)
        _ColumnasMantenimiento.Add(Tickets.TempCodigoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Tickets.TempCajaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Tickets.TempVendedorColumn.ColumnName)
        _ColumnasMantenimiento.Add(Tickets.TempEstadoTicketColumn.ColumnName)
        _ColumnasMantenimiento.Add(Tickets.TempTotalColumn.ColumnName)
        _ColumnasMantenimiento.Add(Tickets.FechaCreacionColumn.ColumnName)
        'Tabla que se utilizará para hacer los mantenimientos
        _TablaMantenimiento = Me.Tickets
        'Columna por la que se ordenarán los datos en el mantenimiento
        _ColumnaOrdenacion = Me.Tickets.IDTicketColumn.ColumnName
        'Tipo de ordenación (Descendente o ascendente)
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        'Columna que se devolverá al cerrar el mantenimiento
        _ColumnaDevolver = Me.Tickets.IDTicketColumn.ColumnName
        'Columna usada en los mantenimientos 1-* de cabecera-detalle
        'para indicar que columna de la tabla de cabecera se usará
        _CampoCabecera = Me.Tickets.IDTicketColumn.ColumnName
        'Campo por el que se agruparán los datos en el mantenimiento
        _ColumnaAgrupacion = String.Empty

        ' Captions for the maintenance grid.
        Tickets.IDTicketColumn.Caption = "Nº Ticket"
        Tickets.TempCajaColumn.Caption = "Caja"
        Tickets.FechaCreacionColumn.Caption = "Creación"
        Tickets.TempVendedorColumn.Caption = "Vendedor"
        Tickets.TempCodigoColumn.Caption = "Albarán"
        Tickets.TempEstadoTicketColumn.Caption = "Estado"
        Tickets.TempTotalColumn.Caption = "Importe"

        ' These lines overwrite the captions set above, so the grid shows "Nº Albaran" and
        ' "Fecha/Hora".
        Tickets.TempCodigoColumn.Caption = "Nº Albaran"
        Tickets.FechaCreacionColumn.Caption = "Fecha/Hora"

        ' The adapter connects through the shared connection string, so the database comes from
        ' Comun and not from the dataset designer.
        taTickets.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    'Implementación de la interface IMantenimiento
    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

    'Metodos de mantenimiento
    Public Property ColumnasMantenimiento() As Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal value As Collections.ArrayList)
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

    Public Property AlbaranesDS() As AlbaranesVentaDS
        Get
            Return _Albaranes
        End Get
        Set(ByVal value As AlbaranesVentaDS)
            _Albaranes = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps a single ticket ID in a list and loads it through the list overload. It returns the
    ''' number of ticket rows loaded.
    ''' </summary>
    Public Function Cargar(ByVal IDTicket As Integer) As Integer
        Try
            Dim Clave As New ArrayList()
            Clave.Add(IDTicket)
            Return Cargar(Clave)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As System.Collections.ArrayList) As Integer Implements IReglas.Cargar
        ' The adapter's base query is saved so a WHERE clause can be added for this fill. The
        ' Finally block restores it, so later fills are not filtered by these IDs.
        Dim OrdenadoPor As String = taTickets.daTickets.SelectCommand.CommandText
        Try
            ' Clear empties every table, delivery notes included, so only the requested tickets
            ' stay loaded.
            Clear()
            ' With an empty list nothing is queried. The tables stay empty and the method returns
            ' 0.
            If (ID.Count > 0) Then
                taTickets.daTickets.SelectCommand.CommandText = OrdenadoPor & " WHERE IDTicket IN (" & Comun.ArrayListToString(ID) & ")"
                taTickets.Fill(Tickets)
                ' Loads only the delivery notes linked to these tickets, selected by a subquery on
                ' Tickets.AlbaranVentaID with the same ID list.
                AlbaranesDS.Cargar("IDAlbaranVenta IN (SELECT AlbaranVentaID FROM Tickets WHERE IDTicket IN (" & Comun.ArrayListToString(ID) & "))", False)
            End If
            ' AcceptChanges marks the loaded rows as unchanged, so TieneCambios reports only later
            ' edits.
            AcceptChanges()
            Return Tickets.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTickets.daTickets.SelectCommand.CommandText = OrdenadoPor
        End Try
    End Function

    ''' <summary>
    ''' Loads every ticket, but only when the maintenance table is Tickets. For any other table the
    ''' data is just cleared and 0 is returned.
    ''' </summary>
    Public Function CargarMantenimiento() As Integer
        Try
            Clear()
            Select Case TablaMantenimiento.TableName
                Case Tickets.TableName
                    taTickets.Fill(Tickets)
            End Select
            Return Tickets.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads the tickets of one till created since the till was last opened, along with their
    ''' delivery notes. If the till has no opening date, the data is cleared and 0 is returned.
    ''' </summary>
    Public Function CargarTicketsCaja(ByVal IDCaja As Integer) As Integer
        Dim OrdenadoPor As String = taTickets.daTickets.SelectCommand.CommandText
        Try
            Clear()
            Dim FechaApertura As Object = MovimientosCajaDS.DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(FechaApertura) Then
                ' The opening date is formatted by FechaSQL and compared with FechaCreacion. The
                ' same filter is repeated in the delivery-note subquery so both sets match.
                taTickets.daTickets.SelectCommand.CommandText = OrdenadoPor & " WHERE FechaCreacion >= '" & FechaSQL(CDate(FechaApertura), True) & "' AND CajaID=" & IDCaja
                taTickets.Fill(Tickets)
                AlbaranesDS.Cargar("IDAlbaranVenta IN (SELECT AlbaranVentaID FROM Tickets WHERE FechaCreacion >= '" & FechaSQL(CDate(FechaApertura), True) & "' AND CajaID=" & IDCaja & ")", False)
            End If
            AcceptChanges()
            Return Tickets.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTickets.daTickets.SelectCommand.CommandText = OrdenadoPor
        End Try
    End Function

    ''' <summary>
    ''' Starts a new ticket for a till, seller and customer, together with a new delivery note, and
    ''' returns the new ticket's IDTicket.
    ''' </summary>
    Public Function Nuevo(ByVal IDCaja As Integer, ByVal IDVendedor As Integer, ByVal IDCliente As Integer) As Integer
        Try
            QuitarEventos()
            ' NewTicketsRow raises TableNewRow, so the defaults are in place before the With block
            ' overrides the till and seller fields.
            Dim oTicketRow As TicketsDS.TicketsRow = Tickets.NewTicketsRow()
            With oTicketRow
                .CajaID = IDCaja
                .TempCaja = CajasDS.DameCodigo(IDCaja)
                .VendedorID = IDVendedor
                .TempVendedor = VendedoresDS.DameDescripcion(IDVendedor)
                'Compruebo que el albaran esté creado antes de añadirle una nueva línea
                If IsNothing(_Albaranes) Then _Albaranes = New AlbaranesVentaDS
                ' The ticket's AlbaranVentaID is the ID returned for the new delivery note.
                ' ActualizaAlbaranesNuevos relies on this link when it later replaces a negative
                ' ID.
                .AlbaranVentaID = _Albaranes.NuevoTicket(IDCliente)
                ' The new note's payment method is set to the one Comun.DameFPTPV returns.
                _Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(.AlbaranVentaID).FormaPagoID = Comun.DameFPTPV()
            End With
            Tickets.AddTicketsRow(oTicketRow)

            Return oTicketRow.IDTicket
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds an article line to the delivery note of a loaded ticket and returns the value given
    ''' back by AlbaranesVentaDS.NuevaLineaTicket. The ticket must be loaded, or FindByIDTicket
    ''' yields Nothing and the call throws.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDTicket As Integer, ByVal IDArticulo As Integer) As Integer
        Dim oTicketRow As TicketsDS.TicketsRow
        Try
            oTicketRow = Tickets.FindByIDTicket(IDTicket)
            Return _Albaranes.NuevaLineaTicket(oTicketRow.AlbaranVentaID, IDArticulo)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Saves all pending delivery notes and tickets in one TransaccionAGI. Complete is reached only
    ''' when Actualizar does not throw.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Dim Actualizados As Integer
        Try
            QuitarEventos()
            Using oTrans As New TransaccionAGI()
                Actualizados += Actualizar()
                oTrans.Complete()
            End Using
            Return Actualizados
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Saves one ticket, its delivery note and the given cash movements in one transaction. It
    ''' returns -1 when the delivery note could not be saved.
    ''' </summary>
    Public Function Guardar(ByVal IDTicket As Integer, ByRef oMovimientosCajasDS As MovimientosCajaDS) As Integer
        Dim iActualizados As Integer
        Try
            QuitarEventos()
            Using oTran As New TransaccionAGI()
                iActualizados += Actualizar(IDTicket, oMovimientosCajasDS)
                ' Complete is skipped on -1, so disposing the transaction leaves the note, ticket
                ' and movements unsaved together.
                If iActualizados <> -1 Then
                    oTran.Complete()
                End If
            End Using
            Return iActualizados
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Saves one ticket in dependency order: delivery note first, then the ticket row, then the
    ''' cash movements. It returns 0 if the ticket is not loaded and -1 if the note fails. Otherwise
    ''' it returns the sum of the counts.
    ''' </summary>
    Private Function Actualizar(ByVal IDTicket As Integer, ByRef oMovimientosCaja As MovimientosCajaDS) As Integer
        Dim iAct As Integer
        QuitarEventos()
        Try
            iAct = -1
            Dim dv As New DataView()
            dv.Table = Tickets
            dv.RowFilter = "IDTicket=" & IDTicket
            If dv.Count > 0 Then
                ' iAct briefly holds the ticket's AlbaranVentaID so it can be passed to
                ' ActualizarTicket. The result then replaces it, and -1 stops the rest of the
                ' save.
                iAct = dv(0)(Tickets.AlbaranVentaIDColumn.ColumnName)
                iAct = AlbaranesDS.ActualizarTicket(iAct)

                If iAct <> -1 Then
                    ' Must run after the note is saved and before the ticket is updated, so the
                    ' ticket row stores the note's saved ID instead of its negative in-memory ID.
                    ActualizaAlbaranesNuevos()
                    ' Only this ticket's row is sent to the database. Other tickets' pending
                    ' changes stay in memory.
                    iAct += taTickets.Update(Tickets.Select("IDTicket=" & IDTicket, ""))

                    ' Runs after the ticket update, so movements that still point to the ticket's
                    ' in-memory ID get the ticket's current IDTicket.
                    ActualizaMovimientosNuevos(oMovimientosCaja)
                    iAct += oMovimientosCaja.Actualizar(CType(-1, DataViewRowState))
                End If
                Return iAct
            Else
                Return 0
            End If
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Saves every pending delivery note and then every ticket. The notes are saved first so
    ''' ActualizaAlbaranesNuevos can copy their IDs into the tickets before taTickets.Update.
    ''' </summary>
    Private Function Actualizar() As Integer
        QuitarEventos()
        Try
            Dim iActualizados As Integer = AlbaranesDS.Actualizar(True)
            ActualizaAlbaranesNuevos()
            iActualizados += taTickets.Update(Tickets)

            Return iActualizados
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Cargar already clears the data, so this is the same as loading the one ticket.
    ''' </summary>
    Public Function CargarListado(ByVal ID As Integer) As Integer
        Try
            Clear()
            Return Cargar(ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Only the Tickets table is checked. Edits made only to delivery-note rows are not reported
    ''' here.
    ''' </summary>
    Public Function TieneCambios() As Boolean
        Try
            If Not IsNothing(Tickets.GetChanges()) Then Return True
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function TieneCambiosReglas() As Boolean Implements IReglas.TieneCambios
        Return TieneCambios()
    End Function

    Private Function TieneCambiosMantenimiento() As Boolean Implements IMantenimiento.TieneCambios
        Return TieneCambios()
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
    ''' Gives each new ticket row its defaults. State 1 makes it the active ticket found by
    ''' DameIDTicketActivo, and the text and total fields start empty or zero.
    ''' </summary>
    Private Sub _Tickets_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Tickets.TableNewRow
        Try
            Dim oRow As TicketsDS.TicketsRow = CType(e.Row, TicketsDS.TicketsRow)
            oRow.EstadoTicketID = 1
            oRow.TempCaja = String.Empty
            oRow.TempCodigo = String.Empty
            oRow.TempEstadoTicket = String.Empty
            oRow.TempVendedor = String.Empty
            oRow.TempTotal = 0
            ' TempIDTicket keeps the IDTicket the row has when it is created. After a save,
            ' FinalizaTicket and ActualizaMovimientosNuevos still find the row by this value.
            oRow.TempIDTicket = oRow.IDTicket
            oRow.FechaCreacion = Date.Now
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns the IDTicket of each row in the table's default view, in table order. Deleted rows
    ''' are left out because the view shows only current rows.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Try
            Dim dv As New DataView()
            dv.Table = Tickets
            Dim alIDs As New ArrayList()

            For i As Integer = 0 To dv.Count - 1
                alIDs.Add(dv(i)(Tickets.IDTicketColumn.ColumnName))
            Next
            Return alIDs
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' For each ticket whose AlbaranVentaID is still negative, this finds the delivery note whose
    ''' TempIDAlbaranVenta has that value. If the note now has a positive IDAlbaranVenta, it is
    ''' copied into the ticket. Example: ticket AlbaranVentaID -3, note TempIDAlbaranVenta -3 with
    ''' IDAlbaranVenta 120, so the ticket gets 120.
    ''' </summary>
    Private Sub ActualizaAlbaranesNuevos()
        Try
            Dim i As Integer
            Dim dvAlb As New DataView()
            dvAlb.Table = Tickets
            dvAlb.RowFilter = "AlbaranVentaID<0"
            Dim dvAlbCab As New DataView()
            dvAlbCab.Table = _Albaranes.Albaranes_Venta
            ' The loop runs backwards because a ticket whose ID turns positive leaves the filtered
            ' view. Going forward would skip the row that moves into its place.
            For i = dvAlb.Count - 1 To 0 Step -1
                dvAlbCab.RowFilter = "TempIDAlbaranVenta=" & dvAlb(i)(Tickets.AlbaranVentaIDColumn.ColumnName)
                If dvAlbCab.Count > 0 Then
                    If dvAlbCab(0)(_Albaranes.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName) > 0 Then
                        dvAlb(i)(Tickets.AlbaranVentaIDColumn.ColumnName) = dvAlbCab(0)(_Albaranes.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName)
                    End If
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Works like ActualizaAlbaranesNuevos, but for cash movements. Each movement whose TicketID is
    ''' negative is matched to the ticket with that TempIDTicket and gets that ticket's current
    ''' IDTicket. The loop also runs backwards because updated rows leave the TicketID&lt;0 view.
    ''' </summary>
    Private Sub ActualizaMovimientosNuevos(ByVal oMovimientos As MovimientosCajaDS)
        Try
            Dim i As Integer
            Dim dvMov As New DataView()
            dvMov.Table = oMovimientos.Movimientos_Caja
            dvMov.RowFilter = "TicketID<0"
            Dim dvTic As New DataView()
            dvTic.Table = Tickets
            For i = dvMov.Count - 1 To 0 Step -1
                dvTic.RowFilter = "TempIDTicket=" & dvMov(i)(oMovimientos.Movimientos_Caja.TicketIDColumn.ColumnName)
                If dvTic.Count > 0 Then
                    dvMov(i)(oMovimientos.Movimientos_Caja.TicketIDColumn.ColumnName) = dvTic(0)(Tickets.IDTicketColumn.ColumnName)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Raises the nesting count. Only the first of several nested calls sees the count at 1.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then

            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Lowers the nesting count. Only the last matching call brings it back to 0.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then

            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Moves a loaded ticket's delivery note to another customer. It sets shipping to zero, marks
    ''' shipping as paid, zeroes the amount without shipping and resets the payment method to
    ''' Comun.DameFPTPV. Nothing changes if the note is not loaded.
    ''' </summary>
    Public Sub CambiaCliente(ByVal IDTicket As Integer, ByVal IDCliente As Integer)
        Try
            Dim oTickRow As TicketsDS.TicketsRow = Tickets.FindByIDTicket(IDTicket)
            Dim dv As New DataView
            dv.Table = _Albaranes.Albaranes_Venta
            dv.RowFilter = "IDAlbaranVenta=" & oTickRow.AlbaranVentaID
            If dv.Count > 0 Then
                dv(0)(_Albaranes.Albaranes_Venta.ClienteIDColumn.ColumnName) = IDCliente
                dv(0)(_Albaranes.Albaranes_Venta.PortesColumn.ColumnName) = 0
                dv(0)(_Albaranes.Albaranes_Venta.PortesPagadosColumn.ColumnName) = True
                dv(0)(_Albaranes.Albaranes_Venta.TempImporteSinPortesColumn.ColumnName) = 0
                dv(0)(_Albaranes.Albaranes_Venta.FormaPagoIDColumn.ColumnName) = Comun.DameFPTPV()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the ticket's displayed total in step with its delivery note. Only the first ticket
    ''' linked to that note is updated.
    ''' </summary>
    Private Sub _Albaranes_onCambioImporteAlbaran(ByVal IDAlbaranVenta As Integer, ByVal ImporteNuevo As Decimal) Handles _Albaranes.onCambioImporteAlbaran
        Try
            Dim dv As New DataView
            dv.Table = Tickets
            dv.RowFilter = "AlbaranVentaID=" & IDAlbaranVenta
            If dv.Count > 0 Then
                dv(0)(Tickets.TempTotalColumn.ColumnName) = ImporteNuevo
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Finishes a ticket. It marks it as state 3, records one cash movement per payment, and saves
    ''' everything through Guardar. On success it drops the ticket and its note from memory, starts
    ''' a new ticket and returns the saved ticket's IDTicket. On failure it returns -1.
    ''' </summary>
    Public Function FinalizaTicket(ByVal IDTicket As Integer, ByVal Movimientos As ArrayList) As Integer
        Try
            Dim oTicketRow As TicketsDS.TicketsRow
            Dim oMovimiento As TicketsDS.MovimientoCaja
            Dim IDTicketNuevo As Integer = -1
            Dim IDCaja As Integer
            Dim IDVendedor As Integer
            Dim i As Integer
            'Marcar ticket como finalizado
            oTicketRow = Tickets.FindByIDTicket(IDTicket)
            Tickets.FindByIDTicket(IDTicket).EstadoTicketID = 3
            IDCaja = oTicketRow.CajaID
            IDVendedor = oTicketRow.VendedorID

            Dim oMovimientosCaja As New MovimientosCajaDS
            'Insertar entradas y salidas de caja
            For i = 0 To Movimientos.Count - 1
                oMovimiento = CType(Movimientos(i), TicketsDS.MovimientoCaja)
                'Añadir una entrada
                Select Case oMovimiento.FormaPago
                    Case TicketsDS.FormaPagoTPV.ValePropio
                        oMovimientosCaja.Nuevo(MovimientosCajaDS.FormasPago.ValePropio, oTicketRow.CajaID, oTicketRow.VendedorID, CType(Movimientos(i), TicketsDS.MovimientoCaja).Entrada, IDTicket)
                    Case TicketsDS.FormaPagoTPV.TarjetaCredito
                        oMovimientosCaja.Nuevo(MovimientosCajaDS.FormasPago.TarjetaCredito, oTicketRow.CajaID, oTicketRow.VendedorID, CType(Movimientos(i), TicketsDS.MovimientoCaja).Entrada, IDTicket)
                    Case TicketsDS.FormaPagoTPV.ContadoEfectivo
                        oMovimientosCaja.Nuevo(MovimientosCajaDS.FormasPago.ContadoEfectivo, oTicketRow.CajaID, oTicketRow.VendedorID, CType(Movimientos(i), TicketsDS.MovimientoCaja).Entrada, IDTicket)
                    Case TicketsDS.FormaPagoTPV.Cheque
                        oMovimientosCaja.Nuevo(MovimientosCajaDS.FormasPago.Cheque, oTicketRow.CajaID, oTicketRow.VendedorID, CType(Movimientos(i), TicketsDS.MovimientoCaja).Entrada, IDTicket)
                    Case TicketsDS.FormaPagoTPV.ValeProveedor
                        oMovimientosCaja.Nuevo(MovimientosCajaDS.FormasPago.ValeProveedor, oTicketRow.CajaID, oTicketRow.VendedorID, CType(Movimientos(i), TicketsDS.MovimientoCaja).Entrada, IDTicket)
                    Case TicketsDS.FormaPagoTPV.ImporteEnvases
                        oMovimientosCaja.Nuevo(MovimientosCajaDS.FormasPago.ImporteEnvases, oTicketRow.CajaID, oTicketRow.VendedorID, CType(Movimientos(i), TicketsDS.MovimientoCaja).Entrada, IDTicket)
                End Select
                If CType(Movimientos(i), TicketsDS.MovimientoCaja).Salida <> 0 Then
                    'Añadir una salida
                    oMovimientosCaja.Nuevo(MovimientosCajaDS.FormasPago.SalidaEfectivo, oTicketRow.CajaID, oTicketRow.VendedorID, CType(Movimientos(i), TicketsDS.MovimientoCaja).Salida, IDTicket)
                End If
            Next
            ' On failure the ticket goes back to state 1, so it stays the active ticket and can be
            ' finished again.
            If Guardar(IDTicket, oMovimientosCaja) = -1 Then
                Tickets.FindByIDTicket(IDTicket).EstadoTicketID = 1
                Return -1
            End If

            'Desacoplar el albaran creado inicialmente y el creado al grabar el ticket
            _Albaranes.Albaranes_Venta.RemoveAlbaranes_VentaRow(_Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(oTicketRow.AlbaranVentaID))
            Dim dv As New DataView()
            dv.Table = Tickets
            ' The row is found by TempIDTicket, so it is still found if saving changed its
            ' IDTicket.
            dv.RowFilter = "TempIDTicket=" & IDTicket
            'Obtener el id del ticket grabado
            If dv.Count > 0 Then
                IDTicketNuevo = Tickets.FindByIDTicket(dv(0)(Tickets.IDTicketColumn.ColumnName)).IDTicket
                Tickets.RemoveTicketsRow(Tickets.FindByIDTicket(dv(0)(Tickets.IDTicketColumn.ColumnName)))
            End If

            ' The next ticket starts on the same till and seller, with the customer
            ' CajasDS.DameClienteID gives for that till.
            Nuevo(IDCaja, IDVendedor, CajasDS.DameClienteID(IDCaja))
            Return IDTicketNuevo
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Discards a ticket and its delivery note from memory without marking them deleted, then
    ''' starts a new ticket on the same till and seller.
    ''' </summary>
    Public Sub BorraTicket(ByVal IDTicket As Integer)
        Try
            Dim oTickRow As TicketsDS.TicketsRow = Tickets.FindByIDTicket(IDTicket)
            Dim IDCaja As Integer = oTickRow.CajaID
            Dim IDVendedor As Integer = oTickRow.VendedorID
            AlbaranesDS.Albaranes_Venta.RemoveAlbaranes_VentaRow(AlbaranesDS.Albaranes_Venta.FindByIDAlbaranVenta(oTickRow.AlbaranVentaID))
            Tickets.RemoveTicketsRow(Tickets.FindByIDTicket(IDTicket))
            Nuevo(IDCaja, IDVendedor, CajasDS.DameClienteID(IDCaja))
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Puts a ticket on hold with state 2 and starts a new active ticket. The held row stays
    ''' loaded, so ActivaTicket can resume it later.
    ''' </summary>
    Public Sub TicketEnEspera(ByVal IDTicket As Integer)
        Try
            Dim oTickRow As TicketsDS.TicketsRow = Tickets.FindByIDTicket(IDTicket)
            oTickRow.EstadoTicketID = 2
            Nuevo(oTickRow.CajaID, oTickRow.VendedorID, CajasDS.DameClienteID(oTickRow.CajaID))
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Counts the loaded tickets that are on hold.
    ''' </summary>
    Public Function DameNumTicketsEnEspera() As Integer
        Try
            Dim dv As New DataView
            dv.Table = Tickets
            dv.RowFilter = "EstadoTicketID=2"
            Return dv.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the value straight from the database for the given ticket, whatever is loaded in this
    ''' dataset.
    ''' </summary>
    Public Shared Function DameAlbaranVentaID(ByVal ID As Integer) As Integer
        Try
            Return CInt(Comun.ConsultaDevuelveValor("SELECT AlbaranVentaID FROM Tickets WHERE IDTicket=" & ID, Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the value straight from the database for the given ticket, whatever is loaded in this
    ''' dataset.
    ''' </summary>
    Public Shared Function DameCajaID(ByVal ID As Integer) As Integer
        Try
            Return CInt(Comun.ConsultaDevuelveValor("SELECT CajaID FROM Tickets WHERE IDTicket=" & ID, Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the IDTicket of the first loaded row in state 1. When there is none, the function
    ''' ends without Return, so it yields 0.
    ''' </summary>
    Private Function DameIDTicketActivo() As Integer
        Try
            Dim dv As New DataView
            dv.Table = Tickets
            dv.RowFilter = "EstadoTicketID=1"
            If dv.Count > 0 Then
                Return CInt(dv(0)(Tickets.IDTicketColumn.ColumnName))
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Resumes a ticket. The current active ticket and its delivery note are discarded from memory,
    ''' and the chosen ticket is set to state 1. An active ID of 0 means there is nothing to
    ''' discard.
    ''' </summary>
    Public Sub ActivaTicket(ByVal IDTicket As Integer)
        Try
            Dim iTicketActivo As Integer = DameIDTicketActivo()
            If iTicketActivo <> 0 Then
                _Albaranes.Albaranes_Venta.RemoveAlbaranes_VentaRow(_Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(Tickets.FindByIDTicket(iTicketActivo).AlbaranVentaID))
                Tickets.RemoveTicketsRow(Tickets.FindByIDTicket(iTicketActivo))
            End If
            Tickets.FindByIDTicket(IDTicket).EstadoTicketID = 1
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
