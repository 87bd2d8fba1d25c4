Imports EnlaceDatos
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils

Public Class fDocumentosTraspaso
    ''' <summary>
    ''' The grid's code editor takes its MaxLength from the dataset column, so typed codes cannot
    ''' exceed it.
    ''' </summary>
    Private Sub fDocumentosTraspaso_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Cargamos las MaxLengths
            CargaMaxLengths()
            ' Controls start disabled until a document is loaded.
            ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' TerminaEdicion runs first so pending grid and binding edits are counted by TieneCambios.
    ''' Answering No closes the form without saving.
    ''' </summary>
    Private Sub fDocumentosTraspaso_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'Terminamos la edición en pantalla, y actualizamos los datos del dataset
            TerminaEdicion()
            'Comprobamos si existen cambios pendientes de grabar en la BD
            If DocumentosTraspasoDS1.TieneCambios() Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' Guardar returns False when validation errors remain, and the form stays
                        ' open so they can be corrected.
                        If Not Guardar() Then e.Cancel = True
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch exDBC As DBConcurrencyException
            'Los datos los han modificado desde fuera
            Dim strMsg As String = "Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & Chr(13) & Chr(10) & " ¿Desea volver a cargar los datos?"
            If MsgBox(strMsg, MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The loaded IDs are read before the dataset is cleared, so the same documents can
                ' be reloaded.
                Dim IDs As ArrayList = DocumentosTraspasoDS1.DameIDsCargados()
                LimpiarFormulario()
                Cargar(IDs)
                ' After a reload the form stays open. If the user declines the reload, closing
                ' proceeds.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

    Private Sub linkTraspaso_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkTraspaso.OpenLink
        Try
            Dim Mantenimiento As New DocumentosTraspasoDS
            Mantenimiento.CargarMantenimiento()
            'Abrimos una ventana de mantenimiento
            Dim ID As ArrayList = AbrirMantenimiento(Mantenimiento, Me.Text, False, True)
            ' If the maintenance window returns no IDs, nothing is loaded.
            Cargar(ID)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkAlmacenOrigen_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkAlmacenOrigen.OpenLink
        Try
            ' Warehouses can only be changed while the document is not served.
            If bsTraspasos.Count > 0 AndAlso Not CType(bsTraspasos.Current.Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Servido Then
                Dim DS As New AlmacenesDS
                DS.Cargar()
                Dim CodigosAlmacen As ArrayList = AbrirMantenimiento(DS, Me.Text, False, False)
                If CodigosAlmacen.Count > 0 Then
                    ' Only the first selected ID is used. ResetCurrentItem makes the bound
                    ' controls reread the row after the ID change.
                    CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).AlmacenOrigenID = CInt(CodigosAlmacen(0))
                    bsTraspasos.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    
    Private Sub linkAlmacenDestino_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkAlmacenDestino.OpenLink
        Try
            If bsTraspasos.Count > 0 AndAlso Not CType(bsTraspasos.Current.Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Servido Then
                Dim DS As New AlmacenesDS
                DS.Cargar()
                Dim IDs As ArrayList = AbrirMantenimiento(DS, Me.Text, False, False)
                If IDs.Count > 0 Then
                    ' Only the first selected ID is used, and bound controls are refreshed as for
                    ' the origin.
                    CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).AlmacenDestinoID = CInt(IDs(0))
                    bsTraspasos.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Wraps a single ID so both overloads share one load path.
    ''' </summary>
    Public Sub Cargar(ByVal IDTraspaso As Integer)
        Try
            'Cargamos el DS y vamos mostrando los datos en pantalla
            Dim IDs As New ArrayList
            IDs.Add(IDTraspaso)
            Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub Cargar(ByVal IDTraspasos As ArrayList)
        Try
            ' An empty list leaves the loaded documents untouched.
            If IDTraspasos.Count > 0 Then
                DocumentosTraspasoDS1.Cargar(IDTraspasos)
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch exDBC As DBConcurrencyException
            'Los datos los han modificado desde fuera
            Dim strMsg As String = "Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & Chr(13) & Chr(10) & " ¿Desea volver a cargar los datos?"
            If MsgBox(strMsg, MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim IDs As ArrayList = DocumentosTraspasoDS1.DameIDsCargados()
                LimpiarFormulario()
                Cargar(IDs)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            'Recargamos el DS y refrescamos los controles a partir de los originales en la BD
            If bsTraspasos.Count > 0 AndAlso MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                LimpiarFormulario()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            'Mostrar el analizador de informes para el traspaso
            If bsTraspasos.Count > 0 AndAlso Guardar() Then AbrirInformeDocumentoTraspaso(CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).IDTraspaso, Me.ParentForm)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False only when TerminaEdicion fails. Exceptions, including DBConcurrencyException,
    ''' go to the caller so it can offer a reload.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            'Guardamos los cambios en la base de datos
            If TerminaEdicion() Then
                DocumentosTraspasoDS1.Guardar()
                ActualizaCambiosPantalla()
                'Confirmamos al usuario que se han actualizado los datos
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
    ''' An empty document list counts as success. Otherwise the order matters: the error provider is
    ''' checked first, then the date editor, the header bindings and the open grid cell are
    ''' committed into the dataset. Without the grid commit, a value still being typed would not
    ''' reach the dataset.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsTraspasos.Count > 0 Then
                'Comprobamos si existe algún error en el formulario
                ValidaFormulario()
                If Not DxErrorProvider1.HasErrors Then
                    'Validamos los cambios del Control dtFechaAlta
                    dtFechaAlta.DoValidate()
                    'Terminamos la edición de los Bindings, lo que nos actualizará los datos en el DS
                    bsTraspasos.EndEdit()
                    'Terminamos la edición de la Grid de Lineas
                    Dim nGView As DevExpress.XtraGrid.Views.Grid.GridView = CType(dgLineas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                    nGView.CloseEditor()
                    nGView.UpdateCurrentRow()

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

    Private Sub ValidaAlmacenes()
        Try
            If bsTraspasos.Count > 0 Then
                ' When origin and destination hold the same value, both links are flagged.
                ' Otherwise both errors are cleared, so a corrected pair removes the earlier
                ' error.
                If CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Item(DocumentosTraspasoDS1.Traspasos.AlmacenOrigenIDColumn.ColumnName) = CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Item(DocumentosTraspasoDS1.Traspasos.AlmacenDestinoIDColumn.ColumnName) Then
                    DxErrorProvider1.SetError(linkAlmacenOrigen, "Los valores deben ser Distintos.")
                    DxErrorProvider1.SetError(linkAlmacenDestino, "Los valores deben ser Distintos.")
                    Exit Sub
                Else
                    DxErrorProvider1.SetError(linkAlmacenOrigen, String.Empty)
                    DxErrorProvider1.SetError(linkAlmacenDestino, String.Empty)
                    Exit Sub
                End If
            Else
                'Limpiamos el error
                DxErrorProvider1.SetError(linkAlmacenOrigen, String.Empty)
                DxErrorProvider1.SetError(linkAlmacenDestino, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Callers ignore the return value and read DxErrorProvider1.HasErrors afterwards.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaAlmacenes()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub LimpiaErrores()
        Try
            'Limpiamos el error
            DxErrorProvider1.SetError(linkAlmacenOrigen, String.Empty)
            DxErrorProvider1.SetError(linkAlmacenDestino, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        'Comprobamos el estado del formulario, si hay datos pendientes, daremos opción al usuario a grabarlos
        Try
            Select Case e.Button.ButtonType
                ' The navigator's own append is suppressed. A new document only exists once an
                ' origin warehouse is chosen, and it is created through
                ' DocumentosTraspasoDS1.Nuevo.
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    'Capturamos el evento de creación de nuevos traspasos
                    'Primero tenemos que terminar la edición en curso. Si todo va correctamente, entonces añadiremos el nuevo elemento.
                    If TerminaEdicion() Then
                        Dim DS As New EnlaceDatos.AlmacenesDS
                        DS.Cargar()
                        Dim Codigo As ArrayList = AbrirMantenimiento(DS, "Seleccione el Almacén de Origen", False, False)
                        ' An empty selection means the user cancelled, and no document is created.
                        If Codigo.Count > 0 Then
                            DocumentosTraspasoDS1.Nuevo(CInt(Codigo(0)))
                            bsTraspasos.MoveLast()
                        End If
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    ' Served documents are never removed from here.
                    If Not CType(bsTraspasos.Current.Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Servido Then
                        'Capturamos el evento de borrado; si el elemento tiene dependencias, mostraremos un mensaje con un error;
                        'en este caso, en el evento de borrados de la clase de mantenimiento ya se controlan las dependencias
                        'entre tablas
                        bsTraspasos.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True
                ' If the current edit cannot be finished, setting Handled stops the move and keeps
                ' the user on the record with errors. PrevPage and NextPage are listed even though
                ' the designer hides those buttons.
                Case DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.NextPage, DevExpress.XtraEditors.NavigatorButtonType.Last
                    'Capturamos los eventos que supongan un cambio en el registro actual del DataSource .
                    'Primero tenemos que terminar la edición en curso. Si todo va correctamente, dejamos que el control de
                    'navegación realice la acción asociada al botón
                    If TerminaEdicion() = False Then e.Handled = True
            End Select
            'Actualizamos el estado del formulario
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub CargaMaxLengths()
        Try
            'Uso de MaxLengths
            Me.btnTempCodigo.MaxLength = DocumentosTraspasoDS1.Traspasos_Lineas.TempCodigoColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub LimpiarFormulario()
        Try
            'Limpiamos el dataset con los cambios actuales
            DocumentosTraspasoDS1.Clear()
            'Limpiamos los errores
            LimpiaErrores()
            'Actualizamos el estado del formulario
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub bsTraspasos_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsTraspasos.CurrentChanged
        Try
            'Actualizamos el estado
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The new line is created for the current header's IDTraspaso. With no header loaded,
    ''' NewObject is left unset.
    ''' </summary>
    Private Sub bsTraspasosLineas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsTraspasosLineas.AddingNew
        Try
            If bsTraspasos.Count > 0 Then
                e.NewObject = DocumentosTraspasoDS1.NuevaLinea(CType(bsTraspasosLineas.List, DataView), CType(bsTraspasos.Current.Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).IDTraspaso)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnTempCodigo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnTempCodigo.ButtonClick
        Try
            'Comprobamos que existe al menos linea y accedemos al control conrrespondiente de la grid
            If bsTraspasos.Count > 0 Then
                Dim DS As New EnlaceDatos.ArticulosDS
                DS.CargarMantenimiento(False)
                Dim IDs As ArrayList = AbrirMantenimiento(DS, Me.Text, False, False)
                If IDs.Count > 0 Then
                    'En primer lugar, comprobamos si se esta seleccionando el elemento de una nueva fila,
                    'en cuyo caso, tendremos que añadir una nueva fila y añadir a partir de ella los valores seleccionados
                    If gvLineas.IsNewItemRow(gvLineas.FocusedRowHandle) Then Comun.AñadeNuevo(bsTraspasosLineas)

                    'Asignamos el Nuevo Codigo seleccionado al Row actual (esto disparara el cambio de valores asociados a esta columna)
                    bsTraspasosLineas.Current.Row.item(DocumentosTraspasoDS1.Traspasos_Lineas.ArticuloIDColumn.ColumnName) = IDs(0)

                    ' Redraws the editor so the cell shows the values that follow from the new
                    ' ArticuloID.
                    gvLineas.RefreshEditor(True)
                    'Tenemos que pasar a la primera columna despues de la columna de cantidad
                    gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Invalid lines raise no message box from the grid.
    ''' </summary>
    Private Sub gvLineas_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvLineas.InvalidRowException
        Try
            'Desactivamos el mensaje de excepcion
            e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' A negative FocusedRowHandle is the grid's new-item row. On a new row, entering a quantity
    ''' commits the row before moving on. On an existing row it only moves to the next row.
    ''' </summary>
    Private Sub gvLineas_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged
        Try
            If bsTraspasos.Count > 0 Then
                'Verificamos si estamos en una fila que esta siendo editada o creada
                If gvLineas.FocusedRowHandle < 0 Then
                    'Estamos en una nueva fila
                    Select Case e.Column.Name
                        Case colTempCodigo.Name
                            'Pasamos a la sigueinte columna
                            gvLineas.FocusedColumn = colTempDescripcion
                        Case colCantidad.Name
                            'Para validar los datos que estamos modificando en grid-db, necesitamos validar el formulario antes de pasar a la siguiente columna
                            'Salimos del modo de edición de la celda
                            Dim nGView As DevExpress.XtraGrid.Views.Grid.GridView = CType(dgLineas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                            nGView.CloseEditor()
                            nGView.UpdateCurrentRow()
                            gvLineas.MoveNext()
                            gvLineas.FocusedColumn = colArticuloID
                    End Select
                Else
                    'Estamos en una fila existente
                    Select Case e.Column.Name
                        Case colTempCodigo.Name
                            'Pasamos a la sigueinte columna
                            gvLineas.FocusedColumn = colCantidad
                        Case colCantidad.Name
                            'Para validar los datos que estamos modificando en grid-db, necesitamos validar el formulario antes de pasar a la siguiente columna
                            gvLineas.MoveNext()
                            gvLineas.FocusedColumn = colTempCodigo
                    End Select
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Served documents disable the data-entry controls and show lblServido. If the header field is
    ''' DBNull, the title is left as it was.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsTraspasos.Count > 0 Then
                'Escribimos el título del formulario
                If Not IsDBNull(CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Item(DocumentosTraspasoDS1.CampoCabecera)) Then Me.Text = Formularios.Titulo(Me, CStr(CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Item(DocumentosTraspasoDS1.CampoCabecera)))
                'Activamos los controles
                If Not CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Servido Then
                    ActivarDesactivarControles(Me, True)
                    lblServido.Visible = False
                Else
                    ActivarDesactivarControles(Me, False)
                    lblServido.Visible = True
                End If
            Else
                'Actualizamos el título del formulario
                Me.Text = Formularios.Titulo(Me, Nothing)
                'Desactivamos los controles del formulario
                ActivarDesactivarControles(Me, False)
                lblServido.Visible = False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only cells of the two stock columns on rows with an ArticuloID get a tooltip. Stock is
    ''' queried again each time the event fires for such a cell.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        Try
            'Obtenemos el control sobre el que se ha posicionado el mouse
            If Not TypeOf e.SelectedControl Is DevExpress.XtraGrid.GridControl Then Exit Sub
            Dim grid As DevExpress.XtraGrid.GridControl = e.SelectedControl
            'mostramos el tooltip de las columnas de stock
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(grid.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
            If view IsNot Nothing Then

                Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
                Select Case info.HitTest
                    Case DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell
                        If Not IsNothing(gvLineas.GetDataRow(info.RowHandle)) Then
                            If (info.Column.Name = colTempStockOrigen.Name Or _
                                info.Column.Name = colTempStockDestino.Name) AndAlso bsTraspasos.Count > 0 Then
                                If Not IsDBNull(gvLineas.GetDataRow(info.RowHandle).Item(DocumentosTraspasoDS1.Traspasos_Lineas.ArticuloIDColumn.ColumnName)) Then
                                    Dim IDArticulo As Integer = gvLineas.GetDataRow(info.RowHandle).Item(DocumentosTraspasoDS1.Traspasos_Lineas.ArticuloIDColumn.ColumnName)
                                    Dim DS As New EstadoAlmacenDS
                                    ' The origin column reads the origin warehouse and any other
                                    ' stock column reads the destination.
                                    If info.Column.Name = colTempStockOrigen.Name Then
                                        DS.IDAlmacen = CType(CType(bsTraspasos.Current, DataRowView).Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).AlmacenOrigenID
                                    Else
                                        DS.IDAlmacen = CType(CType(bsTraspasos.Current, DataRowView).Row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).AlmacenDestinoID
                                    End If
                                    ' The object key is the hit type plus the row handle, e.g.
                                    ' "RowCell3" for row handle 3.
                                    e.Info = New DevExpress.Utils.ToolTipControlInfo(info.HitTest.ToString & info.RowHandle.ToString, "", "")
                                    e.Info.SuperTip = DameToolTipStock(DS.DameInfoStock(IDArticulo))
                                    e.Info.ImmediateToolTip = True
                                    e.Info.ToolTipType = ToolTipType.SuperTip
                                End If
                            End If
                        End If
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbServirDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbServirDocumento.Click
        'Servimos el documento de traspaso
        Try
            ' Guardar runs before serving and short-circuits the serve when validation fails.
            ' Guardar also shows its own confirmation message before the serve continues.
            If bsTraspasos.Count > 0 AndAlso Not CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Servido AndAlso Guardar() Then
                'Comprobamos que todas las líneas han podido ser servidas
                If Not DocumentosTraspasoDS1.CompruebaDocumentoCompleto(CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).IDTraspaso) Then
                    'El documento no está completo. ¿Continuamos?
                    If MsgBox("El Documento no se servirá al completo. ¿Desea continuar igualmente?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Cancel Then Exit Sub
                End If
                Dim IDDocumento = DocumentosTraspasoDS1.ServirDocumento(CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).IDTraspaso)
                ' -1 means the document was not served. In that case Servido is not set and
                ' nothing is saved, so the document stays editable.
                If IDDocumento <> -1 Then
                    ' Servido is set only after ServirDocumento succeeds. EndEdit pushes the flag
                    ' into the dataset before Guardar writes it.
                    CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Servido = True
                    bsTraspasos.EndEdit()
                    DocumentosTraspasoDS1.Guardar()
                    'Recargamos el formulario con la información de la base de datos
                    Dim Posicion As Integer = bsTraspasos.Position
                    DocumentosTraspasoDS1.Cargar(DocumentosTraspasoDS1.DameIDsCargados())
                    bsTraspasos.Position = Posicion
                    MsgBox("Documento Traspasado Correctamente", MsgBoxStyle.OkOnly, Me.Text)
                Else
                    'El usuario ha cancelado el proceso de seleccionar el material origen/destino, por lo que el documento no se ha servido.
                    MsgBox("Entrada/Salida del Almacen cancelada por el usuario." & Chr(13) & Chr(10) & "El Traspaso no se ha realizado.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' movimientos is ByRef and is only assigned when the selection dialog returns OK. If the
    ''' dialog is cancelled or fails, the value the caller passed in stays untouched.
    ''' </summary>
    Private Sub DocumentosTraspasoDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento, ByVal IDAlmacen As Integer) Handles DocumentosTraspasoDS1.onMovimientoMaterial
        Try
            Using fSelecMaterial As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, IDAlmacen)
                If fSelecMaterial.ShowDialog = Windows.Forms.DialogResult.OK Then movimientos = fSelecMaterial.MaterialSeleccionado
            End Using
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnServirCompleto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServirCompleto.Click
        Try
            ' Only unserved documents can be filled in. The change is not saved here.
            If bsTraspasos.Count > 0 AndAlso Not CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).Servido Then
                DocumentosTraspasoDS1.ServirCompleto(CType(bsTraspasos.Current.row, EnlaceDatos.DocumentosTraspasoDS.TraspasosRow).IDTraspaso)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' IDArticulo is ByRef and is only assigned on OK. If the dialog is cancelled, the caller keeps
    ''' the value it passed in.
    ''' </summary>
    Private Sub DocumentosTraspasoDS1_onSeleccionarArticuloVariosCodigosBarras(ByVal CodigoBarras As String, ByRef IDArticulo As Integer) Handles DocumentosTraspasoDS1.onSeleccionarArticuloVariosCodigosBarras
        Try
            Using FSeleccionArticuloVariosCodBarras As New fSelecArticulosCodBarras(CodigoBarras)
                If FSeleccionArticuloVariosCodBarras.ShowDialog = Windows.Forms.DialogResult.OK Then IDArticulo = FSeleccionArticuloVariosCodBarras.IDArticulo
            End Using
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
