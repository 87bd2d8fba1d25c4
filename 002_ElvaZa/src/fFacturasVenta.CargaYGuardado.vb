' Loads, validates, saves and displays sales invoices for this form, with the dataset
' FacturasVentaDS1 and the binding source bsFacturasVenta as shared state. Search dialogs return
' an ArrayList of invoice IDs that Cargar loads into the dataset. Every save, print, close or
' navigation first goes through TerminaEdicion, which validates and commits pending edits, and
' only then calls FacturasVentaDS1.Guardar. ActualizaCambiosPantalla runs after loading,
' navigation, clearing and saving to rebuild the title, enable or lock the controls, filter the
' delivery-note grid and show the paid label. When a concurrency conflict occurs, the user can
' discard the screen and reload the same IDs.
Imports EnlaceDatos
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class fFacturasVenta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Eventos Form"

    ''' <summary>
    ''' TerminaEdicion runs first so that pending control and grid edits are in the dataset before
    ''' TieneCambios is checked. Answering Yes cancels the close only if Guardar returns False,
    ''' which happens when validation marks are present. No lets the form close and discards the
    ''' changes.
    ''' </summary>
    Private Sub fFacturasVenta_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            TerminaEdicion()

            If FacturasVentaDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        If Guardar() = False Then e.Cancel = True
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As DBConcurrencyException
            ' The loaded IDs must be read before LimpiarFormulario clears the dataset, or there
            ' would be nothing to reload. After a reload the close is cancelled so the user sees
            ' the fresh data. If the user declines, e.Cancel stays False and the form still
            ' closes.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & Chr(13) & Chr(10) & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim aIDs As ArrayList = FacturasVentaDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(aIDs)
                e.Cancel = True
            End If
        Catch ex As Exception
            ' Any other failure keeps the form open so unsaved data is not lost behind an error.
            Comun.MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Opens the invoice search limited by date when the configured month limit is positive. The
    ''' limit date is formatted with FechaSQL and concatenated into the filter, so only invoices
    ''' dated on or after it are listed. A limit of zero or less lists every invoice. An empty
    ''' selection changes nothing, because Cargar ignores empty lists.
    ''' </summary>
    Private Sub linkFactura_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFactura.OpenLink
        Try
            Dim oFacturasVentasDS As New FacturasVentaDS

            Dim MesesLimiteBusqueda As Integer = EnlaceDatos.Comun.DameNumMesesLimite()
            If MesesLimiteBusqueda > 0 Then
                oFacturasVentasDS.CargarMantenimiento("Facturas_Venta.Fecha >= '" & EnlaceDatos.Comun.FechaSQL(EnlaceDatos.Comun.DameFechaLimiteBusquedas(MesesLimiteBusqueda)) & "'")
            Else
                oFacturasVentasDS.CargarMantenimiento()
            End If
            Dim aIDs As ArrayList = Comun.AbrirMantenimiento(oFacturasVentasDS, Me.Text, False, True)
            Cargar(aIDs)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same search as the invoice link, but always unrestricted by date.
    ''' </summary>
    Private Sub btnBusquedaCompleta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusquedaCompleta.Click
        Try
            Dim oFacturasVentasDS As New FacturasVentaDS
            oFacturasVentasDS.CargarMantenimiento()
            Dim aIDs As ArrayList = Comun.AbrirMantenimiento(oFacturasVentasDS, Me.Text, False, True)
            Cargar(aIDs)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first selected client ID is used. ResetCurrentItem makes the controls bound to the
    ''' invoice reread the row after ClienteID is set directly on it. Nothing happens when no
    ''' invoice is loaded.
    ''' </summary>
    Private Sub linkCliente_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkCliente.OpenLink
        Try
            If bsFacturasVenta.Count > 0 Then
                Dim odsMantenimiento As New ClientesDS
                odsMantenimiento.CargarMantenimiento()
                Dim aIDs As ArrayList = Comun.AbrirMantenimiento(odsMantenimiento, Me.Text, False, False)
                If aIDs.Count > 0 Then
                    CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).ClienteID = CInt(aIDs(0))
                    bsFacturasVenta.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Cargar"
    ''' <summary>
    ''' Wraps a single ID so both overloads share one loading path.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDFactura As Integer)
        Try
            Dim aIDFacturas As New ArrayList
            aIDFacturas.Add(IDFactura)
            Cargar(aIDFacturas)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' An empty list leaves the current screen untouched. ValidaCodigo runs after loading so a code
    ''' that clashes with another invoice is marked at once.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDFacturas As ArrayList)
        Try
            If IDFacturas.Count > 0 Then
                FacturasVentaDS1.Cargar(IDFacturas)
                ValidaCodigo()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region


#Region "Botonera"

    ''' <summary>
    ''' Save failures are classified here rather than in Guardar. A concurrency conflict offers a
    ''' reload. SQL Server error 2627 is a PRIMARY KEY or UNIQUE constraint violation, reported as a
    ''' duplicate invoice number, after which the validation marks are refreshed.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & Chr(13) & Chr(10) & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim aIDs As ArrayList = FacturasVentaDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(aIDs)
            End If
        Catch ex As SqlClient.SqlException
            If ex.Number = 2627 Then
                MsgBox("El Número de Factura introducido ya existe en la Base de Datos." & Chr(13) & Chr(10) & "Asegúrese de que el contador de Facturas de la pantalla Empresas, apunta a un número que no haya sido utilizado previamente.", MsgBoxStyle.OkOnly, Me.Text)
                ValidaFormulario()
            Else
                Comun.MsgBox(ex, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when there is something to clear. The confirmed clear discards
    ''' unsaved changes without saving.
    ''' </summary>
    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If bsFacturasVenta.Count > 0 Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The invoice is always saved before its report opens, so the report reads stored data. The
    ''' report receives the current row's IDFacturaVenta, and False as the last argument, where the
    ''' preview button passes True. A concurrency error here falls to the generic handler, with no
    ''' reload offer.
    ''' </summary>
    Private Sub tsbImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            If bsFacturasVenta.Count > 0 Then
                If Guardar() Then
                    Comun.AbrirInformeFacturaVentas(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta, CType(Me.ParentForm, fPrincipal), False)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbPrevisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrevisualizar.Click
        Try
            If bsFacturasVenta.Count > 0 Then
                If Guardar() Then
                    Comun.AbrirInformeFacturaVentas(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta, CType(Me.ParentForm, fPrincipal), True)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False without saving when TerminaEdicion finds validation errors, and switches to
    ''' the invoice data tab so the error marks are visible. A successful save shows a confirmation
    ''' and refreshes the screen. Exceptions are rethrown so each caller can react in its own way,
    ''' such as the reload offers in tsbGrabar_Click and FormClosing.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If TerminaEdicion() Then
                'guardo y actualizo pantalla
                FacturasVentaDS1.Guardar()
                ActualizaCambiosPantalla()

                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                Return True
            Else
                xtcFV.SelectedTabPage = tpDatosFactura
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns True with no rows, since there is nothing to commit. The order matters: validation
    ''' first, then DoValidate pushes typed text from the date editor, EndEdit commits the invoice
    ''' row, and finally the focused grid view closes its cell editor and posts the row. Without
    ''' those last steps, a half-typed delivery-note cell would not reach the dataset. The cast
    ''' requires the focused view to be a GridView.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsFacturasVenta.Count > 0 Then
                ValidaFormulario()
                If Me.DxErrorProvider1.HasErrors = False Then
                    dtFechaAlta.DoValidate()
                    bsFacturasVenta.EndEdit()

                    Dim gv As GridView = CType(dgAlbaranes.FocusedView, GridView)
                    gv.CloseEditor()
                    gv.UpdateCurrentRow()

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

