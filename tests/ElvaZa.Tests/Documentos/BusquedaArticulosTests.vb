' Articles picked with the search button of a row's code cell, where the form adds the rows itself with
' BindingSource.AddNew and its AddingNew hands back the row the data layer has already added:
' fTaxonomia links a category to the articles picked at once. On the database of the Documentos tests.
Imports System.Reflection
Imports ElvaZa
Imports Pruebas.FormulariosTests

Namespace DocumentosTests

    <Collection("WinForms")>
    Public Class BusquedaArticulosTests
        Implements IClassFixture(Of BaseDocumentos)

        Public Sub New(Base As BaseDocumentos)
            Base.Usar()
        End Sub

        <Fact>
        Public Sub Taxonomia_LosDosArticulosElegidosConElBotonDelCodigoSeEnlazanYSeGraban()
            Dim IDTaxon As Object = Sql("INSERT INTO Taxones (Descripcion) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Categoría buscada")
            Dim IDArticulos As Integer() = {NuevoArticulo("BUS-1", "Primero buscado"), NuevoArticulo("BUS-2", "Segundo buscado")}
            Dim Principal As New fPrincipal
            Dim Formulario As New fTaxonomia
            Using Ventanas As New TPVTests.Dialogos
                ' The form as fPrincipal's menu opens it, on its only category; the down arrow on the empty grid gives
                ' the new row, the search button of its code cell opens the picker and both articles are chosen.
                Principal.Show()
                Global.ElvaZa.Comun.OpenForm(Formulario, Principal, True)
                Application.DoEvents()
                Dim Rejilla As DataGridView = Elemento(Of DataGridView)(Formulario, "dgTaxones")
                NuevosDocumentosTests.FilaNueva(Rejilla)
                Ventanas.Responder("fMantenimiento", Sub(f)
                                                         For Each Fila As DataGridViewRow In Elemento(Of DataGridView)(f, "dgSeleccion").Rows
                                                             Fila.Selected = IDArticulos.Contains(CInt(CType(Fila.DataBoundItem, DataRowView)("IDArticulo")))
                                                         Next
                                                         TPVTests.Dialogos.Pulsar(f, "tsbAceptar")
                                                     End Sub)
                Dim Columna As Integer = Rejilla.Columns("colTempCodigo").Index
                Dim Celda As Rectangle = Rejilla.GetCellDisplayRectangle(Columna, 0, False)
                GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Rejilla, {New DataGridViewCellMouseEventArgs(Columna, 0, Celda.Width - 8, Celda.Height \ 2, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                Dim Vistos As String() = Rejilla.Rows.Cast(Of DataGridViewRow).Select(Function(f) CStr(f.Cells("colTempCodigo").FormattedValue) & " " & CStr(f.Cells("colTempDescripcion").FormattedValue)).ToArray()
                TPVTests.Dialogos.Pulsar(Formulario, "tsbGrabar")
                Formulario.Close()
                Principal.Hide()

                Assert.Equal({"BUS-1 Primero buscado", "BUS-2 Segundo buscado"}, Vistos)
                Assert.EndsWith("Grabación Realizada Correctamente.", Assert.Single(Ventanas.Mensajes))
            End Using
            Assert.Equal(IDArticulos(0) & "," & IDArticulos(1), Sql("SELECT GROUP_CONCAT(ArticuloID ORDER BY ArticuloID) FROM Taxones_Articulos WHERE TaxonID = @p0", IDTaxon))
        End Sub

    End Class

End Namespace
