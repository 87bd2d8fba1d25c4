' Supplier maintenance form: suppliers are loaded by ID together with their tariffs, purchase
' orders, delivery notes and invoices, edited through bound controls and a data navigator, and
' saved with their tariffs in one call. Edits flow from the controls into ProveedoresDS1 and
' TarifasDS1, and those two datasets are what the close check inspects for unsaved changes.
' TerminaEdicion must run before saving or moving between records: it validates payment days and
' the accounting account through DxErrorProvider1 and commits pending control and grid edits. On a
' concurrency conflict, the IDs already loaded are read back so the same suppliers can be reloaded
' after clearing.
Imports EnlaceDatos.Comun
Imports EnlaceDatos.Utiles
Imports EnlaceDatos.Enumerados

Partial Public Class fProveedores
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

    ''' <summary>
    ''' Opens the supplier maintenance list and loads whatever IDs it returns; an empty result loads
    ''' nothing because Cargar ignores an empty list.
    ''' </summary>
    Private Sub linkProveedor_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedor.OpenLink
        Try
            Dim dsProveedor As New EnlaceDatos.ProveedoresDS
            dsProveedor.CargarMantenimiento()
            Dim oIDs As ArrayList
            oIDs = AbrirMantenimiento(dsProveedor, Me.Text, False, True)
            Call Cargar(oIDs)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Save button; Guardar rethrows its exceptions so a concurrency conflict can be told apart
    ''' from other errors here.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Call Guardar()

        Catch ex As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", _
                      MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The loaded IDs are read before LimpiarFormulario empties the datasets;
                ' afterwards they could no longer be recovered for the reload.
                Dim I As ArrayList

                I = ProveedoresDS1.DameIDsCargados()
                Call LimpiarFormulario()
                Call Cargar(I)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' TerminaEdicion runs first so edits still sitting in controls or the tariff grid reach the
    ''' datasets before TieneCambios is checked. Yes saves and keeps the form open if the save is
    ''' refused, Cancel keeps it open, and No closes it and drops the changes.
    ''' </summary>
    Private Sub fProveedores_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Call TerminaEdicion()

            If ProveedoresDS1.TieneCambios Or (TarifasDS1.TieneCambios) Then

                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        If Guardar() = False Then e.Cancel = True
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If

        Catch ex As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", _
                      MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' Same reload as the save button, but closing is then cancelled so the user sees
                ' the fresh data; if the user declines the reload, e.Cancel stays unset and the
                ' form closes.
                Dim I As ArrayList
                I = ProveedoresDS1.DameIDsCargados()
                Call LimpiarFormulario()
                Call Cargar(I)
                e.Cancel = True
            End If
        Catch ex As Exception
            ' Any other error keeps the form open so unsaved work is not lost.
            MsgBox(ex, Me.Text)
            e.Cancel = True

        End Try
    End Sub

    ''' <summary>
    ''' Convenience overload that wraps one supplier ID in a list for the main Cargar.
    ''' </summary>
    Public Sub Cargar(ByVal IDProveedor As Integer)
        Try
            Dim aIDs As New ArrayList
            aIDs.Add(IDProveedor)
            Call Cargar(aIDs)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing for an empty list. Otherwise it loads the suppliers and their tariffs, then
    ''' fills orders, delivery notes and invoices with a filter string of the form ProveedorID IN
    ''' (...), built from ArrayListToString of the same IDs.
    ''' </summary>
    Public Sub Cargar(ByVal IDProveedores As ArrayList)
        Try
            If IDProveedores.Count > 0 Then
                ProveedoresDS1.Cargar(IDProveedores)
                TarifasDS1.CargarProveedor(IDProveedores)
                OrdenesCompraDS1.CargarMantenimientoOrdenesCompra("ProveedorID IN (" & ArrayListToString(IDProveedores) & ")", True)
                AlbaranesCompraDS1.CargarMantenimiento("ProveedorID IN (" & ArrayListToString(IDProveedores) & ")", True)
                FacturasCompraDS1.CargarMantenimiento("ProveedorID IN (" & ArrayListToString(IDProveedores) & ")")
            End If
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub


    ''' <summary>
    ''' Returns False without touching the database when pending edits cannot be committed because
    ''' of validation errors. Otherwise it saves suppliers and tariffs through
    ''' ProveedoresDS1.Guardar, refreshes the screen and confirms. Errors are rethrown so callers
    ''' can react to DBConcurrencyException.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If Not TerminaEdicion() Then Return False

            ProveedoresDS1.Guardar(TarifasDS1)
            Call ActualizaCambiosPantalla()
            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            Return True
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function

    ''' <summary>
    ''' With no supplier rows there is nothing to commit, so it returns True. Otherwise it
    ''' validates, then ends editing on the date editors, the binding source and the focused tariff
    ''' grid view, so a half-typed cell is written into TarifasDS1.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean

        Try
            If bsProveedores.Count > 0 Then
                ValidaFormulario()
                ' Exit Function leaves the default Boolean, False, which callers treat as "do not
                ' save or navigate".
                If DxErrorProvider1.HasErrors Then Exit Function

                dtFechaAlta.DoValidate()
                dtFechaBaja.DoValidate()
                bsProveedores.EndEdit()
                With CType(dgTarifas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                    .CloseEditor()
                    .UpdateCurrentRow()
                End With
                Return True
            Else
                Return True
            End If

        Catch ex As Exception
            Throw (ex)
        End Try

    End Function

    ''' <summary>
    ''' The same rules apply to each of the three payment-day boxes. Blank is accepted, non-numeric
    ''' text is flagged, and 0 means no day, so the row column is set to null. A value from 1 to 31
    ''' is accepted; for example 15 passes and 32 is flagged.
    ''' </summary>
    Private Sub ValidaDiasPago()
        Try

            If bsProveedores.Count > 0 Then

                If Trim(txtDiaPago1.Text) <> String.Empty Then
                    If Not IsNumeric(Trim(txtDiaPago1.Text)) Then
                        DxErrorProvider1.SetError(txtDiaPago1, "Formato Incorrecto.")
                    Else
                        ' Zero is not kept as a value: the matching DiaPago column of the current
                        ' supplier row is set to null, and the box is refreshed to show the
                        ' cleared field.
                        If CInt(Trim(txtDiaPago1.Text)) = 0 Then
                            CType(bsProveedores.Current.Row, EnlaceDatos.ProveedoresDS.ProveedoresRow).SetDiaPago1Null()
                            txtDiaPago1.Refresh()

                            DxErrorProvider1.SetError(txtDiaPago1, String.Empty)

                        Else

                            If CInt(Trim(txtDiaPago1.Text)) < 1 Or CInt(Trim(txtDiaPago1.Text)) > 31 Then
                                DxErrorProvider1.SetError(txtDiaPago1, "Formato Incorrecto.")
                            Else
                                DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
                            End If
                        End If

                    End If
                Else
                    DxErrorProvider1.SetError(txtDiaPago1, String.Empty)

                End If
                If Trim(txtDiaPago2.Text) <> String.Empty Then
                    If Not IsNumeric(Trim(txtDiaPago2.Text)) Then
                        DxErrorProvider1.SetError(txtDiaPago2, "Formato Incorrecto.")
                    Else
                        If CInt(Trim(txtDiaPago2.Text)) = 0 Then
                            CType(bsProveedores.Current.Row, EnlaceDatos.ProveedoresDS.ProveedoresRow).SetDiaPago2Null()
                            txtDiaPago2.Refresh()
                            DxErrorProvider1.SetError(txtDiaPago2, String.Empty)

                        Else

                            If CInt(Trim(txtDiaPago2.Text)) < 1 Or CInt(Trim(txtDiaPago2.Text)) > 31 Then
                                DxErrorProvider1.SetError(txtDiaPago2, "Formato Incorrecto.")

                            Else
                                DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
                            End If
                        End If

                    End If
                Else
                    DxErrorProvider1.SetError(txtDiaPago2, String.Empty)

                End If
                If Trim(txtDiaPago3.Text) <> String.Empty Then

                    If Not IsNumeric(Trim(txtDiaPago3.Text)) Then
                        DxErrorProvider1.SetError(txtDiaPago3, "Formato Incorrecto.")
                    Else
                        If CInt(Trim(txtDiaPago3.Text)) = 0 Then
                            CType(bsProveedores.Current.Row, EnlaceDatos.ProveedoresDS.ProveedoresRow).SetDiaPago3Null()
                            txtDiaPago3.Refresh()
                            DxErrorProvider1.SetError(txtDiaPago3, String.Empty)

                        Else
                            If CInt(Trim(txtDiaPago3.Text)) < 1 Or CInt(Trim(txtDiaPago3.Text)) > 31 Then
                                DxErrorProvider1.SetError(txtDiaPago3, "Formato Incorrecto.")
                            Else
                                DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
                            End If

                        End If
                    End If

                Else
                    DxErrorProvider1.SetError(txtDiaPago3, String.Empty)

                End If
            Else
                ' With no supplier loaded, any earlier marks are cleared so stale errors do not
                ' make HasErrors block later actions.
                DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
                DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
                DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
            End If

        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub
    ''' <summary>
    ''' The account may be blank or numeric; anything else is flagged, and Exit Sub skips the
    ''' clearing line so the error stays set.
    ''' </summary>
    Private Sub ValidaCuentaContable()

        Try

            If bsProveedores.Count > 0 Then

                If Trim(txtCtaContable.Text) <> String.Empty Then
                    If Not IsNumeric(Trim(txtCtaContable.Text)) Then
                        DxErrorProvider1.SetError(txtCtaContable, "Formato Incorrecto.")
                        Exit Sub
                    End If
                End If

                DxErrorProvider1.SetError(txtCtaContable, String.Empty)
            Else
                DxErrorProvider1.SetError(txtCtaContable, String.Empty)
            End If

        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns no value; callers read DxErrorProvider1.HasErrors instead. Both validators run so
    ''' every checked field's mark is refreshed together.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try

            Call ValidaDiasPago()
            Call ValidaCuentaContable()

        Catch ex As Exception
            Throw (ex)
        End Try
    End Function
    ''' <summary>
    ''' Any of the three boxes revalidates all three. e.Cancel is never set, so focus can leave an
    ''' invalid box; the error only blocks saving and navigation through TerminaEdicion.
    ''' </summary>
    Private Sub txtDiasPago_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDiaPago1.Validating, txtDiaPago2.Validating, txtDiaPago3.Validating
        Try
            Call ValidaDiasPago()
        Catch ex As Exception
            MsgBox(ex, Me.Text)

        End Try
    End Sub

    Private Sub txtCtaContable_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCtaContable.Validating
        Try
            Call ValidaCuentaContable()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Clears the marks on the four fields the validators can flag, used when the form is emptied.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try

            DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
            DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
            DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
            DxErrorProvider1.SetError(txtCtaContable, String.Empty)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Append and Remove are handled here and marked Handled so the navigator does not perform its
    ''' own action. The movement buttons are allowed through only if the current record commits.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If TerminaEdicion() Then
                        ' A new supplier is created by the dataset and the binding source moves to
                        ' the last position, where the new row is expected to appear.
                        ProveedoresDS1.Nuevo()
                        bsProveedores.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove

                    If bsProveedores.Count > 0 Then
                        ' Deletion is allowed only when the dataset reports no dependencies for
                        ' this IDProveedor; the supplier's tariffs are removed before the supplier
                        ' row itself.
                        If ProveedoresDS1.SePuedeEliminar(CType(bsProveedores.Current.Row, EnlaceDatos.ProveedoresDS.ProveedoresRow).IDProveedor) Then
                            Call EliminaTarifas()
                            bsProveedores.RemoveCurrent()
                        Else
                            MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.NextPage, DevExpress.XtraEditors.NavigatorButtonType.Last
                    ' Leaving Handled False lets the navigator move; setting it True keeps the
                    ' user on a record with validation errors.
                    If Not TerminaEdicion() Then e.Handled = True

            End Select
            ' Runs after every navigator button so the screen matches the new position or row
            ' count.
            Call ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Text box limits come from the dataset column schema, so typed text cannot exceed the column
    ''' lengths.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            txtCIF.Properties.MaxLength = ProveedoresDS1.Proveedores.CIFColumn.MaxLength
            txtCodPostal.Properties.MaxLength = ProveedoresDS1.Proveedores.CodPostalColumn.MaxLength
            txtContacto.Properties.MaxLength = ProveedoresDS1.Proveedores.ContactoColumn.MaxLength
            txtCtaBancaria.Properties.MaxLength = ProveedoresDS1.Proveedores.CuentaBancariaColumn.MaxLength
            txtDireccion.Properties.MaxLength = ProveedoresDS1.Proveedores.DireccionColumn.MaxLength
            txtEMail.Properties.MaxLength = ProveedoresDS1.Proveedores.EMailColumn.MaxLength
            txtFax.Properties.MaxLength = ProveedoresDS1.Proveedores.FaxColumn.MaxLength
            txtMovil.Properties.MaxLength = ProveedoresDS1.Proveedores.MovilColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = ProveedoresDS1.Proveedores.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = ProveedoresDS1.Proveedores.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = ProveedoresDS1.Proveedores.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = ProveedoresDS1.Proveedores.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = ProveedoresDS1.Proveedores.RazonSocialColumn.MaxLength
            txtTelefono1.Properties.MaxLength = ProveedoresDS1.Proveedores.Telefono1Column.MaxLength
            txtTelefono2.Properties.MaxLength = ProveedoresDS1.Proveedores.Telefono2Column.MaxLength
            txtWeb.Properties.MaxLength = ProveedoresDS1.Proveedores.WebColumn.MaxLength

        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub
    ''' <summary>
    ''' Price formats follow the configured number of decimals: 2 gives "0.00" and 4 gives "0.0000".
    ''' The value 3 and any other value leave the columns with their existing format.
    ''' </summary>
    Private Sub CargaDecimales()
        Try
            Select Case EnlaceDatos.Comun.DameNumDecimales
                Case 2
                    colVentasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colVentasPrecio.DisplayFormat.FormatString = "0.00"

                    coltxtVentasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtVentasPrecio.EditFormat.FormatString = "0.00"
                Case 3

                Case 4
                    colVentasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colVentasPrecio.DisplayFormat.FormatString = "0.0000"


                    coltxtVentasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtVentasPrecio.EditFormat.FormatString = "0.0000"


            End Select
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lookup datasets are filled before anything else; payment forms are loaded with argument 2.
    ''' </summary>
    Private Sub fProveedores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            EstadoDS1.Cargar()
            SectoresDS1.Cargar()
            FormasTarifasDS1.Cargar()
            FormasPagoDS1.CargarTipoEfecto(2)

            ' With AllowNew off, tariff rows cannot be added through the grid's binding source.
            bsTarifas.AllowNew = False

            ' Only tariff forms with TipoTarifaID 1 are offered; the filter stays in place after
            ' later reloads of FormasTarifasDS1.
            bsFormasTarifas.Filter = "TipoTarifaID=1"

            Call CargaMaxLengths()
            Call CargaDecimales()
            rbDocumentos.EditValue = 1
            Call ConfiguraParametrizables()
            Call ActivarDesactivarControles(Me, False)

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Empties both edited datasets without saving, clears validation marks and refreshes the
    ''' screen. It returns no value, so callers ignore the result.
    ''' </summary>
    Private Function LimpiarFormulario() As Boolean
        Try
            TarifasDS1.Clear()
            ProveedoresDS1.Clear()

            LimpiaErrores()
            Call ActualizaCambiosPantalla()
            txtRazonSocial.Focus()
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function

    ''' <summary>
    ''' Asks only when suppliers are loaded; confirming discards unsaved changes without any save
    ''' prompt.
    ''' </summary>
    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If bsProveedores.Count > 0 Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    Call LimpiarFormulario()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the screen state in step whenever the current supplier changes, including after loads
    ''' and clears.
    ''' </summary>
    Private Sub bsProveedores_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsProveedores.CurrentChanged
        Try

            Call ActualizaCambiosPantalla()

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Works only with a current supplier. The first ID returned by the sector maintenance becomes
    ''' its SectorID, and SectoresDS1 is reloaded so the lookup shows sectors created or edited
    ''' there.
    ''' </summary>
    Private Sub linkSector_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSector.OpenLink
        Try
            If bsProveedores.Count > 0 Then
                Dim dsSector As New EnlaceDatos.SectoresDS
                dsSector.Cargar()

                Dim oIDs As ArrayList
                oIDs = AbrirMantenimiento(dsSector, Me.Text, True, False)

                If oIDs.Count > 0 Then CType(bsProveedores.Current.row, EnlaceDatos.ProveedoresDS.ProveedoresRow).SectorID = CInt(oIDs(0))

                Call SectoresDS1.Cargar()

            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The tariff forms dialog is modal. FormasTarifasDS1 is reloaded afterwards so the lookup
    ''' reflects any changes made in it.
    ''' </summary>
    Private Sub linkTarifa_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkTarifa.OpenLink
        Try

            If bsProveedores.Count > 0 Then
                Dim frmFormasTarifas As New fFormasTarifas()
                frmFormasTarifas.ShowDialog()
                Call FormasTarifasDS1.Cargar()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


#End Region


End Class
