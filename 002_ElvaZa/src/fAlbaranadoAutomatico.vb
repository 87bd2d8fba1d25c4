' Loads pending order lines and lets the user mark lines to invoice: all of them, those in a
' delivery-date range, or a whole order by double-click. It then turns the marked line IDs into
' sales delivery notes through AlbaranesVentaDS1.AlbaranadoAutomatico, optionally grouping orders.
' PedidosDS1 holds the lines and their marks, and AlbaranesVentaDS1 holds the resulting notes
' shown in gvAlbaranes. While that process runs, it raises onMovimientoMaterial, which is answered
' by a modal material-selection dialog. Pending quantities are highlighted by painting cells with
' the shared pending brush.
Imports EnlaceDatos

Public Class fAlbaranadoAutomatico

#Region "Declaraciones"

    ''' <summary>
    ''' Stays True until Load finishes, so CambioFechas ignores the date changes that CargaInicial
    ''' makes during the first load.
    ''' </summary>
    Private Cargando As Boolean = True

#End Region

#Region "Load"

    Private Sub fAlbaranadoAutomatico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            CargaInicial()
            ' Gives the label the same pending colour that the grids paint, so it works as a
            ' legend.
            lblServidoParcialmente.BackColor = Comun.ColorPendiente()
            Cargando = False
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Marca/Desmarca Todo"

    Private Sub btnMarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarcarTodo.Click
        Try
            ' Either date may be Nothing; the current editor values are passed as they are.
            PedidosDS1.MarcaTodasLineas(dtDesde.EditValue, dtHasta.EditValue)
            gvPedidosLineas.ExpandAllGroups()

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnDesmarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesmarcarTodo.Click
        Try
            PedidosDS1.DesmarcaTodasLineas()
            gvPedidosLineas.ExpandAllGroups()

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Cambios en fechas"

    ''' <summary>
    ''' Both date editors share this handler, so any change to either bound rebuilds the whole
    ''' filter.
    ''' </summary>
    Private Sub CambioFechas(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtDesde.EditValueChanged, dtHasta.EditValueChanged
        Try
            If Not Cargando Then AplicaFiltroFechas()

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a BindingSource filter on FechaEntrega. With both dates set it gives "FechaEntrega
    ''' &gt;= 'd1' AND FechaEntrega &lt;= 'd2'". With only Hasta set, the builder is still empty, so
    ''' no leading AND is added. With neither set, the filter is empty and no lines are hidden.
    ''' Dates are inserted with ToString, so their text follows the current culture.
    ''' </summary>
    Private Sub AplicaFiltroFechas()
        Try
            Dim Filtro As New System.Text.StringBuilder
            If Not IsNothing(dtDesde.EditValue) Then

                Filtro.Append("FechaEntrega >= '" & dtDesde.EditValue.ToString() & "'")

            End If

            If Not IsNothing(dtHasta.EditValue) Then
                If Filtro.ToString() <> String.Empty Then Filtro.Append(" AND ")
                Filtro.Append("FechaEntrega <= '" & dtHasta.EditValue.ToString() & "'")
            End If

            bsPedidosLineas.Filter = Filtro.ToString()

            ' Clears every mark after refiltering, so lines the new filter hides do not stay
            ' selected.
            PedidosDS1.DesmarcaTodasLineas()
            gvPedidosLineas.ExpandAllGroups()

        Catch ex As Exception
            ' Passes the error up to the calling event handler, which shows it to the user.
            Throw ex
        End Try
    End Sub

#End Region

#Region "Pedidos Líneas Doubleclick"

    Private Sub gvPedidosLineas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvPedidosLineas.DoubleClick
        Try

            ' Group rows and an empty grid give no data row, so nothing is toggled in those cases.
            If Not IsNothing(gvPedidosLineas.GetDataRow(gvPedidosLineas.FocusedRowHandle)) Then
                ' Cerramos la edición de las filas
                TerminaEdicion()
                ' Consultamos el estado de la columna y la marcamos o desmarcamos en consecuencia
                PedidosDS1.MarcaDesmarcaTodasLineasPedido(gvPedidosLineas.GetDataRow(gvPedidosLineas.FocusedRowHandle).Item(PedidosDS1.Pedidos_Lineas.PedidoIDColumn.ColumnName))
                ' Re-expands the groups after the marks change.
                gvPedidosLineas.ExpandAllGroups()
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the text of the order grouping column with a caption holding the order, client,
    ''' payment method, the agent (only when not DBNull) and the order total from
    ''' DameTempImporteTotal, keyed by PedidoID.
    ''' </summary>
    Private Sub gvPedidosLineas_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gvPedidosLineas.CustomColumnDisplayText
        Try

            If e.Column.Name = colTempPedido.Name Then

                ' Maps the group row handle to a data row handle so the order fields can be read
                ' from a real row.
                Dim Fila As DataRow = gvPedidosLineas.GetDataRow(gvPedidosLineas.GetDataRowHandleByGroupRowHandle(e.RowHandle))

                If Not IsNothing(Fila) Then
                    e.DisplayText = Fila.Item(PedidosDS1.Pedidos_Lineas.TempPedidoColumn.ColumnName) & "  -  Cliente: " & Fila.Item(PedidosDS1.Pedidos_Lineas.TempNombreComercialColumn.ColumnName) & _
                    "  -  Forma de Pago: " & Fila.Item(PedidosDS1.Pedidos_Lineas.TempFormaPagoColumn.ColumnName) & IIf(Not IsDBNull(Fila.Item(PedidosDS1.Pedidos_Lineas.TempAgenteColumn.ColumnName)), "  -  Agente: " & Fila.Item(PedidosDS1.Pedidos_Lineas.TempAgenteColumn.ColumnName), "") & _
                     "  -  Importe: " & PedidosDS1.DameTempImporteTotal(Fila.Item(PedidosDS1.Pedidos_Lineas.PedidoIDColumn.ColumnName))
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Commits the value being edited in the focused view, such as a checkbox just clicked, so the
    ''' dataset sees it before marks are read or toggled.
    ''' </summary>
    Private Sub TerminaEdicion()
        Try
            ' Para que coja los cambios de la fila en edición
            Dim vista As DevExpress.XtraGrid.Views.Grid.GridView = dgPedidosLineas.FocusedView
            vista.CloseEditor()
            vista.UpdateCurrentRow()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


#End Region

#Region "Carga"

    ''' <summary>
    ''' Reload sequence: load pending lines, clear both date bounds, then mark every line with no
    ''' date limits.
    ''' </summary>
    Private Sub CargaInicial()
        Try
            PedidosDS1.CargarPendiente()

            ' After the first load, clearing a date that had a value fires CambioFechas, which
            ' empties the filter and unmarks everything. The MarcaTodasLineas call below then
            ' marks all lines again.
            dtDesde.EditValue = Nothing
            dtHasta.EditValue = Nothing

            PedidosDS1.MarcaTodasLineas(Nothing, Nothing)
            gvPedidosLineas.ExpandAllGroups()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Cancelar"

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            CargaInicial()
            ' Unlike a completed run, cancelling also empties the results dataset, so the
            ' delivery-note grid is cleared.
            AlbaranesVentaDS1.Clear()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Albaranar"

    Private Sub tsbAlbaranar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlbaranar.Click
        Try
            TerminaEdicion()

            ' TerminaEdicion runs first so the selected IDs include the last edit. A result of -1
            ' is reported as an interruption by the user; any other value is reported as success.
            If AlbaranesVentaDS1.AlbaranadoAutomatico(PedidosDS1.DameIDPedidosLineasSeleccionados(), chkAgruparPedidos.Checked) <> -1 Then
                MsgBox("Proceso realizado correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                MsgBox("Proceso interrumpido por el usuario." & vbNewLine & "Revise la rejilla de resultados para comprobar el proceso.", MsgBoxStyle.OkOnly, Me.Text)
            End If

            ' Reloads the order lines but keeps AlbaranesVentaDS1, so the generated notes stay
            ' visible for checking.
            CargaInicial()

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Ventana de Selección de elementos en el Albaranado automático"

    ''' <summary>
    ''' Called while the run is in progress. movimientos is ByRef and is replaced only when the
    ''' dialog returns OK; otherwise the caller keeps the list it passed in.
    ''' </summary>
    Private Sub AlbaranesVentaDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles AlbaranesVentaDS1.onMovimientoMaterial

        Try
            Using form As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)

                If form.ShowDialog() = Windows.Forms.DialogResult.OK Then movimientos = form.MaterialSeleccionado
            End Using

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Albaranes Doubleclick"

    Private Sub gvAlbaranes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvAlbaranes.DoubleClick
        Try
            ' Negative handles are group rows or mean no focused row, so they are skipped.
            If gvAlbaranes.FocusedRowHandle >= 0 Then

                Dim Form As New fAlbaranesVenta
                ' Loads the note by its IDAlbaranVenta only when OpenForm returns True.
                If Comun.OpenForm(Form, Me.ParentForm, True) Then
                    Form.Cargar(gvAlbaranes.GetDataRow(gvAlbaranes.FocusedRowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvAlbaranes_CustomDrawCell(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvAlbaranes.CustomDrawCell
        Try
            ' Fills every cell of a note whose TempTienePendiente is true with the pending brush.
            If bsAlbaranesVenta.Count > 0 Then
                If Not IsNothing(gvAlbaranes.GetDataRow(e.RowHandle)) Then
                    ' - Comprobar si el albarán tiene pendiente (TempTienePendiente)
                    If gvAlbaranes.GetDataRow(e.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta.TempTienePendienteColumn.ColumnName) Then
                        ' Rectangulo de color pendiente
                        e.Graphics.FillRectangle(Comun.BrushPendiente, e.Bounds)
                    End If

                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Albaranes Lineas DrawCell"

    Private Sub gvAlbaranesLineas_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvAlbaranesLineas.CustomDrawCell
        Try
            ' Si hay filas
            If bsAlbaranesVenta.Count > 0 Then
                ' Controlamos el DrawCell de la vista de líneas
                If Not IsNothing(sender) Then
                    ' Comprobamos si la fila actual existe en la vista de líneas
                    If Not IsNothing(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetDataRow(e.RowHandle)) Then
                        ' In the lines view, only the colAlbLinPendiente column is painted, and
                        ' only when TempPendiente is above zero. The row is read from sender, the
                        ' detail view, rather than from a named grid.
                        Select Case e.Column.Name
                            Case colAlbLinPendiente.Name
                                If CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetDataRow(e.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.TempPendienteColumn.ColumnName) > 0 Then
                                    ' Rectangulo de color pendiente
                                    e.Graphics.FillRectangle(Comun.BrushPendiente, e.Bounds)
                                End If
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
