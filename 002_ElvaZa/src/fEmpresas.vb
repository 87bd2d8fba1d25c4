' Edits company records and their logo images, which are bound to the form's controls through
' bsEmpresas and bsLogos. On load it filters and loads the tariff-form list, caps the text
' lengths, then loads companies and logos. Saving first commits any pending control edits, then
' writes companies and then logos. If either save raises a concurrency conflict, the user is
' offered a reload. Closing the form checks for unsaved changes and offers to save first.
Imports EnlaceDatos

Public Class fEmpresas

#Region "Eventos Pantalla"
    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
                      " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Text) = MsgBoxResult.Ok Then
                Cargar()
            End If
        Catch ex As Exception
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' The cancel button discards edits by reloading both datasets from the database.
            If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Text) = MsgBoxResult.Ok Then
                Cargar()
            End If
        Catch ex As Exception
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub fEmpresas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Pending edits must be committed to the rows before TieneCambios can see them. Yes
            ' saves and closes, No closes without saving, and Cancel keeps the form open.
            TerminaEdicion()
            If EmpresaDS1.TieneCambios() Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Text)
                    Case MsgBoxResult.Yes
                        Guardar()
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If

        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
          " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Text) = MsgBoxResult.Ok Then
                Cargar()
                ' After a reload the form stays open so the user can review the fresh data. If the
                ' user declines the reload, e.Cancel stays unset and the form closes.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex, Text)
            e.Cancel = True
        End Try

    End Sub

    Private Sub fEmpresas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The filter is set before loading so that the bound list only ever shows matching
            ' tariff forms.
            bsFormasTarifas.Filter = "TipoTarifaID=2"
            FormasTarifasDS1.Cargar()
            CargaMaxLengths()
            Cargar()
        Catch ex As Exception
            MsgBox(ex, Text)
        End Try
    End Sub

#End Region

#Region "Declaraciones"

#End Region

    Private Sub Cargar()
        Try
            EmpresaDS1.Cargar()
            LogosEmpresasDS1.Cargar()
            txtRazonSocial.Focus()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Edits are ended only when at least one company row exists, and the logos binding source is
    ''' committed along with the companies.
    ''' </summary>
    Private Sub TerminaEdicion()
        Try
            If bsEmpresas.Count > 0 Then
                bsEmpresas.EndEdit()
                bsLogos.EndEdit()
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub Guardar()
        Try
            TerminaEdicion()

            ' Companies are saved before logos. If the company save throws, the logos are not
            ' saved and no success message appears.
            EmpresaDS1.Guardar()
            LogosEmpresasDS1.Guardar()
            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Text)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub btnCambiarLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCambiarLogo.Click
        Try
            If bsLogos.Count > 0 Then

                Dim ODialogo As New OpenFileDialog()
                ODialogo.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                ODialogo.Multiselect = False
                ODialogo.Filter = "Imágenes (*.bmp;*.png;*.jpg;*.jpeg;*.img)|*.bmp;*.png;*.jpg;*.jpeg;*.img"
                If ODialogo.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The image bytes go into the current logo row in memory and reach the
                    ' database only on the next save.
                    CType(bsLogos.Current().Row, LogosEmpresasDS.Logos_EmpresaRow).LogoEmpresa = BitmapToArrayBytes(ODialogo.FileName)
                End If

            End If

        Catch ex As Exception
            MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub CargaMaxLengths()
        Try

            ' The editor's maximum length is copied from the dataset column, so typed text cannot
            ' exceed what the column accepts.
            txtSerieFacturaVentas.Properties.MaxLength = EmpresaDS1.Empresas.SerieFacturaVentasColumn.MaxLength

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#Region "Eventos Controles"
    Private Sub cboTarifaGeneral_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTarifaGeneral.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then
                If bsEmpresas.Count > 0 Then
                    ' Pressing Delete clears the company's tariff form to null. ResetCurrentItem
                    ' then refreshes the bound controls so the combo shows empty.
                    CType(bsEmpresas.Current.row, EmpresaDS.EmpresasRow).SetFormaTarifaIDNull()
                    bsEmpresas.ResetCurrentItem()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex, Text)
        End Try
    End Sub

#End Region

    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                ' A logo is added only when a company exists. If the file dialog is cancelled, the
                ' new logo row stays without an image.
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    If bsEmpresas.Count > 0 Then
                        LogosEmpresasDS1.Nuevo()
                        ' This makes the last logo current, so the chosen image is written to that
                        ' row.
                        bsLogos.MoveLast()

                        Dim ODialogo As New OpenFileDialog()
                        ODialogo.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                        ODialogo.Multiselect = False
                        ODialogo.Filter = "Imágenes (*.bmp;*.png;*.jpg;*.jpeg;*.img)|*.bmp;*.png;*.jpg;*.jpeg;*.img"
                        If ODialogo.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            CType(bsLogos.Current().Row, LogosEmpresasDS.Logos_EmpresaRow).LogoEmpresa = BitmapToArrayBytes(ODialogo.FileName)
                        End If
                    End If
                    ' Marking the click handled suppresses the navigator's own append, so only the
                    ' logic above runs.
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If bsLogos.Count > 0 Then
                        Dim logo As LogosEmpresasDS.Logos_EmpresaRow = CType(bsLogos.Current().Row, LogosEmpresasDS.Logos_EmpresaRow)
                        ' The logo with ID 1 is refused with the default-logo message. Every other
                        ' logo is removed from the binding source, and the removal is persisted
                        ' only on save.
                        If logo.IDLogoEmpresa <> 1 Then
                            bsLogos.RemoveCurrent()
                        Else
                            MsgBox("No es posible eliminar el Logo por Defecto.", MsgBoxStyle.OkOnly, Text)
                        End If
                    End If
                    e.Handled = True
            End Select
        Catch ex As Exception
            MsgBox(ex, Text)
        End Try
    End Sub

End Class
