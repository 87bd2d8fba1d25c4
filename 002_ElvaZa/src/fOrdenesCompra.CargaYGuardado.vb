' Loads, validates and saves purchase orders in an editing form bound to OrdenesCompraDS1, with
' bsOrdenesCompra holding the order headers and bsOrdenesCompraLineas holding the lines of the
' current order. Cargar passes order IDs to the data set. Before a save, an append or a move
' between orders, TerminaEdicion checks the supplier and pushes pending values from the editors
' and the line grid into the rows. ActualizaCambiosPantalla is the shared refresh for the title,
' the enabled state of the controls and the list of related delivery notes, and it runs after
' navigation, current-row changes, saves and clearing. Grid handlers steer focus between the code
' and quantity columns, let the user pick articles, build price and discount tooltips and create
' new lines tied to the current order. Event handlers show errors through Comun.MsgBox, while
' helper methods rethrow them to their callers.
Imports EnlaceDatos
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils

Partial Public Class fOrdenesCompra
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Varios"
    ''' <summary>
    ''' Wraps a single ID in a one-element list so that both overloads share the ArrayList load
    ''' path.
    ''' </summary>
    Public Sub Cargar(ByVal IDOrdenCompra As Integer)
        Try
            Dim Ar As New ArrayList
            Ar.Add(IDOrdenCompra)

            Cargar(Ar)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' An empty list loads nothing, and the data set keeps whatever it already holds.
    ''' </summary>
    Public Sub Cargar(ByVal IDOrdenesCompra As ArrayList)
        Try
            If IDOrdenesCompra.Count > 0 Then
                OrdenesCompraDS1.Cargar(IDOrdenesCompra)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Saves only when TerminaEdicion succeeds, and returns False without saving when a validation
    ''' error is set, so the caller can keep the form open. The screen is refreshed before the
    ''' confirmation message appears, and exceptions from the data set reach the caller.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If TerminaEdicion() Then
                OrdenesCompraDS1.Guardar()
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
    ''' <summary>
    ''' Commits all pending edits so the data set sees them before a save or a navigation step.
    ''' Returns True at once when no order is loaded. Otherwise validation runs first, and if any
    ''' error is set nothing is committed and False is returned.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsOrdenesCompra.Count > 0 Then
                ValidaFormulario()
                If DxErrorProvider1.HasErrors Then
                    Return False
                End If
                ' The date editors are validated explicitly so that a typed value not yet accepted
                ' reaches the bound row before EndEdit commits the header.
                dtFechaAlta.DoValidate()
                dtFechaEntrega.DoValidate()
                bsOrdenesCompra.EndEdit()
                ' Closes the active cell editor of the focused view and posts its row, so a line
                ' still being typed is included. The cast requires the focused view to be a
                ' GridView.
                With CType(dgLineas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                    .CloseEditor()
                    .UpdateCurrentRow()
                End With
                Return True
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Sets a required-value error on linkProveedor when the current order's ProveedorID is DBNull.
    ''' The error is cleared when a supplier is set and when no order is loaded.
    ''' </summary>
    Private Sub ValidaProveedor()
        Try
            If bsOrdenesCompra.Count > 0 Then
                If IsDBNull(CType(bsOrdenesCompra.Current.row, OrdenesCompraDS.Ordenes_CompraRow).Item(OrdenesCompraDS1.Ordenes_Compra.ProveedorIDColumn.ColumnName)) Then
                    DxErrorProvider1.SetError(linkProveedor, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(linkProveedor, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(linkProveedor, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Runs the supplier check. Callers read the outcome from DxErrorProvider1.HasErrors.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaProveedor()

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Clears the one error this form sets, for use when the form is emptied.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            DxErrorProvider1.SetError(linkProveedor, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Takes over the navigator's append, remove and move buttons. Append and remove are always
    ''' marked handled, so the navigator's own action for them never runs. Moves are cancelled only
    ''' when the current edits fail validation. The screen is refreshed after every button.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case NavigatorButtonType.Append
                    ' A new order is created only after the current one commits, and focus then
                    ' goes to the last row of the binding list.
                    If TerminaEdicion() Then
                        OrdenesCompraDS1.Nuevo()
                        bsOrdenesCompra.MoveLast()
                    End If
                    e.Handled = True

                Case NavigatorButtonType.Remove
                    ' The data set is asked whether the current order's ID can be deleted. If it
                    ' reports dependencies, the row stays and a message is shown. With no current
                    ' order, Current is Nothing, and the resulting exception is shown by this
                    ' handler's catch.
                    If OrdenesCompraDS1.SePuedeEliminar(CType(bsOrdenesCompra.Current.Row, OrdenesCompraDS.Ordenes_CompraRow).IDOrdenCompra) Then
                        bsOrdenesCompra.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True

                Case NavigatorButtonType.First, NavigatorButtonType.PrevPage, NavigatorButtonType.Prev, NavigatorButtonType.Next, NavigatorButtonType.NextPage, NavigatorButtonType.Last
                    If Not TerminaEdicion() Then
                        e.Handled = True
                    End If
            End Select
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Copies each column's MaxLength from the data set schema to its editor, so typed text never
    ''' exceeds what the column accepts. This covers the header text fields and two line-grid
    ''' editors.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            txtCIF.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.CIFColumn.MaxLength
            txtCodigo.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.CodigoColumn.MaxLength
            txtCodPostal.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.CodPostalColumn.MaxLength
            txtDireccion.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.DireccionColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = OrdenesCompraDS1.Ordenes_Compra.RazonSocialColumn.MaxLength

            txtcolDescripcion.MaxLength = OrdenesCompraDS1.Ordenes_Compra_Lineas.DescripcionColumn.MaxLength
            btncolTempCodigo.MaxLength = OrdenesCompraDS1.Ordenes_Compra_Lineas.TempCodigoColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Formats the price column for the configured number of decimals: 2 gives "0.00" and 4 gives
    ''' "0.0000". A value of 3, or any other value, leaves the column's existing formats unchanged.
    ''' </summary>
    Private Sub CargaDecimales()
        Try
            Select Case EnlaceDatos.Comun.DameNumDecimales()
                Case 2
                    coltxtPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtPrecio.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.00"
                Case 3
                Case 4
                    coltxtPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.0000"
                    coltxtPrecio.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.0000"
            End Select

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Empties the whole data set and clears validation errors. With no order left,
    ''' ActualizaCambiosPantalla disables the controls before focus returns to the code field.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            OrdenesCompraDS1.Clear()
            LimpiaErrores()
            ActualizaCambiosPantalla()
            txtCodigo.Focus()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the title, the control state and the related delivery-note list in step with whichever
    ''' order becomes current.
    ''' </summary>
    Private Sub bsOrdenesCompra_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsOrdenesCompra.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the supplier form for the current order's supplier. Nothing happens when no order is
    ''' loaded or the order has no supplier, and the supplier is loaded only when Comun.OpenForm
    ''' returns True.
    ''' </summary>
    Private Sub linkProveedorID_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedorID.OpenLink
        Dim Proveedores As fProveedores
        Try
            If bsOrdenesCompra.Count > 0 Then
                If Not IsDBNull(CType(bsOrdenesCompra.Current.row, OrdenesCompraDS.Ordenes_CompraRow).Item(OrdenesCompraDS1.Ordenes_Compra.ProveedorIDColumn.ColumnName)) Then
                    Proveedores = New fProveedores
                    If Comun.OpenForm(Proveedores, CType(Me.ParentForm, fPrincipal), True) Then
                        Proveedores.Cargar(CType(bsOrdenesCompra.Current.row, OrdenesCompraDS.Ordenes_CompraRow).ProveedorID)
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Lets the user pick an article from a maintenance list for the focused line. If the pick is
    ''' made on the grid's new-item row, a line is first added through the binding source, which
    ''' raises bsOrdenesCompraLineas_AddingNew. Only the first returned value is written, into
    ''' ArticuloID.
    ''' </summary>
    Private Sub btncolTempCodigo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btncolTempCodigo.ButtonClick
        Try
            If bsOrdenesCompra.Count > 0 Then
                Dim A As New ArticulosDS
                A.CargarMantenimiento(False)
                Dim Res As ArrayList = Comun.AbrirMantenimiento(A, Me.Text, False, False)
                If Res.Count > 0 Then
                    If gvLineas.IsNewItemRow(gvLineas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsOrdenesCompraLineas)
                    End If
                    bsOrdenesCompraLineas.Current.Row.item(OrdenesCompraDS1.Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName) = Res(0)
                    gvLineas.RefreshEditor(True)
                    ' Focus moves one column past the quantity column's visible index. For
                    ' example, if quantity is at index 3, focus goes to index 4.
                    gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' ExceptionMode.Ignore stops the grid from showing its own error message for an invalid line
    ''' row.
    ''' </summary>
    Private Sub gvLineas_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvLineas.InvalidRowException
        Try
            e.ExceptionMode = ExceptionMode.Ignore
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' When FacilitarNavegacion is on, moves focus after a line's code or quantity changes, so
    ''' entry flows from code to quantity and then to the next line.
    ''' </summary>
    Private Sub gvLineas_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged
        Try
            If bsOrdenesCompra.Count > 0 Then
                If EnlaceDatos.Comun.FacilitarNavegacion Then
                    ' A negative handle is the new-item row. Here the target columns are the exact
                    ' visible indexes of quantity and code, while on existing rows the targets are
                    ' one index further right.
                    If gvLineas.FocusedRowHandle < 0 Then
                        Select Case e.Column.Name
                            Case colTempCodigo.Name
                                gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex)
                            Case colCantidad.Name
                                ' The new line is posted before MoveNext, so the typed quantity is
                                ' kept when focus leaves the new-item row.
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
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' With an order loaded, the title is built from the column named by CampoCabecera, and it is
    ''' left as it was when that value is DBNull. Controls are enabled. With no order, the title is
    ''' reset and the controls are disabled. The related list is rebuilt in both cases.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsOrdenesCompra.Count > 0 Then
                If Not IsDBNull(CType(bsOrdenesCompra.Current.row, OrdenesCompraDS.Ordenes_CompraRow).Item(OrdenesCompraDS1.CampoCabecera)) Then
                    Me.Text = Formularios.Titulo(Me, CType(bsOrdenesCompra.Current.row, OrdenesCompraDS.Ordenes_CompraRow).Item(OrdenesCompraDS1.CampoCabecera))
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

    ''' <summary>
    ''' Refills lbAlbaranesRelacionados with the codes the data set returns for the current order's
    ''' ID. With no order loaded, the list stays empty.
    ''' </summary>
    Private Sub ActualizalbAlbaranesRelacionados()
        lbAlbaranesRelacionados.Items.Clear()
        If bsOrdenesCompra.Count > 0 Then
            Dim AR As New ArrayList
            AR = OrdenesCompraDS1.DameCodigoAlbaranesRelacionados(CType(bsOrdenesCompra.Current.Row, OrdenesCompraDS.Ordenes_CompraRow).IDOrdenCompra)
            For i As Integer = 0 To AR.Count - 1
                lbAlbaranesRelacionados.Items.Add(AR(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds price and discount tooltips when the mouse is over a cell of the line grid.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        Try
            If TypeOf e.SelectedControl Is DevExpress.XtraGrid.GridControl Then
                Dim Grid As DevExpress.XtraGrid.GridControl = CType(e.SelectedControl, DevExpress.XtraGrid.GridControl)
                Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(Grid.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
                If View Is Nothing Then
                    Exit Sub
                End If
                Dim Info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(e.ControlMousePosition)
                Select Case Info.HitTest
                    Case DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Cell
                        ' Only rows in the Added or Detached state get a tooltip. Unchanged and
                        ' Modified rows, and handles with no data row, are skipped.
                        If Not IsNothing(gvLineas.GetDataRow(Info.RowHandle)) AndAlso (gvLineas.GetDataRow(Info.RowHandle).RowState = DataRowState.Added Or gvLineas.GetDataRow(Info.RowHandle).RowState = DataRowState.Detached) Then
                            If (Info.Column.Name = colPrecio.Name) Or (Info.Column.Name = colDto.Name) Then
                                ' The tooltip key joins the hit type and the row handle, for
                                ' example "Cell5", so each row gets its own tooltip object.
                                e.Info = New DevExpress.Utils.ToolTipControlInfo(Info.HitTest.ToString & Info.RowHandle.ToString, "", "")
                                ' A value of -1 marks a supplier or article that is still DBNull.
                                Dim IDProveedor As Integer = -1
                                Dim IDArticulo As Integer = -1
                                If Not IsDBNull(bsOrdenesCompra.Current.row.Item(OrdenesCompraDS1.Ordenes_Compra.ProveedorIDColumn.ColumnName)) Then
                                    IDProveedor = CInt(bsOrdenesCompra.Current.Row.Item(OrdenesCompraDS1.Ordenes_Compra.ProveedorIDColumn))
                                End If
                                If Not IsDBNull(gvLineas.GetDataRow(Info.RowHandle).Item(OrdenesCompraDS1.Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName)) Then
                                    IDArticulo = CInt(gvLineas.GetDataRow(Info.RowHandle).Item(OrdenesCompraDS1.Ordenes_Compra_Lineas.ArticuloIDColumn.ColumnName))
                                End If
                                ' The tooltip is shown only when both IDs were found and
                                ' Comun.LineaCompletaParaToolTip accepts the row and column.
                                If (IDProveedor <> -1 And IDArticulo <> -1) _
                                    AndAlso Comun.LineaCompletaParaToolTip(gvLineas.GetDataRow(Info.RowHandle), Info.Column) Then
                                    Dim T As New TarifasDS

                                    If Info.Column.Name = colPrecio.Name Then
                                        ' The tariff price is looked up for today and for the
                                        ' line's quantity, then shown next to the price entered. No
                                        ' tooltip is built while the quantity or the hovered value
                                        ' is still empty.
                                        e.Info.SuperTip = Comun.DameToolTipoPrecio(T.DamePrecio(1, IDProveedor, IDArticulo, Date.Today, CDec(gvLineas.GetDataRow(Info.RowHandle).Item(OrdenesCompraDS1.Ordenes_Compra_Lineas.CantidadColumn.ColumnName))), CDec(gvLineas.GetDataRow(Info.RowHandle).Item(OrdenesCompraDS1.Ordenes_Compra_Lineas.PrecioColumn.ColumnName)))
                                    ElseIf Info.Column.Name = colDto.Name Then
                                        ' The discount tooltip uses the same DamePrecio call as
                                        ' the price tooltip (today's date and the line's
                                        ' quantity), combined with the discount entered on the
                                        ' line.
                                        e.Info.SuperTip = Comun.DameToolTipDto(T.DamePrecio(1, IDProveedor, IDArticulo, Date.Today, CDec(gvLineas.GetDataRow(Info.RowHandle).Item(OrdenesCompraDS1.Ordenes_Compra_Lineas.CantidadColumn.ColumnName))), CDec(gvLineas.GetDataRow(Info.RowHandle).Item(OrdenesCompraDS1.Ordenes_Compra_Lineas.DtoColumn.ColumnName)))
                                    End If
                                    ' The tooltip is shown immediately, as a SuperTip.
                                    e.Info.ImmediateToolTip = True
                                    e.Info.ToolTipType = ToolTipType.SuperTip
                                End If
                            End If
                        End If
                End Select
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The new line object comes from the data set and is tied to the current order's ID. With no
    ''' current order, NewObject stays unset and the BindingSource creates the object in its default
    ''' way.
    ''' </summary>
    Private Sub bsOrdenesCompraLineas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsOrdenesCompraLineas.AddingNew
        Try
            If bsOrdenesCompra.Count > 0 Then
                e.NewObject = OrdenesCompraDS1.NuevaLinea(bsOrdenesCompraLineas.List, CType(bsOrdenesCompra.Current.Row, OrdenesCompraDS.Ordenes_CompraRow).IDOrdenCompra)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shown when the data set refuses a supplier change because the order has lines linked to
    ''' another document.
    ''' </summary>
    Private Sub OrdenesCompraDS1_onErrorCambioProveedorConLineasEnlazadas() Handles OrdenesCompraDS1.onErrorCambioProveedorConLineasEnlazadas
        Try
            MsgBox("No es posible cambiar el Proveedor, mientras tenga lineas asociadas a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shown when the data set refuses an article change on a line linked to another document.
    ''' </summary>
    Private Sub OrdenesCompraDS1_onErrorCambioArticuloEnLineaEnlazada() Handles OrdenesCompraDS1.onErrorCambioArticuloEnLineaEnlazada
        Try
            MsgBox("No es posible cambiar el Artículo, mientras la linea este asociada a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the delivery note's ID from the text of the clicked code and opens its form,
    ''' loading it only when Comun.OpenForm returns True. Nothing happens when no order is loaded or
    ''' no item is selected.
    ''' </summary>
    Private Sub lbAlbaranesRelacionados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbAlbaranesRelacionados.Click
        Dim IDAlbaran As Integer
        Dim Albaranes As fAlbaranesCompra
        Try
            If bsOrdenesCompra.Count > 0 AndAlso Not IsNothing(lbAlbaranesRelacionados.SelectedItem) Then
                IDAlbaran = AlbaranesCompraDS.DameIDAlbaran(lbAlbaranesRelacionados.SelectedItem.ToString)
                Albaranes = New fAlbaranesCompra
                If Comun.OpenForm(Albaranes, CType(Me.ParentForm, fPrincipal), True) Then
                    Albaranes.Cargar(IDAlbaran)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
