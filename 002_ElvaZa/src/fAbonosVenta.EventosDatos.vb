' Event handlers for the sales delivery-note form, tied to the AlbaranesVentaDS1 dataset, the
' bsAlbaranes binding source and the toolbar and editor controls. Error events raised by the
' dataset are turned into message boxes. Requests for extra input (stock movements, one article
' among several sharing a barcode) are answered by opening a modal dialog and writing its result
' back through a ByRef parameter. Handlers that act on the delivery note first check that
' bsAlbaranes has rows and then work on its current row. Each handler catches its own exceptions
' and shows them rather than letting them reach the caller.
Imports EnlaceDatos

Partial Public Class fAbonosVenta
  Inherits DevExpress.XtraEditors.XtraForm

#Region " Variables Miembro "
#End Region

#Region " Propiedades "
#End Region

#Region " Constructor "
#End Region

#Region " Métodos Públicos "
#End Region

#Region " Métodos Privados "
#End Region

#Region " Manejadores de Eventos "
   Private Sub AlbaranesVentaDS1_onErrorAlbaranSinLineas() Handles AlbaranesVentaDS1.onErrorAlbaranSinLineas
      Try
         MsgBox("No hay lineas pendientes de servir.", MsgBoxStyle.OkOnly, Me.Text)
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub
   ''' <summary>
   ''' The dataset waits on this handler for the stock movements to record. If the dialog is
   ''' cancelled, movimientos is left as the caller passed it.
   ''' </summary>
   Private Sub AlbaranesVentaDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento) Handles AlbaranesVentaDS1.onMovimientoMaterial
      Dim aux As fSeleccionMaterial

      Try
         aux = New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)
         If aux.ShowDialog() = DialogResult.OK Then
            movimientos = aux.MaterialSeleccionado
         End If
         ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
         ' explicitly.
         aux.Dispose()
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub
   Private Sub AlbaranesVentaDS1_onErrorPedidoEstadoIncorrecto() Handles AlbaranesVentaDS1.onErrorPedidoEstadoIncorrecto
      Try
         MsgBox("No es posible Albaranar un Presupuesto.", MsgBoxStyle.OkOnly, Me.Text)
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub
   Private Sub AlbaranesVentaDS1_onErrorCambioClienteConLineasEnlazadas() Handles AlbaranesVentaDS1.onErrorCambioClienteConLineasEnlazadas
      Try
         MsgBox("No es posible cambiar el Cliente, mientras tenga lineas asociadas a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub
   Private Sub AlbaranesVentaDS1_onErrorCambioArticuloEnLineaEnlazada() Handles AlbaranesVentaDS1.onErrorCambioArticuloEnLineaEnlazada
      Try
         MsgBox("No es posible cambiar el Artículo, mientras la linea este asociada a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub

   ''' <summary>
   ''' Redraws the paid-freight radio group so it shows the values of the newly focused row.
   ''' </summary>
   Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvLineas.FocusedRowChanged
      Try
         Me.rgPortesPagados.Refresh()
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub

   Private Sub tsbFacturar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFacturar.Click
      Dim aux As fFacturasVenta

      Try
         ' Invoicing needs a current delivery note that has been saved successfully and is not
         ' already invoiced, checked in that order. Saving first means the invoice is built from
         ' stored data.
         If Me.bsAlbaranes.Count > 0 Then
            If Guardar() Then
               If Not AlbaranesVentaDS.EstaFacturado(CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta) Then
                  aux = New fFacturasVenta
                  If Comun.OpenForm(aux, Me.ParentForm, True) Then
                     With aux.FacturasVentaDS1
                        ' The new invoice is seeded from the current delivery note's ID, read by
                        ' column name from the bound row.
                        .Nuevo(bsAlbaranes.Current.Row.Item(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), False, -1)
                     End With
                     aux.ActualizaCambiosPantalla()
                     ' The form is cleared only after the invoice form has opened, so the invoiced
                     ' delivery note is not left open for editing.
                     LimpiarFormulario()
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

   Private Sub cboAgente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAgente.KeyDown
      Try
         ' The Delete key empties the agent, because clearing the combo alone would not set the
         ' column to null.
         If e.KeyCode = Keys.Delete Then
            If bsAlbaranes.Count > 0 Then
               CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).SetAgenteIDNull()
               ' Makes the bound controls re-read the row after it was changed directly.
               bsAlbaranes.ResetCurrentItem()
            End If
         End If
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub

   Private Sub btnDireccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDireccion.Click
      Dim aux As ClientesDS
      Dim direcciones As System.Collections.ArrayList

      Try
         If bsAlbaranes.Count > 0 Then
            ' Addresses can only be picked once a customer is set on the delivery note; with no
            ' customer the button does nothing.
            If Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
               aux = New ClientesDS
               aux.CargarMantenimientoDirecciones(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName))
               direcciones = Comun.AbrirMantenimiento(aux, Me.Text, False, False)
               ' Only the first returned address is applied. An empty list, such as when nothing
               ' was chosen, leaves the delivery note unchanged.
               If direcciones.Count > 0 Then
                  AlbaranesVentaDS1.CambiaDireccion(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), direcciones(0))
                  bsAlbaranes.ResetCurrentItem()
               End If
            End If
         End If
      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub

   ''' <summary>
   ''' Raised when a scanned barcode matches more than one article. IDArticulo is overwritten only
   ''' when the user confirms a choice.
   ''' </summary>
   Private Sub AlbaranesVentaDS1_onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer) Handles AlbaranesVentaDS1.onSeleccionarArticuloVariosCodigosBarras
      Dim aux As fSelecArticulosCodBarras

      Try
         aux = New fSelecArticulosCodBarras(CodigoBarras)
         If aux.ShowDialog() = DialogResult.OK Then
            IDArticulo = aux.IDArticulo
         End If
         aux.Dispose()

      Catch ex As Exception
         Comun.MsgBox(ex, Me.Text)
      End Try
   End Sub

   Private Sub AlbaranesVentaDS1_onErrorCambioArticuloConMovimientos() Handles AlbaranesVentaDS1.onErrorCambioArticuloConMovimientos
      Try
         ' Chr(13) & Chr(10) splits the message into two lines.
         MsgBox("No es posible modificar el artículo de una línea con Movimientos de Almacén asociados." & Chr(13) & Chr(10) & _
                "Si la línea es erronea, elimínela y creela de nuevo", MsgBoxStyle.OkOnly, Me.Text)

      Catch ex As Exception
         MsgBox(ex.Message, , Me.Text)
      End Try

   End Sub

   Private Sub tsbTaxonomia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTaxonomia.Click
      Dim aux As fEntradaPorTaxonomia
      Dim i As Integer

      Try
         If bsAlbaranes.Count > 0 Then
            aux = New fEntradaPorTaxonomia
            If aux.ShowDialog = DialogResult.OK Then
               ' Adds one new line to the current delivery note for each selected entry, using
               ' that entry's article and quantity. An empty result adds nothing.
               For i = 0 To aux.Resultado.Count - 1
                  Me.AlbaranesVentaDS1.NuevaLinea(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta, CType(aux.Resultado(i), fEntradaPorTaxonomia.ArticuloTax).IDArticulo, CType(aux.Resultado(i), fEntradaPorTaxonomia.ArticuloTax).Cantidad)
               Next
            End If
            ' Disposed whether the dialog was confirmed or cancelled.
            aux.Dispose()
         End If

      Catch ex As Exception
         MsgBox(ex.Message, , Me.Text)
      End Try

   End Sub
#End Region

End Class
