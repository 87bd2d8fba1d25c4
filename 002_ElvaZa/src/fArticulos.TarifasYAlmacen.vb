' Drives the article form's warehouse-stock grid and its purchase and sale tariff grids, and sets
' up field lengths, price formats, location captions and the optional custom fields.
' ActualizaCambiosPantalla is the hub. It runs when the current article changes and when the form
' is cleared, and it points bsAlmacen, bsTarifasCompra and bsTarifasVenta at the current article's
' IDArticulo, or at nothing when no article is loaded. The grid buttons and AddingNew handlers
' then create and remove rows in EstadoAlmacenDS1 and TarifasDS1 for that same article.
' CustomDrawCell colours the pending changes, and the dataset error events are shown as message
' boxes.
Imports EnlaceDatos
Imports EnlaceDatos.modEstadisticas
Imports EnlaceDatos.ParametroAvanzadoDS
Imports EnlaceDatos.ListaDS
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class fArticulos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Inicializacion del formulario"

    ''' <summary>
    ''' Limits the code, description and four location editors to the MaxLength of the dataset
    ''' columns they feed, so typed text cannot be longer than the column allows; any failure is
    ''' rethrown to the caller.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try

            ' Asignación de Longitudes máximas de los controles
            txtCodigo.Properties.MaxLength = ArticulosDS1.Articulos.CodigoColumn.MaxLength()
            txtDescripcion.Properties.MaxLength = ArticulosDS1.Articulos.DescripcionColumn.MaxLength()
            txtcolUbicacion1.MaxLength = EstadoAlmacenDS1.Estado_Almacen.Ubicacion1Column.MaxLength()
            txtcolUbicacion2.MaxLength = EstadoAlmacenDS1.Estado_Almacen.Ubicacion2Column.MaxLength()
            txtcolUbicacion3.MaxLength = EstadoAlmacenDS1.Estado_Almacen.Ubicacion3Column.MaxLength()
            txtcolUbicacion4.MaxLength = EstadoAlmacenDS1.Estado_Almacen.Ubicacion4Column.MaxLength()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Picks the display and edit format of the purchase and sale price columns from the configured
    ''' decimal count. For example, a value of 4 gives "0.0000", so 12.5 shows as 12.5000. A value
    ''' of 3, or any value other than 2 or 4, leaves the columns with the formats they already have.
    ''' </summary>
    Private Sub CargaDecimales()
        Try

            Select Case EnlaceDatos.Comun.DameNumDecimales
                Case 2
                    ' 2 decimales en la visualización de precios
                    colVentasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colVentasPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtVentasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtVentasPrecio.EditFormat.FormatString = "0.00"
                    colComprasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colComprasPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtComprasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtComprasPrecio.EditFormat.FormatString = "0.00"
                Case 3
                Case 4
                    ' 4 decimales en la visualización de precios
                    colVentasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colVentasPrecio.DisplayFormat.FormatString = "0.0000"
                    coltxtVentasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtVentasPrecio.EditFormat.FormatString = "0.0000"
                    colComprasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colComprasPrecio.DisplayFormat.FormatString = "0.0000"
                    coltxtComprasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtComprasPrecio.EditFormat.FormatString = "0.0000"
            End Select

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each configurable location name is read once and used as both the grid column caption and
    ''' the matching label, so the grid and the detail panel always show the same name for the same
    ''' location.
    ''' </summary>
    Private Sub CargaNombreUbicaciones()
        Try

            Dim Ubicac1 As String
            Dim Ubicac2 As String
            Dim Ubicac3 As String
            Dim Ubicac4 As String

            Ubicac1 = EnlaceDatos.Comun.DameUbicacion1()
            Ubicac2 = EnlaceDatos.Comun.DameUbicacion2()
            Ubicac3 = EnlaceDatos.Comun.DameUbicacion3()
            Ubicac4 = EnlaceDatos.Comun.DameUbicacion4()

            colUbicacion1.Caption = Ubicac1
            colUbicacion2.Caption = Ubicac2
            colUbicacion3.Caption = Ubicac3
            colUbicacion4.Caption = Ubicac4

            lblUbicacion1.Text = Ubicac1
            lblUbicacion2.Text = Ubicac2
            lblUbicacion3.Text = Ubicac3
            lblUbicacion4.Text = Ubicac4

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


#End Region

