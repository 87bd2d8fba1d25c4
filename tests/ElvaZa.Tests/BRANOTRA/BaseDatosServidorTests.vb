' BaseDatos' shared queries and backups on the SQL Server stand-in (stubs/SqlServer/start.sh, login elvaza/elvaza), each in
' a database of its own, called as 003 and 002 call them; and EnlaceDatos.Comun's Encripta/Desencripta.
Imports System.Data.SqlClient
Imports BRANOTRA

Namespace BRANOTRATests

    Public Class BaseDatosServidorTests

        ''' <summary>Builds the database Nombre with a small Taxones tree (1 is the root of 2 and 3), runs Prueba on it and drops it.</summary>
        Private Shared Sub ConBase(Nombre As String, Prueba As Action(Of String))
            Dim Master As String = SchemaTests.BasesDeDatos.Servidor & "master"
            Dim Cadena As String = SchemaTests.BasesDeDatos.Servidor & Nombre
            BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Nombre & "]", Master)
            BaseDatos.ConsultaNonQuery("CREATE DATABASE [" & Nombre & "]", Master)
            Try
                BaseDatos.ConsultaNonQuery("CREATE TABLE Taxones (IDTaxon INT NOT NULL PRIMARY KEY, TaxonID INT NULL, Descripcion NVARCHAR(50) NULL)", Cadena)
                Assert.Equal(3, BaseDatos.ConsultaNonQuery("INSERT INTO Taxones (IDTaxon, TaxonID, Descripcion) VALUES (1, NULL, 'RAIZ'), (2, 1, 'HOJA'), (3, 1, 'RAMA')", Cadena))
                Prueba(Cadena)
            Finally
                SqlConnection.ClearAllPools()
                BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Nombre & "]", Master)
            End Try
        End Sub

        <Fact>
        Public Sub Consultas_DevuelvenElValor_OElDeSuTipoSiNoHayNada()
            ConBase("BaseDatosServidorConsultas",
                    Sub(Cadena)
                        ' TaxonesDS.DameProfundidadShared climbs by TaxonID until -1 (a NULL parent and a missing row alike).
                        Assert.Equal(1, CInt(BaseDatos.ConsultaDevuelveValor("SELECT TaxonID FROM Taxones WHERE IDTaxon=2", BaseDatos.TipoValor.Integer, Cadena)))
                        Assert.Equal(-1, CInt(BaseDatos.ConsultaDevuelveValor("SELECT TaxonID FROM Taxones WHERE IDTaxon=1", BaseDatos.TipoValor.Integer, Cadena)))
                        Assert.Equal(-1, CInt(BaseDatos.ConsultaDevuelveValor("SELECT TaxonID FROM Taxones WHERE IDTaxon=9", BaseDatos.TipoValor.Integer, Cadena)))
                        Assert.Equal(0L, CLng(BaseDatos.ConsultaDevuelveValor("SELECT IDTaxon FROM Taxones WHERE IDTaxon=9", BaseDatos.TipoValor.Long, Cadena)))
                        Assert.Equal(2L, CLng(BaseDatos.ConsultaDevuelveValor("SELECT COUNT(*) FROM Taxones WHERE TaxonID=1", BaseDatos.TipoValor.TVEntero, Cadena)))
                        Assert.Equal(0L, CLng(BaseDatos.ConsultaDevuelveValor("SELECT IDTaxon FROM Taxones WHERE IDTaxon=9", BaseDatos.TipoValor.TVEntero, Cadena)))
                        ' ArticulosDS.DameUbicacion* and Comun.DameBIC return the text, or "" when there is none.
                        Assert.Equal("HOJA", BaseDatos.ConsultaDevuelveValor("SELECT Descripcion FROM Taxones WHERE IDTaxon=2", BaseDatos.TipoValor.Texto, Cadena))
                        Assert.Equal(String.Empty, BaseDatos.ConsultaDevuelveValor("SELECT Descripcion FROM Taxones WHERE IDTaxon=9", BaseDatos.TipoValor.Char, Cadena))
                        Assert.Equal(String.Empty, BaseDatos.ConsultaDevuelveValor("SELECT Descripcion FROM Taxones WHERE IDTaxon=9", BaseDatos.TipoValor.Texto, Cadena))
                        ' fImportacionQuabeRa reads a key with TVCadena through CInt and takes -1 for "not found".
                        Assert.Equal(3, CInt(BaseDatos.ConsultaDevuelveValor("SELECT IDTaxon FROM Taxones WHERE Descripcion='RAMA'", BaseDatos.TipoValor.TVCadena, Cadena)))
                        Assert.Equal(-1, CInt(BaseDatos.ConsultaDevuelveValor("SELECT IDTaxon FROM Taxones WHERE Descripcion='NADA'", BaseDatos.TipoValor.TVCadena, Cadena)))
                        ' ArticulosDS.Designer.vb reads the children of a taxon; a NULL is no value.
                        Assert.Equal({2, 3}, BaseDatos.ConsultaDevuelveVariosValores("SELECT IDTaxon FROM Taxones WHERE TaxonID=1 ORDER BY IDTaxon", Cadena).Cast(Of Object).Select(Function(v) CInt(v)))
                        Assert.Equal({1, 1}, BaseDatos.ConsultaDevuelveVariosValores("SELECT TaxonID FROM Taxones ORDER BY IDTaxon", Cadena).Cast(Of Object).Select(Function(v) CInt(v)))
                        Assert.Empty(BaseDatos.ConsultaDevuelveVariosValores("SELECT IDTaxon FROM Taxones WHERE TaxonID=9", Cadena))
                    End Sub)
        End Sub

        <Fact>
        Public Sub BackupBD_YRestoreBD_DevuelvenLaFilaBorradaTrasLaCopia()
            ConBase("BaseDatosServidorCopia",
                    Sub(Cadena)
                        ' The file as EnlaceDatos.Comun.CreaCopiaSeguridad names it, in the server's backup folder.
                        Dim Fichero As String = BaseDatos.DameDirectorioBackup(Cadena) & "\" & "BaseDatosServidor.bak"
                        Try
                            BaseDatos.BackupBD(Cadena, Fichero)
                            BaseDatos.ConsultaNonQuery("DELETE FROM Taxones WHERE IDTaxon=3", Cadena)
                            ' No sa password stored (DamePasswordSa gives ""): RestoreBD keeps the login of the string.
                            BaseDatos.RestoreBD(Cadena, String.Empty, Fichero)
                            Assert.Equal("RAMA", BaseDatos.ConsultaDevuelveValor("SELECT Descripcion FROM Taxones WHERE IDTaxon=3", BaseDatos.TipoValor.Texto, Cadena))
                            Assert.Equal(3L, CLng(BaseDatos.ConsultaDevuelveValor("SELECT COUNT(*) FROM Taxones", BaseDatos.TipoValor.Long, Cadena)))
                        Finally
                            File.Delete(Fichero.Replace("\"c, "/"c))
                        End Try
                    End Sub)
        End Sub

        <Fact>
        Public Sub Encripta_Desencripta_DevuelvenElTexto()
            Dim Cifrado As String = EnlaceDatos.Comun.Encripta("clave;Ñ 1")
            Assert.NotEqual("clave;Ñ 1", Cifrado)
            Assert.Equal("clave;Ñ 1", EnlaceDatos.Comun.Desencripta(Cifrado))
        End Sub
    End Class

End Namespace
