' Stand-in for SQL Server: the TDS 7.4 packets and tokens that the stand-in reads from SqlClient and writes back.
Imports System.IO
Imports System.Numerics
Imports System.Text

''' <summary>Mensajes TDS sobre el socket: se juntan los paquetes al leer y se parten al escribir.</summary>
Public Class Canal
    Private ReadOnly Flujo As Stream
    Private NumeroPaquete As Byte
    Public TamanoPaquete As Integer = 4096

    Public Sub New(ByVal Flujo As Stream)
        Me.Flujo = Flujo
    End Sub

    ''' <summary>Lee un mensaje entero (hasta el paquete con EOM); Nothing si el cliente cerró.</summary>
    Public Function Lee(ByRef Tipo As Byte, ByRef Estado As Byte) As Byte()
        Dim Datos As New MemoryStream, Cabecera(7) As Byte, Primero As Boolean = True
        Do
            If Not LeeExacto(Cabecera) Then Return Nothing
            If Primero Then Tipo = Cabecera(0) : Estado = Cabecera(1) : Primero = False
            Dim Carga((CInt(Cabecera(2)) << 8 Or Cabecera(3)) - 9) As Byte
            If Not LeeExacto(Carga) Then Return Nothing
            Datos.Write(Carga, 0, Carga.Length)
            If (Cabecera(1) And 1) = 1 Then Return Datos.ToArray()
        Loop
    End Function

    Private Function LeeExacto(ByVal Buffer As Byte()) As Boolean
        Dim Leidos As Integer = 0
        While Leidos < Buffer.Length
            Dim n As Integer = Flujo.Read(Buffer, Leidos, Buffer.Length - Leidos)
            If n <= 0 Then Return False
            Leidos += n
        End While
        Return True
    End Function

    Public Sub Escribe(ByVal Tipo As Byte, ByVal Datos As Byte())
        Dim Posicion As Integer = 0, Ultimo As Boolean
        Do
            Dim n As Integer = Math.Min(TamanoPaquete - 8, Datos.Length - Posicion)
            Ultimo = Posicion + n >= Datos.Length
            Dim Paquete(n + 7) As Byte
            Paquete(0) = Tipo
            Paquete(1) = CByte(If(Ultimo, 1, 0))
            Paquete(2) = CByte((n + 8) >> 8)
            Paquete(3) = CByte((n + 8) And 255)
            ' The SPID field of the header gets the same fixed value in every packet of every
            ' connection, whereas SQL Server writes the session's own ID there.
            Paquete(5) = 51
            NumeroPaquete = CByte((NumeroPaquete + 1) And 255)
            Paquete(6) = NumeroPaquete
            Buffer.BlockCopy(Datos, Posicion, Paquete, 8, n)
            Flujo.Write(Paquete, 0, Paquete.Length)
            Posicion += n
        Loop Until Ultimo
        Flujo.Flush()
    End Sub
End Class

