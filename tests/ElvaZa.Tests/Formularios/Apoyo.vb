' Test helpers of the Formularios tests: the test database on the SQL Server stand-in (stubs/SqlServer) with the
' schema of ScriptsBD, entered as fLogin does after its licence check; the modal windows a form opens, answered as
' the user would; and an SMTP sink on loopback.
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports EnlaceDatos

Namespace FormulariosTests

    ''' <summary>
    ''' A database of their own, ElvaZaFormularios, built by the program's scripts (SetupBaseDatos), with the session
    ''' fLogin leaves after its check (admin's IDUsuario and warehouse).
    ''' </summary>
    Public Class BaseFormularios
        Implements IDisposable

        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="

        Public Sub New()
            ' The accounting database the export writes to and the database a transfer reads, made as the user makes
            ' them (BaseDatos.CreacionBD).
            For Each Base As String() In {New String() {"ElvaZaFormulariosConta", "CreacionBDContabilidad"}, New String() {"ElvaZaFormulariosTraspaso", "CreacionBDTraspaso"}}
                BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base(0) & "]", Servidor & "master")
                Dim Creacion As New BRANOTRA.BaseDatos(Servidor & "master", BRANOTRA.BaseDatos.ClienteBD.Ninguno, New Resources.ResourceManager("EnlaceDatos.ScriptsBD", GetType(MantenimientoBD).Assembly), Base(1))
                Creacion.CreacionBD(Base(0), "")
            Next
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaFormularios]", Servidor & "master")
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaFormularios]", Servidor & "master")
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaFormularios"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
        End Sub

        Public ReadOnly Traspaso As String = Servidor & "ElvaZaFormulariosTraspaso"

        Public Sub Usar()
            Global.ElvaZa.Comun.CambiaCultura()
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaFormularios"
            EnlaceDatos.Comun.CadenaConexionContabilidad = Servidor & "ElvaZaFormulariosConta"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
            EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(EnlaceDatos.Comun.IDUsuario)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            SqlConnection.ClearAllPools()
            For Each Base As String In {"ElvaZaFormularios", "ElvaZaFormulariosConta", "ElvaZaFormulariosTraspaso"}
                BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base & "]", Servidor & "master")
            Next
        End Sub
    End Class

    Friend Module Apoyo

        ''' <summary>
        ''' Runs SQL with its values as @p0, @p1... and returns the first value (SELECT SCOPE_IDENTITY() for inserts).
        ''' </summary>
        Public Function Sql(Orden As String, ParamArray Valores() As Object) As Object
            Return SqlEn(EnlaceDatos.Comun.CadenaConexion, Orden, Valores)
        End Function

        Public Function SqlEn(Cadena As String, Orden As String, ParamArray Valores() As Object) As Object
            Using Con As New SqlConnection(Cadena), Cmd As New SqlCommand(Orden, Con)
                For i As Integer = 0 To Valores.Length - 1
                    Cmd.Parameters.AddWithValue("@p" & i, Valores(i))
                Next
                Con.Open()
                Return Cmd.ExecuteScalar()
            End Using
        End Function

        Public Function NuevoCliente(Nombre As String) As Integer
            Return CInt(Sql("INSERT INTO Clientes (RazonSocial, NombreComercial, EstadoID, FormaPagoID, ClienteSinIva) VALUES (@p0, @p0, 1, 1, 0); SELECT SCOPE_IDENTITY()", Nombre))
        End Function

        ''' <summary>
        ''' An article in a family and subfamily of its own (codes from Codigo).
        ''' </summary>
        Public Function NuevoArticulo(Codigo As String, Descripcion As String) As Integer
            Dim Familia As Object = Sql("INSERT INTO Familias (Descripcion, Codigo) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", "Familia " & Codigo, "F" & Codigo)
            Dim SubFamilia As Object = Sql("INSERT INTO SubFamilias (Descripcion, FamiliaID, Codigo) VALUES (@p0, @p1, @p2); SELECT SCOPE_IDENTITY()", "Subfamilia " & Codigo, Familia, "S" & Codigo)
            Return CInt(Sql("INSERT INTO Articulos (Codigo, Descripcion, SubFamiliaID, IVAID, Trazable, Obsoleto, Observaciones) VALUES (@p0, @p1, @p2, 5, 0, 0, ''); SELECT SCOPE_IDENTITY()", Codigo, Descripcion, SubFamilia))
        End Function

        Public Function Elemento(Of T As Control)(Formulario As Form, Nombre As String) As T
            Return CType(Formulario.Controls.Find(Nombre, True)(0), T)
        End Function

        Public Sub Pulsa(Formulario As Form, Boton As String)
            Elemento(Of Button)(Formulario, Boton).PerformClick()
        End Sub

    End Module

    ''' <summary>
    ''' While alive, answers every message box (its text goes to Mensajes) and hands the other modal windows to the
    ''' action given for their type.
    ''' </summary>
    Friend Class Dialogos
        Implements IDisposable

        Public ReadOnly Mensajes As New List(Of String)
        Private ReadOnly Acciones As New Dictionary(Of Type, Action(Of Form))
        Private WithEvents Reloj As New System.Windows.Forms.Timer With {.Interval = 100}

        Public Sub New()
            Reloj.Start()
        End Sub

        Public Sub Al(Of T As Form)(Accion As Action(Of T))
            Acciones(GetType(T)) = Sub(f) Accion(CType(f, T))
        End Sub

        Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
            For Each Ventana As Form In Application.OpenForms.Cast(Of Form).ToList()
                If Ventana.GetType().Name = "MessageBoxForm" Then
                    Mensajes.Add(CStr(Ventana.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Ventana)))
                    Ventana.DialogResult = DialogResult.OK
                ElseIf Ventana.Modal AndAlso Acciones.ContainsKey(Ventana.GetType()) Then
                    Dim Accion As Action(Of Form) = Acciones(Ventana.GetType())
                    Acciones.Remove(Ventana.GetType())
                    Accion(Ventana)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Lets the message loop run until Condicion holds (at most 60 s).
        ''' </summary>
        Public Sub Espera(Condicion As Func(Of Boolean))
            Dim Limite As Date = Date.Now.AddSeconds(60)
            Do Until Condicion() OrElse Date.Now > Limite
                Application.DoEvents()
                Thread.Sleep(20)
            Loop
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Reloj.Stop()
            Reloj.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' One SMTP conversation on a loopback port: it accepts every command and keeps the DATA of the message.
    ''' </summary>
    Friend Class BuzonSMTP
        Implements IDisposable

        Private ReadOnly Escucha As New TcpListener(IPAddress.Loopback, 0)
        Private ReadOnly Hilo As Thread
        Public Mensaje As String

        Public Sub New()
            Escucha.Start()
            Hilo = New Thread(AddressOf Atiende) With {.IsBackground = True}
            Hilo.Start()
        End Sub

        Public ReadOnly Property Puerto As Integer
            Get
                Return CType(Escucha.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        Private Sub Atiende()
            Using Cliente As TcpClient = Escucha.AcceptTcpClient(), Flujo As NetworkStream = Cliente.GetStream(),
                  Lector As New StreamReader(Flujo, Text.Encoding.ASCII), Escritor As New StreamWriter(Flujo, Text.Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                Escritor.WriteLine("220 buzon")
                Do
                    Dim Linea As String = Lector.ReadLine()
                    If Linea Is Nothing Then Exit Do
                    Select Case Linea.Split(" "c)(0).ToUpperInvariant()
                        Case "DATA"
                            Escritor.WriteLine("354 fin con .")
                            Dim Datos As New Text.StringBuilder
                            Linea = Lector.ReadLine()
                            Do Until Linea = "."
                                Datos.Append(Linea).Append(vbCrLf)
                                Linea = Lector.ReadLine()
                            Loop
                            Mensaje = Datos.ToString()
                            Escritor.WriteLine("250 OK")
                        Case "QUIT"
                            Escritor.WriteLine("221 adios")
                            Exit Do
                        Case Else
                            Escritor.WriteLine("250 OK")
                    End Select
                Loop
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Escucha.Stop()
        End Sub
    End Class

End Namespace
