' Validation and extra-input handling for the assembly form fMontaje. The taxonomy button takes
' article lines from a selection dialog and adds them to the assembly currently selected in
' bsMontaje through MontajesDS1.NuevaLinea. Lot checking is driven by DxErrorProvider1: ValidaLote
' writes or clears the error on txtLote, ValidaFormulario reads it back as a pass/fail result, and
' LimpiaErrores wipes it. ConfiguraParametrizables shows or hides up to nine configurable
' label/textbox pairs according to ParametrizablesDS.
Imports EnlaceDatos
Imports EnlaceDatos.MontajesDS
Imports EnlaceDatos.MontajesTableAdapters
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository

Partial Public Class fMontaje
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnTaxonomiaEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaxonomiaEntrada.Click

        ' Declared outside the Try so the Finally block can dispose the dialog even when
        ' NuevaLinea throws partway through the loop.
        Dim f As fEntradaPorTaxonomia = Nothing
        Try
            ' Without a current assembly row there is no IDMontaje to attach lines to, so the
            ' dialog is not opened at all.
            If bsMontaje.Count > 0 Then
                f = New fEntradaPorTaxonomia
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Each entry of Resultado becomes one call to NuevaLinea for the same
                    ' assembly. An empty result adds nothing. An exception on one item stops the
                    ' loop, and the items before it have already been passed to NuevaLinea.
                    For i As Integer = 0 To f.Resultado.Count - 1

                        MontajesDS1.NuevaLinea(CType(Me.bsMontaje.Current.row, MontajesDS.MontajeRow).IDMontaje, CType(f.Resultado.Item(i), fEntradaPorTaxonomia.ArticuloTax).IDArticulo _
                                               , CType(f.Resultado.Item(i), fEntradaPorTaxonomia.ArticuloTax).Cantidad, True)

                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        Finally
            If f IsNot Nothing Then f.Dispose()
        End Try

    End Sub

    Private Sub ValidaLote()

        Try
            ' The check only runs when the lot is configured as mandatory. Otherwise the provider
            ' is left untouched, so any error text already on txtLote stays.
            If EnlaceDatos.Comun.DameLoteObligatorioMontaje Then
                If bsMontaje.Count > 0 Then
                    ' Trim makes a lot made only of spaces count as empty.
                    If Trim(txtLote.Text) = String.Empty Then
                        DxErrorProvider1.SetError(txtLote, "Valor Obligatorio.")
                    Else
                        DxErrorProvider1.SetError(txtLote, String.Empty)
                    End If
                Else
                    ' With no assembly loaded there is nothing to validate, so the error is
                    ' cleared.
                    DxErrorProvider1.SetError(txtLote, String.Empty)
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Function ValidaFormulario() As Boolean

        Try
            Me.ValidaLote()
            ' Pass/fail comes from the provider text, and an empty error on txtLote means the form
            ' is valid. Example: lot mandatory, one assembly, txtLote = "  " sets "Valor
            ' Obligatorio." and this returns False.
            Return String.IsNullOrEmpty(DxErrorProvider1.GetError(txtLote))

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Clears the lot error regardless of whether the lot is mandatory.
    ''' </summary>
    Private Sub LimpiaErrores()

        Try
            DxErrorProvider1.SetError(txtLote, String.Empty)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub txtLote_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLote.Validating

        Try
            ' Only marks the error and never sets e.Cancel, so focus can still leave the field.
            Me.ValidaLote()

        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)

        End Try


    End Sub

    Private Sub ConfiguraParametrizables()

        Try
            ' cargamos los parametrizables
            Dim p As New ParametrizablesDS
            ' Parameters are reloaded on every call, so the layout follows the stored
            ' configuration at that moment.
            p.Cargar()

            ' Group 10 is the one queried throughout. If it has no parameters, the whole tab page
            ' is hidden.
            If p.TieneParametrizables(10) Then
                ' los paneles
                xtpParametrizables.PageVisible = True


                ' Slots 1 to 9 follow the same pattern. An active slot shows its label and textbox
                ' and takes its caption from DameTexto, and an inactive slot hides both.
                If p.DameActivo(10, 1) Then
                    lblParam1.Visible = True
                    txtParam1.Visible = True
                    lblParam1.Text = p.DameTexto(10, 1)
                Else
                    lblParam1.Visible = False
                    txtParam1.Visible = False
                End If
                If p.DameActivo(10, 2) Then
                    lblParam2.Visible = True
                    txtParam2.Visible = True
                    lblParam2.Text = p.DameTexto(10, 2)
                Else
                    lblParam2.Visible = False
                    txtParam2.Visible = False
                End If
                If p.DameActivo(10, 3) Then
                    lblParam3.Visible = True
                    txtParam3.Visible = True
                    lblParam3.Text = p.DameTexto(10, 3)
                Else
                    lblParam3.Visible = False
                    txtParam3.Visible = False
                End If
                If p.DameActivo(10, 4) Then
                    lblParam4.Visible = True
                    txtParam4.Visible = True
                    lblParam4.Text = p.DameTexto(10, 4)
                Else
                    lblParam4.Visible = False
                    txtParam4.Visible = False
                End If
                If p.DameActivo(10, 5) Then
                    lblParam5.Visible = True
                    txtParam5.Visible = True
                    lblParam5.Text = p.DameTexto(10, 5)
                Else
                    lblParam5.Visible = False
                    txtParam5.Visible = False
                End If
                If p.DameActivo(10, 6) Then
                    lblParam6.Visible = True
                    txtParam6.Visible = True
                    lblParam6.Text = p.DameTexto(10, 6)
                Else
                    lblParam6.Visible = False
                    txtParam6.Visible = False
                End If
                If p.DameActivo(10, 7) Then
                    lblParam7.Visible = True
                    txtParam7.Visible = True
                    lblParam7.Text = p.DameTexto(10, 7)
                Else
                    lblParam7.Visible = False
                    txtParam7.Visible = False
                End If
                If p.DameActivo(10, 8) Then
                    lblParam8.Visible = True
                    txtParam8.Visible = True
                    lblParam8.Text = p.DameTexto(10, 8)
                Else
                    lblParam8.Visible = False
                    txtParam8.Visible = False
                End If
                If p.DameActivo(10, 9) Then
                    lblParam9.Visible = True
                    txtParam9.Visible = True
                    lblParam9.Text = p.DameTexto(10, 9)
                Else
                    lblParam9.Visible = False
                    txtParam9.Visible = False
                End If

            Else
                ' quitamos los paneles
                xtpParametrizables.PageVisible = False
            End If


        Catch ex As Exception
            ' Errors are reported through Comun.MsgBox rather than rethrown, so the form keeps
            ' running with whatever visibility had been set before the failure.
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub


End Class
