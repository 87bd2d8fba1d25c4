''' <summary>
''' Entradas de una carpeta FTP leídas de la respuesta de LIST.
''' </summary>
Public Class FTPdirectory
    Inherits List(Of FTPfileInfo)

    Public Sub New(ByVal Listado As String, ByVal Ruta As String)
        For Each Linea As String In Listado.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim Entrada As FTPfileInfo = FTPfileInfo.Interpreta(Linea, Ruta)
            If Entrada IsNot Nothing Then Me.Add(Entrada)
        Next
    End Sub
End Class
