Imports System.Data.SqlClient
Imports System.Resources
Imports System.Text.RegularExpressions

''' <summary>
''' Acceso a la base de datos SQL Server: creación y puesta al día desde los scripts de un
''' ResourceManager, consultas sueltas, copias de seguridad y el diálogo de la cadena de conexión.
''' </summary>
Public Class BaseDatos

    Public Enum ClienteBD
        Ninguno
    End Enum

    ''' <summary>
    ''' Tipo del valor que espera ConsultaDevuelveValor; decide lo que devuelve cuando la consulta
    ''' no trae valor: -1 para Integer y TVCadena, 0 para Long y TVEntero, cadena vacía para el resto.
    ''' </summary>
    Public Enum TipoValor
        [Integer]
        [Long]
        [Char]
        Texto
        TVEntero
        TVCadena
    End Enum

    Public Event onErrorInstanciaNoencontrada()
    Public Event onErrorYaExisteBD()

    Private _CadenaConexion As String
    Private _VersionAplicacion As String
    Private _Scripts As ResourceManager
    Private _Script As String

    Public Sub New(ByVal CadenaConexion As String, ByVal Cliente As ClienteBD, ByVal VersionAplicacion As String, ByVal Scripts As ResourceManager, ByVal Script As String)
        _CadenaConexion = CadenaConexion
        _VersionAplicacion = VersionAplicacion
        _Scripts = Scripts
        _Script = Script
    End Sub

    Public Sub New(ByVal CadenaConexion As String, ByVal Cliente As ClienteBD, ByVal Scripts As ResourceManager, ByVal Script As String)
        Me.New(CadenaConexion, Cliente, String.Empty, Scripts, Script)
    End Sub