#End Region

#Region "Graba y Valida"
    ''' <summary>
    ''' The column is read by name through the row indexer because the typed property of a typed
    ''' DataSet throws on DBNull. The mark is cleared when no invoice is loaded.
    ''' </summary>
    Private Sub ValidaCliente()
        Try
            If bsFacturasVenta.Count > 0 Then
                If IsDBNull(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow)(FacturasVentaDS1.Facturas_Venta.ClienteIDColumn.ColumnName)) Then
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
    ''' Empty or blank text after Trim is marked as required. Otherwise ExisteCodigo receives the
    ''' current IDFacturaVenta together with the trimmed code, and a True result marks the code as a
    ''' duplicate. With no rows the mark is cleared.
    ''' </summary>
    Private Sub ValidaCodigo()
        Try
            If bsFacturasVenta.Count > 0 Then
                If Trim(txtCodigo.Text) <> String.Empty Then
                    If FacturasVentaDS.ExisteCodigo(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta, Trim(txtCodigo.Text)) Then
                        DxErrorProvider1.SetError(txtCodigo, "Ya existe un elemento con el mismo valor.")
                    Else
                        DxErrorProvider1.SetError(txtCodigo, String.Empty)
                    End If
                Else
                    DxErrorProvider1.SetError(txtCodigo, "Valor Obligatorio.")
                End If
            Else
                DxErrorProvider1.SetError(txtCodigo, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Callers decide by DxErrorProvider1.HasErrors after this runs, not by a return value.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaCliente()
            ValidaCodigo()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' e.Cancel is never set, so focus can leave the field while the error mark stays visible.
    ''' Errors are shown here instead of propagating, because this is an event handler.
    ''' </summary>
    Private Sub txtCodigo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCodigo.Validating
        Try
            ValidaCodigo()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Clears only the two marks that ValidaCliente and ValidaCodigo set.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            DxErrorProvider1.SetError(linkCliente, String.Empty)
            DxErrorProvider1.SetError(txtCodigo, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Otras Funciones"
    ''' <summary>
    ''' Append commits the current invoice first and adds nothing if it is invalid. After Nuevo,
    ''' MoveLast selects the newest row, and Handled stops the navigator's own append. Remove is
    ''' allowed only when SePuedeModificar is True, and the deletion stays in the dataset until the
    ''' next Guardar. Movement buttons are blocked while the current row has validation errors. The
    ''' screen is refreshed after every button.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If TerminaEdicion() Then
                        FacturasVentaDS1.Nuevo()
                        bsFacturasVenta.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If FacturasVentaDS.SePuedeModificar(CType(bsFacturasVenta.Current.Row, FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta) Then
                        bsFacturasVenta.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.NextPage, DevExpress.XtraEditors.NavigatorButtonType.Last
                    If TerminaEdicion() = False Then
                        e.Handled = True
                    End If
            End Select
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each text editor takes its maximum length from the dataset schema, so overlong input is
    ''' refused while typing instead of failing on save.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            txtCIF.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.CIFColumn.MaxLength
            txtCodigo.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.CodigoColumn.MaxLength
            txtCodPostal.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.CodPostalColumn.MaxLength
            txtDireccion.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.DireccionColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = FacturasVentaDS1.Facturas_Venta.RazonSocialColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Two decimals give "0.00" and four give "0.0000". For example, a price of 12.5 shows as 12.50
    ''' or as 12.5000. A value of 3 or any other value leaves the column's existing format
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
                Case 3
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
    ''' Clearing the dataset leaves no rows, so ActualizaCambiosPantalla takes its empty branch,
    ''' which locks the controls and empties the delivery-note grid.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            FacturasVentaDS1.Clear()
            LimpiaErrores()
            ActualizaCambiosPantalla()
            txtCodigo.Focus()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Any change of current row, including clearing and loading, rebuilds the screen state for
    ''' that row.
    ''' </summary>
    Private Sub bsFacturasVenta_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsFacturasVenta.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when the invoice has no client. The client is loaded only when OpenForm returns
    ''' True.
    ''' </summary>
    Private Sub linkClienteID_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkClienteID.OpenLink
        Try
            If bsFacturasVenta.Count > 0 Then
                If IsDBNull(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow)(FacturasVentaDS1.Facturas_Venta.ClienteIDColumn.ColumnName)) = False Then
                    Dim c As New fClientes
                    If Comun.OpenForm(c, CType(Me.ParentForm, fPrincipal), True) Then c.Cargar(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).ClienteID)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Controls are enabled only when SePuedeModificar allows editing the current invoice. The
    ''' delivery-note grid collapses its details and then filters to this invoice; for example,
    ''' invoice 57 gives the filter "FacturaVentaID=57". A null header field leaves the previous
    ''' title in place. The code is revalidated on every refresh.
    ''' </summary>
    Public Sub ActualizaCambiosPantalla()
        Try
            If bsFacturasVenta.Count > 0 Then
                If IsDBNull(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow)(FacturasVentaDS1.CampoCabecera)) = False Then
                    Me.Text = Formularios.Titulo(Me, CStr(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow)(FacturasVentaDS1.CampoCabecera)))
                End If

                If FacturasVentaDS.SePuedeModificar(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta) Then
                    Comun.ActivarDesactivarControles(Me, True)
                Else
                    Comun.ActivarDesactivarControles(Me, False)
                End If

                'Cargamos el grid de albaranes de venta
                gvAlbaranes.CollapseAllDetails()
                bsAlbaranesVenta.Filter = "FacturaVentaID=" & CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta

                If FacturasVentaDS.FacturaCobrada(CType(bsFacturasVenta.Current.row, FacturasVentaDS.Facturas_VentaRow).IDFacturaVenta) Then
                    lblCobrada.Visible = True
                Else
                    lblCobrada.Visible = False
                End If

                ValidaCodigo()
            Else
                'Cargamos el titulo general del programa
                Me.Text = Formularios.Titulo(Me, Nothing)
                Comun.ActivarDesactivarControles(Me, False)

                'No cargamos el grid de albaranes de venta
                bsAlbaranesVenta.Filter = "1=0"
            End If
        Catch ex As Exception
            ' With no rows, the filter "1=0" matches nothing, so the grid shows no delivery notes.
            Throw ex
        End Try
    End Sub


