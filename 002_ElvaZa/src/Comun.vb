Imports BRANOTRA
Imports EnlaceDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Comun

#Region " *********************************** CONSTANTES ****************************************************"

    Public Const ArchivoConfiguracion As String = "Configuracion.agi"
    Public Const NodoRaizConfiguracion As String = "Configuracion"

    ' Rutas
    Private Const DirectorioInstalacion As String = "ElvaZa\" ' Directorio principal de instalacion de la aplicacion
    ''' <summary>
    ''' Every folder constant ends in a backslash because paths are built by plain concatenation
    ''' onto DameRutaInstalacion, which also ends in one.
    ''' </summary>
    Private Const DirectorioInformes As String = "Informes Personalizados\" ' Ruta dentro del Directorio de instalacion para los informes personalizados
    Private Const DirectorioCopiaSeguridad As String = "Copias Seguridad ElvaZa\"
    Private Const DirectorioExportacionContaPlus As String = "Exportacion ContaPlus\"
    Private Const DirectorioExportacionMaestros As String = "Exportacion Maestros\"
    Private Const DirectorioRemesas As String = "Remesas\"
    Private Const DirectorioLogs As String = "Logs\"
    Private Const DirectorioTMP As String = "tmp\"
    Private Const DirectorioDatos As String = "Datos\"

    Private Const ArchivoBackup As String = "BackupElvaZa"
    Private Const ExportacionAsientos As String = "ExportacionAsientos"
    Private Const ExportacionSubCuentas As String = "ExportacionSubCuentas"
    Private Const TemporalExportacion As String = "tmpExportacion.pdf"
    Private Const LogoInformes As String = "LogoInformes.jpg"
    Private Const ArchivoAyuda As String = "Elvaza.pdf"
    ' Rutas

    ' Constante para el usuario Administrador
    Public Const UsuarioAdmin As String = "admin"
    ' Constante para el usuario Administrador

    Public Shared CadenaConexionDemo As String = "Data Source=.\SQLExpress;AttachDbFilename=|MyDocuments|\" & DirectorioInstalacion & DirectorioDatos & "ElvaZa.mdf;Integrated Security=True;Connect Timeout=30;User Instance=True"
    Private Shared _Debug As Boolean = False
    Private Shared _Apariencia As String = ""
    Private Shared _MostrarInicio As Boolean = False
    Private Shared _VersionApp As String = ""
    Private Shared _FTP As String
    Private Shared _UsuarioFTP As String
    Private Shared _PasswordFTP As String
    Private Shared _ServidorWeb As String
    Private Shared _Autentificacion As AutentificacionMode
    Private Shared _CentroIntranet As String
    Private Shared _UsuarioIntranet As String
    Private Shared _PasswordIntranet As String
    Private Shared _Demo As Boolean

    Private Shared _CadenaConexionContabilidad As String
    ''' <summary>
    ''' Forms mark data-entry controls by setting Tag to exactly this string.
    ''' ActivarDesactivarControles compares against it.
    ''' </summary>
    Public Const TagControlEntradaDatos As String = "EntradaDatos"

    Private Shared _MatricialAV As Boolean
    Private Shared _MatricialFV As Boolean
    Private Shared _ImpMatricial As String


    ' Estas propiedades a nivel de aplicación las carga el evento Load de FPrincipal, al entrar en el programa, y tienen 
    ' valor durante toda la sesión del usuario

#End Region

#Region "**********************************PROPIEDADES PRIVADAS****************************************"


#End Region

#Region "**********************************PROPIEDADES PUBLICAS****************************************"

#End Region

