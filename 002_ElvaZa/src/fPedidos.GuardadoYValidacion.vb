' Toolbar, navigator and grid handlers for an order form, all routed through one save-and-validate
' path. Guardar calls TerminaEdicion, which runs the client check into DxErrorProvider1 and, only
' when no errors are set, commits pending values from the date editors, bsPedidos and the focused
' lines grid before PedidosDS1 is saved. Creating an albaran and printing require a successful
' Guardar first, while navigation and appending require only TerminaEdicion. After saving,
' clearing or moving, ActualizaCambiosPantalla rebuilds the title, control enablement and related
' albaranes list from bsPedidos.Current.
Partial Public Class fPedidos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Manejo de botones del Toolbar"

    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' The prompt appears only when something is bound. On Ok the dataset, errors and title
            ' are reset; on Cancel nothing changes.
            If bsPedidos.Count > 0 AndAlso MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                LimpiarFormulario()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbAlbaranar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAlbaranar.Click
        Try
            ' AndAlso stops Guardar from running when nothing is bound. If validation fails,
            ' Guardar returns False and no delivery-note form is opened, so it is never built from
            ' an unsaved order.
            If bsPedidos.Count > 0 AndAlso Me.Guardar() Then
                Dim frmAlbaranesVenta As fAlbaranesVenta = New fAlbaranesVenta
                If Comun.OpenForm(frmAlbaranesVenta, Me.ParentForm, True) Then
                    ' This runs only when OpenForm returns True. The new albaran is seeded with
                    ' the IDPedido of the order just saved.
                    frmAlbaranesVenta.AlbaranesVentaDS1.Nuevo(bsPedidos.Current.Row.Item(PedidosDS1.Pedidos.IDPedidoColumn.ColumnName))
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            If bsPedidos.Count > 0 AndAlso Me.Guardar() Then
                ' The report depends on state: when EstadoPedidoID equals the ID looked up for
                ' "Pedido", the order report opens; any other state opens the
                ' AbrirInformePresupuesto report instead.
                If CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow).EstadoPedidoID = EnlaceDatos.EstadoPedidoDS.DameID("Pedido") Then
                    Comun.AbrirInformePedido(CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow).IDPedido, Me.ParentForm)
                Else
                    Comun.AbrirInformePresupuesto(CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow).IDPedido, Me.ParentForm)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Guardar"

    ''' <summary>
    ''' Returns True only after a real save and False when TerminaEdicion rejects the data.
    ''' Exceptions are rethrown to the calling handler, which displays them. Editors are committed
    ''' first so PedidosDS1.Guardar writes the values the user actually typed.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If Me.TerminaEdicion Then
                PedidosDS1.Guardar()
                ' Refreshing after the save keeps the title and related albaranes list in line
                ' with the stored row.
                ActualizaCambiosPantalla()
                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Validación"

    ''' <summary>
    ''' With no rows there is nothing to commit, so it returns True and callers such as navigation
    ''' proceed. Validation runs before anything is committed. When DxErrorProvider1 has errors, the
    ''' editors stay open and False is returned.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsPedidos.Count > 0 Then
                ValidaFormulario()
                If Not DxErrorProvider1.HasErrors Then
                    ' DoValidate posts any typed date text into the bound value, so EndEdit below
                    ' sees it.
                    dtFechaAlta.DoValidate()
                    dtFechaEntrega.DoValidate()
                    bsPedidos.EndEdit()
                    ' CloseEditor followed by UpdateCurrentRow posts the cell still being edited
                    ' in the lines grid. Without this, a value typed in a cell that was never left
                    ' would miss the save.
                    Dim ViewEdit As DevExpress.XtraGrid.Views.Grid.GridView = dgLineas.FocusedView
                    ViewEdit.CloseEditor()
                    ViewEdit.UpdateCurrentRow()
                    Return True
                Else
                    Return False
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The client is mandatory. A DBNull ClienteID puts an error on linkCliente. A set value, or
    ''' having no rows, clears it, so a stale error does not survive moving to a valid row or
    ''' emptying the list.
    ''' </summary>
    Private Sub ValidaCliente()
        Try
            If bsPedidos.Count > 0 Then
                If IsDBNull(CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow)(PedidosDS1.Pedidos.ClienteIDColumn.ColumnName)) Then
                    DxErrorProvider1.SetError(linkCliente, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(linkCliente, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(linkCliente, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Results are reported through DxErrorProvider1, whose HasErrors flag TerminaEdicion reads
    ''' afterwards.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaCliente()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Manejo del Formulario"

    ''' <summary>
    ''' Clears the one error that ValidaCliente sets.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            DxErrorProvider1.SetError(linkCliente, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Setting e.Handled cancels the navigator's built-in action. Append is replaced by
    ''' PedidosDS1.Nuevo plus MoveLast, and only after the current edits commit. Remove is gated by
    ''' SePuedeEliminar. Moves keep their default behaviour only when TerminaEdicion succeeds.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If Me.TerminaEdicion Then
                        PedidosDS1.Nuevo()
                        bsPedidos.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If PedidosDS1.SePuedeEliminar(CType(bsPedidos.Current.Row, EnlaceDatos.PedidosDS.PedidosRow).IDPedido) Then
                        bsPedidos.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.First, _
                     DevExpress.XtraEditors.NavigatorButtonType.PrevPage, _
                     DevExpress.XtraEditors.NavigatorButtonType.Prev, _
                     DevExpress.XtraEditors.NavigatorButtonType.Next, _
                     DevExpress.XtraEditors.NavigatorButtonType.NextPage, _
                     DevExpress.XtraEditors.NavigatorButtonType.Last
                    If Not Me.TerminaEdicion Then
                        e.Handled = True
                    End If
            End Select

            ' This runs for every button, including cancelled actions, so the screen always
            ' reflects the resulting position.
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each editor takes its limit from the matching dataset column, so input cannot exceed what
    ''' the column holds. The last two lines cover the line-grid repository editors.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            txtCIF.Properties.MaxLength = PedidosDS1.Pedidos.CIFColumn.MaxLength
            txtCodigo.Properties.MaxLength = PedidosDS1.Pedidos.CodigoColumn.MaxLength
            txtCodPostal.Properties.MaxLength = PedidosDS1.Pedidos.CodPostalColumn.MaxLength
            txtDireccion.Properties.MaxLength = PedidosDS1.Pedidos.DireccionColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = PedidosDS1.Pedidos.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = PedidosDS1.Pedidos.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = PedidosDS1.Pedidos.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = PedidosDS1.Pedidos.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = PedidosDS1.Pedidos.RazonSocialColumn.MaxLength
            txtcolDescripcion.MaxLength = PedidosDS1.Pedidos_Lineas.DescripcionColumn.MaxLength
            btncolTempCodigo.MaxLength = PedidosDS1.Pedidos_Lineas.TempCodigoColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Price precision comes from DameNumDecimales. For example, 12.5 shows as 12.50 with 2
    ''' decimals and 12.5000 with 4. Any other return value leaves the grid's existing formats
    ''' unchanged.
    ''' </summary>
    Private Sub CargaDecimales()
        Try
            Select Case EnlaceDatos.Comun.DameNumDecimales()
                Case 2
                    coltxtPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.00"
                Case 4
                    coltxtPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.0000"
                    coltxtPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.0000"
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the dataset drops bsPedidos.Count to 0, so ActualizaCambiosPantalla then disables
    ''' the controls and resets the title.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            PedidosDS1.Clear()
            LimpiaErrores()
            ActualizaCambiosPantalla()
            txtRazonSocial.Focus()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Any position change, including those from the navigator, MoveLast or RemoveCurrent, resyncs
    ''' the title, enablement and albaranes list.
    ''' </summary>
    Private Sub bsPedidos_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsPedidos.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Aux"

    Private Sub linkClienteID_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkClienteID.OpenLink
        Try
            ' Acts only when the current order has a ClienteID. That client is loaded into a newly
            ' opened client form.
            If bsPedidos.Count > 0 AndAlso Not IsDBNull(CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow)(PedidosDS1.Pedidos.ClienteIDColumn.ColumnName)) Then
                Dim frmClientes As fClientes = New fClientes
                If Comun.OpenForm(frmClientes, Me.ParentForm, True) Then
                    frmClientes.Cargar(CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow).ClienteID)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens an article picker over a freshly loaded ArticulosDS and assigns the first selected ID
    ''' to the current line. An empty selection leaves the line untouched.
    ''' </summary>
    Private Sub btncolTempCodigo_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btncolTempCodigo.ButtonClick
        Try
            If bsPedidos.Count > 0 Then
                Dim aDS As EnlaceDatos.ArticulosDS = New EnlaceDatos.ArticulosDS
                aDS.CargarMantenimiento(False)
                Dim acodArticulo As ArrayList = Comun.AbrirMantenimiento(aDS, Me.Text, False, False)
                If acodArticulo.Count > 0 Then
                    ' On the grid's new-item row there is no real row yet. Adding one to
                    ' bsPedidosLineas first makes Current point at the row that receives
                    ' ArticuloID.
                    If gvLineas.IsNewItemRow(gvLineas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsPedidosLineas)
                    End If
                    bsPedidosLineas.Current.Row.item(PedidosDS1.Pedidos_Lineas.ArticuloIDColumn.ColumnName) = acodArticulo.item(0)
                    gvLineas.RefreshEditor(True)
                    ' Focus moves to the column whose Columns index is colCantidad.VisibleIndex +
                    ' 1. For example, index 3 gives Columns(4).
                    gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Control Grid Lineas"

    Private Sub gvLineas_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvLineas.InvalidRowException
        Try
            ' Ignore stops the grid from showing its own message for an invalid line row.
            e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.Ignore
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard flow helper, active only when FacilitarNavegacion is set. A negative
    ''' FocusedRowHandle means the grid's new-item row.
    ''' </summary>
    Private Sub gvLineas_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged
        Try
            If bsPedidos.Count > 0 AndAlso EnlaceDatos.Comun.FacilitarNavegacion Then
                If gvLineas.FocusedRowHandle < 0 Then
                    Select Case e.Column.Name
                        Case colTempCodigo.Name
                            ' On a new row, a code entry jumps to the quantity column. A quantity
                            ' entry first posts the row, then moves on and returns to the code
                            ' column.
                            gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex)
                        Case colCantidad.Name
                            Dim ViewEdit As DevExpress.XtraGrid.Views.Grid.GridView = dgLineas.FocusedView
                            ViewEdit.CloseEditor()
                            ViewEdit.UpdateCurrentRow()
                            gvLineas.MoveNext()
                            gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex)
                    End Select
                Else
                    Select Case e.Column.Name
                        Case colTempCodigo.Name
                            ' Existing rows use an offset of +1. If colCantidad.VisibleIndex is 3,
                            ' a code edit here focuses Columns(4), whereas on a new row it focuses
                            ' Columns(3).
                            gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
                        Case colCantidad.Name
                            gvLineas.MoveNext()
                            gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex + 1)
                    End Select
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The title changes only when the CampoCabecera value is not DBNull; otherwise the previous
    ''' title stays. With no rows the title is built from Nothing and the controls are disabled.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsPedidos.Count > 0 Then
                If Not IsDBNull(CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow)(PedidosDS1.CampoCabecera)) Then
                    Me.Text = Formularios.Titulo(Me, CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow)(PedidosDS1.CampoCabecera))
                End If
                Comun.ActivarDesactivarControles(Me, True)
            Else
                Me.Text = Formularios.Titulo(Me, Nothing)
                Comun.ActivarDesactivarControles(Me, False)
            End If
            ActualizalbAlbaranesRelacionados()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub ActualizalbAlbaranesRelacionados()
        ' The list is cleared first so it never keeps codes from a previously shown order.
        lbAlbaranesRelacionados.Items.Clear()
        If bsPedidos.Count > 0 Then
            Dim acodClientes As ArrayList = New ArrayList
            ' Despite the variable name, this holds the related albaran codes returned for the
            ' current IDPedido, added in returned order.
            acodClientes = PedidosDS1.DameCodigoAlbaranesRelacionados(CType(bsPedidos.Current.Row, EnlaceDatos.PedidosDS.PedidosRow).IDPedido)
            For i As Integer = 0 To acodClientes.Count - 1
                lbAlbaranesRelacionados.Items.Add(acodClientes.Item(i))
            Next
        End If
    End Sub

End Class
