' Adds two behaviours to the purchase delivery-note form. A toolbar handler opens the taxonomy
' entry dialog and appends one line to the current note for each article the dialog returns. A
' setup routine loads the parametrizable field definitions and, using the first argument 8
' throughout, shows or hides the parameters tab and its nine label and textbox pairs. Both catch
' every exception and report it in a message box instead of passing it on.
Option Explicit On
Partial Public Class fAlbaranesCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub tsbTaxonomia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTaxonomia.Click
        Try
            Dim f As fEntradaPorTaxonomia
            Dim i As Integer
            ' AndAlso short-circuits, so Current is read only when the binding source holds at
            ' least one row. Lines can be added only while the current note's purchase invoice ID
            ' is null.
            If Me.bsAlbaranes.Count > 0 AndAlso CType(Me.bsAlbaranes.Current.row, EnlaceDatos.AlbaranesCompraDS.Albaranes_CompraRow).IsFacturaCompraIDNull Then
                f = New fEntradaPorTaxonomia
                ' Using disposes the dialog once it closes, whether or not the user confirmed.
                Using f
                    If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Each Resultado element is cast to ArticuloTax, and NuevaLinea is called
                        ' with the current note's ID, that article's ID and its quantity. An empty
                        ' result gives For 0 To -1, which adds nothing.
                        For i = 0 To f.Resultado.Count - 1
                            Me.AlbaranesCompraDS1.NuevaLinea(CType(Me.bsAlbaranes.Current.row, EnlaceDatos.AlbaranesCompraDS.Albaranes_CompraRow).IDAlbaranCompra, CType(f.Resultado(i), fEntradaPorTaxonomia.ArticuloTax).IDArticulo, CType(f.Resultado(i), fEntradaPorTaxonomia.ArticuloTax).Cantidad)
                        Next
                    End If
                End Using
            End If
        Catch ex As Exception
            ' A failing cast or NuevaLinea call ends the loop at that element. Lines added by
            ' earlier iterations are not undone by this handler.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
#Region "Parametrizable"
    ''' <summary>
    ''' Builds a new ParametrizablesDS and loads it on every call. For each slot n from 1 to 9, the
    ''' label and textbox appear only when DameActivo(8, n) is true, and the label then shows
    ''' DameTexto(8, n). Inactive slots are hidden explicitly, so a pair shown by an earlier call
    ''' does not stay visible.
    ''' </summary>
    Private Sub ConfiguraParametrizables()
        Try
            Dim dsParametrizables As New EnlaceDatos.ParametrizablesDS
            dsParametrizables.Cargar()
            With dsParametrizables
                ' When this is false, only the tab is hidden, and the nine pairs keep whatever
                ' visibility and text they already had.
                If .TieneParametrizables(8) Then
                    tpParametrizables.PageVisible = True
                    If .DameActivo(8, 1) Then
                        Me.lblParam1.Visible = True
                        Me.txtParam1.Visible = True
                        Me.lblParam1.Text = .DameTexto(8, 1)
                    Else
                        Me.lblParam1.Visible = False
                        Me.txtParam1.Visible = False
                    End If
                    If .DameActivo(8, 2) Then
                        Me.lblParam2.Visible = True
                        Me.txtParam2.Visible = True
                        Me.lblParam2.Text = .DameTexto(8, 2)
                    Else
                        Me.lblParam2.Visible = False
                        Me.txtParam2.Visible = False
                    End If
                    If .DameActivo(8, 3) Then
                        Me.lblParam3.Visible = True
                        Me.txtParam3.Visible = True
                        Me.lblParam3.Text = .DameTexto(8, 3)
                    Else
                        Me.lblParam3.Visible = False
                        Me.txtParam3.Visible = False
                    End If
                    If .DameActivo(8, 4) Then
                        Me.lblParam4.Visible = True
                        Me.txtParam4.Visible = True
                        Me.lblParam4.Text = .DameTexto(8, 4)
                    Else
                        Me.lblParam4.Visible = False
                        Me.txtParam4.Visible = False
                    End If
                    If .DameActivo(8, 5) Then
                        Me.lblParam5.Visible = True
                        Me.txtParam5.Visible = True
                        Me.lblParam5.Text = .DameTexto(8, 5)
                    Else
                        Me.lblParam5.Visible = False
                        Me.txtParam5.Visible = False
                    End If
                    If .DameActivo(8, 6) Then
                        Me.lblParam6.Visible = True
                        Me.txtParam6.Visible = True
                        Me.lblParam6.Text = .DameTexto(8, 6)
                    Else
                        Me.lblParam6.Visible = False
                        Me.txtParam6.Visible = False
                    End If

                    If .DameActivo(8, 7) Then
                        Me.lblParam7.Visible = True
                        Me.txtParam7.Visible = True
                        Me.lblParam7.Text = .DameTexto(8, 7)
                    Else
                        Me.lblParam7.Visible = False
                        Me.txtParam7.Visible = False
                    End If
                    If .DameActivo(8, 8) Then
                        Me.lblParam8.Visible = True
                        Me.txtParam8.Visible = True
                        Me.lblParam8.Text = .DameTexto(8, 8)
                    Else
                        Me.lblParam8.Visible = False
                        Me.txtParam8.Visible = False
                    End If
                    If .DameActivo(8, 9) Then
                        Me.lblParam9.Visible = True
                        Me.txtParam9.Visible = True
                        Me.lblParam9.Text = .DameTexto(8, 9)
                    Else
                        Me.lblParam9.Visible = False
                        Me.txtParam9.Visible = False
                    End If
                Else
                    tpParametrizables.PageVisible = False
                End If
            End With
        Catch ex As Exception
            ' Uses Comun.MsgBox with the exception itself, unlike the toolbar handler, which
            ' passes ex.Message to the standard MsgBox.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region
End Class
