' Stand-in for SQL Server: one SqlClient connection (login, batches, sp_executesql, transactions, attention,
' connection reset), served by one MariaDB session through MySqlConnector.
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports MySqlConnector

''' <summary>Un error con número de SQL Server que no viene de MariaDB.</summary>
Public Class ErrorSql
    Inherits Exception
    Public ReadOnly Numero As Integer

    Public Sub New(ByVal Numero As Integer, ByVal Mensaje As String)
        MyBase.New(Mensaje)
        Me.Numero = Numero
    End Sub
End Class

Public Class Sesion
    Private ReadOnly Cliente As TcpClient
    Private Canal As Canal
    Private Conexion As MySqlConnection
    Private Usuario, Contrasena, BaseLogin, BaseActual As String
    Private TamanoPaquete As Integer = 4096
    Private SinCuenta As Boolean
    Private Transaccion As Byte()
    Private FinSentencia As Byte = &HFD
    Private Shared Descriptores As Long
    Private Shared ReadOnly Sistema As String() = {"MASTER", "TEMPDB", "MODEL", "MSDB"}

    Public Sub New(ByVal Cliente As TcpClient)
        Me.Cliente = Cliente
    End Sub

    Public Sub Atiende()
        Try
            Canal = New Canal(Cliente.GetStream())
            Do
                Dim Tipo, Estado As Byte
                Dim Datos As Byte() = Canal.Lee(Tipo, Estado)
                If Datos Is Nothing Then Exit Do
                Dim R As New Respuesta
                If Conexion IsNot Nothing AndAlso (Estado And &H18) <> 0 Then Restablece((Estado And &H8) <> 0)
                Select Case Tipo
                    Case &H12
                        Canal.Escribe(4, Respuesta.Prelogin())
                        Continue Do
                    Case &H10
                        If Not Login(Datos, R) Then Canal.Escribe(4, R.ToArray()) : Exit Do
                    Case &H11
                        If Not Windows(Datos, R) Then Canal.Escribe(4, R.ToArray()) : Exit Do
                    Case &H1
                        Dim L As New Lector(Datos)
                        L.SaltaCabeceras()
                        Ejecuta(Traductor.Analiza(L.Ucs2(L.Quedan \ 2)), Nothing, R)
                        If R.Vacia Then R.Hecho(&HFD, 0, 0, 0)
                    Case &H3 : Rpc(Datos, R)
                    Case &HE : Gestor(Datos, R)
                    Case &H6 : R.Hecho(&HFD, &H20, 0, 0)
                    Case Else
                        R.ErrorTds(50000, 16, "Tipo de paquete TDS no admitido: 0x" & Tipo.ToString("X2"))
                        R.Hecho(&HFD, 2, 0, 0)
                End Select
                Canal.Escribe(4, R.ToArray())
                Canal.TamanoPaquete = TamanoPaquete
            Loop
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            Cliente.Close()
            If Conexion IsNot Nothing Then Conexion.Dispose()
        End Try
    End Sub

#Region " Login "

    Private Function Login(ByVal Datos As Byte(), ByVal R As Respuesta) As Boolean
        Dim Campo As Func(Of Integer, String) = Function(Pos) Encoding.Unicode.GetString(Datos, BitConverter.ToUInt16(Datos, Pos), BitConverter.ToUInt16(Datos, Pos + 2) * 2)
        TamanoPaquete = BitConverter.ToInt32(Datos, 8)
        Usuario = Campo(40)
        ' La contraseña va con los nibbles de cada byte cambiados y después XOR 0xA5
        Dim Clave(BitConverter.ToUInt16(Datos, 46) * 2 - 1) As Byte
        Buffer.BlockCopy(Datos, BitConverter.ToUInt16(Datos, 44), Clave, 0, Clave.Length)
        For i As Integer = 0 To Clave.Length - 1
            Dim b As Integer = Clave(i) Xor &HA5
            Clave(i) = CByte(((b << 4) Or (b >> 4)) And 255)
        Next
        Contrasena = Encoding.Unicode.GetString(Clave)
        BaseLogin = Campo(68)
        If BaseLogin = "" Then BaseLogin = IO.Path.GetFileNameWithoutExtension(Campo(82).Replace("\"c, "/"c))
        If BaseLogin = "" Then BaseLogin = "master"
        If (Datos(25) And &H80) <> 0 Then
            ' Login de Windows: primero el intercambio NTLM, que sigue en el paquete SSPI (Windows)
            R.Sspi(Ntlm.Desafio())
            Return True
        End If
        Return Conecta(R)
    End Function

    ''' <summary>
    ''' El AUTHENTICATE de NTLM: la sesión de Windows va a MariaDB con la cuenta del programa (ELVAZA_WINDOWS_LOGIN,
    ''' usuario:contraseña, que pone start.sh).
    ''' </summary>
    Private Function Windows(ByVal Datos As Byte(), ByVal R As Respuesta) As Boolean
        ' Whatever user the NTLM AUTHENTICATE names is only written to the log and is never
        ' verified. Every Windows login reaches MariaDB as the one account in
        ' ELVAZA_WINDOWS_LOGIN, whereas SQL Server checks the NTLM response and logs in as that
        ' Windows user.
        Dim Cuenta As String = Environment.GetEnvironmentVariable("ELVAZA_WINDOWS_LOGIN")
        Console.Error.WriteLine("Windows login " & Ntlm.Usuario(Datos))
        If String.IsNullOrEmpty(Cuenta) OrElse Not Cuenta.Contains(":") Then
            R.ErrorTds(18452, 14, "Login failed. The login is from an untrusted domain and cannot be used with Integrated authentication.")
            R.Hecho(&HFD, 2, 0, 0)
            Return False
        End If
        Usuario = Cuenta.Substring(0, Cuenta.IndexOf(":"c))
        Contrasena = Cuenta.Substring(Cuenta.IndexOf(":"c) + 1)
        Return Conecta(R)
    End Function

    Private Function Conecta(ByVal R As Respuesta) As Boolean
        Dim Cadena As New MySqlConnectionStringBuilder(CadenaMariaDB) With {.UserID = Usuario, .Password = Contrasena, .AllowUserVariables = True,
            .UseAffectedRows = False, .Pooling = False, .DefaultCommandTimeout = 0}
        ' The system databases have no MariaDB counterpart here. A login to master, tempdb, model
        ' or msdb therefore opens the session with no default database, unlike SQL Server, where
        ' that database is current.
        If Not Sistema.Contains(BaseLogin.ToUpperInvariant()) Then Cadena.Database = BaseLogin
        Try
            Conexion = New MySqlConnection(Cadena.ConnectionString)
            Conexion.Open()
        Catch ex As MySqlException
            Conexion = Nothing
            Console.Error.WriteLine(ex.Message)
            If ex.Number = 1049 Then R.ErrorTds(4060, 11, "Cannot open database """ & BaseLogin & """ requested by the login. The login failed.")
            R.ErrorTds(18456, 14, "Login failed for user '" & Usuario & "'.")
            R.Hecho(&HFD, 2, 0, 0)
            Return False
        End Try
        BaseActual = BaseLogin
        R.EnvCambio(1, BaseLogin, "master")
        R.EnvCambio(7, Respuesta.Intercalacion, New Byte() {})
        R.EnvCambio(2, "us_english", "")
        R.LoginAck()
        R.EnvCambio(4, TamanoPaquete.ToString(), "4096")
        R.Hecho(&HFD, 0, 0, 0)
        Return True
    End Function

    ''' <summary>Reset connection del pool: deshace la transacción (salvo RESETCONNECTIONSKIPTRAN) y vuelve a la base del login.</summary>
    Private Sub Restablece(ByVal Completo As Boolean)
        ' Only the transaction, NOCOUNT and the database are reset. SQL Server's connection reset
        ' also drops temporary tables and restores session SET options, which here carry over on
        ' the MariaDB session to the next pooled use.
        If Completo AndAlso Transaccion IsNot Nothing Then
            Escalar("ROLLBACK")
            Transaccion = Nothing
        End If
        SinCuenta = False
        If BaseActual <> BaseLogin AndAlso Not Sistema.Contains(BaseLogin.ToUpperInvariant()) Then Conexion.ChangeDatabase(BaseLogin)
        BaseActual = BaseLogin
    End Sub

