' Partial class code for the client form that handles its tariff grid, its order, delivery-note
' and invoice history grids, the IBAN and BIC buttons, and the configurable-fields tab. Tariff
' rows are created through bsTarifas, which asks TarifasDS1 for a row already linked to the client
' under bsClientes, and the picker buttons write an ID into that current row. Every handler first
' checks that bsClientes has a current client and shows any exception in a message box rather than
' letting it escape the event. The IBAN and BIC buttons check the typed code against one computed
' from the bank account field and commit corrections through bsClientes.
Option Explicit On

Imports EnlaceDatos
Imports EnlaceDatos.ClientesDS.ClientesRow
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls

Partial Public Class fClientes
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Mantenimiento Tarifas"

    ''' <summary>
    ''' Opens the family maintenance list as a picker and stores the first returned value as the
    ''' sub-family ID of the focused tariff row. An empty result from AbrirMantenimiento leaves the
    ''' row untouched.
    ''' </summary>
    Private Sub btnTempSubFamilia_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles btnTempSubFamilia.ButtonClick

        Try
            If bsClientes.Count > 0 Then
                Dim f As New FamiliasDS
                f.CargarMantenimiento()

                Dim c As ArrayList
                c = Comun.AbrirMantenimiento(f, Me.Text, False, False)

                If c.Count > 0 Then
                    ' When the grid's new-item row has focus, bsTarifas.Current does not yet point
                    ' at a tariff row. Adding one first makes the assignment below go into a new
                    ' row instead of overwriting the row that was current before.
                    If Me.gvTarifas.IsNewItemRow(Me.gvTarifas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(Me.bsTarifas)
                    End If
                    Me.bsTarifas.Current.Row.item(TarifasDS1.Tarifas.SubFamiliaIDColumn.ColumnName) = c(0)
                    ' Resetting the current item and then refreshing the active editor makes the
                    ' grid show the value written straight into the DataRow, which bypasses the
                    ' binding.
                    Me.bsTarifas.ResetCurrentItem()
                    Me.gvTarifas.RefreshEditor(True)

                End If

            End If

        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the sub-family button, but the picker lists articles and the chosen value goes
    ''' into the article ID column.
    ''' </summary>
    Private Sub btnTempArticulo_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles btnTempArticulo.ButtonClick

        Try

            If bsClientes.Count > 0 Then
                Dim a As New ArticulosDS
                a.CargarMantenimiento(False)

                Dim c As ArrayList
                c = Comun.AbrirMantenimiento(a, Me.Text, False, False)

                If c.Count > 0 Then
                    If Me.gvTarifas.IsNewItemRow(Me.gvTarifas.FocusedRowHandle) Then
                        Comun.AñadeNuevo(Me.bsTarifas)
                    End If
                    Me.bsTarifas.Current.Row.item(TarifasDS1.Tarifas.ArticuloIDColumn.ColumnName) = c(0)
                    Me.bsTarifas.ResetCurrentItem()
                    Me.gvTarifas.RefreshEditor(True)
                End If

            End If
        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Raised by TarifasDS1 when a price is put on a grouping such as a family or sales zone. The
    ''' form only informs the user, and any rejection is left to the dataset.
    ''' </summary>
    Private Sub TarifasDS1_onErrorAgrupacionConPrecio() Handles TarifasDS1.onErrorAgrupacionConPrecio

        Try

            MsgBox("No es posible asignar un Precio a una agrupación de elementos, como una Familia o una Zona de Ventas.", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Raised by TarifasDS1 when a price tariff is marked as cumulative. Only a message is shown
    ''' here.
    ''' </summary>
    Private Sub TarifasDS1_onErrorPrecioAcumulable() Handles TarifasDS1.onErrorPrecioAcumulable

        Try

            MsgBox("No es posible marcar una Tarifa de Precio como Acumulable.", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Supplies the object for every row added through bsTarifas, including those added by the
    ''' picker buttons. NuevoCliente gets the bound list and the current client's ID, so new tariffs
    ''' belong to that client. With no client loaded, NewObject stays Nothing and the binding source
    ''' falls back to its default creation.
    ''' </summary>
    Private Sub bsTarifas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsTarifas.AddingNew

        Try
            If Me.bsClientes.Count > 0 Then

                e.NewObject = Me.TarifasDS1.NuevoCliente(Me.bsTarifas.List, CType(Me.bsClientes.Current.row, ClientesDS.ClientesRow).IDCliente)

            End If

        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

#End Region

#Region "Mantenimientos Documentos"

    ''' <summary>
    ''' Makes exactly one history grid visible: 1 shows orders, 2 delivery notes and 3 invoices. Any
    ''' other value matches no Case and leaves visibility as it was.
    ''' </summary>
    Private Sub rbDocumentos_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbDocumentos.EditValueChanged

        Try

            Select Case rbDocumentos.EditValue
                Case 1
                    dgPedidos.Visible = True
                    dgAlbaranes.Visible = False
                    dgFacturas.Visible = False

                Case 2
                    dgAlbaranes.Visible = True
                    dgPedidos.visible = False
                    dgFacturas.Visible = False

                Case 3
                    dgFacturas.Visible = True
                    dgPedidos.Visible = False
                    dgAlbaranes.Visible = False
            End Select

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    Private Sub gvPedidos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvPedidos.DoubleClick

        Try

            ' DevExpress gives group rows and the new-item row negative handles, so this check
            ' limits the double-click to real data rows that have an ID to read.
            If Me.gvPedidos.FocusedRowHandle >= 0 Then
                Dim f As New fPedidos
                ' The document form is loaded only when OpenForm reports that it opened. The
                ' order's ID is read from the focused row at that moment.
                If Comun.OpenForm(f, Me.ParentForm, True) Then
                    f.Cargar(Me.gvPedidos.GetDataRow(Me.gvPedidos.FocusedRowHandle).Item(PedidosDS1.Pedidos.IDPedidoColumn.ColumnName))
                End If

            End If

        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    Private Sub gvAlbaranes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvAlbaranes.DoubleClick

        Try

            ' Same pattern as the orders grid, opening the sales delivery-note form with the
            ' focused note's ID.
            If Me.gvAlbaranes.FocusedRowHandle >= 0 Then
                Dim f As New fAlbaranesVenta
                If Comun.OpenForm(f, Me.ParentForm, True) Then
                    f.Cargar(Me.gvAlbaranes.GetDataRow(Me.gvAlbaranes.FocusedRowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta.IDAlbaranVentaColumn.ColumnName))
                End If

            End If

        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    Private Sub gvFacturas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvFacturas.DoubleClick

        Try

            ' Same pattern again, opening the sales invoice form with the focused invoice's ID.
            If Me.gvFacturas.FocusedRowHandle >= 0 Then
                Dim f As New fFacturasVenta
                If Comun.OpenForm(f, Me.ParentForm, True) Then
                    f.Cargar(Me.gvFacturas.GetDataRow(Me.gvFacturas.FocusedRowHandle).Item(FacturasVentaDS1.Facturas_Venta.IDFacturaVentaColumn.ColumnName))
                End If

            End If

        Catch ex As Exception

            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Validates or fills the IBAN from the bank account field. Both texts are trimmed and passed
    ''' through EliminaCaracteresRaros before use, so comparisons work on cleaned values.
    ''' </summary>
    Private Sub btnIBAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIBAN.Click

        Try
            Dim c As ClientesDS.ClientesRow
            Dim Cta As String
            Dim IBAN As String
            Dim CtaNew As String
            Dim IBANNEW As String

            If bsClientes.Count > 0 Then

                c = bsClientes.Current.Row

                IBANNEW = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtIBAN.Text))
                Cta = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtCtaBancaria.Text))

                ' If the user typed an IBAN, it is correct only when it equals the IBAN computed
                ' from the account. An empty IBAN field instead triggers the fill-in branch below.
                If IBANNEW <> String.Empty Then

                    IBAN = BRANOTRA.Comun.DameIBAN(Cta)

                    If IBAN = IBANNEW Then

                        ' The check passed, but the raw text may still differ from the cleaned
                        ' one. For example, " X" trims to "X", so the box is rewritten to "X" and
                        ' EndEdit commits it to the client row.
                        If IBANNEW <> txtIBAN.Text Then
                            txtIBAN.Text = IBANNEW
                            bsClientes.EndEdit()

                            MsgBox("Se ha corregido el código IBAN." + Chr(13) + Chr(10) + "Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)

                        End If

                    Else
                        MsgBox("Código IBAN Incorrecto.", MsgBoxStyle.OkOnly, Me.Text)

                    End If

                Else
                    ' The IBAN is generated only when the account's control digit checks out. The
                    ' result is written without an empty check, and EndEdit pushes it into the
                    ' bound row.
                    If BRANOTRA.Comun.DigitoControl(Cta) = True Then
                        CtaNew = BRANOTRA.Comun.DameIBAN(Cta)

                        txtIBAN.Text = CtaNew
                        bsClientes.EndEdit()

                        MsgBox("Se ha corregido el código IBAN." + Chr(13) + Chr(10) + "Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        MsgBox("La cuenta bancaria introducida es erronea.", MsgBoxStyle.OkOnly, Me.Text)


                    End If

                End If

                c = Nothing

            End If

        Catch ex As Exception

            ' Unlike the other handlers, this one shows only the exception message through the
            ' plain MsgBox.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the IBAN button for the BIC. DameBIC from EnlaceDatos is used both to verify a typed
    ''' BIC and to fill an empty one.
    ''' </summary>
    Private Sub btnBIC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBIC.Click

        Try
            Dim c As ClientesDS.ClientesRow
            Dim BIC As String
            Dim Cta As String
            Dim BICCalculado As String
            Dim BICNuevo As String

            If bsClientes.Count > 0 Then

                c = bsClientes.Current.Row

                BIC = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtBIC.Text))
                Cta = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtCtaBancaria.Text))

                If BIC <> String.Empty Then

                    BICCalculado = EnlaceDatos.Comun.DameBIC(Cta)

                    ' A typed BIC is accepted only when it equals the BIC derived from the
                    ' account. When it matches but cleaning changed the text, the cleaned form is
                    ' written back and committed.
                    If BICCalculado = BIC Then

                        If BIC <> txtBIC.Text Then
                            txtBIC.Text = BIC
                            bsClientes.EndEdit()

                            MsgBox("Se ha corregido el código BIC." + Chr(13) + Chr(10) + "Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        End If

                    Else
                        MsgBox("Código BIC Incorrecto.", MsgBoxStyle.OkOnly, Me.Text)

                    End If

                Else
                    ' The BIC is derived only for an account whose control digit is valid.
                    If BRANOTRA.Comun.DigitoControl(Cta) = True Then
                        BICNuevo = EnlaceDatos.Comun.DameBIC(Cta)

                        ' DameBIC can return an empty string. In that case the box is left
                        ' unchanged and the user is told to ask the bank.
                        If BICNuevo <> String.Empty Then
                            txtBIC.Text = BICNuevo
                            bsClientes.EndEdit()

                            MsgBox("Se ha corregido el código BIC." + Chr(13) + Chr(10) + "Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("No ha sido posible conseguir el código BIC." + Chr(13) + Chr(10) + "Consulte con la entidad financiera", MsgBoxStyle.OkOnly, Me.Text)

                        End If

                    Else
                        MsgBox("La cuenta bancaria introducida es erronea.", MsgBoxStyle.OkOnly, Me.Text)

                    End If

                End If

                c = Nothing

            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)

        End Try

    End Sub

#End Region

#Region "Mantenimiento Artículos Parametrizables"

    ''' <summary>
    ''' Loads the configurable-field settings and builds the tab from them. Every call passes 2 as
    ''' the first argument. The tab is hidden when TieneParametrizables(2) is false, and otherwise
    ''' each of the nine label and text box pairs is shown or hidden.
    ''' </summary>
    Private Sub ConfiguraParametrizables()
        Try

            Dim p As New ParametrizablesDS

            p.Cargar()

            If p.TieneParametrizables(2) Then

                tpParametrizables.PageVisible = True

                ' Each slot follows the same rule. An active slot shows its label and text box,
                ' and the label takes its caption from DameTexto. An inactive slot hides both, so
                ' no empty input is left without a caption.
                If p.DameActivo(2, 1) Then
                    lblParam1.Visible = True
                    txtParam1.Visible = True
                    lblParam1.Text = p.DameTexto(2, 1)
                Else
                    lblParam1.Visible = False
                    txtParam1.Visible = False
                End If

                If p.DameActivo(2, 2) Then
                    lblParam2.Visible = True
                    txtParam2.Visible = True
                    lblParam2.Text = p.DameTexto(2, 2)
                Else
                    lblParam2.Visible = False
                    txtParam2.Visible = False
                End If

                If p.DameActivo(2, 3) Then
                    lblParam3.Visible = True
                    txtParam3.Visible = True
                    lblParam3.Text = p.DameTexto(2, 3)
                Else
                    lblParam3.Visible = False
                    txtParam3.Visible = False
                End If

                If p.DameActivo(2, 4) Then
                    lblParam4.Visible = True
                    txtParam4.Visible = True
                    lblParam4.Text = p.DameTexto(2, 4)
                Else
                    lblParam4.Visible = False
                    txtParam4.Visible = False
                End If

                If p.DameActivo(2, 5) Then
                    lblParam5.Visible = True
                    txtParam5.Visible = True
                    lblParam5.Text = p.DameTexto(2, 5)
                Else
                    lblParam5.Visible = False
                    txtParam5.Visible = False
                End If

                If p.DameActivo(2, 6) Then
                    lblParam6.Visible = True
                    txtParam6.Visible = True
                    lblParam6.Text = p.DameTexto(2, 6)
                Else
                    lblParam6.Visible = False
                    txtParam6.Visible = False
                End If

                If p.DameActivo(2, 7) Then
                    lblParam7.Visible = True
                    txtParam7.Visible = True
                    lblParam7.Text = p.DameTexto(2, 7)
                Else
                    lblParam7.Visible = False
                    txtParam7.Visible = False
                End If

                If p.DameActivo(2, 8) Then
                    lblParam8.Visible = True
                    txtParam8.Visible = True
                    lblParam8.Text = p.DameTexto(2, 8)
                Else
                    lblParam8.Visible = False
                    txtParam8.Visible = False
                End If

                If p.DameActivo(2, 9) Then
                    lblParam9.Visible = True
                    txtParam9.Visible = True
                    lblParam9.Text = p.DameTexto(2, 9)
                Else
                    lblParam9.Visible = False
                    txtParam9.Visible = False
                End If

            Else

                ' With no configurable fields, the whole tab is hidden, and the slot controls keep
                ' whatever visibility they already had.
                tpParametrizables.PageVisible = False

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


#End Region
End Class
