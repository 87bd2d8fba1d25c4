' Shows stock need per article and turns it into purchase orders. The user narrows the scope with
' three cascading pickers (family, subfamily, article) and an optional date, then Calcular fills
' NecesidadArticulosDS1 together with the purchase-order, sales-order and stock datasets.
' Whichever need row is current drives the filters on the bsComprado, bsVendido and
' bsEstadoAlmacen detail sources through ActualizaCambiosPantalla. The buy actions create and save
' an OrdenesCompraDS, open its report and then call CalculoNecesidad again. The three private IDs
' are the shared filter state, and -1 means nothing is selected.
Imports EnlaceDatos

Public Class fNecesidadAlmacen

#Region "Declaraciones"

    ''' <summary>
    ''' Filter IDs kept consistent as a hierarchy by the pickers. CalculoNecesidad uses only the
    ''' most specific one that is not -1.
    ''' </summary>
    Private _IDFamilia As Integer = -1
    Private _IDSubFamilia As Integer = -1
    Private _IDArticulo As Integer = -1
    ''' <summary>
    ''' Stays True until Load has finished initialising the form.
    ''' </summary>
    Private _Cargando As Boolean = True

#End Region

    ''' <summary>
    ''' Sets the defaults: today's date, show all rows rather than only rows that need buying, and
    ''' the column captions for the location names.
    ''' </summary>
    Private Sub fNecesidadAlmacen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dtFecha.EditValue = Date.Today
            rgMostrarSoloNecesidad.EditValue = False
            CargaNombreUbicaciones()
            _Cargando = False
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick a family from the maintenance dialog, and only the first returned ID is
    ''' used. The subfamily and article are cleared because they might not belong to the new family.
    ''' </summary>
    Private Sub linkFamilia_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFamilia.OpenLink
        Try
            Dim m_Mant As New FamiliasDS
            m_Mant.TablaMantenimiento = m_Mant.Familias
            m_Mant.CargarMantenimiento()

            Dim IDs As ArrayList
            IDs = Comun.AbrirMantenimiento(m_Mant, Me.Text, False, False)
            If IDs.Count > 0 Then
                _IDFamilia = CInt(IDs(0))
                txtFamilia.Text = FamiliasDS.DameDescripcionFamilia(_IDFamilia)
                _IDSubFamilia = -1
                txtSubFamilia.Text = String.Empty
                _IDArticulo = -1
                txtArticulo.Text = String.Empty
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Picking a subfamily also resolves its parent family, so the family box stays consistent. The
    ''' article is cleared.
    ''' </summary>
    Private Sub linkSubFamilia_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSubFamilia.OpenLink
        Try
            Dim m_Mant As New FamiliasDS
            m_Mant.TablaMantenimiento = m_Mant.SubFamilias
            m_Mant.CargarMantenimiento()

            Dim IDs As ArrayList
            IDs = Comun.AbrirMantenimiento(m_Mant, Me.Text, False, False)
            If IDs.Count > 0 Then
                _IDSubFamilia = CInt(IDs(0))
                txtSubFamilia.Text = FamiliasDS.DameDescripcionSubFamilia(_IDSubFamilia)
                ' DameFamiliaID's result is converted with CInt before it is stored as the family
                ' filter.
                _IDFamilia = CInt(FamiliasDS.DameFamiliaID(_IDSubFamilia))
                txtFamilia.Text = FamiliasDS.DameDescripcionFamilia(_IDFamilia)
                _IDArticulo = -1
                txtArticulo.Text = String.Empty
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Picking an article fills the whole hierarchy upward: from the article to its subfamily, then
    ''' to that subfamily's family.
    ''' </summary>
    Private Sub linkArticulo_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkArticulo.OpenLink
        Try
            Dim m_Mant As New ArticulosDS
            m_Mant.CargarMantenimiento(False)

            Dim IDs As ArrayList
            IDs = Comun.AbrirMantenimiento(m_Mant, Me.Text, False, False)
            If IDs.Count > 0 Then
                _IDArticulo = CInt(IDs(0))
                txtArticulo.Text = ArticulosDS.DameDescripcion(_IDArticulo)
                _IDSubFamilia = ArticulosDS.DameSubFamiliaID(_IDArticulo)
                txtSubFamilia.Text = FamiliasDS.DameDescripcionSubFamilia(_IDSubFamilia)
                _IDFamilia = CInt(FamiliasDS.DameFamiliaID(_IDSubFamilia))
                txtFamilia.Text = FamiliasDS.DameDescripcionFamilia(_IDFamilia)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' When the option is True, only rows with a positive TempBalance are shown; False removes the
    ''' filter. This acts on the loaded data, so no recalculation is needed.
    ''' </summary>
    Private Sub rgMostrarSoloNecesidad_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rgMostrarSoloNecesidad.SelectedIndexChanged
        Try
            If rgMostrarSoloNecesidad.EditValue = True Then
                bsNecesidad.Filter = "TempBalance>0"
            Else
                bsNecesidad.Filter = String.Empty
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the selection state. The grids keep their current data until Calcular is pressed
    ''' again.
    ''' </summary>
    Private Sub btnBorrarFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarFiltro.Click
        Try
            _IDFamilia = -1
            txtFamilia.Text = String.Empty
            _IDSubFamilia = -1
            txtSubFamilia.Text = String.Empty
            _IDArticulo = -1
            txtArticulo.Text = String.Empty
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        Try
            CalculoNecesidad()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds every dataset on the form. Stage one loads the need rows for the most specific
    ''' selection, in the order article, subfamily, family, everything. It also expands the
    ''' selection into a list of article IDs. For example, with family 3 selected, the family is
    ''' expanded to its subfamilies and those to their article IDs. If an article and a family are
    ''' both set, only the article branch runs.
    ''' </summary>
    Private Sub CalculoNecesidad()
        Try
            Dim m_aIDArticulos As New ArrayList
            Dim m_aIDSubFamilias As New ArrayList
            Dim m_aIDFamilias As New ArrayList

            If _IDArticulo <> -1 Then
                m_aIDArticulos.Add(_IDArticulo)
                If Not IsNothing(dtFecha.EditValue) Then
                    NecesidadArticulosDS1.CargarArticulo(_IDArticulo, dtFecha.EditValue)
                Else
                    NecesidadArticulosDS1.CargarArticulo(_IDArticulo)
                End If
            ElseIf _IDSubFamilia <> -1 Then
                m_aIDSubFamilias.Add(_IDSubFamilia)
                ' Expands the chosen subfamily into its article IDs; the list can come back empty.
                m_aIDArticulos = ArticulosDS.DameIDArticulos(m_aIDSubFamilias)
                If Not IsNothing(dtFecha.EditValue) Then
                    NecesidadArticulosDS1.CargarSubFamilia(_IDSubFamilia, dtFecha.EditValue)
                Else
                    NecesidadArticulosDS1.CargarSubFamilia(_IDSubFamilia)
                End If
            ElseIf _IDFamilia <> -1 Then
                m_aIDFamilias.Add(_IDFamilia)
                ' A family is expanded in two steps: family to subfamilies, then subfamilies to
                ' articles.
                m_aIDSubFamilias = FamiliasDS.DameIDSubFamilias(m_aIDFamilias)
                m_aIDArticulos = ArticulosDS.DameIDArticulos(m_aIDSubFamilias)
                If Not IsNothing(dtFecha.EditValue) Then
                    NecesidadArticulosDS1.CargarFamilia(_IDFamilia, dtFecha.EditValue)
                Else
                    NecesidadArticulosDS1.CargarFamilia(_IDFamilia)
                End If
            ElseIf Not IsNothing(dtFecha.EditValue) Then
                NecesidadArticulosDS1.Cargar(dtFecha.EditValue)
            Else
                NecesidadArticulosDS1.Cargar()
            End If

            ' Stage two loads the order, sales and stock data. With a non-empty article list,
            ' orders and sales are limited to those articles. With no family or subfamily chosen,
            ' everything is loaded. A family or subfamily that resolves to no articles clears the
            ' three datasets and tells the user. Stock is loaded by date only; the ArticuloID
            ' filter in ActualizaCambiosPantalla narrows it per row.
            If Not IsNothing(dtFecha.EditValue) Then
                If m_aIDArticulos.Count > 0 Then
                    OrdenesCompraDS1.CargarNecesidad(m_aIDArticulos, dtFecha.EditValue)
                    PedidosDS1.CargarNecesidad(m_aIDArticulos, dtFecha.EditValue)
                    EstadoAlmacenDS1.CargarNecesidad(dtFecha.EditValue)
                ElseIf m_aIDSubFamilias.Count = 0 And m_aIDFamilias.Count = 0 Then
                    OrdenesCompraDS1.CargarNecesidad(dtFecha.EditValue)
                    PedidosDS1.CargarNecesidad(dtFecha.EditValue)
                    EstadoAlmacenDS1.CargarNecesidad(dtFecha.EditValue)
                Else
                    OrdenesCompraDS1.Clear()
                    PedidosDS1.Clear()
                    EstadoAlmacenDS1.Clear()
                    MsgBox("No hay Artículos para mostrar con estos criterios.", , Me.Text)
                End If
            Else
                If m_aIDArticulos.Count > 0 Then
                    OrdenesCompraDS1.CargarNecesidad(m_aIDArticulos)
                    PedidosDS1.CargarNecesidad(m_aIDArticulos)
                    EstadoAlmacenDS1.CargarTodo()
                ElseIf m_aIDSubFamilias.Count = 0 And m_aIDFamilias.Count = 0 Then
                    OrdenesCompraDS1.CargarNecesidad()
                    PedidosDS1.CargarNecesidad()
                    EstadoAlmacenDS1.CargarTodo()
                Else
                    OrdenesCompraDS1.Clear()
                    PedidosDS1.Clear()
                    EstadoAlmacenDS1.Clear()
                    MsgBox("No hay Artículos para mostrar con estos criterios.", , Me.Text)
                End If
            End If
            ' Called directly because reloading may leave the current position unchanged, so
            ' CurrentChanged would not refresh the detail filters.
            ActualizaCambiosPantalla()
            gvNecesidad.ExpandAllGroups()
        Catch ex As Exception
            ' Errors go back to the calling handler, which shows the message.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Colours the TempBalance cell: BrushSinStock when the balance is positive, BrushPendiente
    ''' when it is zero or negative.
    ''' </summary>
    Private Sub gvNecesidad_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvNecesidad.CustomDrawCell
        Try
            If bsNecesidad.Count > 0 Then
                ' GetDataRow returns Nothing for handles that are not data rows, such as group
                ' rows, and those are left with default drawing.
                If Not IsNothing((gvNecesidad.GetDataRow(e.RowHandle))) Then
                    Select Case e.Column.Name
                        Case colTempBalance.Name
                            If gvNecesidad.GetDataRow(e.RowHandle)(NecesidadArticulosDS1.NecesidadArticulos.TempBalanceColumn.ColumnName) > 0 Then
                                e.Graphics.FillRectangle(Comun.BrushSinStock(), e.Bounds)
                            Else
                                e.Graphics.FillRectangle(Comun.BrushPendiente(), e.Bounds)
                            End If
                    End Select
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the detail grids in step with the need row the user selects.
    ''' </summary>
    Private Sub bsNecesidad_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsNecesidad.CurrentChanged
        Try
            If bsNecesidad.Count > 0 Then
                ActualizaCambiosPantalla()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Limits the purchase and sales detail to lines that are not completed and still have quantity
    ''' to serve, for the current article. For example, Cantidad 10 with TempCantidadServida 4 is
    ''' shown, while 10 with 10 is hidden. Stock is filtered by article only.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsNecesidad.Count > 0 Then
                bsComprado.Filter = "Cumplimentada=0 AND Cantidad > TempCantidadServida AND ArticuloID=" & CType(bsNecesidad.Current.row, EnlaceDatos.NecesidadArticulosDS.NecesidadArticulosRow).IDArticulo
                bsVendido.Filter = "Cumplimentada=0 AND Cantidad > TempCantidadServida AND ArticuloID=" & CType(bsNecesidad.Current.row, EnlaceDatos.NecesidadArticulosDS.NecesidadArticulosRow).IDArticulo
                bsEstadoAlmacen.Filter = "ArticuloID=" & CType(bsNecesidad.Current.row, EnlaceDatos.NecesidadArticulosDS.NecesidadArticulosRow).IDArticulo
            Else
                ' The filter "1=0" matches no row, so the detail grids appear empty when there is
                ' no need row.
                bsComprado.Filter = "1=0"
                bsVendido.Filter = "1=0"
                bsEstadoAlmacen.Filter = "1=0"
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Assigns the supplier picked in the maintenance dialog to the current need row. This is
    ''' needed before btnComprar accepts the row.
    ''' </summary>
    Private Sub btnProveedor_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnProveedor.ButtonClick
        Try
            If bsNecesidad.Count > 0 Then
                Dim m_MantProv As New ProveedoresDS
                m_MantProv.CargarMantenimiento()
                Dim IDs As ArrayList = Comun.AbrirMantenimiento(m_MantProv, Me.Text, False, False)
                If IDs.Count > 0 Then
                    bsNecesidad.Current.Row.item(NecesidadArticulosDS1.NecesidadArticulos.IDProveedorColumn.ColumnName) = IDs(0)
                    ' Refreshes the in-place editor so the new supplier appears at once.
                    gvNecesidad.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Group rows show the family and subfamily names instead of their IDs. The row handle is
    ''' mapped to a data row so the name columns of the same record can be read.
    ''' </summary>
    Private Sub gvNecesidad_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gvNecesidad.CustomColumnDisplayText
        Try
            If Not IsNothing((gvNecesidad.GetDataRow(gvNecesidad.GetDataRowHandleByGroupRowHandle(e.RowHandle)))) Then
                Select Case e.Column.Name
                    Case colIDFamilia.Name
                        e.DisplayText = gvNecesidad.GetDataRow(gvNecesidad.GetDataRowHandleByGroupRowHandle(e.RowHandle))(NecesidadArticulosDS1.NecesidadArticulos.FamiliaColumn.ColumnName)
                    Case colIDSubFamilia.Name
                        e.DisplayText = gvNecesidad.GetDataRow(gvNecesidad.GetDataRowHandleByGroupRowHandle(e.RowHandle))(NecesidadArticulosDS1.NecesidadArticulos.SubFamiliaColumn.ColumnName)
                End Select
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Buys the current row only. It requires a supplier and a TempComprar greater than zero;
    ''' otherwise it explains which of the two is missing.
    ''' </summary>
    Private Sub btnComprar_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnComprar.ButtonClick
        Try
            If bsNecesidad.Count > 0 Then
                ' Commits any quantity or supplier still being typed, so the checks below read the
                ' edited values.
                TerminaEdicion()

                If Not IsDBNull(bsNecesidad.Current.Row.item(NecesidadArticulosDS1.NecesidadArticulos.IDProveedorColumn.ColumnName)) Then
                    If Not IsDBNull(bsNecesidad.Current.Row.item(NecesidadArticulosDS1.NecesidadArticulos.TempComprarColumn.ColumnName)) AndAlso bsNecesidad.Current.Row.item(NecesidadArticulosDS1.NecesidadArticulos.TempComprarColumn.ColumnName) > 0 Then
                        Dim rNecesidad As NecesidadArticulosDS.NecesidadArticulosRow = bsNecesidad.Current.Row
                        Dim OrdenCompra As New OrdenesCompraDS
                        OrdenCompra.Nuevo(rNecesidad.IDProveedor, rNecesidad.IDArticulo, rNecesidad.TempComprar)
                        OrdenCompra.Guardar()
                        ' Opens the report for the order that was just saved, then recalculates so
                        ' the need reflects the new purchase order.
                        Comun.AbrirInformeOrdenCompra(OrdenCompra.DameIDsCargados, Me.ParentForm)
                        CalculoNecesidad()
                        rNecesidad = Nothing
                    Else
                        MsgBox("Es necesario introducir la Cantidad a Comprar.", , Me.Text)
                    End If
                Else
                    MsgBox("Es necesario marcar un Proveedor al que hacerle la compra.", , Me.Text)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the active cell editor and writes the focused row back to its DataRow. Without this,
    ''' a value still being edited would not be seen by the buy actions.
    ''' </summary>
    Private Sub TerminaEdicion()
        Try
            Dim m_gv As DevExpress.XtraGrid.Views.Grid.GridView
            ' Uses the grid's focused view, which may be a detail view rather than gvNecesidad.
            m_gv = CType(dgNecesidad.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            m_gv.CloseEditor()
            m_gv.UpdateCurrentRow()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds purchase orders from the whole need dataset in one call. After saving, it opens their
    ''' report and recalculates, in the same way as the single-row purchase.
    ''' </summary>
    Private Sub tsbCompraMultiple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCompraMultiple.Click
        Try
            TerminaEdicion()
            Dim m_OC As New OrdenesCompraDS
            m_OC.Nuevo(NecesidadArticulosDS1)
            m_OC.Guardar()
            Dim IDs As New ArrayList
            Comun.AbrirInformeOrdenCompra(m_OC.DameIDsCargados, Me.ParentForm)
            CalculoNecesidad()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The four location column captions come from configured names instead of fixed text.
    ''' </summary>
    Private Sub CargaNombreUbicaciones()
        Try
            colUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1
            colUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2
            colUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3
            colUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' In the stock grid the warehouse column shows the TempAlmacen text of the same record,
    ''' mapping group rows to a data row as the need grid does.
    ''' </summary>
    Private Sub gvStock_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gvStock.CustomColumnDisplayText
        Try
            If e.Column.Name = colAlmacenID.Name Then
                If Not IsNothing((gvStock.GetDataRow(gvStock.GetDataRowHandleByGroupRowHandle(e.RowHandle)))) Then
                    e.DisplayText = gvStock.GetDataRow(gvStock.GetDataRowHandleByGroupRowHandle(e.RowHandle))(EstadoAlmacenDS1.Estado_Almacen.TempAlmacenColumn.ColumnName)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
