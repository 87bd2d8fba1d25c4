' Runs the lines grid and side panels of the purchase delivery note form, and answers the events
' raised by the AlbaranesCompraDS1 data set. bsAlbaranes holds the header being edited, so nearly
' every handler first checks its Count before casting Current to Albaranes_CompraRow.
' ActualizaCambiosPantalla is the central refresh: it sets the title, locks or unlocks the
' controls, filters the stock movements and rebuilds the related order and invoice lists from the
' current header. Data set events report errors through message boxes or ask the user through
' dialogs, and some return the choice through ByRef parameters. Grid handlers add keyboard
' navigation, tariff and order tooltips, and highlighting of pending quantities.
Imports EnlaceDatos
Imports EnlaceDatos.AlbaranesCompraDS

Partial Public Class fAlbaranesCompra
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Codigo generado por el Diseñador de Windows Forms "

#End Region

    ''' <summary>
    ''' When Comun.FacilitarNavegacion is on, editing a code cell jumps focus to the quantity cell,
    ''' and editing the quantity moves to the next row and back to the code column, so lines can be
    ''' keyed in without the mouse. A negative FocusedRowHandle, as on the grid's new-item row,
    ''' takes the first branch. The existing-row branch indexes one column further than the new-row
    ''' branch.
    ''' </summary>
    Private Sub gvLineas_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged
        Try
            If bsAlbaranes.Count > 0 AndAlso EnlaceDatos.Comun.FacilitarNavegacion Then
                If gvLineas.FocusedRowHandle < 0 Then
                    Select Case e.Column.Name
                        Case colTempCodigo.Name
                            gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex)
                        Case colCantidad.Name
                            ' Closing the editor and calling UpdateCurrentRow commits the typed
                            ' quantity and posts the new row before MoveNext leaves it.
                            With CType(dgLineas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                                .CloseEditor()
                                .UpdateCurrentRow()
                            End With
                            gvLineas.MoveNext()
                            gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex)
                    End Select
                Else
                    Select Case e.Column.Name
                        Case colTempCodigo.Name
                            gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
                        Case colCantidad.Name
                            gvLineas.MoveNext()
                            gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex + 1)
                    End Select
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Exceptions are passed on to the caller rather than shown here. The list boxes are rebuilt in
    ''' both branches, so with no header they end up empty.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsAlbaranes.Count > 0 Then
                ' The title uses the header field named by CampoCabecera, and only when it is not
                ' null; otherwise the previous title stays.
                If Not IsDBNull(CType(bsAlbaranes.Current, DataRowView).Row.Item(AlbaranesCompraDS1.CampoCabecera)) Then
                    Me.Text = Titulo(Me, CType(bsAlbaranes.Current, DataRowView).Row.Item(AlbaranesCompraDS1.CampoCabecera))
                End If
                ' Controls are enabled only while the note has no FacturaCompraID, so an invoiced
                ' note becomes read-only.
                If CType(bsAlbaranes.Current.row, Albaranes_CompraRow).IsFacturaCompraIDNull Then
                    ActivarDesactivarControles(Me, True)
                Else
                    ActivarDesactivarControles(Me, False)
                End If
                ' Shows only the stock movements of this note; for header ID 57 the filter is
                ' "DocumentoID=57".
                bsMovimientos.Filter = "DocumentoID=" & CType(bsAlbaranes.Current.row, Albaranes_CompraRow).IDAlbaranCompra
            Else
                Me.Text = Titulo(Me, Nothing)
                ActivarDesactivarControles(Me, False)
                ' "1=0" is never true, so no movements show when there is no header.
                bsMovimientos.Filter = "1=0"
            End If
            ActualizalbPedidosRelacionados()
            ActualizalbFacturasRelacionadas()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Clearing first means an empty binding leaves the list empty; codes are added in the order
    ''' DameCodigoPedidosRelacionados returns them.
    ''' </summary>
    Private Sub ActualizalbPedidosRelacionados()
        lbPedidosRelacionados.Items.Clear()
        If bsAlbaranes.Count > 0 Then
            Dim PedidosRelacionados As New ArrayList
            PedidosRelacionados = AlbaranesCompraDS1.DameCodigoPedidosRelacionados(CType(bsAlbaranes.Current.Row, Albaranes_CompraRow).IDAlbaranCompra)
            For i As Integer = 0 To PedidosRelacionados.Count - 1
                lbPedidosRelacionados.Items.Add(PedidosRelacionados.Item(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Holds at most one entry, the code of the invoice this note is linked to. AndAlso stops
    ''' Current from being cast when there are no headers.
    ''' </summary>
    Private Sub ActualizalbFacturasRelacionadas()
        lbFacturasRelacionadas.Items.Clear()
        If bsAlbaranes.Count > 0 AndAlso Not CType(bsAlbaranes.Current.Row, Albaranes_CompraRow).IsFacturaCompraIDNull Then
            lbFacturasRelacionadas.Items.Add(FacturasCompraDS.DameCodigo(CType(bsAlbaranes.Current.Row, Albaranes_CompraRow).FacturaCompraID))
        End If
    End Sub

    ''' <summary>
    ''' Builds tooltips for two cases only: tariff price or discount on lines not yet saved, and
    ''' purchase order details on the pending column of lines linked to an order line. Other cells
    ''' and controls get no tooltip from here.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        Try
            If TypeOf e.SelectedControl Is DevExpress.XtraGrid.GridControl Then
                Dim grid As DevExpress.XtraGrid.GridControl = CType(e.SelectedControl, DevExpress.XtraGrid.GridControl)
                Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView = CType(grid.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
                If Not gridview Is Nothing Then
                    Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gridview.CalcHitInfo(e.ControlMousePosition)
                    Select Case hi.HitTest
                        Case DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell
                            If Not IsNothing(gvLineas.GetDataRow(hi.RowHandle)) Then
                                ' Only rows in the Added or Detached state, that is lines not yet
                                ' stored, get the tariff hint, and only over the price or discount
                                ' columns.
                                If (gvLineas.GetDataRow(hi.RowHandle).RowState = DataRowState.Added Or _
                                        gvLineas.GetDataRow(hi.RowHandle).RowState = DataRowState.Detached) AndAlso _
                                        (hi.Column.Name = colPrecio.Name Or hi.Column.Name = colDto.Name) Then
                                    ' The object key joins the hit-test name and row handle, for
                                    ' example "RowCell3", so each row gets its own tooltip.
                                    e.Info = New DevExpress.Utils.ToolTipControlInfo(hi.HitTest.ToString & hi.RowHandle.ToString, "", "")
                                    ' Minus one marks a missing provider or article; if either
                                    ' stays at minus one the tariff lookup is skipped.
                                    Dim ProveedorID As Integer = -1
                                    Dim ArticuloID As Integer = -1

                                    If Not IsDBNull(CType(bsAlbaranes.Current, DataRowView).Row.Item(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                                        ProveedorID = CType(bsAlbaranes.Current, DataRowView).Row.Item(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)
                                    End If

                                    If Not IsDBNull(gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName)) Then
                                        ArticuloID = gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName)
                                    End If

                                    ' Besides having both IDs, Comun.LineaCompletaParaToolTip must
                                    ' accept the row and column before the tariff is looked up.
                                    If (Not ProveedorID = -1 And Not ArticuloID = -1) _
                                        AndAlso Comun.LineaCompletaParaToolTip(gvLineas.GetDataRow(hi.RowHandle), hi.Column) Then
                                        ' DamePrecio is called with 1 as first argument, the
                                        ' header's provider, the line's article, today's date and
                                        ' the line's quantity. Its result is passed together with
                                        ' the line's current price or discount to build the tip.
                                        Dim TarifasDS As New TarifasDS

                                        If hi.Column.Name = colPrecio.Name Then
                                            ' Montamos un tooltip con el precio de tarifa
                                            e.Info.SuperTip = DameToolTipoPrecio(TarifasDS.DamePrecio(1, ProveedorID, ArticuloID, Date.Today, gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.CantidadColumn.ColumnName)), gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.PrecioColumn.ColumnName))
                                        ElseIf hi.Column.Name = colDto.Name Then
                                            ' Montamos un tooltip con el Dto de tarifa
                                            e.Info.SuperTip = DameToolTipDto(TarifasDS.DamePrecio(1, ProveedorID, ArticuloID, Date.Today, gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.CantidadColumn.ColumnName)), gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.DtoColumn.ColumnName))
                                        End If
                                        ' The tip appears at once rather than after the
                                        ' controller's usual delay.
                                        e.Info.ImmediateToolTip = True
                                        e.Info.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
                                    End If
                                End If
                                ' Independent of the row state; needs the line to have an
                                ' OrdenCompraLineaID, and shows a tip only when
                                ' DameInfoOrdenCompra returns information for it.
                                If hi.Column.Name = colTempPendiente.Name AndAlso Not IsDBNull(gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.OrdenCompraLineaIDColumn.ColumnName)) Then
                                    Dim OrdenCompraLineaID As Integer = gvLineas.GetDataRow(hi.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.OrdenCompraLineaIDColumn.ColumnName)
                                    Dim ord As New OrdenesCompraDS
                                    Dim InfoOrden As OrdenesCompraDS.InfoOrdenCompra = ord.DameInfoOrdenCompra(OrdenCompraLineaID)
                                    If Not IsNothing(InfoOrden) Then
                                        e.Info = New DevExpress.Utils.ToolTipControlInfo(hi.HitTest.ToString & hi.RowHandle.ToString, "", "")
                                        e.Info.SuperTip = DameToolTipOrdenCompra(InfoOrden)
                                        e.Info.ImmediateToolTip = True
                                        e.Info.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
                                    End If
                                End If
                            End If
                    End Select
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Raised by the data set when it finds no lines left to serve.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onErrorAlbaranSinLineas() Handles AlbaranesCompraDS1.onErrorAlbaranSinLineas
        Try
            MsgBox("No hay lineas pendientes de servir.", , Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The default drawing still runs after this handler, because e.Handled is not set, so the text
    ''' is painted over the filled background.
    ''' </summary>
    Private Sub gvLineas_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvLineas.CustomDrawCell
        Try
            If bsAlbaranes.Count > 0 AndAlso Not IsNothing(gvLineas.GetDataRow(e.RowHandle)) Then
                Select Case e.Column.Name
                    Case colTempPendiente.Name
                        ' Cells with a pending quantity above zero are highlighted; zero or
                        ' negative keep the normal look.
                        If gvLineas.GetDataRow(e.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.TempPendienteColumn.ColumnName) > 0 Then
                            e.Graphics.FillRectangle(BrushPendiente(), e.Bounds)
                        End If
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user choose which material the movement uses. On OK the ByRef list is replaced by
    ''' the selection; on cancel the list passed in is left untouched. The Using block disposes the
    ''' dialog either way.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles AlbaranesCompraDS1.onMovimientoMaterial
        Try
            Using fml As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)
            If fml.ShowDialog() = Windows.Forms.DialogResult.OK Then
                movimientos = fml.MaterialSeleccionado
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Raised by the data set when the provider is changed while lines are linked to another
    ''' document.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onErrorCambioProveedorConLineasEnlazadas() Handles AlbaranesCompraDS1.onErrorCambioProveedorConLineasEnlazadas
        Try
            MsgBox("No es posible cambiar el Proveedor, mientras tenga lineas asociadas a otro documento.", , Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The new line is built by the data set with the current header's ID, so rows added in the
    ''' grid belong to the open note. With no header, NewObject is not set and the binding source's
    ''' default applies.
    ''' </summary>
    Private Sub bsAlbaranesLineas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsAlbaranesLineas.AddingNew
        Try
            If bsAlbaranes.Count > 0 Then
                e.NewObject = AlbaranesCompraDS1.NuevaLinea(bsAlbaranesLineas.List, CType(bsAlbaranes.Current.Row, Albaranes_CompraRow).IDAlbaranCompra)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Raised by the data set when a linked line's article is changed.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onErrorCambioArticuloEnLineaEnlazada() Handles AlbaranesCompraDS1.onErrorCambioArticuloEnLineaEnlazada
        Try
            MsgBox("No es posible cambiar el Artículo, mientras la linea este asociada a otro documento.", , Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The list holds codes, so the code is turned back into an ID before opening the order form;
    ''' Cargar runs only when OpenForm returns True.
    ''' </summary>
    Private Sub lbPedidosRelacionados_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbPedidosRelacionados.Click
        Try
            If bsAlbaranes.Count > 0 AndAlso Not IsNothing(lbPedidosRelacionados.SelectedItem) Then
                Dim PedidoRelacionado As Integer = OrdenesCompraDS.DameIDOrdenCompra(lbPedidosRelacionados.SelectedItem.ToString)
                Dim frm As New fOrdenesCompra
                If OpenForm(frm, Me.ParentForm, True) Then frm.Cargar(PedidoRelacionado)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the orders list: the invoice code is resolved to its ID and loaded only if
    ''' the form opened.
    ''' </summary>
    Private Sub lbFacturasRelacionadas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbFacturasRelacionadas.Click
        Try
            If bsAlbaranes.Count > 0 AndAlso Not IsNothing(lbFacturasRelacionadas.SelectedItem) Then
                Dim FactRelacionado As Integer = FacturasCompraDS.DameIDFacturaCompra(lbFacturasRelacionadas.SelectedItem.ToString)
                Dim frm As New fFacturasCompra
                If OpenForm(frm, Me.ParentForm, True) Then frm.Cargar(FactRelacionado)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvLineas.FocusedRowChanged
        Try
            ' Repaints the paid-carriage control each time the focused line changes.
            rgPortesPagados.Refresh()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbFacturar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbFacturar.Click
        Try
            ' Guardar runs only when a header exists, and invoicing goes on only if the save
            ' succeeds.
            If bsAlbaranes.Count > 0 AndAlso Guardar() Then
                ' EstaFacturado keeps a note from being invoiced twice; an invoiced note only gets
                ' a message.
                If Not AlbaranesCompraDS.EstaFacturado(CType(bsAlbaranes.Current.Row, Albaranes_CompraRow).IDAlbaranCompra) Then
                    Dim frm As New fFacturasCompra
                    If OpenForm(frm, Me.ParentForm, True) Then
                        ' The new invoice is created from this note's ID inside the invoice form,
                        ' which is then refreshed; this form is cleared afterwards.
                        frm.FacturasCompraDS1.Nuevo(CType(bsAlbaranes.Current, DataRowView).Row.Item(AlbaranesCompraDS1.Albaranes_Compra.IDAlbaranCompraColumn.ColumnName))
                        frm.ActualizaCambiosPantalla()
                        LimpiarFormulario()
                    End If
                Else
                    MsgBox("El Albaran seleccionado ya se encuentra Facturado.", , Me.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Raised when the tariff for a line differs. On OK the new price and discount are written to
    ''' the current line; on Cancel the line keeps its values.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onCambioTarifaEnLinea(ByVal Precio As Decimal, ByVal Dto As Decimal) Handles AlbaranesCompraDS1.onCambioTarifaEnLinea
        Try
            If MsgBox(Mensajes.CambioDeTarifa(Precio, Dto), MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                CType(bsAlbaranesLineas.Current, DataRowView).Row.Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.PrecioColumn.ColumnName) = Precio
                CType(bsAlbaranesLineas.Current, DataRowView).Row.Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.DtoColumn.ColumnName) = Dto
                ' Redraws the active editor so the cell shows the values just written.
                gvLineas.RefreshEditor(True)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region " Busquedas "

    ''' <summary>
    ''' Raised when a barcode matches several articles; the chosen ID is returned through
    ''' IDArticulo, which is left unchanged if the dialog is cancelled.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer) Handles AlbaranesCompraDS1.onSeleccionarArticuloVariosCodigosBarras
        Try
            Using fsa As New fSelecArticulosCodBarras(CodigoBarras)
            If fsa.ShowDialog = Windows.Forms.DialogResult.OK Then
                IDArticulo = fsa.IDArticulo
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Errores varios"

    ''' <summary>
    ''' Raised when a line's article is changed while stock movements depend on it.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onErrorCambioArticuloConMovimientos() Handles AlbaranesCompraDS1.onErrorCambioArticuloConMovimientos
        Try
            MsgBox("No es posible modificar el artículo de una línea con Movimientos de Almacén asociados." & vbCrLf _
                   & "Si la línea es erronea, elimínela y creela de nuevo", , Me.Text)
        Catch ex As Exception
            ' Unlike the other handlers, this one shows only the exception's message.
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub


#End Region
End Class
