' Manages a purchase credit-note form in which a header record in bsAlbaranes is edited together
' with its grid of lines (gvLineas) and a list of stock movements in bsMovimientos. Every
' navigator action goes through DataNavigator1_ButtonClick, which calls TerminaEdicion to validate
' and commit pending edits before the move happens. ActualizaCambiosPantalla runs after each
' navigator click and on every current-row change, keeping the title, the enabled state of the
' controls and the movements filter in step with the current header. The grid handlers steer focus
' between the code and quantity columns, flag stock shortfalls and build price and discount
' tooltips, while the dataset event handlers open dialogs or show messages.
Imports LibDevExpress

Imports EnlaceDatos
Imports EnlaceDatos.AlbaranesCompraDS
Imports EnlaceDatos.EstadoAlmacenDS

Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Repositories
Imports DevExpress.XtraGrid.Columns

Partial Public Class fAbonosCompra
    Inherits DevExpress.XtraEditors.XtraForm

#Region " aplicarFormulario (2) "

    ''' <summary>
    ''' Returns True when there is no header, or when the header passes validation and its pending
    ''' edits are committed. Returns False only when DxErrorProvider1 holds errors, and then nothing
    ''' is committed. The order matters: validate first, then push the date editor, then end the
    ''' binding-source edit, then post the grid's open cell editor. Exceptions go back to the
    ''' caller, which shows them.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try

            If bsAlbaranes.Count > 0 Then

                ' The result is read from DxErrorProvider1.HasErrors on the next line rather than
                ' from a return value, so new checks only take effect if they set errors on that
                ' provider.
                ValidaFormulario()

                If Not DxErrorProvider1.HasErrors Then
                    dtFechaAlta.DoValidate()

                    bsAlbaranes.EndEdit()

                    ' FocusedView is whichever view of dgLineas has focus, so the cell being typed
                    ' into is closed and its row written to the data source before navigation.
                    Dim gvFocused As GridView = dgLineas.FocusedView
                    gvFocused.CloseEditor()
                    gvFocused.UpdateCurrentRow()

                    Return True
                Else
                    Return False
                End If

            Else

                ' With no header rows there is nothing to validate or commit, so append and move
                ' actions go ahead.
                Return True

            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Function


#End Region