#End Region

#Region " Ejecución "

    Private Sub Rpc(ByVal Datos As Byte(), ByVal R As Respuesta)
        Dim Parametros As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim Sql As String = Nothing
        If Not Intenta(R, Sub()
                              Dim L As New Lector(Datos)
                              L.SaltaCabeceras()
                              Dim LongNombre As Integer = L.U16()
                              ' Only procedure ID 10 (sp_executesql) is recognised. Other IDs that
                              ' SQL Server accepts, such as sp_prepare or sp_execute, get the name
                              ' "?" and are not run as those procedures.
                              Dim Nombre As String = If(LongNombre = &HFFFF, If(L.U16() = 10, "sp_executesql", "?"), L.Ucs2(LongNombre))
                              L.U16()
                              Dim Valores As New List(Of KeyValuePair(Of String, Object))
                              While L.Quedan > 0
                                  Dim Param As String = L.BVarchar()
                                  L.U8()
                                  Valores.Add(New KeyValuePair(Of String, Object)(Param, L.Valor()))
                              End While
                              If Nombre.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                                  Sql = CStr(Valores(0).Value)
                                  Valores.RemoveRange(0, Math.Min(2, Valores.Count))
                              Else
                                  Sql = "EXEC " & Nombre & " " & String.Join(", ", Valores.Select(Function(v) v.Key))
                              End If
                              For Each v As KeyValuePair(Of String, Object) In Valores
                                  Parametros(v.Key) = v.Value
                              Next
                          End Sub) Then Return
        FinSentencia = &HFF
        Dim Bien As Boolean = Ejecuta(Traductor.Analiza(Sql), Parametros, R)
        FinSentencia = &HFD
        ' The return status is always 0, whereas SQL Server sends the procedure's RETURN value.
        R.RetornoEstado(0)
        R.Hecho(&HFE, If(Bien, 0, 2), 0, 0)
    End Sub

    Private Function Ejecuta(ByVal Ordenes As List(Of Orden), ByVal Parametros As IDictionary(Of String, Object), ByVal R As Respuesta) As Boolean
        For Each o As Orden In Ordenes
            Dim Bien As Boolean
            If o.Condicion IsNot Nothing Then
                Dim Valor As Object = Nothing
                Bien = Intenta(R, Sub() Valor = Escalar("SELECT CASE WHEN " & Traductor.Traduce(o.Condicion, Parametros, AddressOf Defectos) & " THEN 1 ELSE 0 END")) AndAlso
                       Ejecuta(If(CInt(Valor) = 1, o.Entonces, o.SiNo), Parametros, R)
            ElseIf o.Piezas Is Nothing Then
                Bien = Ejecuta(o.Entonces, Parametros, R)
            Else
                Bien = Intenta(R, Sub() Sentencia(o, Parametros, R))
            End If
            If Not Bien Then Return False
        Next
        Return True
    End Function

    ''' <summary>Ejecuta la acción; si falla, escribe el ERROR con su número de SQL Server y un DONE de error.</summary>
    Private Function Intenta(ByVal R As Respuesta, ByVal Accion As Action) As Boolean
        Try
            Accion()
            Return True
        Catch ex As MySqlException
            Dim n As Integer = Numero(ex)
            R.ErrorTds(n, CByte(If(n = 2627 OrElse n = 2601 OrElse n = 547, 14, 16)), ex.Message)
        Catch ex As ErrorSql
            R.ErrorTds(ex.Numero, 16, ex.Message)
        Catch ex As Exception
            R.ErrorTds(50000, 16, ex.Message)
        End Try
        R.Hecho(FinSentencia, 2, 0, 0)
        Return False
    End Function

    Private Function Numero(ByVal ex As MySqlException) As Integer
        Select Case ex.Number
            Case 1062
                ' Clave duplicada: 2601 si es un índice creado con CREATE UNIQUE INDEX, 2627 si es una restricción
                Dim m As Match = Regex.Match(ex.Message, "for key '(?:[^']*\.)?([^']*)'$")
                If m.Success AndAlso CLng(Escalar("SELECT COUNT(*) FROM information_schema.STATISTICS WHERE TABLE_SCHEMA = DATABASE() AND INDEX_NAME = @p0 AND INDEX_COMMENT = 'indice unico'", m.Groups(1).Value)) > 0 Then Return 2601
                Return 2627
            Case 1451, 1452, 1216, 1217 : Return 547
            Case 1048 : Return 515
            Case 1146 : Return 208
            Case 1054 : Return 207
            Case 1064 : Return 102
            Case 1406 : Return 8152
            Case 1049 : Return 911
            Case 1213 : Return 1205
            Case 1205 : Return 1222
            Case 1007 : Return 1801
            Case 1045 : Return 18456
        End Select
        ' A MariaDB error number with no mapping above reaches the client unchanged, so
        ' SqlException.Number holds the MariaDB code rather than a SQL Server one.
        Return ex.Number
    End Function

    Private Function Escalar(ByVal Sql As String, ByVal ParamArray Valores As Object()) As Object
        Using Cmd As New MySqlCommand(Sql, Conexion)
            For i As Integer = 0 To Valores.Length - 1
                Cmd.Parameters.AddWithValue("@p" & i, Valores(i))
            Next
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Los valores por defecto de los parámetros de la función Nombre de la base en uso (el COMMENT que le pone Traductor).</summary>
    Private Function Defectos(ByVal Nombre As String) As String()
        Return CStr(If(Escalar("SELECT ROUTINE_COMMENT FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = DATABASE() AND ROUTINE_TYPE = 'FUNCTION' AND ROUTINE_NAME = @p0", Nombre), "")).Split(ControlChars.Tab)
    End Function

    Private Sub Sentencia(ByVal o As Orden, ByVal Parametros As IDictionary(Of String, Object), ByVal R As Respuesta)
        Dim Sig As List(Of Pieza) = o.Significativas, Comando As Integer = 0
        Select Case o.Verbo
            Case "BACKUP", "RESTORE"
                Copia(Sig, Parametros)
                R.Hecho(FinSentencia, 0, 0, 0)
                Return
            Case "USE"
                Conexion.ChangeDatabase(Sig(1).Nombre)
                R.EnvCambio(1, Sig(1).Nombre, BaseActual)
                BaseActual = Sig(1).Nombre
                R.Hecho(FinSentencia, 0, 0, 0)
                Return
            Case "SET" : If Sig.Count > 2 AndAlso Sig(1).Clave = "NOCOUNT" Then SinCuenta = Sig(2).Clave = "ON"
            Case "INSERT" : Comando = &HC3
            Case "DELETE" : Comando = &HC4
            Case "UPDATE" : Comando = &HC5
            Case "EXEC", "EXECUTE" : Comando = &HE0
        End Select
        Dim Sql As String = Traductor.Traduce(o.Piezas, Parametros, AddressOf Defectos)
        If Sql.Trim() = "" Then R.Hecho(FinSentencia, 0, 0, 0) : Return
        Using Cmd As New MySqlCommand(Sql, Conexion) With {.CommandTimeout = 0}
            Using Lector As MySqlDataReader = Cmd.ExecuteReader()
                Dim Resultados As Integer = 0
                Do
                    If Lector.FieldCount > 0 Then
                        Resultados += 1
                        Dim Columnas As List(Of Columna) = Columna.DeEsquema(Lector.GetSchemaTable())
                        Dim Filas As Long = 0, Valores(Lector.FieldCount - 1) As Object
                        R.Metadatos(Columnas)
                        While Lector.Read()
                            Lector.GetValues(Valores)
                            R.Fila(Columnas, Valores)
                            Filas += 1
                        End While
                        R.Hecho(FinSentencia, If(SinCuenta, 0, &H10), &HC1, Filas)
                    End If
                Loop While Lector.NextResult()
                If Resultados = 0 Then R.Hecho(FinSentencia, If(Comando <> 0 AndAlso Not SinCuenta, &H10, 0), Comando, Math.Max(0, Lector.RecordsAffected))
            End Using
        End Using
    End Sub

#End Region

#Region " Transacciones "

    ''' <summary>Peticiones del gestor de transacciones (BeginTransaction, Commit, Rollback, Save, TransactionScope).</summary>
    Private Sub Gestor(ByVal Datos As Byte(), ByVal R As Respuesta)
        Dim L As New Lector(Datos)
        L.SaltaCabeceras()
        Dim Peticion As Integer = L.U16()
        Intenta(R, Sub()
                       Select Case Peticion
                           Case 5 : Comienza(L.U8(), R)
                           Case 7, 8
                               Dim Nombre As String = L.BVarchar()
                               Dim Nueva As Boolean = L.Quedan > 0 AndAlso (L.U8() And 1) = 1
                               If Peticion = 8 AndAlso Nombre <> "" Then
                                   Escalar("ROLLBACK TO SAVEPOINT `" & Nombre & "`")
                               Else
                                   Escalar(If(Peticion = 7, "COMMIT", "ROLLBACK"))
                                   R.EnvCambio(CByte(If(Peticion = 7, 9, 10)), New Byte() {}, If(Transaccion, New Byte() {}))
                                   Transaccion = Nothing
                               End If
                               If Nueva Then Comienza(L.U8(), R)
                           Case 9 : Escalar("SAVEPOINT `" & L.BVarchar() & "`")
                           ' The remaining requests, which SQL Server uses for DTC distributed
                           ' transactions, are refused here with 8501.
                           Case Else : Throw New ErrorSql(8501, "Distributed transactions are not supported by this server.")
                       End Select
                       R.Hecho(&HFD, 0, 0, 0)
                   End Sub)
    End Sub

    Private Sub Comienza(ByVal Nivel As Byte, ByVal R As Respuesta)
        ' TDS levels 4 (serializable) and 5 (snapshot) both run as REPEATABLE READ, where SQL
        ' Server would apply serializable or snapshot isolation.
        Dim Niveles As String() = {"", "READ UNCOMMITTED", "READ COMMITTED", "REPEATABLE READ", "REPEATABLE READ", "REPEATABLE READ"}
        If Nivel > 0 AndAlso Nivel < Niveles.Length Then Escalar("SET TRANSACTION ISOLATION LEVEL " & Niveles(Nivel))
        Escalar("START TRANSACTION")
        Transaccion = BitConverter.GetBytes(Interlocked.Increment(Descriptores))
        R.EnvCambio(8, Transaccion, New Byte() {})
    End Sub

