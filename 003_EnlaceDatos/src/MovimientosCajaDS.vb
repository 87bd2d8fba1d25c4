Imports EnlaceDatos.MovimientosCajaDSTableAdapters
Imports EnlaceDatos.MovimientosCajaDS.Movimientos_CajaDataTable
Imports EnlaceDatos.MovimientosCajaDS.Movimientos_CajaRow

Partial Class MovimientosCajaDS

    ''' <summary>
    ''' Wraps the single ID in a one-element list so the loading, clearing and command-text
    ''' restoring logic lives only in the ArrayList overload.
    ''' </summary>
    Public Function Cargar(ByVal IDMovimientoCaja As Integer) As Integer
        Try
            Dim alMovimientosCaja As New ArrayList
            alMovimientosCaja.Add(IDMovimientoCaja)
            Return Cargar(alMovimientosCaja)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Replaces the table's contents with the movements whose IDMovimientoCaja is in the list and
    ''' returns the resulting row count. The adapter's select text is shared state, so it is saved
    ''' first and put back in the Finally block; without that, the next load would add a second
    ''' WHERE clause onto this one.
    ''' </summary>
    Public Function Cargar(ByVal ID As ArrayList) As Integer
        Dim SQL As String = taMovimientosCaja.daMovimientosCajas.SelectCommand.CommandText

        Try
            ' The table is cleared even when the list is empty, so an empty list leaves no rows
            ' and returns 0 without querying the database.
            Clear()
            If ID.Count > 0 Then
                ' The IN clause is built by concatenating Comun.ArrayListToString onto the base
                ' select text, so the base text must end where a WHERE clause can follow.
                taMovimientosCaja.daMovimientosCajas.SelectCommand.CommandText = SQL & " WHERE IDMovimientoCaja IN (" & Comun.ArrayListToString(ID) & ")"
                taMovimientosCaja.Fill(Movimientos_Caja)
                ' Accepting changes after the fill marks the loaded rows as Unchanged, so a later
                ' Actualizar sends none of them back unless they are edited.
                AcceptChanges()
            End If
            Return Movimientos_Caja.Count

        Catch ex As Exception
            Throw ex
        Finally
            taMovimientosCaja.daMovimientosCajas.SelectCommand.CommandText = SQL
        End Try
    End Function

    ''' <summary>
    ''' Loads the rows matching a free SQL condition and sort order, both appended as raw text to
    ''' the adapter's base select. Blank or whitespace-only Filtro or OrderBy arguments add nothing,
    ''' so passing two empty strings loads every movement. The original command text is always
    ''' restored in Finally, even if the fill fails.
    ''' </summary>
    Public Function Cargar(ByVal Filtro As String, ByVal OrderBy As String) As Integer
        Dim SQL As String = taMovimientosCaja.daMovimientosCajas.SelectCommand.CommandText

        Try
            Clear()

            ' Trim is applied both in the test and in the appended text, so " CajaID=3 " becomes "
            ' WHERE CajaID=3" with no stray spaces.
            If Trim(Filtro) <> String.Empty Then _
                taMovimientosCaja.daMovimientosCajas.SelectCommand.CommandText &= " WHERE " & Trim(Filtro)
            If Trim(OrderBy) <> String.Empty Then _
                taMovimientosCaja.daMovimientosCajas.SelectCommand.CommandText &= " ORDER BY " & Trim(OrderBy)

            taMovimientosCaja.Fill(Movimientos_Caja)
            AcceptChanges()

            Return Movimientos_Caja.Count

        Catch ex As Exception
            Throw ex
        Finally
            taMovimientosCaja.daMovimientosCajas.SelectCommand.CommandText = SQL
        End Try
    End Function

    ''' <summary>
    ''' Adds a movement row to the in-memory table only; nothing reaches the database until Guardar
    ''' or Actualizar runs. The TableNewRow handler has already set Efectivo to 0, FechaMovimiento
    ''' to now and Observaciones to empty, so only the three IDs are filled here.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimientoCaja As Integer, _
                          ByVal IDCaja As Integer, _
                          ByVal IDVendedor As Integer) As Integer

        Dim MovimientoCajaRow As MovimientosCajaDS.Movimientos_CajaRow
        Try
            MovimientoCajaRow = Movimientos_Caja.NewMovimientos_CajaRow
            With MovimientoCajaRow
                .TipoMovimientoCajaID = IDTipoMovimientoCaja
                .CajaID = IDCaja
                .VendedorID = IDVendedor
            End With
            Movimientos_Caja.AddMovimientos_CajaRow(MovimientoCajaRow)
            ' Returns the IDMovimientoCaja value the row holds after being added to the table,
            ' before it is saved.
            Return MovimientoCajaRow.IDMovimientoCaja

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same as the three-ID overload but also sets the amount and a note; omitting Observaciones
    ''' writes an empty string, matching the handler's default.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimientoCaja As Integer, _
                          ByVal IDCaja As Integer, _
                          ByVal IDVendedor As Integer, _
                          ByVal Efectivo As Decimal, _
                 Optional ByVal Observaciones As String = "") As Integer

        Dim MovimientoCajaRow As MovimientosCajaDS.Movimientos_CajaRow
        Try
            MovimientoCajaRow = Movimientos_Caja.NewMovimientos_CajaRow
            With MovimientoCajaRow
                .TipoMovimientoCajaID = IDTipoMovimientoCaja
                .CajaID = IDCaja
                .VendedorID = IDVendedor
                .Efectivo = Efectivo
                .Observaciones = Observaciones
            End With
            Movimientos_Caja.AddMovimientos_CajaRow(MovimientoCajaRow)
            Return MovimientoCajaRow.IDMovimientoCaja

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Variant that links the movement to a ticket through TicketID. Observaciones keeps the empty
    ''' default set by the TableNewRow handler. Ticket-linked rows are the ones the balance queries
    ''' below count, since they filter on TicketID IS NOT NULL.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimientoCaja As Integer, _
                          ByVal IDCaja As Integer, _
                          ByVal IDVendedor As Integer, _
                          ByVal Efectivo As Decimal, _
                          ByVal IDTicket As Integer) As Integer

        Dim MovimientoCajaRow As MovimientosCajaDS.Movimientos_CajaRow
        Try
            MovimientoCajaRow = Movimientos_Caja.NewMovimientos_CajaRow
            With MovimientoCajaRow
                .TipoMovimientoCajaID = IDTipoMovimientoCaja
                .CajaID = IDCaja
                .VendedorID = IDVendedor
                .Efectivo = Efectivo
                .TicketID = IDTicket
            End With
            Movimientos_Caja.AddMovimientos_CajaRow(MovimientoCajaRow)
            Return MovimientoCajaRow.IDMovimientoCaja

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Saves every pending change inside a TransaccionAGI scope. Complete is reached only when
    ''' Actualizar returns without an exception, and the Using block disposes the transaction on
    ''' both paths.
    ''' </summary>
    Public Function Guardar() As Integer
        Try
            Using NuevaTransaccion As New TransaccionAGI
                Dim Resultado As Integer = Actualizar()
                NuevaTransaccion.Complete()
                Return Resultado
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Sends pending changes through the adapter and returns its update count. The default -1 is a
    ''' sentinel, not a real DataViewRowState, and means the whole table. Any other state limits the
    ''' update to rows in that state. For example, DataViewRowState.Added sends only new rows and
    ''' leaves edits and deletions pending.
    ''' </summary>
    Public Function Actualizar(Optional ByVal TipoRows As DataViewRowState = CType(-1, DataViewRowState)) As Integer
        Try
            Select Case TipoRows
                Case CType(-1, DataViewRowState)
                    Return taMovimientosCaja.Update(Movimientos_Caja)

                Case Else
                    ' Select with empty filter and sort strings returns every row whose state
                    ' matches TipoRows, and only that array is handed to Update.
                    Return taMovimientosCaja.Update(Movimientos_Caja.Select("", "", TipoRows))
            End Select

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region " Procedimientos Heredados del Dataset "

    ''' <summary>
    ''' Created in the Initialized handler, so every load or save method relies on the dataset
    ''' having finished initialising first.
    ''' </summary>
    Private taMovimientosCaja As MovimientosCajaDSTableAdapters.Movimientos_CajaTableAdapter

    ''' <summary>
    ''' Holds the same table as Movimientos_Caja, declared WithEvents only so the TableNewRow
    ''' handler below can be attached to it.
    ''' </summary>
    Private WithEvents _MovimientosCajas As MovimientosCajaDS.Movimientos_CajaDataTable
    Private iEventos As Integer = 0

    ''' <summary>
    ''' Runs for every NewMovimientos_CajaRow call, so each Nuevo overload starts from these
    ''' defaults before it overwrites the fields it receives.
    ''' </summary>
    Private Sub _Movimientos_Cajas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) _
                                               Handles _MovimientosCajas.TableNewRow
        Try

            With CType(e.Row, Movimientos_CajaRow)
                .Efectivo = 0.0
                .FechaMovimiento = Date.Now
                .Observaciones = String.Empty
            End With

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The adapter must exist and the event-bound field must point at the table before any Cargar,
    ''' Nuevo or Actualizar call. The connection string is taken from Comun.CadenaConexion at that
    ''' moment.
    ''' </summary>
    Private Sub MovimientosCajasDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                Handles Me.Initialized
        taMovimientosCaja = New MovimientosCajaDSTableAdapters.Movimientos_CajaTableAdapter
        _MovimientosCajas = Movimientos_Caja

        Me.taMovimientosCaja.Connection.ConnectionString = Comun.CadenaConexion
    End Sub
#End Region

#Region "Procedimientos Estaticos"
    ''' <summary>
    ''' Decides open or closed from the most recent movement of type 1 or 2 for the box, ordered by
    ''' FechaMovimiento descending. A latest type 1 gives CajaAbierta and a latest type 2 gives
    ''' CajaCerrada. A result of -1 also gives CajaCerrada, so a box with no such movement counts as
    ''' closed.
    ''' </summary>
    Public Shared Function DameEstadoCaja(ByVal IDCaja As Integer) As CajasDS.EstadoCaja
        Try
            Dim IDTipoMovimientoCaja As Integer = Comun.ConsultaDevuelveValor(String.Format("SELECT TOP 1 TipoMovimientoCajaID FROM Movimientos_Caja WHERE CajaID={0} AND TipoMovimientoCajaID IN (1,2) ORDER BY FechaMovimiento DESC", IDCaja), Comun.TipoValor.ID)
            If IDTipoMovimientoCaja <> -1 Then
                Select Case IDTipoMovimientoCaja
                    Case 1 : Return CajasDS.EstadoCaja.CajaAbierta
                    Case Else : Return CajasDS.EstadoCaja.CajaCerrada
                End Select
            Else
                Return CajasDS.EstadoCaja.CajaCerrada
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the VendedorID of the most recent movement of any type for the box, using the same
    ''' ID-type conversion as the other ID lookups.
    ''' </summary>
    Public Shared Function DameUltimoVendedor(ByVal IDCaja As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor(String.Format("SELECT TOP 1 VendedorID FROM Movimientos_Caja WHERE CajaID={0} ORDER BY FechaMovimiento DESC", _
                IDCaja), Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Returns the date of the latest type 1 movement as Object. The counting and balance methods
    ''' below test it with IsNothing and use it as the lower date bound of their queries.
    ''' </summary>
    Public Shared Function DameFechaAperturaCaja(ByVal IDCaja As Integer) As Object
        Try
            Return Comun.ConsultaDevuelveValor(String.Format("SELECT TOP 1 FechaMovimiento FROM Movimientos_Caja WHERE CajaID={0} AND TipoMovimientoCajaID=1 ORDER BY FechaMovimiento DESC", _
            IDCaja), Comun.TipoValor.Fecha)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Sums the amounts of the odd types 3, 5, 7, 9 and 11 recorded against one ticket.
    ''' DameImporteDevuelto is the matching sum over the even types 4 to 12.
    ''' </summary>
    Public Shared Function DameImporteEntregado(ByVal IDTicket As Integer) As Decimal
        Try
            Return Comun.ConsultaDevuelveValor(String.Format("SELECT SUM(Efectivo) FROM Movimientos_Caja WHERE TicketID={0} AND TipoMovimientoCajaID IN (3,5,7,9,11)", _
            IDTicket), Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameImporteDevuelto(ByVal IDTicket As Integer) As Decimal
        Try
            Return Comun.ConsultaDevuelveValor(String.Format("SELECT SUM(Efectivo) FROM Movimientos_Caja WHERE TicketID={0} AND TipoMovimientoCajaID IN (4,6,8,10,12)", _
            IDTicket), Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Counterpart of DameFechaAperturaCaja for type 2. Comparing the two dates shows whether the
    ''' last opening came after the last closing.
    ''' </summary>
    Public Shared Function DameFechaCierreCaja(ByVal IDCaja As Integer) As Object
        Try
            Return Comun.ConsultaDevuelveValor(String.Format("SELECT TOP 1 FechaMovimiento FROM Movimientos_Caja WHERE CajaID={0} AND TipoMovimientoCajaID=2 ORDER BY FechaMovimiento DESC", _
            IDCaja), Comun.TipoValor.Fecha)

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Uses the same type 2 filter and ordering as DameFechaCierreCaja, so both read the same
    ''' latest row unless two type 2 rows share a date.
    ''' </summary>
    Public Shared Function DameIDVendedorCierreCaja(ByVal IDCaja As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor(String.Format("SELECT TOP 1 VendedorID FROM Movimientos_Caja WHERE CajaID={0} AND TipoMovimientoCajaID=2 ORDER BY FechaMovimiento DESC", _
            IDCaja), Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Counts distinct tickets with a movement in the box since its latest opening. The inner
    ''' DISTINCT makes a ticket with several movements count once. When there is no opening date the
    ''' If body is skipped and the function returns the Integer default, 0.
    ''' </summary>
    Public Shared Function DameNumTicketsCaja(ByVal IDCaja As Integer) As Integer
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT COUNT(TicketID) FROM " & _
                                                   "(SELECT DISTINCT TicketID FROM Movimientos_Caja WHERE CajaID=" & IDCaja & _
                                                   " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL) AS Vista", Comun.TipoValor.Entero)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Counts Albaranes_Venta_Lineas rows reached through Albaranes_Venta and Tickets, for the same
    ''' set of tickets that DameNumTicketsCaja counts. It also returns 0 when there is no opening
    ''' date.
    ''' </summary>
    Public Shared Function DameNumTicketsLineasCaja(ByVal IDCaja As Integer) As Integer
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Dim Strconsulta As String
                Strconsulta = "SELECT COUNT(Albaranes_Venta_Lineas.IDAlbaranVentaLinea) FROM Albaranes_Venta_Lineas INNER JOIN Albaranes_Venta ON Albaranes_Venta_Lineas.AlbaranVentaID = Albaranes_Venta.IDAlbaranVenta INNER JOIN Tickets ON Albaranes_Venta.IDAlbaranVenta = Tickets.AlbaranVentaID " & _
                        "WHERE IDTicket IN ( SELECT DISTINCT TicketID FROM Movimientos_Caja WHERE CajaID=" & IDCaja & _
                         " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL) "
                Return Comun.ConsultaDevuelveValor(Strconsulta, Comun.TipoValor.Entero)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Looks up the box of a single movement by its primary key.
    ''' </summary>
    Public Shared Function DameCajaID(ByVal IDMovimientoCaja As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT CajaID FROM Movimientos_Caja WHERE IDMovimientoCaja=" & IDMovimientoCaja, Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#Region "Metodos de Saldo y Totales "
    ''' <summary>
    ''' The CASE turns type 3 into +1 and type 4 into -1 before summing. For example, rows (3, 50)
    ''' and (4, 20) give 50 − 20 = 30. Only ticket-linked rows dated at or after the latest opening
    ''' count, and without an opening the method returns the Decimal default, 0. The other
    ''' DameSaldo… methods follow the same pattern with a different type pair.
    ''' </summary>
    Public Shared Function DameSaldoEfectivoCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo * (CASE TipoMovimientoCajaID WHEN 3 THEN 1 WHEN 4 THEN -1 END)) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL AND TipoMovimientoCajaID IN (3,4)",
                                                    Comun.TipoValor.NumDecimal)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same signed sum as DameSaldoEfectivoCaja, over the pair 7 (+1) and 8 (−1).
    ''' </summary>
    Public Shared Function DameSaldoChequeCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo * (CASE TipoMovimientoCajaID WHEN 7 THEN 1 WHEN 8 THEN -1 END)) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL AND TipoMovimientoCajaID IN (7,8)",
                                                    Comun.TipoValor.NumDecimal)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same signed sum over the pair 5 (+1) and 6 (−1).
    ''' </summary>
    Public Shared Function DameSaldoTarjetaCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo * (CASE TipoMovimientoCajaID WHEN 5 THEN 1 WHEN 6 THEN -1 END)) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL AND TipoMovimientoCajaID IN (5,6)",
                                                    Comun.TipoValor.NumDecimal)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same signed sum over the pair 11 (+1) and 12 (−1).
    ''' </summary>
    Public Shared Function DameSaldoValesPropiosCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo * (CASE TipoMovimientoCajaID WHEN 11 THEN 1 WHEN 12 THEN -1 END)) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL AND TipoMovimientoCajaID IN (11,12)",
                                                    Comun.TipoValor.NumDecimal)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same signed sum over the pair 9 (+1) and 10 (−1).
    ''' </summary>
    Public Shared Function DameSaldoValesProveedorCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo * (CASE TipoMovimientoCajaID WHEN 9 THEN 1 WHEN 10 THEN -1 END)) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL AND TipoMovimientoCajaID IN (9,10)",
                                                    Comun.TipoValor.NumDecimal)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same signed sum over the pair 13 (+1) and 14 (−1). DameSaldoTotalCaja leaves this pair out
    ''' of its total.
    ''' </summary>
    Public Shared Function DameSaldoEnvasesCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then

                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo * (CASE TipoMovimientoCajaID WHEN 13 THEN 1 WHEN 14 THEN -1 END)) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL AND TipoMovimientoCajaID IN (13,14)",
                                                    Comun.TipoValor.NumDecimal)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Combines the five pairs from 3 to 12 in one query, odd types positive and even types
    ''' negative. It therefore equals the sum of the efectivo, tarjeta, cheque, vales proveedor and
    ''' vales propios balances, but not the envases one.
    ''' </summary>
    Public Shared Function DameSaldoTotalCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then

                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo * (CASE WHEN TipoMovimientoCajaID IN (3,5,7,9,11) THEN 1 WHEN TipoMovimientoCajaID IN (4,6,8,10,12) THEN -1 END)) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TicketID IS NOT NULL AND TipoMovimientoCajaID IN (3,4,5,6,7,8,9,10,11,12)",
                                                    Comun.TipoValor.NumDecimal)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Unsigned sum of the odd types 3 to 11 since the latest opening. Unlike the balance methods
    ''' there is no TicketID IS NOT NULL filter, so movements without a ticket are included.
    ''' </summary>
    Public Shared Function DameEntradaCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TipoMovimientoCajaID IN (3,5,7,9,11)",
                                                    Comun.TipoValor.NumDecimal)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Even-type counterpart of DameEntradaCaja, again with no ticket filter. DameEntradaCaja minus
    ''' this value can therefore differ from DameSaldoTotalCaja when movements without a ticket
    ''' exist.
    ''' </summary>
    Public Shared Function DameSalidaCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim objFechaApertura = DameFechaAperturaCaja(IDCaja)
            If Not IsNothing(objFechaApertura) Then
                Return Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo) FROM Movimientos_Caja " & _
                                                    "WHERE CajaID=" & IDCaja & " AND FechaMovimiento >= '" & FechaSQL(CDate(objFechaApertura), True) & "' AND TipoMovimientoCajaID IN (4,6,8,10,12)",
                                                    Comun.TipoValor.NumDecimal)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Subtracts the type 4 total from the type 3 total over the box's whole history, with no
    ''' opening-date bound. For example, 120 in and 35 out gives 85. The two sums are read by
    ''' separate queries, so a movement written between them can make the result mix two moments.
    ''' </summary>
    Public Shared Function DameEfectivoTotalCaja(ByVal IDCaja As Integer) As Decimal
        Try
            Dim Entrada As Decimal = Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo) FROM Movimientos_Caja WHERE TipoMovimientoCajaID IN (3) AND CajaID=" & IDCaja, Comun.TipoValor.NumDecimal)
            Dim Salida As Decimal = Comun.ConsultaDevuelveValor("SELECT SUM(Efectivo) FROM Movimientos_Caja WHERE TipoMovimientoCajaID IN (4) AND CajaID=" & IDCaja, Comun.TipoValor.NumDecimal)

            Return Entrada - Salida

        Catch ex As Exception
            Throw ex
        End Try
    End Function


#End Region

End Class
