' One database for the document tests, on the SQL Server stand-in (stubs/SqlServer/start.sh; port ELVAZA_SQL_PORT,
' 1433 by default; login elvaza/elvaza), set up as the program sets up an empty one (SetupBaseDatos) and filled
' as fCreacionBDDemo fills one: a family, an article with its sale and cost prices and stock, a customer who pays 5.00
' shipping below 100.00.
Imports System.Data.SqlClient
Imports EnlaceDatos

Namespace EnlaceDatosTests

    Public Class Datos
        Implements IDisposable

        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="
        ' One per test process, so that two runs at once don't share it.
        Private Shared ReadOnly Nombre As String = "ElvaZaDocumentos" & Process.GetCurrentProcess().Id

        Public ReadOnly IDArticulo As Integer
        Public ReadOnly IDCliente As Integer

        Public Sub New()
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Nombre & "]", Servidor & "master")
            Usar()
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [" & Nombre & "]", Servidor & "master")
            MantenimientoBD.SetupBaseDatos("0.15.11.0")

            ' What fLogin sets once the user has signed in.
            Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
            Comun.IDAlmacen = UsuariosDS.DameAlmacenID(Comun.IDUsuario)
            Comun.IDIVAPortes = IVADS.DameID(Convert.ToInt32(Comun.DameIVAPortes))
            Comun.PorcentajeIVAPortes = IVADS.DameIVA(Comun.IDIVAPortes)
            Comun.PorcentajeRecargoPortes = IVADS.DameRecargoEquivalencia(Comun.IDIVAPortes)

            Dim Familias As New FamiliasDS
            Familias.NuevaSubFamilia("1-1", "Papelería", Familias.NuevaFamilia("1", "Familia Genérica"))
            Familias.Guardar()
            Dim Articulos As New ArticulosDS, Tarifas As New TarifasDS, Almacen As New EstadoAlmacenDS
            Dim Articulo As Integer = Articulos.Nuevo("00001", "Paquete Folios 500 ud.", CInt(Comun.ConsultaDevuelveValor("SELECT IDSubFamilia FROM SubFamilias WHERE Codigo='1-1'", Comun.TipoValor.ID)))
            Tarifas.Tarifas.FindByIDTarifa(Tarifas.NuevoArticulo(Articulo, EnumTarifas.Distribuidor)).Precio = 10D
            Tarifas.Tarifas.FindByIDTarifa(Tarifas.NuevoArticulo(Articulo, EnumTarifas.PVP_Recomendado)).Precio = 6D
            Almacen.Nuevo(Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            Articulos.Guardar(Almacen, Tarifas)
            IDArticulo = ArticulosDS.DameIDArticulo("00001")

            Dim Clientes As New ClientesDS
            With Clientes.Clientes.FindByIDCliente(Clientes.Nuevo())
                .NombreComercial = "Papelería Centro"
                .RazonSocial = "Papelería Centro S.L."
                .CIF = "B12345678"
                .Portes = 5D
                .ImporteSinPortes = 100D
            End With
            Clientes.Guardar()
            IDCliente = CInt(Comun.ConsultaDevuelveValor("SELECT MAX(IDCliente) FROM Clientes", Comun.TipoValor.ID))
        End Sub

        Public Sub Usar()
            Comun.CadenaConexion = Servidor & Nombre
            Comun.UtilizaTransacciones = False
            ' The culture fLogin sets (Comun.CambiaCultura of 002): the SQL the DataSets build carries its dates and numbers.
            Dim Cultura As New Globalization.CultureInfo("es-ES", True)
            Cultura.NumberFormat.NumberDecimalSeparator = "."
            Cultura.NumberFormat.NumberGroupSeparator = ","
            Threading.Thread.CurrentThread.CurrentCulture = Cultura
            Threading.Thread.CurrentThread.CurrentUICulture = Cultura
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            SqlConnection.ClearAllPools()
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Nombre & "]", Servidor & "master")
        End Sub
    End Class

    <CollectionDefinition("Documentos")>
    Public Class DocumentosColeccion
        Implements ICollectionFixture(Of Datos)
    End Class

End Namespace
