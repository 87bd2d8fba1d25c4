' The tariff update of the main window: fPrincipal starts its timer when it opens, and the timer's tick lists
' /Intranet/<centre>/Central on the FTP server of .ci/ftp-server.sh (ELVAZA_FTP_HOST/PORT/USER/PASSWORD, its folder
' /tmp/elvaza-ftp), offers the newest TarifasYYYYMMDD.xml newer than the last installed, and imports it through
' fImportacionArticulos; on the database of the Documentos tests, with a centre of this test process.
Imports System.Reflection
Imports ElvaZa
Imports Pruebas.EnlaceDatosTests
Imports Pruebas.FormulariosTests

Namespace PrincipalTests

    <Collection("Documentos")>
    Public Class ActualizacionTarifasTests

        Public Sub New(Datos As Datos)
            Datos.Usar()
        End Sub

        <Fact>
        Public Sub AlAbrirse_SuRelojImportaLaTarifaNuevaDelFTP_YNoLaVuelveAOfrecer()
            Dim Articulo As Integer = NuevoArticulo("AT1", "Broca de prueba")
            Dim Forma As Object = Sql("INSERT INTO Formas_Tarifas (Descripcion, TipoTarifaID) VALUES ('Venta central', 2); SELECT SCOPE_IDENTITY()")
            ' A price line, with no discount (TarifasDS keeps price and discount apart).
            Sql("INSERT INTO Tarifas (TipoTarifaID, ArticuloID, Precio, CantidadMin, Acumulable, FormaTarifaID) VALUES (2, @p0, 3.5, 1, 0, @p1)", Articulo, Forma)
            ' The program's FTP settings (as Comun.CargaConfiguracion reads them) and a centre of this process.
            Comun.FTP = BRANOTRATests.FTPTests.Servidor
            Comun.UsuarioFTP = BRANOTRATests.FTPTests.Usuario
            Comun.PasswordFTP = BRANOTRATests.FTPTests.Clave
            Comun.CentroIntranet = "Pruebas" & Process.GetCurrentProcess().Id
            Dim Intranet As String = "/tmp/elvaza-ftp/Intranet", Carpeta As String = Path.Combine(Intranet, Comun.CentroIntranet)
            Dim Fichero As String = Path.Combine(Carpeta, "Central", "Tarifas20250601.xml")
            Directory.CreateDirectory(Path.GetDirectoryName(Fichero))
            ' The central's file: the program's own export, with a new price.
            Dim Exportacion As New EnlaceDatos.ArticulosDS
            Exportacion.ExportacionArticulos(Fichero, New ArrayList From {Sql("SELECT SubFamiliaID FROM Articulos WHERE IDArticulo = @p0", Articulo)}, False, -1, CInt(Forma))
            Dim Xml As XDocument = XDocument.Load(Fichero)
            Xml.Descendants("Precio").Single().Value = "4.25"
            Xml.Save(Fichero)

            Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
            Dim Principal As New fPrincipal
            Try
                Using Ventanas As New Dialogos
                    Principal.Show()
                    Application.DoEvents()
                    Dim Reloj As Timer = CType(GetType(fPrincipal).GetProperty("tmrActualizacionTarifas", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Principal), Timer)
                    Assert.True(Reloj.Enabled)

                    Ventanas.Al(Of fImportacionArticulos)(Sub(f)
                                                              Pulsa(f, "btnAceptar")
                                                              Cerrar(Ventanas)
                                                          End Sub)
                    Dim Tick As MethodInfo = GetType(fPrincipal).GetMethod("tmrActualizacionTarifas_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Tick.Invoke(Principal, {Reloj, EventArgs.Empty})
                    Assert.Equal({"Hay una actualización de Artículos - Tarifas. ¿Desea actualizar la Base de Datos?", "Importación realizada Correctamente"}, Ventanas.Mensajes)
                    Assert.Equal(4.25D, CDec(Sql("SELECT Precio FROM Tarifas WHERE ArticuloID = @p0 AND FormaTarifaID = @p1", Articulo, Forma)))

                    Tick.Invoke(Principal, {Reloj, EventArgs.Empty})
                    Assert.Equal(2, Ventanas.Mensajes.Count)
                End Using
            Finally
                ' Hidden, not closed: closing the main window ends the application (fPrincipal_FormClosed).
                Principal.Hide()
                Directory.Delete(Carpeta, True)
                If Not Directory.EnumerateFileSystemEntries(Intranet).Any() Then Directory.Delete(Intranet)
            End Try
        End Sub

        ''' <summary>
        ''' Closes fImportacionArticulos once its import has told it is done (the second message box).
        ''' </summary>
        Private Shared Sub Cerrar(Ventanas As Dialogos)
            Ventanas.Al(Of fImportacionArticulos)(Sub(f) If Ventanas.Mensajes.Count = 2 Then f.Close() Else Cerrar(Ventanas))
        End Sub

    End Class

End Namespace
