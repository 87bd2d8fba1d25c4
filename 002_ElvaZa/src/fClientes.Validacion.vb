' Backs a customer maintenance form. It wires validation, the customer and address navigators,
' lookup loading, bank-account and e-mail checks, and Delete-key clearing of optional lookups to
' the typed datasets behind the binding sources. ActualizaCambiosPantalla is the hub: navigation,
' a change of the current customer and clearing the form all end in it. It filters the tariff,
' order, delivery-note and invoice grids by the current IDCliente. It also fills
' _IDPedidosPendientes and _IDEfectosImpagados, which the nav bar links later hand to other forms.
' Private helpers rethrow errors to their caller, while event handlers show them in a message box.
Imports System.Data.SqlClient
Imports EnlaceDatos
Imports EnlaceDatos.IGF
Imports EnlaceDatos.Comun
Imports EnlaceDatos.Formularios
Imports BRANOTRA

Partial Public Class fClientes
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs the payment-day check before the ledger-account check, so an exception from the first
    ''' stops the second. The Try only rethrows, so any error reaches the caller unchanged.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaDiasPago()
            ValidaCuentaContable()
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' One handler serves all three payment-day boxes, so leaving any of them re-runs the check on
    ''' the whole set. Errors are shown here instead of rethrown because an event handler has no
    ''' caller to pass them to.
    ''' </summary>
    Private Sub DiasPago_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDiaPago1.Validating, txtDiaPago2.Validating, txtDiaPago3.Validating
        Try
            ValidaDiasPago()

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Leaving the ledger-account box re-runs the same account check that ValidaFormulario uses,
    ''' showing any exception instead of propagating it.
    ''' </summary>
    Private Sub txtCtaContable_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCtaContable.Validating
        Try
            ValidaCuentaContable()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' An empty string removes the error provider's mark. These are the four controls the checks
    ''' above can flag, and LimpiarFormulario calls this after emptying the datasets.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            'Limpio Errores
            DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
            DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
            DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
            DxErrorProvider1.SetError(txtCtaContable, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Customer navigator. Append, Remove and movement pass through TerminaEdicion or
    ''' SePuedeEliminar first. Setting e.Handled suppresses the navigator's own action, so Append
    ''' adds exactly one row, through ClientesDS1.Nuevo.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    ' A new customer is added only if TerminaEdicion reports the pending edit as
                    ' finished. MoveLast then puts the new row in focus, which relies on Nuevo
                    ' placing it at the end of the bound list.
                    If TerminaEdicion() Then
                        ClientesDS1.Nuevo()
                        bsClientes.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If bsClientes.Count > 0 Then
                        If ClientesDS1.SePuedeEliminar(CType(bsClientes.Current.Row, ClientesDS.ClientesRow).IDCliente) Then
                            ' Tariffs go before the customer row because EliminaTarifas walks
                            ' bsTarifas, which is filtered by the current customer. Once the row
                            ' is removed, Current and that filter would point elsewhere.
                            EliminaTarifas()

                            bsClientes.RemoveCurrent()
                        Else
                            MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    End If

                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.NextPage, DevExpress.XtraEditors.NavigatorButtonType.Last
                    ' Movement buttons are cancelled when the current edit cannot be finished, so
                    ' the user stays on the row being edited.
                    If TerminaEdicion() = False Then e.Handled = True
            End Select
            ' Runs after every button, including ones not listed in the Select, so titles, filters
            ' and alerts follow whatever row is now current.
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Address navigator for the current customer. Append needs a customer to attach the address
    ''' to. Remove refuses when one or no address is left: with Count = 1 the message is shown and
    ''' nothing is removed.
    ''' </summary>
    Private Sub DataNavigator2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator2.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If bsClientes.Count > 0 Then
                        ClientesDS1.NuevaDireccion(CType(bsClientes.Current.Row, ClientesDS.ClientesRow).IDCliente)
                        bsClientesDirecciones.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If bsClientesDirecciones.Count > 1 Then
                        bsClientesDirecciones.RemoveCurrent()
                    Else
                        MsgBox("Debe existir al menos una Dirección por cada Cliente.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True
            End Select
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Copies each column's MaxLength from the typed dataset schema into its editor, so typed text
    ''' cannot exceed the column size. Fields come from both the customer table and the address
    ''' table.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            txtCIF.Properties.MaxLength = ClientesDS1.Clientes.CIFColumn.MaxLength
            txtCodPostal.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.CodPostalColumn.MaxLength
            txtContacto.Properties.MaxLength = ClientesDS1.Clientes.ContactoColumn.MaxLength
            txtCtaBancaria.Properties.MaxLength = ClientesDS1.Clientes.CuentaBancariaColumn.MaxLength
            txtDireccion.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.DireccionColumn.MaxLength
            txtEMail.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.EMailColumn.MaxLength
            txtMovil.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.MovilColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = ClientesDS1.Clientes.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = ClientesDS1.Clientes.RazonSocialColumn.MaxLength
            txtTelefono1.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.Telefono1Column.MaxLength
            txtTelefono2.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.Telefono2Column.MaxLength
            txtWeb.Properties.MaxLength = ClientesDS1.Clientes_Direcciones.WebColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Price column formats follow DameNumDecimales. For 2, a price of 12.5 shows as 12.50; for 4,
    ''' it shows as 12.5000. Any other value leaves the formats as designed.
    ''' </summary>
    Private Sub CargaDecimales()
        Try
            'Numero de decimales
            Select Case DameNumDecimales()
                Case 2
                    colVentasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colVentasPrecio.DisplayFormat.FormatString = "0.00"
                    coltxtVentasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtVentasPrecio.EditFormat.FormatString = "0.00"
                Case 4
                    colVentasPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    colVentasPrecio.DisplayFormat.FormatString = "0.0000"
                    coltxtVentasPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coltxtVentasPrecio.EditFormat.FormatString = "0.0000"
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Hides the report-logo selector when only one logo exists, since there is nothing to choose.
    ''' The lookup datasets are loaded before any customer so their combos can resolve IDs. Tariff
    ''' entry stays off until a customer is current, because ActualizaCambiosPantalla turns AllowNew
    ''' on. The form ends with its controls disabled.
    ''' </summary>
    Private Sub fClientes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If LogosEmpresasDS.DameNumLogos = 1 Then
                lblLogoInformes.Visible = False
                cboLogoInforme.Visible = False
            End If

            EstadoDS1.Cargar()
            SectoresDS1.Cargar()
            ZonaVentasDS1.Cargar()
            FormasPagoDS1.CargarTipoEfecto(1)
            AgentesDS1.Cargar()
            FormasTarifasDS1.Cargar()
            LogosEmpresasDS1.Cargar()

            bsTarifas.AllowNew = False
            ' Only tariff forms whose TipoTarifaID is 2 are offered in this form's tariff lookup.
            bsFormasTarifas.Filter = "TipoTarifaID=2"

            CargaMaxLengths()

            CargaDecimales()

            rbDocumentos.EditValue = 1

            ConfiguraParametrizables()

            ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "COMUN"
    ''' <summary>
    ''' Tariffs are cleared before customers. With no customer left, ActualizaCambiosPantalla takes
    ''' its empty branch, which blanks the filters, the alerts and the title.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            TarifasDS1.Clear()
            ClientesDS1.Clear()

            LimpiaErrores()
            ActualizaCambiosPantalla()

            txtRazonSocial.Focus()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation only when a customer is loaded; with an empty form the button does
    ''' nothing.
    ''' </summary>
    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If bsClientes.Count > 0 Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Any change of the current customer, including one caused by adding or removing rows,
    ''' refreshes the dependent grids and alerts.
    ''' </summary>
    Private Sub bsClientes_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsClientes.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the sectors maintenance on a freshly loaded dataset. If it returns a selection, its
    ''' first element becomes the customer's SectorID. SectoresDS1 is reloaded either way, so
    ''' sectors created there appear in the combo.
    ''' </summary>
    Private Sub linkSector_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSector.OpenLink
        Try
            If bsClientes.Count > 0 Then

                Dim dsV As New SectoresDS
                dsV.Cargar()
                Dim Mantenimiento As ArrayList = AbrirMantenimiento(dsV, Me.Text, True, False)

                If Mantenimiento.Count > 0 Then
                    CType(bsClientes.Current.row, ClientesDS.ClientesRow).SectorID = Mantenimiento(0)
                End If

                SectoresDS1.Cargar()

            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the sector link, applied to the customer's sales zone and ZonaVentasDS1.
    ''' </summary>
    Private Sub linkZonaVentas_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkZonaVentas.OpenLink
        Try
            If bsClientes.Count > 0 Then
                Dim dsV As New ZonaVentasDS
                dsV.Cargar()
                Dim Mantenimiento As ArrayList = AbrirMantenimiento(dsV, Me.Text, True, False)

                If Mantenimiento.Count > 0 Then
                    CType(bsClientes.Current.row, ClientesDS.ClientesRow).ZonaVentasID = Mantenimiento(0)
                End If

                ZonaVentasDS1.Cargar()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the tariff forms window modally but assigns nothing to the customer. Reloading
    ''' FormasTarifasDS1 afterwards picks up whatever was changed there.
    ''' </summary>
    Private Sub linkTarifa_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkTarifa.OpenLink
        Try
            If bsClientes.Count > 0 Then
                Dim fT As New fFormasTarifas
                fT.ShowDialog()

                FormasTarifasDS1.Cargar()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' The title is rebuilt from the column named by CampoCabecera and stays as it was when that
    ''' value is DBNull. Each filter is "ClienteID=" plus the ID, so customer 57 gives
    ''' "ClienteID=57". Pending orders and unpaid effects are queried again on every call.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsClientes.Count > 0 Then
                If Not IsDBNull(CType(bsClientes.Current.row, ClientesDS.ClientesRow).Item(ClientesDS1.CampoCabecera)) Then
                    Me.Text = Titulo(Me, CType(bsClientes.Current.row, ClientesDS.ClientesRow).Item(ClientesDS1.CampoCabecera))
                End If

                ActivarDesactivarControles(Me, True)

                'Filtro las Tarifas por el Cliente
                bsTarifas.Filter = "ClienteID=" & CType(bsClientes.Current.row, ClientesDS.ClientesRow).IDCliente
                bsTarifas.AllowNew = True

                'Filtro los Pedidos para el grid
                bsPedidos.Filter = "ClienteID=" & CType(bsClientes.Current.row, ClientesDS.ClientesRow).IDCliente

                'Filtro los Albaranes para el grid
                bsAlbaranes.Filter = "ClienteID=" & CType(bsClientes.Current.row, ClientesDS.ClientesRow).IDCliente

                'Filtro las Facturas para el grid
                bsFacturas.Filter = "ClienteID=" & CType(bsClientes.Current.row, ClientesDS.ClientesRow).IDCliente

                'Verifico si tiene pedidos pendientes
                Dim pds As New PedidosDS
                pds.CargarPendiente(CType(bsClientes.Current.row, ClientesDS.ClientesRow).IDCliente)
                ' These ID lists are kept in form fields so the nav bar links can open exactly
                ' these records later.
                _IDPedidosPendientes = pds.DameIDsCargados

                'Verifico si tiene facturas impagadas
                Dim eds As New EfectosDS
                eds.CargarImpagados(1, CType(bsClientes.Current.row, ClientesDS.ClientesRow).IDCliente)
                _IDEfectosImpagados = eds.DameIDsCargados

                'Activo o Desactivo los Colapsados
                If _IDPedidosPendientes.Count > 0 Or _IDEfectosImpagados.Count > 0 Then
                    nbAlertas.Enabled = True
                Else
                    nbAlertas.Enabled = False
                End If

                'Actualizo los captions
                If _IDPedidosPendientes.Count > 0 Then
                    ' With 3 pending orders the caption reads "Tiene 3 Pedidos sin Servir".
                    nbiPedidos.Caption = "Tiene " & _IDPedidosPendientes.Count & " Pedidos sin Servir"
                Else
                    nbiPedidos.Caption = "Sin Pedidos Pendientes"
                End If

                If _IDEfectosImpagados.Count > 0 Then
                    nbiEfectos.Caption = "Tiene " & _IDEfectosImpagados.Count & " Efectos Impagados"
                Else
                    nbiEfectos.Caption = "Sin Efectos Impagados"
                End If

            Else
                ' With no current customer, the "1=0" filters below match no row, so every
                ' dependent grid shows empty. New tariffs are blocked and both alert lists are
                ' emptied.
                Me.Text = Titulo(Me, Nothing)
                ActivarDesactivarControles(Me, False)

                'Filtro las Tarifas por el Cliente
                bsTarifas.Filter = "1=0"
                bsTarifas.AllowNew = False

                'Filtro los Pedidos para el grid
                bsPedidos.Filter = "1=0"

                'Filtro los Albaranes para el grid
                bsAlbaranes.Filter = "1=0"

                'Filtro las Facturas para el grid
                bsFacturas.Filter = "1=0"

                'Limpio los Pedidos Pendientes
                _IDPedidosPendientes.Clear()

                'Limpio los Impagados
                _IDEfectosImpagados.Clear()

                'Desactivo el Navbar
                nbAlertas.Enabled = False
                nbiPedidos.Caption = "Sin Pedidos Pendientes"
                nbiEfectos.Caption = "Sin Efectos Impagados"
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Walks bsTarifas from the last index down to 0, because each deletion can drop an item from
    ''' the filtered list. With three tariffs the order is 2, 1, 0, so the indexes still to visit
    ''' stay valid. Only the current customer's tariffs are visible through that filter.
    ''' </summary>
    Private Sub EliminaTarifas()
        Try
            'Elimino las Tarifas
            If bsClientes.Count > 0 Then
                For I As Integer = bsTarifas.Count - 1 To 0 Step -1
                    TarifasDS1.EliminarTarifa(CType(bsTarifas.Item(I).row, TarifasDS.TarifasRow).IDTarifa)
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Opens the orders form under the parent form and loads it with the IDs collected at the last
    ''' refresh, but only if OpenForm reports success.
    ''' </summary>
    Private Sub nbiPedidos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbiPedidos.LinkClicked
        Try
            If bsClientes.Count > 0 Then
                If _IDPedidosPendientes.Count > 0 Then

                    Dim f As New fPedidos
                    If OpenForm(f, ParentForm, True) Then
                        f.Cargar(_IDPedidosPendientes)
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Same as the orders link, for the unpaid effects gathered in ActualizaCambiosPantalla.
    ''' </summary>
    Private Sub nbiEfectos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbiEfectos.LinkClicked
        Try
            If bsClientes.Count > 0 Then
                If _IDEfectosImpagados.Count > 0 Then
                    Dim f As New fEfectos
                    If OpenForm(f, ParentForm, True) Then
                        f.Cargar(_IDEfectosImpagados)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' The account number is trimmed and passed through EliminaCaracteresRaros before
    ''' BRANOTRA.Comun.DigitoControl checks it.
    ''' </summary>
    Private Sub btnDigitoControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigitoControl.Click
        Try
            If bsClientes.Count > 0 Then
                Dim Numero As String = Trim(txtCtaBancaria.Text)
                Numero = EliminaCaracteresRaros(Numero)

                If BRANOTRA.Comun.DigitoControl(Numero) Then
                    ' The cleaned number is compared with the raw box text, so trimmed spaces
                    ' alone count as a correction. EndEdit commits the rewritten text to the
                    ' customer row.
                    If Numero <> txtCtaBancaria.Text Then
                        txtCtaBancaria.Text = Numero
                        bsClientes.EndEdit()
                        MsgBox("Se ha corregido la cuenta bancaria." & vbNewLine & "Cuenta Bancaria Correcta.", MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        MsgBox("La cuenta bancaria introducida es correcta.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                Else
                    MessageBox.Show("La cuenta bancaria introducida es erronea.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            ' Unlike the other handlers, only the exception message is shown.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' An empty box and an invalid address give the same message. A valid trimmed address is
    ''' started as a mailto: URI, which hands it to the system's default mail handler.
    ''' </summary>
    Private Sub linkEmail_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkEmail.OpenLink
        Try
            'validamos que hay un email a enviar
            If txtEMail.Text <> String.Empty Then
                Dim EMailValidator As New EMail

                If EMailValidator.EmailValido(Trim(txtEMail.Text)) Then
                    System.Diagnostics.Process.Start("mailto:" & Trim(txtEMail.Text))
                Else
                    MsgBox("El Email no es válido.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            Else
                MsgBox("El Email no es válido.", MsgBoxStyle.OkOnly, Me.Text)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Delete sets the customer's sales zone to DBNull. ResetCurrentItem makes the bound controls
    ''' re-read the row, so the combo shows it empty.
    ''' </summary>
    Private Sub cboZonasVenta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboZonasVenta.KeyDown
        Try
            If e.KeyCode = Keys.Delete AndAlso bsClientes.Count > 0 Then
                CType(bsClientes.Current.row, ClientesDS.ClientesRow).SetZonaVentasIDNull()
                bsClientes.ResetCurrentItem()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Delete clears the general tariff form the same way, writing DBNull and refreshing the bound
    ''' controls.
    ''' </summary>
    Private Sub cboTarifaGeneral_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTarifaGeneral.KeyDown
        Try
            If e.KeyCode = Keys.Delete AndAlso bsClientes.Count > 0 Then
                CType(bsClientes.Current.row, ClientesDS.ClientesRow).SetFormaTarifaIDNull()
                bsClientes.ResetCurrentItem()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Delete clears the sector the same way, writing DBNull and refreshing the bound controls.
    ''' </summary>
    Private Sub cboSectores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSectores.KeyDown
        Try
            If e.KeyCode = Keys.Delete AndAlso bsClientes.Count > 0 Then
                CType(bsClientes.Current.row, ClientesDS.ClientesRow).SetSectorIDNull()
                bsClientes.ResetCurrentItem()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Picks a family from the families maintenance, whose TablaMantenimiento must be set before
    ''' CargarMantenimiento. If the grid's focus is on its new-item row, AñadeNuevo adds a row to
    ''' bsTarifas first.
    ''' </summary>
    Private Sub btnTempFamilia_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnTempFamilia.ButtonClick
        Try
            If bsClientes.Count > 0 Then
                'ABRIMOS EL MANTENIMIENTO
                Dim dsV As New FamiliasDS
                dsV.TablaMantenimiento = dsV.Familias
                dsV.CargarMantenimiento()
                Dim Mantenimiento As ArrayList = AbrirMantenimiento(dsV, Me.Text, False, False)

                If Mantenimiento.Count > 0 Then
                    If gvTarifas.IsNewItemRow(gvTarifas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsTarifas)
                    End If
                    ' The chosen ID is written by column name to the current tariff row.
                    ' ResetCurrentItem and RefreshEditor then make the grid and its open editor
                    ' show it.
                    bsTarifas.Current.Row.item(TarifasDS1.Tarifas.FamiliaIDColumn.ColumnName) = Mantenimiento(0)
                    bsTarifas.ResetCurrentItem()
                    gvTarifas.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
