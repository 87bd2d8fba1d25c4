''' <summary>
''' Exports the articles of the chosen subfamilies with their general sale and purchase tariffs to
''' the XML file that fImportacionArticulos reads back (ArticulosDS.ExportacionArticulos).
''' </summary>
Public Class fExportacionArticulos

    ''' <summary>
    ''' IDSubFamilia of each item of chkSubFamilias, in the same order.
    ''' </summary>
    Private _IDSubFamilias As New ArrayList

    Private Sub fExportacionArticulos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FormasTarifasDS1.Cargar()
            FamiliasDS1.CargarMantenimiento()
            ' Every subfamily starts ticked.
            For Each Fila As DataRow In FamiliasDS1.SubFamilias.Select("", "Codigo")
                ' IDs are added in the same order as the checklist items, so a checked index in
                ' btnAceptar maps straight to its IDSubFamilia.
                _IDSubFamilias.Add(Fila.Item("IDSubFamilia"))
                chkSubFamilias.Items.Add(Fila.Item("Codigo").ToString & " - " & Fila.Item("Descripcion").ToString, True)
            Next
            ' Each tariff combo defaults to the current row of its binding source. If that source
            ' is empty, the combo stays empty: for the sale tariff this blocks the export.
            If bsFormasTarifasVenta.Count > 0 Then cboFormaTarifaVenta.EditValue = bsFormasTarifasVenta.Current.Row.IDFormaTarifa
            If bsFormasTarifasCompra.Count > 0 Then cboFormaTarifaCompra.EditValue = bsFormasTarifasCompra.Current.Row.IDFormaTarifa
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnFichero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFichero.Click
        Try
            Dim Fichero As New SaveFileDialog
            Fichero.DefaultExt = "xml"
            Fichero.Filter = "XML (*.xml)|*.xml"
            Fichero.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            ' lblFichero is where btnAceptar reads the path. Cancelling the dialog keeps the
            ' previous choice.
            If Fichero.ShowDialog = DialogResult.OK Then lblFichero.Text = Fichero.FileName
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Dim IDSubFamilias As New ArrayList
            For Each i As Integer In chkSubFamilias.CheckedIndices
                IDSubFamilias.Add(_IDSubFamilias(i))
            Next
            ' The purchase tariff is optional, but the file, at least one subfamily and the sale
            ' tariff are required.
            If Trim(lblFichero.Text) = String.Empty Or IDSubFamilias.Count = 0 Or IsNothing(cboFormaTarifaVenta.EditValue) Then
                MsgBox("Debe indicar el fichero, las subfamilias y la tarifa de venta a exportar.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                ' -1 is passed when no purchase tariff is chosen.
                ArticulosDS1.ExportacionArticulos(Trim(lblFichero.Text), IDSubFamilias, chkTarifaVentaComoCompra.Checked, If(IsNothing(cboFormaTarifaCompra.EditValue), -1, CInt(cboFormaTarifaCompra.EditValue)), CInt(cboFormaTarifaVenta.EditValue))
                lblProgreso.Text = "Exportación realizada correctamente."
                MsgBox("Exportación realizada correctamente", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            ' Clears the progress text so a failed export does not leave the last progress shown.
            lblProgreso.Text = String.Empty
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub ArticulosDS1_onMovimientoExportacionImportacion(ByVal Actual As Integer, ByVal Total As Integer) Handles ArticulosDS1.onMovimientoExportacionImportacion
        Try
            ' The bar is full when Actual reaches Total. The label adds 1 to both values: Actual 0
            ' with Total 9 shows "1 de 10".
            ProgressBarControl1.Properties.Maximum = Total
            ProgressBarControl1.EditValue = Actual
            lblProgreso.Text = "Exportando Artículos " & Actual + 1 & " de " & Total + 1
            ' Repaints the label at once rather than waiting for the next paint.
            lblProgreso.Refresh()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
