' Sets up the form on load, loads records by ID into AlbaranesCompraDS1 together with the matching
' MovimientosAlmacenDS1 rows, and saves them. Saving from the toolbar, when printing and when
' closing all go through Guardar. Guardar first commits pending edits with TerminaEdicion, then
' saves, then reloads the movement rows for the IDs now loaded. A DBConcurrencyException raised
' while closing or saving from the toolbar lets the user clear the form and reload the same IDs,
' which are read with DameIDsCargados before LimpiarFormulario runs.
Imports DevExpress.XtraEditors
Imports EnlaceDatos

Partial Public Class fAbonosCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub fAbonosCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If any setup step throws, the remaining steps are skipped and the error is shown
            ' with Comun.MsgBox.
            FormasPagoDS1.CargarTipoEfecto(1)

            CargaMaxLengths()
            CargaDecimales()
            CargaNombreUbicaciones()

            ' The taxonomy button is shown only when DameTaxonomias returns True.
            If EnlaceDatos.Comun.DameTaxonomias = True Then
                tsbTaxonomia.Visible = True
            Else
                tsbTaxonomia.Visible = False
            End If

            Comun.ActivarDesactivarControles(Me, False)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fAbonosCompra_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Ends any edit still in progress so that TieneCambios also sees values that are still
            ' inside an editor.
            TerminaEdicion()
            If AlbaranesCompraDS1.TieneCambios Then
                ' Yes keeps the form open if Guardar returns False, No closes without saving, and
                ' Cancel keeps the form open.
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case Is = MsgBoxResult.Yes
                        If Guardar() = False Then
                            e.Cancel = True
                        End If
                    Case Is = MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch exc As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
                   " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The IDs are read before the form is cleared so the same records can be reloaded.
                ' Closing is then cancelled; if the user picks Cancel instead, the form closes.
                Dim Cargados As ArrayList = AlbaranesCompraDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(Cargados)
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

    Private Sub linkAbono_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkAbono.OpenLink
        Try
            Dim frm As New AlbaranesCompraDS()
            ' The Abono column is dropped from the list before it is loaded. The chosen IDs go to
            ' Cargar, which does nothing with an empty selection.
            frm.ColumnasMantenimiento.Remove(frm.Albaranes_Compra.AbonoColumn.ColumnName)
            frm.CargarMantenimiento(True)
            Dim ID As ArrayList = Comun.AbrirMantenimiento(frm, Me.Text, False, True)
            Cargar(ID)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkProveedor_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedor.OpenLink
        Try
            ' Only acts when a record is loaded. The first chosen ID becomes the current row's
            ' ProveedorID, and ResetCurrentItem refreshes the bound controls.
            If bsAlbaranes.Count > 0 Then
                Dim frm As New ProveedoresDS
                frm.CargarMantenimiento()

                Dim f As ArrayList = Comun.AbrirMantenimiento(frm, Me.Text, False, False)
                If f.Count > 0 Then
                    CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).ProveedorID = CInt(f(0))
                    bsAlbaranes.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the single ID in a list so both overloads share one loading path.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDAlbaran As Integer)
        Try
            Dim IDs As New ArrayList()
            IDs.Add(IDAlbaran)
            Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overloads Sub Cargar(ByVal IDAlbaranes As ArrayList)
        Try
            ' An empty list leaves both datasets untouched. Both datasets are loaded with the same
            ' IDs, and the document type 2 here matches the one used after saving.
            If IDAlbaranes.Count > 0 Then
                AlbaranesCompraDS1.Cargar(IDAlbaranes)
                MovimientosAlmacenDS1.CargarDocumento(2, IDAlbaranes)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch exc As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
                   " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' Same reload as on closing, but the form stays open either way.
                Dim Cargados As ArrayList = AlbaranesCompraDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(Cargados)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try

            ' The confirmation is asked only when there are records to clear.
            If bsAlbaranes.Count > 0 Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    LimpiarFormulario()
                End If

            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            ' AndAlso makes Guardar run only when a record is loaded. The report opens for the
            ' current row's IDAlbaranCompra only if the save succeeded.
            If bsAlbaranes.Count > 0 AndAlso Guardar() Then
                Comun.AbrirInformeAlbaranCompras(CType(bsAlbaranes.Current.row, AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra, CType(Me.ParentForm, fPrincipal))
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Guardar"
    Private Function Guardar() As Boolean
        Try
            ' When TerminaEdicion returns False, nothing is saved and False is returned with no
            ' message.
            If TerminaEdicion() Then
                ' A result of -1 is treated as the user cancelling the warehouse entry/exit step;
                ' any other value counts as success.
                If AlbaranesCompraDS1.Guardar <> -1 Then
                    ActualizaCambiosPantalla()
                    MovimientosAlmacenDS1.CargarDocumento(2, AlbaranesCompraDS1.DameIDsCargados)

                    MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                    Return True
                Else
                    MsgBox("Entrada/Salida del Almacen cancelada por el usuario." & vbCrLf & _
                    "Los Abonos no se han guardado.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            End If
            Return False
        Catch ex As Exception
            ' Rethrows so the caller's handlers, including those for DBConcurrencyException, deal
            ' with the error.
            Throw ex

        End Try

    End Function

#End Region

End Class