#End Region

#Region " Copias de seguridad "

    ''' <summary>
    ''' BACKUP DATABASE b TO DISK = f ... con mariadb-dump; RESTORE DATABASE b FROM DISK = f ... vacía la base y
    ''' carga el fichero con el cliente mariadb.
    ''' </summary>
    Private Sub Copia(ByVal Sig As List(Of Pieza), ByVal Parametros As IDictionary(Of String, Object))
        Dim Base As String = Sig(2).Nombre, Origen As Pieza = Sig(6)
        Dim Fichero As String = CStr(If(Origen.Tipo = TipoPieza.Variable, Parametros(Origen.Texto), Origen.Nombre)).Replace("\"c, "/"c)
        Dim Servidor As New MySqlConnectionStringBuilder(CadenaMariaDB)
        Dim Args As String = String.Format("--host={0} --port={1} --user={2} --password={3} ", Servidor.Server, Servidor.Port, Comillas(Usuario), Comillas(Contrasena))
        ' BACKUP writes a mariadb-dump SQL script instead of a SQL Server backup file, so SQL
        ' Server itself cannot restore it. RESTORE drops and recreates the database before loading
        ' the script.
        If Sig(0).Clave = "BACKUP" Then
            Externo("mariadb-dump", Args & "--single-transaction --routines --result-file=" & Comillas(Fichero) & " " & Comillas(Base), Nothing, "BACKUP")
        Else
            If Not IO.File.Exists(Fichero) Then Throw New ErrorSql(3201, "Cannot open backup device '" & Fichero & "'. Operating system error 2(The system cannot find the file specified.).")
            Escalar("DROP DATABASE IF EXISTS `" & Base & "`")
            Escalar("CREATE DATABASE `" & Base & "`")
            Externo("mariadb", Args & Comillas(Base), Fichero, "RESTORE")
        End If
    End Sub

    Private Shared Function Comillas(ByVal s As String) As String
        Return """" & s.Replace("""", "\""") & """"
    End Function

    Private Shared Sub Externo(ByVal Ejecutable As String, ByVal Args As String, ByVal Entrada As String, ByVal Orden As String)
        Dim Info As New ProcessStartInfo(Ejecutable, Args) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardInput = Entrada IsNot Nothing}
        Using Proceso As Process = Process.Start(Info)
            Dim Errores As Threading.Tasks.Task(Of String) = Proceso.StandardError.ReadToEndAsync()
            If Entrada IsNot Nothing Then
                Using f As IO.FileStream = IO.File.OpenRead(Entrada)
                    f.CopyTo(Proceso.StandardInput.BaseStream)
                End Using
                Proceso.StandardInput.Close()
            End If
            Proceso.WaitForExit()
            If Proceso.ExitCode <> 0 Then Throw New ErrorSql(3013, Orden & " DATABASE is terminating abnormally. " & Errores.Result)
        End Using
    End Sub

#End Region

End Class
