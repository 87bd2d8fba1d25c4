' Handles the sales-invoice form's delivery-note grid, its replies to events raised by
' FacturasVentaDS1, address and agent edits on the current invoice, and the display of
' configurable extra fields. Nearly every handler starts from bsFacturasVenta.Current, casts its
' Row to Facturas_VentaRow, and first checks bsFacturasVenta.Count > 0 so nothing runs when the
' binding source is empty. Data changes go through FacturasVentaDS1 methods such as
' FacturaAlbaranes, DesFacturaAlbaranes and CambiaDireccion. ResetCurrentItem is then called where
' needed so bound controls reread the current row. Each handler catches its own exceptions and
' shows them with Comun.MsgBox, except the invoice-modification handler, which rethrows them.
Partial Public Class fFacturasVenta
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cboFormasPago_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFormasPago.Validated
        Try
            ' Skipped while Cargando is set, so filling the form does not trigger a refresh;
            ' otherwise ResetCurrentItem makes every control bound to the current invoice reread
            ' it, including the new payment method.
            If Not Cargando Then
                Me.bsFacturasVenta.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region " Albaranes "

    ''' <summary>
    ''' Lets the user pick delivery notes of the invoice's customer that are not yet invoiced, then
    ''' attaches them to the current invoice. Nothing happens without a current invoice or when its
    ''' ClienteID is DBNull. The check reads the raw Item because the typed ClienteID property, read
    ''' on the next lines, throws on DBNull.
    ''' </summary>
    Private Sub btnAñadirAlbaran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadirAlbaran.Click
        Try
            If Me.bsFacturasVenta.Count > 0 Then
                If Not IsDBNull(CType(Me.bsFacturasVenta.Current.Row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).Item(Me.FacturasVentaDS1.Facturas_Venta.ClienteIDColumn.ColumnName)) Then
                    Dim f As New EnlaceDatos.AlbaranesVentaDS()
                    f.CargarMantenimientoNoFacturados(CType(Me.bsFacturasVenta.Current.Row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).ClienteID)
                    ' The selection comes back as an ArrayList, and an empty list leaves the
                    ' invoice untouched.
                    Dim li As ArrayList = Comun.AbrirMantenimiento(f, Me.Text, False, True)
                    If li.Count > 0 Then
                        ' The linking itself is done by the dataset, which gets the selected items
                        ' and the key of the current invoice.
                        Me.FacturasVentaDS1.FacturaAlbaranes(li, CType(Me.bsFacturasVenta.Current.Row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta, False)
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Detaches the focused delivery note from the current invoice. A negative FocusedRowHandle,
    ''' such as a group row or the new-item row, means no data row is focused, so nothing is
    ''' removed.
    ''' </summary>
    Private Sub btnEliminarAlbaran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarAlbaran.Click
        Try
            If Me.bsFacturasVenta.Count > 0 Then
                If Me.gvAlbaranes.FocusedRowHandle >= 0 Then
                    ' The focused row object must carry a data row. The note's IDAlbaranVenta is
                    ' then read from the focused row's cell by column name.
                    If Not IsNothing(Me.gvAlbaranes.GetFocusedRow.Row) Then
                        Me.FacturasVentaDS1.DesFacturaAlbaranes(Me.gvAlbaranes.GetFocusedRowCellValue(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), CType(Me.bsFacturasVenta.Current.Row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta)
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the delivery-note form for the double-clicked note. Cargar runs only when
    ''' Comun.OpenForm returns True, and it receives the IDAlbaranVenta taken from the focused data
    ''' row.
    ''' </summary>
    Private Sub gvAlbaranes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvAlbaranes.DoubleClick
        Try
            If Me.gvAlbaranes.FocusedRowHandle >= 0 Then
                Dim frm As New fAlbaranesVenta
                If Comun.OpenForm(frm, Me.ParentForm, True) Then
                    frm.Cargar(Me.gvAlbaranes.GetDataRow(Me.gvAlbaranes.FocusedRowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Highlights the payment-method cell of each delivery note whose FormaPagoID differs from the
    ''' current invoice's. For example, a note with FormaPagoID 3 on an invoice with FormaPagoID 1
    ''' gets its cell bounds filled with Comun.BrushAlerta, while equal IDs draw normally. Because
    ''' this runs on every repaint, the highlight follows the invoice's current payment method.
    ''' </summary>
    Private Sub gvAlbaranes_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvAlbaranes.CustomDrawCell
        Try
            If Me.bsFacturasVenta.Count > 0 Then
                ' GetDataRow returns Nothing for handles that have no data row, such as group
                ' rows, so those cells are skipped.
                If Not IsNothing(Me.gvAlbaranes.GetDataRow(e.RowHandle)) Then
                    ' Only colAlbTempFormaPago is compared; every other column falls through the
                    ' Select and keeps its default drawing.
                    Select Case e.Column.Name
                        Case Me.colAlbTempFormaPago.Name
                            ' The typed FormaPagoID properties throw on DBNull. A note or invoice
                            ' without a payment method is therefore drawn normally instead of
                            ' being compared.
                            If Not IsDBNull(CType(Me.gvAlbaranes.GetDataRow(e.RowHandle), EnlaceDatos.AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.Albaranes_Venta.FormaPagoIDColumn.ColumnName)) AndAlso Not IsDBNull(CType(Me.bsFacturasVenta.Current.Row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).Item(Me.FacturasVentaDS1.Facturas_Venta.FormaPagoIDColumn.ColumnName)) Then
                                Dim formapago As Integer = CType(Me.gvAlbaranes.GetDataRow(e.RowHandle), EnlaceDatos.AlbaranesVentaDS.Albaranes_VentaRow).FormaPagoID
                                Dim formapagoFactura As Integer = CType(Me.bsFacturasVenta.Current.Row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).FormaPagoID
                                If formapago <> formapagoFactura Then
                                    e.Graphics.FillRectangle(Comun.BrushAlerta(), e.Bounds)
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

#Region " Eventos del DataSet "
    ''' <summary>
    ''' Raised by the dataset when it refuses a customer change because invoice lines are linked to
    ''' another document; this handler only tells the user.
    ''' </summary>
    Private Sub FacturasVentaDS1_onErrorCambioClienteConLineasEnlazadas() Handles FacturasVentaDS1.onErrorCambioClienteConLineasEnlazadas
        Try
            MsgBox("No es posible cambiar el Cliente, mientras tenga lineas asociadas a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The dataset reads ConfirmaModificacionEfectos back through ByRef once this handler returns.
    ''' OK sets True, asking it to regenerate the portfolio entries of the changed invoice, and
    ''' Cancel sets False. Exceptions are rethrown instead of shown, so they reach the code that
    ''' raised the event.
    ''' </summary>
    Private Sub FacturasVentaDS1_onModificacionFactura(ByVal CodigoFactura As String, ByRef ConfirmaModificacionEfectos As Boolean) Handles FacturasVentaDS1.onModificacionFactura
        Try
            If MsgBox("La Factura " & CodigoFactura & " ha sido modificada. ¿Desea regenerar los efectos de cartera?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ConfirmaModificacionEfectos = True
            Else
                ConfirmaModificacionEfectos = False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds one message with a header, one indented line for each code in Codigos, a blank line
    ''' and a reminder to check the accounting program. An empty list still shows the header and the
    ''' reminder.
    ''' </summary>
    Private Sub FacturasVentaDS1_onModificacionFacturasExportadas(ByVal Codigos As System.Collections.ArrayList) Handles FacturasVentaDS1.onModificacionFacturasExportadas
        Try
            Dim i As Integer
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("Se han modificado facturas que previamente fueron exportadas a ContaPlus:")
            For i = 0 To Codigos.Count - 1
                ' Each entry is an Object joined with &, so its string form is what appears in the
                ' list.
                sb.AppendLine("  - " & Codigos.Item(i))
            Next

            sb.AppendLine("")
            sb.AppendLine("Revise su programa de contabilidad para reflejar estos cambios.")

            MsgBox(sb.ToString, MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same layout as the modification notice, but for exported invoices that were deleted.
    ''' </summary>
    Private Sub FacturasVentaDS1_onEliminacionFacturasExportadas(ByVal Codigos As System.Collections.ArrayList) Handles FacturasVentaDS1.onEliminacionFacturasExportadas
        Try
            Dim i As Integer
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("Se han eliminado facturas que previamente fueron exportadas a ContaPlus:")
            For i = 0 To Codigos.Count - 1
                sb.AppendLine("  - " & Codigos.Item(i))
            Next

            sb.AppendLine("")
            sb.AppendLine("Revise su programa de contabilidad para reflejar estos cambios.")

            MsgBox(sb.ToString, MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the dataset's sales warning with leading and trailing spaces removed. The title is
    ''' fixed rather than taken from the form's text.
    ''' </summary>
    Private Sub FacturasVentaDS1_onAvisoVentas(ByVal Aviso As String) Handles FacturasVentaDS1.onAvisoVentas
        Try
            MsgBox(Trim(Aviso), MsgBoxStyle.OkOnly, "Aviso a Ventas")
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Delete in cboAgente clears AgenteID on the current invoice row through
    ''' SetAgenteIDNull. ResetCurrentItem then makes bound controls show the empty agent; other keys
    ''' are ignored.
    ''' </summary>
    Private Sub cboAgente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAgente.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then
                If Me.bsFacturasVenta.Count > 0 Then
                    CType(Me.bsFacturasVenta.Current.row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).SetAgenteIDNull()
                    Me.bsFacturasVenta.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Lets the user pick one of the invoice customer's addresses and applies it to the current
    ''' invoice. This needs a current invoice with a non-null ClienteID. Only li.Item(0) is used
    ''' even if more items come back, and the invoice key is read by column name.
    ''' </summary>
    Private Sub btnDireccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDireccion.Click
        Try
            If Me.bsFacturasVenta.Count > 0 Then
                If Not IsDBNull(CType(Me.bsFacturasVenta.Current.row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).Item(Me.FacturasVentaDS1.Facturas_Venta.ClienteIDColumn.ColumnName)) Then
                    Dim ds As New EnlaceDatos.ClientesDS()
                    ds.CargarMantenimientoDirecciones(CType(Me.bsFacturasVenta.Current.row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).Item(Me.FacturasVentaDS1.Facturas_Venta.ClienteIDColumn.ColumnName))
                    Dim li As ArrayList = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                    If li.Count > 0 Then
                        Me.FacturasVentaDS1.CambiaDireccion(CType(Me.bsFacturasVenta.Current.row, EnlaceDatos.FacturasVentaDS.Facturas_VentaRow).Item(Me.FacturasVentaDS1.Facturas_Venta.IDFacturaVentaColumn.ColumnName), li.Item(0))
                        ' Refreshes bound controls so they show the address values the dataset
                        ' just wrote.
                        Me.bsFacturasVenta.ResetCurrentItem()
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region " Cargar Parametrizables "

    ''' <summary>
    ''' Loads a new ParametrizablesDS on every call and shows the Parametrizables tab only if
    ''' sales-invoice fields are configured. For each slot from 1 to 9, an active slot shows its
    ''' label and text box and takes its caption from DameTexto, while an inactive slot hides both.
    ''' Slots are handled in separate blocks, so no slot number outside 1 to 9 is touched here.
    ''' </summary>
    Private Sub ConfiguraParametrizables()
        Try
            Dim tab As New EnlaceDatos.ParametrizablesDS
            tab.Cargar()

            If tab.TieneParametrizables(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta) Then

                ' Tiene parametrizables, disponibilitamos la pagina
                Me.tpParametrizables.PageVisible = True

                ' Entra por cada parametrizable configurando segun los valores
                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 1) Then
                    ' The caption is set only for active slots; hidden slots keep their previous
                    ' caption.
                    Me.lblParam1.Visible = True
                    Me.txtParam1.Visible = True
                    Me.lblParam1.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 1)
                Else
                    Me.lblParam1.Visible = False
                    Me.txtParam1.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 2) Then
                    Me.lblParam2.Visible = True
                    Me.txtParam2.Visible = True
                    Me.lblParam2.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 2)
                Else
                    Me.lblParam2.Visible = False
                    Me.txtParam2.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 3) Then
                    Me.lblParam3.Visible = True
                    Me.txtParam3.Visible = True
                    Me.lblParam3.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 3)
                Else
                    Me.lblParam3.Visible = False
                    Me.txtParam3.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 4) Then
                    Me.lblParam4.Visible = True
                    Me.txtParam4.Visible = True
                    Me.lblParam4.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 4)
                Else
                    Me.lblParam4.Visible = False
                    Me.txtParam4.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 5) Then
                    Me.lblParam5.Visible = True
                    Me.txtParam5.Visible = True
                    Me.lblParam5.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 5)
                Else
                    Me.lblParam5.Visible = False
                    Me.txtParam5.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 6) Then
                    Me.lblParam6.Visible = True
                    Me.txtParam6.Visible = True
                    Me.lblParam6.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 6)
                Else
                    Me.lblParam6.Visible = False
                    Me.txtParam6.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 7) Then
                    Me.lblParam7.Visible = True
                    Me.txtParam7.Visible = True
                    Me.lblParam7.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 7)
                Else
                    Me.lblParam7.Visible = False
                    Me.txtParam7.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 8) Then
                    Me.lblParam8.Visible = True
                    Me.txtParam8.Visible = True
                    Me.lblParam8.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 8)
                Else
                    Me.lblParam8.Visible = False
                    Me.txtParam8.Visible = False
                End If

                If tab.DameActivo(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 9) Then
                    Me.lblParam9.Visible = True
                    Me.txtParam9.Visible = True
                    Me.lblParam9.Text = tab.DameTexto(EnlaceDatos.ParametrizablesDS.Tipo.FacturaVenta, 9)
                Else
                    Me.lblParam9.Visible = False
                    Me.txtParam9.Visible = False
                End If

            Else
                ' With nothing configured the whole tab is hidden, and the visibility of the
                ' individual labels and text boxes is left as it was.
                Me.tpParametrizables.PageVisible = False
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