#Region "Codigo de Control del formulario"

    ''' <summary>
    ''' Empties the stock, tariff and article datasets and clears validation errors.
    ''' ActualizaCambiosPantalla then finds no current article and takes its empty branch: it
    ''' disables the controls, filters the detail bindings to no rows and blocks new lines.
    ''' </summary>
    Private Sub LimpiarFormulario()

        Try

            EstadoAlmacenDS1.Clear()
            TarifasDS1.Clear()

            ArticulosDS1.Clear()

            LimpiaErrores()

            ActualizaCambiosPantalla()

            ' Returns focus to the code field so the user can type the next article straight away.
            txtCodigo.Focus()

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ' Esta función se lanza cuando cambia el objeto activo.
    Private Sub bsArticulos_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsArticulos.CurrentChanged
        ' Refreshes only while an article is current; the empty state is applied by
        ' LimpiarFormulario through its own call to ActualizaCambiosPantalla. Errors are shown
        ' here instead of rethrown because this is an event handler with no caller to catch them.
        Try

            ' Si hay un registro activo.
            If bsArticulos.Count > 0 Then
                ActualizaCambiosPantalla()
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ' Se lanza cuando clico sobre el hipervínculo.
    Private Sub linkTempProveedor_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkTempProveedor.OpenLink

        ' Opens the supplier form for the current article's supplier. ProveedorID is checked
        ' through the untyped Item accessor first, because reading the typed property of a null
        ' column in a typed DataSet throws.
        Try

            Dim flMuevo As fProveedores

            ' Si hay un registro activo.
            If bsArticulos.Count > 0 Then

                ' Si el proveedor no es NULO
                If Not IsDBNull(CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).Item(ArticulosDS1.Articulos.ProveedorIDColumn.ColumnName)) Then

                    flMuevo = New fProveedores
                    ' Busco el proveedor referenciado por codProveedor y lo muestro el el formulario asociado.
                    If Comun.OpenForm(flMuevo, Me.ParentForm, True) Then
                        ' The supplier is loaded only if OpenForm reports the form was opened, so
                        ' a refused open leaves nothing loaded.
                        flMuevo.ProveedoresDS1.Cargar(CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).ProveedorID)
                    End If

                End If ' Si el proveedor no es NULO

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ' Muestra el contenido del regstro que está activo.
    Private Sub ActualizaCambiosPantalla()

        ' Syncs the screen with the current article: the title, the enabled controls, and the
        ' filters on the three detail bindings. Every filter is built from the same IDArticulo, so
        ' all grids always show rows of one article only.
        Try

            ' Si hay un registro activo
            If bsArticulos.Count > 0 Then

                ' Si el campo Código es nulo. Cabecera
                If Not IsDBNull(CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).Item(ArticulosDS1.CampoCabecera)) Then
                    ' The title is built only when the header column has a value, so an article
                    ' whose header field is null keeps the previous title.
                    Me.Text = Formularios.Titulo(Me, CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).Item(ArticulosDS1.CampoCabecera))
                End If

                Comun.ActivarDesactivarControles(Me, True)

                ' Activo el filtro para el Lookup del almacén.
                bsAlmacen.Filter = "ArticuloID=" & CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo
                ' Activo la escritura en el almacén
                bsAlmacen.AllowNew = True

                ' Activo los filtros de las tarifas y tarifas de compra.
                bsTarifasCompra.Filter = "ArticuloID=" & CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo & " AND TipoTarifaID=1"
                ' Tariff type 1 is the purchase grid and 2 the sale grid. For example, article 57
                ' gives "ArticuloID=57 AND TipoTarifaID=1" and "ArticuloID=57 AND TipoTarifaID=2",
                ' which matches the type that each AddingNew handler passes to NuevoArticulo.
                bsTarifasVenta.Filter = "ArticuloID=" & CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo & " AND TipoTarifaID=2"

                ' Activo la inserción en las tarifas
                bsTarifasCompra.AllowNew = True
                bsTarifasVenta.AllowNew = True

                ' Code validation runs last, after the controls are enabled and the filters point
                ' at the current article.
                ValidaCodigo()

            Else ' Si NO hay un registro activo

                Me.Text = Formularios.Titulo(Me)
                Comun.ActivarDesactivarControles(Me, False)

                ' Desactivo el filtro para el Lookup del almacén y lo inhabilito.
                bsAlmacen.Filter = "1=0"
                bsAlmacen.AllowNew = False

                ' Desactivo el filtro para el Lookup de Tarifas y de TarifasCompra y las inhabilito.
                bsTarifasCompra.Filter = "1=0"
                bsTarifasVenta.Filter = "1=0"

                bsTarifasCompra.AllowNew = False
                bsTarifasVenta.AllowNew = False

            End If ' Si NO hay un registro activo

        Catch ex As Exception
            Throw ex
        End Try

    End Sub


#End Region

#Region "Rutinas Validada del Grid"

    ''' <summary>
    ''' Paints stock cells by pending state. On a modified row, only the cells whose current value
    ''' differs from the original are painted, including a null that became a value and a value that
    ''' became null. Every cell of a row flagged TempEliminada gets the deleted brush, and added
    ''' rows get the added brush. Unchanged rows keep the default look.
    ''' </summary>
    Private Sub gvAlmacen_CustomDrawCell(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvAlmacen.CustomDrawCell
        Try
            ' Compruebo que no esté vacía y el row no sea Nothing
            If bsAlmacen.Count > 0 AndAlso Not IsNothing(gvAlmacen.GetDataRow(e.RowHandle)) Then

                ' Si la línea actual fué modificada.
                If gvAlmacen.GetDataRow(e.RowHandle).RowState = DataRowState.Modified Then

                    ' No está marcado como a borrar.
                    If gvAlmacen.GetDataRow(e.RowHandle).Item(EstadoAlmacenDS1.Estado_Almacen.TempEliminadaColumn.ColumnName) = False Then
                        ' Si el campo existe y estaba a algo. Caso de que estuviera a Nada en el original.
                        If Not IsDBNull(gvAlmacen.GetDataRow(e.RowHandle).Item(e.Column.FieldName, DataRowVersion.Current)) Then

                            ' Compruebo cual era el original
                            If Not IsDBNull(gvAlmacen.GetDataRow(e.RowHandle).Item(e.Column.FieldName, DataRowVersion.Original)) Then

                                ' Compruebo el contenido del original y modificado. Me interesa si cambió
                                If gvAlmacen.GetDataRow(e.RowHandle).Item(e.Column.FieldName, DataRowVersion.Current) <> gvAlmacen.GetDataRow(e.RowHandle).Item(e.Column.FieldName, DataRowVersion.Original) Then
                                    ' Example: Ubicacion1 original "A1" and current "A2" paints
                                    ' that cell as modified, while its unchanged Lote cell keeps
                                    ' the default look.
                                    e.Graphics.FillRectangle(Comun.BrushAlmacenModificado(), e.Bounds)
                                End If

                            Else ' No tiene original. Pasó de Nada a Algo.

                                ' The original is null and the current value is not, so the cell
                                ' counts as changed without comparing values.
                                e.Graphics.FillRectangle(Comun.BrushAlmacenModificado(), e.Bounds)

                            End If

                        Else ' Caso que sea Nothing. es decir que pasara de Algo a Nada.

                            ' The current value is null, so the cell is painted only when the
                            ' original held something; null on both sides means no change.
                            If Not IsDBNull(gvAlmacen.GetDataRow(e.RowHandle).Item(e.Column.FieldName, DataRowVersion.Original)) Then
                                e.Graphics.FillRectangle(Comun.BrushAlmacenModificado(), e.Bounds)
                            End If

                        End If
                    Else
                        e.Graphics.FillRectangle(Comun.BrushAlmacenEliminado(), e.Bounds)
                    End If

                ElseIf gvAlmacen.GetDataRow(e.RowHandle).RowState = DataRowState.Added Then

                    ' No está marcado como a borrado.
                    If gvAlmacen.GetDataRow(e.RowHandle).Item(EstadoAlmacenDS1.Estado_Almacen.TempEliminadaColumn.ColumnName) = False Then
                        ' A brand-new row has no original version to compare against, so the whole
                        ' row is painted as added.
                        e.Graphics.FillRectangle(Comun.BrushAlmacenAñadido(), e.Bounds)
                    Else
                        e.Graphics.FillRectangle(Comun.BrushAlmacenEliminado(), e.Bounds)
                    End If

                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Rutinas de Manipulación del Grid de Estado Almacen"

    ''' <summary>
    ''' Adds a blank stock line for the current article's ID; with no article loaded the click does
    ''' nothing.
    ''' </summary>
    Private Sub btnAñadirLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadirLinea.Click
        Try

            ' Añade una nueva línea.
            If bsArticulos.Count > 0 Then
                EstadoAlmacenDS1.Nuevo(CType(bsArticulos.Current.Row, EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the focused stock line by its key fields (article, four locations, lot, and expiry
    ''' date when present). A negative handle is not a data row, so only a focused real row reaches
    ''' the call.
    ''' </summary>
    Private Sub btnEliminarLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarLinea.Click
        Try

            ' Elimino la linea seleccionada.
            If bsAlmacen.Count > 0 Then
                If gvAlmacen.FocusedRowHandle >= 0 Then
                    ' Si el focus existe y NO está vacío.
                    If Not IsNothing(gvAlmacen.GetFocusedRow.Row) Then
                        ' Si el elemento que se va a borrar tiene fecha de caducidad
                        If Not CType(gvAlmacen.GetFocusedRow.Row, EnlaceDatos.EstadoAlmacenDS.Estado_AlmacenRow).IsCaducidadNull Then
                            ' CDate on a null expiry value would fail, so the overload with a date
                            ' is used only when Caducidad is set and the shorter overload is used
                            ' otherwise.
                            EstadoAlmacenDS1.Eliminar(CInt(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.ArticuloIDColumn.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion1Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion2Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion3Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion4Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.LoteColumn.ColumnName)), _
                                                      CDate(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.CaducidadColumn.ColumnName)))
                        Else
                            ' NO está vacía y NO tiene fecha de caducidad
                            EstadoAlmacenDS1.Eliminar(CInt(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.ArticuloIDColumn.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion1Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion2Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion3Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.Ubicacion4Column.ColumnName)), _
                                                      CStr(gvAlmacen.GetFocusedRowCellValue(EstadoAlmacenDS1.Estado_Almacen.LoteColumn.ColumnName)))
                        End If
                    End If 'fin de comprobar que NO está vacía la cabecera
                End If 'fin de comprobar que existe foco
            End If 'fin de comprobar que hay datos que borrar

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Shown when TarifasDS1 reports that a price tariff was marked as accumulable.
    ''' </summary>
    Private Sub TarifasDS1_onErrorPrecioAcumulable() Handles TarifasDS1.onErrorPrecioAcumulable
        Try
            MsgBox("No es posible marcar una Tarifa de Precio como Acumulable.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Supplies the new purchase tariff row to the binding source. It is built with tariff type 1
    ''' and the current IDArticulo, which is the same pair as the bsTarifasCompra filter, so the new
    ''' row stays visible in the grid. With no current article, NewObject stays unset.
    ''' </summary>
    Private Sub bsTarifasCompra_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsTarifasCompra.AddingNew
        Try

            ' Esta rutina crea un nuevo objeto en el DataView
            If bsArticulos.Count > 0 Then
                e.NewObject = TarifasDS1.NuevoArticulo(bsTarifasCompra.List, CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo, 1)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the purchase handler, but with tariff type 2 so the new row matches the
    ''' bsTarifasVenta filter.
    ''' </summary>
    Private Sub bsTarifasVenta_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsTarifasVenta.AddingNew
        Try

            ' Esta rutina crea un nuevo objeto en el DataView 
            If bsArticulos.Count > 0 Then
                e.NewObject = TarifasDS1.NuevoArticulo(bsTarifasVenta.List, CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo, 2)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Rutinas de Eliminación de Registros"

    ''' <summary>
    ''' Deletes every tariff visible through the two filtered bindings, that is, the current
    ''' article's purchase and sale tariffs, and rethrows failures to the caller.
    ''' </summary>
    Private Sub EliminaTarifas()

        Try
            If bsArticulos.Count > 0 Then
                Dim Nota As Integer

                ' Elimina las tarifas sumadas a los artículos.
                For Nota = bsTarifasCompra.Count - 1 To 0 Step -1
                    TarifasDS1.EliminarTarifa(CType(bsTarifasCompra.Item(Nota).row, EnlaceDatos.TarifasDS.TarifasRow).IDTarifa)
                Next
                ' Elimina las tarifas sumadas a los artículos.
                For Nota = bsTarifasVenta.Count - 1 To 0 Step -1
                    TarifasDS1.EliminarTarifa(CType(bsTarifasVenta.Item(Nota).row, EnlaceDatos.TarifasDS.TarifasRow).IDTarifa)
                Next
            End If ' Si hay mas de una tarifa

        Catch ex As Exception
            Throw ex
        End Try

    End Sub


