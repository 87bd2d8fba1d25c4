' Handles line-level events of a purchase form bound to delivery-note data. It creates grid lines
' tied to the current header, shows the errors raised by the dataset, and asks the user to choose
' when a barcode matches several articles. It also starts invoicing and bulk entry by taxonomy.
' The handlers that add lines or invoice act only when bsAlbaranes holds a record, and they use
' its current row as the header. Each handler catches its own exceptions and reports them in a
' message box.
Imports EnlaceDatos

Partial Public Class fAbonosCompra
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Supplies the new line object for the binding source, built by the dataset for the current
    ''' header's ID. With no header, NewObject is left unset, so the binding source falls back to
    ''' its default creation.
    ''' </summary>
    Private Sub bsAlbaranesLineas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsAlbaranesLineas.AddingNew
        Try
            If bsAlbaranes.Count > 0 Then
                e.NewObject = AlbaranesCompraDS1.NuevaLinea(bsAlbaranesLineas.List(), CType(bsAlbaranes.Current.Row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub AlbaranesCompraDS1_onErrorCambioArticuloEnLineaEnlazada() Handles AlbaranesCompraDS1.onErrorCambioArticuloEnLineaEnlazada
        Try
            MsgBox("No es posible cambiar el Artículo, mientras la linea este asociada a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvLineas.FocusedRowChanged
        Try
            ' Repaints rgPortesPagados each time the focused grid row changes, so it is drawn
            ' again for the new row.
            Me.rgPortesPagados.Refresh()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbFacturar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFacturar.Click
        Try
            If bsAlbaranes.Count > 0 Then
                ' Saves first, so the invoice is built from stored data. If Guardar returns False,
                ' nothing else happens.
                If Guardar() Then
                    If Not AlbaranesCompraDS.EstaFacturado(CType(Me.bsAlbaranes.Current.Row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra) Then
                        Dim f As New fFacturasCompra
                        ' The new invoice is seeded with this header's ID, and this form is
                        ' cleared, only when OpenForm reports success.
                        If Comun.OpenForm(f, CType(Me.ParentForm, fPrincipal), True) Then
                            f.FacturasCompraDS1.Nuevo(CType(Me.bsAlbaranes.Current.Row(AlbaranesCompraDS1.Albaranes_Compra.IDAlbaranCompraColumn.ColumnName), Integer))
                            f.ActualizaCambiosPantalla()
                            Me.LimpiarFormulario()
                        End If
                    Else
                        MsgBox("El Albaran seleccionado ya se encuentra Facturado.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' IDArticulo is ByRef, so the dataset reads the chosen ID back after this handler returns. If
    ''' the dialog is cancelled, the value stays as the caller passed it.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer) Handles AlbaranesCompraDS1.onSeleccionarArticuloVariosCodigosBarras
        Try
            Using f As New fSelecArticulosCodBarras(CodigoBarras)
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                IDArticulo = f.IDArticulo
            End If
            End Using
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub AlbaranesCompraDS1_onErrorCambioArticuloConMovimientos() Handles AlbaranesCompraDS1.onErrorCambioArticuloConMovimientos
        Try
            MsgBox("No es posible modificar el artículo de una línea con Movimientos de Almacén asociados." & Chr(13) & Chr(10) & _
                   "Si la línea es erronea, elimínela y creela de nuevo", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
    Private Sub tsbTaxonomia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTaxonomia.Click
        Try
            If bsAlbaranes.Count > 0 Then
                Using f As fEntradaPorTaxonomia = New fEntradaPorTaxonomia
                If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim i As Integer
                    ' Adds one line per selected article, with its quantity, all to the current
                    ' header. An empty Resultado adds nothing.
                    For i = 0 To f.Resultado.Count - 1 Step 1
                        AlbaranesCompraDS1.NuevaLinea(CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra, CType(f.Resultado(i), ElvaZa.fEntradaPorTaxonomia.ArticuloTax).IDArticulo, CType(f.Resultado(i), ElvaZa.fEntradaPorTaxonomia.ArticuloTax).Cantidad)
                    Next
                End If
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
