' The program's start through its own Main, in a domain of its own, against the SQL Server stand-in
' (stubs/SqlServer): fLogin's start actions with no usable connection yet: the configuration file filled with its
' defaults, the culture, `net start msdtc` failing and only shown, the connection loop with the program's dialog
' (BaseDatos.OpenBDDialog), and the schema set up on the empty database. The intranet sign-in that follows is a
' licence check: the tests stop at fLogin. UtilizaTransacciones is 0 on this machine (README).
Imports System.Data.SqlClient
Imports System.Threading
Imports BRANOTRA

Namespace ElvaZaTests

    <Collection("WinForms")>
    Public Class ArranqueTests

        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="
        Private Const Dialogo As String = "Conexión a la Base de Datos"

        ' Runs the program on a Configuracion.agi that holds only this machine's UtilizaTransacciones and, if given, the
        ' connection string (the program fills in the rest), keeping the user's own settings file and logo aside meanwhile.
        Friend Shared Function Arranca(Usuario As CrossAppDomainDelegate, Datos As Dictionary(Of String, String), ByRef Agi As String, Optional CadenaConexion As String = Nothing) As Dictionary(Of String, String())
            Dim Ruta As String = Global.ElvaZa.Comun.DameRutaInstalacion()
            Dim Guardados As New Dictionary(Of String, Byte())
            For Each Fichero As String In {"Configuracion.agi", "LogoInformes.jpg"}
                If File.Exists(Ruta & Fichero) Then Guardados(Fichero) = File.ReadAllBytes(Ruta & Fichero)
                File.Delete(Ruta & Fichero)
            Next
            Try
                File.WriteAllText(Ruta & "Configuracion.agi", "<?xml version=""1.0"" encoding=""utf-8""?>" & vbLf & "<Configuracion>" & If(CadenaConexion Is Nothing, "", "<CadenaConexion>" & CadenaConexion & "</CadenaConexion>") & "<UtilizaTransacciones>0</UtilizaTransacciones></Configuracion>")
                Dim Notas = Programa.Ejecutar(Usuario, Datos)
                Agi = File.ReadAllText(Ruta & "Configuracion.agi")
                If File.Exists(Ruta & "LogoInformes.jpg") Then Notas("Logo") = {BitConverter.ToString(File.ReadAllBytes(Ruta & "LogoInformes.jpg"), 0, 2)}
                Return Notas
            Finally
                For Each Fichero As String In {"Configuracion.agi", "LogoInformes.jpg"}
                    File.Delete(Ruta & Fichero)
                    If Guardados.ContainsKey(Fichero) Then File.WriteAllBytes(Ruta & Fichero, Guardados(Fichero))
                Next
            End Try
        End Function

        <Fact>
        Public Sub PrimerArranque_PideLaConexion_YPreparaLaBaseVacia()
            BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaArranque]", Servidor & "master")
            BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaArranque]", Servidor & "master")
            Dim Agi As String = Nothing
            Try
                Dim Notas = Arranca(AddressOf UsuarioConecta, New Dictionary(Of String, String) From {{"BaseDatos", "ElvaZaArranque"}}, Agi)

                Assert.False(Notas.ContainsKey("Tiempo"), "fLogin did not open")
                ' net start msdtc fails here and is only shown; the default connection fails and is shown; the program says
                ' so and opens its dialog, which the user fills in.
                Dim Vistas As String() = Notas("Ventanas")
                Assert.Equal(4, Vistas.Length)
                Assert.Equal("La cadena de conexión es incorrecta. Se procederá a configurarla de nuevo.", Vistas(2))
                Assert.Equal(Dialogo, Vistas(3))
                ' fLogin opens under the program's culture: es-ES with a decimal point
                Assert.Equal({"es-ES", "."}, Notas("Login"))
                Assert.Equal({"FF-D8"}, Notas("Logo"))
                ' the settings file: the defaults, the application's version, the connection the user gave
                Dim Config = XElement.Parse(Agi)
                Assert.Equal("0.15.11.0", Config.Element("VersionAplicacion").Value)
                Assert.Equal("0", Config.Element("UtilizaTransacciones").Value)
                Dim Cadena As New SqlConnectionStringBuilder(Config.Element("CadenaConexion").Value)
                Assert.Equal({"ElvaZaArranque", "elvaza"}, {Cadena.InitialCatalog, Cadena.UserID})
                ' the schema and the mandatory rows are in place on the empty database
                EnlaceDatos.Comun.CadenaConexion = Cadena.ConnectionString
                Assert.NotEqual(-1, EnlaceDatos.UsuariosDS.DameIDUsuario("admin", "admin"))
            Finally
                SqlConnection.ClearAllPools()
                BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaArranque]", Servidor & "master")
            End Try
        End Sub

        Private Shared Sub UsuarioConecta()
            Programa.Vigilar(Function()
                                 Dim Ventana As Form = Nothing
                                 If Programa.HayModal(Ventana) Then
                                     If Ventana Is Nothing Then Return False
                                     Programa.Anota("Ventanas", Programa.Texto(Ventana))
                                     If Ventana.Text = Dialogo Then
                                         Dim Cajas As List(Of TextBox) = Ventana.Controls.OfType(Of TextBox).OrderBy(Function(c) c.Top).ToList()
                                         Ventana.Controls.OfType(Of CheckBox).First().Checked = False
                                         Cajas(1).Text = CStr(AppDomain.CurrentDomain.GetData("BaseDatos"))
                                         Cajas(2).Text = "elvaza"
                                         Cajas(3).Text = "elvaza"
                                         Ventana.Controls.OfType(Of Button).First(Function(b) b.Text = "Aceptar").PerformClick()
                                     Else
                                         Ventana.Controls.OfType(Of Button).First().PerformClick()
                                     End If
                                     Return False
                                 End If
                                 Dim Login As Form = Application.OpenForms.OfType(Of Global.ElvaZa.fLogin).FirstOrDefault()
                                 If Login Is Nothing OrElse Not Login.Visible Then Return False
                                 Programa.Anota("Login", Thread.CurrentThread.CurrentCulture.Name)
                                 Programa.Anota("Login", Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                                 Return True
                             End Function)
        End Sub

        <Fact>
        Public Sub Arranque_SinConexion_YElUsuarioCancela_ElProgramaTermina()
            Dim Agi As String = Nothing
            Dim Notas = Arranca(AddressOf UsuarioCancela, New Dictionary(Of String, String), Agi)

            ' the program ends by itself after the cancelled dialog, without opening fLogin, and keeps the default connection
            Assert.False(Notas.ContainsKey("Tiempo"))
            Assert.Equal(Dialogo, Notas("Ventanas").Last())
            Assert.False(Notas.ContainsKey("Login"))
            Assert.Contains("User Instance=True", XElement.Parse(Agi).Element("CadenaConexion").Value)
        End Sub

        Private Shared Sub UsuarioCancela()
            Programa.Vigilar(Function()
                                 Dim Ventana As Form = Nothing
                                 If Programa.HayModal(Ventana) Then
                                     If Ventana Is Nothing Then Return False
                                     Programa.Anota("Ventanas", Programa.Texto(Ventana))
                                     Ventana.Controls.OfType(Of Button).First(Function(b) Ventana.Text <> Dialogo OrElse b.Text = "Cancelar").PerformClick()
                                     Return False
                                 End If
                                 If Application.OpenForms.OfType(Of Global.ElvaZa.fLogin).Any(Function(f) f.Visible) Then Programa.Anota("Login", "abierto")
                                 Return False
                             End Function, 60)
        End Sub

    End Class

End Namespace