#End Region

    ''' <summary>
    ''' A label is printed only for a saved article. AndAlso keeps Guardar from running when no
    ''' article is loaded, and a failed save stops the report from opening.
    ''' </summary>
    Private Sub btnImprimirEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimirEtiqueta.Click
        Try

            ' Si pasó las validaciones.
            If bsArticulos.Count > 0 AndAlso Guardar() Then
                Comun.AbrirInformeEtiquetaCodBarras(CType(bsArticulos.Current.row, EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo, Me.ParentForm)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shown when TarifasDS1 reports that the article already has a tariff of the same type.
    ''' </summary>
    Private Sub TarifasDS1_onErrorTarifaArticuloExistente() Handles TarifasDS1.onErrorTarifaArticuloExistente
        Try
            MsgBox("Ya existe una tarifa de este tipo para el Artículo.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ' Muestra u oculta los campos parametrizables del artículo.
    Private Sub ConfiguraParametrizables()
        ' Loads the custom field definitions and shows the custom-fields tab only if group 1
        ' defines any. Each of the nine slots is then shown with its caption from DameTexto when
        ' active and hidden when not, so an inactive slot never leaves an empty label. Errors are
        ' shown here instead of rethrown.
        Try

            Dim Parametrizables As New EnlaceDatos.ParametrizablesDS
            Parametrizables.Cargar()

            If Parametrizables.TieneParametrizables(1) Then

                tpParametrizables.PageVisible = True

                If Parametrizables.DameActivo(1, 1) Then
                    lblParam1.Visible = True
                    txtParam1.Visible = True
                    lblParam1.Text = Parametrizables.DameTexto(1, 1)
                Else
                    lblParam1.Visible = False
                    txtParam1.Visible = False
                End If

                If Parametrizables.DameActivo(1, 2) Then
                    lblParam2.Visible = True
                    txtParam2.Visible = True
                    lblParam2.Text = Parametrizables.DameTexto(1, 2)
                Else
                    lblParam2.Visible = False
                    txtParam2.Visible = False
                End If

                If Parametrizables.DameActivo(1, 3) Then
                    lblParam3.Visible = True
                    txtParam3.Visible = True
                    lblParam3.Text = Parametrizables.DameTexto(1, 3)
                Else
                    lblParam3.Visible = False
                    txtParam3.Visible = False
                End If

                If Parametrizables.DameActivo(1, 4) Then
                    lblParam4.Visible = True
                    txtParam4.Visible = True
                    lblParam4.Text = Parametrizables.DameTexto(1, 4)
                Else
                    lblParam4.Visible = False
                    txtParam4.Visible = False
                End If

                If Parametrizables.DameActivo(1, 5) Then
                    lblParam5.Visible = True
                    txtParam5.Visible = True
                    lblParam5.Text = Parametrizables.DameTexto(1, 5)
                Else
                    lblParam5.Visible = False
                    txtParam5.Visible = False
                End If

                If Parametrizables.DameActivo(1, 6) Then
                    lblParam6.Visible = True
                    txtParam6.Visible = True
                    lblParam6.Text = Parametrizables.DameTexto(1, 6)
                Else
                    lblParam6.Visible = False
                    txtParam6.Visible = False
                End If

                If Parametrizables.DameActivo(1, 7) Then
                    lblParam7.Visible = True
                    txtParam7.Visible = True
                    lblParam7.Text = Parametrizables.DameTexto(1, 7)
                Else
                    lblParam7.Visible = False
                    txtParam7.Visible = False
                End If

                If Parametrizables.DameActivo(1, 8) Then
                    lblParam8.Visible = True
                    txtParam8.Visible = True
                    lblParam8.Text = Parametrizables.DameTexto(1, 8)
                Else
                    lblParam8.Visible = False
                    txtParam8.Visible = False
                End If

                If Parametrizables.DameActivo(1, 9) Then
                    lblParam9.Visible = True
                    txtParam9.Visible = True
                    lblParam9.Text = Parametrizables.DameTexto(1, 9)
                Else
                    lblParam9.Visible = False
                    txtParam9.Visible = False
                End If

            Else

                ' With no custom fields in group 1 the whole tab is hidden, and the nine slots
                ' keep whatever visibility they already had.
                tpParametrizables.PageVisible = False

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
