' Partial form code that reacts to events from the order-lines grid and from the OrdenesCompraDS1
' dataset, and sets up the parametrizable fields tab. The dataset raises its events during its own
' line processing, and the handlers answer either by writing into the current line of
' bsOrdenesCompraLineas or by filling the ByRef IDArticulo argument. The taxonomy button adds
' lines in bulk to the current order through OrdenesCompraDS1.NuevaLinea. ConfiguraParametrizables
' reads ParametrizablesDS to show or hide up to nine label and text box pairs. Most handlers catch
' exceptions and report them through Comun.MsgBox, so errors never escape into grid or dataset
' code.
Imports EnlaceDatos.OrdenesCompraDS
Imports Articulos = EnlaceDatos.ArticulosDS

Imports DevExpress.XtraEditors.Controls

Partial Public Class fOrdenesCompra
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Designer"


#End Region

    Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvLineas.FocusedRowChanged
        Try
            ' The radio group is repainted on every focus change, so it redraws for the newly
            ' focused line.
            Me.rgPortesPagados.Refresh()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub OrdenesCompraDS1_onCambioTarifaEnLinea(ByVal Precio As Decimal, ByVal Dto As Decimal) Handles OrdenesCompraDS1.onCambioTarifaEnLinea
        Try
            ' Choosing Cancel leaves the line's existing price and discount untouched.
            Dim res As MsgBoxResult = MsgBox(Mensajes.CambioDeTarifa(Precio, Dto), MsgBoxStyle.OkCancel, Me.Text)
            If res = MsgBoxResult.Ok Then
                ' The values go into whatever line the binding source has as current when the
                ' event fires, not into a row passed by the dataset.
                bsOrdenesCompraLineas.Current.Row.item(OrdenesCompraDS1.Ordenes_Compra_Lineas.PrecioColumn.ColumnName) = Precio
                bsOrdenesCompraLineas.Current.Row.item(OrdenesCompraDS1.Ordenes_Compra_Lineas.DtoColumn.ColumnName) = Dto
                ' Passing True updates the grid's in-place editor, so it shows the new price and
                ' discount instead of the stale editing value.
                Me.gvLineas.RefreshEditor(True)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub OrdenesCompraDS1_onAvisoPedido(ByVal Aviso As String) Handles OrdenesCompraDS1.onAvisoPedido
        Try
            ' Trim strips leading and trailing spaces before the notice is shown.
            MsgBox(Trim(Aviso), MsgBoxStyle.OkOnly, "Aviso a Pedido")
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The dataset reads IDArticulo back after this returns. If the dialog is cancelled or throws,
    ''' the value is left as the caller passed it in.
    ''' </summary>
    Private Sub OrdenesCompraDS1_onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer) Handles OrdenesCompraDS1.onSeleccionarArticuloVariosCodigosBarras
        Try
            Using fsel As New fSelecArticulosCodBarras(CodigoBarras)
                If fsel.ShowDialog = Windows.Forms.DialogResult.OK Then
                    IDArticulo = fsel.IDArticulo
                End If
            End Using
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbTaxonomia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTaxonomia.Click
        Try
            ' Without at least one order, bsOrdenesCompra.Current has no row to supply
            ' IDOrdenCompra.
            If Me.bsOrdenesCompra.Count > 0 Then
                Using fent As New fEntradaPorTaxonomia
                    If fent.ShowDialog = Windows.Forms.DialogResult.OK Then
                        For i As Integer = 0 To fent.Resultado.Count - 1
                            ' Each selected item becomes one new line on the current order, with
                            ' that item's article ID and quantity. For example, three results
                            ' produce three NuevaLinea calls that share one IDOrdenCompra. If an
                            ' item fails the cast to ArticuloTax, the loop stops there, and lines
                            ' already added stay.
                            OrdenesCompraDS1.NuevaLinea(CType(bsOrdenesCompra.Current.row, Ordenes_CompraRow).IDOrdenCompra, CType(fent.Resultado.Item(i), fEntradaPorTaxonomia.ArticuloTax).IDArticulo, CType(fent.Resultado.Item(i), fEntradaPorTaxonomia.ArticuloTax).Cantidad)
                        Next
                    End If
                End Using
            End If
        Catch ex As Exception
            ' Only the exception message is shown here, not the full Comun.MsgBox report.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

