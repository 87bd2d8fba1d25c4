' A purchase delivery note editing form: notes picked in a selection dialog are loaded by ID into
' AlbaranesCompraDS1, and their warehouse movements are loaded for the same IDs into
' MovimientosAlmacenDS1. The header is bound through bsAlbaranes and the lines are edited in the
' gvLineas grid; lines can also be added from pending purchase order lines of the note's supplier.
' TerminaEdicion is the gate before saving, navigating, appending, adding lines and closing: it
' validates the supplier, then commits pending edits from the bound controls and the grid. When
' saving hits a concurrency conflict, the form captures the loaded IDs, clears both datasets and
' reloads them.
Imports EnlaceDatos
Imports System.Data.SqlClient
Imports EnlaceDatos.AlbaranesCompraDS
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports Crystal = CrystalDecisions.CrystalReports

Partial Public Class fAlbaranesCompra
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Constructores "

    Private Sub fAlbaranesCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Payment forms are loaded for the supplier effect type before any other setup.
            FormasPagoDS1.CargarTipoEfecto(EnumTipoEfecto.Proveedor)

            'Controles según parámetros:
            CargaMaxLengths()
            CargaDecimales()
            CargaNombreUbicaciones()

            'Buscar en todo el histórico:
            btnBusquedaCompleta.ToolTip = "Pulse aquí para buscar sobre todo el histórico, sin límite de meses."

            ' The full-history button only matters when a month limit is set, because with a limit
            ' of zero or less linkAlbaran_OpenLink already searches without a date filter.
            If EnlaceDatos.Comun.DameNumMesesLimite > 0 Then
                btnBusquedaCompleta.Visible = True
            Else
                btnBusquedaCompleta.Visible = False
            End If

            'Taxonomías
            If EnlaceDatos.Comun.DameTaxonomias Then
                tsbTaxonomia.Visible = True
            Else
                tsbTaxonomia.Visible = False
            End If

            'Cargar las pestañas sobre demanda:
            xtcAC.SelectedTabPage = tpDatosAlbaran

            'Configuraciones de parámetros generales
            ConfiguraParametrizables()

            ' Controls are switched through Comun.ActivarDesactivarControles only after all the
            ' parameter-driven setup above has run.
            Dim frm As Form = Me
            Comun.ActivarDesactivarControles(frm, False)

        Catch ex As Exception
            ' A failure during loading is shown to the user instead of aborting, so the form stays
            ' open with whatever setup had completed.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Manejo de ToolBar "

    Private Sub fAlbaranesCompra_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Pending edits are committed first so that TieneCambios also counts values still
            ' sitting in editors.
            TerminaEdicion()

            If AlbaranesCompraDS1.TieneCambios Then
                ' Yes saves and keeps the form open if Guardar returns False (a validation error
                ' or a cancelled warehouse movement); No closes and discards the changes; Cancel
                ' keeps the form open.
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        If Not Guardar() Then
                            e.Cancel = True
                        End If

                    Case MsgBoxResult.Cancel
                        e.Cancel = True

                End Select
            End If

        Catch ex As DBConcurrencyException
            ' Raised by Guardar during the Yes branch. Choosing OK reloads the data and keeps the
            ' form open; choosing Cancel lets the close go ahead without saving.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
                      " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The IDs must be read before LimpiarFormulario, which clears the dataset they
                ' come from.
                Dim AlbaranesIDs As ArrayList = AlbaranesCompraDS1.DameIDsCargados

                LimpiarFormulario()
                Cargar(AlbaranesIDs)

                e.Cancel = True
            End If


        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            ' Any other error keeps the form open so that no unsaved data is lost silently.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Lists only notes with Abono=0 and, when a month limit is configured, only those whose
    ''' FechaAlta is on or after DameFechaLimiteBusquedas(NumMeses); for example, a limit of 3
    ''' passes 3 to that call. The selected IDs are then loaded through Cargar.
    ''' </summary>
    Private Sub linkAlbaran_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkAlbaran.OpenLink
        Try
            Dim AlbaranesCompraDS As New EnlaceDatos.AlbaranesCompraDS
            Dim NumMeses As Integer

            ' The Abono column is removed from the columns shown in the selection dialog.
            AlbaranesCompraDS.ColumnasMantenimiento.Remove(AlbaranesCompraDS.Albaranes_Compra.AbonoColumn.ColumnName)

            NumMeses = EnlaceDatos.Comun.DameNumMesesLimite()
            If NumMeses > 0 Then
                ' The limit date is formatted by FechaSQL and concatenated into the filter as a
                ' quoted literal.
                AlbaranesCompraDS.CargarMantenimiento("Albaranes_Compra.Abono=0 AND Albaranes_Compra.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(EnlaceDatos.Comun.DameFechaLimiteBusquedas(NumMeses)) & "'", (False))
            Else
                AlbaranesCompraDS.CargarMantenimiento(False)
            End If

            Dim IDsCargados As ArrayList
            IDsCargados = Comun.AbrirMantenimiento(AlbaranesCompraDS, Me.Text, False, True)
            Cargar(IDsCargados)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as linkAlbaran_OpenLink, but with no date or Abono filter, so the whole history is
    ''' listed.
    ''' </summary>
    Private Sub btnBusquedaCompleta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusquedaCompleta.Click
        Try
            Dim AlbaranesCompraDS As New EnlaceDatos.AlbaranesCompraDS

            AlbaranesCompraDS.ColumnasMantenimiento.Remove(AlbaranesCompraDS.Albaranes_Compra.AbonoColumn.ColumnName)

            AlbaranesCompraDS.CargarMantenimiento(False)

            Dim IDsCargados As ArrayList
            IDsCargados = Comun.AbrirMantenimiento(AlbaranesCompraDS, Me.Text, False, True)
            Cargar(IDsCargados)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkProveedor_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedor.OpenLink
        Try
            ' The supplier can only be changed while a note is current and EstaFacturado reports
            ' it as not invoiced.
            If bsAlbaranes.Count > 0 AndAlso Not AlbaranesCompraDS.EstaFacturado(CType(bsAlbaranes.Current.Row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra) Then
                Dim Mantenimiento As New ProveedoresDS
                Mantenimiento.CargarMantenimiento()
                Dim IDsCargados As ArrayList = Comun.AbrirMantenimiento(Mantenimiento, Me.Text, False, False)
                If IDsCargados.Count > 0 Then
                    ' Only the first selected ID is used. An empty selection leaves the supplier
                    ' unchanged.
                    CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).ProveedorID = _
                                                    IDsCargados(0)
                    ' ResetCurrentItem makes the bound controls show the new supplier value.
                    bsAlbaranes.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Wraps one ID in a list so that single and multiple loads share one path.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDAlbaran As Integer)
        Try
            Dim AlbaranesIDs As New ArrayList

            AlbaranesIDs.Add(IDAlbaran)
            Cargar(AlbaranesIDs)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overloads Sub Cargar(ByVal IDAlbaranes As ArrayList)
        Try
            ' An empty list does nothing and leaves the current data in place. Otherwise the notes
            ' and their warehouse movements are loaded for the same IDs, keeping both datasets in
            ' step.
            If IDAlbaranes.Count > 0 Then
                Me.AlbaranesCompraDS1.Cargar(IDAlbaranes)
                Me.MovimientosAlmacenDS1.CargarDocumento(EstadoAlmacenDS.TipoDocumento.AlbaranCompra, IDAlbaranes)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Saves with the same concurrency handling as closing, except that there is no close to
    ''' cancel.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()

        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
                      " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim AlbaranesIDs As ArrayList

                AlbaranesIDs = AlbaranesCompraDS1.DameIDsCargados

                LimpiarFormulario()
                Cargar(AlbaranesIDs)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbCancelar.Click
        Try
            ' Clearing needs at least one note on screen and user confirmation; unsaved changes
            ' are discarded without saving.
            If Me.bsAlbaranes.Count>0 AndAlso MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                LimpiarFormulario()
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbAñadirLinea_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbAñadirLinea.Click
        Try
            ' The AndAlso chain short-circuits in order: TerminaEdicion runs only when a note
            ' exists, and lines can only be added to a note that committed cleanly, has no
            ' FacturaCompraID and has a supplier.
            If Me.bsAlbaranes.Count > 0 AndAlso _
               Me.TerminaEdicion AndAlso _
               CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).IsFacturaCompraIDNull AndAlso _
               Not IsDBNull(CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).Item(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then

                Dim DSCompras As New OrdenesCompraDS
                ' The selection dialog works over the order lines table, filled with the pending
                ' lines of the current note's supplier.
                DSCompras.TablaMantenimiento = DSCompras.Ordenes_Compra_Lineas
                DSCompras.CargarLineasPendientes(CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).ProveedorID)

                Dim Lineas As ArrayList

                Lineas = Comun.AbrirMantenimiento(DSCompras, Me.Text, False, True)

                If Lineas.Count > 0 Then
                    ' The selected entries are passed to NuevaLinea together with the current
                    ' note's ID; an empty selection adds nothing.
                    Me.AlbaranesCompraDS1.NuevaLinea(CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra, Lineas)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbImprimir.Click
        Try

            ' Printing always saves first, and opens the report for the current note only if
            ' Guardar returns True.
            If bsAlbaranes.Count > 0 AndAlso Guardar() Then
                Comun.AbrirInformeAlbaranCompras(CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra, CType(Me.ParentForm, fPrincipal))
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when edits commit and AlbaranesCompraDS1.Guardar returns something other
    ''' than -1; per the message shown, -1 means the user cancelled the warehouse entry or exit. A
    ''' validation failure returns False with no message, since the error provider already marks the
    ''' field. Exceptions, including DBConcurrencyException, reach the caller, which handles the
    ''' reload.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If TerminaEdicion() Then
                If AlbaranesCompraDS1.Guardar <> -1 Then
                    ActualizaCambiosPantalla()
                    ' Movements are reloaded for every loaded note, so the grid reflects stock
                    ' entries created by the save.
                    MovimientosAlmacenDS1.CargarDocumento(EstadoAlmacenDS.TipoDocumento.AlbaranCompra, AlbaranesCompraDS1.DameIDsCargados)
                    MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                    Return True
                Else
                    MsgBox("Entrada/Salida del Almacen cancelada por el usuario." & vbCrLf & "Los Albaranes no se han guardado.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            End If

            Return False

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns True straight away when no note is loaded. Otherwise commits edits in order: the
    ''' date editor is validated so a typed date reaches the binding, EndEdit pushes the header row,
    ''' and then the grid's focused view closes its editor and posts its current row.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If Me.bsAlbaranes.Count>0 Then

                ValidaFormulario()
                ' Callers rely on HasErrors rather than on the return value of ValidaFormulario.
                If Not Me.DxErrorProvider1.HasErrors Then
                    Me.dtFechaAlta.DoValidate()

                    Me.bsAlbaranes.EndEdit()

                    ' FocusedView is cast to GridView, so whichever grid level has focus is the
                    ' one whose pending row gets posted.
                    Dim view As GridView = CType(Me.dgLineas.FocusedView, GridView)
                    view.CloseEditor()
                    view.UpdateCurrentRow()

                    Return True
                Else
                    Return False
                End If
            End If

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " Validación "

    ''' <summary>
    ''' Sets a "required" error on the supplier link when the current note has no ProveedorID. The
    ''' error is cleared when there is a supplier or no note at all, so an empty form never blocks
    ''' TerminaEdicion.
    ''' </summary>
    Private Sub ValidaProveedor()
        Try
            If Me.bsAlbaranes.Count>0 Then
                If IsDBNull(CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).Item(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                    DxErrorProvider1.SetError(Me.linkProveedor, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(Me.linkProveedor, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(Me.linkProveedor, String.Empty)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Function ValidaFormulario() As Boolean
        Try
            ' The supplier is currently the only field validated.
            ValidaProveedor()

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub LimpiaErrores()
        Try

            ' Clears every error that ValidaFormulario can set, so a cleared form shows no
            ' leftover marks.
            DxErrorProvider1.SetError(Me.linkProveedor, String.Empty)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " BindingSource y BindingNavigator "

    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            ' Append and Remove set e.Handled so the navigator's own action does not run. The
            ' navigation buttons keep their default move unless TerminaEdicion fails.
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If TerminaEdicion() Then
                        ' A new note is created only after the current one commits cleanly;
                        ' MoveLast then moves the binding to the end of the list.
                        Me.AlbaranesCompraDS1.Nuevo(False)

                        'Se añade al final para que el usuario pierda el foco en todo momento.
                        Me.bsAlbaranes.MoveLast()
                    End If

                    e.Handled = True

                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    ' A note is removed only when SePuedeEliminar allows it; otherwise the user is
                    ' told there are database dependencies.
                    If Me.AlbaranesCompraDS1.SePuedeEliminar(CType(Me.bsAlbaranes.Current.Row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra) Then
                        Me.bsAlbaranes.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If

                    e.Handled = True

                Case DevExpress.XtraEditors.NavigatorButtonType.NextPage, DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.Last, DevExpress.XtraEditors.NavigatorButtonType.First
                    If Not TerminaEdicion() Then
                        e.Handled = True
                    End If

            End Select

            ' Runs after every navigator button, including ones that were blocked, so the screen
            ' state stays current.
            ActualizaCambiosPantalla()

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region
#Region " Propiedades del formulario "
    ''' <summary>
    ''' Editor lengths come from the dataset columns' MaxLength, so typed text fits the schema.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            txtCIF.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.CIFColumn.MaxLength
            txtCodigo.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.CodigoColumn.MaxLength
            txtCodPostal.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.CodPostalColumn.MaxLength
            txtDireccion.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.DireccionColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = AlbaranesCompraDS1.Albaranes_Compra.RazonSocialColumn.MaxLength

            txtcolDescripcion.MaxLength = AlbaranesCompraDS1.Albaranes_Compra_Lineas.DescripcionColumn.MaxLength
            btncolTempCodigo.MaxLength = AlbaranesCompraDS1.Albaranes_Compra_Lineas.TempCodigoColumn.MaxLength

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub CargaDecimales()
        Try
            ' With 2 or 4 decimals, a price of 12.5 shows as "12.50" or "12.5000". Any other
            ' setting keeps the price column's existing format.
            Select Case EnlaceDatos.Comun.DameNumDecimales
                Case 2
                    coltxtPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtPrecio.EditFormat.FormatType = FormatType.Numeric
                    coltxtPrecio.EditFormat.FormatString = "0.00"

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

    Private Sub CargaNombreUbicaciones()
        Try
            ' The four location columns of the movements grid take their captions from parameters.
            colMovUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1
            colMovUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2
            colMovUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3
            colMovUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4


        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region
#Region " Otros métodos "

    Private Sub LimpiarFormulario()
        Try
            ' Both datasets are cleared together so that no movements remain for notes that are no
            ' longer loaded.
            Me.AlbaranesCompraDS1.Clear()
            Me.MovimientosAlmacenDS1.Clear()

            LimpiaErrores()
            ActualizaCambiosPantalla()

            ' Focus goes back to the first header field after clearing.
            txtRazonSocial.Focus()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " Eventos "

    Private Sub bsAlbaranes_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAlbaranes.CurrentChanged
        Try
            ' Each change of current note refreshes the screen state.
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkProveedorID_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedorID.OpenLink
        Try
            ' Opens the supplier form only when the current note has a supplier. Cargar runs only
            ' if Comun.OpenForm returns True.
            If Me.bsAlbaranes.Count > 0 AndAlso Not IsDBNull(CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).Item(AlbaranesCompraDS1.Albaranes_Compra.ProveedorIDColumn.ColumnName)) Then
                Dim frmProveedores As New fProveedores

                If Comun.OpenForm(frmProveedores, CType(Me.ParentForm, fPrincipal), True) Then
                    frmProveedores.Cargar(CType(Me.bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).ProveedorID)
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub btncolTempCodigo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btncolTempCodigo.ButtonClick
        Try

            If Me.bsAlbaranes.Count > 0 Then
                Dim DSArticulos As New ArticulosDS
                DSArticulos.CargarMantenimiento(False)
                Dim Mantenimiento As ArrayList = Comun.AbrirMantenimiento(DSArticulos, Me.Text, False, False)

                If Mantenimiento.Count > 0 Then
                    ' On the grid's new-item row there is no real line yet, so one is added
                    ' through bsAlbaranesLineas before ArticuloID is assigned.
                    If gvLineas.IsNewItemRow(gvLineas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsAlbaranesLineas)
                    End If

                    ' Only the first selected article is used. An empty selection changes nothing.
                    bsAlbaranesLineas.Current.Row.item(AlbaranesCompraDS1.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName) = Mantenimiento(0)
                    gvLineas.RefreshEditor(True)
                    ' Focus moves to the column at index colCantidad.VisibleIndex + 1 in the
                    ' grid's Columns collection.
                    gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvLineas_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvLineas.InvalidRowException
        Try
            ' Ignore stops the grid from showing its own dialog when a row fails validation.
            e.ExceptionMode = ExceptionMode.Ignore
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
