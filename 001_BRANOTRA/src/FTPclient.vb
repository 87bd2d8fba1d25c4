Imports System.IO
Imports System.Net

''' <summary>
''' Cliente FTP sobre FtpWebRequest: lista carpetas (nombres o detalle) y descarga ficheros. Las rutas
''' relativas se toman desde CurrentDirectory.
''' </summary>
Public Class FTPclient
    Private _Hostname As String
    Private _Username As String
    Private _Password As String
    Private _CurrentDirectory As String = "/"

    ''' <param name="Hostname">Servidor, con puerto si no es el 21 (servidor:puerto)</param>
    Public Sub New(ByVal Hostname As String, ByVal Username As String, ByVal Password As String)
        _Hostname = Hostname
        _Username = Username
        _Password = Password
    End Sub

    Public Property CurrentDirectory() As String
        Get
            Return _CurrentDirectory
        End Get
        Set(ByVal Value As String)
            _CurrentDirectory = Value
        End Set
    End Property

    ''' <summary>Nombres de las entradas de la carpeta (la actual si Directorio está vacío).</summary>
    Public Function ListDirectory(ByVal Directorio As String) As List(Of String)
        Dim Lista As New List(Of String)

        For Each Linea As String In Respuesta(Directorio, WebRequestMethods.Ftp.ListDirectory).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Lista.Add(Linea)
        Next
        Return Lista
    End Function

    ''' <summary>Entradas de la carpeta (la actual si Directorio está vacío) con tipo, tamaño, fecha y permisos.</summary>
    Public Function ListDirectoryDetail(ByVal Directorio As String) As FTPdirectory
        Return New FTPdirectory(Respuesta(Directorio, WebRequestMethods.Ftp.ListDirectoryDetails), Ruta(Directorio))
    End Function

    ''' <summary>Descarga el fichero remoto en FicheroLocal; sin PermitOverwrite, un fichero local existente es un error.</summary>
    Public Function Download(ByVal Fichero As String, ByVal FicheroLocal As String, ByVal PermitOverwrite As Boolean) As Boolean
        If File.Exists(FicheroLocal) AndAlso Not PermitOverwrite Then Throw New IOException("El fichero " & FicheroLocal & " ya existe.")
        Using Resp As FtpWebResponse = CType(Peticion(Ruta(Fichero), WebRequestMethods.Ftp.DownloadFile).GetResponse(), FtpWebResponse), _
              Destino As New FileStream(FicheroLocal, FileMode.Create)
            Resp.GetResponseStream().CopyTo(Destino)
        End Using
        Return True
    End Function

    ''' <summary>Ruta absoluta en el servidor de una ruta dada respecto a CurrentDirectory.</summary>
    Private Function Ruta(ByVal Nombre As String) As String
        If Nombre.StartsWith("/") Then Return Nombre
        If Nombre = String.Empty Then Return _CurrentDirectory
        Return _CurrentDirectory.TrimEnd("/"c) & "/" & Nombre
    End Function

    Private Function Peticion(ByVal RutaServidor As String, ByVal Metodo As String) As FtpWebRequest
        Dim Req As FtpWebRequest = CType(WebRequest.Create("ftp://" & _Hostname & "/" & RutaServidor.TrimStart("/"c)), FtpWebRequest)
        Req.Method = Metodo
        Req.Credentials = New NetworkCredential(_Username, _Password)
        Req.UseBinary = True
        Return Req
    End Function

    Private Function Respuesta(ByVal Directorio As String, ByVal Metodo As String) As String
        Using Resp As WebResponse = Peticion(Ruta(Directorio).TrimEnd("/"c) & "/", Metodo).GetResponse(), Lector As New StreamReader(Resp.GetResponseStream())
            Return Lector.ReadToEnd()
        End Using
    End Function
End Class