#Region " Creación y actualización "

    ''' <summary>
    ''' Ejecuta, en orden de versión, los scripts _0_a_b_c posteriores a la VersionBD de appinfo y no
    ''' posteriores a la versión de la aplicación, apuntando cada uno en appinfo, y después el script
    ''' indicado en el constructor.
    ''' </summary>
    Public Sub SetupDataBase()
        Dim VersionBD As New Version(0, 0, 0, 0)
        Dim Versiones As New SortedList(Of Version, String)

        Try
            Try
                ConsultaDevuelveValor("SELECT COUNT(*) FROM appinfo", TipoValor.Integer, _CadenaConexion)
            Catch ex As SqlException
                ' Sin appinfo la base de datos está vacía: se crean sus tablas con el script CreacionBD
                EjecutaScript(_Scripts.GetString("CreacionBD"), _CadenaConexion)
            End Try
            Try
                VersionBD = New Version(CStr(ConsultaDevuelveValor("SELECT value FROM appinfo WHERE Propiedad='VersionBD'", TipoValor.Texto, _CadenaConexion)))
            Catch ex As Exception
                ' Sin VersionBD se ejecutan todos los scripts de versión
            End Try
            For Each Recurso As DictionaryEntry In _Scripts.GetResourceSet(Globalization.CultureInfo.InvariantCulture, True, True)
                If CStr(Recurso.Key).StartsWith("_") Then
                    Dim VersionScript As New Version(CStr(Recurso.Key).Substring(1).Replace("_", "."))
                    If VersionScript > VersionBD AndAlso (_VersionAplicacion = String.Empty OrElse VersionScript <= New Version(_VersionAplicacion)) Then
                        Versiones.Add(VersionScript, CStr(Recurso.Value))
                    End If
                End If
            Next
            For Each Script As KeyValuePair(Of Version, String) In Versiones
                EjecutaScript(Script.Value, _CadenaConexion)
                If EjecutaConParametro("UPDATE appinfo SET value=@Version WHERE Propiedad='VersionBD'", "@Version", Script.Key.ToString, _CadenaConexion) = 0 Then
                    EjecutaConParametro("INSERT INTO appinfo (Propiedad, value) VALUES ('VersionBD', @Version)", "@Version", Script.Key.ToString, _CadenaConexion)
                End If
            Next
            EjecutaScript(_Scripts.GetString(_Script), _CadenaConexion)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Crea la base de datos NombreBD en el servidor de la cadena del constructor (en Ruta si no está
    ''' vacía) y ejecuta en ella el script indicado en el constructor. Si no hay servidor, o la base
    ''' de datos ya existe, lanza el evento correspondiente y no hace nada más.
    ''' </summary>
    Public Sub CreacionBD(ByVal NombreBD As String, ByVal Ruta As String)
        Dim Cadena As New SqlConnectionStringBuilder(_CadenaConexion)

        Try
            Using Con As New SqlConnection(_CadenaConexion)
                Try
                    Con.Open()
                Catch ex As SqlException
                    RaiseEvent onErrorInstanciaNoencontrada()
                    Exit Sub
                End Try
            End Using
            Cadena.InitialCatalog = NombreBD
            Using Con As New SqlConnection(Cadena.ConnectionString)
                Try
                    Con.Open()
                    RaiseEvent onErrorYaExisteBD()
                    Exit Sub
                Catch ex As SqlException
                    ' No se puede abrir: la base de datos no existe todavía
                End Try
            End Using
            SqlConnection.ClearAllPools()
            If Ruta = String.Empty Then
                ConsultaNonQuery("CREATE DATABASE [" & NombreBD & "]", _CadenaConexion)
            Else
                ConsultaNonQuery("CREATE DATABASE [" & NombreBD & "] ON (NAME=N'" & NombreBD & "', FILENAME=N'" & IO.Path.Combine(Ruta, NombreBD & ".mdf").Replace("'", "''") & "')", _CadenaConexion)
            End If
            EjecutaScript(_Scripts.GetString(_Script), Cadena.ConnectionString)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Ejecuta un script por lotes, separados por las líneas que son sólo GO.
    ''' </summary>
    Private Shared Sub EjecutaScript(ByVal Script As String, ByVal Cadena As String)
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            For Each Lote As String In Regex.Split(Script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If Lote.Trim <> String.Empty Then
                    Using Cmd As New SqlCommand(Lote, Con)
                        Cmd.CommandTimeout = 0
                        Cmd.ExecuteNonQuery()
                    End Using
                End If
            Next
        End Using
    End Sub

    Private Shared Function EjecutaConParametro(ByVal SQL As String, ByVal Parametro As String, ByVal Valor As Object, ByVal Cadena As String) As Integer
        Using Con As New SqlConnection(Cadena)
            Using Cmd As New SqlCommand(SQL, Con)
                Cmd.Parameters.AddWithValue(Parametro, Valor)
                Cmd.CommandTimeout = 0
                Con.Open()
                Return Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

#End Region

#Region " Consultas "

    Public Shared Function ConsultaNonQuery(ByVal SQL As String, ByVal CadenaConexion As String) As Integer
        Try
            Using Con As New SqlConnection(CadenaConexion)
                Using Cmd As New SqlCommand(SQL, Con)
                    Con.Open()
                    Return Cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function ConsultaDevuelveValor(ByVal SQL As String, ByVal Tipo As TipoValor, ByVal CadenaConexion As String) As Object
        Dim Valor As Object

        Try
            Using Con As New SqlConnection(CadenaConexion)
                Using Cmd As New SqlCommand(SQL, Con)
                    Con.Open()
                    Valor = Cmd.ExecuteScalar()
                End Using
            End Using
            If Not IsNothing(Valor) AndAlso Not IsDBNull(Valor) Then Return Valor
            Select Case Tipo
                Case TipoValor.Integer, TipoValor.TVCadena
                    Return -1
                Case TipoValor.Long, TipoValor.TVEntero
                    Return 0
                Case Else
                    Return String.Empty
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function ConsultaDevuelveVariosValores(ByVal SQL As String, ByVal CadenaConexion As String) As ArrayList
        Dim Valores As New ArrayList

        Try
            Using Con As New SqlConnection(CadenaConexion)
                Using Cmd As New SqlCommand(SQL, Con)
                    Con.Open()
                    Using RD As SqlDataReader = Cmd.ExecuteReader()
                        While RD.Read()
                            If Not IsDBNull(RD.Item(0)) Then Valores.Add(RD.Item(0))
                        End While
                    End Using
                End Using
            End Using
            Return Valores
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " Copias de seguridad "

    ''' <summary>
    ''' Directorio de copias de seguridad por defecto del servidor.
    ''' </summary>
    Public Shared Function DameDirectorioBackup(ByVal CadenaConexion As String) As String
        Try
            Return CStr(ConsultaDevuelveValor("SELECT SERVERPROPERTY('InstanceDefaultBackupPath')", TipoValor.Texto, CadenaConexion)).TrimEnd("\"c, "/"c)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Sub BackupBD(ByVal CadenaConexion As String, ByVal Fichero As String)
        Try
            EjecutaConParametro("BACKUP DATABASE [" & New SqlConnectionStringBuilder(CadenaConexion).InitialCatalog & "] TO DISK = @Fichero WITH INIT", "@Fichero", Fichero, CadenaConexion)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Restaura el fichero sobre la base de datos de la cadena, conectando a master como sa con la
    ''' contraseña dada (o con la misma cadena si está vacía) tras cerrar las conexiones del programa.
    ''' </summary>
    Public Shared Sub RestoreBD(ByVal CadenaConexion As String, ByVal PasswordSa As String, ByVal Fichero As String)
        Dim Cadena As New SqlConnectionStringBuilder(CadenaConexion)
        Dim NombreBD As String = Cadena.InitialCatalog

        Try
            Cadena.InitialCatalog = "master"
            If PasswordSa <> String.Empty Then
                Cadena.IntegratedSecurity = False
                Cadena.UserID = "sa"
                Cadena.Password = PasswordSa
            End If
            SqlConnection.ClearAllPools()
            EjecutaConParametro("RESTORE DATABASE [" & NombreBD & "] FROM DISK = @Fichero WITH REPLACE", "@Fichero", Fichero, Cadena.ConnectionString)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " Diálogo de conexión "

    ''' <summary>
    ''' Pide servidor, base de datos y usuario/contraseña o autenticación de Windows, partiendo de la
    ''' cadena dada (SqlClient u OLE DB). Devuelve la cadena SqlClient, o cadena vacía si se cancela.
    ''' </summary>
    Public Shared Function OpenBDDialog(ByVal CadenaPorDefecto As String) As String
        Dim Origen As New Common.DbConnectionStringBuilder
        Dim Cadena As New SqlConnectionStringBuilder

        Try
            Origen.ConnectionString = CadenaPorDefecto
            Using f As New Form, txtServidor As New TextBox, txtBaseDatos As New TextBox, chkWindows As New CheckBox, _
                  txtUsuario As New TextBox, txtPassword As New TextBox, btnAceptar As New Button, btnCancelar As New Button
                f.Text = "Conexión a la Base de Datos"
                f.FormBorderStyle = FormBorderStyle.FixedDialog
                f.StartPosition = FormStartPosition.CenterScreen
                f.ClientSize = New Size(330, 190)
                f.MinimizeBox = False
                f.MaximizeBox = False
                Dim Etiquetas() As String = {"Servidor", "Base de Datos", "", "Usuario", "Contraseña"}
                Dim Controles() As Control = {txtServidor, txtBaseDatos, chkWindows, txtUsuario, txtPassword}
                For i As Integer = 0 To Controles.Length - 1
                    f.Controls.Add(New Label With {.Text = Etiquetas(i), .Location = New Point(10, 13 + i * 28), .AutoSize = True})
                    Controles(i).Location = New Point(110, 10 + i * 28)
                    Controles(i).Width = 210
                    f.Controls.Add(Controles(i))
                Next
                chkWindows.Text = "Autenticación de Windows"
                txtPassword.UseSystemPasswordChar = True
                If Origen.ContainsKey("Data Source") Then txtServidor.Text = CStr(Origen("Data Source"))
                If Origen.ContainsKey("Initial Catalog") Then txtBaseDatos.Text = CStr(Origen("Initial Catalog"))
                If Origen.ContainsKey("User ID") Then txtUsuario.Text = CStr(Origen("User ID"))
                If Origen.ContainsKey("Password") Then txtPassword.Text = CStr(Origen("Password"))
                chkWindows.Checked = Origen.ContainsKey("Integrated Security")
                Dim Autenticacion As EventHandler = Sub()
                                                        txtUsuario.Enabled = Not chkWindows.Checked
                                                        txtPassword.Enabled = Not chkWindows.Checked
                                                    End Sub
                AddHandler chkWindows.CheckedChanged, Autenticacion
                Autenticacion(Nothing, Nothing)
                btnAceptar.Text = "Aceptar"
                btnAceptar.DialogResult = DialogResult.OK
                btnAceptar.Location = New Point(245, 155)
                btnCancelar.Text = "Cancelar"
                btnCancelar.DialogResult = DialogResult.Cancel
                btnCancelar.Location = New Point(10, 155)
                f.Controls.Add(btnAceptar)
                f.Controls.Add(btnCancelar)
                f.AcceptButton = btnAceptar
                f.CancelButton = btnCancelar

                If f.ShowDialog() <> DialogResult.OK Then Return String.Empty
                Cadena.DataSource = txtServidor.Text.Trim
                Cadena.InitialCatalog = txtBaseDatos.Text.Trim
                If chkWindows.Checked Then
                    Cadena.IntegratedSecurity = True
                Else
                    Cadena.UserID = txtUsuario.Text.Trim
                    Cadena.Password = txtPassword.Text
                    Cadena.PersistSecurityInfo = True
                End If
                Return Cadena.ConnectionString
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
