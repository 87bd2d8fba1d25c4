' Handles the events raised by the AlbaranesVentaDS1 dataset and by the controls of the
' delivery-note form. Some dataset events ask the user a question in a modal dialog and return the
' answer through a ByRef parameter, such as the material movements or the article chosen by
' barcode. Others only show a fixed warning. The screen handlers open related order and invoice
' forms, and they start invoicing or duplication only after Guardar succeeds. They also edit the
' current header row through bsAlbaranes and add lines picked by taxonomy, while
' ConfiguraParametrizables shows or hides the nine optional parameter fields. Every method here
' catches its exceptions and reports them in a message box.
Imports AGI.FuncionesGlobales
Imports EnlaceDatos
Imports EnlaceDatos.EstadoAlmacenDS

Partial Public Class fAlbaranesVenta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Eventos Dataset"
    ''' <summary>
    ''' The dataset passes movimientos ByRef and reads it back after this handler returns. It is
    ''' replaced only when the user confirms with OK. On cancel or on an exception, the caller keeps
    ''' the list it passed in.
    ''' </summary>
    Private Sub AlbaranesVentaDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles AlbaranesVentaDS1.onMovimientoMaterial
        Try
            ' The Using block disposes the dialog only after MaterialSeleccionado has been copied
            ' out.
            Using f As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)
            If f.ShowDialog = DialogResult.OK Then
                movimientos = f.MaterialSeleccionado
            End If
            End Using
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' The dataset raises this instead of turning a budget document into a delivery note, so the
    ''' only work here is telling the user.
    ''' </summary>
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

#End Region

#Region "Eventos de la pantalla"

    ''' <summary>
    ''' Nothing happens when the form has no current delivery note or no item is selected. The
    ''' selected item's text is turned back into an order ID, and Cargar runs only if OpenForm
    ''' reports that the form was opened.
    ''' </summary>
    Private Sub lbPedidosRelacionados_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbPedidosRelacionados.Click
        Try
            If bsAlbaranes.Count > 0 AndAlso Not IsNothing(lbPedidosRelacionados.SelectedItem) Then
                Dim pID As Integer = PedidosDS.DameIDPedido(lbPedidosRelacionados.SelectedItem.ToString)
                Dim f As New fPedidos()
                If Comun.OpenForm(f, Me.ParentForm, True) Then
                    f.Cargar(pID)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' This follows the same pattern as the related-orders list, but maps the item text to an
    ''' invoice ID and opens the invoice form.
    ''' </summary>
    Private Sub lbFacturasRelacionadas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbFacturasRelacionadas.Click
        Try
            If bsAlbaranes.Count > 0 AndAlso Not IsNothing(lbFacturasRelacionadas.SelectedItem) Then
                Dim pID As Integer = FacturasVentaDS.DameIDFacturaVenta(lbFacturasRelacionadas.SelectedItem.ToString)
                Dim f As New fFacturasVenta()
                If Comun.OpenForm(f, Me.ParentForm, True) Then
                    f.Cargar(pID)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' The paid-carriage radio group is redrawn each time a different line gets focus.
    ''' </summary>
    Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvLineas.FocusedRowChanged
        Try
            rgPortesPagados.Refresh()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' The order matters. The note is saved first, so a failed Guardar stops everything. The
    ''' invoiced check and the new invoice then work from the stored record.
    ''' </summary>
    Private Sub tsbFacturar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFacturar.Click
        Try
            If bsAlbaranes.Count > 0 Then
                If Guardar() Then
                    ' An already invoiced note only produces a message, so it is never invoiced
                    ' twice from here.
                    If Not AlbaranesVentaDS.EstaFacturado(CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta) Then
                        Dim f As New fFacturasVenta()
                        If Comun.OpenForm(f, Me.ParentForm, True) Then
                            ' The new invoice is built from the current delivery note's ID, read
                            ' by column name; False and -1 are passed unchanged to Nuevo.
                            f.FacturasVentaDS1.Nuevo(bsAlbaranes.Current.Row.Item(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), False, -1)
                            f.ActualizaCambiosPantalla()
                            ' After the invoice form shows the new invoice, this form is cleared.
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

    ''' <summary>
    ''' On OK, both the offered price and the discount are written into the focused line.
    ''' RefreshEditor(True) makes the grid editor show the new values. On Cancel the line keeps its
    ''' old price and discount.
    ''' </summary>
    Private Sub AlbaranesVentaDS1_onCambioTarifaEnLinea(ByVal Precio As Decimal, ByVal Dto As Decimal) Handles AlbaranesVentaDS1.onCambioTarifaEnLinea
        Try
            If MsgBox(Mensajes.CambioDeTarifa(Precio, Dto), MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                bsAlbaranesLineas.Current.Row.item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.PrecioColumn.ColumnName) = Precio
                bsAlbaranesLineas.Current.Row.item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.DtoColumn.ColumnName) = Dto
                gvLineas.RefreshEditor(True)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub AlbaranesVentaDS1_AvisoClienteEfectosImpagados() Handles AlbaranesVentaDS1.onAvisoClienteEfectosImpagados
        Try
            ' Unlike the other warnings, this message uses a fixed caption rather than the form's
            ' title.
            MsgBox(Trim("ESTE CLIENTE TIENE EFECTOS IMPAGADOS !!"), MsgBoxStyle.OkOnly, "Aviso de CARTERA/FINANCIACIÓN")
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub AlbaranesVentaDS1_onAvisoPreparacion(ByVal Aviso As String) Handles AlbaranesVentaDS1.onAvisoPreparacion
        Try
            MsgBox(Trim(Aviso), MsgBoxStyle.OkOnly, "Aviso a Preparación")
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Delete on the agent combo stores DBNull in AgenteID. ResetCurrentItem then makes
    ''' the bound controls reread the row, so the combo shows no agent.
    ''' </summary>
    Private Sub cboAgente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAgente.KeyDown
        Try
            If e.KeyCode = Keys.Delete AndAlso bsAlbaranes.Count > 0 Then
                CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).SetAgenteIDNull()
                bsAlbaranes.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The current note is saved first, then a new instance of this same form is opened. Its own
    ''' dataset copies the note identified by the current IDAlbaranVenta.
    ''' </summary>
    Private Sub tsbDuplicarAlbaran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDuplicarAlbaran.Click
        Try
            If bsAlbaranes.Count > 0 Then
                If Guardar() Then
                    Dim f As New fAlbaranesVenta()
                    If Comun.OpenForm(f, Me.ParentForm, True) Then
                        f.AlbaranesVentaDS1.Duplicar(bsAlbaranes.Current.Row.Item(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' This runs only when the current note has a client, since the client ID is needed to load
    ''' that client's addresses.
    ''' </summary>
    Private Sub btnDireccion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDireccion.Click
        Try
            If bsAlbaranes.Count > 0 AndAlso Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                Dim ds As New ClientesDS
                ds.CargarMantenimientoDirecciones(CType(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName), Integer))
                ' The maintenance screen returns the chosen rows. An empty list means no choice
                ' was made, and the note is left unchanged.
                Dim arr As ArrayList = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If arr.Count > 0 Then
                    ' Only the first returned value is used, cast to Integer as the address ID and
                    ' applied to the current note.
                    AlbaranesVentaDS1.CambiaDireccion(CType(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName), Integer), CType(arr(0), Integer))
                    bsAlbaranes.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' When several articles share a barcode, the user picks one. IDArticulo is written only on OK;
    ''' otherwise the dataset gets back the value it passed in.
    ''' </summary>
    Private Sub AlbaranesVentaDS1_onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer) Handles AlbaranesVentaDS1.onSeleccionarArticuloVariosCodigosBarras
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

    Private Sub AlbaranesVentaDS1_onErrorCambioArticuloConMovimientos() Handles AlbaranesVentaDS1.onErrorCambioArticuloConMovimientos
        Try
            MsgBox("No es posible modificar el artículo de una línea con Movimientos de Almacén asociados." & vbCrLf & "Si la línea es erronea, elimínela y creela de nuevo", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            ' This handler reports only the exception's message through MsgBox rather than through
            ' Comun.MsgBox.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Lines can be added this way only while the note has no FacturaVentaID.
    ''' </summary>
    Private Sub tsbTaxonomia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTaxonomia.Click
        Try
            If bsAlbaranes.Count > 0 AndAlso CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IsFacturaVentaIDNull Then
                Using f As New fEntradaPorTaxonomia()
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Each result item is cast to ArticuloTax and added as a new line with its
                    ' article and quantity, in the order returned by the dialog.
                    For i As Integer = 0 To f.Resultado.Count - 1
                        AlbaranesVentaDS1.NuevaLinea(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta, CType(f.Resultado(i), fEntradaPorTaxonomia.ArticuloTax).IDArticulo, CType(f.Resultado(i), fEntradaPorTaxonomia.ArticuloTax).Cantidad)
                    Next
                End If
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub

#End Region

#Region "Funciones Privadas"

    ''' <summary>
    ''' The tab and fields are driven by ParametrizablesDS, always using group value 5. If the group
    ''' has no parameters, the whole tab is hidden and the nine fields are not touched. Otherwise
    ''' each position from 1 to 9 is decided on its own. For example, if DameActivo(5, 3) returns
    ''' False, lblParam3 and txtParam3 are hidden while positions 1, 2 and 4 to 9 follow their own
    ''' flags.
    ''' </summary>
    Private Sub ConfiguraParametrizables()

        Try

            Dim ds As New ParametrizablesDS
            ' Cargar must run before any query below, because TieneParametrizables, DameActivo and
            ' DameTexto all read this instance.
            ds.Cargar()

            If ds.TieneParametrizables(5) Then
                tpParametrizables.PageVisible = True
                If ds.DameActivo(5, 1) Then
                    lblParam1.Visible = True
                    txtParam1.Visible = True
                    ' The label caption comes from the stored text for that position. The matching
                    ' text box is only made visible here; its value is not set in this method.
                    lblParam1.Text = ds.DameTexto(5, 1)
                Else
                    lblParam1.Visible = False
                    txtParam1.Visible = False
                End If

                If ds.DameActivo(5, 2) Then
                    lblParam2.Visible = True
                    txtParam2.Visible = True
                    lblParam2.Text = ds.DameTexto(5, 2)
                Else
                    lblParam2.Visible = False
                    txtParam2.Visible = False
                End If

                If ds.DameActivo(5, 3) Then
                    lblParam3.Visible = True
                    txtParam3.Visible = True
                    lblParam3.Text = ds.DameTexto(5, 3)
                Else
                    lblParam3.Visible = False
                    txtParam3.Visible = False
                End If

                If ds.DameActivo(5, 4) Then
                    lblParam4.Visible = True
                    txtParam4.Visible = True
                    lblParam4.Text = ds.DameTexto(5, 4)
                Else
                    lblParam4.Visible = False
                    txtParam4.Visible = False
                End If

                If ds.DameActivo(5, 5) Then
                    lblParam5.Visible = True
                    txtParam5.Visible = True
                    lblParam5.Text = ds.DameTexto(5, 5)
                Else
                    lblParam5.Visible = False
                    txtParam5.Visible = False
                End If

                If ds.DameActivo(5, 6) Then
                    lblParam6.Visible = True
                    txtParam6.Visible = True
                    lblParam6.Text = ds.DameTexto(5, 6)
                Else
                    lblParam6.Visible = False
                    txtParam6.Visible = False
                End If

                If ds.DameActivo(5, 7) Then
                    lblParam7.Visible = True
                    txtParam7.Visible = True
                    lblParam7.Text = ds.DameTexto(5, 7)
                Else
                    lblParam7.Visible = False
                    txtParam7.Visible = False
                End If

                If ds.DameActivo(5, 8) Then
                    lblParam8.Visible = True
                    txtParam8.Visible = True
                    lblParam8.Text = ds.DameTexto(5, 8)
                Else
                    lblParam8.Visible = False
                    txtParam8.Visible = False
                End If

                If ds.DameActivo(5, 9) Then
                    lblParam9.Visible = True
                    txtParam9.Visible = True
                    lblParam9.Text = ds.DameTexto(5, 9)
                Else
                    lblParam9.Visible = False
                    txtParam9.Visible = False
                End If
            Else
                ' Hiding the page leaves the visibility of lblParam1 to lblParam9 and txtParam1 to
                ' txtParam9 at whatever it was before.
                tpParametrizables.PageVisible = False
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

#End Region


End Class
