Imports EnlaceDatos.TarifasDSTableAdapters

Partial Public Class TarifasDS

    Private taTarifas As TarifasTableAdapter
    ''' <summary>
    ''' Nesting depth of QuitarEventos. Zero means the ColumnChanged and TarifasRowChanged handlers
    ''' are attached.
    ''' </summary>
    Dim iEventos As Integer = 0



#Region "Pre e Init"


    ''' <summary>
    ''' Inicializa el adaptador con los datos de la conexion.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TarifasDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taTarifas = New TarifasTableAdapter
        ' Must be set before any row is created, or the Handles clauses on _Tarifas have no table
        ' to listen to.
        _Tarifas = Tarifas

        taTarifas.Connection.ConnectionString = Comun.CadenaConexion

        Tarifas.TempValidaColumn.DefaultValue = False


    End Sub


#End Region

#Region "PadreEventos"

#Region "Tarifas"


    ''' <summary>
    ''' Tarifas is kept in a WithEvents field so the Handles clauses can bind to it. QuitarEventos
    ''' detaches only ColumnChanged and TarifasRowChanged. TableNewRow always stays attached.
    ''' </summary>
    Private WithEvents _Tarifas As TarifasDataTable
    ''' <summary>
    ''' Inicializa los valores para una nueva linea
    '''' </summary>
    ''' <param name="sender">Request</param>
    ''' <param name="e">Event Parameters</param>
    ''' <remarks></remarks>
    Private Sub _Tarifas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Tarifas.TableNewRow
        ' Events are off so that filling in the defaults does not run the column rules on a
        ' half-built row.
        QuitarEventos()

        Try
            Dim laFila As TarifasRow = e.Row
            
            laFila.Acumulable = False
            laFila.CantidadMin = 0
            ' A new line applies from today. The loaders require FechaInicio on or before the
            ' requested date, so it is not used for earlier dates.
            laFila.FechaInicio = Date.Today
            laFila.TempArticulo = String.Empty
            laFila.TempCliente = String.Empty
            laFila.TempFamilia = String.Empty
            laFila.TempProveedor = String.Empty
            laFila.TempSector = String.Empty
            laFila.TempSubFamilia = String.Empty
            ' TempTipoTarifa does not allow nulls, so it must be filled before the row is added.
            laFila.TempTipoTarifa = String.Empty
            laFila.TempZonaVentas = String.Empty     'Para que no salga vacio al buscar alguna zona de ventas en la cuadricula de actualizacion de clientes
            laFila.TempFormaTarifa = String.Empty
            ' New rows start with priority 99999.
            laFila.TempPrioridad = 99999
            laFila.TempValida = False
            laFila = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub


    ''' <summary>
    ''' Keeps each line consistent. Only one of family, subfamily or article is set. Only one of
    ''' sales zone, sector, client or supplier is set. A line holds either a price or a discount.
    ''' Grouped lines (no article) cannot hold a price. The handler runs after the value is stored,
    ''' so writing DBNull back to the same column undoes the edit. Events are off while it writes,
    ''' so its own writes do not re-enter it.
    ''' </summary>
    Private Sub _Tarifas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Tarifas.ColumnChanged
        QuitarEventos()

        Try
            Dim laFila As TarifasRow = e.Row

            'Comprueba si hay relacion de descuento en lineas con precio
            Select Case e.Column.ColumnName
                'Comprueba si hay precios acumulables, saltaría en actualización automatica, tambien puede ocurrir en la tabla pero no se guarda la fila
                Case Tarifas.AcumulableColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        If e.ProposedValue = True Then
                            If Not laFila.IsPrecioNull Then
                                laFila(Tarifas.AcumulableColumn.ColumnName) = False
                                RaiseEvent onErrorPrecioAcumulable()
                                ' Exit Sub still passes through Finally, so PonerEventos runs and
                                ' the counter stays balanced.
                                Exit Sub
                            End If
                        End If
                    End If


                Case Tarifas.PrecioColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then

                        'Esto deberia de estar en la validacion
                        laFila(Tarifas.DtoColumn.ColumnName) = DBNull.Value     '' SI SE INTRODUCE PRECIO, EL DTOTO SE BORRA
                        ' A line with no article is a grouped line. Its new price is undone and it
                        ' becomes a zero discount line. Dto is set while events are off, so the
                        ' Dto case does not clear the price again.
                        If laFila.IsArticuloIDNull Then 'Si no es un artículo se trata de una tarifa agrupada
                            laFila(Tarifas.PrecioColumn.ColumnName) = DBNull.Value 'Se sale de la validacion de tarifa sin precio
                            laFila.Dto = 0  'Borra el descuento
                            RaiseEvent onErrorAgrupacionConPrecio()
                            Exit Sub
                        Else
                            If laFila.Acumulable = True Then
                                laFila.Acumulable = False   'Pone el acumulable a false, si no se pone salta una validacion en la cuadricula de tarifas
                                RaiseEvent onErrorPrecioAcumulable()
                                Exit Sub
                            End If
                        End If
                    End If

                ' Price and discount are exclusive, so a new discount clears the price.
                Case Tarifas.DtoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        laFila(Tarifas.PrecioColumn.ColumnName) = DBNull.Value
                    End If

                Case Tarifas.FamiliaIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        laFila(Tarifas.SubFamiliaIDColumn.ColumnName) = DBNull.Value
                        laFila(Tarifas.ArticuloIDColumn.ColumnName) = DBNull.Value

                        laFila(Tarifas.TempFamiliaColumn.ColumnName) = FamiliasDS.DameDescripcionFamilia(e.ProposedValue)
                        laFila(Tarifas.TempSubFamiliaColumn.ColumnName) = String.Empty
                        laFila(Tarifas.TempArticuloColumn.ColumnName) = String.Empty

                        If Not laFila.IsPrecioNull Then
                            laFila(Tarifas.PrecioColumn.ColumnName) = DBNull.Value  'Borra el precio
                            laFila.Dto = 0  'Borra el descuento
                            RaiseEvent onErrorAgrupacionConPrecio()
                        End If
                    End If

                Case Tarifas.SubFamiliaIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        laFila(Tarifas.FamiliaIDColumn.ColumnName) = DBNull.Value
                        laFila(Tarifas.ArticuloIDColumn.ColumnName) = DBNull.Value

                        laFila(Tarifas.TempSubFamiliaColumn.ColumnName) = FamiliasDS.DameDescripcionSubFamilia(e.ProposedValue)
                        laFila(Tarifas.TempFamiliaColumn.ColumnName) = String.Empty
                        laFila(Tarifas.TempArticuloColumn.ColumnName) = String.Empty

                        If Not laFila.IsPrecioNull Then
                            laFila(Tarifas.PrecioColumn.ColumnName) = DBNull.Value  'Borra el precio
                            laFila.Dto = 0  'Borra el descuento
                            RaiseEvent onErrorAgrupacionConPrecio()
                        End If
                    End If

                Case Tarifas.ArticuloIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        laFila(Tarifas.FamiliaIDColumn.ColumnName) = DBNull.Value
                        laFila(Tarifas.SubFamiliaIDColumn.ColumnName) = DBNull.Value

                        laFila(Tarifas.TempArticuloColumn.ColumnName) = ArticulosDS.DameDescripcion(e.ProposedValue)
                        laFila(Tarifas.TempFamiliaColumn.ColumnName) = String.Empty
                        laFila(Tarifas.TempSubFamiliaColumn.ColumnName) = String.Empty
                    End If

                Case Tarifas.ZonaVentasIDColumn.ColumnName      'Zona Ventas clientes
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim laFilaZona As TarifasRow = e.Row

                        laFilaZona(Tarifas.SectorIDColumn.ColumnName) = DBNull.Value
                        laFilaZona(Tarifas.ClienteIDColumn.ColumnName) = DBNull.Value
                        laFilaZona(Tarifas.ProveedorIDColumn.ColumnName) = DBNull.Value

                        laFilaZona(Tarifas.TempZonaVentasColumn.ColumnName) = ZonaVentasDS.DameDescripcion(e.ProposedValue)
                        laFilaZona(Tarifas.TempSectorColumn.ColumnName) = String.Empty
                        laFilaZona(Tarifas.TempClienteColumn.ColumnName) = String.Empty
                        laFilaZona(Tarifas.TempProveedorColumn.ColumnName) = String.Empty

                        ' Zone and sector lines keep a price only when they also name an article.
                        ' Client and supplier cases skip this check.
                        If Not laFilaZona.IsPrecioNull Then
                            If laFilaZona.IsArticuloIDNull Then     'es una tarifa agrupada
                                laFilaZona(Tarifas.PrecioColumn.ColumnName) = DBNull.Value  'Borra el precio
                                laFilaZona.Dto = 0  'Borra el descuento
                                RaiseEvent onErrorAgrupacionConPrecio()
                            End If
                        End If
                        laFilaZona = Nothing
                    End If


                Case Tarifas.SectorIDColumn.ColumnName      'Sector Clientes y Proveedores
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim laFilaSector As TarifasRow = e.Row
                        laFilaSector(Tarifas.ZonaVentasIDColumn.ColumnName) = DBNull.Value
                        laFilaSector(Tarifas.ClienteIDColumn.ColumnName) = DBNull.Value
                        laFilaSector(Tarifas.ProveedorIDColumn.ColumnName) = DBNull.Value

                        laFilaSector(Tarifas.TempSectorColumn.ColumnName) = SectoresDS.DameDescripcion(e.ProposedValue)
                        laFilaSector(Tarifas.TempZonaVentasColumn.ColumnName) = String.Empty
                        laFilaSector(Tarifas.TempClienteColumn.ColumnName) = String.Empty
                        laFilaSector(Tarifas.TempProveedorColumn.ColumnName) = String.Empty

                        If Not laFilaSector.IsPrecioNull Then
                            If laFilaSector.IsArticuloIDNull Then     'es una tarifa agrupada
                                laFilaSector(Tarifas.PrecioColumn.ColumnName) = DBNull.Value  'Borra el precio
                                laFilaSector.Dto = 0  'Borra el descuento
                                RaiseEvent onErrorAgrupacionConPrecio()
                            End If
                        End If
                        laFilaSector = Nothing
                    End If


                Case Tarifas.ClienteIDColumn.ColumnName     'Clientes
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim laFilaCliente As TarifasRow = e.Row
                        laFilaCliente(Tarifas.ZonaVentasIDColumn.ColumnName) = DBNull.Value
                        laFilaCliente(Tarifas.SectorIDColumn.ColumnName) = DBNull.Value
                        laFilaCliente(Tarifas.ProveedorIDColumn.ColumnName) = DBNull.Value

                        laFilaCliente(Tarifas.TempClienteColumn.ColumnName) = ClientesDS.DameNombreComercial(e.ProposedValue)
                        laFilaCliente(Tarifas.TempZonaVentasColumn.ColumnName) = String.Empty
                        laFilaCliente(Tarifas.TempSectorColumn.ColumnName) = String.Empty
                        laFilaCliente(Tarifas.TempProveedorColumn.ColumnName) = String.Empty
                        laFilaCliente = Nothing
                    End If

                Case Tarifas.ProveedorIDColumn.ColumnName       'Proveedores
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim laFilaProveedor As TarifasRow = e.Row
                        laFilaProveedor(Tarifas.ZonaVentasIDColumn.ColumnName) = DBNull.Value
                        laFilaProveedor(Tarifas.SectorIDColumn.ColumnName) = DBNull.Value
                        laFilaProveedor(Tarifas.ClienteIDColumn.ColumnName) = DBNull.Value

                        laFilaProveedor(Tarifas.TempProveedorColumn.ColumnName) = ProveedoresDS.DameNombreComercial(e.ProposedValue)
                        laFilaProveedor(Tarifas.TempZonaVentasColumn.ColumnName) = String.Empty
                        laFilaProveedor(Tarifas.TempSectorColumn.ColumnName) = String.Empty
                        laFilaProveedor(Tarifas.TempClienteColumn.ColumnName) = String.Empty
                        laFilaProveedor = Nothing
                    End If
            End Select
            laFila = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub


    ''' <summary>
    ''' Guarantees every saved row is a price line or a discount line. A row with neither gets
    ''' Precio 0 if it names an article, client or supplier, and Dto 0 otherwise. Events are off
    ''' here, so setting Precio does not trigger the ColumnChanged rule that clears Dto.
    ''' </summary>
    Private Sub _Tarifas_tarifasRowChanged(ByVal sender As Object, ByVal e As TarifasRowChangeEvent) Handles _Tarifas.TarifasRowChanged
        Try
            QuitarEventos()
            If e.Row.IsPrecioNull And e.Row.IsDtoNull Then      'Esto os botaria con la validacion
                'Algun error o nada
                If Not e.Row.IsArticuloIDNull Or Not e.Row.IsClienteIDNull Or Not e.Row.IsProveedorIDNull Then
                    'es un artículo o cliente o proveedor
                    e.Row.Precio = 0 '## INICIALIZAR TARIFA DE PRECIO##
                Else
                    e.Row.Dto = 0 '## INICIALIZAR TARIFA DE DESCUENTO ##
                End If
            End If
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub


