' Handles events for the order form's lines grid and header. A tooltip on new lines' price and
' discount cells shows the tariff price for comparison. New grid rows are created by the dataset.
' Dataset events reach the user as message boxes or selection dialogs. Other handlers open a
' related delivery note, clear the agent, pick a delivery address and add lines from a taxonomy
' dialog; each acts on bsPedidos.Current, so each first checks bsPedidos.Count.
' ConfiguraParametrizables shows or hides nine optional label/text-box pairs from stored
' configuration. Every handler catches its exceptions and reports them through MsgBox instead of
' letting them propagate.
Imports EnlaceDatos
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo


Partial Public Class fPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hit-tests the mouse position on the grid and builds a super tooltip only for a data cell of
    ''' the price or discount column in a line that is still Added or Detached (not yet saved). The
    ''' tooltip compares the tariff result for the order's client, the line's article and its
    ''' quantity with the value typed in the cell.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo

        ' -1 marks "not known yet"; the tariff lookup below runs only when both IDs have been
        ' replaced by real values.
        Dim IDCliente As Integer = -1
        Dim IDArticulo As Integer = -1
        Dim TarifasDS As TarifasDS


        Try
            If TypeOf e.SelectedControl Is GridControl Then
                Dim gc As GridControl = e.SelectedControl
                Dim gv As GridView = gc.GetViewAt(e.ControlMousePosition)

                If Not gv Is Nothing Then
                    Dim info As GridHitInfo = gv.CalcHitInfo(e.ControlMousePosition)

                    If info.HitTest = GridHitTest.RowCell Then
                        ' Unsaved rows only: once a line has been saved its state becomes
                        ' Unchanged or Modified and no tooltip is produced. GetDataRow can return
                        ' Nothing for a non-data row handle, so that test comes first and AndAlso
                        ' stops before the RowState reads.
                        If Not IsNothing(gvLineas.GetDataRow(info.RowHandle)) AndAlso (gvLineas.GetDataRow(info.RowHandle).RowState = DataRowState.Added Or gvLineas.GetDataRow(info.RowHandle).RowState = DataRowState.Detached) AndAlso (info.Column.Name = colPrecio.Name Or info.Column.Name = colDto.Name) Then
                            ' The object key joins the hit-test name and the row handle, e.g.
                            ' "RowCell3" for handle 3, so moving to another row gives a new key
                            ' and a new tooltip. Info is created before the client and article
                            ' checks, so it exists even when no SuperTip is filled in.
                            e.Info = New ToolTipControlInfo(info.HitTest.ToString & info.RowHandle.ToString, "", "")

                            'Comprobar que haya Cliente
                            If Not IsDBNull(bsPedidos.Current.row.Item(PedidosDS1.Pedidos.ClienteIDColumn.ColumnName)) Then
                                IDCliente = CInt(bsPedidos.Current.Row.Item(PedidosDS1.Pedidos.ClienteIDColumn.ColumnName))
                            End If

                            'Obtener el ArticuloID
                            If Not IsDBNull(gvLineas.GetDataRow(info.RowHandle)(PedidosDS1.Pedidos_Lineas.ArticuloIDColumn.ColumnName)) Then
                                IDArticulo = gvLineas.GetDataRow(info.RowHandle)(PedidosDS1.Pedidos_Lineas.ArticuloIDColumn.ColumnName)
                            End If


                            ' Both IDs must be known and Comun.LineaCompletaParaToolTip must
                            ' accept this row and column. The And between the ID tests evaluates
                            ' both sides, which is harmless for plain comparisons.
                            If (IDCliente <> -1 And IDArticulo <> -1) _
                                AndAlso Comun.LineaCompletaParaToolTip(gvLineas.GetDataRow(info.RowHandle), info.Column) Then

                                ' Both branches call DamePrecio with the same arguments: 2,
                                ' client, article, today's date and the line quantity. Only the
                                ' second value passed to the formatter differs: the line's current
                                ' price or its current discount.
                                TarifasDS = New TarifasDS

                                If info.Column.Name = colPrecio.Name Then
                                    'Cargar el Precio
                                    e.Info.SuperTip = DameToolTipoPrecio(TarifasDS.DamePrecio(2, IDCliente, IDArticulo, Date.Today, gvLineas.GetDataRow(info.RowHandle)(PedidosDS1.Pedidos_Lineas.CantidadColumn.ColumnName)), gvLineas.GetDataRow(info.RowHandle)(PedidosDS1.Pedidos_Lineas.PrecioColumn.ColumnName))

                                ElseIf info.Column.Name = colDto.Name Then
                                    'Cargar el Precio
                                    e.Info.SuperTip = DameToolTipDto(TarifasDS.DamePrecio(2, IDCliente, IDArticulo, Date.Today, gvLineas.GetDataRow(info.RowHandle)(PedidosDS1.Pedidos_Lineas.CantidadColumn.ColumnName)), gvLineas.GetDataRow(info.RowHandle)(PedidosDS1.Pedidos_Lineas.DtoColumn.ColumnName))
                                End If

                                ' Shown without the usual hover delay and rendered as a SuperTip
                                ' so the formatted content appears.
                                e.Info.ImmediateToolTip = True
                                e.Info.ToolTipType = ToolTipType.SuperTip
                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Lets the grid create new lines through the dataset. NuevaLinea builds the DataRowView in
    ''' bsPedidosLineas.List for the current order's IDPedido. With no current order, NewObject
    ''' stays Nothing and the BindingSource falls back to its default row creation.
    ''' </summary>
    Private Sub bsPedidosLineas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsPedidosLineas.AddingNew
        Dim drv As DataRowView

        Try
            If bsPedidos.Count > 0 Then
                drv = PedidosDS1.NuevaLinea(bsPedidosLineas.List, CType(bsPedidos.Current.row, PedidosDS.PedidosRow).IDPedido)
                e.NewObject = drv
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Raised by the dataset when it refuses a client change because lines are linked to another
    ''' document; the handler only informs the user.
    ''' </summary>
    Private Sub PedidosDS1_onErrorCambioClienteConLineasEnlazadas() Handles PedidosDS1.onErrorCambioClienteConLineasEnlazadas
        Try
            MsgBox("No es posible cambiar el Cliente, mientras tenga lineas asociadas a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for an article change on a linked line: the dataset has already refused the
    ''' change and the form only shows the message.
    ''' </summary>
    Private Sub PedidosDS1_onErrorCambioArticuloEnLineaEnlazada() Handles PedidosDS1.onErrorCambioArticuloEnLineaEnlazada
        Try
            MsgBox("No es posible cambiar el Artículo, mientras la linea este asociada a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Turns the clicked list entry's text into a delivery-note ID with
    ''' AlbaranesVentaDS.DameIDAlbaran. It loads that note into a new fAlbaranesVenta only when
    ''' OpenForm reports success. If ParentForm is not an fPrincipal, the CType throws and the catch
    ''' reports it.
    ''' </summary>
    Private Sub lbAlbaranesRelacionados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbAlbaranesRelacionados.Click
        Dim IDAlbaran As Integer
        Dim frmAlbaran As fAlbaranesVenta

        Try
            If bsPedidos.Count > 0 Then
                If Not IsNothing(Me.lbAlbaranesRelacionados.SelectedItem) Then
                    'Obtener el ID del albarán
                    IDAlbaran = AlbaranesVentaDS.DameIDAlbaran(Me.lbAlbaranesRelacionados.SelectedItem.ToString())

                    frmAlbaran = New fAlbaranesVenta
                    If OpenForm(frmAlbaran, CType(Me.ParentForm, fPrincipal), True) Then
                        frmAlbaran.Cargar(IDAlbaran)
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Repaints the radio group whenever the focused line changes.
    ''' </summary>
    Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvLineas.FocusedRowChanged
        Try
            rgPortesPagados.Refresh()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' The dataset raises this with the new tariff's price and discount. On OK both are written
    ''' into the current line; on Cancel the line keeps its values. RefreshEditor(True) makes an
    ''' open cell editor show the new values instead of the stale ones.
    ''' </summary>
    Private Sub PedidosDS1_onCambioTarifaEnLinea(ByVal Precio As Decimal, ByVal Dto As Decimal) Handles PedidosDS1.onCambioTarifaEnLinea

        Try
            If MsgBox(Mensajes.CambioDeTarifa(Precio, Dto), MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                bsPedidosLineas.Current.Row.item(PedidosDS1.Pedidos_Lineas.PrecioColumn.ColumnName) = Precio
                bsPedidosLineas.Current.Row.item(PedidosDS1.Pedidos_Lineas.DtoColumn.ColumnName) = Dto

                gvLineas.RefreshEditor(True)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the order's notice text with surrounding spaces trimmed, under a fixed caption.
    ''' </summary>
    Private Sub PedidosDS1_onAvisoPedido(ByVal Aviso As String) Handles PedidosDS1.onAvisoPedido
        Try
            MsgBox(Trim(Aviso), MsgBoxStyle.OkOnly, "Aviso a Pedido")
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Delete clears the order's agent. ResetCurrentItem makes the bound controls re-read the row,
    ''' so the combo shows empty at once.
    ''' </summary>
    Private Sub cboAgente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAgente.KeyDown
        Try

            If e.KeyCode = Keys.Delete AndAlso bsPedidos.Count > 0 Then
                CType(bsPedidos.Current.row, PedidosDS.PedidosRow).SetAgenteIDNull()
                bsPedidos.ResetCurrentItem()
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when the current order has a client. It opens that client's address maintenance
    ''' and uses the first returned item as the chosen address ID. CambiaDireccion receives that ID
    ''' with the order ID, and ResetCurrentItem refreshes the bound address fields. An empty result
    ''' (nothing chosen) changes nothing.
    ''' </summary>
    Private Sub btnDireccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDireccion.Click
        Dim ClientesDS As ClientesDS
        Dim Resultado As ArrayList

        Try
            If bsPedidos.Count > 0 AndAlso Not IsDBNull(CType(bsPedidos.Current.row, PedidosDS.PedidosRow)(PedidosDS1.Pedidos.ClienteIDColumn.ColumnName)) Then

                ClientesDS = New ClientesDS

                ClientesDS.CargarMantenimientoDirecciones(CInt(CType(bsPedidos.Current.row, PedidosDS.PedidosRow)(PedidosDS1.Pedidos.ClienteIDColumn.ColumnName)))

                Resultado = AbrirMantenimiento(ClientesDS, Me.Text, False, False)

                If Resultado.Count > 0 Then
                    'Actualizar la dirección del pedido
                    Me.PedidosDS1.CambiaDireccion(CInt(CType(bsPedidos.Current.row, PedidosDS.PedidosRow)(PedidosDS1.Pedidos.IDPedidoColumn.ColumnName)), CInt(Resultado.Item(0)))
                    bsPedidos.ResetCurrentItem()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Raised when a barcode matches more than one article. IDArticulo is ByRef, so the dataset
    ''' receives the chosen article. If the dialog is cancelled, the value the dataset passed in is
    ''' left untouched.
    ''' </summary>
    Private Sub PedidosDS1_onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer) Handles PedidosDS1.onSeleccionarArticuloVariosCodigosBarras
        Try

            Using fSelecArticulos As New fSelecArticulosCodBarras(CodigoBarras)

            If fSelecArticulos.ShowDialog() = Windows.Forms.DialogResult.OK Then
                IDArticulo = fSelecArticulos.IDArticulo
            End If
            End Using

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one line to the current order for each ArticuloTax returned by the taxonomy dialog,
    ''' with its article ID and quantity, using the three-argument NuevaLinea overload. Unlike the
    ''' other handlers, it reports only ex.Message.
    ''' </summary>
    Private Sub tsbTaxonomia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTaxonomia.Click

        Try
            If Me.bsPedidos.Count > 0 Then
                Using fEtxTax As New fEntradaPorTaxonomia

                If fEtxTax.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    For i As Integer = 0 To fEtxTax.Resultado.Count - 1
                        Me.PedidosDS1.NuevaLinea(CType(Me.bsPedidos.Current.row, PedidosDS.PedidosRow).IDPedido, CType(fEtxTax.Resultado.Item(i), fEntradaPorTaxonomia.ArticuloTax).IDArticulo, CType(fEtxTax.Resultado.Item(i), fEntradaPorTaxonomia.ArticuloTax).Cantidad)
                    Next
                End If
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Every lookup uses group 4 and slot numbers 1 to 9. When the group has no settings, the whole
    ''' tab page is hidden and the slots are left as they are. Otherwise each slot's label and text
    ''' box are shown together with the configured label text when active, or hidden together when
    ''' not.
    ''' </summary>
    Private Sub ConfiguraParametrizables()
        Dim ParametrizablesDS As ParametrizablesDS

        Try
            ParametrizablesDS = New ParametrizablesDS

            'Cargar los valores
            ParametrizablesDS.Cargar()

            ' Load must run first, because TieneParametrizables, DameActivo and DameTexto all read
            ' from this freshly created instance.
            If ParametrizablesDS.TieneParametrizables(4) Then
                Me.tpParametrizables.PageVisible = True

                'Visualizar los campos a utilizar
                If ParametrizablesDS.DameActivo(4, 1) Then
                    Me.lblParam1.Visible = True
                    Me.txtParam1.Visible = True
                    Me.lblParam1.Text = ParametrizablesDS.DameTexto(4, 1)
                Else
                    Me.lblParam1.Visible = False
                    Me.txtParam1.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 2) Then
                    Me.lblParam2.Visible = True
                    Me.txtParam2.Visible = True
                    Me.lblParam2.Text = ParametrizablesDS.DameTexto(4, 2)
                Else
                    Me.lblParam2.Visible = False
                    Me.txtParam2.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 3) Then
                    Me.lblParam3.Visible = True
                    Me.txtParam3.Visible = True
                    Me.lblParam3.Text = ParametrizablesDS.DameTexto(4, 3)
                Else
                    Me.lblParam3.Visible = False
                    Me.txtParam3.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 4) Then
                    Me.lblParam4.Visible = True
                    Me.txtParam4.Visible = True
                    Me.lblParam4.Text = ParametrizablesDS.DameTexto(4, 4)
                Else
                    Me.lblParam4.Visible = False
                    Me.txtParam4.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 5) Then
                    Me.lblParam5.Visible = True
                    Me.txtParam5.Visible = True
                    Me.lblParam5.Text = ParametrizablesDS.DameTexto(4, 5)
                Else
                    Me.lblParam5.Visible = False
                    Me.txtParam5.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 6) Then
                    Me.lblParam6.Visible = True
                    Me.txtParam6.Visible = True
                    Me.lblParam6.Text = ParametrizablesDS.DameTexto(4, 6)
                Else
                    Me.lblParam6.Visible = False
                    Me.txtParam6.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 7) Then
                    Me.lblParam7.Visible = True
                    Me.txtParam7.Visible = True
                    Me.lblParam7.Text = ParametrizablesDS.DameTexto(4, 7)
                Else
                    Me.lblParam7.Visible = False
                    Me.txtParam7.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 8) Then
                    Me.lblParam8.Visible = True
                    Me.txtParam8.Visible = True
                    Me.lblParam8.Text = ParametrizablesDS.DameTexto(4, 8)
                Else
                    Me.lblParam8.Visible = False
                    Me.txtParam8.Visible = False
                End If
                If ParametrizablesDS.DameActivo(4, 9) Then
                    Me.lblParam9.Visible = True
                    Me.txtParam9.Visible = True
                    Me.lblParam9.Text = ParametrizablesDS.DameTexto(4, 9)
                Else
                    Me.lblParam9.Visible = False
                    Me.txtParam9.Visible = False
                End If
            Else
                Me.tpParametrizables.PageVisible = False
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
