' The FTP jobs of BRANOTRA (fListadoFTP, fSeleccion, FTPclient) against the vsftpd that .ci/ftp-server.sh starts on
' loopback: a folder with Tarifas20250101.xml (1536 bytes), Tarifas20250301.xml (2048), leeme.txt (100) and
' Central/Tarifas20250401.xml (512); and the Intranet folder that start.sh adds for the tariff update, left out here.
Imports System.Reflection
Imports BRANOTRA

Namespace BRANOTRATests

    ''' <summary>
    ''' Shares the WinForms collection, so the message-box timer never sees dialogs opened by other
    ''' tests.
    ''' </summary>
    <Collection("WinForms")>
    Public Class FTPTests

        ''' <summary>
        ''' An unset or empty environment variable falls back to the default.
        ''' </summary>
        Private Shared Function Variable(Nombre As String, PorDefecto As String) As String
            Dim Valor As String = Environment.GetEnvironmentVariable(Nombre)
            Return If(String.IsNullOrEmpty(Valor), PorDefecto, Valor)
        End Function

        Friend Shared ReadOnly Servidor As String = Variable("ELVAZA_FTP_HOST", "127.0.0.1") & ":" & Variable("ELVAZA_FTP_PORT", "2121")
        Friend Shared ReadOnly Usuario As String = Variable("ELVAZA_FTP_USER", "elvaza")
        Friend Shared ReadOnly Clave As String = Variable("ELVAZA_FTP_PASSWORD", "elvaza")

        ''' <summary>
        ''' Runs Accion while a timer closes every message box it opens, and returns the texts of those
        ''' message boxes (title and message).
        ''' </summary>
        Private Shared Function Mensajes(Accion As Action) As List(Of String)
            Dim Textos As New List(Of String)
            ' Ticks are handled on the UI thread while a modal message box runs its own loop. Each
            ' box is found by its form type name, MessageBoxForm, and its text is read from the
            ' nonpublic field msgbox_text. If that field is absent, the null-conditional yields
            ' Nothing and only the title followed by ": " is recorded.
            Using Reloj As New Timer With {.Interval = 100}
                AddHandler Reloj.Tick, Sub()
                                           ' ToList copies OpenForms first, because Close removes
                                           ' forms from it during the loop.
                                           For Each Ventana As Form In Application.OpenForms.Cast(Of Form).ToList()
                                               If Ventana.GetType().Name = "MessageBoxForm" Then
                                                   Dim Texto As FieldInfo = Ventana.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                   Textos.Add(Ventana.Text & ": " & CStr(Texto?.GetValue(Ventana)))
                                                   Ventana.Close()
                                               End If
                                           Next
                                       End Sub
                Reloj.Start()
                Accion()
                ' Handles messages still queued when Accion returns, such as a pending tick,
                ' before the timer is disposed.
                Application.DoEvents()
            End Using
            Return Textos
        End Function

        Private Shared Function Control(Of T As Control)(Formulario As Form, Nombre As String) As T
            ' Searches nested containers too. Index 0 throws IndexOutOfRangeException when no
            ' control has that name.
            Return CType(Formulario.Controls.Find(Nombre, True)(0), T)
        End Function

        <Fact>
        Public Sub fListadoFTP_ListaLaCarpeta_YDevuelveElArchivoElegido()
            Using f As New fListadoFTP("Tarifas", Servidor, Usuario, Clave, "/")
                Assert.Empty(Mensajes(Sub() f.Show()))
                Dim Rejilla As DataGridView = Control(Of DataGridView)(f, "dgFicheros")
                ' Rows are keyed by the name in their first cell, and each key maps to the DataRow
                ' behind that row. Duplicate names would make ToDictionary throw.
                Dim Filas As Dictionary(Of String, DataRow) = Rejilla.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) CStr(r.Cells(0).Value), Function(r) CType(r.DataBoundItem, DataRowView).Row)

                ' Intranet is dropped because the server may add it. Ordinal order puts the
                ' uppercase names before "leeme.txt".
                Assert.Equal({"Central", "Tarifas20250101.xml", "Tarifas20250301.xml", "leeme.txt"}, Filas.Keys.Where(Function(k) k <> "Intranet").OrderBy(Function(k) k, StringComparer.Ordinal))
                Dim Tarifa As DataRow = Filas("Tarifas20250101.xml")
                Assert.Equal("xml", Tarifa("Extension"))
                Assert.Equal("Archivo", Tarifa("FileType"))
                ' 1536 bytes / 1024 = 1.5. This is formatted with the current culture's "N"
                ' pattern, so the expected text follows the machine's separators.
                Assert.Equal(1.5D.ToString("N") & " KB", Tarifa("Size"))
                Assert.Equal("Tarifas20250101", Tarifa("NameOnly"))
                ' FullName is the listed folder "/" joined with the file name.
                Assert.Equal("/Tarifas20250101.xml", Tarifa("FullName"))
                Assert.Equal("rw-r--r--", Tarifa("Permission"))
                ' Only the year is compared, so the check does not depend on the exact time the
                ' server reports.
                Assert.Equal(Now.Year, CDate(Tarifa("FileDateTime")).Year)
                Assert.Equal("Directorio", Filas("Central")("FileType"))

                Dim Fila As DataGridViewRow = Rejilla.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "leeme.txt")
                ' Setting CurrentCell picks the row that Aceptar reads.
                Rejilla.CurrentCell = Fila.Cells(0)
                Assert.Empty(Mensajes(Sub() Control(Of Button)(f, "btnAceptar").PerformClick()))

                Assert.Equal("leeme.txt", f.Seleccionado)
                Assert.Equal(DialogResult.OK, f.DialogResult)
            End Using
        End Sub

        <Fact>
        Public Sub fListadoFTP_AceptarSinFilaElegida_PideElegirUnArchivo()
            Using f As New fListadoFTP("Tarifas", Servidor, Usuario, Clave, "/")
                f.Show()
                Dim Rejilla As DataGridView = Control(Of DataGridView)(f, "dgFicheros")
                ' With no selected row, Aceptar shows a message instead of closing, and
                ' Seleccionado stays Nothing.
                Rejilla.ClearSelection()

                Dim Textos As List(Of String) = Mensajes(Sub() Control(Of Button)(f, "btnAceptar").PerformClick())

                Assert.Equal({"Tarifas: Es necesario selecionar un archivo."}, Textos)
                Assert.Null(f.Seleccionado)
                Assert.True(f.Visible)
            End Using
        End Sub

        <Fact>
        Public Sub fListadoFTP_ConClaveErronea_MuestraElError_YAbreVacio()
            ' The extra "x" makes the login fail. 530 is the FTP reply code for a refused login,
            ' and the form still opens with an empty grid.
            Using f As New fListadoFTP("Tarifas", Servidor, Usuario, Clave & "x", "/")
                Dim Textos As List(Of String) = Mensajes(Sub() f.Show())

                Assert.Single(Textos)
                Assert.StartsWith("Tarifas: ", Textos(0))
                Assert.Contains("530", Textos(0))
                Assert.True(f.Visible)
                Assert.Equal(0, Control(Of DataGridView)(f, "dgFicheros").Rows.Count)
            End Using
        End Sub

        <Fact>
        Public Sub fSeleccion_ListaLosNombres_YDevuelveElElegido()
            Using f As New fSeleccion("Ficheros", Servidor, Usuario, Clave, "/")
                Assert.Empty(Mensajes(Sub() f.Show()))
                Dim Lista As ListBox = Control(Of ListBox)(f, "lbSeleccion")

                Assert.Equal({"Central", "Tarifas20250101.xml", "Tarifas20250301.xml", "leeme.txt"}, Lista.Items.Cast(Of String).Where(Function(k) k <> "Intranet").OrderBy(Function(k) k, StringComparer.Ordinal))
                ' Selecting by value works because the list items are plain strings.
                Lista.SelectedItem = "Tarifas20250301.xml"
                Control(Of Button)(f, "btnAceptar").PerformClick()

                Assert.Equal(DialogResult.OK, f.DialogResult)
                Assert.Equal("Tarifas20250301.xml", f.Seleccionado)
            End Using
        End Sub

        <Fact>
        Public Sub Download_DesdeLaCarpetaDeTrabajo_DejaElFicheroEnDisco()
            ' The Guid in "N" format gives each run its own temporary file name.
            Dim Local As String = Path.Combine(Path.GetTempPath(), "elvaza-" & Guid.NewGuid().ToString("N") & ".xml")
            Dim Cliente As New FTPclient(Servidor, Usuario, Clave)
            ' Setting the working folder lets ListDirectoryDetail("") list /Central.
            Cliente.CurrentDirectory = "/Central"
            Dim Carpeta As FTPdirectory = Cliente.ListDirectoryDetail("")
            Assert.Equal("Tarifas20250401", Carpeta.Single().NameOnly)
            ' Writing old content first shows that Download with True overwrites the file rather
            ' than failing.
            File.WriteAllText(Local, "anterior")

            Assert.True(Cliente.Download(Carpeta.Single().Filename, Local, True))

            Assert.Equal(New String("d"c, 512), File.ReadAllText(Local))
            ' With False as the third argument, downloading onto an existing file throws
            ' IOException.
            Assert.Throws(Of IOException)(Function() Cliente.Download(Carpeta.Single().Filename, Local, False))
            File.Delete(Local)
        End Sub

        <Fact>
        Public Sub ListadoWindows_SeInterpretaComoElUnix()
            ' This listing is in Windows style: <DIR> marks a folder and the number is the size.
            ' The 12-hour time 11:40PM must become hour 23.
            Dim Carpeta As New FTPdirectory("03-01-25  09:15AM       <DIR>          Central" & vbCrLf &
                                            "03-01-25  11:40PM                 2048 Tarifas20250301.xml" & vbCrLf, "/Intranet")

            Assert.Equal(2, Carpeta.Count)
            Assert.Equal(FTPfileInfo.DirectoryEntryTypes.Directory, Carpeta.Item(0).FileType)
            Assert.Equal(FTPfileInfo.DirectoryEntryTypes.File, Carpeta.Item(1).FileType)
            Assert.Equal(2048L, Carpeta.Item(1).Size)
            Assert.Equal(New Date(2025, 3, 1, 23, 40, 0), Carpeta.Item(1).FileDateTime)
            ' FullName joins the folder given to the constructor with the file name.
            Assert.Equal("/Intranet/Tarifas20250301.xml", Carpeta.Item(1).FullName)
        End Sub
    End Class

End Namespace
