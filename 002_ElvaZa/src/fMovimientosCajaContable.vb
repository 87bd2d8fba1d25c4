''' <summary>
''' Form for viewing and editing cash accounting movements held in MovimientosCajaContablesDS1 and
''' bound through bsMovimientosCaja. Rows arrive through Cargar, either from the maintenance picker
''' behind the ID link or from outside callers, and are then edited, appended or removed with the
''' data navigator. TerminaEdicion commits the binding source's pending edit before saving,
''' appending, moving or closing, so TieneCambios and Guardar see the typed values.
''' ActualizaCambiosPantalla keeps the title and the enabled state of the controls matched to
''' whether a current row exists. Controls start disabled at load and are enabled once a row is
''' present.
''' </summary>
Public Class fMovimientosCajaContable
    Private _fPadre As fPrincipal

    Public Property fPadre() As fPrincipal
        Get
            Return _fPadre
        End Get
        Set(ByVal value As fPrincipal)
            _fPadre = value
        End Set
    End Property

#Region " Pantalla "
    ''' <summary>
    ''' Builds its own dataset only to feed the maintenance picker. The IDs that come back go to
    ''' Cargar, which does nothing for an empty selection, so the rows already on screen stay.
    ''' </summary>
    Private Sub linkIDMovimiento_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkIDMovimiento.OpenLink
        Try
            Dim MovimientosDS As New EnlaceDatos.MovimientosCajaContablesDS
            MovimientosDS.CargarMantenimiento()
            Dim IDMovimientos As ArrayList = Comun.AbrirMantenimiento(MovimientosDS, Me.Text, False, True)
            Cargar(IDMovimientos)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub fMovimientosCajaContable_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Commits the field being edited first, so a change not yet pushed to the row still
            ' counts in TieneCambios.
            TerminaEdicion()

            If Me.MovimientosCajaContablesDS1.TieneCambios Then
                ' Yes closes only if Guardar returns True. No closes and drops the changes.
                ' Cancel, or any exception caught below, keeps the form open.
                Select Case (MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text))
                    Case MsgBoxResult.Yes
                        If (Not Guardar()) Then
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

#End Region

#Region " Métodos "

    ''' <summary>
    ''' Wraps one ID in a one-element list so both overloads share a single load path; for example,
    ''' Cargar(7) loads with the list {7}.
    ''' </summary>
    Public Sub Cargar(ByVal IDMovimiento As Integer)
        Try
            Dim MovimientosDS As New ArrayList
            MovimientosDS.Add(IDMovimiento)
            Me.Cargar(MovimientosDS)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' An empty list leaves the dataset untouched. A Nothing list throws on Count, and the
    ''' exception reaches the caller.
    ''' </summary>
    Public Sub Cargar(ByVal IDMovimientos As ArrayList)
        Try
            If IDMovimientos.Count > 0 Then
                Me.MovimientosCajaContablesDS1.Cargar(IDMovimientos)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only after saving, refreshing the title and controls, and confirming to the
    ''' user. Save errors propagate: tsbGrabar shows them, while FormClosing shows them and cancels
    ''' the close.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If (Me.TerminaEdicion) Then
                Me.MovimientosCajaContablesDS1.Guardar()
                Me.ActualizaCambiosPantalla()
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

