''' <summary>
''' Edits a set of effect records held in EfectosDS1 and shown through bsEfectos, with the component
''' effects of grouped effects held in EfectosAgrupadosDS. Records enter through Cargar, from a
''' maintenance picker or from other forms. Toolbar actions pass the current row to EfectosDS1
''' methods that liquidate, declare unpaid, divide or ungroup it. TerminaEdicion must succeed before
''' the form saves, appends or moves between rows, because it validates the row and commits pending
''' edits. ActualizaCambiosPantalla runs after loading, navigating, saving and clearing. It rebuilds
''' the title, the editable state and which actions are visible, based on the current row's
''' SituacionID and RemesaID.
''' </summary>
Public Class fEfectos
    ''' <summary>
    ''' Starts True and is set False only as the last step of fEfectos_Load, after the reference
    ''' datasets are loaded. Until then the cboTipoSujeto handlers do nothing, so binding changes
    ''' during start-up neither overwrite linkSujeto nor reset the current item. If Load throws
    ''' before that step, the handlers stay inactive.
    ''' </summary>
    Private _Cargando As Boolean = True

    Private Sub linkIDEfecto_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkIDEfecto.OpenLink
        Try
            ' The picker runs over a separately loaded EfectosDS, and the ID list it returns goes
            ' to Cargar(ArrayList), which does nothing when the list is empty.
            Dim AbrirEFDS As New EnlaceDatos.EfectosDS
            AbrirEFDS.CargarMantenimiento()
            Me.Cargar(Comun.AbrirMantenimiento(AbrirEFDS, Me.Text, False, True))
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Navegador"
    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As System.Data.DBConcurrencyException
            ' A concurrency failure lets the user reload instead of keeping stale rows that would
            ' fail again on the next save.
            If (MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." + vbNewLine + " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok) Then
                ' The loaded IDs are read before LimpiarFormulario clears EfectosDS1, because
                ' after clearing they can no longer be obtained to reload the same records.
                Dim IDsCargados As ArrayList = Me.EfectosDS1.DameIDsCargados

                LimpiarFormulario()
                Cargar(IDsCargados)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fEfectos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Pending edits in the bound controls are committed first, so TieneCambios also counts
            ' a change the user has typed but not yet left.
            Me.TerminaEdicion()
            If (Me.EfectosDS1.TieneCambios = True) Then
                Dim Result As MsgBoxResult
                Result = MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)

                Select Case Result
                    Case MsgBoxResult.Yes
                        ' Guardar returns False when validation fails, and closing is cancelled so
                        ' the user can fix the row. Choosing No closes the form and discards the
                        ' changes.
                        If Guardar() = False Then
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As System.Data.DBConcurrencyException
            ' Reloading after a concurrency failure also cancels closing, so the refreshed data
            ' stays on screen. Declining the reload lets the form close without saving.
            If (MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." + vbNewLine + " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok) Then
                Dim IDsCargados As ArrayList = Me.EfectosDS1.DameIDsCargados

                LimpiarFormulario()
                Cargar(IDsCargados)
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            ' Any other failure keeps the form open, so unsaved changes are not lost silently.
            e.Cancel = True
        End Try
    End Sub
#End Region

