' The document forms' master-detail binding: the lines grid of fAlbaranesVenta, opened as fPrincipal's menu opens it,
' shows the lines of the loaded delivery note, on a database of its own, ElvaZaDocumentos.
Imports EnlaceDatos
Imports ElvaZa
Imports Pruebas.FormulariosTests

Namespace DocumentosTests

    Public Class BaseDocumentos
        Implements IDisposable

        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="

        Public Sub New()
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaDocumentos]", Servidor & "master")
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaDocumentos]", Servidor & "master")
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaDocumentos"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
        End Sub

        ''' <summary>
        ''' The session fLogin leaves after its check.
        ''' </summary>
        Public Sub Usar()
            Global.ElvaZa.Comun.CambiaCultura()
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaDocumentos"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
            EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(EnlaceDatos.Comun.IDUsuario)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            SqlClient.SqlConnection.ClearAllPools()
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaDocumentos]", Servidor & "master")
        End Sub
    End Class

    <Collection("WinForms")>
    Public Class DocumentosTests
        Implements IClassFixture(Of BaseDocumentos)

        Public Sub New(Base As BaseDocumentos)
            Base.Usar()
        End Sub

        <Fact>
        Public Sub AlbaranesVenta_LaRejillaDeLineasMuestraLasLineasDelAlbaran()
            ' A delivery note with two lines of articles in stock, typed as its grid types them (AlbaranesVentaDS.NuevaLinea).
            Dim Almacen As New EstadoAlmacenDS
            For Each Codigo As String In {"DOC-1", "DOC-2"}
                Almacen.Nuevo(NuevoArticulo(Codigo, "Artículo " & Codigo), 50, "", "", "", "", "")
            Next
            Almacen.Guardar()
            Dim Albaranes As New AlbaranesVentaDS
            Dim IDAlbaran As Integer = Albaranes.Nuevo(False)
            Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).ClienteID = NuevoCliente("Cliente de documentos")
            Dim Vista As New DataView(Albaranes.Albaranes_Venta_Lineas, "AlbaranVentaID=" & IDAlbaran, "", DataViewRowState.CurrentRows)
            For Each Codigo As String In {"DOC-1", "DOC-2"}
                Dim Linea As DataRowView = Albaranes.NuevaLinea(Vista, IDAlbaran)
                Linea("TempCodigo") = Codigo
                Linea("Cantidad") = 1D
                Linea.EndEdit()
            Next
            Albaranes.Guardar()
            IDAlbaran = CInt(Albaranes.DameIDsCargados()(0))

            Dim Principal As New fPrincipal
            Dim Formulario As New fAlbaranesVenta
            Using Ventanas As New Dialogos
                ' The main window as fLogin shows it; then as fPrincipal.miAlbaranesVenta_Click, and the note loaded as
                ' the other forms load it (Cargar).
                Principal.Show()
                Global.ElvaZa.Comun.OpenForm(Formulario, Principal, True)
                Formulario.Cargar(IDAlbaran)
                Application.DoEvents()
                Dim Rejilla As DataGridView = Elemento(Of DataGridView)(Formulario, "dgLineas")
                Dim Filas As List(Of DataRow) = Rejilla.Rows.Cast(Of DataGridViewRow).Where(Function(f) Not f.IsNewRow).Select(Function(f) CType(f.DataBoundItem, DataRowView).Row).ToList()
                Formulario.Close()
                ' Hidden, not closed: closing the main window ends the application.
                Principal.Hide()
                Assert.Empty(Ventanas.Mensajes)
                Assert.Equal(2, Filas.Count)
                Assert.All(Filas, Sub(f) Assert.Equal(IDAlbaran, CType(f, AlbaranesVentaDS.Albaranes_Venta_LineasRow).AlbaranVentaID))
            End Using
        End Sub

    End Class

End Namespace
