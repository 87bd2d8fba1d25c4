' The SQL Server stand-in (stubs/SqlServer, started by its start.sh) reached through System.Data.SqlClient the way the
' program reaches SQL Server: TableAdapter-shaped commands, hand-written T-SQL, parameters, backups.
' Connection string: env ELVAZA_SQL, by default localhost\SQLEXPRESS with the login elvaza; the tests build their own database.
Imports System.Data.SqlClient

''' <summary>
''' xUnit creates this fixture once for SqlServerTests. It drops and rebuilds the test database, so
''' every run starts from the schema below and a single AppInfo row.
''' </summary>
Public Class BaseDePruebasSql
    ''' <summary>
    ''' ELVAZA_SQL, when set, replaces the whole connection string, including the catalog the
    ''' fixture drops and recreates.
    ''' </summary>
    Public ReadOnly Cadena As String = If(Environment.GetEnvironmentVariable("ELVAZA_SQL"),
        "Data Source=localhost\SQLEXPRESS;Initial Catalog=ElvaZaPruebasSql;User ID=elvaza;Password=elvaza")

    Public Sub New()
        Dim Nombre As String = New SqlConnectionStringBuilder(Cadena).InitialCatalog
        ' Connects to master, because the target database may not exist yet and cannot be dropped
        ' while in use.
        Using Con As New SqlConnection(New SqlConnectionStringBuilder(Cadena) With {.InitialCatalog = "master"}.ConnectionString)
            Con.Open()
            SqlServerTests.Ejecuta(Con, "DROP DATABASE IF EXISTS [" & Nombre & "]")
            SqlServerTests.Ejecuta(Con, "CREATE DATABASE [" & Nombre & "] ON (NAME = N'" & Nombre & "', FILENAME = N'C:\Datos\" & Nombre & ".mdf')")
        End Using
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            ' One batch separated by vbCrLf. Cajas has an identity key and a unique constraint on
            ' Codigo. Codigos_Barras references Cajas and has a unique index on Codigo. AppInfo
            ' gets one seeded row, 'Ruta'; the connection tests count it as 1 and the parameter
            ' test updates it.
            SqlServerTests.Ejecuta(Con, "CREATE TABLE [dbo].[Cajas] ([IDCaja] [int] IDENTITY(1,1) NOT NULL, [Codigo] [nvarchar](10) NOT NULL," &
                " [ClienteID] [int] NULL, [ImprimirTicket] [bit] NOT NULL, [Importe] [money] NULL, [Fecha] [datetime] NULL, [CabeceraTicket] [text] NULL," &
                " CONSTRAINT [PK_Cajas] PRIMARY KEY CLUSTERED ([IDCaja] ASC), CONSTRAINT [UQ_Cajas_Codigo] UNIQUE NONCLUSTERED ([Codigo])) ON [PRIMARY]" & vbCrLf &
                "CREATE TABLE Codigos_Barras (IDCodigo int IDENTITY(1,1) NOT NULL PRIMARY KEY, CajaID int NOT NULL, Codigo varchar(20) NOT NULL," &
                " CONSTRAINT FK_Codigos_Barras_Cajas FOREIGN KEY (CajaID) REFERENCES Cajas (IDCaja))" & vbCrLf &
                "CREATE UNIQUE NONCLUSTERED INDEX IX_Codigos_Barras ON Codigos_Barras (Codigo)" & vbCrLf &
                "CREATE TABLE AppInfo (Propiedad nvarchar(50) NOT NULL PRIMARY KEY, value nvarchar(max) NULL)" & vbCrLf &
                "INSERT INTO AppInfo (Propiedad, value) VALUES ('Ruta', NULL)")
        End Using
    End Sub
End Class

Public Class SqlServerTests
    Implements IClassFixture(Of BaseDePruebasSql)

    Private ReadOnly Cadena As String

    Public Sub New(Base As BaseDePruebasSql)
        Cadena = Base.Cadena
    End Sub

    Friend Shared Function Ejecuta(Con As SqlConnection, Sql As String, ParamArray Valores As Object()) As Integer
        Using Cmd As New SqlCommand(Sql, Con)
            For i As Integer = 0 To Valores.Length - 1 Step 2
                Cmd.Parameters.AddWithValue(CStr(Valores(i)), Valores(i + 1))
            Next
            Return Cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Opens a separate connection for each call, so it reads only committed data. ExecuteScalar
    ''' returns the first column of the first row, or Nothing when no row comes back.
    ''' </summary>
    Private Function Escalar(Sql As String) As Object
        Using Con As New SqlConnection(Cadena), Cmd As New SqlCommand(Sql, Con)
            Con.Open()
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function P(Nombre As String, Tipo As SqlDbType, Columna As String, Optional Version As DataRowVersion = DataRowVersion.Current, Optional EsNulo As Boolean = False) As SqlParameter
        ' Size, precision and scale are 0. EsNulo sets SourceColumnNullMapping, which makes the
        ' adapter send 1 when the original value is DBNull and 0 otherwise; that is how the
        ' @IsNull_ parameters are filled.
        Return New SqlParameter(Nombre, Tipo, 0, ParameterDirection.Input, 0, 0, Columna, Version, EsNulo, Nothing, "", "", "")
    End Function

    ''' <summary>Un adaptador con los comandos que genera el diseñador de TableAdapters (como CajasTableAdapter).</summary>
    Private Shared Function AdaptadorCajas(Con As SqlConnection) As SqlDataAdapter
        Const Columnas As String = "IDCaja, Codigo, ClienteID, ImprimirTicket, Importe, Fecha, CabeceraTicket"
        ' Optimistic concurrency: UPDATE and DELETE match only while every original value is
        ' unchanged. Each nullable column uses a pair, so NULL equals NULL through @IsNull_ = 1.
        ' CabeceraTicket is absent because SQL Server cannot compare text columns with =.
        Const Donde As String = "(([IDCaja] = @Original_IDCaja) AND ([Codigo] = @Original_Codigo) AND ((@IsNull_ClienteID = 1 AND [ClienteID] IS NULL) OR ([ClienteID] = @Original_ClienteID))" &
            " AND ([ImprimirTicket] = @Original_ImprimirTicket) AND ((@IsNull_Importe = 1 AND [Importe] IS NULL) OR ([Importe] = @Original_Importe))" &
            " AND ((@IsNull_Fecha = 1 AND [Fecha] IS NULL) OR ([Fecha] = @Original_Fecha)))"
        Dim Da As New SqlDataAdapter("SELECT     " & Columnas & vbCrLf & "FROM         Cajas", Con)
        ' The trailing SELECT by SCOPE_IDENTITY returns the inserted row, and the adapter copies
        ' it back into the DataRow. That is how IDCaja gets its value after Update.
        Da.InsertCommand = New SqlCommand("INSERT INTO [dbo].[Cajas] ([Codigo], [ClienteID], [ImprimirTicket], [Importe], [Fecha], [CabeceraTicket]) VALUES" &
            " (@Codigo, @ClienteID, @ImprimirTicket, @Importe, @Fecha, @CabeceraTicket);" & vbCrLf & "SELECT " & Columnas & " FROM Cajas WHERE (IDCaja = SCOPE_IDENTITY())", Con)
        ' The closing SELECT on @IDCaja refreshes the row with the values now stored.
        Da.UpdateCommand = New SqlCommand("UPDATE [dbo].[Cajas] SET [Codigo] = @Codigo, [ClienteID] = @ClienteID, [ImprimirTicket] = @ImprimirTicket, [Importe] = @Importe," &
            " [Fecha] = @Fecha, [CabeceraTicket] = @CabeceraTicket WHERE " & Donde & ";" & vbCrLf & "SELECT " & Columnas & " FROM Cajas WHERE (IDCaja = @IDCaja)", Con)
        Da.DeleteCommand = New SqlCommand("DELETE FROM [dbo].[Cajas] WHERE " & Donde, Con)
        ' INSERT and UPDATE take the same current-version parameters, in the same order as their
        ' SQL.
        For Each Cmd As SqlCommand In {Da.InsertCommand, Da.UpdateCommand}
            Cmd.Parameters.AddRange({P("@Codigo", SqlDbType.NVarChar, "Codigo"), P("@ClienteID", SqlDbType.Int, "ClienteID"), P("@ImprimirTicket", SqlDbType.Bit, "ImprimirTicket"),
                                     P("@Importe", SqlDbType.Money, "Importe"), P("@Fecha", SqlDbType.DateTime, "Fecha"), P("@CabeceraTicket", SqlDbType.Text, "CabeceraTicket")})
        Next
        ' UPDATE and DELETE share the original-version parameters used by Donde.
        For Each Cmd As SqlCommand In {Da.UpdateCommand, Da.DeleteCommand}
            Cmd.Parameters.AddRange({P("@Original_IDCaja", SqlDbType.Int, "IDCaja", DataRowVersion.Original), P("@Original_Codigo", SqlDbType.NVarChar, "Codigo", DataRowVersion.Original),
                                     P("@IsNull_ClienteID", SqlDbType.Int, "ClienteID", DataRowVersion.Original, True), P("@Original_ClienteID", SqlDbType.Int, "ClienteID", DataRowVersion.Original),
                                     P("@Original_ImprimirTicket", SqlDbType.Bit, "ImprimirTicket", DataRowVersion.Original),
                                     P("@IsNull_Importe", SqlDbType.Int, "Importe", DataRowVersion.Original, True), P("@Original_Importe", SqlDbType.Money, "Importe", DataRowVersion.Original),
                                     P("@IsNull_Fecha", SqlDbType.Int, "Fecha", DataRowVersion.Original, True), P("@Original_Fecha", SqlDbType.DateTime, "Fecha", DataRowVersion.Original)})
        Next
        ' Only UPDATE needs the current key, for its refreshing SELECT.
        Da.UpdateCommand.Parameters.Add(P("@IDCaja", SqlDbType.Int, "IDCaja"))
        Return Da
    End Function

    <Fact>
    Public Sub TableAdapter_LlenaInsertaActualizaYBorra_YUnaFilaObsoletaDaDBConcurrencyException()
        Using Con As New SqlConnection(Cadena), Da As SqlDataAdapter = AdaptadorCajas(Con)
            Dim Tabla As New DataTable
            Da.Fill(Tabla)
            ' IDCaja is left Nothing; the insert's SELECT fills it in.
            Dim Fila As DataRow = Tabla.Rows.Add(Nothing, "C1", Nothing, True, 12.5D, New DateTime(2024, 3, 5, 9, 5, 3, 123), "Cabecera")
            Assert.Equal(1, Da.Update(Tabla))
            Dim ID As Integer = CInt(Fila("IDCaja"))
            Assert.True(ID > 0)

            ' Guardar sin cambiar ningún valor cuenta la fila (filas encontradas, no cambiadas)
            Fila("Codigo") = "C1"
            ' Reassigning the same value still marks the row Modified. The UPDATE runs, its WHERE
            ' finds the row, and Update reports 1.
            Assert.Equal(1, Da.Update(Tabla))

            ' Otro usuario cambia el importe: la fila que tenemos ya no coincide
            Con.Open()
            Ejecuta(Con, "UPDATE Cajas SET Importe = @Importe WHERE IDCaja = @ID", "@Importe", 20D, "@ID", ID)
            Fila("ClienteID") = 7
            ' The row's original Importe is still 12.5 while the database holds 20, so the WHERE
            ' matches nothing. Zero affected rows make Update throw DBConcurrencyException.
            Assert.Throws(Of DBConcurrencyException)(Sub() Da.Update(Tabla))

            Tabla.Clear()
            Da.Fill(Tabla)
            Fila = Tabla.Select("IDCaja = " & ID)(0)
            Assert.Equal(20D, CDec(Fila("Importe")))
            ' The 1 ms tolerance covers datetime's rounding to increments of 1/300 second.
            Assert.Equal(New DateTime(2024, 3, 5, 9, 5, 3, 123), CDate(Fila("Fecha")), TimeSpan.FromMilliseconds(1))
            ' The delete uses the originals just reloaded, so it matches.
            Fila.Delete()
            Assert.Equal(1, Da.Update(Tabla))
        End Using
    End Sub

    <Fact>
    Public Sub ClavesDuplicadasYAjenas_DanLosNumerosDeErrorDeSqlServer()
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            Ejecuta(Con, "INSERT INTO Cajas (Codigo, ImprimirTicket) VALUES ('D1', 0)")
            ' 2627 is a violation of the UNIQUE constraint UQ_Cajas_Codigo.
            Assert.Equal(2627, Assert.Throws(Of SqlException)(Sub() Ejecuta(Con, "INSERT INTO Cajas (Codigo, ImprimirTicket) VALUES ('D1', 1)")).Number)
            Ejecuta(Con, "INSERT INTO Codigos_Barras (CajaID, Codigo) SELECT IDCaja, '8400' FROM Cajas WHERE Codigo = 'D1'")
            ' 2601 is a duplicate in the unique index IX_Codigos_Barras. It is a different number
            ' from the constraint case above.
            Assert.Equal(2601, Assert.Throws(Of SqlException)(Sub() Ejecuta(Con, "INSERT INTO Codigos_Barras (CajaID, Codigo) SELECT IDCaja, '8400' FROM Cajas WHERE Codigo = 'D1'")).Number)
            ' 547 is a conflict with FK_Codigos_Barras_Cajas: D1 still has a bar code.
            Assert.Equal(547, Assert.Throws(Of SqlException)(Sub() Ejecuta(Con, "DELETE FROM Cajas WHERE Codigo = 'D1'")).Number)
        End Using
    End Sub

    <Fact>
    Public Sub TopEIsNull_EnLaConsultaYEnUnaSubconsultaEscalar()
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            Ejecuta(Con, "INSERT INTO Cajas (Codigo, ImprimirTicket, Importe) VALUES ('T1', 0, 3); INSERT INTO Cajas (Codigo, ImprimirTicket, Importe) VALUES ('T2', 0, 5)")
        End Using
        Assert.Equal("T2", Escalar("SELECT TOP 1 Codigo FROM Cajas WHERE Codigo LIKE 'T%' ORDER BY Codigo DESC"))
        ' Smallest Importe among T1 (3) and T2 (5) is 3.
        Assert.Equal(3D, CDec(Escalar("SELECT ISNULL ((SELECT TOP (1) Importe FROM Cajas WHERE Codigo LIKE 'T%' ORDER BY Importe), 0)")))
        ' No row matches 'X', so the subquery yields NULL and ISNULL turns it into 0.
        Assert.Equal(0, CInt(Escalar("SELECT ISNULL ((SELECT TOP (1) Importe FROM Cajas WHERE Codigo = 'X'), 0)")))
    End Sub

    <Fact>
    Public Sub FechaEscritaEnEspañol_SeGuardaYSeComparaComoDiaMesAño()
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            ' The text '05/03/2024' must be read as 5 March, the day-first order of the login.
            Ejecuta(Con, "INSERT INTO Cajas (Codigo, ImprimirTicket, Fecha) VALUES ('F1', 0, '05/03/2024 9:05:03')")
        End Using
        Assert.Equal(New DateTime(2024, 3, 5, 9, 5, 3), Escalar("SELECT Fecha FROM Cajas WHERE Codigo = 'F1'"))
        ' '31/03/2024' is valid only when read day-first, so the query succeeds only under that
        ' order, and F1 (5 March) lies in range.
        Assert.Equal("F1", Escalar("SELECT Codigo FROM Cajas WHERE Fecha >= '05/03/2024' AND Fecha <= '31/03/2024 23:59:58'"))
    End Sub

    <Fact>
    Public Sub ComandoConParametros_GuardaElTextoTalCual()
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            ' Sent as a parameter, the quotes and backslashes need no escaping. The doubled quote
            ' is stored as two characters.
            Assert.Equal(1, Ejecuta(Con, "UPDATE AppInfo SET value=@Valor WHERE Propiedad=@Propiedad", "@Valor", "C:\temp\new 'O''Brien'", "@Propiedad", "Ruta"))
        End Using
        ' The lower-case appinfo resolves to AppInfo only where the database collation ignores
        ' case.
        Assert.Equal("C:\temp\new 'O''Brien'", Escalar("SELECT value FROM appinfo WHERE Propiedad='Ruta'"))
    End Sub

    <Fact>
    Public Sub TransaccionDeshecha_NoDejaLaFila()
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            Using Tr As SqlTransaction = Con.BeginTransaction(), Cmd As New SqlCommand("INSERT INTO Cajas (Codigo, ImprimirTicket) VALUES ('R1', 0)", Con, Tr)
                Assert.Equal(1, Cmd.ExecuteNonQuery())
                ' The insert reported one row, but after Rollback no connection sees it.
                Tr.Rollback()
            End Using
        End Using
        Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Cajas WHERE Codigo = 'R1'")))
    End Sub

    <Fact>
    Public Sub InstanciaSQLEXPRESS_SeEncuentraPorElServicioSqlBrowser()
        ' A named instance is located through the SQL Server Browser service. The count of 1 is
        ' the fixture's AppInfo row.
        Using Con As New SqlConnection(New SqlConnectionStringBuilder(Cadena) With {.DataSource = "localhost\SQLEXPRESS"}.ConnectionString), Cmd As New SqlCommand("SELECT COUNT(*) FROM AppInfo", Con)
            Con.Open()
            Assert.Equal(1, CInt(Cmd.ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub LoginDeWindows_ComoLaConexionAMasterDeMantenimientoBD()
        ' Mono's SqlClient signs in through gss-ntlmssp with the user file that start.sh writes
        If Environment.GetEnvironmentVariable("NTLM_USER_FILE") Is Nothing Then
            ' When ELVAZA_MARIADB_DIR is unset, the directory defaults to /tmp/elvaza-mariadb.
            Environment.SetEnvironmentVariable("NTLM_USER_FILE", Path.Combine(If(Environment.GetEnvironmentVariable("ELVAZA_MARIADB_DIR"), "/tmp/elvaza-mariadb"), "ntlm_users"))
        End If
        ' Windows authentication: the SQL login and password are cleared so only integrated
        ' security is used.
        Dim Windows As New SqlConnectionStringBuilder(Cadena) With {.IntegratedSecurity = True, .UserID = "", .Password = ""}
        Using Con As New SqlConnection(Windows.ConnectionString), Cmd As New SqlCommand("SELECT COUNT(*) FROM AppInfo", Con)
            Con.Open()
            Assert.Equal(1, CInt(Cmd.ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub CopiaDeSeguridad_SeRestauraSobreLaBaseVaciada()
        Dim Base As String = New SqlConnectionStringBuilder(Cadena).InitialCatalog
        ' A GUID in "N" format (32 hex digits, no dashes) keeps concurrent runs from sharing a
        ' backup file.
        Dim Fichero As String = Path.Combine(Path.GetTempPath(), "elvaza-pruebas-" & Guid.NewGuid().ToString("N") & ".bak")
        Using Con As New SqlConnection(Cadena)
            Con.Open()
            Ejecuta(Con, "INSERT INTO Cajas (Codigo, ImprimirTicket) VALUES ('B1', 0)")
            ' WITH INIT overwrites any backup sets already in the file.
            Ejecuta(Con, "BACKUP DATABASE [" & Base & "] TO DISK = @Fichero WITH INIT", "@Fichero", Fichero)
            ' Codigos_Barras is emptied first because its foreign key would block deleting Cajas.
            Ejecuta(Con, "DELETE FROM Codigos_Barras; DELETE FROM Cajas")
        End Using
        Assert.Equal(0, CInt(Escalar("SELECT COUNT(*) FROM Cajas")))
        ' RESTORE needs the database free. Pooled connections left by Escalar and the block above
        ' would keep it in use.
        SqlConnection.ClearAllPools()
        Using Con As New SqlConnection(New SqlConnectionStringBuilder(Cadena) With {.InitialCatalog = "master"}.ConnectionString)
            Con.Open()
            ' REPLACE allows overwriting the existing database of the same name.
            Ejecuta(Con, "RESTORE DATABASE [" & Base & "] FROM DISK = @Fichero WITH REPLACE", "@Fichero", Fichero)
        End Using
        File.Delete(Fichero)
        ' B1 is back, as stored at backup time.
        Assert.Equal("B1", Escalar("SELECT Codigo FROM Cajas WHERE Codigo = 'B1'"))
    End Sub
End Class