''' <summary>Lectura de la carga de un mensaje del cliente (enteros little-endian, cadenas UCS-2).</summary>
Public Class Lector
    Private ReadOnly D As Byte()
    Public Posicion As Integer
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Public Sub New(ByVal Datos As Byte())
        D = Datos
    End Sub

    Public ReadOnly Property Quedan As Integer
        Get
            Return D.Length - Posicion
        End Get
    End Property

    Public Function Bytes(ByVal n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(D, Posicion, b, 0, n)
        Posicion += n
        Return b
    End Function

    Public Function U8() As Byte
        Posicion += 1
        Return D(Posicion - 1)
    End Function

    Public Function U16() As Integer
        Posicion += 2
        Return BitConverter.ToUInt16(D, Posicion - 2)
    End Function

    Public Function I32() As Integer
        Posicion += 4
        Return BitConverter.ToInt32(D, Posicion - 4)
    End Function

    Public Function Ucs2(ByVal Caracteres As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(Caracteres * 2))
    End Function

    Public Function BVarchar() As String
        Return Ucs2(U8())
    End Function

    ''' <summary>Salta la cabecera ALL_HEADERS de un lote, RPC o petición de transacción.</summary>
    Public Sub SaltaCabeceras()
        Posicion = BitConverter.ToInt32(D, 0)
    End Sub

    ''' <summary>Lee TYPE_INFO y el valor de un parámetro RPC y lo devuelve como valor .NET (DBNull si es NULL).</summary>
    Public Function Valor() As Object
        Dim Tipo As Byte = U8(), n As Integer
        Select Case Tipo
            ' Any TYPE_INFO not listed in this Select, such as DATEN, DATETIME2N, TIMEN, XML or a
            ' table-valued parameter, ends in NotSupportedException here, whereas SQL Server
            ' accepts RPC parameters of those types.
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24 ' INTN, BITN, FLTN, DATETIMN, MONEYN, GUIDN
                U8()
                n = U8()
                If n = 0 Then Return DBNull.Value
                Dim b As Byte() = Bytes(n)
                Select Case Tipo
                    Case &H26
                        Select Case n
                            Case 1 : Return b(0)
                            Case 2 : Return BitConverter.ToInt16(b, 0)
                            Case 4 : Return BitConverter.ToInt32(b, 0)
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6F
                        If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3))
                    Case &H6E
                        If n = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                        Return (CLng(BitConverter.ToInt32(b, 0)) << 32 Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case Else : Return New Guid(b)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                U8() : U8()
                Dim Escala As Byte = U8()
                n = U8()
                If n = 0 Then Return DBNull.Value
                Dim Positivo As Boolean = U8() = 1
                Dim m(15) As Byte
                Buffer.BlockCopy(Bytes(n - 1), 0, m, 0, n - 1)
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), Not Positivo, Escala)
            Case &HE7, &HA7, &HAF, &HEF, &HA5, &HAD ' NVARCHAR, VARCHAR, CHAR, NCHAR, VARBINARY, BINARY
                Dim Maximo As Integer = U16()
                ' The five collation bytes are skipped and never used, so Convierte decodes every
                ' VARCHAR, CHAR and TEXT value as code page 1252, whereas SQL Server decodes by
                ' the collation sent in this TYPE_INFO.
                If Tipo <> &HA5 AndAlso Tipo <> &HAD Then Bytes(5)
                If Maximo = &HFFFF Then Return Convierte(Tipo, Plp())
                n = U16()
                Return Convierte(Tipo, If(n = &HFFFF, Nothing, Bytes(n)))
            Case &H23, &H63, &H22 ' TEXT, NTEXT, IMAGE
                I32()
                If Tipo <> &H22 Then Bytes(5)
                n = I32()
                Return Convierte(Tipo, If(n = -1, Nothing, Bytes(n)))
        End Select
        Throw New NotSupportedException("Tipo TDS no admitido: 0x" & Tipo.ToString("X2"))
    End Function

    Private Function Plp() As Byte()
        Dim Total As Long = BitConverter.ToInt64(Bytes(8), 0)
        If Total = -1 Then Return Nothing
        Dim M As New MemoryStream
        Do
            Dim Trozo As Integer = I32()
            If Trozo = 0 Then Return M.ToArray()
            M.Write(Bytes(Trozo), 0, Trozo)
        Loop
    End Function

    Private Shared Function Convierte(ByVal Tipo As Byte, ByVal b As Byte()) As Object
        If b Is Nothing Then Return DBNull.Value
        Select Case Tipo
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b)
            Case &HA7, &HAF, &H23 : Return Ansi.GetString(b)
            Case Else : Return b
        End Select
    End Function
End Class

''' <summary>Una columna de un resultado, con su TYPE_INFO de SQL Server.</summary>
Public Class Columna
    Public Nombre As String
    Public Tipo As Byte
    Public Longitud As Integer
    Public Precision As Byte
    Public Escala As Byte
    Public Flags As Integer

    ''' <summary>Las columnas de un resultado de MariaDB (la tabla de esquema de MySqlConnector) como tipos de SQL Server.</summary>
    Public Shared Function DeEsquema(ByVal Esquema As DataTable) As List(Of Columna)
        Dim Columnas As New List(Of Columna)
        For Each f As DataRow In Esquema.Rows
            Dim c As New Columna With {.Nombre = CStr(f("ColumnName")), .Tipo = &H26}
            Dim t As Type = CType(f("DataType"), Type), Tamano As Long = CLng(f("ColumnSize"))
            ' Siempre anulable: SqlClient lee una columna INTN, BITN, FLTN o DATETIMN no anulable como su tipo fijo, sin longitud
            c.Flags = &H9 Or If(Equals(f("IsAutoIncrement"), True), &H10, 0)
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Boolean : c.Tipo = &H68 : c.Longitud = 1
                Case TypeCode.Byte : c.Longitud = 1
                Case TypeCode.SByte, TypeCode.Int16 : c.Longitud = 2
                Case TypeCode.UInt16, TypeCode.Int32 : c.Longitud = 4
                Case TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64 : c.Longitud = 8
                Case TypeCode.Single : c.Tipo = &H6D : c.Longitud = 4
                Case TypeCode.Double : c.Tipo = &H6D : c.Longitud = 8
                Case TypeCode.DateTime : c.Tipo = &H6F : c.Longitud = 8
                Case TypeCode.Decimal
                    c.Tipo = &H6A : c.Longitud = 17
                    c.Precision = CByte(Math.Min(38, Math.Max(1, CInt(f("NumericPrecision")))))
                    c.Escala = CByte(Math.Min(c.Precision, CInt(f("NumericScale"))))
                Case Else
                    If t Is GetType(Byte()) Then
                        c.Tipo = &HA5 : c.Longitud = If(Tamano > 0 AndAlso Tamano <= 8000, CInt(Tamano), &HFFFF)
                    ElseIf t Is GetType(Guid) Then
                        c.Tipo = &H24 : c.Longitud = 16
                    Else
                        c.Tipo = &HE7 : c.Longitud = If(Tamano > 0 AndAlso Tamano <= 4000, CInt(Tamano) * 2, &HFFFF)
                    End If
            End Select
            Columnas.Add(c)
        Next
        Return Columnas
    End Function

    Public Sub TipoInfo(ByVal W As BinaryWriter)
        W.Write(Tipo)
        Select Case Tipo
            Case &HE7, &HA5
                W.Write(CUShort(Longitud))
                If Tipo = &HE7 Then W.Write(Respuesta.Intercalacion)
            Case Else
                W.Write(CByte(Longitud))
                If Tipo = &H6A Then W.Write(Precision) : W.Write(Escala)
        End Select
    End Sub

    Public Sub Escribe(ByVal W As BinaryWriter, ByVal v As Object)
        If Tipo = &HE7 OrElse Tipo = &HA5 Then
            Dim b As Byte() = Nothing
            If TypeOf v Is Byte() Then
                b = CType(v, Byte())
            ElseIf Not IsDBNull(v) Then
                b = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
            End If
            If Longitud <> &HFFFF Then
                W.Write(CUShort(If(b Is Nothing, &HFFFF, b.Length)))
                If b IsNot Nothing Then W.Write(b)
            ElseIf b Is Nothing Then
                W.Write(-1L)
            Else
                W.Write(CLng(b.Length))
                If b.Length > 0 Then W.Write(b.Length) : W.Write(b)
                W.Write(0)
            End If
        ElseIf IsDBNull(v) Then
            W.Write(CByte(0))
        Else
            W.Write(CByte(Longitud))
            Select Case Tipo
                Case &H68 : W.Write(CByte(If(CBool(v), 1, 0)))
                Case &H6D : If Longitud = 4 Then W.Write(CSng(v)) Else W.Write(CDbl(v))
                Case &H24 : W.Write(CType(v, Guid).ToByteArray())
                Case &H6F
                    Dim d As DateTime = CDate(v)
                    Dim Tics As Long = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                    W.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays) + CInt(Tics \ 25920000))
                    W.Write(CUInt(Tics Mod 25920000))
                Case &H6A
                    Dim d As Decimal = Math.Round(CDec(v), Escala, MidpointRounding.AwayFromZero)
                    W.Write(CByte(If(d < 0, 0, 1)))
                    Dim m(15) As Byte, b As Byte() = BigInteger.Parse(Math.Abs(d).ToString("F" & Escala, Globalization.CultureInfo.InvariantCulture).Replace(".", "")).ToByteArray()
                    Buffer.BlockCopy(b, 0, m, 0, Math.Min(16, b.Length))
                    W.Write(m)
                Case Else : W.Write(BitConverter.GetBytes(Convert.ToInt64(v)), 0, Longitud)
            End Select
        End If
    End Sub
End Class

''' <summary>
''' Los tokens de una respuesta. Cada DONE se guarda hasta saber si le sigue otro token, que le pone el bit MORE.
''' </summary>
Public Class Respuesta
    Public Shared ReadOnly Intercalacion As Byte() = {9, 4, &HD0, 0, &H34}
    Private ReadOnly M As New MemoryStream
    Private ReadOnly W As New BinaryWriter(M)
    Private HayHecho As Boolean, HToken As Byte, HEstado As Integer, HComando As Integer, HFilas As Long

    Private Sub Antes(Optional ByVal Mas As Boolean = True)
        If Not HayHecho Then Return
        HayHecho = False
        W.Write(HToken) : W.Write(CUShort(HEstado Or If(Mas, 1, 0))) : W.Write(CUShort(HComando)) : W.Write(HFilas)
    End Sub

    ''' <summary>DONE (0xFD), DONEINPROC (0xFF) o DONEPROC (0xFE).</summary>
    Public Sub Hecho(ByVal Token As Byte, ByVal Estado As Integer, ByVal Comando As Integer, ByVal Filas As Long)
        Antes()
        HayHecho = True : HToken = Token : HEstado = Estado : HComando = Comando : HFilas = Filas
    End Sub

    Public ReadOnly Property Vacia As Boolean
        Get
            Return M.Length = 0 AndAlso Not HayHecho
        End Get
    End Property

    Public Function ToArray() As Byte()
        Antes(False)
        W.Flush()
        Return M.ToArray()
    End Function

    Public Shared Sub BVarchar(ByVal B As BinaryWriter, ByVal s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B.Write(CByte(s.Length))
        B.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub ConLongitud(ByVal Token As Byte, ByVal Contenido As Action(Of BinaryWriter))
        Antes()
        Dim Cuerpo As New MemoryStream, B As New BinaryWriter(Cuerpo)
        Contenido(B)
        B.Flush()
        W.Write(Token) : W.Write(CUShort(Cuerpo.Length)) : W.Write(Cuerpo.ToArray())
    End Sub

    Public Sub EnvCambio(ByVal Tipo As Byte, ByVal Nuevo As String, ByVal Viejo As String)
        ConLongitud(&HE3, Sub(B)
                              B.Write(Tipo) : BVarchar(B, Nuevo) : BVarchar(B, Viejo)
                          End Sub)
    End Sub

    Public Sub EnvCambio(ByVal Tipo As Byte, ByVal Nuevo As Byte(), ByVal Viejo As Byte())
        ConLongitud(&HE3, Sub(B)
                              B.Write(Tipo) : B.Write(CByte(Nuevo.Length)) : B.Write(Nuevo) : B.Write(CByte(Viejo.Length)) : B.Write(Viejo)
                          End Sub)
    End Sub

    Public Sub ErrorTds(ByVal Numero As Integer, ByVal Clase As Byte, ByVal Mensaje As String)
        ConLongitud(&HAA, Sub(B)
                              B.Write(Numero) : B.Write(CByte(1)) : B.Write(Clase)
                              B.Write(CUShort(Mensaje.Length)) : B.Write(Encoding.Unicode.GetBytes(Mensaje))
                              ' The state is always 1, the server name is fixed, the procedure
                              ' name is empty and the line is always 1, whatever failed, whereas
                              ' SQL Server fills these from the actual error.
                              BVarchar(B, "ELVAZA") : BVarchar(B, "") : B.Write(1)
                          End Sub)
    End Sub

    Public Sub LoginAck()
        ConLongitud(&HAD, Sub(B)
                              ' The TDS version and server version bytes are fixed, so every
                              ' client gets the same acknowledgement whatever its LOGIN7 asked
                              ' for, whereas SQL Server replies with the version it agrees to.
                              B.Write(CByte(1)) : B.Write(New Byte() {&H74, 0, 0, 4})
                              BVarchar(B, "Microsoft SQL Server") : B.Write(New Byte() {15, 0, 7, &HD0})
                          End Sub)
    End Sub

    Public Sub Sspi(ByVal Datos As Byte())
        Antes()
        W.Write(CByte(&HED)) : W.Write(CUShort(Datos.Length)) : W.Write(Datos)
    End Sub

    Public Sub RetornoEstado(ByVal Valor As Integer)
        Antes()
        W.Write(CByte(&H79)) : W.Write(Valor)
    End Sub

    Public Sub Metadatos(ByVal Columnas As List(Of Columna))
        Antes()
        W.Write(CByte(&H81)) : W.Write(CUShort(Columnas.Count))
        For Each c As Columna In Columnas
            W.Write(0) : W.Write(CUShort(c.Flags))
            c.TipoInfo(W)
            BVarchar(W, If(c.Nombre.Length > 128, "", c.Nombre))
        Next
    End Sub

    Public Sub Fila(ByVal Columnas As List(Of Columna), ByVal Valores As Object())
        Antes()
        W.Write(CByte(&HD1))
        For i As Integer = 0 To Columnas.Count - 1
            Columnas(i).Escribe(W, Valores(i))
        Next
    End Sub

    ''' <summary>Respuesta a PRELOGIN: versión, sin cifrado (NOT_SUP), sin instancia, sin MARS.</summary>
    Public Shared Function Prelogin() As Byte()
        ' The same bytes go back whatever the client's PRELOGIN contained, so encryption is never
        ' negotiated, whereas SQL Server can agree to TLS here.
        Return New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                           15, 0, 7, &HD0, 0, 0, 2, 0, 0}
    End Function
End Class