#Region " Control de estados "
    ''' <summary>Función que controla el estado de la tabla de gestión.</summary>
    ''' <remarks>Recomendable llamarla antes de cambiar de fila de dicha tabla.</remarks>
    Private Function TerminaEdicion() As Boolean
        Try
            ' Returns True or throws. A failed commit reaches the caller as an exception, not as
            ' False.
            Me.bsMovimientosCaja.EndEdit()
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Navigator clicks are routed here so every action first commits the pending edit, with the
    ''' screen state refreshed afterwards.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If Me.TerminaEdicion Then
                        ' The dataset's Nuevo adds the row, and e.Handled below stops the
                        ' navigator's own append, so one click adds exactly one row. MoveLast
                        ' selects that new row.
                        Me.MovimientosCajaContablesDS1.Nuevo()
                        Me.bsMovimientosCaja.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    ' Removal goes through the binding source and is skipped when there are no
                    ' rows. The navigator's default removal is suppressed.
                    If Me.bsMovimientosCaja.Count > 0 Then Me.bsMovimientosCaja.RemoveCurrent()
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.Last, DevExpress.XtraEditors.NavigatorButtonType.NextPage, DevExpress.XtraEditors.NavigatorButtonType.PrevPage
                    ' Movement buttons keep their default behaviour unless the commit fails, which
                    ' blocks the move.
                    If (Not Me.TerminaEdicion) Then e.Handled = True
            End Select
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region " Rutinas para cargar datos de la BD "
    Private Sub CargaMaxLengths()
        Try
            ' Limits typing in the concept editor to the column length declared in the dataset.
            Me.txtConcepto.Properties.MaxLength = Me.MovimientosCajaContablesDS1.Movimientos_CajaContable.ConceptoColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " Carga / Inicialización "
    Private Sub fMovimientosCajaContable_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.BancosDS1.CargarMantenimiento()
            CargaMaxLengths()
            ' Controls stay disabled until ActualizaCambiosPantalla finds a current row.
            Comun.ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Function LimpiarFormulario() As Boolean
        Try
            ' Clearing the dataset leaves Count at 0, so the refresh that follows resets the title
            ' and disables the controls.
            Me.MovimientosCajaContablesDS1.Clear()
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region " ToolBar [Cancelar] "
    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If Me.bsMovimientosCaja.Count > 0 Then
                ' Asks only when rows exist. Confirming discards unsaved changes without offering
                ' to save them.
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region " Actualiza datos en pantalla "
    Private Sub bsMovimientosCaja_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsMovimientosCaja.CurrentChanged
        Try
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>Actualiza el nombre del formulario y el estado de los controles ante cualquier cambio en la selección de la tabla de gestión.</summary>
    Private Sub ActualizaCambiosPantalla()
        Try

            If Me.bsMovimientosCaja.Count > 0 Then

                ' The title takes the value of the column named by CampoCabecera on the current
                ' row. When that value is DBNull, the title is left as it was, but the controls
                ' are still enabled.
                If Not IsDBNull(CType(CType(Me.bsMovimientosCaja.Current, DataRowView).Row, EnlaceDatos.MovimientosCajaContablesDS.Movimientos_CajaContableRow).Item(Me.MovimientosCajaContablesDS1.CampoCabecera)) Then _
                        Me.Text = Formularios.Titulo(Me, CType(CType(Me.bsMovimientosCaja.Current, DataRowView).Row, EnlaceDatos.MovimientosCajaContablesDS.Movimientos_CajaContableRow).Item(Me.MovimientosCajaContablesDS1.CampoCabecera))

                Comun.ActivarDesactivarControles(Me, True)
            Else
                Me.Text = Formularios.Titulo(Me)
                Comun.ActivarDesactivarControles(Me, False)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " Controles "
    Private Sub rbEntradaSalida_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbEntradaSalida.SelectedIndexChanged
        Try
            If Me.bsMovimientosCaja.Count > 0 Then
                ' EditValue is evaluated as a Boolean. True shows the amount in green and False in
                ' red, and nothing changes while there are no rows.
                If Me.rbEntradaSalida.EditValue Then
                    Me.txtImporte.ForeColor = Color.Green
                Else
                    Me.txtImporte.ForeColor = Color.Red
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
#End Region

    Private Sub btnListado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListado.Click
        Try
            ' The dialog supplies an optional start date, an optional end date and a bank for the
            ' report.
            Using fSeleccion As New fSeleccionBancoFechas

            If (fSeleccion.ShowDialog = Windows.Forms.DialogResult.OK) Then

                ' Close runs FormClosing, which may prompt to save. If that close is cancelled,
                ' execution still continues and the report opens.
                Me.Close()

                ' Appending " 23:59:59" to Hasta makes the upper bound cover the whole final day,
                ' not just its midnight start. The report is opened through fPadre.
                Comun.AbrirInformeMovimientosCajaContable(fSeleccion.TieneDesde, fSeleccion.Desde, _
                      fSeleccion.TieneHasta, fSeleccion.Hasta & " 23:59:59", fSeleccion.IDBanco, Me.fPadre)
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