#Region "Parametrizables"

    ''' <summary>
    ''' For group 7 of the parametrizable settings, the tab page is shown only when that group has
    ''' active entries. Slot n (1 to 9) then controls lblParamn and txtParamn: an active slot shows
    ''' the pair and sets its caption, and an inactive slot hides both.
    ''' </summary>
    Private Sub ConfiguraParametrizables()
        Try
            Dim PDS As New EnlaceDatos.ParametrizablesDS
            ' A fresh dataset is loaded on each call, so the layout reflects the settings stored
            ' at that moment.
            PDS.Cargar()
            'Si no hay ningún parametrizable activo que oculte la página.
            If PDS.TieneParametrizables(7) Then
                tpParametrizables.PageVisible = True
                'Hay Parametrizables activos.
                If PDS.DameActivo(7, 1) Then
                    lblParam1.Visible = True
                    txtParam1.Visible = True
                    lblParam1.Text = PDS.DameTexto(7, 1)
                Else
                    lblParam1.Visible = False
                    txtParam1.Visible = False
                End If
                If PDS.DameActivo(7, 2) Then
                    lblParam2.Visible = True
                    txtParam2.Visible = True
                    lblParam2.Text = PDS.DameTexto(7, 2)
                Else
                    lblParam2.Visible = False
                    txtParam2.Visible = False
                End If
                If PDS.DameActivo(7, 3) Then
                    lblParam3.Visible = True
                    txtParam3.Visible = True
                    lblParam3.Text = PDS.DameTexto(7, 3)
                Else
                    lblParam3.Visible = False
                    txtParam3.Visible = False
                End If
                If PDS.DameActivo(7, 4) Then
                    lblParam4.Visible = True
                    txtParam4.Visible = True
                    lblParam4.Text = PDS.DameTexto(7, 4)
                Else
                    lblParam4.Visible = False
                    txtParam4.Visible = False
                End If
                If PDS.DameActivo(7, 5) Then
                    lblParam5.Visible = True
                    txtParam5.Visible = True
                    lblParam5.Text = PDS.DameTexto(7, 5)
                Else
                    lblParam5.Visible = False
                    txtParam5.Visible = False
                End If
                If PDS.DameActivo(7, 6) Then
                    lblParam6.Visible = True
                    txtParam6.Visible = True
                    lblParam6.Text = PDS.DameTexto(7, 6)
                Else
                    lblParam6.Visible = False
                    txtParam6.Visible = False
                End If
                If PDS.DameActivo(7, 7) Then
                    lblParam7.Visible = True
                    txtParam7.Visible = True
                    lblParam7.Text = PDS.DameTexto(7, 7)
                Else
                    lblParam7.Visible = False
                    txtParam7.Visible = False
                End If
                If PDS.DameActivo(7, 8) Then
                    lblParam8.Visible = True
                    txtParam8.Visible = True
                    lblParam8.Text = PDS.DameTexto(7, 8)
                Else
                    lblParam8.Visible = False
                    txtParam8.Visible = False
                End If
                If PDS.DameActivo(7, 9) Then
                    lblParam9.Visible = True
                    txtParam9.Visible = True
                    lblParam9.Text = PDS.DameTexto(7, 9)
                Else
                    lblParam9.Visible = False
                    txtParam9.Visible = False
                End If
            Else
                ' Only the page is hidden; the visibility of the individual controls is left as it
                ' was.
                tpParametrizables.PageVisible = False
            End If
        Catch ex As Exception
            ' An exception here can leave some pairs configured and others not.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
