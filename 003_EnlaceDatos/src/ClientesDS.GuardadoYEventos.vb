Option Strict Off
Option Explicit On

Partial Public Class ClientesDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Saves the clients, their tariffs and the derived accounting subaccounts inside one
    ''' TransaccionVALLELOR and returns the sum of the row counts reported by every update call. The
    ''' order of the passes matters. Deletions go first, tariffs before clients. Then new clients
    ''' are inserted so they receive their real IDCliente. New tariffs are re-pointed to those IDs
    ''' and inserted. Subaccounts are then built from the saved clients. Last come the modified
    ''' tariffs, the modified clients and the subaccounts.
    ''' </summary>
    Public Function Guardar(ByRef oTarifas As TarifasDS) As Integer

        Try
            ' Keeps the address RowChanged rule detached for the whole save, so row events raised
            ' while the adapters write and accept changes do not rewrite Predeterminada flags.
            QuitarEventos()

            Using MiTransaccion As New TransaccionVALLELOR

                Dim iRegActualizados, iTotalRegActualizados As Integer

                ' Tariff deletions are written before client deletions because tariff rows hold a
                ' ClienteID that points at a client.
                iRegActualizados = oTarifas.Actualizar(DataViewRowState.Deleted)
                iTotalRegActualizados += iRegActualizados

                iRegActualizados = Actualizar(DataViewRowState.Deleted)
                iTotalRegActualizados += iRegActualizados

                Dim oSubCuentas As New SubCuentasDS

                ' New clients must be inserted before ActualizaTarifasNuevas runs, because that
                ' method copies the IDCliente value the rows hold after this insert.
                iRegActualizados = Actualizar(DataViewRowState.Added)
                iTotalRegActualizados += iRegActualizados
                ' Tariffs created for unsaved clients carry a negative ClienteID until this remap
                ' replaces it with the saved client's IDCliente, which is why the Added tariff
                ' pass comes right after it.
                ActualizaTarifasNuevas(oTarifas)
                iRegActualizados = oTarifas.Actualizar(DataViewRowState.Added)
                iTotalRegActualizados += iRegActualizados
                ' Runs after the client and address inserts because it builds account codes from
                ' the real IDCliente and reads address data back from the database through the
                ' Dame helpers.
                ActualizaSubCuentasNuevas(oSubCuentas)
                iRegActualizados = oTarifas.Actualizar(DataViewRowState.ModifiedCurrent)
                iTotalRegActualizados += iRegActualizados

                ' Placed after ActualizaSubCuentasNuevas so that the CuentaContable values it
                ' assigns to client rows are among the modified rows written here.
                iRegActualizados = Actualizar(DataViewRowState.ModifiedCurrent)
                iTotalRegActualizados += iRegActualizados
                iTotalRegActualizados += oSubCuentas.Actualizar()

                ActualizaInfoMandatoNuevos()

                ' Reached only when every update above finished without an exception; any failure
                ' leaves the Using block before this call.
                MiTransaccion.Complete()

                Guardar = iTotalRegActualizados

            End Using

        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on failure, so every QuitarEventos call is matched by one
            ' PonerEventos and the event counter returns to its previous level.
            PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' Writes pending changes of Clientes and Clientes_Direcciones through their table adapters and
    ''' returns the total row count the adapters report. A state argument restricts the write to
    ''' rows in that state. Without an argument, every state is written in an order that keeps each
    ''' address consistent with its client.
    ''' </summary>
    Public Function Actualizar(Optional ByVal TipoRows As DataViewRowState = CType(-1, DataViewRowState)) As Integer

        Try
            QuitarEventos()

            Dim iRegActualizados As Integer = 0

            Select Case TipoRows
                ' The value -1 is the parameter's default and is used here as a marker for "all
                ' states". Address deletions run before client deletions, and client inserts run
                ' before address inserts, so an address row referencing a ClienteID never outlives
                ' or predates its client in the database.
                Case CType(-1, DataViewRowState)
                    iRegActualizados = iRegActualizados + taClientesDirecciones.Update(Clientes_Direcciones.Select("", "", DataViewRowState.Deleted))
                    iRegActualizados = iRegActualizados + taClientes.Update(Clientes.Select("", "", DataViewRowState.Deleted))
                    iRegActualizados = iRegActualizados + taClientesDirecciones.Update(Clientes_Direcciones.Select("", "", DataViewRowState.ModifiedCurrent))
                    iRegActualizados = iRegActualizados + taClientes.Update(Clientes.Select("", "", DataViewRowState.ModifiedCurrent))
                    iRegActualizados = iRegActualizados + taClientes.Update(Clientes.Select("", "", DataViewRowState.Added))
                    iRegActualizados = iRegActualizados + taClientesDirecciones.Update(Clientes_Direcciones.Select("", "", DataViewRowState.Added))

                ' For inserts the parent table goes first, so a new address finds its client
                ' already saved.
                Case DataViewRowState.Added
                    iRegActualizados = iRegActualizados + taClientes.Update(Clientes.Select("", "", TipoRows))
                    iRegActualizados = iRegActualizados + taClientesDirecciones.Update(Clientes_Direcciones.Select("", "", TipoRows))

                ' Deleted and modified rows go child first, the same order used for deletions in
                ' the all-states case.
                Case Else
                    iRegActualizados = iRegActualizados + taClientesDirecciones.Update(Clientes_Direcciones.Select("", "", TipoRows))
                    iRegActualizados = iRegActualizados + taClientes.Update(Clientes.Select("", "", TipoRows))

            End Select

            Actualizar = iRegActualizados

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function

    Public Function CargarListado() As Integer
        Try
            QuitarEventos()

            ' Clearing empties every table of the dataset, including addresses and pending
            ' changes, before the listing is loaded into Clientes only; the return value is the
            ' adapter's row count.
            Me.Clear()

            CargarListado = taClientes.CargarListado(Me.Clientes)

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Reports True when either table has pending changes. It relies on DataTable.GetChanges
    ''' returning Nothing when a table has no added, modified or deleted rows.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios

        Try
            ' Or is not short-circuiting, so GetChanges is evaluated on both tables even when the
            ' first already has changes.
            If Not IsNothing(Me.Clientes.GetChanges) Or _
                Not IsNothing(Me.Clientes_Direcciones.GetChanges) Then

                TieneCambios = True
            Else
                TieneCambios = False
            End If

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
    ''' Returns False as soon as one of four queries finds a row linked to the client, checking
    ''' orders, sales delivery notes, sales invoices and cash records in that order. For example,
    ''' client 12 with one row in Pedidos returns False without running the other three queries.
    ''' True only when all four counts are zero.
    ''' </summary>
    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean

        Try

            If ConsultaDevuelveValor("SELECT COUNT(IDPedido) FROM Pedidos" & _
                                     " WHERE ClienteID=" & ID, TipoValor.Entero) > 0 Then

                Return False
            End If


            If ConsultaDevuelveValor("SELECT COUNT(IDAlbaranVenta) FROM Albaranes_Venta" & _
                                     " WHERE ClienteID=" & ID, TipoValor.Entero) > 0 Then

                Return False
            End If

            If ConsultaDevuelveValor("SELECT COUNT(IDFacturaVenta) FROM Facturas_Venta" & _
                                     " WHERE ClienteID=" & ID, TipoValor.Entero) > 0 Then

                Return False
            End If

            If ConsultaDevuelveValor("SELECT COUNT(IDCaja) FROM Cajas" & _
                                     " WHERE ClienteID=" & ID, TipoValor.Entero) > 0 Then

                Return False
            End If

            Return True

        Catch ex As Exception
            Throw ex
        End Try


    End Function

    ''' <summary>
    ''' Fills every text column of a new client with an empty string and sets fixed defaults, so the
    ''' typed property getters, which throw on DBNull, can be read before the user types anything.
    ''' </summary>
    Private Sub _Clientes_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Clientes.TableNewRow
        Try
            QuitarEventos()

            With CType(e.Row, ClientesDS.ClientesRow)
                .NombreComercial = String.Empty
                .RazonSocial = String.Empty
                .CIF = String.Empty
                .CuentaBancaria = String.Empty
                .CuentaContable = String.Empty
                .FechaAlta = Date.Today
                .Contacto = String.Empty
                .Observaciones = String.Empty

                .AvisosPedido = String.Empty
                .AvisosPreparacion = String.Empty
                .AvisosVentas = String.Empty
                .ObservacionesPedido = String.Empty
                .ObservacionesPreparacion = String.Empty
                .ObservacionesVentas = String.Empty

                ' Copies the provisional IDCliente given to the row at creation. After the insert
                ' changes IDCliente, this copy is what ActualizaTarifasNuevas matches against
                ' tariffs and what ActualizaSubCuentasNuevas tests with TempIDCliente < 0 to
                ' recognise a newly created client.
                .TempIDCliente = .IDCliente

                .TempAgente = String.Empty
                .TempEstado = String.Empty
                .TempFormaPago = String.Empty
                .TempSector = String.Empty
                .TempZonaVentas = String.Empty

                .ClienteSinIva = False

                .TempPoblacion = String.Empty
                .TempProvincia = String.Empty
                .TempPais = String.Empty
                .TempDireccion = String.Empty
                .TempCodPostal = String.Empty

                .IBAN = String.Empty
                .SWIFT = String.Empty
                .CodigoMandato = String.Empty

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
    ''' New addresses start with Predeterminada False. Once the row is added, the RowChanged rule
    ''' marks it as default if the client has no default address yet.
    ''' </summary>
    Private Sub _ClientesDirecciones_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _ClientesDirecciones.TableNewRow
        Try
            QuitarEventos()

            With CType(e.Row, ClientesDS.Clientes_DireccionesRow)
                .CodPostal = String.Empty
                .Direccion = String.Empty
                .Pais = String.Empty
                .Poblacion = String.Empty
                .Provincia = String.Empty
                .Predeterminada = False

                .EMail = String.Empty
                .Fax = String.Empty
                .Movil = String.Empty
                .Telefono1 = String.Empty
                .Telefono2 = String.Empty
                .Web = String.Empty

            End With

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub

    ''' <summary>
    ''' Keeps at most one default address per client and tries to keep one. If the changed row is
    ''' marked default, the client's other addresses are unmarked. If it is not, and no address of
    ''' that client is default, this row becomes the default. Example: addresses A (default) and B
    ''' for client 5. Marking B clears A. Unmarking A while B is also unmarked marks A again.
    ''' </summary>
    Private Sub _ClientesDirecciones_Clientes_DireccionesRowChanged(ByVal sender As Object, ByVal e As ClientesDS.Clientes_DireccionesRowChangeEvent) Handles _ClientesDirecciones.Clientes_DireccionesRowChanged
        Try
            ' Detaching the handler here means the Predeterminada assignments made below do not
            ' raise this handler again while it is running.
            QuitarEventos()

            If e.Row.Predeterminada Then
                DesmarcaOtrasDireccionesPredeterminadas(e.Row.IDClienteDireccion, e.Row.ClienteID)
            Else
                If Not ExisteDireccionPredeterminada(e.Row.ClienteID) Then
                    e.Row.Predeterminada = True
                End If
            End If

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub

    ''' <summary>
    ''' Before an address is removed, ensures the client keeps a default. If no other address of the
    ''' client is default, the first remaining address of that client is promoted. For example,
    ''' deleting default address 7 of client 5 when address 9 exists marks 9 as default. If the
    ''' deleted row is the client's only address, nothing changes.
    ''' </summary>
    Private Sub _ClientesDirecciones_Clientes_DireccionesRowDeleting(ByVal sender As Object, ByVal e As ClientesDS.Clientes_DireccionesRowChangeEvent) Handles _ClientesDirecciones.Clientes_DireccionesRowDeleting
        Try
            QuitarEventos()

            If Not ExisteOtraDireccionPredeterminadaDistinta(e.Row.ClienteID, e.Row.IDClienteDireccion) Then
                Dim oRows As DataRow()

                ' The row being deleted is still current during RowDeleting, so it is excluded
                ' explicitly by its IDClienteDireccion.
                oRows = Me.Clientes_Direcciones.Select("ClienteID=" & e.Row.ClienteID & " AND IDClienteDireccion<>" & e.Row.IDClienteDireccion)

                If Not IsNothing(oRows) AndAlso oRows.Length > 0 Then
                    CType(oRows(0), ClientesDS.Clientes_DireccionesRow).Predeterminada = True
                End If

            End If


        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub


    ''' <summary>
    ''' Uses a nesting counter so methods that call each other can each detach and reattach events.
    ''' Only the first call in a chain removes the RowChanged handler. TableNewRow and RowDeleting
    ''' handlers stay attached.
    ''' </summary>
    Public Sub QuitarEventos()
        Try
            iEventos = iEventos + 1

            If iEventos = 1 Then
                ' RemoveHandler works with a freshly built delegate because delegates compare
                ' equal when target and method match.
                RemoveHandler _ClientesDirecciones.Clientes_DireccionesRowChanged, New Global.EnlaceDatos.ClientesDS.Clientes_DireccionesRowChangeEventHandler(AddressOf _ClientesDirecciones_Clientes_DireccionesRowChanged)
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' The handler is reattached only when the counter drops back to zero, that is, when the
    ''' outermost QuitarEventos caller finishes.
    ''' </summary>
    Public Sub PonerEventos()
        Try
            iEventos = iEventos - 1

            If iEventos = 0 Then
                AddHandler _ClientesDirecciones.Clientes_DireccionesRowChanged, New Global.EnlaceDatos.ClientesDS.Clientes_DireccionesRowChangeEventHandler(AddressOf _ClientesDirecciones_Clientes_DireccionesRowChanged)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Unmarks every other default address of the same client, leaving only the given address
    ''' marked.
    ''' </summary>
    Private Sub DesmarcaOtrasDireccionesPredeterminadas(ByVal IDClienteDireccion As Integer, ByVal IDCliente As Integer)
        Try
            Dim oView As New DataView

            oView.Table = Clientes_Direcciones

            oView.RowFilter = "ClienteID=" & IDCliente & " AND IDClienteDireccion<>" & IDClienteDireccion & " AND Predeterminada=1"

            ' Walks the view backwards because setting Predeterminada to False removes the row
            ' from the filtered view, which shrinks Count and shifts the later indexes.
            For i As Integer = oView.Count - 1 To 0 Step -1
                CType(oView(i).Row, ClientesDS.Clientes_DireccionesRow).Predeterminada = False
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' True when at least one current address of the client has Predeterminada set, as seen in the
    ''' in-memory table rather than the database.
    ''' </summary>
    Private Function ExisteDireccionPredeterminada(ByVal IDCliente As Integer)
        Try
            Dim oRows As DataRow()

            oRows = Me.Clientes_Direcciones.Select("ClienteID=" & IDCliente & " AND Predeterminada=1")

            If Not IsNothing(oRows) AndAlso oRows.Length > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function


    ''' <summary>
    ''' Same test as ExisteDireccionPredeterminada, but ignores the given address, so a row being
    ''' deleted does not count as the client's remaining default.
    ''' </summary>
    Private Function ExisteOtraDireccionPredeterminadaDistinta(ByVal IDCliente As Integer, ByVal IDClienteDireccion As Integer)
        Try
            Dim oRows As DataRow()

            oRows = Me.Clientes_Direcciones.Select("ClienteID=" & IDCliente & " AND Predeterminada=1" & " AND IDClienteDireccion<>" & IDClienteDireccion)

            If Not IsNothing(oRows) AndAlso oRows.Length > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Re-points tariffs that still carry a provisional negative ClienteID to the real IDCliente of
    ''' the client row whose TempIDCliente holds that same negative value. Example: a tariff with
    ''' ClienteID -3, and a client with TempIDCliente -3 that was saved as IDCliente 857. The
    ''' tariff's ClienteID becomes 857. Tariffs with no matching client keep their negative value.
    ''' </summary>
    Private Sub ActualizaTarifasNuevas(ByVal oTarifas As TarifasDS)
        Try
            Dim oView As DataView
            Dim i As Integer

            oView = New DataView
            oView.Table = oTarifas.Tarifas

            oView.RowFilter = "ClienteID < 0"

            Dim oViewClientes As New DataView
            oViewClientes.Table = Me.Clientes


            ' Backwards iteration is required because a remapped tariff no longer satisfies
            ' ClienteID < 0 and drops out of the view.
            For i = oView.Count - 1 To 0 Step -1

                oViewClientes.RowFilter = "TempIDCliente=" & oView(i)(oTarifas.Tarifas.ClienteIDColumn.ColumnName)

                If oViewClientes.Count > 0 Then
                    oView(i)(oTarifas.Tarifas.ClienteIDColumn.ColumnName) = oViewClientes(0)(Clientes.IDClienteColumn.ColumnName)

                End If

            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Gives each newly created client without an account code a subaccount code, then creates or
    ''' refreshes a subaccount for every current client that has a code. The subaccount takes its
    ''' tax number, name and address data from the client. The rows are only changed in oSubCuentas;
    ''' Guardar writes them afterwards with oSubCuentas.Actualizar.
    ''' </summary>
    Private Sub ActualizaSubCuentasNuevas(ByRef oSubCuentas As SubCuentasDS)
        Try
            Dim i As Integer
            Dim sCodSubCuenta As String
            oSubCuentas.Cargar(DameCuentasContablesCargadas)

            Dim oView As New DataView
            oView.Table = Clientes

            For i = 0 To oView.Count - 1

                With CType(oView(i).Row, ClientesDS.ClientesRow)

                    ' Only clients created in this session (negative TempIDCliente) with a blank
                    ' CuentaContable get an automatic code; existing clients keep whatever code
                    ' they have.
                    If Trim(.CuentaContable) = String.Empty AndAlso Not .IsTempIDClienteNull AndAlso .TempIDCliente < 0 Then
                        ' The code is 43 followed by IDCliente formatted with the accounting
                        ' digits format. For instance, with a six-zero format, client 857 gets
                        ' 43000857.
                        sCodSubCuenta = "43" & .IDCliente.ToString(DameFormatStringDigitosContabilidad)

                        If oSubCuentas.ExisteSubCuenta(sCodSubCuenta) Then
                            ' When that code is already used, DameProximaSubCuenta("43") supplies
                            ' the code to use instead.
                            sCodSubCuenta = oSubCuentas.DameProximaSubCuenta("43")
                        End If

                        .CuentaContable = sCodSubCuenta
                    End If

                    ' Applies to every current client with a code, new or existing, so subaccount
                    ' data follows edits to the client.
                    If Trim(.CuentaContable) <> String.Empty Then

                        If Not IsNothing(oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable)) Then
                            oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).CIF = .CIF
                            oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).CodPostal = DameCodPostal(.IDCliente)
                            ' The name is cut to the Concepto column's MaxLength. For example, a
                            ' limit of 40 keeps the first 40 characters of a 55-character name.
                            If .NombreComercial.Length > oSubCuentas.SubCuentas.ConceptoColumn.MaxLength Then
                                oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).Concepto = .NombreComercial.Substring(0, oSubCuentas.SubCuentas.ConceptoColumn.MaxLength)
                            Else
                                oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).Concepto = .NombreComercial
                            End If
                            oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).Direccion = DameDireccion(.IDCliente)
                            oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).Poblacion = DamePoblacion(.IDCliente)
                            oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).Provincia = DameProvincia(.IDCliente)
                            oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).SujetoID = .IDCliente
                            oSubCuentas.SubCuentas.FindByCuentaContable(.CuentaContable).TipoSujetoID = 1
                        Else
                            ' Clients whose code has no subaccount yet get a new one built from
                            ' the same values as the update branch.
                            oSubCuentas.Nuevo(.CuentaContable, .CIF, DameCodPostal(.IDCliente), .NombreComercial, DameDireccion(.IDCliente), _
                                              DamePoblacion(.IDCliente), DameProvincia(.IDCliente), .IDCliente, 1)
                        End If
                    End If

                End With
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub


#Region "Dame"


    ''' <summary>
    ''' Looks up a client ID by business name with LIKE, after trimming the name and doubling single
    ''' quotes so the name stays inside the SQL string literal.
    ''' </summary>
    Public Shared Function DameIDCliente(ByVal RazonSocial As String) As Integer

        Try
            Return ConsultaDevuelveValor("SELECT IDCliente FROM clientes WHERE RazonSocial LIKE '" & Trim(RazonSocial).Replace("'", "''") & "'", TipoValor.ID)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameRazonSocial(ByVal IDCliente As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT RazonSocial FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try

    End Function


    Public Shared Function DameNombreComercial(ByVal IDCliente As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT NombreComercial FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Returns the street of the client's default address. When the lookup of the default address
    ''' yields -1, it falls back to the first address row the server returns for that client.
    ''' DameCodPostal, DamePoblacion, DameProvincia and DamePais use the same two-step lookup for
    ''' their own column.
    ''' </summary>
    Public Shared Function DameDireccion(ByVal IDCliente As Integer) As String
        Try
            Dim iIDClienteDireccion As Integer

            iIDClienteDireccion = ConsultaDevuelveValor("SELECT IDClienteDireccion FROM Clientes_Direcciones" & _
                                                        " WHERE ClienteID=" & IDCliente & " AND Predeterminada=1", TipoValor.ID)

            If iIDClienteDireccion <> -1 Then
                Return ConsultaDevuelveValor("SELECT Direccion FROM Clientes_Direcciones WHERE IDClienteDireccion=" & iIDClienteDireccion, TipoValor.Texto)
            Else
                Return ConsultaDevuelveValor("SELECT TOP 1 Direccion FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente, TipoValor.Texto)
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameCodPostal(ByVal IDCliente As Integer) As String
        Try
            Dim iIDClienteDireccion As Integer

            iIDClienteDireccion = ConsultaDevuelveValor("SELECT IDClienteDireccion FROM Clientes_Direcciones" & _
                                                        " WHERE ClienteID=" & IDCliente & " AND Predeterminada=1", TipoValor.ID)

            If iIDClienteDireccion <> -1 Then
                Return ConsultaDevuelveValor("SELECT CodPostal FROM Clientes_Direcciones WHERE IDClienteDireccion=" & iIDClienteDireccion, TipoValor.Texto)
            Else
                Return ConsultaDevuelveValor("SELECT TOP 1 CodPostal FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente, TipoValor.Texto)
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DamePoblacion(ByVal IDCliente As Integer) As String
        Try
            Dim iIDClienteDireccion As Integer

            iIDClienteDireccion = ConsultaDevuelveValor("SELECT IDClienteDireccion FROM Clientes_Direcciones" & _
                                                        " WHERE ClienteID=" & IDCliente & " AND Predeterminada=1", TipoValor.ID)

            If iIDClienteDireccion <> -1 Then
                Return ConsultaDevuelveValor("SELECT Poblacion FROM Clientes_Direcciones WHERE IDClienteDireccion=" & iIDClienteDireccion, TipoValor.Texto)
            Else
                Return ConsultaDevuelveValor("SELECT TOP 1 Poblacion FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente, TipoValor.Texto)
            End If



        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameProvincia(ByVal IDCliente As Integer) As String
        Try
            Dim iIDClienteDireccion As Integer

            iIDClienteDireccion = ConsultaDevuelveValor("SELECT IDClienteDireccion FROM Clientes_Direcciones" & _
                                                       " WHERE ClienteID=" & IDCliente & " AND Predeterminada=1", TipoValor.ID)

            If iIDClienteDireccion <> -1 Then
                Return ConsultaDevuelveValor("SELECT Provincia FROM Clientes_Direcciones WHERE IDClienteDireccion=" & iIDClienteDireccion, TipoValor.Texto)
            Else
                Return ConsultaDevuelveValor("SELECT TOP 1 Provincia FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente, TipoValor.Texto)
            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DamePais(ByVal IDCliente As Integer) As String
        Try
            Dim iIDClienteDireccion As Integer

            iIDClienteDireccion = ConsultaDevuelveValor("SELECT IDClienteDireccion FROM Clientes_Direcciones" & _
                                                       " WHERE ClienteID=" & IDCliente & " AND Predeterminada=1", TipoValor.ID)

            If iIDClienteDireccion <> -1 Then
                Return ConsultaDevuelveValor("SELECT Pais FROM Clientes_Direcciones WHERE IDClienteDireccion=" & iIDClienteDireccion, TipoValor.Texto)
            Else
                Return ConsultaDevuelveValor("SELECT TOP 1 Pais FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente, TipoValor.Texto)
            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Reads a column straight from one address by its IDClienteDireccion, with no default or
    ''' fallback logic. The four functions that follow work the same way for postal code, town,
    ''' province and country.
    ''' </summary>
    Public Shared Function DameDireccionDesdeClienteDireccion(ByVal IDClienteDireccion As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT Direccion FROM Clientes_Direcciones WHERE IDClienteDireccion=" & IDClienteDireccion, TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try

    End Function


    Public Shared Function DameCodPostalDesdeClienteDireccion(ByVal IDClienteDireccion As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT CodPostal FROM Clientes_Direcciones WHERE IDClienteDireccion=" & IDClienteDireccion, TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DamePoblacionDesdeClienteDireccion(ByVal IDClienteDireccion As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT Poblacion FROM Clientes_Direcciones WHERE IDClienteDireccion=" & IDClienteDireccion, TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameProvinciaDesdeClienteDireccion(ByVal IDClienteDireccion As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT Provincia FROM Clientes_Direcciones WHERE IDClienteDireccion=" & IDClienteDireccion, TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DamePaisDesdeClienteDireccion(ByVal IDClienteDireccion As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT Pais FROM Clientes_Direcciones WHERE IDClienteDireccion=" & IDClienteDireccion, TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region



End Class
