' Loads, checks and saves purchase invoices held in FacturasCompraDS1, and keeps the screen in
' step with the current row of bsFacturasCompra. The lookup dialogs opened through
' Comun.AbrirMantenimiento return an ArrayList of IDs, and Cargar passes that list to the dataset.
' The save button and the navigator both go through TerminaEdicion, which runs the validators,
' reads DxErrorProvider1.HasErrors and commits pending edits before the dataset is saved or the
' row changes. ActualizaCambiosPantalla, run after clearing, navigating and saving and from the
' CurrentChanged handler, sets the title, enables or disables controls, filters the delivery notes
' and shows the paid label. The Cargando flag stops the amount and variation handlers from
' refreshing the row while data is loading.
Imports System.Data.SqlClient

Imports EnlaceDatos.TiposDatos
Imports EnlaceDatos.Recursos

Imports EnlaceDatos

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Partial Public Class fFacturasCompra
    Inherits DevExpress.XtraEditors.XtraForm

    '*********************************************************
    'Eventos
    '*********************************************************

    Private Sub linkFactura_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFactura.OpenLink
        ' Restricts the lookup by date when DameNumMesesLimite is positive. For example, a value
        ' of 6 gives the filter Facturas_Compra.Fecha >= the date from
        ' DameFechaLimiteBusquedas(6), formatted by FechaSQL. A value of 0 or less loads every
        ' invoice.
        Try
            Dim dsFacturasCompra As New FacturasCompraDS
            Dim lngNumMesesLimite As Integer
            lngNumMesesLimite = EnlaceDatos.Comun.DameNumMesesLimite
            If lngNumMesesLimite > 0 Then
                dsFacturasCompra.CargarMantenimiento("Facturas_Compra.Fecha >= '" & EnlaceDatos.Comun.FechaSQL(EnlaceDatos.Comun.DameFechaLimiteBusquedas(lngNumMesesLimite)) & "'")
            Else
                dsFacturasCompra.CargarMantenimiento()
            End If
            ' The dialog returns the chosen invoice IDs. If the list is empty, Cargar does
            ' nothing, so the invoices already on screen stay.
            Dim alResult As System.Collections.ArrayList = Comun.AbrirMantenimiento(dsFacturasCompra, Me.Text, False, True)
            Me.Cargar(alResult)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike linkFactura_OpenLink, this lookup ignores the month limit and always loads the full
    ''' list.
    ''' </summary>
    Private Sub btnBusquedaCompleta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBusquedaCompleta.Click
        Try
            Dim dsFacturasCompra As New FacturasCompraDS
            dsFacturasCompra.CargarMantenimiento()
            Dim alResult As System.Collections.ArrayList = Comun.AbrirMantenimiento(dsFacturasCompra, Me.Text, False, True)
            Me.Cargar(alResult)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Changes the supplier of the invoice on screen, so it does nothing when no invoice is loaded.
    ''' </summary>
    Private Sub linkProveedor_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedor.OpenLink
        Try
            If bsFacturasCompra.Count > 0 Then
                Dim dsProveedores As New ProveedoresDS
                dsProveedores.CargarMantenimiento()
                Dim alResult As System.Collections.ArrayList = Comun.AbrirMantenimiento(dsProveedores, Me.Text, False, False)
                If alResult.Count > 0 Then
                    ' Only the first returned ID is used. ResetCurrentItem then refreshes the
                    ' bound controls so the new supplier's data appears without moving the row.
                    CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).ProveedorID = alResult.Item(0)
                    bsFacturasCompra.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    '*********************************************************
    'Métodos públicos
    '*********************************************************
    Public Overloads Sub Cargar(ByVal IDFactura As Integer)
        ' Wraps a single ID in a one-item list so that both overloads share the same loading path.
        Try
            Dim alParam As New ArrayList
            alParam.Add(IDFactura)
            Cargar(alParam)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overloads Sub Cargar(ByVal IDFacturas As ArrayList)
        Try
            ' An empty list loads nothing and leaves the current data untouched.
            If IDFacturas.Count > 0 Then
                FacturasCompraDS1.Cargar(IDFacturas)
                ' Runs after loading so that the error mark on the supplier's invoice number
                ' matches the row that was just loaded.
                ValidaCodigoProveedor()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    '*********************************************************
    'Métodos privados
    '*********************************************************
    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        ' Guardar lets its exceptions through to this handler, which sorts them into concurrency
        ' conflicts, SQL errors and anything else.
        Try
            Guardar()
        Catch exConcurrency As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." + Chr(13) + Chr(10) + _
                            " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The loaded IDs are read before LimpiarFormulario clears the dataset; after the
                ' clear they would be gone and nothing could be reloaded.
                Dim alIds As ArrayList = FacturasCompraDS1.DameIDsCargados
                Me.LimpiarFormulario()
                Me.Cargar(alIds)
            End If
        Catch exSQL As SqlException
            ' 2627 is SQL Server's error number for a duplicate key, here a repeated invoice
            ' number. The message sends the user to the invoice counter, and ValidaFormulario
            ' re-marks the form's errors. Any other SqlException number is shown as is.
            If exSQL.Number = 2627 Then
                MsgBox("El Número de Factura introducido ya existe en la Base de Datos." + Chr(13) + Chr(10) + "Asegúrese de que el contador de Facturas de la pantalla Empresas, apunta a un número que no haya sido utilizado previamente.", _
                       MsgBoxStyle.OkOnly, Me.Text)
                Me.ValidaFormulario()
            Else
                Comun.MsgBox(exSQL, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        ' Asks for confirmation only when there are rows to lose. An empty form is left as it is
        ' without a prompt.
        Try
            If bsFacturasCompra.Count > 0 Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    Me.LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False without touching the database when validation fails. It then switches to the
    ''' invoice data tab, where the error marks sit.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If Me.TerminaEdicion Then
                Me.FacturasCompraDS1.Guardar()
                ' Refreshes the title, the enabled controls and the paid label after the save,
                ' because these depend on the saved row's state.
                Me.ActualizaCambiosPantalla()
                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                Return True
            Else
                Me.xtcFC.SelectedTabPage = Me.tpDatosFactura
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns True when there are no rows, so Append and navigation can go ahead on an empty form.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsFacturasCompra.Count > 0 Then
                Me.ValidaFormulario()
                ' ValidaFormulario records its results only in DxErrorProvider1, so HasErrors is
                ' the single test that decides whether edits are committed.
                If Not Me.DxErrorProvider1.HasErrors Then
                    ' DoValidate pushes the typed date into the bound row before EndEdit, so the
                    ' value is not lost when the edit is committed.
                    Me.dtFechaAlta.DoValidate()
                    bsFacturasCompra.EndEdit()

                    ' Closes the delivery note grid's active cell editor and commits that row, so
                    ' a half-typed cell reaches the dataset before it is saved or the row changes.
                    Dim dgVista As DevExpress.XtraGrid.Views.Grid.GridView = Me.dgAlbaranes.FocusedView
                    dgVista.CloseEditor()
                    dgVista.UpdateCurrentRow()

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

    ''' <summary>
    ''' Marks the supplier link as required while the current invoice has a null ProveedorID. An
    ''' empty error string clears the mark, and with no rows the mark is always cleared.
    ''' </summary>
    Private Sub ValidaProveedor()
        Try
            If bsFacturasCompra.Count > 0 Then
                If IsDBNull(CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).Item(FacturasCompraDS1.Facturas_Compra.ProveedorIDColumn.ColumnName)) Then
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

    ''' <summary>
    ''' Checks the supplier's own invoice number. It must be non-blank, and ExisteCodigoProveedor is
    ''' asked about it together with the current invoice ID and supplier. A missing supplier also
    ''' gives "Valor Obligatorio" on this field, because the number cannot be checked without one.
    ''' </summary>
    Private Sub ValidaCodigoProveedor()
        Try
            If bsFacturasCompra.Count > 0 Then
                If Trim(Me.txtCodigoProveedor.Text) <> String.Empty And
                    Not IsDBNull(CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).Item(FacturasCompraDS1.Facturas_Compra.ProveedorIDColumn.ColumnName)) Then
                    Dim RowCurrent As FacturasCompraDS.Facturas_CompraRow = CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow)
                    If FacturasCompraDS.ExisteCodigoProveedor(RowCurrent.IDFacturaCompra, Trim(txtCodigoProveedor.Text), RowCurrent.ProveedorID) Then
                        DxErrorProvider1.SetError(Me.txtCodigoProveedor, "Ya existe un elemento con el mismo valor.")
                    Else
                        DxErrorProvider1.SetError(Me.txtCodigoProveedor, String.Empty)
                    End If
                    ' Only the local reference is dropped here. The row itself stays in the
                    ' dataset.
                    RowCurrent = Nothing
                Else
                    DxErrorProvider1.SetError(Me.txtCodigoProveedor, "Valor Obligatorio.")
                End If
            Else
                DxErrorProvider1.SetError(Me.txtCodigoProveedor, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only marks or clears the error. e.Cancel is left unchanged, so focus still leaves the field
    ''' even when the value is a duplicate.
    ''' </summary>
    Private Sub txtCodigoProveedor_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCodigoProveedor.Validating
        Try
            ValidaCodigoProveedor()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs both header checks in order. Their only output is the state of DxErrorProvider1, which
    ''' TerminaEdicion and the duplicate-number handler depend on.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            Me.ValidaProveedor()
            ValidaCodigoProveedor()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Also clears txtCodigo, which neither validator in this class sets, so any mark placed there
    ''' elsewhere is removed when the form is cleared.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            Me.DxErrorProvider1.SetError(Me.linkProveedor, String.Empty)
            Me.DxErrorProvider1.SetError(Me.txtCodigo, String.Empty)
            Me.DxErrorProvider1.SetError(Me.txtCodigoProveedor, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                ' A new invoice is added only after the current one validates and commits.
                ' MoveLast then moves to the row that Nuevo created.
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If Me.TerminaEdicion Then
                        Me.FacturasCompraDS1.Nuevo()
                        Me.bsFacturasCompra.MoveLast()
                    End If
                    ' Handled stops the navigator's default action, so the new row comes only from
                    ' Nuevo.
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    ' Deletion is allowed only when SePuedeModificar accepts the current invoice
                    ' ID. Otherwise the row stays and the user is told it has dependencies.
                    If FacturasCompraDS.SePuedeModificar(CType(Me.bsFacturasCompra.Current.Row, FacturasCompraDS.Facturas_CompraRow).IDFacturaCompra) Then
                        Me.bsFacturasCompra.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Next, _
                     DevExpress.XtraEditors.NavigatorButtonType.Prev, _
                     DevExpress.XtraEditors.NavigatorButtonType.NextPage, _
                     DevExpress.XtraEditors.NavigatorButtonType.PrevPage, _
                     DevExpress.XtraEditors.NavigatorButtonType.First, _
                     DevExpress.XtraEditors.NavigatorButtonType.Last
                    ' Move buttons keep their default behaviour when validation passes. When it
                    ' fails, Handled cancels the move, so the user stays on the invalid row.
                    If Not Me.TerminaEdicion Then
                        e.Handled = True
                    End If
            End Select
            ' Runs after every navigator button so that the enabled state, title and filter follow
            ' the row now current.
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Takes each text box limit from the length of its dataset column, so typed text cannot be
    ''' longer than the column can store.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            Me.txtCIF.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.CIFColumn.MaxLength
            Me.txtCodigo.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.CodigoColumn.MaxLength
            Me.txtCodPostal.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.CodPostalColumn.MaxLength
            Me.txtDireccion.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.DireccionColumn.MaxLength
            Me.txtNombreComercial.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.NombreComercialColumn.MaxLength
            Me.txtPais.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.PaisColumn.MaxLength
            Me.txtPoblacion.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.PoblacionColumn.MaxLength
            Me.txtProvincia.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.ProvinciaColumn.MaxLength
            Me.txtRazonSocial.Properties.MaxLength = FacturasCompraDS1.Facturas_Compra.RazonSocialColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub CargaDecimales()
        Try
            ' With 2 decimals the price column shows "0.00", so 12.5 appears as 12.50. With 4 it
            ' shows "0.0000", giving 12.5000. A value of 3, or any other value, leaves the
            ' column's existing format.
            Select Case EnlaceDatos.Comun.DameNumDecimales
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
    ''' Clears the data first, so that ActualizaCambiosPantalla takes its no-rows path: title reset,
    ''' controls disabled and delivery notes hidden. Focus then returns to the invoice number.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            FacturasCompraDS1.Clear()
            LimpiaErrores()
            Me.ActualizaCambiosPantalla()
            Me.txtCodigo.Focus()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Any change of current row, including one caused by loading or clearing, re-applies the
    ''' screen state.
    ''' </summary>
    Private Sub bsFacturasCompra_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsFacturasCompra.CurrentChanged
        Try
            Me.ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the supplier form for the current invoice's supplier and does nothing while
    ''' ProveedorID is null. The supplier is loaded only when OpenForm returns True.
    ''' </summary>
    Private Sub linkProveedorID_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedorID.OpenLink
        Try
            If bsFacturasCompra.Count > 0 Then
                If Not IsDBNull(CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).Item(FacturasCompraDS1.Facturas_Compra.ProveedorIDColumn.ColumnName)) Then
                    Dim frmProveedores As New fProveedores
                    If Comun.OpenForm(frmProveedores, Me.ParentForm, True) Then
                        frmProveedores.Cargar(CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).ProveedorID)
                    End If
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Public Sub ActualizaCambiosPantalla()
        Try
            If bsFacturasCompra.Count > 0 Then
                ' The title is changed only when the header field has a value. A null header keeps
                ' the previous title.
                If Not IsDBNull(CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).Item(FacturasCompraDS1.CampoCabecera)) Then
                    Me.Text = Formularios.Titulo(Me, CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).Item(FacturasCompraDS1.CampoCabecera))
                End If
                ' Enables the form's controls only for invoices that SePuedeModificar accepts, so
                ' other invoices are shown read-only.
                If FacturasCompraDS.SePuedeModificar(CType(Me.bsFacturasCompra.Current.Row, FacturasCompraDS.Facturas_CompraRow).IDFacturaCompra) Then
                    Comun.ActivarDesactivarControles(Me, True)
                Else
                    Comun.ActivarDesactivarControles(Me, False)
                End If
                ' Shows only this invoice's delivery notes. For example, invoice 57 gives the
                ' filter "FacturaCompraID=57".
                Me.bsAlbaranesCompra.Filter = "FacturaCompraID=" & CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).IDFacturaCompra
                If FacturasCompraDS.FacturaCobrada(CType(bsFacturasCompra.Current.row, FacturasCompraDS.Facturas_CompraRow).IDFacturaCompra) Then
                    lblCobrada.Visible = True
                Else
                    lblCobrada.Visible = False
                End If
            Else
                Me.Text = Formularios.Titulo(Me, Nothing)
                Comun.ActivarDesactivarControles(Me, False)
                ' "1=0" is never true, so the delivery note grid shows no rows when no invoice is
                ' loaded.
                Me.bsAlbaranesCompra.Filter = "1=0"
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub txtImporteVariacionF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtImporteVariacionF.TextChanged
        Try
            ' Validates while typing, but only for non-blank numeric text. Text such as "-" alone
            ' is skipped. DoValidate raises Validated, which refreshes the row's dependent values.
            If Not Cargando AndAlso Trim(Me.txtImporteVariacionF.Text) <> String.Empty AndAlso IsNumeric(Trim(Me.txtImporteVariacionF.Text)) Then
                Me.txtImporteVariacionF.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtImporteVariacionF_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtImporteVariacionF.Validated
        Try
            If Not Cargando AndAlso Trim(Me.txtImporteVariacionF.Text) <> String.Empty AndAlso IsNumeric(Trim(Me.txtImporteVariacionF.Text)) Then
                ' ResetCurrentItem re-reads the current row into every bound control, so values
                ' that depend on this amount show up at once.
                bsFacturasCompra.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtBaseRetencion_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBaseRetencion.Validated
        Try
            ' The same numeric guard as the variation amount applies here. Blank or non-numeric
            ' text causes no refresh.
            If Not Cargando AndAlso Trim(Me.txtBaseRetencion.Text) <> String.Empty AndAlso IsNumeric(Trim(Me.txtBaseRetencion.Text)) Then
                bsFacturasCompra.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtRetencion_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRetencion.Validated
        Try
            ' The same numeric guard applies to the retention rate before the bound controls are
            ' refreshed.
            If Not Cargando AndAlso Trim(Me.txtRetencion.Text) <> String.Empty AndAlso IsNumeric(Trim(Me.txtRetencion.Text)) Then
                bsFacturasCompra.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub cboVariacionFinanciera_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVariacionFinanciera.TextChanged
        Try
            ' No numeric check is needed here. Any change of selection is validated unless data is
            ' loading.
            If Not Cargando Then
                Me.cboVariacionFinanciera.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub cboVariacionFinanciera_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVariacionFinanciera.Validated
        Try
            ' Refreshes the bound controls after a change of the financial variation selection, so
            ' dependent values are re-read.
            If Not Cargando Then
                bsFacturasCompra.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub rbPorcVariacionF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPorcVariacionF.SelectedIndexChanged
        Try
            ' Validates the percentage option as soon as it changes, so Validated refreshes the
            ' row without waiting for focus to leave.
            If Not Cargando Then
                Me.rbPorcVariacionF.DoValidate()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub rbPorcVariacionF_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPorcVariacionF.Validated
        Try
            ' Re-reads the current row into the bound controls after the percentage option
            ' changes.
            If Not Cargando Then
                bsFacturasCompra.ResetCurrentItem()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAñadirAlbaran_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAñadirAlbaran.Click
        Try
            ' Requires a supplier, because only that supplier's delivery notes that have not yet
            ' been invoiced are offered.
            If bsFacturasCompra.Count > 0 AndAlso Not IsDBNull(CType(bsFacturasCompra.Current.Row, FacturasCompraDS.Facturas_CompraRow).Item(FacturasCompraDS1.Facturas_Compra.ProveedorIDColumn.ColumnName)) Then
                Dim MAlbaranesCompra As New AlbaranesCompraDS
                MAlbaranesCompra.CargarMantenimientoNoFacturados(CType(bsFacturasCompra.Current.Row, FacturasCompraDS.Facturas_CompraRow).ProveedorID)
                Dim alResult As ArrayList = Comun.AbrirMantenimiento(MAlbaranesCompra, Me.Text, False, True)
                If alResult.Count > 0 Then
                    ' Passes the chosen delivery note IDs together with the current invoice ID to
                    ' the dataset. If nothing is chosen, the invoice is left unchanged.
                    FacturasCompraDS1.FacturaAlbaranes(alResult, CType(bsFacturasCompra.Current.Row, FacturasCompraDS.Facturas_CompraRow).IDFacturaCompra)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
