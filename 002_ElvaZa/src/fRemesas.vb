' Edits bank remittances ("remesas"): it loads them into RemesasDS1, binds the current one through
' bsRemesas, and shows two filtered lists of effects. One list holds the effects already in the
' current remittance. The other holds the unassigned effects that match its type, form and
' optional due-date range. The user moves effects between the lists, saves, marks a remittance as
' sent, generates the bank file or prints it. ActualizaCambiosPantalla is the shared refresh that
' every change of current row ends in. TerminaEdicion must run before saving or navigating so that
' pending editor values reach the dataset. The many RemesasDS1 event handlers turn data-set
' conditions into user messages.
Imports EnlaceDatos
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class fRemesas

#Region "Atributos"
    ''' <summary>
    ''' Stays True from construction until fRemesas_Load finishes, and the combo and date
    ''' TextChanged/Validated handlers do nothing while it is True. This keeps values set during
    ''' binding and combo loading from triggering validation or refiltering. If Load throws before
    ''' clearing it, those handlers stay inert for the life of the form.
    ''' </summary>
    Private _Cargando As Boolean = True
#End Region

#Region "Eventos Menu Fichero"

    ''' <summary>
    ''' Loads a fresh RemesasDS only to feed the maintenance list, then passes whatever IDs it
    ''' returns to Cargar. If the user picks nothing, the list is empty and Cargar leaves the form
    ''' untouched.
    ''' </summary>
    Private Sub linkIDRemesa_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkIDRemesa.OpenLink
        Try
            'Carga el Mantenimiento
            Dim miRemesasDS As New EnlaceDatos.RemesasDS
            miRemesasDS.CargarMantenimiento()
            Dim RemesasAbrir As ArrayList = AbrirMantenimiento(miRemesasDS, Me.Text, False, True)
            Cargar(RemesasAbrir)

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Guardar shows its own success message, so only failures are handled here. On a concurrency
    ''' conflict the user may discard local edits and reload the same remittances.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()

        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'El usuario quiere volver a leer los datos
                Dim ListaIDs As ArrayList = remesasDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(ListaIDs)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' TerminaEdicion runs first so that values still sitting in an editor or grid cell are pushed
    ''' into the dataset before TieneCambios is checked. Its return value is not used here, so the
    ''' unsaved-changes question is still asked when validation fails. Yes saves and keeps the form
    ''' open if Guardar returns False. Cancel keeps it open. No closes and discards the changes.
    ''' </summary>
    Private Sub fRemesas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'Primero termina la edición
            TerminaEdicion()

            If remesasDS1.TieneCambios Then
                'Pide Confirmacion
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        If Guardar() = False Then
                            'Si el guardar da error, cancelamos
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                    Case MsgBoxResult.No
                        'Salimos sin preguntar
                End Select

            Else
                'No Influye si se graban o no los cambios
            End If

        Catch ex As DBConcurrencyException
            ' When a save during closing hits a concurrency conflict, choosing reload refreshes
            ' the data and keeps the form open. Choosing Cancel lets the close go ahead without
            ' saving.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'El usuario quiere volver a leer los datos
                Dim ListaIDs As ArrayList = remesasDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(ListaIDs)
                e.Cancel = True
            End If

        Catch ex As Exception
            ' Any other error also keeps the form open, so a failed save never silently loses the
            ' data.
            MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

#End Region

