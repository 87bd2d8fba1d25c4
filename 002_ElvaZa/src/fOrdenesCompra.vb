' Manages purchase orders on a single form, all bound through bsOrdenesCompra to the shared
' OrdenesCompraDS1 dataset. Orders are found through a maintenance search dialog whose selected
' IDs are passed to Cargar, and that search is limited to recent months when a limit is
' configured. Saving, closing, delivery-note creation and printing all depend on Guardar returning
' True. When a save hits a concurrency conflict, the loaded IDs are read before LimpiarFormulario
' runs and are then reloaded.
Imports EnlaceDatos
Imports System.Windows.Forms

Partial Public Class fOrdenesCompra
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Setup runs inside one Try, so a failure in any step skips the remaining steps and only shows
    ''' a message.
    ''' </summary>
    Private Sub fOrdenesCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FormasPagoDS1.CargarTipoEfecto(2)

            CargaMaxLengths()
            CargaDecimales()

            btnBusquedaCompleta.ToolTip = "Pulse aquí para buscar sobre todo el histórico, sin límite de meses."
            ' With a six-month limit the normal search is filtered and this button gives the
            ' unfiltered search; with zero the normal search already covers everything, so the
            ' button is hidden.
            If EnlaceDatos.Comun.DameNumMesesLimite() > 0 Then
                btnBusquedaCompleta.Visible = True
            Else
                btnBusquedaCompleta.Visible = False
            End If

            If EnlaceDatos.Comun.DameTaxonomias() Then
                tsbTaxonomia.Visible = True
            Else
                tsbTaxonomia.Visible = False
            End If

            tcOC.SelectedTabPage = tpDatosOC

            ConfiguraParametrizables()

            Comun.ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fOrdenesCompra_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Pending edits are committed first so that TieneCambios also sees the value being
            ' typed.
            TerminaEdicion()   ' Terminar edición actual
            If OrdenesCompraDS1.TieneCambios Then
                ' Yes saves and keeps the form open if Guardar returns False; No closes and
                ' discards the changes; Cancel keeps the form open.
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        If Not Guardar() Then e.Cancel = True
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As DBConcurrencyException
            ' IDs must be read before LimpiarFormulario clears the dataset, and the close is
            ' cancelled so the reloaded data can be seen; if the user declines, the form closes
            ' without saving.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." + ControlChars.CrLf + _
                   " ¿Desea volver a cargar los datos?", _
                   MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok _
             Then
                Dim alClientes As ArrayList
                alClientes = OrdenesCompraDS1.DameIDsCargados()
                LimpiarFormulario()
                Me.Cargar(alClientes)
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

    Private Sub linkOrdenCompra_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkOrdenCompra.OpenLink
        Try
            Dim ds As OrdenesCompraDS
            Dim alRes As ArrayList
            Dim numMeses As Integer

            ds = New OrdenesCompraDS
            numMeses = EnlaceDatos.Comun.DameNumMesesLimite()
            ' For example, with numMeses = 3 only orders whose FechaAlta is on or after
            ' DameFechaLimiteBusquedas(3) are offered.
            If numMeses > 0 Then   ' Hay lìmite de meses en el que ir a buscar coincidencias
                ds.CargarMantenimientoOrdenesCompra("Ordenes_Compra.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(EnlaceDatos.Comun.DameFechaLimiteBusquedas(numMeses)) & "'", False)
            Else
                ds.CargarMantenimientoOrdenesCompra()
            End If
            ' The IDs chosen in the dialog are returned as an ArrayList and loaded into this form.
            alRes = Comun.AbrirMantenimiento(ds, Me.Text, False, True)
            Me.Cargar(alRes)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnBusquedaCompleta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusquedaCompleta.Click
        Try
            Dim ds As OrdenesCompraDS
            Dim alRes As ArrayList

            ds = New OrdenesCompraDS
            ' Same search as the order link, but with no date filter.
            ds.CargarMantenimientoOrdenesCompra()
            alRes = Comun.AbrirMantenimiento(ds, Me.Text, False, True)
            Me.Cargar(alRes)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkProveedor_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedor.OpenLink
        Try
            Dim ds As ProveedoresDS
            Dim alRes As ArrayList

            ' A supplier can only be assigned when an order is loaded.
            If bsOrdenesCompra.Count > 0 Then
                ds = New ProveedoresDS
                ds.CargarMantenimiento()
                alRes = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                ' Only the first selected ID is used; ResetCurrentItem refreshes the bound
                ' controls so the new supplier is shown.
                If alRes.Count > 0 Then ' Seleccionó proveedor
                    CType(bsOrdenesCompra.Current.row, OrdenesCompraDS.Ordenes_CompraRow).ProveedorID = CInt(alRes(0))
                    bsOrdenesCompra.ResetCurrentItem()
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As DBConcurrencyException
            ' Same reload flow as on closing, but here the form stays open either way.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." + ControlChars.CrLf + _
                 " ¿Desea volver a cargar los datos?", _
                 MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok _
           Then
                Dim al As ArrayList
                al = Me.OrdenesCompraDS1.DameIDsCargados()
                Me.LimpiarFormulario()
                Me.Cargar(al)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' Preguntar antes de cancelar
            If bsOrdenesCompra.Count > 0 AndAlso MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                LimpiarFormulario()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbAlbaranar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAlbaranar.Click
        Dim f As fAlbaranesCompra
        Try
            ' AndAlso means a save is only tried when an order is loaded, and the delivery-note
            ' form is only opened if that save succeeded.
            If bsOrdenesCompra.Count > 0 AndAlso Guardar() Then
                f = New fAlbaranesCompra
                If Comun.OpenForm(f, Me.ParentForm, True) Then
                    ' The new delivery note is created from the current order's IDOrdenCompra, and
                    ' only when OpenForm returned True.
                    f.AlbaranesCompraDS1.Nuevo(bsOrdenesCompra.Current.Row.Item(OrdenesCompraDS1.Ordenes_Compra.IDOrdenCompraColumn.ColumnName))
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try


    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            ' The order is saved before printing, so the report is opened only after Guardar has
            ' returned True.
            If bsOrdenesCompra.Count > 0 AndAlso Guardar() Then
                Comun.AbrirInformeOrdenCompra(CType(bsOrdenesCompra.Current.row, OrdenesCompraDS.Ordenes_CompraRow).IDOrdenCompra, Me.ParentForm)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
