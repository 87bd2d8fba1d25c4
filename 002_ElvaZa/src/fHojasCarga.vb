''' <summary>
''' Maintains load sheets: it loads them from a selection dialog, builds new sheets or lines from
''' pending customer order lines, records warehouse exits per line, saves, deletes, delivers
''' (albaranar) and prints them. All data lives in HojasCargaDS1, which is linked at load time to
''' MovimientosAlmacenDS1 so that changes in the child movement rows are tracked with the sheet. The
''' binding sources chain header, lines and movements, and the movements grid is filtered by hand
''' whenever the current line changes. HojasCargaDS1 raises events that the form answers with
''' dialogs, either to pick material or to confirm an action. Any action that would change a sheet
''' first checks its Albaranada flag.
''' </summary>
Public Class fHojasCarga

#Region "Eventos"

    ''' <summary>
    ''' The location captions are set before the datasets are linked; any failure is shown to the
    ''' user and the form still opens.
    ''' </summary>
    Private Sub fHojasCarga_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Call CargaNombreUbicaciones()

            ' controlamos los cambios en las tablas hijas (movimientos, hojas de carga lineas)           
            HojasCargaDS1.MovimientosAlmacenDS = MovimientosAlmacenDS1

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fHojasCarga_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            ' Pushes a cell still being edited into its data row, so that TieneCambios also sees
            ' that last edit.
            Call TerminaEdicion()

            ' Evento produccido cuando el Mantenimiento se cierra, si hubiera cambios
            If HojasCargaDS1.TieneCambios() Then
                ' Yes saves and then closes, Cancel keeps the form open, and No closes without
                ' saving. A concurrency error thrown by Guardar is handled by the catch below.
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        Call Guardar()
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If

        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The loaded IDs must be read before LimpiarFormulario empties the dataset,
                ' otherwise there would be nothing left to reload.
                Dim IDHojasCarga As ArrayList = HojasCargaDS1.DameIDsCargados
                Call LimpiarFormulario()
                Call Cargar(IDHojasCarga)
                ' After a reload the form stays open so the user sees the fresh data; if the user
                ' picks Cancel instead, e.Cancel stays False and the form closes without saving.
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            ' Any other error keeps the form open, so unsaved changes are not dropped along with
            ' the window.
            e.Cancel = True
        End Try
    End Sub

    Private Sub linkFactura_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkHojaCarga.OpenLink
        Try
            ' abrimos el form mantenimiento
            Dim oMantenimiento As New EnlaceDatos.HojasCargaDS
            oMantenimiento.CargarMantenimiento()
            ' The IDs of the sheets picked in the dialog come back as a list; Cargar does nothing
            ' when the list is empty, for example when the dialog is cancelled.
            Dim IDHojasCarga As ArrayList = Comun.AbrirMantenimiento(oMantenimiento, Me.Text, False, True)
            Call Cargar(IDHojasCarga)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub bsHojasCarga_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsHojasCarga.CurrentChanged
        Try
            ' The title is refreshed only while there is a current header row.
            If bsHojasCarga.Count > 0 Then Call ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub bsHojasCargaLineas_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsHojasCargaLineas.CurrentChanged
        Try
            If bsHojasCargaLineas.Count > 0 Then
                bsMovimientosAlmacen.Filter = "LineaID=" & CType(bsHojasCargaLineas.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_Carga_LineasRow).IDHojaCargaLinea
            Else
                ' "1=0" matches no row, so the movements grid is empty when there are no lines.
                bsMovimientosAlmacen.Filter = "1=0"
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvHojasCargaLineas_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gvHojasCargaLineas.CustomColumnDisplayText
        Try
            ' En la columna de artículo, añadimos código + descripción
            If e.Column.Name = colTempIDArticulo.Name AndAlso Not IsNothing(Me.gvHojasCargaLineas.GetDataRow(Me.gvHojasCargaLineas.GetDataRowHandleByGroupRowHandle(e.RowHandle))) Then
                e.DisplayText = Me.gvHojasCargaLineas.GetDataRow(Me.gvHojasCargaLineas.GetDataRowHandleByGroupRowHandle(e.RowHandle)).Item(HojasCargaDS1.Hojas_Carga_Lineas.TempCodigoColumn.ColumnName) & "  -  " & Me.gvHojasCargaLineas.GetDataRow(Me.gvHojasCargaLineas.GetDataRowHandleByGroupRowHandle(e.RowHandle)).Item(HojasCargaDS1.Hojas_Carga_Lineas.TempDescripcionColumn.ColumnName)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If Me.bsHojasCarga.Count > 0 Then
                ' Asks only when something is loaded; clearing drops any unsaved changes without
                ' saving them.
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    Call LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbAlbaranar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlbaranar.Click
        Try
            If bsHojasCarga.Count > 0 Then
                ' When AlbaranarHojaCarga returns False nothing more happens here; the dataset's
                ' error events below tell the user why.
                If HojasCargaDS1.AlbaranarHojaCarga(CType(bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).IDHojaCarga) Then
                    ' The delivery notes created for this sheet are opened first, and the success
                    ' message is shown only after that.
                    Comun.AbrirInformeAlbaranVentas(HojasCargaDS1.DameIDAlbaranesCreados(CType(bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).IDHojaCarga), ParentForm, True)
                    MsgBox("Hoja de Carga albaranada correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Call Guardar()
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim IDHojasCarga As ArrayList = HojasCargaDS1.DameIDsCargados
                Call LimpiarFormulario()
                Call Cargar(IDHojasCarga)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimirAlbaranes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimirAlbaranes.Click
        Try
            If Me.bsHojasCarga.Count > 0 Then
                ' Delivery notes exist only once the sheet has been delivered, so an undelivered
                ' sheet stops here.
                If Not CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).Albaranada Then
                    MsgBox("La Hoja de Carga seleccionada está sin albaranar.", MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End If
                Comun.AbrirInformeAlbaranVentas(HojasCargaDS1.DameIDAlbaranesCreados(CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).IDHojaCarga), ParentForm, True)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimirHojaCarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimirHojaCarga.Click
        Try
            If Me.bsHojasCarga.Count > 0 Then
                ' The sheet is saved before its report is opened. A concurrency error from this
                ' save reaches only the general handler and is shown as an error, with no reload
                ' offered.
                Call Guardar()
                Comun.AbrirInformeHojaCarga(CType(Me.bsHojasCarga.Current.row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).IDHojaCarga, Me.ParentForm)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnEliminarLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarLinea.Click
        Try
            ' A negative handle means no data row has focus, so nothing is deleted.
            If Me.gvHojasCargaLineas.FocusedRowHandle >= 0 Then
                ' A delivered sheet keeps all its lines.
                If CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).Albaranada Then
                    MsgBox("No es posible eliminar lineas en una Hoja de Carga Albaranada.", MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End If

                Call HojasCargaDS1.EliminarLinea(CType(Me.gvHojasCargaLineas.GetDataRow(Me.gvHojasCargaLineas.FocusedRowHandle), EnlaceDatos.HojasCargaDS.Hojas_Carga_LineasRow).IDHojaCargaLinea)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Metodos"

    Private Sub CargaNombreUbicaciones()
        Try
            ' Obtenemos los nombres de las ubicaciones definidas en la empresa
            Me.colMovUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1
            Me.colMovUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2
            Me.colMovUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3
            Me.colMovUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Cargar(ByVal IDHojasCarga As ArrayList)
        Try
            ' An empty list, as after a cancelled dialog, leaves the form unchanged.
            If IDHojasCarga.Count > 0 Then
                Call HojasCargaDS1.Cargar(IDHojasCarga)
                ' Groups are expanded so that every line is visible after loading.
                gvHojasCargaLineas.ExpandAllGroups()
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub LimpiarFormulario()
        Try
            Call HojasCargaDS1.Clear()
            Call MovimientosAlmacenDS1.Clear()
            ' With both datasets empty, this takes the Count = 0 branch and resets the title with
            ' no record.
            Call ActualizaCambiosPantalla()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub TerminaEdicion()
        Try
            ' FocusedView may be a detail view instead of gvHojasCargaLineas, so whichever view
            ' has focus is closed and committed. CloseEditor comes before UpdateCurrentRow so the
            ' editor value reaches the row.
            Dim vistaDetalle As DevExpress.XtraGrid.Views.Grid.GridView = Me.dgHojasCargaLineas.FocusedView
            vistaDetalle.CloseEditor()
            vistaDetalle.UpdateCurrentRow()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Guardar()
        Try
            ' Exceptions, including DBConcurrencyException, are passed up to the callers, each of
            ' which decides whether to offer a reload.
            Call HojasCargaDS1.Guardar()
            Call ActualizaCambiosPantalla()
            Me.gvHojasCargaLineas.ExpandAllGroups()
            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub ActualizaCambiosPantalla()
        Try
            ' Escribimos el nombre del formulario
            If bsHojasCarga.Count > 0 Then
                ' When the header field named by CampoCabecera is DBNull, the title is left as it
                ' was.
                If Not IsDBNull(CType(Me.bsHojasCarga.Current.row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).Item(HojasCargaDS1.CampoCabecera)) Then
                    Me.Text = Formularios.Titulo(Me, CType(Me.bsHojasCarga.Current.row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).Item(HojasCargaDS1.CampoCabecera))
                End If
            Else
                Me.Text = Formularios.Titulo(Me, Nothing)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub DataNavigator1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            ' Nueva Hoja de Carga
            Select Case e.Button.ButtonType
                ' Append is replaced by a dialog of pending order lines. A new sheet is built only
                ' if at least one line is picked. MoveLast runs in both cases, and Handled stops
                ' the navigator from adding its own blank row.
                Case DevExpress.XtraEditors.NavigatorButtonType.Append

                    ' abrimos el form mantenimiento de pedidos de cliente
                    Dim oMantenimiento As New EnlaceDatos.PedidosDS
                    oMantenimiento.TablaMantenimiento = oMantenimiento.Pedidos_Lineas
                    oMantenimiento.CargarLineasPendientes()
                    Dim idPedidos As ArrayList = Comun.AbrirMantenimiento(oMantenimiento, Me.Text, False, True)
                    If idPedidos.Count > 0 Then
                        ' generamos la hoja de carga a partir de las líneas del pedido de clientes seleccionadas
                        Me.HojasCargaDS1.Nuevo(idPedidos)
                    End If
                    Me.bsHojasCarga.MoveLast()
                    e.Handled = True

                ' Remove is also handled here so that the navigator never deletes the row itself;
                ' a delivered sheet is refused.
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    ' Eliminamos la Hoja de Carga seleccionada.
                    If bsHojasCarga.Count > 0 Then
                        If CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).Albaranada Then
                            MsgBox("No es posible eliminar una Hoja de Carga Albaranada.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            Call HojasCargaDS1.Eliminar(CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).IDHojaCarga)
                        End If

                    End If
                    e.Handled = True

                ' The navigation buttons keep their default behaviour; these cases only document
                ' the buttons.
                Case DevExpress.XtraEditors.NavigatorButtonType.First
                    ' |<
                Case DevExpress.XtraEditors.NavigatorButtonType.PrevPage
                    ' <<
                Case DevExpress.XtraEditors.NavigatorButtonType.Prev
                    ' <
                Case DevExpress.XtraEditors.NavigatorButtonType.Next
                    ' >
                Case DevExpress.XtraEditors.NavigatorButtonType.NextPage
                    ' >>
                Case DevExpress.XtraEditors.NavigatorButtonType.Last
                    ' >|
            End Select
            ' Runs after every navigator button, so the title follows the current sheet.
            Call ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAñadirLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadirLinea.Click
        Try
            If bsHojasCarga.Count > 0 Then
                If CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).Albaranada Then
                    MsgBox("La Hoja de Carga seleccionada, ya ha sido Albaranada anteriormente.", MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End If

                ' This is the same pending-order-line dialog as for a new sheet, but the picked
                ' lines are added to the current sheet.
                Dim oMantenimiento As New EnlaceDatos.PedidosDS
                oMantenimiento.TablaMantenimiento = oMantenimiento.Pedidos_Lineas
                oMantenimiento.CargarLineasPendientes()
                Dim idPedidosLineas As ArrayList = Comun.AbrirMantenimiento(oMantenimiento, Me.Text, False, True)
                If idPedidosLineas.Count > 0 Then
                    Call Me.HojasCargaDS1.NuevaLinea(CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).IDHojaCarga, idPedidosLineas)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub btnSalidaAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalidaAlmacen.Click
        Try
            If Me.gvHojasCargaLineas.FocusedRowHandle >= 0 Then

                ' This assumes there is a current header whenever a line has focus.
                If CType(Me.bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).Albaranada Then
                    MsgBox("La Hoja de Carga seleccionada, ya ha sido Albaranada anteriormente.", MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End If

                ' si la cabecera es nueva, se guarda
                If CType(bsHojasCarga.Current.Row, EnlaceDatos.HojasCargaDS.Hojas_CargaRow).RowState = DataRowState.Added Then Me.Guardar()

                ' If the dataset asks for a choice of material, the request comes in through the
                ' onMovimientoMaterial handler below.
                Call HojasCargaDS1.DesubicarMaterial(CType(Me.gvHojasCargaLineas.GetDataRow(Me.gvHojasCargaLineas.FocusedRowHandle), EnlaceDatos.HojasCargaDS.Hojas_Carga_LineasRow).IDHojaCargaLinea)
            End If
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim IDHojasCarga As ArrayList = HojasCargaDS1.DameIDsCargados
                Call LimpiarFormulario()
                Call Cargar(IDHojasCarga)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the dataset's request to pick material: it gets the movements already made, the
    ''' article, the quantity and the movement type, and -1 is passed on as given.
    ''' </summary>
    Private Sub HojasCargaDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles HojasCargaDS1.onMovimientoMaterial
        Try
            ' abrimos el form material disponible
            Using oSeleccion As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)
                If oSeleccion.ShowDialog() = DialogResult.OK Then
                    ' The ByRef list is replaced only on OK; if the dialog is cancelled or fails,
                    ' the list keeps whatever the dataset passed in.
                    movimientos = oSeleccion.MaterialSeleccionado
                End If
            End Using

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub HojasCargaDS1_onErrorHojaCargaAlbaranada() Handles HojasCargaDS1.onErrorHojaCargaAlbaranada
        Try
            ' Raised by the dataset when it refuses a sheet that is already delivered.
            MsgBox("La Hoja de Carga seleccionada, ya ha sido Albaranada anteriormente.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub HojasCargaDS1_onErrorAlbaranadoSinLineas() Handles HojasCargaDS1.onErrorAlbaranadoSinLineas
        Try
            ' Raised when a delivery is attempted with no warehouse movement recorded.
            MsgBox("No se ha producido ningún movimiento de almacén. No es posible albaranar la Hoja de Carga.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub HojasCargaDS1_onErrorHojaCargaConMaterialPendiente(ByRef Confirmacion As Boolean) Handles HojasCargaDS1.onErrorHojaCargaConMaterialPendiente
        Try
            ' The answer goes back through the ByRef Confirmacion. If the message box fails,
            ' Confirmacion keeps the value the dataset set before raising the event.
            If MsgBox("La Hoja de Carga seleccionada, aún tiene material pendiente." & vbNewLine & "¿Desea Albaranar igualmente?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Confirmacion = True
            Else
                Confirmacion = False
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvHojasCargaLineas_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvHojasCargaLineas.CustomDrawCell
        Try
            ' pintado de las lineas pendientes
            If Me.bsHojasCarga.Count > 0 AndAlso Not IsNothing(Me.gvHojasCargaLineas.GetDataRow(e.RowHandle)) Then
                Select Case e.Column.Name
                    Case colTempStock.Name

                        ' The stock cell is painted red only when the pending balance exceeds
                        ' stock, e.g. balance 10 against stock 6 is red, while 6 against 6 is not.
                        ' This column never gets the blue fill.
                        If Me.gvHojasCargaLineas.GetDataRow(e.RowHandle).Item(HojasCargaDS1.Hojas_Carga_Lineas.TempBalanceColumn.ColumnName) > Me.gvHojasCargaLineas.GetDataRow(e.RowHandle).Item(HojasCargaDS1.Hojas_Carga_Lineas.TempStockColumn.ColumnName) Then
                            ' Si la cantidad pendiente, no tiene stock suficiente, en rojo
                            e.Graphics.FillRectangle(Comun.BrushSinStock, e.Bounds)
                        End If
                    Case Else
                        ' Every other column is painted blue while some quantity is still pending;
                        ' a balance of zero or less keeps the normal background. Handled is not
                        ' set, so the grid still draws the cell text over the fill.
                        If Me.gvHojasCargaLineas.GetDataRow(e.RowHandle).Item(HojasCargaDS1.Hojas_Carga_Lineas.TempBalanceColumn.ColumnName) > 0 Then
                            ' Si la cantidad pendiente, en azul ( cualquier columna )
                            e.Graphics.FillRectangle(Comun.BrushPendiente, e.Bounds)
                        End If
                End Select
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

End Class
