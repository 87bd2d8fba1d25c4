' The tariff names on a newly created database: its mandatory rows hold a purchase and a sale "General",
' which fFormasTarifas' grids and the import from the other program's database count on.
Imports EnlaceDatos
Imports ElvaZa
Imports Pruebas.DocumentosTests

Namespace FormulariosTests

    ''' <summary>
    ''' The "WinForms" collection makes xUnit run these tests one after another with the other
    ''' classes of that collection, never in parallel with them.
    ''' </summary>
    <Collection("WinForms")>
    Public Class TarifasTests
        Implements IClassFixture(Of BaseFormularios)

        ''' <summary>
        ''' The fixture is created once by xUnit and handed to every test of this class, so whatever
        ''' a test writes through it is still there for the next.
        ''' </summary>
        Private ReadOnly Base As BaseFormularios

        Public Sub New(Base As BaseFormularios)
            Me.Base = Base
            ' Called again in each test's constructor, before the test body runs.
            Base.Usar()
        End Sub

        <Fact>
        Public Sub FormasTarifas_ElPrimerNombreEscritoEnCadaRejillaSeGraba()
            Using Ventanas As New Dialogos, Formulario As New fFormasTarifas
                ' As fPrincipal.miFormasTarifas_Click
                Formulario.Show()
                ' Each entry holds a grid's name, the name of its description column (the two
                ' grids name it differently) and the text to type.
                For Each Nombre As String() In {New String() {"dgCompras", "colDescripcion1", "Compra mayorista"}, New String() {"dgVentas", "colDescripcion", "Venta mayorista"}}
                    Dim Rejilla As DataGridView = Elemento(Of DataGridView)(Formulario, Nombre(0))
                    NuevosDocumentosTests.FilaNueva(Rejilla)
                    ' Moves to the description cell of the row that is current after FilaNueva, so
                    ' the name lands in the new row and not in a stored one.
                    Rejilla.CurrentCell = Rejilla(Nombre(1), Rejilla.CurrentCell.RowIndex)
                    ' BeginEdit, writing into the editing control and EndEdit go through the
                    ' grid's own edit path, as the user's typing does, rather than setting the
                    ' cell's value directly.
                    Rejilla.BeginEdit(True)
                    Rejilla.EditingControl.Text = Nombre(2)
                    Rejilla.EndEdit()
                Next
                Pulsa(Formulario, "btnAceptar")
                ' Only one message box may have appeared, and it must be the one that reports the
                ' save.
                Assert.Equal({"Grabación Realizada Correctamente."}, Ventanas.Mensajes)
            End Using
            ' The purchase grid's row must come out with type 1 and the sale grid's row with type
            ' 2.
            Assert.Equal(1, CInt(Sql("SELECT TipoTarifaID FROM Formas_Tarifas WHERE Descripcion = 'Compra mayorista'")))
            Assert.Equal(2, CInt(Sql("SELECT TipoTarifaID FROM Formas_Tarifas WHERE Descripcion = 'Venta mayorista'")))
        End Sub

        <Fact>
        Public Sub TraspasoElnotraSolriren_LosPreciosDeLaTarifaGeneralLleganALasTarifasGenerales()
            ' The other database: an article with its cost price and its price in the sale tariff "General".
            Dim Iva As Object = SqlEn(Base.Traspaso, "INSERT INTO tIva (IVA) VALUES (21); SELECT SCOPE_IDENTITY()")
            ' SCOPE_IDENTITY returns each new key, which is passed on as @p0 or @p1 to link the
            ' next row to this one.
            Dim Familia As Object = SqlEn(Base.Traspaso, "INSERT INTO tFamilias (CodigoFamilia, Descripcion) VALUES (77, 'Familia traspasada'); SELECT SCOPE_IDENTITY()")
            Dim SubFamilia As Object = SqlEn(Base.Traspaso, "INSERT INTO tSubfamilias (FamiliaID, CodSubFamilia, Descripcion) VALUES (@p0, 'S77', 'Subfamilia traspasada'); SELECT SCOPE_IDENTITY()", Familia)
            Dim Articulo As Object = SqlEn(Base.Traspaso, "INSERT INTO tArticulos (CodArticulo, SubfamiliaID, Descripcion, PrecioCosto, IvaID) VALUES ('TS1', @p0, 'Artículo traspasado', 4, @p1); SELECT SCOPE_IDENTITY()", SubFamilia, Iva)
            ' The General flag marks the source tariff whose prices the transfer should copy.
            Dim Tarifa As Object = SqlEn(Base.Traspaso, "INSERT INTO tTarifas (Descripcion, General) VALUES ('General', 1); SELECT SCOPE_IDENTITY()")
            SqlEn(Base.Traspaso, "INSERT INTO tArticulosTarifas (ArticuloID, TarifaID, Precio) VALUES (@p0, @p1, 7.5)", Articulo, Tarifa)

            Using Ventanas As New Dialogos, Traspaso As New fTraspasoElnotraSolriren
                ' As fPrincipal.miTraspasoElnotraSolriRen_Click, with the connection string its dialog returns
                Traspaso.CadenaConexion = Base.Traspaso
                Traspaso.Show()
                Pulsa(Traspaso, "btnIniciar")
                Assert.Equal({"Traspaso realizado correctamente."}, Ventanas.Mensajes)
            End Using
            ' @p0 is used twice, so the tariff form and the price row must both have the tariff
            ' type being asked for.
            Dim Precio As String = "SELECT T.Precio FROM Tarifas T JOIN Articulos A ON A.IDArticulo = T.ArticuloID JOIN Formas_Tarifas F ON F.IDFormaTarifa = T.FormaTarifaID " &
                                   "WHERE A.Codigo = 'TS1' AND F.Descripcion = 'General' AND F.TipoTarifaID = @p0 AND T.TipoTarifaID = @p0"
            ' Type 2: the sale price of 7.5 comes from tArticulosTarifas.
            Assert.Equal(7.5D, CDec(Sql(Precio, 2)))
            ' Type 1: the purchase price of 4 comes from the article's PrecioCosto.
            Assert.Equal(4D, CDec(Sql(Precio, 1)))
        End Sub

    End Class

End Namespace
