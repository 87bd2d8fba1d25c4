' The database scripts of 003 (ScriptsBD.resx) through the program's own code, on the SQL Server stand-in that
' stubs/SqlServer/start.sh starts (port ELVAZA_SQL_PORT, 1433 by default; login elvaza/elvaza): BaseDatos.CreacionBD
' makes the accounting and import databases, MantenimientoBD.SetupBaseDatos builds the program's schema and the mandatory rows, and the typed
' TableAdapters read them.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Resources
Imports EnlaceDatos

Namespace SchemaTests

    ''' <summary>
    ''' Creates the three databases once: ElvaZa (SetupBaseDatos), the accounting one and the import source (each
    ''' with its script run by BaseDatos.CreacionBD).
    ''' </summary>
    Public Class BasesDeDatos
        Implements IDisposable

        Public Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="
        Public ReadOnly Principal As String = Servidor & "ElvaZaEsquema"
        Public ReadOnly Contabilidad As String = Servidor & "ElvaZaEsquemaConta"
        Public ReadOnly Traspaso As String = Servidor & "ElvaZaEsquemaTraspaso"

        Public Sub New()
            Dim Scripts As New ResourceManager("EnlaceDatos.ScriptsBD", GetType(Comun).Assembly)
            For Each Base As String() In {New String() {"ElvaZaEsquemaConta", "CreacionBDContabilidad"}, New String() {"ElvaZaEsquemaTraspaso", "CreacionBDTraspaso"}}
                BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base(0) & "]", Servidor & "master")
                Dim Creacion As New BRANOTRA.BaseDatos(Servidor & "master", BRANOTRA.BaseDatos.ClienteBD.Ninguno, Scripts, Base(1))
                Creacion.CreacionBD(Base(0), "")
            Next
            ' The program's own database starts empty: SetupBaseDatos builds it.
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaEsquema]", Servidor & "master")
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaEsquema]", Servidor & "master")
            Usar()
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
        End Sub

        Public Sub Usar()
            Comun.CadenaConexion = Principal
            Comun.CadenaConexionContabilidad = Contabilidad
            Comun.UtilizaTransacciones = False
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            SqlConnection.ClearAllPools()
            For Each Base As String In {"ElvaZaEsquema", "ElvaZaEsquemaConta", "ElvaZaEsquemaTraspaso"}
                BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base & "]", Servidor & "master")
            Next
        End Sub
    End Class

    Public Class EsquemaTests
        Implements IClassFixture(Of BasesDeDatos)

        Private ReadOnly Bases As BasesDeDatos

        Public Sub New(Bases As BasesDeDatos)
            Me.Bases = Bases
            Bases.Usar()
        End Sub

        Private Shared Function Numero(Accion As Action) As Integer
            Return Assert.Throws(Of SqlException)(Accion).Number
        End Function

        <Fact>
        Public Sub SetupBaseDatos_DesdeVacia_CreaLasTablasQueLeenLosTableAdapters_YElAdmin()
            ' Every SQL Server TableAdapter fills from its database (the Jet import adapters of TraspasoINICIO2000DS have no provider on Mono).
            Dim Leidas As New List(Of String)
            For Each Tipo As Type In GetType(Comun).Assembly.GetTypes().Where(Function(t) t.Namespace IsNot Nothing AndAlso t.Namespace.EndsWith("DSTableAdapters") AndAlso t.GetMethods().Any(Function(m) m.Name = "Fill") AndAlso Not t.Namespace.Contains("TraspasoINICIO2000"))
                Dim Cadena As String = If(Tipo.Namespace.Contains("ElnotraContabilidad"), Bases.Contabilidad, If(Tipo.Namespace.Contains("TraspasoSolriRen"), Bases.Traspaso, Bases.Principal))
                ' The plain Fill; Estado_Almacen and TraspasoMaterial take the almacen as well.
                Dim Fill As MethodInfo = Tipo.GetMethods().Where(Function(m) m.Name = "Fill").OrderBy(Function(m) m.GetParameters().Length).First()
                Dim DataSet As DataSet = CType(Activator.CreateInstance(GetType(Comun).Assembly.GetType(Tipo.Namespace.Replace("TableAdapters", ""))), DataSet)
                DataSet.EnforceConstraints = False   ' each table alone: its parent tables stay empty here
                Dim Tabla As DataTable = DataSet.Tables.Cast(Of DataTable).Single(Function(t) Fill.GetParameters()(0).ParameterType.IsInstanceOfType(t))
                Dim Adaptador As Object = Activator.CreateInstance(Tipo)
                Tipo.GetProperty("Connection", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Adaptador, New SqlConnection(Cadena))
                Bases.Usar()
                Try
                    Fill.Invoke(Adaptador, If(Fill.GetParameters().Length = 1, New Object() {Tabla}, New Object() {Tabla, 1}))
                Catch ex As TargetInvocationException
                    Throw New Exception(Tipo.FullName & ": " & ex.InnerException.Message, ex.InnerException)
                End Try
                Leidas.Add(Tipo.Name)
            Next
            Assert.Equal(87, Leidas.Count)

            Dim IDAdmin As Integer = UsuariosDS.DameIDUsuario("admin", "admin")
            Assert.True(IDAdmin > 0)

            ' SetupBaseDatos runs at every start: the mandatory rows are added once.
            Dim Filas As String = "SELECT (SELECT COUNT(*) FROM Usuarios) + (SELECT COUNT(*) FROM Permisos_Usuarios) + (SELECT COUNT(*) FROM AppInfo) + (SELECT COUNT(*) FROM Formas_Pago) + (SELECT COUNT(*) FROM Empresas)"
            Dim Antes As Integer = CInt(Comun.ConsultaDevuelveValor(Filas, Comun.TipoValor.Entero))
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
            Assert.Equal(Antes, CInt(Comun.ConsultaDevuelveValor(Filas, Comun.TipoValor.Entero)))
            Assert.Equal(IDAdmin, UsuariosDS.DameIDUsuario("admin", "admin"))
        End Sub

        <Fact>
        Public Sub PlazoDeGraciaDeLaLicencia_SinValidacionReal_NoSeLeeComoValido()
            ' fLogin only lets a failed intranet check through when both values read; the seeded rows hold nothing.
            Assert.ThrowsAny(Of Exception)(Sub() Comun.DameTiempoLimiteValidacionDias())
            Assert.ThrowsAny(Of Exception)(Sub() Comun.DameFechaUltimaValidacion())
        End Sub

        <Fact>
        Public Sub AsignaPermisosAdmin_DevuelveLosPermisosQueFaltaban()
            ' What fPrincipal's Debug menu runs.
            Comun.ConsultaNonQuery("DELETE FROM Permisos_Usuarios WHERE PermisoID IN (SELECT IDPermiso FROM Permisos WHERE Descripcion IN ('TPV', 'Clientes'))")
            Assert.False(UsuariosDS.UsuarioTienePermiso(UsuariosDS.DameIDUsuario("admin", "admin"), "TPV"))
            Assert.Equal(2, Comun.ConsultaNonQuery("EXECUTE dbo.AsignaPermisosAdmin 'admin'"))
            Assert.Equal(0, Comun.ConsultaNonQuery("EXECUTE dbo.AsignaPermisosAdmin 'admin'"))
            Assert.True(UsuariosDS.UsuarioTienePermiso(UsuariosDS.DameIDUsuario("admin", "admin"), "TPV"))
        End Sub

        <Fact>
        Public Sub Restricciones_DanLosNumerosDeErrorQueMiranLosFormularios()
            Comun.ConsultaNonQuery("INSERT INTO Familias (Codigo, Descripcion) VALUES ('ZZ', 'Pruebas')")
            Dim IDFamilia As Integer = CInt(Comun.ConsultaDevuelveValor("SELECT IDFamilia FROM Familias WHERE Codigo='ZZ'", Comun.TipoValor.ID))
            Comun.ConsultaNonQuery("INSERT INTO SubFamilias (FamiliaID, Codigo, Descripcion) VALUES (" & IDFamilia & ", 'ZZ', 'Pruebas')")
            Comun.ConsultaNonQuery("INSERT INTO Articulos (Codigo, SubFamiliaID, IVAID, Trazable) SELECT 'ZZ1', IDSubFamilia, 5, 0 FROM SubFamilias WHERE FamiliaID=" & IDFamilia)
            Comun.ConsultaNonQuery("INSERT INTO Codigos_Barras (ArticuloID, CodigoBarras) SELECT IDArticulo, '8400000000017' FROM Articulos WHERE Codigo='ZZ1'")

            ' fArticulos: 2601, repeated bar code; fFamilias: 2627, repeated code in a family; fMantenimiento: 547, entity in use.
            Assert.Equal(2601, Numero(Sub() Comun.ConsultaNonQuery("INSERT INTO Codigos_Barras (ArticuloID, CodigoBarras) SELECT IDArticulo, '8400000000017' FROM Articulos WHERE Codigo='ZZ1'")))
            Assert.Equal(2627, Numero(Sub() Comun.ConsultaNonQuery("INSERT INTO SubFamilias (FamiliaID, Codigo, Descripcion) VALUES (" & IDFamilia & ", 'ZZ', 'Otra')")))
            Assert.Equal(547, Numero(Sub() Comun.ConsultaNonQuery("DELETE FROM Familias WHERE IDFamilia=" & IDFamilia)))
        End Sub

    End Class

End Namespace
