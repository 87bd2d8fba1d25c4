' Edits assembly documents: MontajesDS1 holds the headers and their entry and exit lines, and
' MovimientosAlmacenDS1 holds the warehouse movements of the same documents. They reach the screen
' through the binding sources bsMontaje, bsEntradas, bsSalida and bsMovimientos. Saving always
' runs TerminaEdicion first, then MontajesDS1.Guardar, then ActualizaCambiosPantalla, and then
' reloads the movements. ActualizaCambiosPantalla is the shared refresh point for the title, the
' movement filter and whether controls are enabled. The entry and exit grids mirror each other;
' they differ mainly in the Boolean passed to NuevaLinea. Dataset events open dialogs so the user
' can pick the material for a movement.
Imports EnlaceDatos
Imports EnlaceDatos.MovimientosAlmacenDS
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Collections.Generic
Imports DevExpress.XtraEditors.Repository

Partial Public Class fMontaje
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Matches the display and edit formats of both price columns to the decimal count from
    ''' DameNumDecimales; for example, 4 shows 12.5 as 12.5000. Only 2 and 4 are handled, so any
    ''' other count leaves the formats as they were.
    ''' </summary>
    Private Sub CargaDecimales()

        Try
            Select Case EnlaceDatos.Comun.DameNumDecimales
                Case 2
                    Me.txtColPrecioEntrada.DisplayFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioEntrada.DisplayFormat.FormatString = "0.00"
                    Me.txtColPrecioEntrada.EditFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioEntrada.EditFormat.FormatString = "0.00"
                    Me.txtColPrecioSalida.DisplayFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioSalida.DisplayFormat.FormatString = "0.00"
                    Me.txtColPrecioSalida.EditFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioSalida.EditFormat.FormatString = "0.00"
                Case 4
                    Me.txtColPrecioEntrada.DisplayFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioEntrada.DisplayFormat.FormatString = "0.0000"
                    Me.txtColPrecioEntrada.EditFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioEntrada.EditFormat.FormatString = "0.0000"
                    Me.txtColPrecioSalida.DisplayFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioSalida.DisplayFormat.FormatString = "0.0000"
                    Me.txtColPrecioSalida.EditFormat.FormatType = FormatType.Numeric
                    Me.txtColPrecioSalida.EditFormat.FormatString = "0.0000"
            End Select
        Catch ex As Exception


            Throw ex
        End Try


    End Sub

    ''' <summary>
    ''' Replaces the captions of the four location columns with the names the data layer returns.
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

#Region "Metodos de Carga"

    ''' <summary>
    ''' Commits every pending edit and returns False only when form validation leaves errors on
    ''' DxErrorProvider1. With no header loaded it returns True without touching the grids.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsMontaje.Count > 0 Then      'Si no hay objetos en la fuente de datos no se recorren las tablas relacionadas.

                ' Validation runs before anything is committed, so an invalid header is never
                ' pushed into the dataset.
                ValidaFormulario()
                If Me.DxErrorProvider1.HasErrors Then
                    Return False
                End If
                ' Pushes the date editor's pending value before EndEdit, so the commit includes
                ' the date the user typed.
                dtFechaAlta.DoValidate()
                bsMontaje.EndEdit()

                Dim detailView As GridView
                'Recorremos las filas de detalle, una determinada
                detailView = CType(dgEntrada.FocusedView, GridView)
                ' Closing the cell editor and updating the current row of each grid's focused view
                ' moves in-cell edits into the line rows, so saving or navigating sees them.
                detailView.CloseEditor()
                detailView.UpdateCurrentRow()

                detailView = CType(dgSalida.FocusedView, GridView)
                detailView.CloseEditor()
                detailView.UpdateCurrentRow()


                Return True
            Else
                Return True
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Wraps the single ID in a list and delegates to the list overload.
    ''' </summary>
    Public Sub Cargar(ByVal IDMontaje As Integer)

        Try
            Dim cars As New ArrayList
            cars.Add(IDMontaje)

            Cargar(cars)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns without doing anything when the list is empty. Otherwise it loads the headers and
    ''' then the movements for the same IDs, using the Montaje document type.
    ''' </summary>
    Public Sub Cargar(ByVal IDMontajes As ArrayList)

        Try
            If Not IDMontajes.Count > 0 Then Exit Sub

            MontajesDS1.Cargar(IDMontajes)

            MovimientosAlmacenDS1.CargarDocumento(EnlaceDatos.EstadoAlmacenDS.TipoDocumento.Montaje, IDMontajes)


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Metodos de Botones"

    ''' <summary>
    ''' A concurrency conflict gets its own prompt to reload; any other error is only shown.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As DBConcurrencyException
            If (MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
            " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok) Then

                ' get the Rows that have a concurrency violation.
                Dim rows As ArrayList = MontajesDS1.DameIDsCargados
                ' The loaded IDs are read before clearing, because LimpiarFormulario empties
                ' MontajesDS1 and nothing would be left to reload.
                LimpiarFormulario()
                Cargar(rows)

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Only asks the user when a header is loaded. Confirming discards unsaved changes in both
    ''' datasets.
    ''' </summary>
    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If bsMontaje.Count > 0 Then
                If (MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok) Then

                    LimpiarFormulario()

                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            If bsMontaje.Count > 0 Then
                ' The report opens only after a successful save, so it works from stored data for
                ' the current header's IDMontaje.
                If Guardar() Then

                    Comun.AbrirInformeDocumentoMontaje(CType(bsMontaje.Current.row, EnlaceDatos.MontajesDS.MontajeRow).IDMontaje, CType(Me.ParentForm, fPrincipal))


                End If

            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try
    End Sub

#End Region

#Region "Metodos Auxiliares "

    ''' <summary>
    ''' Returns True only when TerminaEdicion passes and MontajesDS1.Guardar returns something other
    ''' than -1. A result of -1 is reported as the user cancelling the warehouse entry or exit. When
    ''' validation fails, control leaves the If and the function returns the Boolean default, False.
    ''' </summary>
    Private Function Guardar() As Boolean

        Try

            'Forzamos que acabe la transaccion actual.
            If TerminaEdicion() Then

                'Grabamos Los Cambios
                If MontajesDS1.Guardar() <> -1 Then


                    ' The screen is refreshed first so the movement filter follows the current
                    ' header.
                    Me.ActualizaCambiosPantalla()

                    ' Movements are reloaded for every loaded ID, so the movements grid shows what
                    ' the save stored.
                    MovimientosAlmacenDS1.CargarDocumento(EstadoAlmacenDS.TipoDocumento.Montaje, MontajesDS1.DameIDsCargados)


                    MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)

                    Return True
                Else
                    MsgBox("Entrada/Salida del Almacen cancelada por el usuario." & vbCrLf & _
                           "Los Documentos no se han guardado.", MsgBoxStyle.OkOnly, Me.Text)
                End If
                Return False

            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Metodos de control de vistas"

    ''' <summary>
    ''' The Append and Remove buttons are handled here in place of the navigator's default action.
    ''' The navigation buttons keep their default action unless validation fails.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick

        Try


            Select Case e.Button.ButtonType
                Case NavigatorButtonType.Append
                    ' Pending edits are committed before MontajesDS1.Nuevo creates a header, and
                    ' then the binding source moves to its last record.
                    If TerminaEdicion() Then
                        MontajesDS1.Nuevo()
                        bsMontaje.MoveLast()
                    End If
                    e.Handled = True
                Case NavigatorButtonType.Remove
                    ' Removes the current header at once, with no confirmation and no
                    ' TerminaEdicion.
                    bsMontaje.RemoveCurrent()
                    e.Handled = True
                Case NavigatorButtonType.First, NavigatorButtonType.PrevPage, NavigatorButtonType.Prev, _
                    NavigatorButtonType.Next, NavigatorButtonType.NextPage, NavigatorButtonType.Last
                    If Not TerminaEdicion() Then
                        ' Setting Handled keeps the user on the current header while it still has
                        ' validation errors.
                        e.Handled = True
                    End If

            End Select
            ' Runs after every button, so the title, filter and control state always follow the
            ' resulting position.
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' After both datasets are cleared, bsMontaje.Count is 0, so the refresh disables the controls
    ''' and hides all movements.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            MontajesDS1.Clear()
            MovimientosAlmacenDS1.Clear()
            ActualizaCambiosPantalla()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


