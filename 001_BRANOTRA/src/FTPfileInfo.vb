Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>
''' Una entrada del listado LIST de un servidor FTP, en formato Unix
''' ("-rw-r--r-- 1 user group 1536 Dec 14 23:40 nombre.txt") o Windows ("12-14-26  11:40PM  1536 nombre.txt").
''' </summary>
Public Class FTPfileInfo

    Public Enum DirectoryEntryTypes
        File
        Directory
    End Enum

    Private Shared ReadOnly FormatoUnix As New Regex("^(?<tipo>[-dl])(?<permisos>\S{9})\S*\s+\d+\s+\S+\s+\S+\s+(?<tamaño>\d+)\s+(?<fecha>\w{3}\s+\d+\s+[\d:]+)\s+(?<nombre>.+)$")
    Private Shared ReadOnly FormatoWindows As New Regex("^(?<fecha>\d{2}-\d{2}-\d{2,4}\s+\d{2}:\d{2}[AP]M)\s+(?:(?<tipo><DIR>)|(?<tamaño>\d+))\s+(?<nombre>.+)$", RegexOptions.IgnoreCase)

    Private _Filename As String
    Private _Path As String
    Private _FileType As DirectoryEntryTypes
    Private _Size As Long
    Private _FileDateTime As Date
    Private _Permission As String = String.Empty

    ''' <summary>La entrada de una línea de LIST, o Nothing si la línea no es de ningún formato conocido.</summary>
    Friend Shared Function Interpreta(ByVal Linea As String, ByVal Ruta As String) As FTPfileInfo
        Dim Info As New FTPfileInfo
        Dim m As Match = FormatoUnix.Match(Linea)

        Info._Path = Ruta
        If m.Success Then
            Info._Permission = m.Groups("permisos").Value
            Info._FileType = If(m.Groups("tipo").Value = "d", DirectoryEntryTypes.Directory, DirectoryEntryTypes.File)
            Info._FileDateTime = Date.ParseExact(Regex.Replace(m.Groups("fecha").Value, "\s+", " "), {"MMM d HH:mm", "MMM d yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None)
            ' Sin año, la fecha es de los últimos doce meses
            If Info._FileDateTime > Now.AddDays(1) Then Info._FileDateTime = Info._FileDateTime.AddYears(-1)
        Else
            m = FormatoWindows.Match(Linea)
            If Not m.Success Then Return Nothing
            Info._FileType = If(m.Groups("tipo").Success, DirectoryEntryTypes.Directory, DirectoryEntryTypes.File)
            Info._FileDateTime = Date.ParseExact(Regex.Replace(m.Groups("fecha").Value, "\s+", " "), {"MM-dd-yy hh:mmtt", "MM-dd-yyyy hh:mmtt"}, CultureInfo.InvariantCulture, DateTimeStyles.None)
        End If
        Info._Filename = m.Groups("nombre").Value
        If m.Groups("tamaño").Success Then Info._Size = CLng(m.Groups("tamaño").Value)
        Return Info
    End Function

    ''' <summary>Nombre con extensión.</summary>
    Public ReadOnly Property Filename() As String
        Get
            Return _Filename
        End Get
    End Property

    ''' <summary>Carpeta del servidor que contiene la entrada.</summary>
    Public ReadOnly Property Path() As String
        Get
            Return _Path
        End Get
    End Property

    ''' <summary>Ruta completa en el servidor.</summary>
    Public ReadOnly Property FullName() As String
        Get
            Return _Path.TrimEnd("/"c) & "/" & _Filename
        End Get
    End Property

    ''' <summary>Nombre sin extensión.</summary>
    Public ReadOnly Property NameOnly() As String
        Get
            Return IO.Path.GetFileNameWithoutExtension(_Filename)
        End Get
    End Property

    ''' <summary>Extensión sin el punto.</summary>
    Public ReadOnly Property Extension() As String
        Get
            Return IO.Path.GetExtension(_Filename).TrimStart("."c)
        End Get
    End Property

    Public ReadOnly Property FileType() As DirectoryEntryTypes
        Get
            Return _FileType
        End Get
    End Property

    ''' <summary>Tamaño en bytes.</summary>
    Public ReadOnly Property Size() As Long
        Get
            Return _Size
        End Get
    End Property

    Public ReadOnly Property FileDateTime() As Date
        Get
            Return _FileDateTime
        End Get
    End Property

    ''' <summary>Permisos Unix (rwxr-xr-x); vacío en listados Windows.</summary>
    Public ReadOnly Property Permission() As String
        Get
            Return _Permission
        End Get
    End Property
End Class