#Region "************************************METODOS DE USO GENERAL*******************************************"

    ' Devuelve el color de fondo de un almacen modificado
    Public Shared Function BrushAlmacenModificado() As Brush

        Try

            ' The Brush and Color variants of each state must stay the same colour: modified is
            ' green, added is blue, deleted is coral.
            Return Brushes.LightGreen

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un almacen modificado

    ' Devuelve el color de fondo de un almacen añadido
    Public Shared Function BrushAlmacenAñadido() As Brush

        Try

            Return Brushes.LightBlue

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un almacen añadido

    ' Devuelve el color de fondo de un almacen eliminado
    Public Shared Function BrushAlmacenEliminado() As Brush

        Try

            Return Brushes.LightCoral

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un almacen eliminado

    ' Devuelve el color de fondo de un almacen modificado
    Public Shared Function ColorAlmacenModificado() As Color

        Try

            Return Color.LightGreen

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un almacen modificado

    ' Devuelve el color de fondo de un almacen añadido
    Public Shared Function ColorAlmacenAñadido() As Color

        Try

            Return Color.LightBlue

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un almacen añadido

    ' Devuelve el color de fondo de un almacen eliminado
    Public Shared Function ColorAlmacenEliminado() As Color

        Try

            Return Color.LightCoral

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un almacen eliminado

    ' Devuelve el color de fondo de un proveedor Pendiente
    Public Shared Function BrushPendiente() As Brush

        Try

            ' A pending supplier shares the blue of an added warehouse, so the two states look
            ' alike on screen.
            Return Brushes.LightBlue

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un proveedor Pendiente

    Public Shared Function BrushAlerta() As Brush

        Try

            ' Alert and out-of-stock share the coral used for a deleted warehouse.
            Return Brushes.LightCoral

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function BrushSinStock() As Brush

        Try

            Return Brushes.LightCoral

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ' Devuelve el color de fondo de un proveedor Pendiente
    Public Shared Function ColorPendiente() As Color

        Try

            Return Color.LightBlue

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el color de fondo de un proveedor Pendiente

    Public Shared Function ColorSinStock() As Color

        Try

            Return Color.LightCoral

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#Region " Parámetros páginas " ' Devuelve el número de pixels para un alto o ancho en centímetros

    Public Shared Function DamePixels(ByVal Centimetros As Decimal) As Integer

        Try

            ' Centimetres are scaled by 1000 and divided by 1.75, and CInt rounds half to even.
            ' For 2 cm, 2000 / 1.75 = 1142.857, which gives 1143 pixels.
            Return CInt(Convert.ToDouble(Centimetros * 1000) / 1.75)

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Devuelve el número de pixels para un alto o ancho en centímetros

    Public Shared Sub ReiniciarAplicacion()

        Try

            ' Application.Restart closes the running instance and starts a new one with the same
            ' command line.
            Application.Restart()

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region

    Public Shared Function BitmapToArrayBytes(ByVal RutaImagen As String) As Byte()

        Try

            ' A missing file returns Nothing instead of throwing, so callers must check for it.
            If System.IO.File.Exists(RutaImagen) Then
                Using Stream As New IO.FileStream(RutaImagen, IO.FileMode.Open, IO.FileAccess.Read)
                    Using Reader As New IO.BinaryReader(Stream)
                        ' The whole file is read in one call. A length beyond Integer.MaxValue makes CInt
                        ' throw an OverflowException.
                        Return Reader.ReadBytes(CInt(Reader.BaseStream.Length))
                    End Using
                End Using
            Else
                Return Nothing
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Sub ArrancarMSDTC()

        Try

            ' The call waits for "net start" to finish and keeps its console window hidden. The
            ' command's result is not read, so a service that is already running raises nothing
            ' here.
            Shell("net start msdtc", AppWinStyle.Hide, True)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Shared Sub ActivarDesactivarControles(ByRef miForm As Form, ByVal Activar As Boolean)

        Dim Control As Control

        Try

            For Each Control In miForm.Controls

                ActivarDesactivarControl(Control, Activar)

            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Shared Sub ActivarDesactivarControl(ByRef ControlActual As Control, ByVal Activar As Boolean)

        Dim Control As Control
        Dim i As Integer

        Try

            ' A control tagged for data entry is switched as a whole and its children are not
            ' visited. Untagged containers are searched recursively, so tagged controls may sit at
            ' any depth inside panels or tabs.
            If ControlActual.Tag = TagControlEntradaDatos Then

                ' For a grid, the control stays enabled and only editing is switched, view by
                ' view. Every view of a tagged grid must be a GridView, or the cast fails.
                If TypeOf ControlActual Is DevExpress.XtraGrid.GridControl Then
                    For i = 0 To CType(ControlActual, DevExpress.XtraGrid.GridControl).Views.Count - 1
                        CType(CType(ControlActual, DevExpress.XtraGrid.GridControl).Views(i), GridView).OptionsBehavior.Editable = Activar
                    Next
                Else
                    ControlActual.Enabled = Activar
                End If

            ElseIf Not IsNothing(ControlActual.Controls) Then

                For Each Control In ControlActual.Controls
                    ActivarDesactivarControl(Control, Activar)
                Next

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ' Devuelve el Mes en formato texto según su número
    Public Shared Function DameMesTexto(ByVal NumMes As Integer) As String

        Try

            ' Any value outside 1 to 12, including 0, gives an empty string and not an exception.
            Select Case NumMes
                Case 1
                    Return "Enero"
                Case 2
                    Return "Febrero"
                Case 3
                    Return "Marzo"
                Case 4
                    Return "Abril"
                Case 5
                    Return "Mayo"
                Case 6
                    Return "Junio"
                Case 7
                    Return "Julio"
                Case 8
                    Return "Agosto"
                Case 9
                    Return "Septiembre"
                Case 10
                    Return "Octubre"
                Case 11
                    Return "Noviembre"
                Case 12
                    Return "Diciembre"
                Case Else
                    Return String.Empty
            End Select

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameRutaInstalacion() As String

        Try

            ' Se comprueba si el directorio Mis Documentos tiene un directorio con el nombre de la aplicación
            ' Si no existe lo crea
            If Not System.IO.Directory.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & DirectorioInstalacion) Then

                ' The root folder under My Documents is checked and created on every call. The
                ' returned path always ends with the backslash from DirectorioInstalacion.
                System.IO.Directory.CreateDirectory(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & DirectorioInstalacion)

            End If
            ' Si no existe lo crea

            ' Devuelve el nombre de la carpeta de instalación
            Return System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & DirectorioInstalacion
            ' Devuelve el nombre de la carpeta de instalación

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ' Directorio para los informes personalizados
    Public Shared Function DameRutaInformesPersonalizados() As String

        Try

            ' Si el directorio no existe, se crea
            If Not System.IO.Directory.Exists(DameRutaInstalacion() & DirectorioInformes) Then

                ' CreateDirectory also builds any missing parent folders. DameRutaInstalacion has
                ' already ensured the root exists anyway.
                System.IO.Directory.CreateDirectory(DameRutaInstalacion() & DirectorioInformes)

            End If

            Return DameRutaInstalacion() & DirectorioInformes
            ' Si el directorio no existe, se crea

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ' Directorio para los informes personalizados

    ' Nombre del archivo donde guardaremos las copias de seguridad
    Public Shared Function DameRutaCopiaSeguridad() As String

        Try

            ' Si el directorio no existe lo crea
            If Not System.IO.Directory.Exists(DameRutaInstalacion() & DirectorioCopiaSeguridad) Then

                System.IO.Directory.CreateDirectory(DameRutaInstalacion() & DirectorioCopiaSeguridad)

            End If
            ' Si el directorio no existe lo crea

            Return DameRutaInstalacion() & DirectorioCopiaSeguridad

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameNombreArchivoBackup() As String

        Try

            ' The backup name carries the current date and time, formatted by
            ' EnlaceDatos.Comun.FechaToString. If that name is already taken, "(n)" is appended
            ' before ".bak".
            Return RenombraArchivoExistente(DameRutaCopiaSeguridad() & ArchivoBackup & EnlaceDatos.Comun.FechaToString(Date.Now, True) & ".bak")


        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Nombre del archivo donde guardaremos las copias de seguridad

    Public Shared Function DameRutaLogoInformes() As String
        Try

            Return DameRutaInstalacion() & LogoInformes

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Fichero de ayuda de la aplicación
    Public Shared Function DameRutaArchivoAyuda() As String

        Try

            Return DameRutaInstalacion() & ArchivoAyuda

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Fichero de ayuda de la aplicación

    ' Directorio para los ficheros de remesas Bancarias
    Private Shared Function DameRutaRemesas(ByVal Norma As EnlaceDatos.RemesasDS.Norma)

        Dim Directorio As String

        Try

            ' Directorio base
            Select Case Norma
                ' Both Norma 34 variants (transfer order and cheque) share the same "34" folder, so their files are
                ' numbered together by RenombraArchivoExistente.
                Case EnlaceDatos.RemesasDS.Norma.Norma19
                    Directorio = DameRutaInstalacion() & DirectorioRemesas & "19\"
                Case EnlaceDatos.RemesasDS.Norma.Norma34PorOrdenTransferencia, EnlaceDatos.RemesasDS.Norma.Norma34PorCheque
                    Directorio = DameRutaInstalacion() & DirectorioRemesas & "34\"
                Case EnlaceDatos.RemesasDS.Norma.Norma58
                    Directorio = DameRutaInstalacion() & DirectorioRemesas & "58\"
            End Select
            ' Directorio base

            ' Si no existe el directorio lo crea
            If Not System.IO.Directory.Exists(Directorio) Then
                System.IO.Directory.CreateDirectory(Directorio)
            End If
            ' Si no existe el directorio lo crea

            Return Directorio

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameNombreRemesa(ByVal IDRemesa As Integer, ByVal Norma As EnlaceDatos.RemesasDS.Norma) As String

        Try

            ' Remittance 12 under Norma 19 becomes ...\Remesas\19\R12.txt, or R12(1).txt when that
            ' file already exists.
            Return RenombraArchivoExistente(DameRutaRemesas(Norma) & "R" & IDRemesa & ".txt")

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ' Directorio para el fichero de exportación de la contabilidad para Contaplus
    Private Shared Function DameRutaExportacionContaPlus()

        Try

            ' Si el directorio no existe, se crea
            If Not System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & DirectorioExportacionContaPlus) Then

                System.IO.Directory.CreateDirectory(DameRutaInstalacion() & DirectorioExportacionContaPlus)

            End If

            Return DameRutaInstalacion() & DirectorioExportacionContaPlus
            ' Si el directorio no existe, se crea   

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ' Directorio para el fichero de exportación de la contabilidad para Contaplus

    ' Directorio para el fichero de exportación de los mantenimientos
    Private Shared Function DameRutaExportacionMaestros()

        Try

            ' Si el directorio no existe, se crea
            If Not System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & DirectorioExportacionMaestros) Then

                System.IO.Directory.CreateDirectory(DameRutaInstalacion() & DirectorioExportacionMaestros)

            End If

            Return DameRutaInstalacion() & DirectorioExportacionMaestros
            ' Si el directorio no existe, se crea   

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ' Directorio para el fichero de exportación de los mantenimientos

    Private Shared Function DameRutaExportacionLogs()

        Try

            ' Si el directorio no existe, se crea
            If Not System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & DirectorioLogs) Then

                System.IO.Directory.CreateDirectory(DameRutaInstalacion() & DirectorioLogs)

            End If

            Return DameRutaInstalacion() & DirectorioLogs
            ' Si el directorio no existe, se crea   

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFicheroExportacionMaestros(ByVal Tipo As String) As String

        Try

            ' Master-data and accounting exports are stamped with Date.Today, so repeated exports
            ' on one day get "(1)", "(2)" suffixes. Logs and backups use Date.Now instead.
            Return RenombraArchivoExistente(DameRutaExportacionMaestros() & Tipo & " " & EnlaceDatos.Comun.FechaToString(Date.Today, False) & ".xml")

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameFicheroExportacionLog(ByVal Tipo As String) As String

        Try

            Return RenombraArchivoExistente(DameRutaExportacionLogs() & Tipo & " " & EnlaceDatos.Comun.FechaToString(Date.Now, True) & ".txt")

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameFicheroExportacionAsientos() As String

        Try

            ' No space separates the prefix from the date here, unlike the master-data and log
            ' file names.
            Return RenombraArchivoExistente(DameRutaExportacionContaPlus() & ExportacionAsientos & EnlaceDatos.Comun.FechaToString(Date.Today, False) & ".txt")

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameFicheroExportacionSubCuentas() As String

        Try

            Return RenombraArchivoExistente(DameRutaExportacionContaPlus() & ExportacionSubCuentas & EnlaceDatos.Comun.FechaToString(Date.Today, False) & ".txt")

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ' Carpeta donde se guardan los archivos temporales
    Public Shared Function DameRutaDirectorioTemporal() As String

        Try

            ' Si el directorio no existe, se crea
            If Not System.IO.Directory.Exists(DameRutaInstalacion() & DirectorioTMP) Then
                System.IO.Directory.CreateDirectory(DameRutaInstalacion() & DirectorioTMP)
            End If
            ' Si el directorio no existe, se crea

            Return DameRutaInstalacion() & DirectorioTMP

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Carpeta donde se guardan los archivos temporales

    ' Carpeta donde se guardan los archivos de datos
    Public Shared Function DameRutaDirectorioDatos() As String

        Try

            ' Si el directorio no existe, se crea
            If Not System.IO.Directory.Exists(DameRutaInstalacion() & DirectorioDatos) Then
                System.IO.Directory.CreateDirectory(DameRutaInstalacion() & DirectorioDatos)
            End If
            ' Si el directorio no existe, se crea

            Return DameRutaInstalacion() & DirectorioDatos

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ' Carpeta donde se guardan los archivos de datos

    Private Shared Function RenombraArchivoExistente(ByVal Fichero As String) As String

        Dim Extension As String
        Dim Carpeta As String
        Dim Copia As Integer = 0
        Dim Nombre As String

        Try

            Carpeta = System.IO.Path.GetDirectoryName(Fichero)
            Nombre = System.IO.Path.GetFileNameWithoutExtension(Fichero)
            Extension = System.IO.Path.GetExtension(Fichero)

            ' Probes "Name.ext", then "Name(1).ext", "Name(2).ext" and so on until one is free.
            ' With R5.txt and R5(1).txt present, the result is R5(2).txt. Only a name is returned;
            ' nothing is created here.
            While System.IO.File.Exists(Carpeta & "\" & Nombre & IIf(Copia <> 0, "(" & Copia & ")", "") & Extension)
                Copia += 1
            End While

            Return Carpeta & "\" & Nombre & IIf(Copia <> 0, "(" & Copia & ")", "") & Extension

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#Region "***************************************COPIA SEGURIDAD RESTAURACION*******************************************"

    ' Creamos una copia de seguridad. Al hacerlo damos un nombre por defecto y le añadimos fecha y hora
    Public Shared Function CreaCopiaSeguridad() As String

        Try

            ' The data layer writes the backup to the unique path built by DameNombreArchivoBackup
            ' and returns its result unchanged.
            Return EnlaceDatos.Comun.CreaCopiaSeguridad(DameNombreArchivoBackup())

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Sub RestauraCopiaSeguridad(ByVal Fichero As String)

        Try

            ' Restauramos el Backup elegido en la BD, pero antes nos desconectamos de la misma
            BaseDatos.RestoreBD(EnlaceDatos.Comun.CadenaConexion, EnlaceDatos.Comun.DamePasswordSa(), Fichero)
            ' Restauramos el Backup elegido en la BD, pero antes nos desconectamos de la misma

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region

#Region "**************************OPEN FORM*********************************************"

    Public Shared Function OpenForm(ByRef Formulario As Form, ByRef fMDI As fPrincipal, Optional ByVal Incrustado As Boolean = True) As Boolean

        Try

            ' Si el usuario no tiene permisos para cargar el formulario
            If UsuarioTienePermiso(Formulario) Then

                ' Si el usuario tiene persmisos

                Formulario.Text = Formularios.Titulo(Formulario, Nothing)

                ' An embedded form opens as a maximised MDI child and this call returns at once.
                ' Otherwise it opens modally, centred, and this call returns only after it is
                ' closed.
                If Incrustado Then

                    ' MdiParent is set before Show, so the form opens inside the main window and
                    ' not as a separate top-level window.
                    Formulario.MdiParent = fMDI
                    Formulario.WindowState = FormWindowState.Maximized
                    Formulario.Show()

                Else

                    Formulario.StartPosition = FormStartPosition.CenterScreen
                    Formulario.ShowDialog()

                End If

                ' The declared type is Boolean, so 1 comes back as True and 0 as False.
                Return 1

            Else

                MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, fMDI.Text)
                Return 0

            End If
            ' Si el usuario no tiene permisos para cargar el formulario

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function OpenReport(ByVal Report As ReportDocument, ByRef Formulario As Form, ByRef fMDI As fPrincipal, ByVal Titulo As String) As Boolean

        Try

            ' Si el usuario no tiene permisos para cargar el formulario
            If UsuarioTienePermiso(Report) Then

                Formulario.Text = Titulo
                Formulario.MdiParent = fMDI
                Formulario.WindowState = FormWindowState.Maximized
                Formulario.Show()
                Return 1

            Else

                MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, fMDI.Text)
                Return 0
            End If
            ' Si el usuario no tiene permisos para cargar el formulario

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

    Public Shared Function AbrirMantenimiento(ByVal Entidad As IMantenimiento, ByVal Cabecera As String, ByVal Modificable As Boolean, ByVal Multiseleccion As Boolean) As ArrayList

        Try

            Dim Seleccionados As New ArrayList
            Dim fMantenimiento As fMantenimiento

            ' Permission is checked only when the picker allows edits. A read-only picker opens
            ' for any user.
            If Modificable Then
                If Not UsuarioTienePermiso(Entidad) Then

                    MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, Cabecera)
                    Return Seleccionados

                End If
            End If

            fMantenimiento = New fMantenimiento(Entidad, Cabecera, Modificable, Multiseleccion)

            ' Si el proceso se cancela, se devuelve una lista vacía
            If fMantenimiento.ShowDialog = Windows.Forms.DialogResult.Cancel Then

                ' Cancel, denied permission and an empty selection all give the caller an empty
                ' list, so a count of zero cannot tell them apart.
                Return New ArrayList

                ' Si el proceso lo acepta el usuario, se devuelven los elementos seleccionados
            Else

                Seleccionados = fMantenimiento.Seleccionados

            End If

            Return Seleccionados

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#Region " *************************** INFORMES ********************************* "

    Public Shared Function AbrirInformeListadoClientes(ByVal fMDI As fPrincipal)

        Try

            Dim Titulo As String = "Listado de Clientes"
            Dim ClientesDS As New ClientesDS
            Dim fPlantilla As fPlantillaInforme
            Dim Report As ReportDocument

            ' The report opens only when the customer list loads. The report file is looked up by
            ' name, and Nothing from DameInforme leads to an error message instead of an
            ' exception.
            If ClientesDS.CargarListado Then

                fPlantilla = New fPlantillaInforme()
                Report = Comun.DameInforme("crListadoClientes.rpt")

                If Not IsNothing(Report) Then

                    Report.SetDataSource(ClientesDS)
                    fPlantilla.CrystalReportViewer1.ReportSource = Report

                    Comun.OpenReport(Report, fPlantilla, fMDI, Titulo)

                Else

                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)

                End If

            Else

                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)

            End If

        Catch ex As Exception
            Throw ex
        End Try


    End Function

    ' ********* Informes para el módulo de Pedidos **************
    Public Shared Sub AbrirInformePresupuesto(ByVal IDPedido As Integer, ByVal fMDI As fPrincipal)

        Dim IDPedidos As ArrayList

        Try

            IDPedidos = New ArrayList
            IDPedidos.Add(IDPedido)

            AbrirInformePresupuesto(IDPedidos, fMDI)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Shared Sub AbrirInformePresupuesto(ByVal IDPedidos As ArrayList, ByVal fMDI As fPrincipal)

        Try
            Dim Titulo As String = "Listado de Presupuestos"
            Dim PedidosDS As New PedidosDS
            Dim fPlantilla As fPlantillaInforme
            Dim Report As ReportDocument

            ' Al presupuesto le añadimos un fichero con Nombre = Código de Pedido. Si es un envío masivo, no le añadimos ningun fichero
            If PedidosDS.CargarListado(IDPedidos) > 0 Then

                If IDPedidos.Count > 1 Then

                    fPlantilla = New fPlantillaInforme()

                Else

                    ' The single-order branch reads IDPedidos(0), so this relies on the list
                    ' holding exactly one ID here.
                    fPlantilla = New fPlantillaInforme(Trim(ClientesDS.DameEmail(PedidosDS.DameClienteID(IDPedidos(0)))), Trim(PedidosDS.DameCodigo(IDPedidos(0))) & ".pdf", PedidosDS.DameCodigo(IDPedidos(0)))

                End If

                Report = Comun.DameInforme("crPresupuestos.rpt")

                If Not IsNothing(Report) Then

                    ' Margins and logos are applied to the report before data and parameters are
                    ' bound.
                    Comun.ConfiguraMargenInforme(Report)
                    Comun.AñadeLogos(Report, False)

                    Report.SetDataSource(PedidosDS)

                    ' The company header fields come from EmpresaDS on each call, so changes to
                    ' company data appear on the next print.
                    Report.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    Report.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    Report.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    Report.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    Report.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    Report.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)

                    ' The report receives the number of decimals as a parameter, so amounts are
                    ' shown with the application's configured precision.
                    Report.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                    fPlantilla.CrystalReportViewer1.ReportSource = Report

                    Comun.OpenReport(Report, fPlantilla, fMDI, Titulo)

                Else

                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)

                End If

            Else

                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub


#End Region

#End Region

End Class
