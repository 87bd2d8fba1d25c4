' The totals a document form shows, as the user sees them, against the rows saved: a new sales order made from an
' empty form with two lines typed into the grid's new row, whose only total on screen is the lines grid's footer
' (ShowFooter, "Total: {0}" under Neto). On the database of the Documentos tests.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports EnlaceDatos
Imports ElvaZa
Imports Pruebas.FormulariosTests

Namespace DocumentosTests

    <Collection("WinForms")>
    Public Class TotalesEnPantallaTests
        Implements IClassFixture(Of BaseDocumentos)

        Public Sub New(Base As BaseDocumentos)
            Base.Usar()
        End Sub

        <Fact>
        Public Sub PedidoNuevo_ElTotalAlPieDeLasLineasEsElGrabado()
            ' A customer and two articles with their sales price in the tariff.
            Dim IDCliente As Integer = NuevoCliente("Cliente del pedido nuevo")
            For Each Articulo As String() In {New String() {"TOT-1", "12.5"}, New String() {"TOT-2", "20.5"}}
                Sql("INSERT INTO Tarifas (TipoTarifaID, ArticuloID, Precio, CantidadMin, Acumulable) VALUES (2, @p0, @p1, 0, 0)", NuevoArticulo(Articulo(0), "Artículo " & Articulo(0)), Decimal.Parse(Articulo(1), Globalization.CultureInfo.InvariantCulture))
            Next

            Dim Principal As New fPrincipal
            Dim Formulario As New fPedidos
            Using Ventanas As New TPVTests.Dialogos
                ' Opened empty from the menu, "+", the customer's code typed, and each line typed into the grid's new row
                ' (the down arrow on the grid's last row).
                Principal.Show()
                Global.ElvaZa.Comun.OpenForm(Formulario, Principal, True)
                Application.DoEvents()
                Elemento(Of DataNavigator)(Formulario, "DataNavigator1").Controls.OfType(Of Button).First(Function(b) b.AccessibleName = "Append").PerformClick()
                Elemento(Of TextEdit)(Formulario, "linkClienteID").Text = CStr(IDCliente)
                Dim Rejilla As GridControl = Elemento(Of GridControl)(Formulario, "dgLineas")
                For Each Linea As String() In {New String() {"TOT-1", "2"}, New String() {"TOT-2", "3"}}
                    Rejilla.Focus()
                    GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Rejilla, {New KeyEventArgs(Keys.Down)})
                    For Each Celda As String() In {New String() {"colTempCodigo", Linea(0)}, New String() {"colCantidad", Linea(1)}}
                        Rejilla.CurrentCell = Rejilla(Celda(0), Rejilla.CurrentCell.RowIndex)
                        Rejilla.BeginEdit(True)
                        Rejilla.EditingControl.Text = Celda(1)
                        Rejilla.EndEdit()
                    Next
                Next
                Dim Neto As DevExpress.XtraGrid.Columns.GridColumn = CType(Rejilla.MainView, GridView).Columns("TempNeto")
                Dim Escrito As String = Neto.SummaryText
                TPVTests.Dialogos.Pulsar(Formulario, "tsbGrabar")
                Dim Grabado As String = Neto.SummaryText
                Formulario.Close()
                Principal.Hide()

                Assert.EndsWith("Grabación Realizada Correctamente.", Assert.Single(Ventanas.Mensajes))
                Dim Lineas As Object = Sql("SELECT CAST(SUM(Cantidad * Precio) AS DECIMAL(10,2)) FROM Pedidos_Lineas WHERE PedidoID = (SELECT IDPedido FROM Pedidos WHERE ClienteID = @p0)", IDCliente)
                Assert.Equal({"Total: 86.50", "Total: 86.50"}, {Escrito, Grabado})
                Assert.Equal("Total: " & CStr(Lineas), Grabado)
            End Using
        End Sub

    End Class

End Namespace