#Region " ValidaFormulario (3) "


    ''' <summary>
    ''' Marks linkProveedor as required when the current header has no ProveedorID, and clears the
    ''' mark otherwise. With no rows it also clears the mark, so a stale error cannot block
    ''' TerminaEdicion.
    ''' </summary>
    Private Sub ValidaProveedor()
        Try

            If bsAlbaranes.Count > 0 Then
                ' The raw value is read by column name so that DBNull can be tested; the typed
                ' ProveedorID property of a typed dataset row throws on DBNull.
                If IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow)(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                    DxErrorProvider1.SetError(Me.linkProveedor, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(Me.linkProveedor, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(linkProveedor, String.Empty)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' At present this runs only the provider check. Any further check added here must report
    ''' through DxErrorProvider1, because TerminaEdicion decides from HasErrors.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try

            ValidaProveedor()

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Clears the same control error that ValidaProveedor sets, so the two must stay in step when
    ''' validations are added.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try

            DxErrorProvider1.SetError(Me.linkProveedor, String.Empty)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " DataNavigator1_ButtonClick (4) "

    ''' <summary>
    ''' Append creates a header only after TerminaEdicion succeeds. Setting e.Handled stops the
    ''' navigator from adding a second row of its own. Remove is always handled here, so a row is
    ''' deleted only when SePuedeEliminar allows it. For the move buttons, e.Handled is set only
    ''' when validation fails, which cancels the move; otherwise the navigator moves normally.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try

            Select Case e.Button.ButtonType
                Case NavigatorButtonType.Append
                    If TerminaEdicion() Then
                        ' MoveLast puts focus on the last position, where the row created by Nuevo
                        ' is expected to be.
                        AlbaranesCompraDS1.Nuevo(True)
                        bsAlbaranes.MoveLast()
                    End If
                    e.Handled = True
                Case NavigatorButtonType.Remove

                    If (AlbaranesCompraDS1.SePuedeEliminar(CType(bsAlbaranes.Current.Row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra)) Then
                        bsAlbaranes.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True
                ' All six paging buttons share one rule: the move happens only if the current
                ' header validates and commits.
                Case NavigatorButtonType.Next, NavigatorButtonType.Prev, NavigatorButtonType.First, NavigatorButtonType.Last, NavigatorButtonType.NextPage, NavigatorButtonType.PrevPage
                    If Not TerminaEdicion() Then
                        e.Handled = True
                    End If
            End Select

            ' Runs for every button, including moves that were cancelled, so the screen always
            ' reflects the current row.
            ActualizaCambiosPantalla()

        Catch ex As Exception
            ' Exceptions rethrown by TerminaEdicion and the other helpers end up here and are
            ' shown to the user.
            MsgBox(ex, Me.Text)
        End Try

    End Sub

#End Region

#Region " CargaMaxLength (5) "

    ''' <summary>
    ''' Copies each dataset column's MaxLength into its editor so users cannot type text longer than
    ''' the column accepts. The line entries set the repository editors used inside the grid
    ''' columns.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try

            'Albaranes
            txtCIF.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.CIFColumn.MaxLength
            txtCodigo.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.CodigoColumn.MaxLength
            txtCodPostal.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.CodPostalColumn.MaxLength
            txtDireccion.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.DireccionColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.RazonSocialColumn.MaxLength

            'Albaranes_Compra_Lineas
            txtcolDescripcion.MaxLength = AlbaranesCompraDS1.Albaranes_Compra_Lineas.DescripcionColumn.MaxLength
            btncolTempCodigo.MaxLength = AlbaranesCompraDS1.Albaranes_Compra_Lineas.TempCodigoColumn.MaxLength

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " CargaDecimales (6) "

    ''' <summary>
    ''' Sets the price column format from the decimal count returned by DameNumDecimales. For
    ''' example, with 2 a price of 12.5 shows as 12.50, and with 4 it shows as 12.5000. For 3 or any
    ''' other value, the designer's format is left unchanged.
    ''' </summary>
    Private Sub CargaDecimales()
        Try

            Select Case EnlaceDatos.Comun.DameNumDecimales
                Case 2
                    ' The display and edit formats are both set, so the number of decimals stays
                    ' the same while a price is being edited.
                    coltxtPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtPrecio.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.00"
                Case 3

                Case 4
                    coltxtPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.0000"
                    coltxtPrecio.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.0000"
            End Select


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " CargaNombreUbicaciones (7) "

    ''' <summary>
    ''' The four location columns take their captions from the names returned by EnlaceDatos.Comun
    ''' rather than from fixed text.
    ''' </summary>
    Private Sub CargaNombreUbicaciones()
        Try
            colMovUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1
            colMovUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2
            colMovUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3
            colMovUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " LimpiarFormulario (8) "

    ''' <summary>
    ''' Clears both datasets and the validation marks, then refreshes. With zero rows the form falls
    ''' into its empty state: a title with no record, controls disabled and no movements shown.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try

            AlbaranesCompraDS1.Clear()
            MovimientosAlmacenDS1.Clear()
            LimpiaErrores()
            ActualizaCambiosPantalla()
            txtRazonSocial.Focus()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " ActualizaCambiosPantalla (9) "

    ''' <summary>
    ''' With a current header, the title is set from the CampoCabecera field, and the controls are
    ''' enabled only while FacturaCompraID is null. Once that field has a value, the form is locked.
    ''' The movements list is filtered to the header's ID; for example, IDAlbaranCompra 57 gives the
    ''' filter "DocumentoID=57". With no rows, the filter "1=0" matches nothing, so the movements
    ''' grid is empty.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()

        Try

            If bsAlbaranes.Count > 0 Then

                ' When CampoCabecera is null, the title keeps whatever was set for the previous
                ' record.
                If Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow)(AlbaranesCompraDS1.CampoCabecera)) Then
                    Me.Text = Titulo(Me, CStr(CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow)(AlbaranesCompraDS1.CampoCabecera)))
                End If

                If CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).IsFacturaCompraIDNull Then
                    Comun.ActivarDesactivarControles(Me, True)
                Else
                    Comun.ActivarDesactivarControles(Me, False)
                End If

                bsMovimientos.Filter = "DocumentoID=" & CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra

            Else

                Me.Text = Titulo(Me, Nothing)

                Comun.ActivarDesactivarControles(Me, False)

                bsMovimientos.Filter = "1=0"

            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " bsAlbaranes_CurrentChanged (10) "

    ''' <summary>
    ''' Fires on every position change, whether made by the navigator or by code, so the title,
    ''' locking and movement filter follow the current header.
    ''' </summary>
    Private Sub bsAlbaranes_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAlbaranes.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " linkProveedorID_OpenLink (11) "

    ''' <summary>
    ''' Acts only when the current header has a provider. It opens the provider form through
    ''' OpenForm with this form's parent, and loads the provider into it only when OpenForm returns
    ''' True.
    ''' </summary>
    Private Sub linkProveedorID_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedorID.OpenLink
        Dim f As fProveedores
        Dim insertar As Boolean
        Try
            If bsAlbaranes.Count > 0 Then
                If Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow)(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                    f = New fProveedores
                    insertar = OpenForm(f, Me.ParentForm, True)
                    If insertar Then
                        f.Cargar(CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).ProveedorID)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " btncolTempCodigo_ButtonClick (12) "

    ''' <summary>
    ''' Opens the article maintenance list for selection and writes the first returned value into
    ''' the current line's ArticuloID. If focus is on the grid's new-item row, a real line is added
    ''' first so there is a row to write into. The editor is then refreshed and focus moves past the
    ''' quantity column.
    ''' </summary>
    Private Sub btncolTempCodigo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btncolTempCodigo.ButtonClick
        Dim dsArticulo As ArticulosDS
        Dim alDevueltos As ArrayList
        Try

            If bsAlbaranes.Count > 0 Then

                dsArticulo = New ArticulosDS
                dsArticulo.CargarMantenimiento(False)
                alDevueltos = AbrirMantenimiento(dsArticulo, Me.Text, False, False)

                ' Closing the list without a selection returns an empty list, and the line is left
                ' unchanged.
                If alDevueltos.Count > 0 Then

                    If gvLineas.IsNewItemRow(gvLineas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsAlbaranesLineas)
                    End If

                    bsAlbaranesLineas.Current.Row.item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName) = alDevueltos(0)

                    gvLineas.RefreshEditor(True)

                    ' Columns is indexed by collection position while the index comes from
                    ' VisibleIndex, so this lands on the intended column only while collection
                    ' order matches visible order.
                    gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)

                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " gvLineas_InvalidRowException (13) "

    ''' <summary>
    ''' Stops the grid from showing its default error dialog when a line fails row validation.
    ''' </summary>
    Private Sub gvLineas_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvLineas.InvalidRowException
        Try
            e.ExceptionMode = ExceptionMode.Ignore
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " gvLineas_CellValueChanged (14) "

    ''' <summary>
    ''' This helper for fast keyboard entry is active only when FacilitarNavegacion is true. After
    ''' the code column changes, focus jumps toward quantity. After quantity changes, the next row
    ''' receives focus at the code column. A negative FocusedRowHandle is the grid's new-item row,
    ''' which is handled separately.
    ''' </summary>
    Private Sub gvLineas_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged
        Dim gvFocused As GridView
        Try

            If bsAlbaranes.Count > 0 Then

                If EnlaceDatos.Comun.FacilitarNavegacion Then

                    ' On the new-item row, the values go directly to the columns at the Cantidad
                    ' and TempCodigo visible indexes. For existing rows below, each target index
                    ' is one higher.
                    If gvLineas.FocusedRowHandle < 0 Then

                        Select Case e.Column.Name
                            Case colTempCodigo.Name
                                gvLineas.FocusedColumn = gvLineas.Columns.Item(colCantidad.VisibleIndex)
                            Case colCantidad.Name
                                'actualiza el registro antes de pasar al siguiente, para evitar el valor NULL
                                gvFocused = dgLineas.FocusedView
                                gvFocused.CloseEditor()
                                gvFocused.UpdateCurrentRow()

                                gvLineas.MoveNext()
                                gvLineas.FocusedColumn = gvLineas.Columns.Item(colTempCodigo.VisibleIndex)
                        End Select

                    Else

                        Select Case e.Column.Name
                            Case colTempCodigo.Name
                                gvLineas.FocusedColumn = gvLineas.Columns.Item(colCantidad.VisibleIndex + 1)
                            Case colCantidad.Name
                                gvLineas.MoveNext()
                                gvLineas.FocusedColumn = gvLineas.Columns.Item(colTempCodigo.VisibleIndex + 1)
                        End Select

                    End If

                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " ToolTipController1_GetActiveObjectInfo (15) "

    ''' <summary>
    ''' Builds a tooltip for the Precio and Dto cells of lines still in the Added or Detached state.
    ''' It compares the entered value with the tariff that TarifasDS.DamePrecio returns for this
    ''' provider, article, today's date and the line quantity. A value of -1 for either ID means it
    ''' is not set, and then no tooltip is built.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        Dim gridControl As GridControl
        Dim view As GridView
        Dim hitInfo As GridHitInfo
        Dim articuloID As Integer
        Dim proveedorID As Integer
        Dim dsTarifa As TarifasDS
        Try

            If Not TypeOf e.SelectedControl Is GridControl Then Return

            gridControl = CType(e.SelectedControl, GridControl)

            view = gridControl.GetViewAt(e.ControlMousePosition)

            If view Is Nothing Then Return

            hitInfo = view.CalcHitInfo(e.ControlMousePosition)


            Select Case hitInfo.HitTest
                Case GridHitTest.RowCell

                    If Not IsNothing(gvLineas.GetDataRow(hitInfo.RowHandle)) Then

                        If gvLineas.GetDataRow(hitInfo.RowHandle).RowState = DataRowState.Added Or gvLineas.GetDataRow(hitInfo.RowHandle).RowState = DataRowState.Detached Then

                            If hitInfo.Column.Name = colPrecio.Name Or hitInfo.Column.Name = colDto.Name Then

                                ' Get the ToolTip text.
                                e.Info = New ToolTipControlInfo(hitInfo.HitTest.ToString + hitInfo.RowHandle.ToString, "", "")

                                'buscamos el articuloid
                                proveedorID = -1
                                articuloID = -1
                                With bsAlbaranes

                                    If Not IsDBNull(.Current.row.Item(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                                        proveedorID = CType(.Current.Row.Item(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName), Integer)
                                    End If

                                End With

                                If Not IsDBNull(gvLineas.GetDataRow(hitInfo.RowHandle)(AlbaranesCompraDS1.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName)) Then
                                    articuloID = CType(gvLineas.GetDataRow(hitInfo.RowHandle)(AlbaranesCompraDS1.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName), Integer)
                                End If

                                ' Both -1 checks are always evaluated, but AndAlso means
                                ' LineaCompletaParaToolTip is called only when both IDs were
                                ' found.
                                If (proveedorID <> -1 And articuloID <> -1) _
                                    AndAlso Comun.LineaCompletaParaToolTip(gvLineas.GetDataRow(hitInfo.RowHandle), hitInfo.Column) Then
                                    dsTarifa = New TarifasDS
                                    If hitInfo.Column.Name = colPrecio.Name Then
                                        e.Info.SuperTip = Comun.DameToolTipoPrecio(dsTarifa.DamePrecio(1, CType(proveedorID, Integer), CType(articuloID, Integer), Today, CType(gvLineas.GetDataRow(hitInfo.RowHandle)(AlbaranesCompraDS1.Albaranes_Compra_Lineas.CantidadColumn.ColumnName), Decimal)), CType(gvLineas.GetDataRow(hitInfo.RowHandle)(AlbaranesCompraDS1.Albaranes_Compra_Lineas.PrecioColumn.ColumnName), Decimal))
                                    ElseIf hitInfo.Column.Name = colDto.Name Then
                                        e.Info.SuperTip = Comun.DameToolTipDto(dsTarifa.DamePrecio(1, CType(proveedorID, Integer), CType(articuloID, Integer), Today, CType(gvLineas.GetDataRow(hitInfo.RowHandle)(AlbaranesCompraDS1.Albaranes_Compra_Lineas.CantidadColumn.ColumnName), Decimal)), CType(gvLineas.GetDataRow(hitInfo.RowHandle)(AlbaranesCompraDS1.Albaranes_Compra_Lineas.DtoColumn.ColumnName), Decimal))
                                    End If

                                    ' Tell ToolTipController to show the ToolTip immediately.
                                    e.Info.ImmediateToolTip = True
                                    e.Info.ToolTipType = ToolTipType.SuperTip

                                End If

                            End If

                        End If

                    End If

            End Select

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " AlbaranesCompraDS1_onErrorAlbaranSinLineas (16) "

    ''' <summary>
    ''' Shown when the dataset raises onErrorAlbaranSinLineas, which means there are no pending
    ''' lines to serve.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onErrorAlbaranSinLineas() Handles AlbaranesCompraDS1.onErrorAlbaranSinLineas
        Try
            MsgBox("No hay lineas pendientes de servir.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " gvLineas_CustomDrawCell (17) "

    ''' <summary>
    ''' Paints the TempStock cell with BrushSinStock when the quantity from DameCantidadModificada
    ''' is positive and larger than the stock value. For example, 10 against a stock of 6 is
    ''' painted, while 4 against 6 is not. e.Handled is left unset, so the grid still draws the cell
    ''' text over the fill.
    ''' </summary>
    Private Sub gvLineas_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvLineas.CustomDrawCell
        Dim cantidadModificada As Decimal
        Try

            If bsAlbaranes.Count > 0 Then
                If Not IsNothing(gvLineas.GetDataRow(e.RowHandle)) Then
                    Select Case e.Column.Name
                        Case colTempStock.Name

                            cantidadModificada = AlbaranesCompraDS1.DameCantidadModificada(gvLineas.GetDataRow(e.RowHandle))
                            If cantidadModificada > 0 Then
                                If cantidadModificada > gvLineas.GetDataRow(e.RowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.TempStockColumn.ColumnName) Then
                                    e.Graphics.FillRectangle(BrushSinStock, e.Bounds)
                                End If
                            End If

                    End Select

                End If

            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " AlbaranesCompraDS1_onMovimientoMaterial (18) "

    ''' <summary>
    ''' Lets the user choose material for a movement requested by the dataset. The choice goes back
    ''' through the ByRef movimientos argument. If the dialog is cancelled, movimientos keeps the
    ''' value the dataset passed in.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles AlbaranesCompraDS1.onMovimientoMaterial
        Dim f As fSeleccionMaterial
        Try

            f = New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)

            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                movimientos = f.MaterialSeleccionado
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        Finally
            ' The dialog is disposed on every path, including when its constructor or ShowDialog
            ' throws.
            If f IsNot Nothing Then f.Dispose()
        End Try
    End Sub

#End Region

#Region " AlbaranesCompraDS1_onErrorCambioProveedorConLineasEnlazadas (19) "

    ''' <summary>
    ''' Shown when the dataset refuses a provider change because the header still has lines linked
    ''' to another document.
    ''' </summary>
    Private Sub AlbaranesCompraDS1_onErrorCambioProveedorConLineasEnlazadas() Handles AlbaranesCompraDS1.onErrorCambioProveedorConLineasEnlazadas
        Try
            MsgBox("No es posible cambiar el Proveedor, mientras tenga lineas asociadas a otro documento.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
