Imports System.Net
Imports System.Net.Mail
Imports System.Text.RegularExpressions

''' <summary>
''' Checks e-mail addresses and sends a message, with an optional attached file, through an SMTP
''' server.
''' </summary>
Public Class EMail

    ''' <summary>
    ''' The e-mail field of customers and suppliers may hold several addresses separated by ";"
    ''' (the first is the recipient, the rest go in copy); each must be a local part, an @ and a
    ''' domain with at least one dot.
    ''' </summary>
    Public Function EmailValido(ByVal Email As String) As Boolean
        Dim Direcciones() As String = Trim(Email).Split(";".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
        If Direcciones.Length = 0 Then Return False
        For Each Direccion As String In Direcciones
            If Not Regex.IsMatch(Trim(Direccion), "^[^@\s]+@[^@\s]+\.[^@\s]+$") Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' CC may be Nothing. Fichero is attached when it is not empty. Without a user the server is
    ''' used without credentials.
    ''' </summary>
    Public Sub Enviar(ByVal De As String, ByVal Para As String, ByVal CC As String(), ByVal ResponderA As String, _
                      ByVal Asunto As String, ByVal Cuerpo As String, _
                      ByVal Servidor As String, ByVal Usuario As String, ByVal Password As String, _
                      ByVal Fichero As String, ByVal Puerto As Integer, ByVal SSL As Boolean)
        Try
            Using Mensaje As New MailMessage(De, Para, Asunto, Cuerpo)
                If Not IsNothing(CC) Then
                    For Each Direccion As String In CC
                        Mensaje.CC.Add(Trim(Direccion))
                    Next
                End If
                If Trim(ResponderA) <> String.Empty Then Mensaje.ReplyToList.Add(Trim(ResponderA))
                If Trim(Fichero) <> String.Empty Then Mensaje.Attachments.Add(New Attachment(Fichero))

                Using Cliente As New SmtpClient(Servidor, Puerto)
                    Cliente.EnableSsl = SSL
                    If Trim(Usuario) <> String.Empty Then Cliente.Credentials = New NetworkCredential(Usuario, Password)
                    Cliente.Send(Mensaje)
                End Using
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
