' Keeps the supplier form's secondary panels in step with the current row of bsProveedores.
' ActualizaCambiosPantalla filters the tariff, purchase-order, delivery-note and invoice binding
' sources by that supplier's ID. It also reloads the pending orders and unpaid effects into two ID
' lists that drive the alerts nav bar. Those lists are shared state: the nav-bar link handlers
' pass them to other forms, so they hold whatever the last refresh loaded. The tariff button
' handlers pick a family, subfamily or article in a maintenance picker and write its ID into the
' current tariff row, and bsTarifas_AddingNew builds new tariff rows tied to the current supplier.
' The remaining handlers clear combo values on Delete, check the bank account, open a mail link,
' switch the visible document grid and open a document on double-click.
Option Explicit On
Imports EnlaceDatos, BRANOTRA
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls

Partial Public Class fProveedores
    Inherits DevExpress.XtraEditors.XtraForm

    'Procedimiento que cambia el texto de la Form, dependiendo del Row que se esta visualizando, el estado, etc
    Private Sub ActualizaCambiosPantalla()

        ' Exceptions are rethrown rather than shown, so whoever calls this routine decides how to
        ' report them.
        Try

            ' Every step below reads bsProveedores.Current.row, which only exists when the source
            ' has rows; with an empty source the else branch resets the form to an empty state
            ' instead.
            If bsProveedores.Count > 0 Then

                ' The header column may be DBNull on an incomplete row, and in that case the title
                ' keeps its previous text.
                If Not IsDBNull(CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).Item(ProveedoresDS1.CampoCabecera)) Then
                    Me.Text = Titulo(Me, CStr(CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).Item(ProveedoresDS1.CampoCabecera)))
                End If

                ActivarDesactivarControles(Me, True)

                'Filtramos tarifas y documentos
                bsTarifas.Filter = "ProveedorID=" & CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).IDProveedor
                ' New tariff rows are allowed only while a supplier is selected, and the else
                ' branch turns this off because bsTarifas_AddingNew can only build a row from a
                ' current supplier.
                bsTarifas.AllowNew = True

                ' The document filters use the same numeric IDProveedor, concatenated without
                ' quotes: supplier 15 gives "ProveedorID=15".
                bsOC.Filter = "ProveedorID=" & CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).IDProveedor
                bsAlbaranes.Filter = "ProveedorID=" & CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).IDProveedor
                bsFacturas.Filter = "ProveedorID=" & CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).IDProveedor

                ' Fresh data sets are created on each refresh, and only the loaded IDs are kept;
                ' nbiOrdenesCompra_LinkClicked later hands them to fOrdenesCompra.
                Dim objOrdenesCompra As New OrdenesCompraDS
                objOrdenesCompra.CargarPendiente(CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).IDProveedor)
                _IDOrdenesCompraPendientes = objOrdenesCompra.DameIDsCargados

                Dim objEfectos As New EfectosDS
                ' The unpaid effects' IDs are kept for nbiEfectos_LinkClicked in the same way.
                objEfectos.CargarImpagados(2, CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).IDProveedor)
                _IDEfectosImpagados = objEfectos.DameIDsCargados

                ' The alerts group is enabled when either list is non-empty: 0 pending orders and
                ' 3 unpaid effects still enables it.
                If _IDOrdenesCompraPendientes.Count > 0 Or _IDEfectosImpagados.Count > 0 Then
                    nbAlertas.Enabled = True
                Else
                    nbAlertas.Enabled = False
                End If

                If _IDOrdenesCompraPendientes.Count > 0 Then
                    ' With 2 pending orders the caption reads "Tiene 2 Órdenes sin Servir".
                    nbiOrdenesCompra.Caption = "Tiene " & CStr(_IDOrdenesCompraPendientes.Count) & " Órdenes sin Servir"
                Else
                    nbiOrdenesCompra.Caption = "Sin Pedidos Pendientes"
                End If

                If _IDEfectosImpagados.Count > 0 Then
                    nbiEfectos.Caption = "Tiene " & CStr(_IDEfectosImpagados.Count) & " Efectos Impagados"
                Else
                    nbiEfectos.Caption = "Sin Efectos Impagados"
                End If

            Else

                Me.Text = Titulo(Me, Nothing)
                ActivarDesactivarControles(Me, False)

                'Filtramos tarifas y documentos
                bsTarifas.Filter = "1=0"
                ' The filter "1=0" is false for every row, so the tariff and document grids show
                ' nothing while no supplier is current.
                bsTarifas.AllowNew = False
                bsOC.Filter = "1=0"
                bsAlbaranes.Filter = "1=0"
                bsFacturas.Filter = "1=0"

                ' Clearing the lists stops the link handlers from opening forms with a previous
                ' supplier's IDs.
                _IDOrdenesCompraPendientes.Clear()
                _IDEfectosImpagados.Clear()

                nbAlertas.Enabled = False
                nbiOrdenesCompra.Caption = "Sin OC Pendientes"
                nbiEfectos.Caption = "Sin Efectos Impagados"
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Deletes every tariff currently visible through bsTarifas, which are the filtered supplier's
    ''' tariffs, by passing each IDTarifa to TarifasDS1.EliminarTarifa; errors are rethrown to the
    ''' caller.
    ''' </summary>
    Private Sub EliminaTarifas()

        'Si hay registros en la vista de Tarifas, lo eliminamos
        Try

            If bsProveedores.Count > 0 Then

                ' Walks from last to first because deleting a row can shrink the filtered view;
                ' with 3 tariffs the indices run 2, 1, 0, so the remaining indices stay valid.
                For i As Integer = bsTarifas.Count - 1 To 0 Step -1
                    TarifasDS1.EliminarTarifa(CType(bsTarifas.Item(i).row, TarifasDS.TarifasRow).IDTarifa)
                Next

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Delete clears the sector: the row's SectorID is set to DBNull, and ResetCurrentItem
    ''' makes the bound controls reread the row so the combo shows empty.
    ''' </summary>
    Private Sub cboSectores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSectores.KeyDown

        Try

            If e.KeyCode = Keys.Delete AndAlso bsProveedores.Count > 0 Then
                CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).SetSectorIDNull()
                bsProveedores.ResetCurrentItem()
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Same Delete handling as the sector combo, here clearing FormaTarifaID on the current
    ''' supplier.
    ''' </summary>
    Private Sub cboTarifaGeneral_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTarifaGeneral.KeyDown

        Try

            If e.KeyCode = Keys.Delete AndAlso bsProveedores.Count > 0 Then

                CType(bsProveedores.Current.row, ProveedoresDS.ProveedoresRow).SetFormaTarifaIDNull()
                bsProveedores.ResetCurrentItem()

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    'Botones del Winsor, para buscar Articulos, Tarifas.... tenga algún que otro elemento en el BS
    Private Sub btnTempFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnTempFamilia.ButtonClick

        ' Loads families into a maintenance picker and writes only the first returned ID into
        ' FamiliaID of the current tariff row.
        Try

            If bsProveedores.Count > 0 Then

                Dim objDSFamilias As New EnlaceDatos.FamiliasDS
                objDSFamilias.TablaMantenimiento = objDSFamilias.Familias
                objDSFamilias.CargarMantenimiento()

                Dim arID As Collections.ArrayList = AbrirMantenimiento(objDSFamilias, Me.Text, False, False)

                ' An empty result, when nothing was chosen, leaves the tariff untouched.
                If arID.Count > 0 Then

                    ' When the focus is on the grid's new-item row, Comun.AñadeNuevo is called
                    ' first, before bsTarifas.Current is written.
                    If gvTarifas.IsNewItemRow(gvTarifas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsTarifas)
                    End If

                    bsTarifas.Current.Row.Item(TarifasDS1.Tarifas.FamiliaIDColumn.ColumnName) = arID.Item(0)
                    ' ResetCurrentItem and RefreshEditor(True) together let the grid and its open
                    ' editor show the new value.
                    bsTarifas.ResetCurrentItem()

                    gvTarifas.RefreshEditor(True)

                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the family button's flow but writes into SubFamiliaID; unlike that button, it loads
    ''' the families data set without setting TablaMantenimiento.
    ''' </summary>
    Private Sub btnTempSubFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnTempSubFamilia.ButtonClick

        Try

            If bsProveedores.Count > 0 Then

                Dim objDSFamilias As New EnlaceDatos.FamiliasDS
                objDSFamilias.CargarMantenimiento()

                Dim arID As Collections.ArrayList = AbrirMantenimiento(objDSFamilias, Me.Text, False, False)

                If arID.Count > 0 Then

                    If gvTarifas.IsNewItemRow(gvTarifas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsTarifas)
                    End If

                    bsTarifas.Current.Row.Item(TarifasDS1.Tarifas.SubFamiliaIDColumn.ColumnName) = arID.Item(0)
                    bsTarifas.ResetCurrentItem()

                    gvTarifas.RefreshEditor(True)

                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Same picker flow for articles, loaded with CargarMantenimiento(False); the chosen ID goes
    ''' into ArticuloID.
    ''' </summary>
    Private Sub btnTempArticulo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnTempArticulo.ButtonClick

        Try

            If bsProveedores.Count > 0 Then

                Dim objDSArticulos As New ArticulosDS
                objDSArticulos.CargarMantenimiento(False)

                Dim arID As Collections.ArrayList = AbrirMantenimiento(objDSArticulos, Me.Text, False, False)

                If arID.Count > 0 Then

                    If gvTarifas.IsNewItemRow(gvTarifas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(bsTarifas)
                    End If

                    bsTarifas.Current.Row.Item(TarifasDS1.Tarifas.ArticuloIDColumn.ColumnName) = arID.Item(0)
                    bsTarifas.ResetCurrentItem()

                    gvTarifas.RefreshEditor(True)

                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Raised by TarifasDS1; this handler only reports the rule to the user.
    ''' </summary>
    Private Sub TarifasDS1_onErrorAgrupacionConPrecio() Handles TarifasDS1.onErrorAgrupacionConPrecio

        Try
            MsgBox("No es posible asignar un Precio a una agrupación de elementos, como una Familia o una Zona de Ventas.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub TarifasDS1_onErrorPrecioAcumulable() Handles TarifasDS1.onErrorPrecioAcumulable

        Try
            MsgBox("No es posible marcar una Tarifa de Precio como Acumulable.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Supplies the new tariff object instead of letting the binding source create one; when no
    ''' supplier exists, NewObject stays Nothing, although AllowNew is already off in that state.
    ''' </summary>
    Private Sub bsTarifas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsTarifas.AddingNew

        Try

            If bsProveedores.Count > 0 Then
                ' bsTarifas.List must be a DataView for this cast; NuevoProveedor receives that
                ' view together with the current supplier's IDProveedor.
                e.NewObject = TarifasDS1.NuevoProveedor(CType(bsTarifas.List, DataView), CType(bsProveedores.Current.Row, ProveedoresDS.ProveedoresRow).IDProveedor)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub nbiOrdenesCompra_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbiOrdenesCompra.LinkClicked

        Try

            ' Uses the list from the last ActualizaCambiosPantalla call, and nothing opens when
            ' that list is empty.
            If bsProveedores.Count > 0 AndAlso _IDOrdenesCompraPendientes.Count > 0 Then

                'Creamos una Ficha de OC's
                Dim fOrdenesCompra As New fOrdenesCompra

                'Llamos a la función que la muestra
                If OpenForm(fOrdenesCompra, CType(Me.ParentForm, fPrincipal), True) Then
                    ' Cargar runs only when OpenForm returns True; the ParentForm cast throws, and
                    ' the catch shows the error, if this form's parent is not an fPrincipal.
                    fOrdenesCompra.Cargar(_IDOrdenesCompraPendientes)
                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub nbiEfectos_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbiEfectos.LinkClicked

        Try

            If bsProveedores.Count > 0 AndAlso _IDEfectosImpagados.Count > 0 Then

                'Creamos una Ficha de Efectos
                Dim fEfectos As New fEfectos

                'Llamos a la función que la muestra
                If OpenForm(fEfectos, CType(Me.ParentForm, fPrincipal), True) Then
                    ' Same pattern as the orders link, handing the unpaid effect IDs to fEfectos.
                    fEfectos.Cargar(_IDEfectosImpagados)
                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub btnDigitoControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigitoControl.Click

        Try

            If bsProveedores.Count > 0 Then

                ' The account is trimmed and cleaned by EliminaCaracteresRaros before the check,
                ' and the result is later compared with the raw text box value.
                Dim cta As String = Trim(txtCtaBancaria.Text)

                'Limpiamos posibles errores
                cta = EnlaceDatos.Comun.EliminaCaracteresRaros(cta)

                If BRANOTRA.Comun.DigitoControl(cta) = True Then

                    ' Because the comparison uses the untrimmed text, removed spaces alone count
                    ' as a correction; the cleaned value is written back, and EndEdit commits it
                    ' to the supplier row.
                    If cta <> txtCtaBancaria.Text Then
                        txtCtaBancaria.Text = cta
                        bsProveedores.EndEdit()
                        MsgBox("Se ha corregido la cuenta bancaria." & vbCrLf & "Cuenta Bancaria Correcta.", MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        MsgBox("La cuenta bancaria introducida es correcta.", MsgBoxStyle.OkOnly, Me.Text)
                    End If

                Else
                    MessageBox.Show("La cuenta bancaria introducida es erronea.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        Catch ex As Exception
            ' Unlike the other handlers, this one shows only ex.Message.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub

    Private Sub linkEmail_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkEmail.OpenLink

        Try

            ' Empty text and a failed EmailValido check give the same message; mailto is started
            ' only with the trimmed address that passed validation.
            If txtEMail.Text <> String.Empty Then

                'Validamos email
                Dim objEmail As New EMail

                If objEmail.EmailValido(Trim(txtEMail.Text)) Then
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
    ''' EditValue 1, 2 or 3 makes exactly one of the three grids visible; any other value leaves
    ''' visibility as it was.
    ''' </summary>
    Private Sub rbDocumentos_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDocumentos.EditValueChanged

        Try

            'Según el tipo de documento seleccionado en el rbDocumentos (Órdenes, Albaranes o Facturas), mostramos el grid oportuno para poder trabajar con él.
            Select Case rbDocumentos.EditValue

                Case 1
                    dgOC.Visible = True
                    dgAlbaranes.Visible = False
                    dgFacturas.Visible = False

                Case 2
                    dgAlbaranes.Visible = True
                    dgOC.Visible = False
                    dgFacturas.Visible = False

                Case 3
                    dgFacturas.Visible = True
                    dgOC.Visible = False
                    dgAlbaranes.Visible = False

            End Select

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub gvOC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvOC.DoubleClick

        Try

            ' Negative handles, such as group rows, the new-item row or no focus, are ignored, so
            ' only data rows open a document.
            If gvOC.FocusedRowHandle >= 0 Then

                'Creamos un fpedidos
                Dim fOrdenesCompra As New fOrdenesCompra

                'Llamamos a cargar
                If OpenForm(fOrdenesCompra, CType(Me.ParentForm, fPrincipal), True) Then
                    ' The focused row's IDOrdenCompra is read from the grid's DataRow and passed
                    ' to Cargar once the form has opened.
                    fOrdenesCompra.Cargar(gvOC.GetDataRow(gvOC.FocusedRowHandle).Item(OrdenesCompraDS1.Ordenes_Compra.IDOrdenCompraColumn.ColumnName))
                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub gvAlbaranes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvAlbaranes.DoubleClick

        Try

            If gvAlbaranes.FocusedRowHandle >= 0 Then

                'Creamos un fpedidos
                Dim fAlbaranesCompra As New fAlbaranesCompra

                'Llamamos a cargar
                If OpenForm(fAlbaranesCompra, CType(Me.ParentForm, fPrincipal), True) Then
                    ' Same double-click pattern, passing IDAlbaranCompra to fAlbaranesCompra.
                    fAlbaranesCompra.Cargar(gvAlbaranes.GetDataRow(gvAlbaranes.FocusedRowHandle).Item(AlbaranesCompraDS1.Albaranes_Compra.IDAlbaranCompraColumn.ColumnName))
                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub gvFacturas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvFacturas.DoubleClick

        Try

            If gvFacturas.FocusedRowHandle >= 0 Then

                'Creamos un fpedidos
                Dim fFacturasCompra As New fFacturasCompra

                'Llamamos a cargar
                If OpenForm(fFacturasCompra, CType(Me.ParentForm, fPrincipal), True) Then
                    ' Same double-click pattern, passing IDFacturaCompra to fFacturasCompra.
                    fFacturasCompra.Cargar(gvFacturas.GetDataRow(gvFacturas.FocusedRowHandle).Item(FacturasCompraDS1.Facturas_Compra.IDFacturaCompraColumn.ColumnName))
                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

End Class
