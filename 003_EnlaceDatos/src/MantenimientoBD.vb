' Creates and sets up the application database on the local SQL Express instance by handing
' resource-held scripts to a BRANOTRA.BaseDatos object. CreacionBD connects to master and creates
' the database at a given path, while the shared SetupBaseDatos runs the setup scripts against
' CadenaConexion. Errors from the instance-level BaseDatos come back out as this class's own
' events.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports BRANOTRA

Public Class MantenimientoBD
    ''' <summary>
    ''' Set in CreacionBD; because it is WithEvents, it is what links the two handlers below.
    ''' </summary>
    Private WithEvents SetupBD As BRANOTRA.BaseDatos

    Public Event onErrorInstanciaNoEncontrada()
    Public Event onErrorYaExisteBD()

    Private CadenaConexionMaster As String


    Public Shared CadenaConexionLocalhost As String = "Integrated Security=SSPI;Persist Security Info=False;Initial Catalog=ElvaZa;Data Source=localhost\SQLEXPRESS"

    Public Sub New()
        'Cadena de conexion a la BBDD master, conectando con la instancia

        CadenaConexionMaster = "Integrated Security=SSPI;Persist Security Info=False;Initial Catalog=master;Data Source=localhost\SQLEXPRESS"

    End Sub

    'Procedimiento que crea la BBDD
    Public Shared Sub SetupBaseDatos(ByVal VersionAplicacion As String)
        Try
            Dim SetupBD As BRANOTRA.BaseDatos
            ' A local object, not the WithEvents field, so events raised during setup are not
            ' relayed.
            SetupBD = New BaseDatos(CadenaConexion, BRANOTRA.BaseDatos.ClienteBD.Ninguno, VersionAplicacion, My.Resources.ScriptsBD.ResourceManager, "InsertaObligatorios")
            SetupBD.SetupDataBase()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub CreacionBD(ByVal Ruta As String)
        Try

            Me.SetupBD = New BaseDatos(Me.CadenaConexionMaster, BaseDatos.ClienteBD.Ninguno, My.Resources.ScriptsBD.ResourceManager, "CreacionBD")
            SetupBD.CreacionBD("ElvaZa", Ruta)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#Region "Gestion de Eventos"

    'Evento lanzado el no instanciar el servidor SQL
    Private Sub SetupBD_onErrorInstanciaNoencontrada() Handles SetupBD.onErrorInstanciaNoencontrada
        Try
            RaiseEvent onErrorInstanciaNoEncontrada()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub SetupBD_onErrorYaExisteBD() Handles SetupBD.onErrorYaExisteBD
        Try
            RaiseEvent onErrorYaExisteBD()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

End Class
