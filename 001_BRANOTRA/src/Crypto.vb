Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Cifrado simétrico de cadenas: el texto cifrado se devuelve en Base64.
''' </summary>
Public Class Crypto

    Public Enum CryptoProvider
        TripleDES
    End Enum

    Private _Proveedor As SymmetricAlgorithm

    Public Sub New(ByVal Proveedor As CryptoProvider)
        _Proveedor = System.Security.Cryptography.TripleDES.Create()
    End Sub

    ''' <summary>
    ''' Clave como texto; cada carácter es un byte (24 para TripleDES).
    ''' </summary>
    Public Property Key() As String
        Get
            Return Encoding.ASCII.GetString(_Proveedor.Key)
        End Get
        Set(ByVal Value As String)
            _Proveedor.Key = Encoding.ASCII.GetBytes(Value)
        End Set
    End Property

    ''' <summary>
    ''' Vector de inicialización como texto; cada carácter es un byte (8 para TripleDES).
    ''' </summary>
    Public Property IV() As String
        Get
            Return Encoding.ASCII.GetString(_Proveedor.IV)
        End Get
        Set(ByVal Value As String)
            _Proveedor.IV = Encoding.ASCII.GetBytes(Value)
        End Set
    End Property

    Public Function CifrarCadena(ByVal Texto As String) As String
        Dim Datos() As Byte = Encoding.UTF8.GetBytes(Texto)

        Try
            Using Cifrador As ICryptoTransform = _Proveedor.CreateEncryptor()
                Return Convert.ToBase64String(Cifrador.TransformFinalBlock(Datos, 0, Datos.Length))
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function DescifrarCadena(ByVal Texto As String) As String
        Dim Datos() As Byte = Convert.FromBase64String(Texto)

        Try
            Using Descifrador As ICryptoTransform = _Proveedor.CreateDecryptor()
                Return Encoding.UTF8.GetString(Descifrador.TransformFinalBlock(Datos, 0, Datos.Length))
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
