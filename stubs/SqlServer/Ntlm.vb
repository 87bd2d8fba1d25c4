' Stand-in for SQL Server: the server side of the Windows login (Integrated Security=SSPI) that Mono's SqlClient makes
' through gss-ntlmssp: the SPNEGO answer carrying an NTLM CHALLENGE, and the user named in the client's AUTHENTICATE.
Imports System.Text

Public Class Ntlm
    Private Shared ReadOnly OidNtlm As Byte() = {6, 10, &H2B, 6, 1, 4, 1, &H82, &H37, 2, 2, 10}

    Private Shared Function Der(ByVal Etiqueta As Byte, ByVal Contenido As Byte()) As Byte()
        Dim b As New List(Of Byte) From {Etiqueta}
        If Contenido.Length < 128 Then
            b.Add(CByte(Contenido.Length))
        Else
            b.AddRange({&H82, CByte(Contenido.Length >> 8), CByte(Contenido.Length And 255)})
        End If
        b.AddRange(Contenido)
        Return b.ToArray()
    End Function

    ''' <summary>NegTokenResp (accept-incomplete, NTLM) con el CHALLENGE de NTLM para el NEGOTIATE del cliente.</summary>
    Public Shared Function Desafio() As Byte()
        Dim Nombre As Byte() = Encoding.Unicode.GetBytes(Programa.Instancia)
        Dim Info As New List(Of Byte)
        For Each Par As KeyValuePair(Of Integer, Byte()) In {New KeyValuePair(Of Integer, Byte())(2, Nombre), New KeyValuePair(Of Integer, Byte())(1, Nombre),
                                                             New KeyValuePair(Of Integer, Byte())(7, BitConverter.GetBytes(DateTime.UtcNow.ToFileTimeUtc())),
                                                             New KeyValuePair(Of Integer, Byte())(0, New Byte() {})}
            Info.AddRange(BitConverter.GetBytes(CUShort(Par.Key)))
            Info.AddRange(BitConverter.GetBytes(CUShort(Par.Value.Length)))
            Info.AddRange(Par.Value)
        Next
        Dim Reto(7) As Byte
        Dim Azar As New Random()
        Azar.NextBytes(Reto)
        Dim m As New IO.MemoryStream, W As New IO.BinaryWriter(m)
        W.Write(Encoding.ASCII.GetBytes("NTLMSSP" & ChrW(0))) : W.Write(2)
        W.Write(CUShort(Nombre.Length)) : W.Write(CUShort(Nombre.Length)) : W.Write(56)
        W.Write(&HE2898235UI) : W.Write(Reto) : W.Write(0L)
        W.Write(CUShort(Info.Count)) : W.Write(CUShort(Info.Count)) : W.Write(56 + Nombre.Length)
        W.Write(New Byte() {6, 1, &HB1, &H1D, 0, 0, 0, 15})
        W.Write(Nombre) : W.Write(Info.ToArray())
        W.Flush()
        Dim Cuerpo As New List(Of Byte)
        Cuerpo.AddRange(Der(&HA0, {10, 1, 1}))
        Cuerpo.AddRange(Der(&HA1, OidNtlm))
        Cuerpo.AddRange(Der(&HA2, Der(4, m.ToArray())))
        Return Der(&HA1, Der(&H30, Cuerpo.ToArray()))
    End Function

    ''' <summary>DOMINIO\usuario del AUTHENTICATE de NTLM que va dentro del token SPNEGO del cliente.</summary>
    Public Shared Function Usuario(ByVal Token As Byte()) As String
        Dim i As Integer = Encoding.ASCII.GetString(Token).IndexOf("NTLMSSP" & ChrW(0))
        If i < 0 Then Return String.Empty
        Dim Campo As Func(Of Integer, String) = Function(Pos) Encoding.Unicode.GetString(Token, i + BitConverter.ToInt32(Token, i + Pos + 4), BitConverter.ToUInt16(Token, i + Pos))
        Return Campo(28) & "\" & Campo(36)
    End Function
End Class