#Region "Cargar"
    ''' <summary>
    ''' Procedimiento que refresca los datos de la pantalla de detalle
    ''' </summary>
    ''' <remarks>Esta función es la que debe utilizar en su mantenimiento.</remarks>
    Public Sub Cargar(ByVal IDRemesa As Integer)
        ' Wraps the single ID in a one-element list so that both overloads share one loading path.
        Try
            Dim listaIDs As New ArrayList
            listaIDs.Add(IDRemesa)

            Cargar(listaIDs)

        Catch ex As Exception
            'Controlar la Excepcion
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' An empty list is a no-op. Nothing is cleared first, so callers that want only fresh data
    ''' call LimpiarFormulario before this, as the concurrency handlers do. Errors are rethrown for
    ''' the calling event handler to show.
    ''' </summary>
    Public Sub Cargar(ByVal IDRemesas As ArrayList)
        Try
            If IDRemesas.Count > 0 Then

                'Cargamos la Remesa
                Me.RemesasDS1.Cargar(IDRemesas)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Guardar"
    ''' <summary>
    ''' Returns False only when TerminaEdicion refuses because of validation errors, and in that
    ''' case nothing is written. Returns True after the dataset save, the screen refresh and the
    ''' confirmation message. Every exception, including DBConcurrencyException, propagates, so each
    ''' caller decides whether to offer a reload. Generating the file and printing both go ahead
    ''' only when this returns True.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If TerminaEdicion() Then
                'Si termina la edicion, entonces procedemos a grabar
                remesasDS1.Guardar()

                'Actualizamos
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
    ''' With no current remittance there is nothing to commit, so it returns True. Otherwise it runs
    ''' the validations and reads the result from DxErrorProvider1.HasErrors. The order matters: the
    ''' dates are validated first, then the header row is committed with EndEdit, and last the
    ''' effects grid's open editor and current row are committed.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsRemesas.Count > 0 Then
                ValidaFormulario()
                If DxErrorProvider1.HasErrors Then
                    Return False
                Else

                    'Forzar validar la fecha
                    dtFechaCreacion.DoValidate()
                    dtFechaValor.DoValidate()

                    bsRemesas.EndEdit()

                    'Para el BindingSource y Graba los datos de la Línea de Efectos
                    Dim gv As GridView = dgEfectos.FocusedView
                    gv.CloseEditor()
                    gv.UpdateCurrentRow()
                    Return True
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Validaciones"

    ''' <summary>
    ''' Reads BancoID as a raw item through its column name so that a missing bank is detected as
    ''' DBNull. When there is no current row the marker is cleared, so an empty form never keeps a
    ''' stale error.
    ''' </summary>
    Private Sub ValidaBanco()
        Try
            If bsRemesas.Count > 0 Then
                If IsDBNull(CType(bsRemesas.Current.row, RemesasDS.RemesasRow).Item(RemesasDS1.Remesas.BancoIDColumn.ColumnName)) Then
                    DxErrorProvider1.SetError(linkBanco, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(linkBanco, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(linkBanco, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The bank is the only field checked. Callers read the outcome from DxErrorProvider1 rather
    ''' than from this function's result.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaBanco()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Clears the same error markers the validations set, so any new validation needs its marker
    ''' cleared here as well.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            DxErrorProvider1.SetError(linkBanco, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Navegación"

    ''' <summary>
    ''' Handled = True on Append and Remove suppresses the navigator's default behaviour, so only
    ''' the RemesasDS1 methods add or delete rows. Append creates a row only if the current edits
    ''' commit, then moves to the last row of the binding source. For the movement buttons, a failed
    ''' TerminaEdicion sets Handled so the user stays on the row that has errors. The screen is
    ''' refreshed after every button, including the types not listed here.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If TerminaEdicion() Then
                        RemesasDS1.Nuevo()
                        bsRemesas.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If bsRemesas.Count > 0 Then
                        ' A remittance already marked as sent cannot be deleted; the user gets a
                        ' message instead.
                        If Not CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).Enviada Then
                            RemesasDS1.EliminaRemesa(CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
                        Else
                            MsgBox("No es posible Modificar o Eliminar una remesa ya enviada al Banco.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.First, _
                     DevExpress.XtraEditors.NavigatorButtonType.PrevPage, _
                     DevExpress.XtraEditors.NavigatorButtonType.Prev, _
                     DevExpress.XtraEditors.NavigatorButtonType.Next, _
                     DevExpress.XtraEditors.NavigatorButtonType.NextPage, _
                     DevExpress.XtraEditors.NavigatorButtonType.Last
                    If Not TerminaEdicion() Then
                        e.Handled = True
                    End If
            End Select
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Cancelar"

    ''' <summary>
    ''' Limpia los datos del DS de Remesas
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LimpiarFormulario()
        ' After Clear the binding source is empty, so ActualizaCambiosPantalla takes its empty
        ' branch: it resets the title, disables the controls and sets both effect filters to
        ' "1=0". The error markers are cleared so that none stay on an empty form.
        Try
            'Limpiamos los datos del Objeto                
            remesasDS1.Clear()

            'Refrescamos la pantalla
            LimpiaErrores()
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when something is shown; with no rows the click does nothing.
    ''' Confirming discards unsaved changes without saving them.
    ''' </summary>
    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If bsRemesas.Count > 0 AndAlso MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                LimpiarFormulario()
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Eventos de Control de Pantalla"

    ''' <summary>
    ''' Keeps the title, the lock state and both effect filters in step with the current remittance
    ''' whenever the binding source changes its current item.
    ''' </summary>
    Private Sub bsRemesas_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsRemesas.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Pulsación en los Links de los Maestros (Validar)"

    ''' <summary>
    ''' Does nothing when no remittance is current. Only the first ID returned from the bank
    ''' maintenance list is used, even if several come back, and an empty result leaves BancoID
    ''' unchanged. ResetCurrentItem makes the bound controls reread the row, so the link and its
    ''' validation reflect the new bank.
    ''' </summary>
    Private Sub linkBanco_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkBanco.OpenLink
        Try
            If bsRemesas.Count > 0 Then
                'Carga el Mantenimiento
                Dim miBancosDS As New EnlaceDatos.BancosDS
                miBancosDS.CargarMantenimiento()
                Dim CosasAbrir As ArrayList = AbrirMantenimiento(miBancosDS, Me.Text, False, False)
                If CosasAbrir.Count > 0 Then
                    CType(bsRemesas.Current.row, RemesasDS.RemesasRow).BancoID = CInt(CosasAbrir.Item(0))
                    'Si la modificamos, y esta abierta recargamos,
                    bsRemesas.ResetCurrentItem() 'Lanza las validaciones
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Actualizar los datos de Pantalla"

    ''' <summary>
    ''' This is the central refresh, called after loading, saving, clearing, navigating and marking
    ''' as sent. The title comes from the field named by CampoCabecera; when that field is DBNull
    ''' the title is left as it was. The assigned-effects filter is built from the current ID, so
    ''' IDRemesa 42 gives "RemesaID=42".
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsRemesas.Count > 0 Then

                'Establecer el texto del formulario
                If Not IsDBNull(CType(bsRemesas.Current.row, RemesasDS.RemesasRow).Item(remesasDS1.CampoCabecera)) Then _
                    Me.Text = Titulo(Me, CStr(CType(bsRemesas.Current.row, RemesasDS.RemesasRow).Item(remesasDS1.CampoCabecera)))

                ' A sent remittance disables the controls of the whole form, so it cannot be
                ' edited; an unsent one enables them again.
                If CType(bsRemesas.Current.row, RemesasDS.RemesasRow).Enviada Then
                    'No puede modificar la Remesa
                    ActivarDesactivarControles(Me, False)
                Else
                    'Puede Modificar la Remesa
                    ActivarDesactivarControles(Me, True)
                End If

                'Filtra los efectos remesados
                Me.bsEfectosRemesados.Filter = "RemesaID=" & CType(bsRemesas.Current.row, RemesasDS.RemesasRow).IDRemesa

            Else
                'Establecer el texto del formulario
                Me.Text = Titulo(Me, Nothing)

                ' "1=0" is never true, so the effects grid stays bound but shows no rows when
                ' there is no remittance.
                ActivarDesactivarControles(Me, False)

                'No hay filas actuales
                Me.bsEfectosRemesados.Filter = "1=0"
            End If


            ' Runs in both branches so that the unassigned list always matches the current
            ' remittance, or is emptied when there is none.
            FiltraEfectosSinRemesar()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Filtra los efectos por su TipoEfectoID y su Forma y luego por las fechas
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FiltraEfectosSinRemesar()
        ' Builds a RowFilter that keeps only unassigned effects whose type and form equal the
        ' remittance's, optionally bounded by due date on both ends, inclusive. For example,
        ' TipoEfectoID 2, FormaEfectoID 3 and only Desde set give "RemesaID IS NULL AND
        ' TipoEfectoID=2 AND FormaEfectoID=3 AND FechaVencimiento >= '…'". Unlike the other
        ' helpers, it shows its own errors instead of rethrowing, so a bad filter does not abort
        ' the caller's refresh.
        Dim sbFiltro As System.Text.StringBuilder
        Try
            sbFiltro = New System.Text.StringBuilder

            ' Recorre los Efectos sin remesar y los filtra
            If bsRemesas.Count > 0 Then

                Dim miRemesas As RemesasDS.RemesasRow = CType(bsRemesas.Current.Row, RemesasDS.RemesasRow)

                sbFiltro.Append("RemesaID IS NULL AND TipoEfectoID=" & miRemesas.TipoEfectoID _
                                & " AND FormaEfectoID=" & miRemesas.FormaEfectoID)


                ' A bound is added only when the editor has a value and its text parses as a date.
                ' A cleared or half-typed date therefore drops that bound instead of producing an
                ' invalid filter.
                If Not IsNothing(dtDesde.EditValue) Then
                    If IsDate(dtDesde.Text) Then
                        sbFiltro.Append( _
                            " AND FechaVencimiento >= '" & dtDesde.EditValue & "'")
                    End If
                End If

                If Not IsNothing(dtHasta.EditValue) Then
                    If IsDate(dtHasta.Text) Then
                        sbFiltro.Append( _
                            " AND FechaVencimiento <= '" & dtHasta.EditValue & "'")
                    End If
                End If
                miRemesas = Nothing

                'Filtra el BS
                Me.bsEfectosSinRemesar.Filter = sbFiltro.ToString
            Else
                ' With no current remittance there is nothing to assign to, so no candidate
                ' effects are shown.
                Me.bsEfectosSinRemesar.Filter = "1=0"
            End If


        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Mover Filas entre Efectos a Remesar y Remesados"

    ''' <summary>
    ''' Moves the effects selected in the candidate grid into the current remittance. Nothing
    ''' happens when no remittance is current or no rows are selected. The data set makes the
    ''' changes, and they reach the database only through Guardar.
    ''' </summary>
    Private Sub btnSubir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubir.Click
        Try
            If bsRemesas.Count > 0 Then
                If gvSeleccionEfectos.SelectedRowsCount > 0 Then
                    Dim miListaIDEfectos As New ArrayList
                    Dim i As Integer
                    'Haciendo un recorrido por cada una de las filas seleccionadas, pasaremos el EfectoID de cada fila al DS de cargue 
                    For i = 0 To gvSeleccionEfectos.GetSelectedRows.Length - 1
                        ' GetSelectedRows returns grid row handles; GetDataRow maps each handle to
                        ' its EfectosRow so the IDEfecto can be read.
                        miListaIDEfectos.Add(CType(gvSeleccionEfectos.GetDataRow(gvSeleccionEfectos.GetSelectedRows()(i)), EfectosDS.EfectosRow).IDEfecto)
                    Next
                    For i = 0 To miListaIDEfectos.Count - 1
                        ' Every effect is assigned to the same IDRemesa, taken from the remittance
                        ' that was current when the button was pressed.
                        remesasDS1.RemesarEfecto(CInt(miListaIDEfectos(i)), CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The counterpart of btnSubir_Click: it takes the effects selected in the assigned grid out of
    ''' the current remittance by calling DesremesarEfecto with the same IDRemesa.
    ''' </summary>
    Private Sub btnBajar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBajar.Click
        Try
            If bsRemesas.Count > 0 Then
                If gvEfectos.SelectedRowsCount > 0 Then
                    Dim miListaIDEfectos As New ArrayList
                    ' All IDs are read out before any DesremesarEfecto call, as in btnSubir_Click. A
                    ' row leaving the filtered view moves the focus, and with it the selection, to
                    ' rows that were not chosen.
                    For i As Integer = 0 To gvEfectos.GetSelectedRows.Length - 1
                        miListaIDEfectos.Add(CType(gvEfectos.GetDataRow(gvEfectos.GetSelectedRows()(i)), EfectosDS.EfectosRow).IDEfecto)
                    Next
                    For i As Integer = 0 To miListaIDEfectos.Count - 1
                        remesasDS1.DesremesarEfecto(CInt(miListaIDEfectos(i)), CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Control de Carga (pasado por Alto desde la carga a la hora de Mostrar Efectos)"

    ''' <summary>
    ''' Validating on every text change commits the combo's new value at once, so Validated runs and
    ''' the candidate list refilters while the user is still in the combo.
    ''' </summary>
    Private Sub cboFormaEfecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFormaEfecto.TextChanged
        Try
            If Not _Cargando Then
                cboFormaEfecto.DoValidate()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the bound controls so the new form is validated, then refilters the candidates
    ''' because FormaEfectoID is part of that filter.
    ''' </summary>
    Private Sub cboFormaEfecto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFormaEfecto.Validated
        Try
            If Not _Cargando Then
                bsRemesas.ResetCurrentItem() 'Lanza las validaciones
                FiltraEfectosSinRemesar()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same immediate commit as the form combo, applied to the effect type.
    ''' </summary>
    Private Sub cboTipoEfecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoEfecto.TextChanged
        Try
            If Not _Cargando Then
                cboTipoEfecto.DoValidate()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the bound controls and refilters, because TipoEfectoID is also part of the
    ''' candidate filter.
    ''' </summary>
    Private Sub cboTipoEfecto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoEfecto.Validated
        Try
            If Not _Cargando Then
                bsRemesas.ResetCurrentItem() 'Lanza las validaciones
                FiltraEfectosSinRemesar()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Filtros de Fechas de los Efectos sin Remesar"

    ''' <summary>
    ''' Refilters on every keystroke. Partial dates are ignored by the IsDate check inside
    ''' FiltraEfectosSinRemesar, so typing does not break the filter.
    ''' </summary>
    Private Sub dtDesde_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtDesde.TextChanged
        Try
            If Not _Cargando Then
                FiltraEfectosSinRemesar()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the Desde box, for the upper due-date bound.
    ''' </summary>
    Private Sub dtHasta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtHasta.TextChanged
        Try
            If Not _Cargando Then
                FiltraEfectosSinRemesar()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Load (Cargar los combos)"

    ''' <summary>
    ''' The order matters. The type and form combos are loaded first. EfectosDS1 is then handed to
    ''' RemesasDS1 so that the remittance data set and the form share one effects instance. The
    ''' controls stay disabled until a remittance is loaded. _Cargando is cleared last, so the combo
    ''' and date handlers wake only after setup has succeeded.
    ''' </summary>
    Private Sub fRemesas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Carga los combos que siempre estarán disponibles
            Me.TiposEfectosDS1.Cargar()
            Me.FormasEfectosDS1.Cargar()
            Me.RemesasDS1.EfectosDS = Me.EfectosDS1

            'Desactiva los controles hasta que haya datos
            ActivarDesactivarControles(Me, False)

            _Cargando = False
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Cambio en la Forma de Pago y Tipo de Efecto de la Remesa"
    ''' <summary>
    ''' Shown when RemesasDS1 raises this event; the message tells the user the form change was
    ''' refused because the remittance holds effects of another form.
    ''' </summary>
    Private Sub RemesasDS1_onErrorCambioFormaEfecto() Handles RemesasDS1.onErrorCambioFormaEfecto
        Try
            MsgBox("La Remesa tiene Efectos asociados de una Forma distinta. No es posible realizar el cambio.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The same kind of refusal as the previous handler, for a change of effect type.
    ''' </summary>
    Private Sub RemesasDS1_onErrorCambioTipoEfecto() Handles RemesasDS1.onErrorCambioTipoEfecto
        Try
            MsgBox("La Remesa tiene Efectos asociados de un Tipo distinto. No es posible realizar el cambio.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Doble Click para Remesar y Desremesar"
    Private Sub gvSeleccionEfectos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvSeleccionEfectos.DoubleClick
        Try
            If bsRemesas.Count > 0 AndAlso gvEfectos.FocusedRowHandle >= 0 AndAlso Not IsNothing(gvEfectos.GetFocusedRow.Row) Then
                remesasDS1.RemesarEfecto(CType(gvEfectos.GetFocusedRow.Row, EfectosDS.EfectosRow).IDEfecto, CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvEfectos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvEfectos.DoubleClick
        Try
            If bsRemesas.Count > 0 AndAlso gvSeleccionEfectos.FocusedRowHandle >= 0 AndAlso Not IsNothing(gvSeleccionEfectos.GetFocusedRow.Row) Then
                remesasDS1.DesremesarEfecto(CType(gvSeleccionEfectos.GetFocusedRow.Row, EfectosDS.EfectosRow).IDEfecto, CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Presentación de los Efectos Impagados"

    ''' <summary>
    ''' Fills the background of every cell in a row whose effect is marked Impagado, so unpaid
    ''' effects stand out among the candidates. The row is first checked for Nothing because some
    ''' row handles have no data row behind them.
    ''' </summary>
    Private Sub gvSeleccionEfectos_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvSeleccionEfectos.CustomDrawCell
        Try
            If bsEfectosSinRemesar.Count > 0 AndAlso _
                Not IsNothing(CType(gvSeleccionEfectos.GetDataRow(e.RowHandle), DataRow)) AndAlso _
                    CType(gvSeleccionEfectos.GetDataRow(e.RowHandle), DataRow).Item(EfectosDS1.Efectos.ImpagadoColumn.ColumnName) = True Then
                'Pintamos el Fondo
                e.Graphics.FillRectangle(BrushAlmacenEliminado, e.Bounds)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Marcar la Remesa como Enviada"

    ''' <summary>
    ''' MarcarEnviada asks for confirmation through onConfirmacionActualizar. Afterwards the bound
    ''' controls are refreshed and the screen is updated, so the lock for sent remittances applies
    ''' at once.
    ''' </summary>
    Private Sub tsbActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActualizar.Click
        Try
            If bsRemesas.Count > 0 Then
                remesasDS1.MarcarEnviada(CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
                'Actualizamos el BindingSource 
                Me.bsRemesas.ResetCurrentItem()
                ActualizaCambiosPantalla()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The answer goes back to RemesasDS1 through the ByRef argument: OK sets True and anything
    ''' else sets False. If the dialog throws, Confirmado keeps the value the caller passed in.
    ''' </summary>
    Private Sub RemesasDS1_onConfirmacionActualizar(ByRef Confirmado As Boolean) Handles RemesasDS1.onConfirmacionActualizar
        Try
            If MsgBox("Una vez marcada como 'Enviada', la remesa no podrá ser modificada. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Confirmado = True
            Else
                Confirmado = False
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shown when the current remittance is already marked as sent.
    ''' </summary>
    Private Sub RemesasDS1_onErrorActualizarYaActualizada() Handles RemesasDS1.onErrorActualizarYaActualizada
        Try
            MsgBox("La Remesa seleccionada ya esta marcada como 'Enviada'.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same message as the navigator's Remove guard, so a sent remittance gets identical
    ''' feedback from either path.
    ''' </summary>
    Private Sub RemesasDS1_onErrorModificadaEnviada() Handles RemesasDS1.onErrorModificadaEnviada
        Try
            MsgBox("No es posible Modificar o Eliminar una remesa ya enviada al Banco.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Generar el Archivo ó Binario Excel"

    ''' <summary>
    ''' The current remittance is saved first; a validation failure or an empty form stops
    ''' everything. Two dialogs follow: the first chooses whether the SEPA variant is produced, and
    ''' the second, given the remittance's TipoEfectoID, returns a Norma. Closing either dialog with
    ''' anything but OK exits without creating a file. The success message appears only when the
    ''' chosen creation method returns True; a False result shows no message here.
    ''' </summary>
    Private Sub tsbGenerarArchivo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGenerarArchivo.Click
        Try
            If bsRemesas.Count > 0 AndAlso Guardar() Then

                ' The row is captured before the dialogs open, so both creation calls use the
                ' remittance that was current when the button was pressed.
                Dim dr As RemesasDS.RemesasRow = CType(bsRemesas.Current.Row, RemesasDS.RemesasRow)
                'Abrir el Form Fecha y Local
                Dim fSEPA As New fSeleccionSEPA
                Dim BoolNormaSEPA As Boolean = False

                Select Case fSEPA.ShowDialog
                    Case DialogResult.OK
                        BoolNormaSEPA = fSEPA.NormaSEPA
                    Case Else
                        Exit Sub
                End Select

                Dim fRem As New fCreacionArchivoRemesa(dr.TipoEfectoID)
                Dim normaRem As RemesasDS.Norma

                Select Case fRem.ShowDialog()
                    Case DialogResult.OK
                        normaRem = fRem.Resultado
                    Case Else
                        Exit Sub
                End Select

                ' The flag chosen in the first dialog decides whether CrearBinarioSEPA or
                ' CrearArchivoRemesa builds the output. Both receive the same ID, Norma and name
                ' from DameNombreRemesa.
                If BoolNormaSEPA Then
                    'Crear el ArchivoSEPA
                    If remesasDS1.CrearBinarioSEPA(dr.IDRemesa, fRem.Resultado(), DameNombreRemesa(dr.IDRemesa, fRem.Resultado)) Then
                        MsgBox("Remesa creada correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                    End If

                Else
                    If remesasDS1.CrearArchivoRemesa(dr.IDRemesa, fRem.Resultado(), DameNombreRemesa(dr.IDRemesa, fRem.Resultado)) Then
                        MsgBox("Remesa creada correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                End If


                dr = Nothing


            End If

        Catch ex As DBConcurrencyException
            ' A concurrency conflict raised by the save before generation gets the same reload
            ' offer as the Save button.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'El usuario quiere volver a leer los datos
                Dim ListaIDs As ArrayList = remesasDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(ListaIDs)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Validacion del Archivo Creado"

    ''' <summary>
    ''' Messages raised by RemesasDS1 while checking bank and company data; each one tells the user
    ''' that the remittance will not be sent.
    ''' </summary>
    Private Sub RemesasDS1_onErrorRemesandoBancoSinCodSufijo() Handles RemesasDS1.onErrorRemesandoBancoSinCodSufijo
        Try
            MsgBox("El Banco seleccionado no tiene configurado el Código Sufijo." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoBancoSinCuentaBancaria() Handles RemesasDS1.onErrorRemesandoBancoSinCuentaBancaria
        Try
            MsgBox("El Banco seleccionado no tiene configurada una Cuenta Bancaria, o la cuenta configurada es incorrecta." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoEmpresaSinCIF() Handles RemesasDS1.onErrorRemesandoEmpresaSinCIF
        Try
            MsgBox("La Empresa no tiene configurado el CIF." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoEmpresaSinDireccion() Handles RemesasDS1.onErrorRemesandoEmpresaSinDireccion
        Try
            MsgBox("La Empresa no tiene configurada la Dirección." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoEmpresaSinProvincia() Handles RemesasDS1.onErrorRemesandoEmpresaSinProvincia
        Try
            MsgBox("La Empresa no tiene configurada la Provincia." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoEmpresaSinRazonSocial() Handles RemesasDS1.onErrorRemesandoEmpresaSinRazonSocial
        Try
            MsgBox("La Empresa no tiene configurada la Razón Social." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The TipoSujeto.Cliente comparison chooses between the client's and the supplier's trading
    ''' name for the message. IIf evaluates both branches, so both DameNombreComercial lookups run
    ''' for every message. The other subject handlers below work the same way.
    ''' </summary>
    Private Sub RemesasDS1_onErrorRemesandoSujetoSinCodigoPostal(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer) Handles RemesasDS1.onErrorRemesandoSujetoSinCodigoPostal
        Try
            MsgBox("El " & IIf(IDTipoSujeto = TipoSujeto.Cliente, "Cliente " & ClientesDS.DameNombreComercial(IDSujeto), "Proveedor " & ProveedoresDS.DameNombreComercial(IDSujeto)) & " no tiene configurado el Código Postal." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSujetoSinCuentaBancaria(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer) Handles RemesasDS1.onErrorRemesandoSujetoSinCuentaBancaria
        Try
            MsgBox("El " & IIf(IDTipoSujeto = TipoSujeto.Cliente, "Cliente " & ClientesDS.DameNombreComercial(IDSujeto), "Proveedor " & ProveedoresDS.DameNombreComercial(IDSujeto)) & " no tiene configurada una Cuenta Bancaria, o la cuenta configurada es incorrecta." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSujetoSinDireccion(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer) Handles RemesasDS1.onErrorRemesandoSujetoSinDireccion
        Try
            MsgBox("El " & IIf(IDTipoSujeto = TipoSujeto.Cliente, "Cliente " & ClientesDS.DameNombreComercial(IDSujeto), "Proveedor " & ProveedoresDS.DameNombreComercial(IDSujeto)) & " no tiene configurada la Dirección." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSujetoSinPoblacion(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer) Handles RemesasDS1.onErrorRemesandoSujetoSinPoblacion
        Try
            MsgBox("El " & IIf(IDTipoSujeto = TipoSujeto.Cliente, "Cliente " & ClientesDS.DameNombreComercial(IDSujeto), "Proveedor " & ProveedoresDS.DameNombreComercial(IDSujeto)) & " no tiene configurada la Población." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSujetoSinRazonSocial(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer) Handles RemesasDS1.onErrorRemesandoSujetoSinRazonSocial
        Try
            MsgBox("El " & IIf(IDTipoSujeto = TipoSujeto.Cliente, "Cliente " & ClientesDS.DameNombreComercial(IDSujeto), "Proveedor " & ProveedoresDS.DameNombreComercial(IDSujeto)) & " no tiene configurada la Razón Social." & vbCrLf & "La Remesa no se enviará.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


#End Region

#Region "Imprimir la Remesa"

    ''' <summary>
    ''' Printing also requires a successful save first, so the report reflects stored data. The
    ''' report opens with the form's ParentForm as its parent.
    ''' </summary>
    Private Sub tsbImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            If bsRemesas.Count > 0 AndAlso Guardar() Then
                AbrirInformeRemesa(CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa, Me.ParentForm)

            End If
        Catch ex As DBConcurrencyException
            ' The same concurrency reload offer as saving and file generation.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'El usuario quiere volver a leer los datos
                Dim ListaIDs As ArrayList = remesasDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(ListaIDs)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Doble Click para Remesar y Desremesar"
    Private Sub dgSeleccionEfectos_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles dgSeleccionEfectos.DoubleClick
        Try
            ' A double-click on the candidate grid assigns its focused effect to the current
            ' remittance. Negative row handles, such as group rows, are skipped.
            If bsRemesas.Count > 0 AndAlso gvSeleccionEfectos.FocusedRowHandle >= 0 Then
                remesasDS1.RemesarEfecto(CType(gvSeleccionEfectos.GetDataRow(gvSeleccionEfectos.FocusedRowHandle), EfectosDS.EfectosRow).IDEfecto, CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub dgEfectos_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles dgEfectos.DoubleClick
        Try
            ' A double-click on the assigned grid takes its focused effect out of the current
            ' remittance. Negative handles are excluded as in the previous handler.
            If bsRemesas.Count > 0 AndAlso gvEfectos.FocusedRowHandle >= 0 Then
                remesasDS1.DesremesarEfecto(CType(gvEfectos.GetDataRow(gvEfectos.FocusedRowHandle), EfectosDS.EfectosRow).IDEfecto, CType(bsRemesas.Current.Row, RemesasDS.RemesasRow).IDRemesa)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Shown when the remittance has no effects to put in the file.
    ''' </summary>
    Private Sub RemesasDS1_onErrorRemesandoSinEfectos() Handles RemesasDS1.onErrorRemesandoSinEfectos
        Try
            MsgBox("La Remesa seleccionada no tiene Efectos.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' These company-level messages cover a missing or incorrect account, suffix code, legal name,
    ''' NIF or IBAN.
    ''' </summary>
    Private Sub RemesasDS1_onErrorRemesandoSinCuentaCompleta() Handles RemesasDS1.onErrorRemesandoSinCuentaCompleta
        Try
            MsgBox("La Cuenta Bancaria de la Empresa no está informada.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSinDCCorrecto() Handles RemesasDS1.onErrorRemesandoSinDCCorrecto
        Try
            MsgBox("La Cuenta Bancaria de la Empresa no es correcta", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSinCodigoSufijo() Handles RemesasDS1.onErrorRemesandoSinCodigoSufijo
        Try
            MsgBox("Es necesario el Código de Sufijo de la Empresa.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSinRazonSocial() Handles RemesasDS1.onErrorRemesandoSinRazonSocial
        Try
            MsgBox("Es Necesaria la Razón Social de la Empresa.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSinCIF() Handles RemesasDS1.onErrorRemesandoSinCIF
        Try
            MsgBox("Es necesario el NIF de Empresa.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorRemesandoSinIban() Handles RemesasDS1.onErrorRemesandoSinIban
        Try
            MsgBox("El IBAN de la Empresa no está informado o es incorrecto.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The client and supplier name handlers trim the name received for the message. Unlike the
    ''' handlers above, they rethrow any error instead of showing it, so the failure returns to the
    ''' RemesasDS1 code that raised the event.
    ''' </summary>
    Private Sub RemesasDS1_onErrorClienteSinCuenta(ByVal Nombre As String) Handles RemesasDS1.onErrorClienteSinCuenta
        Try
            MsgBox("La Cuenta Bancaria o el IBAN del Cliente " & Trim(Nombre) & " no está informada.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorClienteSinDCCorrecto(ByVal Nombre As String) Handles RemesasDS1.onErrorClienteSinDCCorrecto
        Try
            MsgBox("La Cuenta Bancaria del Cliente " & Trim(Nombre) & " no es correcta.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorClienteSinIban(ByVal Nombre As String) Handles RemesasDS1.onErrorClienteSinIban
        Try
            MsgBox("El Iban del Cliente " & Trim(Nombre) & " no está informado.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorClienteSinNIF(ByVal Nombre As String) Handles RemesasDS1.onErrorClienteSinNIF
        Try
            MsgBox("El NIF del Cliente " & Trim(Nombre) & " no esta informado.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The supplier-side counterparts of the client messages above, with the same trimming and
    ''' rethrowing.
    ''' </summary>
    Private Sub RemesasDS1_onErrorProveedorSinCuenta(ByVal Nombre As String) Handles RemesasDS1.onErrorProveedorSinCuenta
        Try
            MsgBox("La Cuenta Bancaria o el IBAN del Proveedor " & Trim(Nombre) & " no está informada.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorProveedorSinDCCorrecto(ByVal Nombre As String) Handles RemesasDS1.onErrorProveedorSinDCCorrecto
        Try
            MsgBox("La Cuenta Bancaria del Proveedor " & Trim(Nombre) & " no es correcta.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorProveedorSinIban(ByVal Nombre As String) Handles RemesasDS1.onErrorProveedorSinIban
        Try
            MsgBox("El Iban del Proveedor " & Trim(Nombre) & " no está informado.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub RemesasDS1_onErrorProveedorSinNIF(ByVal Nombre As String) Handles RemesasDS1.onErrorProveedorSinNIF
        Try
            MsgBox("El NIF del Proveedor " & Trim(Nombre) & " no esta informado.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