#End Region

#End Region

#Region "GuardarActualizar"

    ''' <summary>
    ''' Guarda en la base de datos los cambios realizados en el dataset.
    ''' </summary>
    ''' <returns>Numero de filas actualizadas.</returns>
    ''' <remarks>Todos los cambios deben hacerse en el dataset con EndInit a True.</remarks>
    Public Function Guardar() As Integer
        Try
            ' Complete is reached only if Actualizar returns without throwing.
            Using TransVALLELOR As New TransaccionVALLELOR
                Dim RegActualizados As Integer = Actualizar()
                TransVALLELOR.Complete()
                Return RegActualizados
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Actualiza los datos en la base de datos.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Actualizar(Optional ByVal TipoRows As DataViewRowState = CType(-1, DataViewRowState)) As Integer
        QuitarEventos()

        Try
            Select Case TipoRows
                ' The default -1 sends the whole table to the adapter. Any other value sends only
                ' rows in that state, selected with an empty filter and sort. For example, Deleted
                ' sends only the deletions.
                Case CType(-1, DataViewRowState)
                    Return taTarifas.Update(Me.Tarifas)

                Case Else
                    Return taTarifas.Update(Me.Tarifas.Select("", "", TipoRows))
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' Indica si hay cambios pendientes de guardar.
    ''' </summary>
    ''' <returns> True si hay cambios pendientes 
    '''           False si no hay cambios pendientes </returns>
    ''' <remarks></remarks>
    Public Function TieneCambios() As Boolean
        Try
            ' GetChanges returns Nothing when no row is added, modified or deleted.
            If Not IsNothing(Me.Tarifas.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Agregar/Eliminar"

#Region "Nuevos"

    ''' <summary>
    ''' Función que crea una línea de tarifa para un artículo.
    ''' Deja el sujeto de la tarifa (empresa, proveedores o clientes) en blanco.
    ''' </summary>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Puede ser Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <returns>ID de la línea de tarifa creada.</returns>
    ''' <remarks></remarks>
    Public Function NuevoArticulo(ByVal IDArticulo As Integer, ByVal IDTipoTarifa As Integer) As Integer
        Try
            Dim NT As TarifasRow
            NT = Me.Tarifas.NewTarifasRow

            ' This method does not turn events off. With handlers attached, adding a row that has
            ' no Precio and no Dto makes RowChanged set Precio to 0.
            NT.ArticuloID = IDArticulo
            NT.TipoTarifaID = IDTipoTarifa
            Me.Tarifas.AddTarifasRow(NT)

            ' Until the row is saved, IDTarifa is the local auto-increment value, which counts
            ' down from -1 (for example -1, then -2).
            Return NT.IDTarifa
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Función que crea una línea de tarifa para un artículo.
    ''' Deja el sujeto de la tarifa (empresa, proveedores o clientes) en blanco.
    ''' </summary>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Puede ser Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <returns>ID de la línea de tarifa creada.</returns>
    ''' <remarks></remarks>
    Public Function NuevoArticulo(ByVal Vista As DataView, ByVal IDArticulo As Integer, ByVal IDTipoTarifa As Integer) As DataRowView
        Try
            ' Events are off, so setting ArticuloID does not fill TempArticulo or clear the family
            ' columns. The row also stays pending in the view until the caller ends the edit.
            QuitarEventos()

            Dim NT As TarifasRow

            Dim Fila As DataRowView = Vista.AddNew
            NT = Fila.Row
            NT.ArticuloID = IDArticulo
            NT.TipoTarifaID = IDTipoTarifa

            Return Fila
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function


    ''' <summary>
    ''' Función que crea una línea de tarifa para un cliente.
    ''' Deja el artículo de la línea en blanco.
    ''' </summary>
    ''' <param name="IDCliente">ID del cliente</param>
    ''' <returns>ID de la línea de tarifa creada</returns>
    ''' <remarks></remarks>
    Public Function NuevoCliente(ByVal IDCliente As Integer) As Integer
        Try
            Dim NT As TarifasRow
            NT = Me.Tarifas.NewTarifasRow

            NT.ClienteID = IDCliente
            NT.TipoTarifaID = 2
            ' Starting with Dto 0 makes the line a discount line, so RowChanged does not give it
            ' Precio 0.
            NT.Dto = 0
            Me.Tarifas.AddTarifasRow(NT)

            Return NT.IDTarifa
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Función que crea una línea de tarifa para un cliente.
    ''' Deja el artículo de la línea en blanco.
    ''' </summary>
    ''' <param name="IDCliente">ID del cliente</param>
    ''' <returns>ID de la línea de tarifa creada</returns>
    ''' <remarks></remarks>
    Public Function NuevoCliente(ByVal Vista As DataView, ByVal IDCliente As Integer) As DataRowView
        Try
            QuitarEventos()

            Dim NT As TarifasRow

            Dim Fila As DataRowView = Vista.AddNew
            NT = Fila.Row
            NT.ClienteID = IDCliente
            NT.TipoTarifaID = 2
            NT.Dto = 0

            Return Fila
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function


    ''' <summary>
    ''' Función que crea una línea de tarifa para un proveedor.
    ''' Deja el artículo de la línea en blanco.
    ''' </summary>
    ''' <param name="IDProveedor">ID del proveedor</param>
    ''' <returns>ID de la línea de tarifa creada</returns>
    ''' <remarks></remarks>
    Public Function NuevoProveedor(ByVal IDProveedor As Integer) As Integer
        Try
            Dim NT As TarifasRow
            NT = Me.Tarifas.NewTarifasRow

            NT.ProveedorID = IDProveedor
            NT.TipoTarifaID = 1
            NT.Dto = 0
            Me.Tarifas.AddTarifasRow(NT)

            Return NT.IDTarifa
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Función que crea una línea de tarifa para un proveedor.
    ''' Deja el artículo de la línea en blanco.
    ''' </summary>
    ''' <param name="IDProveedor">ID del proveedor</param>
    ''' <returns>ID de la línea de tarifa creada</returns>
    ''' <remarks></remarks>
    Public Function NuevoProveedor(ByVal Vista As DataView, ByVal IDProveedor As Integer) As DataRowView
        Try
            QuitarEventos()

            Dim NT As TarifasRow

            Dim Fila As DataRowView = Vista.AddNew
            NT = Fila.Row
            NT.ProveedorID = IDProveedor
            NT.TipoTarifaID = 1
            NT.Dto = 0

            Return Fila
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function


    ''' <summary>
    ''' Función que crea una línea de tarifa para una familia.
    ''' Deja el proveedor o el cliente de la línea en blanco.
    ''' </summary>
    ''' <param name="IDFamilia">ID de la familia</param>
    ''' <param name="IDTipoTarifa">ID del tipo de la tarifa. Puede ser Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <returns>ID de la línea de tarifa creada</returns>
    ''' <remarks></remarks>
    Public Function NuevaFamilia(ByVal IDFamilia As Integer, ByVal IDTipoTarifa As Integer) As Integer
        Try
            ' Events are off, so TempFamilia is not filled from FamiliaID on this path.
            QuitarEventos()

            Dim NT As TarifasRow
            NT = Me.Tarifas.NewTarifasRow

            NT.FamiliaID = IDFamilia
            NT.TipoTarifaID = IDTipoTarifa
            NT.Dto = 0
            Me.Tarifas.AddTarifasRow(NT)

            Return NT.IDTarifa
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Función que crea una línea de tarifa para una subfamilia.
    ''' Deja el proveedor o el cliente de la línea en blanco.
    ''' </summary>
    ''' <param name="IDSubFamilia">ID de la subfamilia</param>
    ''' <param name="IDTipoTarifa">ID del tipo de la tarifa. Puede ser Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <returns>ID de la línea de tarifa creada.</returns>
    ''' <remarks></remarks>
    Public Function NuevaSubFamilia(ByVal IDSubFamilia As Integer, ByVal IDTipoTarifa As Integer) As Integer
        Try
            QuitarEventos()

            Dim NT As TarifasRow
            NT = Me.Tarifas.NewTarifasRow

            NT.SubFamiliaID = IDSubFamilia
            NT.TipoTarifaID = IDTipoTarifa
            NT.Dto = 0
            Me.Tarifas.AddTarifasRow(NT)

            Return NT.IDTarifa
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function


    ''' <summary>
    ''' Función que crea una línea de tarifa para una zona de venta.
    ''' Deja el cliente de la línea en blanco.
    ''' </summary>
    ''' <param name="IDZonaVentas">ID de la zona de ventas</param>
    ''' <returns>ID de la línea de tarifa creada.</returns>
    ''' <remarks></remarks>
    Public Function NuevaZonaVentas(ByVal IDZonaVentas As Integer) As Integer
        Try
            QuitarEventos()

            Dim NT As TarifasRow
            NT = Me.Tarifas.NewTarifasRow

            NT.ZonaVentasID = IDZonaVentas
            NT.TipoTarifaID = 2
            NT.Dto = 0
            Me.Tarifas.AddTarifasRow(NT)

            Return NT.IDTarifa
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Función que crea una línea de tarifa para un sector.
    ''' Deja el proveedor o el cliente de la línea en blanco.
    ''' </summary>
    ''' <param name="IDSector">ID del sector</param>
    ''' <param name="IDTipoTarifa">ID del tipo de la tarifa. Puede ser Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <returns>ID de la línea de tarifa creada</returns>
    ''' <remarks></remarks>
    Public Function NuevoSector(ByVal IDSector As Integer, ByVal IDTipoTarifa As Integer) As Integer
        Try
            QuitarEventos()

            Dim NT As TarifasRow
            NT = Me.Tarifas.NewTarifasRow

            NT.SectorID = IDSector
            NT.TipoTarifaID = IDTipoTarifa
            NT.Dto = 0
            Me.Tarifas.AddTarifasRow(NT)

            Return NT.IDTarifa
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Procedimiento que borra una lñinea de tarifa.
    ''' </summary>
    ''' <param name="IDTarifa">ID de la línea de tarifa</param>
    ''' <remarks></remarks>
    Public Sub EliminarTarifa(ByVal IDTarifa As Integer)
        Try
            ' An ID that is not loaded is ignored. Delete only marks the row, and it reaches the
            ' database on the next Actualizar.
            If Not IsNothing(Me.Tarifas.FindByIDTarifa(IDTarifa)) Then
                Me.Tarifas.FindByIDTarifa(IDTarifa).Delete()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


