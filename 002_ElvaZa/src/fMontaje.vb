' Edits the records held in MontajesDS1. On load, it sets field limits, decimals and location
' names, shows or hides the taxonomy buttons, and then disables the controls. On closing, it
' finishes any pending edit and asks whether to save unsaved changes. If another user changed the
' data, it offers to reload the same IDs. The link loads IDs picked from a maintenance list
' through Cargar.
Partial Public Class fMontaje
    Inherits DevExpress.XtraEditors.XtraForm




    Private Sub fMontaje_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Aplica Max Lengths
            Me.CargaMaxLengths()
            Me.CargaDecimales()
            Me.CargaNombreUbicaciones()

            ' When taxonomies are off, each grid grows by 29 to take up the space of its hidden
            ' button.
            If EnlaceDatos.Comun.DameTaxonomias Then
                Me.btnTaxonomiaEntrada.Visible = True
                Me.btnTaxonomiaSalida.Visible = True
            Else
                Me.btnTaxonomiaEntrada.Visible = False
                Me.btnTaxonomiaSalida.Visible = False
                Me.dgEntrada.Height = Me.dgEntrada.Height + 29
                Me.dgSalida.Height = Me.dgSalida.Height + 29
            End If
            Me.xtcCabecera.SelectedTabPage = Me.xtpDatosGenerales
            Me.ConfiguraParametrizables()
            Comun.ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fMontaje_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Runs before the TieneCambios check so that a value still being edited is counted as
            ' a change.
            Me.TerminaEdicion()

            If MontajesDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", _
                            MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' A failed save keeps the form open; answering No closes it without
                        ' saving.
                        If Me.Guardar = False Then
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As DBConcurrencyException
            ' The loaded IDs are read before LimpiarFormulario so the same records can be
            ' reloaded; choosing Cancel leaves e.Cancel unset, so the form closes.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & ControlChars.NewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim al As ArrayList
                al = MontajesDS1.DameIDsCargados
                LimpiarFormulario()
                Me.Cargar(al)
                e.Cancel = True
            End If
        Catch ex As Exception
            ' Any other error keeps the form open.
            Comun.MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

    Private Sub linkMontaje_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkMontaje.OpenLink
        Try
            ' The maintenance list uses a separate dataset, so MontajesDS1 changes only through
            ' Cargar.
            Dim ds As New EnlaceDatos.MontajesDS

            ds.CargarMantenimiento()
            Dim al As ArrayList = Comun.AbrirMantenimiento(ds, Me.Text, False, True)
            Me.Cargar(al)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub CargaMaxLengths()
        Try
            ' The limits come from the dataset columns, so typed text fits; the entrada and salida
            ' editors share the Montaje_Lineas limits.
            Me.txtLote.Properties.MaxLength = MontajesDS1.Montaje.LoteColumn.MaxLength
            Me.txtCodigo.Properties.MaxLength = MontajesDS1.Montaje.CodigoColumn.MaxLength
            Me.txtParam1.Properties.MaxLength = MontajesDS1.Montaje.Param1Column.MaxLength
            Me.txtParam2.Properties.MaxLength = MontajesDS1.Montaje.Param2Column.MaxLength
            Me.txtParam3.Properties.MaxLength = MontajesDS1.Montaje.Param3Column.MaxLength
            Me.btnTempCodigoEntrada.MaxLength = MontajesDS1.Montaje_Lineas.TempCodigoColumn.MaxLength
            Me.btnTempCodigoSalida.MaxLength = MontajesDS1.Montaje_Lineas.TempCodigoColumn.MaxLength
            Me.txtColDescripcionEntrada.MaxLength = MontajesDS1.Montaje_Lineas.DescripcionColumn.MaxLength
            Me.txtColDescripcionSalida.MaxLength = MontajesDS1.Montaje_Lineas.DescripcionColumn.MaxLength
        Catch ex As Exception
            ' Rethrown so that fMontaje_Load reports the error.
            Throw ex
        End Try
    End Sub

End Class
