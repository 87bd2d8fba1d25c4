' Settings file (Configuracion.agi) and GZip helpers of BRANOTRA, as the program calls them.
Imports BRANOTRA

Public Class ConfiguracionTests

    ''' <summary>
    ''' Pairs a field name with the default value that Creacion writes.
    ''' </summary>
    Private Shared Function Campo(Nombre As String, Valor As String) As GestionXML.Nodo
        Dim Nodo As GestionXML.Nodo
        Nodo.Nombre = Nombre
        Nodo.Valor = Valor
        Return Nodo
    End Function

    ''' <summary>
    ''' Returns a unique path ending in a separator but does not create the folder. Only the GZip
    ''' test creates it itself.
    ''' </summary>
    Private Shared Function CarpetaNueva() As String
        Dim Carpeta As String = Path.Combine(Path.GetTempPath(), "elvaza-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Return Carpeta
    End Function

    <Fact>
    Public Sub Creacion_EscribeLosValoresPorDefecto_YAsignaValorNodoLosCambia()
        Dim Ruta As String = CarpetaNueva()
        Dim Campos As New ArrayList From {Campo("CadenaConexion", "Data Source=x"), Campo("Debug", "0")}

        Assert.True(GestionXML.Creacion(Ruta, "Configuracion.agi", "Configuracion", Campos))
        Assert.Equal("Data Source=x", GestionXML.DameValorNodo(Ruta, "Configuracion.agi", "Configuracion", "CadenaConexion"))

        GestionXML.AsignaValorNodo(Ruta, "Configuracion.agi", "Configuracion", "Debug", "1")
        Dim Valores As ArrayList = GestionXML.DameValores(Ruta, "Configuracion.agi", "Configuracion")
        Assert.Equal(2, Valores.Count)
        ' DameValores keeps the order the fields were created in, so index 1 is Debug.
        Assert.Equal("1", CType(Valores(1), GestionXML.Nodo).Valor)
    End Sub

    <Fact>
    Public Sub Creacion_SobreUnArchivoExistente_AñadeLosCamposNuevos_QuitaLosSobrantes_YConservaLosValores()
        Dim Ruta As String = CarpetaNueva()
        GestionXML.Creacion(Ruta, "Configuracion.agi", "Configuracion", New ArrayList From {Campo("Debug", "0"), Campo("Viejo", "v")})
        GestionXML.AsignaValorNodo(Ruta, "Configuracion.agi", "Configuracion", "Debug", "1")

        ' Returns True because the field set changed. Debug keeps its assigned 1 over the default
        ' 0, the new field gets its default, and Viejo is removed, so it reads back as
        ' String.Empty.
        Assert.True(GestionXML.Creacion(Ruta, "Configuracion.agi", "Configuracion", New ArrayList From {Campo("Debug", "0"), Campo("UtilizaTransacciones", "1")}))

        Assert.Equal("1", GestionXML.DameValorNodo(Ruta, "Configuracion.agi", "Configuracion", "Debug"))
        Assert.Equal("1", GestionXML.DameValorNodo(Ruta, "Configuracion.agi", "Configuracion", "UtilizaTransacciones"))
        Assert.Equal(String.Empty, GestionXML.DameValorNodo(Ruta, "Configuracion.agi", "Configuracion", "Viejo"))
        ' The same field set again changes nothing, so Creacion returns False.
        Assert.False(GestionXML.Creacion(Ruta, "Configuracion.agi", "Configuracion", New ArrayList From {Campo("Debug", "0"), Campo("UtilizaTransacciones", "1")}))
    End Sub

    <Fact>
    Public Sub AsignaValores_ConUnCampoDesconocido_FallaSinGuardarNada()
        Dim Ruta As String = CarpetaNueva()
        GestionXML.Creacion(Ruta, "Configuracion.agi", "Configuracion", New ArrayList From {Campo("Debug", "0")})

        ' The unknown field makes the whole call throw, and Debug, though listed first, stays at
        ' 0.
        Assert.ThrowsAny(Of Exception)(Sub() GestionXML.AsignaValores(Ruta, "Configuracion.agi", "Configuracion", New ArrayList From {Campo("Debug", "1"), Campo("NoExiste", "x")}))
        Assert.Equal("0", GestionXML.DameValorNodo(Ruta, "Configuracion.agi", "Configuracion", "Debug"))
    End Sub

    <Fact>
    Public Sub GZip_ComprimeYRestauraElArchivo()
        Dim Ruta As String = CarpetaNueva()
        Directory.CreateDirectory(Ruta)
        Dim Original As String = Path.Combine(Ruta, "base.mdb")
        ' An upper bound of 200000 gives 200001 bytes. Only every third byte is random, from a
        ' fixed seed; the rest stay zero.
        Dim Datos(200000) As Byte
        Dim Azar As New Random(7)
        For i As Integer = 0 To Datos.Length - 1 Step 3
            Datos(i) = CByte(Azar.Next(256))
        Next
        File.WriteAllBytes(Original, Datos)

        Dim Comprimido As String = GZip.ComprimeArchivo(Original, True)
        Assert.True(File.Exists(Comprimido))
        ' After the first call with True, a call with False returns String.Empty.
        Assert.Equal(String.Empty, GZip.ComprimeArchivo(Original, False))

        Dim Restaurado As String = GZip.DescomprimeArchivo(Comprimido, True)
        ' Compares the restored file with the original byte for byte.
        Assert.Equal(Datos, File.ReadAllBytes(Restaurado))
    End Sub
End Class
