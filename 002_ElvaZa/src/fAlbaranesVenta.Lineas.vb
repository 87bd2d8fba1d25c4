' Lets the sales delivery note form edit its lines in a grid and keep the rest of the screen in
' step with the header row that bsAlbaranes is on. ActualizaCambiosPantalla is the central
' refresh: it runs whenever the current header changes and when the form is cleared. It sets the
' window title, turns editing on only for notes with no invoice, filters the stock movements to
' the current note, and refills the related order and invoice lists. Grid handlers add
' keyboard-driven navigation between the code and quantity cells, tooltips for price, discount,
' pending and stock cells, and coloured backgrounds for pending quantities and stock shortfalls.
Imports System.Data.SqlClient
Imports EnlaceDatos
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Partial Public Class fAlbaranesVenta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Formulario"
    ''' <summary>
    ''' Chooses price and cost formats from the configured number of decimals: 2 gives "0.00" and 4
    ''' gives "0.0000" for both display and editing. Case 3 and any other value leave the columns'
    ''' current formats as they are.
    ''' </summary>
    Private Sub CargaDecimales()
        Try
            Select Case EnlaceDatos.Comun.DameNumDecimales()
                Case 2
                    coltxtPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtPrecio.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.00"

                    coltxtPrecioCosto.DisplayFormat.FormatType = FormatType.Numeric
                    coltxtPrecioCosto.DisplayFormat.FormatString = "0.00"
                    coltxtPrecioCosto.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecioCosto.EditFormat.FormatString = "0.00"

                Case 3

                Case 4
                    coltxtPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.0000"
                    coltxtPrecio.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.0000"

                    coltxtPrecioCosto.DisplayFormat.FormatType = FormatType.Numeric
                    coltxtPrecioCosto.DisplayFormat.FormatString = "0.0000"
                    coltxtPrecioCosto.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecioCosto.EditFormat.FormatString = "0.0000"

            End Select

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Uses the names configured for the four location levels as the captions of the movement
    ''' grid's location columns.
    ''' </summary>
    Private Sub CargaNombreUbicaciones()
        Try
            colMovUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1()
            colMovUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2()
            colMovUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3()
            colMovUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form to an empty state and puts focus back on the company-name box.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try

            ' Both datasets are cleared before the refresh, so bsAlbaranes holds no rows and
            ' ActualizaCambiosPantalla takes its empty branch.
            AlbaranesVentaDS1.Clear()
            MovimientosAlmacenDS1.Clear()
            LimpiaErrores()

            ' With no header row, this resets the title, disables the controls and hides every
            ' movement.
            ActualizaCambiosPantalla()

            txtRazonSocial.Focus()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each move to another header row refreshes title, edit state, movement filter and related
    ''' lists so they match the new current row.
    ''' </summary>
    Private Sub bsAlbaranes_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAlbaranes.CurrentChanged
        Try

            ActualizaCambiosPantalla()

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the customer form for the note's customer, but only when there is a current note and
    ''' its ClienteID is not null.
    ''' </summary>
    Private Sub linkClienteID_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles linkClienteID.OpenLink
        Try

            If bsAlbaranes.Count > 0 Then
                If Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                    Dim frm As New fClientes

                    ' The customer is loaded only if OpenForm reports that the form was opened.
                    If Comun.OpenForm(frm, Me.ParentForm, True) Then
                        frm.Cargar(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).ClienteID)
                    End If

                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Builds each new grid line through NuevaLinea, passing the current line list and the current
    ''' note's IDAlbaranVenta so the line belongs to that note.
    ''' </summary>
    Private Sub bsAlbaranesLineas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsAlbaranesLineas.AddingNew
        Try
            If bsAlbaranes.Count > 0 Then
                ' With no current note, NewObject is left unset and NuevaLinea is not called.
                e.NewObject = AlbaranesVentaDS1.NuevaLinea(bsAlbaranesLineas.List, CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The code cell's button lets the user pick an article from the article maintenance screen and
    ''' writes its ID into the focused line.
    ''' </summary>
    Private Sub btncolTempCodigo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btncolTempCodigo.ButtonClick
        Try
            If bsAlbaranes.Count > 0 Then
                Dim dtArticulos As New ArticulosDS
                ' The article list is loaded before the maintenance window opens so it has data to
                ' choose from.
                dtArticulos.CargarMantenimiento(False)

                Dim result As ArrayList = Comun.AbrirMantenimiento(dtArticulos, Me.Text, False, False)

                ' An empty result means nothing was picked, and the line is left unchanged.
                If result.Count > 0 Then

                    ' On the grid's new-item row there is no bound line yet, so a line is added
                    ' first and the article ID has a row to land in.
                    If gvLineas.IsNewItemRow(gvLineas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsAlbaranesLineas)
                    End If


                    ' Only the first selected item is used, and it is stored in the ArticuloID
                    ' column.
                    bsAlbaranesLineas.Current.Row.item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName) = result.Item(0)
                    gvLineas.RefreshEditor(True)

                    ' Moves focus to the column at one past the quantity column's visible index,
                    ' ready for the next value to be typed.
                    gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)

                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Suppresses the grid's own handling of invalid-row errors, so it shows no default error
    ''' dialog when a line fails validation.
    ''' </summary>
    Private Sub gvLineas_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvLineas.InvalidRowException
        Try
            e.ExceptionMode = ExceptionMode.Ignore

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' When FacilitarNavegacion is on, moves focus after a code or quantity is entered so lines can
    ''' be typed from the keyboard.
    ''' </summary>
    Private Sub gvLineas_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged
        Try
            If bsAlbaranes.Count > 0 Then
                If EnlaceDatos.Comun.FacilitarNavegacion Then
                    ' A negative handle is the grid's new-item row, which has to be committed
                    ' before focus can leave it.
                    If gvLineas.FocusedRowHandle < 0 Then
                        Select Case e.Column.Name
                            ' After the code on a new line, focus goes straight to the quantity
                            ' column.
                            Case colTempCodigo.Name
                                gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex)
                            Case colCantidad.Name
                                ' The open editor is closed and the row is committed before moving
                                ' on, so the typed quantity is kept in a real line.
                                Dim _view As GridView = dgLineas.FocusedView
                                _view.CloseEditor()
                                _view.UpdateCurrentRow()
                                gvLineas.MoveNext()
                                gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex)
                        End Select

                    Else
                        ' On an existing line the same moves are made, but the target columns are
                        ' offset by one.
                        Select Case e.Column.Name
                            Case colTempCodigo.Name
                                gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
                            Case colCantidad.Name
                                gvLineas.MoveNext()
                                gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex + 1)
                        End Select
                    End If
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub
#End Region

#Region "Asistente"

    ''' <summary>
    ''' Syncs title, edit state, movement filter and related lists with the current header, or
    ''' resets them when there is none.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try

            If bsAlbaranes.Count > 0 Then

                ' The title includes the header field named by CampoCabecera, and it is left as it
                ' is when that field is null.
                If Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.CampoCabecera)) Then
                    Me.Text = Titulo(Me, CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.CampoCabecera))
                End If

                ' A note with no FacturaVentaID can be edited. Once it has an invoice, the
                ' controls are disabled.
                If CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IsFacturaVentaIDNull() Then
                    Comun.ActivarDesactivarControles(Me, True)
                Else
                    Comun.ActivarDesactivarControles(Me, False)
                End If

                ' Shows only the movements of this note. For example, IDAlbaranVenta 15 gives the
                ' filter "DocumentoID=15".
                bsMovimientos.Filter = "DocumentoID=" & CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta

            Else
                Me.Text = Titulo(Me)
                Comun.ActivarDesactivarControles(Me, False)

                ' The filter "1=0" is never true, so the movement grid shows no rows when there is
                ' no note.
                bsMovimientos.Filter = "1=0"

            End If

            ' The related lists are refreshed in both branches, so they are emptied when there is
            ' no note.
            ActualizalbPedidosRelacionados()
            ActualizalbFacturasRelacionadas()


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Refills the related-orders list with the codes that DameCodigoPedidosRelacionados returns
    ''' for the current note.
    ''' </summary>
    Private Sub ActualizalbPedidosRelacionados()

        lbPedidosRelacionados.Items.Clear()

        If bsAlbaranes.Count > 0 Then
            Dim lista As New ArrayList
            ' The list is cleared first in every case, so it stays empty when there is no note or
            ' no related order.
            lista = AlbaranesVentaDS1.DameCodigoPedidosRelacionados(CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta)

            For i As Integer = 0 To lista.Count - 1
                lbPedidosRelacionados.Items.Add(lista(i))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Shows the code of the invoice linked to the current note, if any.
    ''' </summary>
    Private Sub ActualizalbFacturasRelacionadas()

        lbFacturasRelacionadas.Items.Clear()

        If bsAlbaranes.Count > 0 Then
            ' The note holds a single FacturaVentaID, so this list gets at most one entry.
            If Not CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IsFacturaVentaIDNull Then
                lbFacturasRelacionadas.Items.Add(FacturasVentaDS.DameCodigo(CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).FacturaVentaID))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Supplies rich tooltips for line cells: the tariff price or discount on unsaved lines, order
    ''' details on the pending column, and stock details on the stock column.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        Try

            ' Only grid controls are handled. Other controls keep their normal tooltips.
            If TypeOf e.SelectedControl Is GridControl Then

                Dim GrControl As GridControl = CType(e.SelectedControl, GridControl)
                Dim View As GridView = GrControl.GetViewAt(e.ControlMousePosition)

                If Not View Is Nothing Then
                    Dim Info As GridHitInfo = View.CalcHitInfo(e.ControlMousePosition)
                    Select Case Info.HitTest
                        Case GridHitTest.RowCell
                            ' Handles that map to no data row, such as the new-item row before it
                            ' has a line, are skipped.
                            If Not IsNothing(gvLineas.GetDataRow(Info.RowHandle)) Then

                                ' The price and discount tooltips are shown only for lines that
                                ' are new or not yet attached, meaning lines not yet saved.
                                If gvLineas.GetDataRow(Info.RowHandle).RowState = DataRowState.Added Or gvLineas.GetDataRow(Info.RowHandle).RowState = DataRowState.Detached Then

                                    If Info.Column.Name = colPrecio.Name Or Info.Column.Name = colDto.Name Then
                                        ' The tooltip ID combines the hit type and row handle, so
                                        ' each row gets its own tooltip object.
                                        e.Info = New DevExpress.Utils.ToolTipControlInfo(Info.HitTest.ToString + Info.RowHandle.ToString, "", "")

                                        ' -1 marks a missing customer or article, and the tariff
                                        ' lookup is skipped unless both are known.
                                        Dim ClienteID As Integer = -1
                                        Dim ArticuloID As Integer = -1


                                        If Not IsDBNull(bsAlbaranes.Current.row.Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                                            ClienteID = bsAlbaranes.Current.Row.Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)
                                        End If

                                        If Not IsDBNull(gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName)) Then
                                            ArticuloID = gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName)
                                        End If


                                        ' The lookup also needs LineaCompletaParaToolTip to accept
                                        ' the line for the hovered column.
                                        If (ClienteID <> -1 And ArticuloID <> -1) _
                                            AndAlso Comun.LineaCompletaParaToolTip(gvLineas.GetDataRow(Info.RowHandle), Info.Column) Then
                                            Dim Tarifas As New TarifasDS

                                            ' The customer tariff price is worked out for today
                                            ' and the line's quantity. It is then paired with the
                                            ' line's own price or discount so the tooltip can
                                            ' compare them.
                                            If Info.Column.Name = colPrecio.Name Then
                                                e.Info.SuperTip = Comun.DameToolTipoPrecio(Tarifas.DamePrecio(TarifasDS.TiposTarifa.CLIENTE, ClienteID, ArticuloID, Date.Today, gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.CantidadColumn.ColumnName)), gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.PrecioColumn.ColumnName))
                                            ElseIf Info.Column.Name = colDto.Name Then
                                                e.Info.SuperTip = Comun.DameToolTipDto(Tarifas.DamePrecio(TarifasDS.TiposTarifa.CLIENTE, ClienteID, ArticuloID, Date.Today, gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.CantidadColumn.ColumnName)), gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.DtoColumn.ColumnName))
                                            End If

                                            ' The tooltip shows at once, as a super tip, only when
                                            ' tariff content was filled in.
                                            e.Info.ImmediateToolTip = True
                                            e.Info.ToolTipType = ToolTipType.SuperTip
                                        End If

                                    End If

                                End If

                                ' The pending and stock tooltips apply to any line, saved or not,
                                ' and are checked separately from the price block.
                                If Info.Column.Name = colTempPendiente.Name Then

                                    ' A line not linked to an order line has a null PedidoLineaID
                                    ' and gets no pending tooltip.
                                    If Not IsDBNull(gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.PedidoLineaIDColumn.ColumnName)) Then

                                        Dim LineaPedidoID As Integer = gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.PedidoLineaIDColumn.ColumnName)
                                        Dim PedidosDS As New PedidosDS
                                        Dim Info2 As PedidosDS.InfoPedido = PedidosDS.DameInfoPedido(LineaPedidoID)

                                        ' If the order information cannot be found, no tooltip is
                                        ' set.
                                        If Not IsNothing(Info2) Then

                                            e.Info = New DevExpress.Utils.ToolTipControlInfo(Info.HitTest.ToString + Info.RowHandle.ToString, "", "")
                                            e.Info.SuperTip = Comun.DameToolTipPedido(Info2)

                                            e.Info.ImmediateToolTip = True
                                            e.Info.ToolTipType = ToolTipType.SuperTip

                                        End If

                                    End If

                                ElseIf Info.Column.Name = colTempStock.Name Then

                                    ' The stock tooltip needs an article. Lines with a null
                                    ' ArticuloID are skipped.
                                    If Not IsDBNull(gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName)) Then

                                        Dim ArticuloID As Integer = gvLineas.GetDataRow(Info.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName)
                                        Dim EstadoAlmacen As New EstadoAlmacenDS

                                        ' The stock tooltip is built from DameInfoStock for the
                                        ' line's article.
                                        e.Info = New DevExpress.Utils.ToolTipControlInfo(Info.HitTest.ToString + Info.RowHandle.ToString, "", "")
                                        e.Info.SuperTip = Comun.DameToolTipStock(EstadoAlmacen.DameInfoStock(ArticuloID))

                                        e.Info.ImmediateToolTip = True
                                        e.Info.ToolTipType = ToolTipType.SuperTip

                                    End If

                                End If

                            End If
                    End Select

                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the dataset raises onErrorAlbaranSinLineas and tells the user that no lines are
    ''' left to serve.
    ''' </summary>
    Private Sub AlbaranesVentaDS1_onErrorAlbaranSinLineas() Handles AlbaranesVentaDS1.onErrorAlbaranSinLineas
        Try

            MsgBox("No hay lineas pendientes de servir.", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Colours cell backgrounds to flag problems. Handled is not set, so the grid still draws the
    ''' cell's text over the fill.
    ''' </summary>
    Private Sub gvLineas_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvLineas.CustomDrawCell
        Try
            If bsAlbaranes.Count > 0 Then
                If Not IsNothing(gvLineas.GetDataRow(e.RowHandle)) Then

                    Select Case e.Column.Name
                        Case colTempPendiente.Name
                            ' A pending quantity above zero fills the cell with the pending brush.
                            If gvLineas.GetDataRow(e.RowHandle)(AlbaranesVentaDS1.Albaranes_Venta_Lineas.TempPendienteColumn.ColumnName) > 0 Then
                                e.Graphics.FillRectangle(Comun.BrushPendiente, e.Bounds)
                            End If

                        Case colTempStock.Name
                            ' The quantity used is the one from DameCantidadModificada, not the
                            ' raw quantity column. Zero or negative values are never flagged.
                            Dim cantidad As Decimal = AlbaranesVentaDS1.DameCantidadModificada(CType(gvLineas.GetDataRow(e.RowHandle), AlbaranesVentaDS.Albaranes_Venta_LineasRow))
                            If cantidad > 0 Then
                                ' A stock shortfall is marked. For example, a modified quantity of
                                ' 5 against a TempStock of 3 paints the cell with the out-of-stock
                                ' brush, while 3 against 3 does not.
                                If (cantidad > gvLineas.GetDataRow(e.RowHandle)(AlbaranesVentaDS1.Albaranes_Venta_Lineas.TempStockColumn.ColumnName)) Then
                                    e.Graphics.FillRectangle(Comun.BrushSinStock, e.Bounds)
                                End If

                            End If
                    End Select
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

End Class
