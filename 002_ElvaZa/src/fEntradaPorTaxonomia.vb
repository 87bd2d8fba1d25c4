''' <summary>
''' Lets the user narrow a taxonomy through up to eight chained lookup combos, load the articles
''' under the deepest chosen taxon into a grid, and return the articles given a nonzero quantity. On
''' load, the taxon data is filled and only top-level taxa can be chosen. Each combo change filters
''' the next level's binding source by the chosen value, clears deeper choices, updates which levels
''' are visible, and reloads the articles. Saving commits the grid edit, copies the chosen rows into
''' the public Resultado list as ArticuloTax values, and closes with DialogResult.OK. Cancelling
''' empties Resultado and closes without setting DialogResult, so callers read Resultado after the
''' form closes.
''' </summary>
Public Class fEntradaPorTaxonomia

    ''' <summary>
    ''' Holds one chosen article and the quantity entered for it; on save, Resultado is filled with
    ''' these values.
    ''' </summary>
    Public Structure ArticuloTax
        Dim IDArticulo As Integer
        Dim Cantidad As Decimal
    End Structure

    ''' <summary>
    ''' Public so the caller can read the chosen articles after the dialog closes; it is cleared on
    ''' both save and cancel, so it never keeps entries from an earlier use of the form.
    ''' </summary>
    Public Resultado As New ArrayList


    Private Sub fEntradaPorTaxonomia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Taxon rows must be loaded before the filters are set, or the first combo would have
            ' nothing to show.
            Call Me.TaxonesDS1.Cargar()
            Call InicializarFiltros()
            ' OcultaNiveles only handles cboTax3 to cboTax8, so cboTax2 stays visible here with
            ' its filter that matches nothing.
            Call OcultaNiveles(1)
            bsArticulos.Sort = "Codigo ASC"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub InicializarFiltros()
        Try
            ' The same TaxonID column is matched to the parent's chosen value for deeper levels,
            ' so rows where it is null form the top level.
            bsTax1.Filter = "TaxonID IS NULL"
            ' "1=0" matches no row, so each deeper level stays empty until a value is chosen one
            ' level above it.
            bsTax2.Filter = "1=0"
            bsTax3.Filter = "1=0"
            bsTax4.Filter = "1=0"
            bsTax5.Filter = "1=0"
            bsTax6.Filter = "1=0"
            bsTax7.Filter = "1=0"
            bsTax8.Filter = "1=0"
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub CargarDatos()
        Try
            ' Checks from level 8 upward so the deepest chosen taxon decides the load; if no combo
            ' has a value, nothing is loaded and the grid keeps its current rows.
            If Not IsNothing(cboTax8.EditValue) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax8.EditValue)
            ElseIf Not (IsNothing(cboTax7.EditValue)) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax7.EditValue)
            ElseIf Not (IsNothing(cboTax6.EditValue)) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax6.EditValue)
            ElseIf Not (IsNothing(cboTax5.EditValue)) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax5.EditValue)
            ElseIf Not (IsNothing(cboTax4.EditValue)) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax4.EditValue)
            ElseIf Not (IsNothing(cboTax3.EditValue)) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax3.EditValue)
            ElseIf Not (IsNothing(cboTax2.EditValue)) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax2.EditValue)
            ElseIf Not (IsNothing(cboTax1.EditValue)) Then
                ArticulosDS1.CargarPorTaxonomia(cboTax1.EditValue)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' cboTax8 only reloads the items here because level 8 has no child level to filter. Clearing a child
    ''' combo below raises this handler again for that child, so one change cascades down and resets
    ''' every deeper level. The inner calls finish first, so the outer OcultaNiveles and CargarDatos
    ''' calls decide the final visibility and load.
    ''' </summary>
    Private Sub Combos_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTax1.EditValueChanged, cboTax2.EditValueChanged, cboTax3.EditValueChanged, cboTax4.EditValueChanged, cboTax5.EditValueChanged, cboTax6.EditValueChanged, cboTax7.EditValueChanged, cboTax8.EditValueChanged
        Try
            ' The cast relies on sender being one of the eight LookUpEdits listed in Handles.
            Dim combo As DevExpress.XtraEditors.LookUpEdit = sender

            Select Case combo.Name
                Case cboTax1.Name
                    ' When the combo is cleared, the child's filter keeps its previous value; only
                    ' the child's selection is reset on the next line.
                    If Not IsNothing(combo.EditValue) Then
                        bsTax2.Filter = "TaxonID=" & combo.EditValue
                    End If
                    cboTax2.EditValue = Nothing
                    Call OcultaNiveles(1)
                Case cboTax2.Name
                    If Not IsNothing(combo.EditValue) Then
                        bsTax3.Filter = "TaxonID=" & combo.EditValue
                    End If
                    cboTax3.EditValue = Nothing
                    ' Tracing Nivel 2: cboTax3 is shown if bsTax3 now has rows, and cboTax4 to
                    ' cboTax8 are hidden because their selections were just cleared.
                    Call OcultaNiveles(2)
                Case cboTax3.Name
                    If Not IsNothing(combo.EditValue) Then
                        bsTax4.Filter = "TaxonID=" & combo.EditValue
                    End If
                    cboTax4.EditValue = Nothing
                    Call OcultaNiveles(3)
                Case cboTax4.Name
                    If Not IsNothing(combo.EditValue) Then
                        bsTax5.Filter = "TaxonID=" & combo.EditValue
                    End If
                    cboTax5.EditValue = Nothing
                    Call OcultaNiveles(4)
                Case cboTax5.Name
                    If Not IsNothing(combo.EditValue) Then
                        bsTax6.Filter = "TaxonID=" & combo.EditValue
                    End If
                    cboTax6.EditValue = Nothing
                    Call OcultaNiveles(5)
                Case cboTax6.Name
                    If Not IsNothing(combo.EditValue) Then
                        bsTax7.Filter = "TaxonID=" & combo.EditValue
                    End If
                    cboTax7.EditValue = Nothing
                    Call OcultaNiveles(6)
                Case cboTax7.Name
                    If Not IsNothing(combo.EditValue) Then
                        bsTax8.Filter = "TaxonID=" & combo.EditValue
                    End If
                    cboTax8.EditValue = Nothing
                    Call OcultaNiveles(7)
            End Select

            ' cboTax8 matches no Case, so a change there only reaches this reload.
            Call CargarDatos()

            combo = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Nivel is the level that just changed. Combo k, for k from 3 to 8, is shown only when Nivel
    ''' is at least k-1 and its binding source has rows. For example, Nivel 4 can show cboTax3 to
    ''' cboTax5 and always hides cboTax6 to cboTax8.
    ''' </summary>
    Private Sub OcultaNiveles(ByVal Nivel As Integer)
        Try
            If Nivel < 7 Then
                cboTax8.Visible = False
            ElseIf bsTax8.Count > 0 Then
                cboTax8.Visible = True
            Else
                cboTax8.Visible = False
            End If

            If Nivel < 6 Then
                cboTax7.Visible = False
            ElseIf bsTax7.Count > 0 Then
                cboTax7.Visible = True
            Else
                cboTax7.Visible = False
            End If

            If Nivel < 5 Then
                cboTax6.Visible = False
            ElseIf bsTax6.Count > 0 Then
                cboTax6.Visible = True
            Else
                cboTax6.Visible = False
            End If

            If Nivel < 4 Then
                cboTax5.Visible = False
            ElseIf bsTax5.Count > 0 Then
                cboTax5.Visible = True
            Else
                cboTax5.Visible = False
            End If

            If Nivel < 3 Then
                cboTax4.Visible = False
            ElseIf bsTax4.Count > 0 Then
                cboTax4.Visible = True
            Else
                cboTax4.Visible = False
            End If

            If Nivel < 2 Then
                cboTax3.Visible = False
            ElseIf bsTax3.Count > 0 Then
                cboTax3.Visible = True
            Else
                cboTax3.Visible = False
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Pushes an in-cell edit into the bound row so a quantity still being typed is counted by the
    ''' save; it returns no value explicitly, so its result is always False.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            Dim Grid As DevExpress.XtraGrid.Views.Grid.GridView = dgArticulos.FocusedView
            Grid.CloseEditor()
            Grid.UpdateCurrentRow()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' DialogResult is left unset, so a ShowDialog caller does not get OK.
            Resultado.Clear()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Call TerminaEdicion()

            Resultado.Clear()
            ' Keeps every article row whose TempCantidad is not zero, negative values included.
            Dim ArticulosSeleccionados As System.Data.DataRow() = ArticulosDS1.Articulos.Select("TempCantidad <> 0")
            Dim i As Integer
            Dim Temp As fEntradaPorTaxonomia.ArticuloTax
            For i = 0 To ArticulosSeleccionados.Length - 1
                With CType(ArticulosSeleccionados(i), EnlaceDatos.ArticulosDS.ArticulosRow)
                    Temp = New fEntradaPorTaxonomia.ArticuloTax
                    Temp.IDArticulo = .IDArticulo
                    Temp.Cantidad = .TempCantidad
                    Resultado.Add(Temp)
                End With
            Next
            ' Setting DialogResult lets a ShowDialog caller tell a save from a cancel before
            ' reading Resultado.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

End Class
