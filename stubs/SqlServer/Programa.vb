' Stand-in for SQL Server: a TDS 7.4 server on loopback (port from the command line, 1433 by default) in front of a
' real MariaDB, and the SQL Browser answer on UDP 1434 for the instance SQLEXPRESS. Each client connection is one
' MariaDB session (see Sesion.vb). Env: ELVAZA_MARIADB (MySqlConnector connection string of the server, without the
' login), ELVAZA_BACKUP_DIR (the folder SERVERPROPERTY('InstanceDefaultBackupPath') names).
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Programa
    Public Const Instancia As String = "SQLEXPRESS"
    Public Puerto As Integer = 1433
    Public CadenaMariaDB As String = If(Environment.GetEnvironmentVariable("ELVAZA_MARIADB"), "Server=127.0.0.1;Port=33306")
    Public DirectorioBackup As String = If(Environment.GetEnvironmentVariable("ELVAZA_BACKUP_DIR"), IO.Path.GetTempPath())

    Sub Main(ByVal args As String())
        If args.Length > 0 Then Puerto = CInt(args(0))
        For Each Direccion As IPAddress In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim Oyente As New TcpListener(Direccion, Puerto)
                Oyente.Start()
                Inicia(Sub() Acepta(Oyente))
            Catch ex As SocketException
                If Direccion Is IPAddress.Loopback Then Throw
            End Try
            Try
                ' Mono binds with SO_REUSEADDR, which would let a second instance take the lookups from the first.
                Dim Udp As New UdpClient(Direccion.AddressFamily)
                Udp.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, False)
                Udp.Client.Bind(New IPEndPoint(Direccion, 1434))
                Inicia(Sub() Navegador(Udp))
            Catch ex As SocketException
                Console.Error.WriteLine("SQL Browser (UDP 1434) on " & Direccion.ToString() & ": " & ex.Message)
            End Try
        Next
        Console.WriteLine("SQL Server stand-in: " & Instancia & " on 127.0.0.1," & Puerto)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Private Sub Inicia(ByVal Trabajo As ThreadStart)
        Dim Hilo As New Thread(Trabajo) With {.IsBackground = True}
        Hilo.Start()
    End Sub

    Private Sub Acepta(ByVal Oyente As TcpListener)
        Do
            Dim Sesion As New Sesion(Oyente.AcceptTcpClient())
            Inicia(AddressOf Sesion.Atiende)
        Loop
    End Sub

    ''' <summary>SQL Browser: a CLNT_UCAST_INST (0x04) con el nombre de la instancia responde SVR_RESP (0x05) con el puerto TCP.</summary>
    Private Sub Navegador(ByVal Udp As UdpClient)
        Do
            Dim Origen As IPEndPoint = Nothing
            Dim Peticion As Byte() = Udp.Receive(Origen)
            If Peticion.Length < 2 OrElse Peticion(0) <> 4 Then Continue Do
            If Not Encoding.ASCII.GetString(Peticion, 1, Peticion.Length - 1).TrimEnd(ChrW(0)).Equals(Instancia, StringComparison.OrdinalIgnoreCase) Then Continue Do
            Dim Texto As Byte() = Encoding.ASCII.GetBytes("ServerName;" & Dns.GetHostName() & ";InstanceName;" & Instancia & ";IsClustered;No;Version;15.0.2000.5;tcp;" & Puerto & ";;")
            Dim Respuesta As New List(Of Byte) From {5, CByte(Texto.Length And 255), CByte(Texto.Length >> 8)}
            Respuesta.AddRange(Texto)
            Udp.Send(Respuesta.ToArray(), Respuesta.Count, Origen)
        Loop
    End Sub
End Module