#Region "Cargar"

    ''' <summary>
    ''' Wraps a single ID in a one-element list so that both overloads share one loading path.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDEfecto As Integer)
        Try
            Dim IDsEF As New ArrayList
            IDsEF.Add(IDEfecto)
            Cargar(IDsEF)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overloads Sub Cargar(ByVal IDEfectos As ArrayList)
        Try
            ' An empty list leaves both datasets untouched.
            If IDEfectos.Count > 0 Then
                Me.EfectosDS1.Cargar(IDEfectos)

                ' The component effects of every loaded effect are fetched in one query, filtered
                ' on the EfectoID foreign key. ActualizaCambiosPantalla later narrows
                ' bsEfectosAgrupados to the current effect only.
                Me.EfectosAgrupadosDS.Cargar("EfectoID IN (" & EnlaceDatos.Comun.ArrayListToString(IDEfectos) & ")", False)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Guardar"
    ''' <summary>
    ''' Saves only when TerminaEdicion accepts the current row, and returns False without touching
    ''' the database otherwise. Exceptions, including DBConcurrencyException, propagate so that the
    ''' callers can decide whether to offer a reload.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If Me.TerminaEdicion() Then
                Me.EfectosDS1.Guardar()

                ' Refreshes the screen state after saving, because a saved row's situation or
                ' remittance may change which actions apply.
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

    Private Function TerminaEdicion() As Boolean
        Try
            ' With no rows there is nothing to validate or commit, so the result is True and
            ' callers may proceed.
            If bsEfectos.Count > 0 Then
                Me.ValidaFormulario()

                ' Only a row without errors is committed. For example, a row with a null SujetoID
                ' leaves an error on linkSujeto, so the result is False and saving, appending or
                ' moving is blocked.
                If DxErrorProvider1.HasErrors = False Then
                    'Obligamos a la validación de los combos
                    Me.dtFechaCreacion.DoValidate()
                    Me.dtFechaLiquidacion.DoValidate()
                    Me.dtFechaVencimiento.DoValidate()

                    ' Commits the current row's pending edit into EfectosDS1, so the dataset's
                    ' change tracking and Guardar see it. The date editors are validated first so
                    ' their values are posted before the commit.
                    bsEfectos.EndEdit()
                    Return True
                End If
            Else
                Return True
            End If

            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Validar"
    Private Sub ValidaSujeto()
        Try
            If Me.bsEfectos.Count > 0 Then
                ' SujetoID is mandatory. The error text marks linkSujeto, and
                ' DxErrorProvider1.HasErrors is what TerminaEdicion reads afterwards.
                If (IsDBNull(Me.bsEfectos.Current.row.Item(Me.EfectosDS1.Efectos.SujetoIDColumn.ColumnName))) Then
                    DxErrorProvider1.SetError(Me.linkSujeto, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(Me.linkSujeto, String.Empty)
                End If
            Else
                ' With no rows the error is cleared, so a stale mark cannot block later actions.
                DxErrorProvider1.SetError(Me.linkSujeto, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Function ValidaFormulario() As Boolean
        Try
            ' The subject is the only field checked, and callers read the outcome from
            ' DxErrorProvider1 rather than from a returned value.
            Me.ValidaSujeto()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub LimpiaErrores()
        Try
            ' Clears the only error this form sets, the one on linkSujeto.
            DxErrorProvider1.SetError(Me.linkSujeto, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "BBDD <> Pantalla"
    Private Sub LimpiarFormulario()
        Try
            ' Drops every loaded row without saving. The following ActualizaCambiosPantalla then
            ' takes its empty-list branch, resetting the title and disabling the controls.
            Me.EfectosDS1.Clear()

            LimpiaErrores()
            ActualizaCambiosPantalla()

            Me.txtRazonSocial.Focus()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Eventos"
    Private Sub DataNavigator1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    ' A new row is added only when the current one is valid and committed.
                    ' MoveLast then places the user on the row that Nuevo created.
                    If Me.TerminaEdicion() Then
                        Me.EfectosDS1.Nuevo()

                        bsEfectos.MoveLast()
                    End If

                    ' Marking the event handled stops the navigator from also running its own
                    ' append, which would add a second row.
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If bsEfectos.Count > 0 Then
                        ' Removes the row without validation or confirmation. The removal reaches
                        ' the database only on the next Guardar. The Remove button itself is
                        ' disabled by ActualizaCambiosPantalla for effects that are liquidated,
                        ' grouped, groupings or in a remittance.
                        bsEfectos.RemoveCurrent()
                    End If

                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.First
                    ' Each move button is cancelled while the current row fails validation, so the
                    ' user stays on the invalid row. A valid row is committed before the navigator
                    ' moves.
                    If Not Me.TerminaEdicion() Then
                        e.Handled = True
                    End If
                Case DevExpress.XtraEditors.NavigatorButtonType.Next
                    If Not Me.TerminaEdicion() Then
                        e.Handled = True
                    End If
                Case DevExpress.XtraEditors.NavigatorButtonType.NextPage
                    If Not Me.TerminaEdicion() Then
                        e.Handled = True
                    End If
                Case DevExpress.XtraEditors.NavigatorButtonType.Prev
                    If Not Me.TerminaEdicion() Then
                        e.Handled = True
                    End If
                Case DevExpress.XtraEditors.NavigatorButtonType.PrevPage
                    If Not Me.TerminaEdicion() Then
                        e.Handled = True
                    End If
                Case DevExpress.XtraEditors.NavigatorButtonType.Last
                    If Not Me.TerminaEdicion() Then
                        e.Handled = True
                    End If
            End Select

            ' Runs after every button, including cancelled ones, so the action visibility always
            ' matches the row that is current afterwards.
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fEfectos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' All four reference datasets are loaded before _Cargando is cleared. The controls
            ' stay disabled until a loaded row makes ActualizaCambiosPantalla enable them.
            Me.TiposEfectosDS1.Cargar()
            Me.TiposSujetosDS1.Cargar()
            Me.FormasEfectosDS1.Cargar()
            Me.SituacionesDS1.Cargar()

            Comun.ActivarDesactivarControles(Me, False)

            _Cargando = False
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' Asks only when rows exist. Confirming discards any unsaved changes.
            If Me.bsEfectos.Count > 0 Then
                If (MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok) Then
                    LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub bsEfectos_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsEfectos.CurrentChanged
        Try
            ' Keeps the title and the available actions in step with the row the user moves to.
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkSujeto_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSujeto.OpenLink
        Try
            If Me.bsEfectos.Count > 0 Then
                Dim AbrirDS As Object

                ' Type 1 opens the ClientesDS picker and type 2 opens ProveedoresDS. Any other
                ' value, including a row whose subject type is not yet chosen, returns without
                ' opening anything. AbrirDS is declared As Object, so CargarMantenimiento is
                ' resolved late-bound.
                If (Me.bsEfectos.Current.Row.TipoSujetoID = 1) Then
                    AbrirDS = New EnlaceDatos.ClientesDS
                    AbrirDS.CargarMantenimiento()
                ElseIf (Me.bsEfectos.Current.Row.TipoSujetoID = 2) Then
                    AbrirDS = New EnlaceDatos.ProveedoresDS
                    AbrirDS.CargarMantenimiento()
                Else
                    Exit Sub
                End If

                ' This local name shadows the Cargar method inside this handler only.
                Dim Cargar As ArrayList
                Cargar = Comun.AbrirMantenimiento(AbrirDS, Me.Text, False, False)

                ' Only the first returned ID is used. An empty result leaves SujetoID unchanged.
                If Cargar.Count > 0 Then
                    Me.bsEfectos.Current.row.SujetoID = Cargar.Item(0)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub ActualizaCambiosPantalla()
        Try
            If Me.bsEfectos.Count > 0 Then
                Dim p As EnlaceDatos.EfectosDS.EfectosRow

                'Titulo del Formulario
                If Not IsDBNull(Me.bsEfectos.Current.row.Item(Me.EfectosDS1.CampoCabecera)) Then
                    ' The title is updated only when the header column has a value. A null keeps
                    ' the previous title.
                    Me.Text = Formularios.Titulo(Me, Me.bsEfectos.Current.row.Item(Me.EfectosDS1.CampoCabecera))
                End If

                p = Me.bsEfectos.Current.row

                ' Liquidated or grouped effects are read-only. Deleting is disabled and every
                ' action and situation toggle is hidden.
                If p.SituacionID = EnlaceDatos.Comun.SituacionEfectoLiquidadoID Or p.SituacionID = EnlaceDatos.Comun.SituacionEfectoAgrupadoID Then
                    Me.DataNavigator1.Buttons.Remove.Enabled = False
                    Me.btnPendienteDocumento.Visible = False
                    Me.btnRemesable.Visible = False
                    Me.lblPendienteDocumento.Visible = False
                    Me.lblRemesable.Visible = False
                    Me.tsbDesagrupar.Visible = False
                    Me.tsbDividir.Visible = False
                    Me.tsbDeclararImpagado.Visible = False
                    Me.tsbLiquidar.Visible = False

                    Comun.ActivarDesactivarControles(Me, False)
                Else
                    'EFECTOS
                    If p.IsRemesaIDNull = True Then
                        Comun.ActivarDesactivarControles(Me, True)

                        If (EnlaceDatos.EfectosDS.EfectoEsAgrupacion(p.IDEfecto)) Then
                            Me.DataNavigator1.Buttons.Remove.Enabled = False

                            ' Shows this grouping's components. For example, IDEfecto 42 yields
                            ' the filter "EfectoID=42", listing the loaded component rows that
                            ' point to effect 42.
                            Me.bsEfectosAgrupados.Filter = "EfectoID=" & Me.bsEfectos.Current.row.IDEfecto

                            Me.tsbDesagrupar.Visible = True
                            Me.tsbDividir.Visible = False
                        Else
                            Me.DataNavigator1.Buttons.Remove.Enabled = True

                            ' The filter is always false, so the component grid is emptied for an
                            ' effect that is not a grouping.
                            Me.bsEfectosAgrupados.Filter = "1=0"

                            Me.tsbDesagrupar.Visible = False
                            Me.tsbDividir.Visible = True
                        End If

                        Me.tsbDeclararImpagado.Visible = False
                        Me.tsbLiquidar.Visible = True
                    Else
                        Me.DataNavigator1.Buttons.Remove.Enabled = False

                        Comun.ActivarDesactivarControles(Me, False)

                        Me.tsbDesagrupar.Visible = False
                        Me.tsbDividir.Visible = False
                        Me.tsbDeclararImpagado.Visible = True
                        Me.tsbLiquidar.Visible = False
                    End If

                    'Si está Pendiente de documento o Remesable
                    If p.SituacionID = 1 Then                                              'Pendiente Documento
                        Me.btnPendienteDocumento.Visible = True
                        Me.btnRemesable.Visible = False
                        Me.lblPendienteDocumento.Visible = True
                        Me.lblRemesable.Visible = False
                    ElseIf p.SituacionID = 2 Then                                       'Remesable
                        Me.btnPendienteDocumento.Visible = False
                        Me.btnRemesable.Visible = True
                        Me.lblPendienteDocumento.Visible = False
                        Me.lblRemesable.Visible = True
                    End If
                End If

                p = Nothing
            Else
                ' With no rows the title is built from Nothing and the component grid is emptied.
                ' Liquidar and Declarar Impagado stay visible, but their handlers do nothing when
                ' there are no rows.
                Me.Text = Formularios.Titulo(Me, Nothing)
                Comun.ActivarDesactivarControles(Me, False)

                Me.bsEfectosAgrupados.Filter = "1=0"

                Me.tsbDeclararImpagado.Visible = True
                Me.tsbLiquidar.Visible = True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cboTipoSujeto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoSujeto.TextChanged
        Try
            If (Me._Cargando = False) Then
                ' Shows the chosen subject type as the subject link's caption. DoValidate then
                ' posts the combo value to the row, which raises Validated.
                Me.linkSujeto.Text = Trim(cboTipoSujeto.Text)
                Me.cboTipoSujeto.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub cboTipoSujeto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoSujeto.Validated
        Try
            If (Me._Cargando = False) Then
                ' Makes the bound controls re-read the current row after the subject type is
                ' posted.
                Me.bsEfectos.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkTempFactura_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkTempFactura.OpenLink
        Try
            If Me.bsEfectos.Count > 0 Then
                ' A row without FacturaID opens nothing. TipoDocumentoID 8 opens the sales invoice
                ' form and 4 opens the purchase invoice form. Any other value does nothing.
                If Not IsDBNull(Me.bsEfectos.Current.row.Item(Me.EfectosDS1.Efectos.FacturaIDColumn.ColumnName)) Then
                    If Me.bsEfectos.Current.row.Item(Me.EfectosDS1.Efectos.TipoDocumentoIDColumn.ColumnName) = 8 Then
                        Dim Nuevo As New fFacturasVenta
                        ' The invoice is loaded only when OpenForm reports that the new form was
                        ' opened.
                        If Comun.OpenForm(Nuevo, Me.ParentForm, True) = True Then
                            Nuevo.Cargar(Me.bsEfectos.Current.Row.FacturaID)
                        End If
                    ElseIf Me.bsEfectos.Current.row.Item(Me.EfectosDS1.Efectos.TipoDocumentoIDColumn.ColumnName) = 4 Then
                        Dim Nuevo As New fFacturasCompra
                        If Comun.OpenForm(Nuevo, Me.ParentForm, True) = True Then
                            Nuevo.Cargar(Me.bsEfectos.Current.Row.FacturaID)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkRemesaID_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkRemesaID.OpenLink
        Try
            If Me.bsEfectos.Count > 0 Then
                ' Opens the remittance form only when the effect belongs to a remittance. The
                ' remittance is loaded only if OpenForm returns True.
                If Not IsDBNull(Me.bsEfectos.Current.row.Item(Me.EfectosDS1.Efectos.RemesaIDColumn.ColumnName)) Then
                    Dim Nuevo As New fRemesas
                    If Comun.OpenForm(Nuevo, Me.ParentForm, True) = True Then
                        Nuevo.Cargar(Me.bsEfectos.Current.Row.RemesaID)
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbLiquidar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbLiquidar.Click
        Try
            If bsEfectos.Count > 0 Then
                Dim Efecto As EnlaceDatos.EfectosDS.EfectosRow
                Efecto = Me.bsEfectos.Current.Row

                ' The dialog starts with the effect's pending amount.
                Dim f As New fLiquidarEfecto(Efecto.TempImportePendiente)

                If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Uses the amount, remainder-cancel flag, date and bank chosen in the dialog,
                    ' then saves at once. Any exception from Guardar, including a concurrency
                    ' failure, only shows a message here and offers no reload.
                    Me.EfectosDS1.LiquidaEfecto(Efecto.IDEfecto, f.Importe, f.SeAnulaResto, CDate(f.dtFecha.EditValue), f.IDBanco)

                    Me.Guardar()
                End If

                Efecto = Nothing
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbDeclararImpagado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDeclararImpagado.Click
        Try
            If bsEfectos.Count > 0 Then
                ' The dialog starts with the effect's current Gastos value. The confirmed amount
                ' is passed to DeclararImpagado and saved immediately.
                Dim fImporte As New fSeleccionImporte("Introduzca el Gasto Bancario", Me.bsEfectos.Current.Row.Gastos)

                If fImporte.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.EfectosDS1.DeclararImpagado(Me.bsEfectos.Current.Row.IDEfecto, fImporte.Importe)

                    Me.Guardar()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnRemesable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemesable.Click
        Try
            If bsEfectos.Count > 0 Then
                ' Situation 2 shows this button, so clicking it moves the effect to situation 1.
                ' The change reaches the database only on the next save.
                Me.bsEfectos.Current.Row.SituacionID = 1
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnPendienteDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPendienteDocumento.Click
        Try
            If bsEfectos.Count > 0 Then
                ' Situation 1 shows this button, so clicking it moves the effect to situation 2,
                ' which is the reverse of btnRemesable.
                Me.bsEfectos.Current.Row.SituacionID = 2
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbDividir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDividir.Click
        Try
            If bsEfectos.Count > 0 Then
                Dim Efecto As EnlaceDatos.EfectosDS.EfectosRow

                Efecto = Me.bsEfectos.Current.Row

                If (MsgBox("El Efecto actual será eliminado, y se crearán efectos nuevos. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok) Then
                    ' The division dialog receives the effect's form, pending amount, subject and
                    ' subject type, so the new effects can inherit them.
                    Dim fDivision As New fDivisionEfectos(Efecto.FormaEfectoID, Efecto.TempImportePendiente, Efecto.SujetoID, Efecto.TipoSujetoID)

                    If fDivision.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' An empty result leaves the effect untouched. Unlike liquidation, the
                        ' division is not saved here and stays pending until Guardar.
                        If fDivision.Resultado.Count > 0 Then
                            Me.EfectosDS1.DivideEfectos(Efecto.IDEfecto, fDivision.Resultado)

                            MsgBox("El Efecto ha sido dividido correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    End If
                End If

                Efecto = Nothing
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbDesagrupar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDesagrupar.Click
        Try
            If Me.bsEfectos.Count > 0 Then
                If (MsgBox("El efecto actual será eliminado, y se restaurarán los efectos que lo componen." & vbNewLine & "Los cambios aplicados a este efecto desde que fue agrupado se perderán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok) Then
                    ' Ungrouping is applied only in EfectosDS1. It is stored on the next save,
                    ' just as division is.
                    Me.EfectosDS1.DesagrupaEfectos(Me.bsEfectos.Current.Row.IDEfecto)

                    MsgBox("Efecto desagrupado correctamente.", vbOKOnly, Me.Text)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvEfectos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvEfectos.DoubleClick
        Try
            ' Negative row handles, such as no focused row or a group row, are ignored. Only a
            ' real component row opens a new fEfectos for its IDEfecto.
            If gvEfectos.FocusedRowHandle >= 0 Then
                Dim frm As New fEfectos

                If Comun.OpenForm(frm, Me.ParentForm, True) = True Then
                    frm.Cargar(Me.gvEfectos.GetDataRow(Me.gvEfectos.FocusedRowHandle).Item(Me.EfectosAgrupadosDS.Efectos.IDEfectoColumn.ColumnName))
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