#End Region

#Region "Control de Eventos"

    ''' <summary>
    ''' Función que desconecta los eventos
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub QuitarEventos()
        Try
            ' Calls nest. Handlers are detached only on the first call and reattached only when
            ' the count returns to zero, so every QuitarEventos must be matched by exactly one
            ' PonerEventos, normally in a Finally block. A missing or extra call leaves the
            ' handlers off, or attaches them twice so they run twice per change.
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _Tarifas.ColumnChanged, AddressOf _Tarifas_ColumnChanged
                RemoveHandler _Tarifas.TarifasRowChanged, AddressOf _Tarifas_tarifasRowChanged
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Función que conecta los eventos
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Tarifas.ColumnChanged, AddressOf _Tarifas_ColumnChanged
                AddHandler _Tarifas.TarifasRowChanged, AddressOf _Tarifas_tarifasRowChanged
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


#End Region

#Region "Consultas"

#Region "Precio"

    ''' <summary>
    ''' Estructura que almacena el precio y el descuento obtenidos para un artículo, cliente o proveedor.
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure InfoPrecio
        Dim Precio As Decimal
        Dim Dto As Decimal
        ''' <summary>
        ''' Both views filter the dataset's own table and follow any later reload of it.
        ''' </summary>
        Dim LineasPrecio As DataView
        Dim LineasDto As DataView
    End Structure

    ''' <summary>
    ''' Función que devuelve el precio y el descuento para un artículo, 
    ''' cliente o proveedor, cantidad, fecha y precio determinados.
    ''' </summary>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Puede ser Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <param name="IDSujeto">ID del sujeto (Cliente o proveedor).</param>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <param name="Fecha">Fecha para la que se pide el precio</param>
    ''' <param name="Cantidad">Cantidad para la que se pide el precio.</param>
    ''' <returns>InfoPrecio con el precio y el descuento.</returns>
    ''' <remarks>No incluye el dto de cliente por encargo</remarks>
    Public Function DamePrecio(ByVal IDTipoTarifa As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Cantidad As Decimal) As InfoPrecio
        ' Loading replaces whatever rows this dataset held. The views are built on the table
        ' before loading and only filter it, so they show the lines loaded below. They are
        ' returned live in InfoPrecio and change if the dataset is loaded again.
        Try
            'Esto se falta en el CargaTarifa

            Dim LineasPrecio As New DataView
            Dim LineasDto As New DataView
            Dim Indice As Integer
            Dim InfoPrec As InfoPrecio

            LineasPrecio.Table = Me.Tarifas
            ' Price lines are those with no discount. Ascending order puts the lowest price at
            ' index 0.
            LineasPrecio.RowFilter = "Dto IS NULL"
            LineasPrecio.Sort = "Precio ASC"

            LineasDto.Table = Me.Tarifas
            LineasDto.RowFilter = "Precio IS NULL"
            ' Acumulable ASC lists non-cumulative lines first, then each group from the highest
            ' discount down.
            LineasDto.Sort = "Acumulable ASC, Dto DESC"

            InfoPrec.Precio = 0
            InfoPrec.Dto = 0

            InfoPrec.LineasPrecio = LineasPrecio
            InfoPrec.LineasDto = LineasDto

            Dim IDFormaTarifa As Integer

            '' Recupera el último precio de compra si está instaurado en el programa y el artículo tiene compras realizadas
            '' NO TIENE EN CUENTA EL DESCUENTO ASOCIADO A LA COMPRA
            '' SI NO SE DEVOLVIERA EN SI CERO, SINO EL IMPORTE DE LA COMPRA, SE PASA A LA TARIFA
            If IDTipoTarifa = 1 Then      'tarifa proveedor
                ' For suppliers with this setting on and earlier purchases, the last purchase
                ' price and discount are returned at once. No lines are loaded, so the returned
                ' views show the table as it was before the call.
                If Comun.DameUsarPrecioUltimaCompra Then
                    If AlbaranesCompraDS.TieneCompras(IDArticulo) Then
                        InfoPrec.Precio = AlbaranesCompraDS.DamePrecioUltimaCompra(IDArticulo)
                        InfoPrec.Dto = AlbaranesCompraDS.DameDtoUltimaCompra(IDArticulo)

                        Return InfoPrec
                    End If
                End If
            End If


            'primero: PRECIO EXACTO
            'Con el precio exacto ya no se hace nada más
            If CargarTarifasPrecioSujeto(IDTipoTarifa, IDSujeto, IDArticulo, Fecha, Cantidad) = 0 Then

                'pasar el segundo paso con TarifaEmpresa
                If IDTipoTarifa = 1 Then    'tarifas proveedores
                    IDFormaTarifa = ProveedoresDS.DameFormaTarifaID(IDSujeto)
                Else    'tarifas de clientes
                    IDFormaTarifa = ClientesDS.DameFormaTarifaID(IDSujeto)
                End If

                ' -1 means the subject has no price form of its own, so the company's price form
                ' is tried.
                If IDFormaTarifa = -1 Then
                    IDFormaTarifa = EmpresaDS.DameFormaTarifaID()
                End If
                If IDFormaTarifa <> -1 Then
                    If CargarTarifasPrecioFormaTarifa(IDTipoTarifa, IDFormaTarifa, IDArticulo, Fecha, Cantidad) = 0 Then
                        CargarTarifasPrecioArticulo(IDTipoTarifa, IDArticulo, Fecha, Cantidad)
                    End If
                Else
                    CargarTarifasPrecioArticulo(IDTipoTarifa, IDArticulo, Fecha, Cantidad)
                End If
            End If

            'Se asigna el precio. Se toma el de la línea de precio más 
            'baja porque la cuadrícula de tarifas es de sólo lectura y
            'no puede haber varias líneas de precio validadas para la misma
            'fecha y cantidad.
            If LineasPrecio.Count > 0 Then
                ' TempValida marks the line that supplied the value, so callers can show which
                ' lines were used.
                LineasPrecio(0).Item(Tarifas.TempValidaColumn.ColumnName) = True
                InfoPrec.Precio = LineasPrecio(0).Item(Tarifas.PrecioColumn.ColumnName)
            End If

            'tercero: PRECIOS ACUMULABLES (Si tiene precio no tiene mas descuentos asociados, ya que se le asigno el precio en el paso anterior)
            'Acumulable: Se aplica el descuento de la línea y el del
            'descuento general.

            'segundo: DESCUENTOS
            'No acumulable: se usa sólo la línea con mayor descuento
            'y no se considera el descuento general.

            CargarTarifasDescuento(IDTipoTarifa, IDSujeto, IDArticulo, Fecha, Cantidad, False)

            Dim LineasAcumulable As New DataView
            LineasAcumulable.Table = Me.Tarifas
            ' All cumulative discounts are summed, then the single largest non-cumulative one is
            ' added. Example: cumulative 5 and 3 with non-cumulative 10 and 7 gives 5 + 3 + 10 =
            ' 18. The discounts are added together, not compounded.
            LineasAcumulable.RowFilter = "Precio IS NULL AND Acumulable=1"

            For Indice = 0 To LineasAcumulable.Count - 1
                LineasAcumulable(Indice).Item(Tarifas.TempValidaColumn.ColumnName) = True
                InfoPrec.Dto += LineasAcumulable(Indice).Item(Tarifas.DtoColumn.ColumnName)
            Next

            LineasAcumulable.RowFilter = "Precio IS NULL AND Acumulable=0"
            LineasAcumulable.Sort = "Dto DESC"
            If LineasAcumulable.Count > 0 Then
                LineasAcumulable(0).Item(Tarifas.TempValidaColumn.ColumnName) = True
                InfoPrec.Dto += LineasAcumulable(0).Item(Tarifas.DtoColumn.ColumnName)
            End If

            Return InfoPrec
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Función que devuelve el precio una línea de tarifa de precio.
    ''' </summary>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Puede ser Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <param name="IDArticulo">ID del artículo.</param>
    ''' <param name="IDFormaTarifa">ID de la forma de tarifa.</param>
    ''' <returns>Precio para la línea de tarifa.</returns>
    ''' <remarks></remarks>
    Public Shared Function DamePrecioTarifa(ByVal IDTipoTarifa As Integer, ByVal IDArticulo As Integer, ByVal IDFormaTarifa As Integer) As Decimal
        Try
            ' Reads the database directly, not the loaded rows.
            Return Comun.ConsultaDevuelveValor("SELECT TOP 1 Precio FROM Tarifas WHERE TipoTarifaID=" & IDTipoTarifa & " AND ArticuloID=" & IDArticulo & " AND FormaTarifaID=" & IDFormaTarifa, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Función que devuelve si existe una tarifa para un artículo
    ''' </summary>
    ''' <param name="IDFormaTarifa"></param>
    ''' <param name="IDArticulo"></param>
    ''' <param name="IDTipoTarifa"></param>
    ''' <returns>True -> Si exite la tarifa</returns>
    ''' <remarks></remarks>
    Public Function ExisteTarifaArticulo(ByVal IDFormaTarifa As Integer, ByVal IDArticulo As String, ByVal IDTipoTarifa As Integer) As Boolean
        Try
            Dim lineas() As TarifasRow

            ' Only the rows loaded in this dataset are checked. IDArticulo is placed unquoted in
            ' the filter, so it must hold a number.
            lineas = Me.Tarifas.Select("TipoTarifaID=" & IDTipoTarifa & " AND FormaTarifaID=" & IDFormaTarifa & " AND ArticuloID=" & IDArticulo)

            If lineas.Length > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Función que devuelve si existe una tarifa para un cliente, familia, subfamilia o artículo
    ''' </summary>
    ''' <returns>True -> Si exite la tarifa</returns>
    ''' <remarks></remarks>
    Public Function ExisteTarifaCliente(ByVal IDCliente As String, ByVal IDFamilia As Integer, ByVal IDSubFamilia As Integer, ByVal IDArticulo As Integer) As Boolean
        Try
            Dim lineas() As TarifasRow
            ' A value of -1 for family, subfamily or article leaves that column out of the filter.
            lineas = Me.Tarifas.Select("ClienteID=" & IDCliente & " AND TipoTarifaID=2" & _
                                       IIf(IDFamilia <> -1, " AND FamiliaID=" & IDFamilia, "") & _
                                       IIf(IDSubFamilia <> -1, " AND SubFamiliaID=" & IDSubFamilia, "") & _
                                       IIf(IDArticulo <> -1, " AND ArticuloID=" & IDArticulo, ""))

            If lineas.Length > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Función que devuelve si existe una tarifa para un proveedor, familia, subfamilia o artículo
    ''' </summary>
    ''' <returns>True -> Si exite la tarifa</returns>
    ''' <remarks></remarks>
    Public Function ExisteTarifaProveedor(ByVal IDProveedor As String, ByVal IDFamilia As Integer, ByVal IDSubFamilia As Integer, ByVal IDArticulo As Integer) As Boolean
        Try
            Dim lineas() As TarifasRow
            lineas = Me.Tarifas.Select("ProveedorID=" & IDProveedor & " AND TipoTarifaID=1" & _
                                       IIf(IDFamilia <> -1, " AND FamiliaID=" & IDFamilia, "") & _
                                       IIf(IDSubFamilia <> -1, " AND SubFamiliaID=" & IDSubFamilia, "") & _
                                       IIf(IDArticulo <> -1, " AND ArticuloID=" & IDArticulo, ""))

            If lineas.Length > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Función que devuelve si existe una tarifa para un artículo distinta 
    ''' </summary>
    ''' <param name="IDFormaTarifa"></param>
    ''' <param name="IDArticulo"></param>
    ''' <param name="IDTipoTarifa"></param>
    ''' <returns>True -> Si exite la tarifa</returns>
    ''' <remarks></remarks>
    Public Function ExisteTarifaArticuloDistinta(ByVal IDFormaTarifa As Integer, ByVal IDArticulo As String, ByVal IDTipoTarifa As Integer, ByVal IDTarifa As Integer) As Boolean
        Try
            Dim lineas() As TarifasRow

            ' The line itself is excluded by its ID, and so is any line tied to a client,
            ' supplier, zone or sector. This finds another general line for the same article,
            ' price form and type.
            lineas = Me.Tarifas.Select("TipoTarifaID=" & IDTipoTarifa & " AND FormaTarifaID=" & IDFormaTarifa & " AND ArticuloID=" & IDArticulo & " AND ClienteID IS NULL AND ProveedorID IS NULL AND ZonaVentasID IS NULL AND SectorID IS NULL AND IDTarifa <>" & IDTarifa)

            If lineas.Length > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