#End Region

#Region "Metodos de binding source"

    ''' <summary>
    ''' Keeps the title, movement filter and control state in step with the selected header.
    ''' </summary>
    Private Sub bsMontaje_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsMontaje.CurrentChanged
        Try
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Builds each new entry line through MontajesDS1.NuevaLinea, tied to the current header's
    ''' IDMontaje, with True for the entry list. With no header, NewObject stays unset.
    ''' </summary>
    Private Sub bsEntradas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsEntradas.AddingNew
        Try
            If bsMontaje.Count > 0 Then
                e.NewObject = MontajesDS1.NuevaLinea(bsEntradas.List, CType(bsMontaje.Current.Row, MontajesDS.MontajeRow).IDMontaje, True)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the entry grid, but passes False, so the line is created as an exit line.
    ''' </summary>
    Private Sub bsSalida_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsSalida.AddingNew
        Try
            If bsMontaje.Count > 0 Then
                e.NewObject = MontajesDS1.NuevaLinea(bsSalida.List, CType(bsMontaje.Current.Row, MontajesDS.MontajeRow).IDMontaje, False)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Lets the user pick an article from the ArticulosDS maintenance dialog and writes only the
    ''' first selected ID into the current entry line.
    ''' </summary>
    Private Sub btnTempCodigoEntrada_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnTempCodigoEntrada.ButtonClick
        Try
            If bsMontaje.Count > 0 Then

                Dim PedidosDS As ArticulosDS
                Dim resultado As ArrayList
                PedidosDS = New ArticulosDS
                PedidosDS.CargarMantenimiento(False)

                resultado = Comun.AbrirMantenimiento(PedidosDS, Me.Text, False, False)

                If resultado.Count > 0 Then

                    ' On the grid's new item row, a real row is added first (which runs
                    ' bsEntradas_AddingNew), so the article ID lands on a line that belongs to the
                    ' current header.
                    If Me.gvEntrada.IsNewItemRow(Me.gvEntrada.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsEntradas)
                    End If
                    bsEntradas.Current.Row.item(MontajesDS1.Montaje_Lineas.ArticuloIDColumn.ColumnName) = resultado(0)

                    ' Redraws the editor so the cell shows the article written straight into the
                    ' row.
                    gvEntrada.RefreshEditor(True)

                    ' With FacilitarNavegacion on, focus moves on toward the quantity column so
                    ' the user can keep typing.
                    If EnlaceDatos.Comun.FacilitarNavegacion Then
                        Me.gvEntrada.FocusedColumn = gvEntrada.Columns(colCantidadEntrada.VisibleIndex)
                    End If
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the entry picker for the exit grid, using bsSalida and gvSalida.
    ''' </summary>
    Private Sub btnTempCodigoSalida_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnTempCodigoSalida.ButtonClick
        Try
            If bsMontaje.Count > 0 Then

                Dim PedidosDS As ArticulosDS
                Dim resultado As ArrayList
                PedidosDS = New ArticulosDS
                PedidosDS.CargarMantenimiento(False)

                resultado = Comun.AbrirMantenimiento(PedidosDS, Me.Text, False, False)

                If resultado.Count > 0 Then

                    If Me.gvSalida.IsNewItemRow(Me.gvSalida.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsSalida)
                    End If
                    bsSalida.Current.Row.item(MontajesDS1.Montaje_Lineas.ArticuloIDColumn.ColumnName) = resultado(0)

                    gvSalida.RefreshEditor(True)
                    If EnlaceDatos.Comun.FacilitarNavegacion Then
                        Me.gvSalida.FocusedColumn = gvSalida.Columns(colCantidadSalida.VisibleIndex)
                    End If
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Lectura de Codigo de Barras"

    ''' <summary>
    ''' Stops the grid from showing its own message for an invalid row.
    ''' </summary>
    Private Sub gvEntrada_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvEntrada.InvalidRowException
        Try
            e.ExceptionMode = ExceptionMode.NoAction
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same suppression for the exit grid.
    ''' </summary>
    Private Sub gvSalida_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvSalida.InvalidRowException
        Try
            e.ExceptionMode = ExceptionMode.NoAction
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' With a header present, it sets the title from the header's CampoCabecera field, filters
    ''' movements to that document and enables the controls. A null CampoCabecera leaves the
    ''' previous title. With no header, it resets the title, disables the controls and shows no
    ''' movements.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try

            If bsMontaje.Count > 0 Then
                If Not IsDBNull(CType(bsMontaje.Current.row, EnlaceDatos.MontajesDS.MontajeRow).Item(MontajesDS1.CampoCabecera)) Then
                    Me.Text = Formularios.Titulo(Me, CStr(CType(bsMontaje.Current.row, EnlaceDatos.MontajesDS.MontajeRow).Item(MontajesDS1.CampoCabecera)))
                End If

                ' For example, IDMontaje 57 gives the filter "DocumentoID=57".
                bsMovimientos.Filter = "DocumentoID=" & CType(bsMontaje.Current.row, MontajesDS.MontajeRow).IDMontaje

                Comun.ActivarDesactivarControles(Me, True)


            Else

                Me.Text = Formularios.Titulo(Me, Nothing)
                Comun.ActivarDesactivarControles(Me, False)
                ' "1=0" matches no row, so the movements grid is empty while nothing is loaded.
                bsMovimientos.Filter = "1=0"
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Answers MontajesDS1.onMovimientoMaterial by letting the user choose material in
    ''' fSeleccionMaterial. The ByRef list is replaced only when the dialog returns OK; on cancel
    ''' the dataset gets back the list it passed in. Errors are shown here and not passed back to
    ''' the dataset.
    ''' </summary>
    Private Sub AlbaranesVentaDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles MontajesDS1.onMovimientoMaterial
        Try
            Using f As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, -1)

            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                movimientos = f.MaterialSeleccionado

            End If
            End Using
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Raised by MontajesDS1 when a line's article is changed while movements are linked to it. The
    ''' handler only informs the user.
    ''' </summary>
    Private Sub MontajesDS1_onErrorCambioArticuloConMovimientos() Handles MontajesDS1.onErrorCambioArticuloConMovimientos
        Try
            MsgBox("No es posible modificar el artículo de una línea con Movimientos de Almacén asociados." & vbCrLf & _
                   "Si la línea es erronea, elimínela y creela de nuevo", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Guides the cursor on the entry grid, but only with FacilitarNavegacion on and a header
    ''' loaded. A negative FocusedRowHandle means the user is on the new item row.
    ''' </summary>
    Private Sub gvEntrada_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvEntrada.CellValueChanged
        Try
            If bsMontaje.Count > 0 Then

                If EnlaceDatos.Comun.FacilitarNavegacion Then
                    If gvEntrada.FocusedRowHandle < 0 Then
                        Select Case e.Column.Name
                            Case colTempCodigoEntrada.Name
                                ' On the new row, the focus target is one below the quantity
                                ' column's visible index. For example, index 3 gives
                                ' VisibleColumns(2), while an existing row gets VisibleColumns(3).
                                gvEntrada.FocusedColumn = gvEntrada.VisibleColumns(colCantidadEntrada.VisibleIndex - 1)
                            Case colCantidadEntrada.Name
                                Dim detailView As GridView
                                'Recorremos las filas de detalle, una determinada
                                detailView = CType(dgEntrada.FocusedView, GridView)
                                ' Entering a quantity on the new row commits it at once, so the
                                ' line is added without leaving the row.
                                detailView.CloseEditor()
                                detailView.UpdateCurrentRow()


                        End Select
                    Else

                        Select Case e.Column.Name
                            Case colTempCodigoEntrada.Name
                                gvEntrada.FocusedColumn = gvEntrada.VisibleColumns(colCantidadEntrada.VisibleIndex)
                            Case colCantidadEntrada.Name

                        End Select

                    End If
                End If

            End If


        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same cursor guidance as the entry grid, applied to the exit grid's code and quantity
    ''' columns.
    ''' </summary>
    Private Sub gvSalida_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvSalida.CellValueChanged
        Try
            If bsMontaje.Count > 0 Then

                If EnlaceDatos.Comun.FacilitarNavegacion Then

                    If gvSalida.FocusedRowHandle < 0 Then
                        Select Case e.Column.Name
                            Case colTempCodigoSalida.Name
                                gvSalida.FocusedColumn = gvSalida.VisibleColumns(colCantidadSalida.VisibleIndex - 1)
                            Case colCantidadSalida.Name
                                Dim detailView As GridView
                                'Recorremos las filas de detalle, una determinada
                                detailView = CType(dgSalida.FocusedView, GridView)
                                detailView.CloseEditor()
                                detailView.UpdateCurrentRow()
                        End Select

                    Else

                        Select Case e.Column.Name
                            Case colTempCodigoSalida.Name
                                gvSalida.FocusedColumn = gvSalida.VisibleColumns(colCantidadSalida.VisibleIndex)
                            Case colCantidadSalida.Name

                        End Select

                    End If
                End If

            End If


        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one exit line per article and quantity chosen in fEntradaPorTaxonomia, attached to the
    ''' current header. The False argument matches the exit flag used by bsSalida_AddingNew.
    ''' </summary>
    Private Sub btnTaxonomiaSalida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaxonomiaSalida.Click
        Try
            If bsMontaje.Count > 0 Then

                Dim registro As fEntradaPorTaxonomia.ArticuloTax
                Dim f As fEntradaPorTaxonomia
                Dim i As Integer

                f = New fEntradaPorTaxonomia
                Using f
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then

                    'Comenzamos a cargar los datos obtenidos de la selección por taxonomia
                    For i = 0 To f.Resultado.Count - 1
                        registro = f.Resultado(i)
                        ' Lines are created straight in MontajesDS1 rather than through bsSalida,
                        ' so bsSalida_AddingNew does not run here.
                        MontajesDS1.NuevaLinea(CType(bsMontaje.Current.row, EnlaceDatos.MontajesDS.MontajeRow).IDMontaje, registro.IDArticulo, registro.Cantidad, False)

                    Next

                End If
                End Using
            End If
        Catch ex As Exception
            ' Errors are shown only as their message text.
            MsgBox(ex.Message, , Me.Text)

        End Try
    End Sub


End Class
