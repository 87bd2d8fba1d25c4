' Handles the purchase-invoice form's albaran grid and turns events raised by FacturasCompraDS1
' into messages for the user. Unlinking an albaran passes the focused albaran's ID and the current
' invoice's ID to the dataset, and double-clicking a row opens that albaran in its own form. The
' modification handler returns the user's answer to the dataset through a ByRef flag.
' ConfiguraParametrizables builds the Parametrizables tab from the definitions stored for group 9.
Imports EnlaceDatos

Partial Public Class fFacturasCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnEliminarAlbaran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarAlbaran.Click
        Try
            ' Acts only when an invoice is loaded and a real grid row is focused. Negative row
            ' handles are not data rows, so they are skipped.
            If bsFacturasCompra.Count > 0 AndAlso gvAlbaranes.FocusedRowHandle >= 0 Then
                ' Guards against a focused handle that has no underlying DataRow before reading
                ' cell values from it.
                If Not IsNothing(gvAlbaranes.GetFocusedRow.Row) Then
                    ' The albaran ID is read by the schema's column name, so renaming the column
                    ' in the dataset needs no change here. DesFacturaAlbaranes performs the
                    ' unlinking.
                    FacturasCompraDS1.DesFacturaAlbaranes(gvAlbaranes.GetFocusedRowCellValue(AlbaranesCompraDS1.Albaranes_Compra.IDAlbaranCompraColumn.ColumnName), CType(bsFacturasCompra.Current.Row, FacturasCompraDS.Facturas_CompraRow).IDFacturaCompra)
                End If
            End If
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so a failed unlink leaves the form
            ' usable.
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvAlbaranes_DoubleClick(sender As Object, e As System.EventArgs) Handles gvAlbaranes.DoubleClick
        Try
            If gvAlbaranes.FocusedRowHandle >= 0 Then
                Dim f As New fAlbaranesCompra
                ' Cargar runs only when OpenForm reports success, so a form that failed to open is
                ' never loaded.
                If OpenForm(f, Me.ParentForm, True) Then
                    f.Cargar(gvAlbaranes.GetDataRow(gvAlbaranes.FocusedRowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra.IDAlbaranCompraColumn.ColumnName))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The dataset raises this event when it refuses a supplier change on an invoice whose lines
    ''' are linked to another document. The handler only informs the user.
    ''' </summary>
    Private Sub FacturasCompraDS1_onErrorCambioProveedorConLineasEnlazadas() Handles FacturasCompraDS1.onErrorCambioProveedorConLineasEnlazadas
        Try
            MsgBox("No es posible cambiar el Proveedor, mientras tenga lineas asociadas a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' ConfirmaModificacionEfectos is ByRef, so the dataset reads the user's choice after this
    ''' handler returns: Ok sets it to True and Cancel sets it to False.
    ''' </summary>
    Private Sub FacturasCompraDS1_onModificacionFactura(ByVal CodigoFactura As String, ByRef ConfirmaModificacionEfectos As Boolean) Handles FacturasCompraDS1.onModificacionFactura
        Try
            If MsgBox("La Factura " & CodigoFactura & " ha sido modificada. ¿Desea regenerar los efectos de cartera?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ConfirmaModificacionEfectos = True
            Else
                ConfirmaModificacionEfectos = False
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one passes errors back to the dataset that raised
            ' the event.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds one message listing every exported invoice that was modified. For the codes "F1" and
    ''' "F2" it produces the heading, "  - F1", "  - F2", a blank line and the advice line. An empty
    ''' list still shows the heading and the advice.
    ''' </summary>
    Private Sub FacturasCompraDS1_onModificacionFacturasExportadas(Codigos As System.Collections.ArrayList) Handles FacturasCompraDS1.onModificacionFacturasExportadas
        Try
            Dim str As New System.Text.StringBuilder
            str.AppendLine("Se han modificado facturas que previamente fueron exportadas a ContaPlus:")
            For i As Integer = 0 To Codigos.Count - 1
                str.AppendLine("  - " & Codigos.Item(i))
            Next
            str.AppendLine("")
            str.AppendLine("Revise su programa de contabilidad para reflejar estos cambios.")

            MsgBox(str.ToString, MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same message layout as the modification handler, with a heading for deleted invoices.
    ''' </summary>
    Private Sub FacturasCompraDS1_onEliminacionFacturasExportadas(ByVal Codigos As System.Collections.ArrayList) Handles FacturasCompraDS1.onEliminacionFacturasExportadas
        Try
            Dim str As New System.Text.StringBuilder
            str.AppendLine("Se han eliminado facturas que previamente fueron exportadas a ContaPlus:")
            For i As Integer = 0 To Codigos.Count - 1
                str.AppendLine("  - " & Codigos.Item(i))
            Next
            str.AppendLine("")
            str.AppendLine("Revise su programa de contabilidad para reflejar estos cambios.")

            MsgBox(str.ToString, MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Loads a fresh ParametrizablesDS on each call. Each of slots 1 to 9 of group 9 is then shown
    ''' with its configured caption, or hidden together with its text box.
    ''' </summary>
    Private Sub ConfiguraParametrizables()
        Try
            Dim dsParam As New ParametrizablesDS
            dsParam.Cargar()

            ' When group 9 has no definitions, the whole tab is hidden and the individual label
            ' and text box visibility is left as it was.
            If dsParam.TieneParametrizables(9) Then
                tpParametrizables.PageVisible = True
                If dsParam.DameActivo(9, 1) Then
                    lblParam1.Visible = True
                    txtParam1.Visible = True
                    lblParam1.Text = dsParam.DameTexto(9, 1)
                Else
                    lblParam1.Visible = False
                    txtParam1.Visible = False
                End If
                If dsParam.DameActivo(9, 2) Then
                    lblParam2.Visible = True
                    txtParam2.Visible = True
                    lblParam2.Text = dsParam.DameTexto(9, 2)
                Else
                    lblParam2.Visible = False
                    txtParam2.Visible = False
                End If
                If dsParam.DameActivo(9, 3) Then
                    lblParam3.Visible = True
                    txtParam3.Visible = True
                    lblParam3.Text = dsParam.DameTexto(9, 3)
                Else
                    lblParam3.Visible = False
                    txtParam3.Visible = False
                End If
                If dsParam.DameActivo(9, 4) Then
                    lblParam4.Visible = True
                    txtParam4.Visible = True
                    lblParam4.Text = dsParam.DameTexto(9, 4)
                Else
                    lblParam4.Visible = False
                    txtParam4.Visible = False
                End If
                If dsParam.DameActivo(9, 5) Then
                    lblParam5.Visible = True
                    txtParam5.Visible = True
                    lblParam5.Text = dsParam.DameTexto(9, 5)
                Else
                    lblParam5.Visible = False
                    txtParam5.Visible = False
                End If
                If dsParam.DameActivo(9, 6) Then
                    lblParam6.Visible = True
                    txtParam6.Visible = True
                    lblParam6.Text = dsParam.DameTexto(9, 6)
                Else
                    lblParam6.Visible = False
                    txtParam6.Visible = False
                End If
                If dsParam.DameActivo(9, 7) Then
                    lblParam7.Visible = True
                    txtParam7.Visible = True
                    lblParam7.Text = dsParam.DameTexto(9, 7)
                Else
                    lblParam7.Visible = False
                    txtParam7.Visible = False
                End If
                If dsParam.DameActivo(9, 8) Then
                    lblParam8.Visible = True
                    txtParam8.Visible = True
                    lblParam8.Text = dsParam.DameTexto(9, 8)
                Else
                    lblParam8.Visible = False
                    txtParam8.Visible = False
                End If
                If dsParam.DameActivo(9, 9) Then
                    lblParam9.Visible = True
                    txtParam9.Visible = True
                    lblParam9.Text = dsParam.DameTexto(9, 9)
                Else
                    lblParam9.Visible = False
                    txtParam9.Visible = False
                End If
            Else
                ' Hiding the page is enough here, because the fields inside it cannot be reached
                ' while it is hidden.
                tpParametrizables.PageVisible = False
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
