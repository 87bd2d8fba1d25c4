' New documents and new rows entered through the forms as the user enters them, under Mono's BindingSource: lines
' typed into the grid's new row of a document made from an empty form, and a row added through a grid's new row whose
' AddingNew hands back a row the data layer has already added. On the database of the Documentos tests.
Imports DevExpress.XtraEditors
Imports EnlaceDatos
Imports ElvaZa
Imports Pruebas.FormulariosTests

Namespace DocumentosTests

    <Collection("WinForms")>
    Public Class NuevosDocumentosTests
        Implements IClassFixture(Of BaseDocumentos)

        Public Sub New(Base As BaseDocumentos)
            Base.Usar()
        End Sub

        ''' <summary>
        ''' The grid's new row as the user asks for it: the down arrow on the grid's last row (or on an empty grid).
        ''' </summary>
        Friend Shared Sub FilaNueva(Rejilla As DataGridView)
            Rejilla.Focus()
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Rejilla, {New KeyEventArgs(Keys.Down)})
        End Sub

        ''' <summary>
        ''' Types Texto into the cell of Columna in the current row.
        ''' </summary>
        Private Shared Sub Escribir(Rejilla As DataGridView, Columna As String, Texto As String)
            Rejilla.CurrentCell = Rejilla(Columna, Rejilla.CurrentCell.RowIndex)
            Rejilla.BeginEdit(True)
            Rejilla.EditingControl.Text = Texto
            Rejilla.EndEdit()
        End Sub

        Private Shared Function Textos(Rejilla As DataGridView, ParamArray Columnas() As String) As String()()
            Return Rejilla.Rows.Cast(Of DataGridViewRow).Select(Function(f) Columnas.Select(Function(c) CStr(f.Cells(c).FormattedValue)).ToArray()).ToArray()
        End Function

        <Fact>
        Public Sub AlbaranVentaNuevo_LasLineasEscritasEnLaFilaNuevaSeVenYSeGraban()
            ' A customer and two articles in stock with their sales price in the tariff (VAT 21 %).
            Dim IDCliente As Integer = NuevoCliente("Cliente del albarán nuevo")
            For Each Articulo As String() In {New String() {"NUE-1", "12.5"}, New String() {"NUE-2", "20.5"}}
                Dim IDArticulo As Integer = NuevoArticulo(Articulo(0), "Artículo " & Articulo(0))
                Sql("INSERT INTO Tarifas (TipoTarifaID, ArticuloID, Precio, CantidadMin, Acumulable) VALUES (2, @p0, @p1, 0, 0)", IDArticulo, Decimal.Parse(Articulo(1), Globalization.CultureInfo.InvariantCulture))
                Dim Almacen As New EstadoAlmacenDS
                Almacen.Nuevo(IDArticulo, 50, "", "", "", "", "")
                Almacen.Guardar()
            Next

            Dim Principal As New fPrincipal
            Dim Formulario As New fAlbaranesVenta
            Using Ventanas As New TPVTests.Dialogos
                ' The form opened empty, as fPrincipal's menu opens it; "+" makes the note and the customer's code is typed.
                Principal.Show()
                Global.ElvaZa.Comun.OpenForm(Formulario, Principal, True)
                Application.DoEvents()
                Elemento(Of DataNavigator)(Formulario, "DataNavigator1").Controls.OfType(Of Button).First(Function(b) b.AccessibleName = "Append").PerformClick()
                Elemento(Of TextEdit)(Formulario, "linkClienteID").Text = CStr(IDCliente)
                Dim Rejilla As DataGridView = Elemento(Of DataGridView)(Formulario, "dgLineas")
                For Each Linea As String() In {New String() {"NUE-1", "2"}, New String() {"NUE-2", "3"}}
                    FilaNueva(Rejilla)
                    Escribir(Rejilla, "colTempCodigo", Linea(0))
                    Escribir(Rejilla, "colCantidad", Linea(1))
                Next
                Dim Escrito As String()() = Textos(Rejilla, "colTempCodigo", "colDescripcion", "colCantidad", "colPrecio", "colTempNeto")
                TPVTests.Dialogos.Pulsar(Formulario, "tsbGrabar")
                Dim Grabado As String()() = Textos(Rejilla, "colTempCodigo", "colCantidad", "colPrecio", "colTempNeto")
                Formulario.Close()
                Principal.Hide()

                Assert.Equal({New String() {"NUE-1", "Artículo NUE-1", "2", "12.50", "25.00"}, New String() {"NUE-2", "Artículo NUE-2", "3", "20.50", "61.50"}}, Escrito)
                Assert.Equal({New String() {"NUE-1", "2.00", "12.50", "25.00"}, New String() {"NUE-2", "3.00", "20.50", "61.50"}}, Grabado)
                Assert.EndsWith("Grabación Realizada Correctamente.", Assert.Single(Ventanas.Mensajes))
            End Using
            Dim IDAlbaran As Object = Sql("SELECT IDAlbaranVenta FROM Albaranes_Venta WHERE ClienteID = @p0", IDCliente)
            Assert.Equal("2/86.50/5", Sql("SELECT CONCAT(COUNT(*), '/', CAST(SUM(Cantidad * Precio) AS DECIMAL(10,2)), '/', MAX(IVAID)) FROM Albaranes_Venta_Lineas WHERE AlbaranVentaID = @p0", IDAlbaran))
            ' 86.50 and its 21 % VAT as the program rounds it (18.16).
            Assert.Equal(104.66D, Sql("SELECT ImporteSOLO_LISTADO FROM Albaranes_Venta WHERE IDAlbaranVenta = @p0", IDAlbaran))
        End Sub

        <Fact>
        Public Sub FormasPago_LaFilaNuevaDeLaRejillaEsLaQueDaLaFormaDePago()
            ' fFormasPago's AddingNew hands back the row FormasPagoDS.Nuevo has already added to the grid's DataView.
            Using Ventanas As New TPVTests.Dialogos, Formulario As New fFormasPago
                Formulario.Show()
                Application.DoEvents()
                Dim Rejilla As DataGridView = Elemento(Of DataGridView)(Formulario, "dgFormasPago")
                FilaNueva(Rejilla)
                Escribir(Rejilla, "colDescripcion", "Transferencia a 60 días")
                TPVTests.Dialogos.Pulsar(Formulario, "tsbGrabar")
                Assert.Equal({New String() {"Transferencia a 60 días"}}, Textos(Rejilla, "colDescripcion"))
                Assert.EndsWith("Grabación Realizada Correctamente.", Assert.Single(Ventanas.Mensajes))
            End Using
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM Formas_Pago WHERE Descripcion = @p0 AND TipoEfectoID = 1 AND FormaEfectoID = 3", "Transferencia a 60 días")))
        End Sub

    End Class

End Namespace
