' Prepares the form's data and controls when it loads, and protects unsaved changes when it
' closes. Loading fills the payment-type and financial-variation sets, links the two datasets,
' applies field limits and decimals, then disables controls and clears Cargando last. Closing ends
' editing, then asks whether to save, discard or stay.
Imports Microsoft.Office.Interop
Imports EnlaceDatos
Partial Public Class fFacturasCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub fFacturasCompra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.FormasPagoDS1.CargarTipoEfecto(2)
            Me.VariacionesFinancierasDS1.Cargar()

            ' Links AlbaranesCompraDS1 into FacturasCompraDS1 before any later loading goes
            ' through it.
            Me.FacturasCompraDS1.AlbaranesDS = Me.AlbaranesCompraDS1

            CargaMaxLengths()
            CargaDecimales()

            Me.txtCodigo.Focus()

            Me.btnBusquedaCompleta.ToolTip = "Pulse aquí para buscar sobre todo el histórico, sin límite de meses."
            ' The full-history search button is shown only when DameNumMesesLimite returns a
            ' positive month limit; zero or negative hides it.
            If EnlaceDatos.Comun.DameNumMesesLimite() > 0 Then
                Me.btnBusquedaCompleta.Visible = True
            Else
                Me.btnBusquedaCompleta.Visible = False
            End If

            Me.xtcFC.SelectedTabPage = Me.tpDatosFactura

            ConfiguraParametrizables()

            Comun.ActivarDesactivarControles(Me, False)

            ' Cargando is cleared only after every setup step succeeds; an exception leaves it
            ' unchanged.
            Me.Cargando = False

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fFacturasCompra_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.TerminaEdicion()
            If Me.FacturasCompraDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' A failed save keeps the form open, while No closes without saving.
                        If Not Me.Guardar() Then
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If

        Catch ex As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The loaded IDs are taken before LimpiarFormulario so the same records can be
                ' reloaded; the close is then cancelled, and choosing Cancel lets the form close.
                Dim ids As ArrayList = Me.FacturasCompraDS1.DameIDsCargados
                Me.LimpiarFormulario()
                Me.Cargar(ids)
                e.Cancel = True
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            ' Any other error keeps the form open.
            e.Cancel = True
        End Try
    End Sub
End Class