#Region "Variacion Financiera"

    ''' <summary>
    ''' Validating on each change that parses as a number writes the amount to the row immediately
    ''' instead of waiting for focus to leave. Empty or non-numeric text is skipped, and nothing
    ''' runs while Cargando is True.
    ''' </summary>
    Private Sub txtImporteVariacionF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtImporteVariacionF.TextChanged
        Try
            If Not Cargando AndAlso Trim(txtImporteVariacionF.Text) <> String.Empty AndAlso IsNumeric(Trim(txtImporteVariacionF.Text)) Then
                txtImporteVariacionF.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' ResetCurrentItem makes every control bound to the invoice reread the row after the amount is
    ''' committed. It uses the same guards as the TextChanged handler.
    ''' </summary>
    Private Sub txtImporteVariacionF_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtImporteVariacionF.Validated
        Try
            If Not Cargando AndAlso Trim(txtImporteVariacionF.Text) <> String.Empty AndAlso IsNumeric(Trim(txtImporteVariacionF.Text)) Then
                bsFacturasVenta.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Commits the selected variation type to the row as soon as its text changes, except while
    ''' Cargando is True.
    ''' </summary>
    Private Sub cboVariacionFinanciera_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVariacionFinanciera.TextChanged
        Try
            If Not Cargando Then
                cboVariacionFinanciera.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the bound controls after the variation type is committed.
    ''' </summary>
    Private Sub cboVariacionFinanciera_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVariacionFinanciera.Validated
        Try
            If Not Cargando Then
                bsFacturasVenta.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Commits the chosen radio option immediately, except while Cargando is True, so the Validated
    ''' handler can refresh the bound controls.
    ''' </summary>
    Private Sub rbPorcVariacionF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPorcVariacionF.SelectedIndexChanged
        Try
            If Not Cargando Then
                rbPorcVariacionF.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Rereads the current row into the bound controls after the radio choice is committed.
    ''' </summary>
    Private Sub rbPorcVariacionF_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPorcVariacionF.Validated
        Try
            If Not Cargando Then
                bsFacturasVenta.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Commits the payment method as soon as its text changes. Unlike the variation controls, there
    ''' is no ResetCurrentItem afterwards.
    ''' </summary>
    Private Sub cboFormasPago_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFormasPago.TextChanged
        Try
            If Not Cargando Then
                cboFormasPago.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
