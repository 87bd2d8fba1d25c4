#Region " Imports "
Imports EnlaceDatos.General
#End Region

Partial Public Class Comun

#Region " Declaraciones "
    'Constantes


#End Region

#Region " Procedimientos "
    ''' <summary>Carga la configurcion de acceso a los parametros generales
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub CargaConfiguracion()
        Dim ConfiguracionAplicacion As ArrayList
        Dim i As Integer
        Dim NodoActual As BRANOTRA.GestionXML.Nodo

        Try
            ' Nodes whose names match no case are ignored. If a name appears twice, the later
            ' value wins for text settings, while any "true" occurrence wins for the flags.
            ConfiguracionAplicacion = BRANOTRA.GestionXML.DameValores(DameRutaInstalacion, ArchivoConfiguracion, NodoRaizConfiguracion)


            For i = 0 To ConfiguracionAplicacion.Count - 1
                NodoActual = ConfiguracionAplicacion(i)
                Select Case NodoActual.Nombre
                    Case "CadenaConexion"
                        Dim ActualNodoTexto As BRANOTRA.GestionXML.Nodo
                        ActualNodoTexto = ConfiguracionAplicacion(i)
                        ' The value is stored in EnlaceDatos.Comun, which is where
                        ' DameCadenaConexion and the data layer read it.
                        EnlaceDatos.Comun.CadenaConexion = ActualNodoTexto.Valor
                        ' The "|MyDocuments|" token is replaced with the current user's Documents
                        ' folder, so one settings file can point to a per-user database location.
                        EnlaceDatos.Comun.CadenaConexion = EnlaceDatos.Comun.CadenaConexion.Replace("|MyDocuments|", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments))
                    Case "Debug"
                        ' Flags are only ever switched on here. A missing node, "0" or any other
                        ' text keeps the current value, so a second load after the file changes
                        ' from "1" to "0" still reports True.
                        If Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor) = "1" Or _
                                Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor).ToUpper = "TRUE" Then
                            _Debug = True
                        End If
                    Case "Apariencia"
                        _Apariencia = DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor
                    Case "MostrarInicio"
                        If Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor) = "1" Or _
                                Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor).ToUpper = "TRUE" Then
                            _MostrarInicio = True
                        End If
                    Case "Autentificacion"
                        Try
                            ' Only the exact decrypted text "Authentication_Mode_Local" selects
                            ' local mode. Any other value, or a value that fails to decrypt, falls
                            ' back to online.
                            Select Case Desencripta(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor)
                                Case "Authentication_Mode_Local"
                                    _Autentificacion = AutentificacionMode.Authentication_Mode_Local
                                Case Else
                                    _Autentificacion = AutentificacionMode.Authentication_Mode_OnLine
                            End Select

                        Catch ex As Exception
                            ' no tenia encriptacion
                            _Autentificacion = AutentificacionMode.Authentication_Mode_OnLine
                        End Try
                    Case "FTP"
                        Try
                            ' When decryption fails, the server is left empty rather than keeping
                            ' the raw value.
                            _FTP = Desencripta(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor)
                        Catch ex As Exception
                            _FTP = String.Empty
                        End Try
                    Case "UsuarioFTP"
                        Try
                            _UsuarioFTP = Desencripta(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor)
                        Catch ex As Exception
                            _UsuarioFTP = String.Empty
                        End Try
                    Case "PasswordFTP"
                        Try
                            _PasswordFTP = Desencripta(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor)
                        Catch ex As Exception
                            _PasswordFTP = String.Empty
                        End Try
                    Case "CentroIntranet"
                        ' The intranet center and user are read as plain text, matching the
                        ' unencrypted defaults.
                        _CentroIntranet = DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor
                    Case "UsuarioIntranet"
                        _UsuarioIntranet = DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor
                    Case "PasswordIntranet"
                        Try
                            With DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo)
                                ' An empty value skips decryption and leaves the current password
                                ' in place, which is Nothing on the first load.
                                If .Valor <> String.Empty Then
                                    _PasswordIntranet = Desencripta(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor)
                                End If
                            End With
                        Catch ex As Exception
                            _PasswordIntranet = String.Empty
                        End Try
                    Case "VersionAplicacion"
                        _VersionApp = DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor
                    Case "Demo"
                        Try
                            ' CType on a string accepts "True"/"False" or a number, so the
                            ' decrypted "1" from the defaults becomes True. If decryption or
                            ' conversion fails, demo mode is turned on rather than off.
                            _Demo = CType(Desencripta(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor), Boolean)
                        Catch ex As Exception
                            _Demo = True
                        End Try
                    Case "CadenaConexionContabilidad"
                        ' The accounting connection string is stored as plain text and does not
                        ' get the "|MyDocuments|" replacement.
                        EnlaceDatos.Comun.CadenaConexionContabilidad = DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor
                    Case "ServidorWeb"
                        ' Unlike the other encrypted settings, this decryption has no Try block,
                        ' so an exception here leaves CargaConfiguracion and the remaining nodes
                        ' in the list are not read.
                        _ServidorWeb = Desencripta(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor)
                    Case "MatricialAV"
                        If Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor) = "1" Or _
                                Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor).ToUpper = "TRUE" Then
                            _MatricialAV = True
                        End If
                    Case "MatricialFV"
                        If Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor) = "1" Or _
                                Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor).ToUpper = "TRUE" Then
                            _MatricialFV = True
                        End If
                    Case "ImpMatricial"
                        _ImpMatricial = DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor
                    Case "UtilizaTransacciones"
                        ' UtilizaTransacciones is the only flag that is assigned in both
                        ' directions, so every load sets it from the file value.
                        If Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor) = "1" Or _
                                Trim(DirectCast(ConfiguracionAplicacion(i), BRANOTRA.GestionXML.Nodo).Valor).ToUpper = "TRUE" Then
                            EnlaceDatos.Comun.UtilizaTransacciones = True
                        Else
                            EnlaceDatos.Comun.UtilizaTransacciones = False
                        End If
                End Select

            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Genera la configuracion por defecto del entorno de ejecucion
    ''' </summary>
    ''' <returns>Lista de nodos con la configuracion</returns>
    ''' <remarks></remarks>
    Public Shared Function DameConfiguracionDefecto() As ArrayList
        Dim Nodos(,) As String
        Dim Nodo As BRANOTRA.GestionXML.Nodo

        Try
            ' The upper bounds are inclusive, so this gives 19 rows of name and value. Adding a
            ' setting means raising 18 and adding the next index. The copy loop uses GetLength(0),
            ' so it follows automatically.
            ReDim Nodos(18, 1)
            Nodos(0, 0) = "CadenaConexion"
            ' CadenaConexionDemo must be assigned before this call, otherwise the default
            ' connection string is Nothing.
            Nodos(0, 1) = CadenaConexionDemo
            Nodos(1, 0) = "Debug"
            Nodos(1, 1) = "0"
            Nodos(2, 0) = "Apariencia"
            Nodos(2, 1) = "Black"
            Nodos(3, 0) = "MostrarInicio"
            Nodos(3, 1) = "1"
            ' A value is passed through Encripta here exactly when CargaConfiguracion runs
            ' Desencripta on the same node. Keep both sides matched, or the loader falls into its
            ' fallback values.
            Nodos(4, 0) = "FTP"
            Nodos(4, 1) = Encripta("ftp.ejemplo.example")
            Nodos(5, 0) = "UsuarioFTP"
            Nodos(5, 1) = Encripta("usuario@ejemplo.example")
            Nodos(6, 0) = "PasswordFTP"
            Nodos(6, 1) = Encripta("CONTRASENA_FTP")
            Nodos(7, 0) = "Autentificacion"
            Nodos(7, 1) = Encripta("Authentication_Mode_OnLine")
            Nodos(8, 0) = "CentroIntranet"
            ' These two values stay unencrypted because the loader reads them without Desencripta.
            Nodos(8, 1) = "Portal_Centro"
            Nodos(9, 0) = "UsuarioIntranet"
            Nodos(9, 1) = "usuario_intranet"
            Nodos(10, 0) = "PasswordIntranet"
            Nodos(10, 1) = Encripta("CONTRASENA_INTRANET")
            Nodos(11, 0) = "VersionAplicacion"
            Nodos(11, 1) = "0.0.0.0"
            Nodos(12, 0) = "CadenaConexionContabilidad"
            Nodos(12, 1) = ""
            Nodos(13, 0) = "Demo"
            Nodos(13, 1) = Encripta("1")
            Nodos(14, 0) = "ServidorWeb"
            Nodos(14, 1) = Encripta("http://servidor.example/")
            Nodos(15, 0) = "MatricialAV"
            Nodos(15, 1) = "0"
            Nodos(16, 0) = "MatricialFV"
            Nodos(16, 1) = "0"
            Nodos(17, 0) = "ImpMatricial"
            Nodos(17, 1) = ""
            Nodos(18, 0) = "UtilizaTransacciones"
            Nodos(18, 1) = "1"

            DameConfiguracionDefecto = New ArrayList()
            For i As Integer = 0 To Nodos.GetLength(0) - 1
                Nodo.Nombre = Nodos(i, 0)
                Nodo.Valor = Nodos(i, 1)
                DameConfiguracionDefecto.Add(Nodo)
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCadenaConexion() As String
        Try
            DameCadenaConexion = EnlaceDatos.Comun.CadenaConexion
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCadenaConexionContabilidad() As String
        Try
            DameCadenaConexionContabilidad = EnlaceDatos.Comun.CadenaConexionContabilidad
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Comprobamos si cuando se cargar la aplicación necesita o no configuracion 
    ''' </summary>
    ''' <returns>Si necesita configuracion devuelve True; En el caso contrario, False </returns>
    ''' <remarks></remarks>
    Public Shared Function NecesitaConfiguracionCadenaConexion(ByVal CadenaConexion As String) As Boolean
        Dim Conexion As System.Data.SqlClient.SqlConnection

        Try
            ' The result is True when the string is blank or when opening the connection throws.
            ' The open is only a probe, and the connection is closed again straight away.
            NecesitaConfiguracionCadenaConexion = False
            'si aun no se ha guardado la cadena de conexion o bien está bacia 
            If Trim(CadenaConexion) <> String.Empty Then
                'si existe, tratamos de abrir un conexion
                Try
                    ' The string is trimmed before it is used, just as it was for the emptiness
                    ' check.
                    Conexion = New System.Data.SqlClient.SqlConnection(Trim(CadenaConexion))
                    Conexion.Open()
                Catch ex As Exception
                    NecesitaConfiguracionCadenaConexion = True
                    ' The failure is logged and shown to the user before returning True, so
                    ' callers should not show the same error a second time.
                    Comun.MsgBox(ex)
                Finally
                    If Conexion IsNot Nothing AndAlso Conexion.State = ConnectionState.Open Then
                        Conexion.Close()
                    End If
                End Try
            Else
                NecesitaConfiguracionCadenaConexion = True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Realiza la creacion de la db sqlserver desde cero
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub CreacionBD()
        Dim fCreacion As fCreacionBD

        Try
            'no existe conexion SQL o no existe base de datos asociada, mostramos el tomador de cadenas
            If Comun.DameCadenaConexion = String.Empty Then
                fCreacion = New fCreacionBD
                fCreacion.ShowDialog()
                fCreacion.Dispose()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " Properties "

    ''' <summary>Obtiene un valor que indica si se está en modo Depuración
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property Debug() As Boolean
        Get
            Debug = _Debug
        End Get
    End Property

    ''' <summary>
    ''' Obtiene o establece el tema usado en la interfaz de usuario
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property Apariencia() As String
        Get
            Apariencia = _Apariencia
        End Get
        Set(ByVal Value As String)
            _Apariencia = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene un boolean que indica si se debe mostrar el formulario de bienvenido o no
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property MostrarInicio() As Boolean
        Get
            MostrarInicio = _MostrarInicio
        End Get
    End Property

    ''' <summary>
    ''' Obtiene la lista de Autorizaciones
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property Autentificacion() As AutentificacionMode
        Get
            Autentificacion = _Autentificacion
        End Get
    End Property

    ''' <summary>
    ''' Obtiene o establece el servidor de ficheros
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property FTP() As String
        Get
            Return _FTP
        End Get
        Set(ByVal Value As String)
            _FTP = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece el usuario en el servidor de ficheros
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property UsuarioFTP() As String
        Get
            Return _UsuarioFTP
        End Get
        Set(ByVal Value As String)
            _UsuarioFTP = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece la contraseña del usuario en el servidor de ficheros
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property PasswordFTP() As String
        Get
            Return _PasswordFTP
        End Get
        Set(ByVal Value As String)
            _PasswordFTP = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece el nombre del centro de Intranet
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property CentroIntranet() As String
        Get
            Return _CentroIntranet
        End Get
        Set(ByVal Value As String)
            _CentroIntranet = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o set el usuario en la intranet
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property UsuarioIntranet() As String
        Get
            Return _UsuarioIntranet
        End Get
        Set(ByVal Value As String)
            _UsuarioIntranet = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece la contraseña en la intranet
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property PasswordIntranet() As String
        Get
            Return _PasswordIntranet
        End Get
        Set(ByVal Value As String)
            _PasswordIntranet = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece la versión de la aplicación
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property VersionApp() As Version
        Get
            Return New System.Version(_VersionApp)
        End Get
        Set(ByVal Value As Version)
            _VersionApp = Value.ToString
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece si se ha ejecutado la aplicacion en modo demo
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property Demo() As Boolean
        Get
            Return _Demo
        End Get
        Set(ByVal Value As Boolean)
            _Demo = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece el servidor donde estan alojados los datos de ventas y servicio técnico
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property ServidorWeb() As String
        Get
            Return _ServidorWeb
        End Get
        Set(ByVal Value As String)
            _ServidorWeb = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece que tipo de impresion de albaranes de venta a utilizar
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property MatricialAV() As Boolean
        Get
            Return _MatricialAV
        End Get
        Set(ByVal Value As Boolean)
            _MatricialAV = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece que tipo de impresion de facturas de venta a utilizar
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property MatricialFV() As Boolean
        Get
            Return _MatricialFV
        End Get
        Set(ByVal Value As Boolean)
            _MatricialFV = Value
        End Set
    End Property

    ''' <summary>
    ''' Obtiene o establece la impresora matricial a utilizar
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property ImpMatricial() As String
        Get
            Return _ImpMatricial
        End Get
        Set(ByVal Value As String)
            _ImpMatricial = Value
        End Set
    End Property

#End Region

#Region " Funciones "
    ''' <summary>
    ''' Envoltorio que centraliza los mensajes a mostrar al usuario y de salvar en el log las excepciones que ocurran el la ejecucion
    ''' </summary>
    ''' <param name="Excepcion">Excepcion a mostrar y loguear</param>
    ''' <param name="Titulo">Titulo que aparecerá en la cabecera del mensaje</param>
    ''' <returns>Botón pulsado por el usuario</returns>
    ''' <remarks></remarks>
    Public Shared Function MsgBox(ByVal Excepcion As Exception, Optional ByVal Titulo As String = "") As MsgBoxResult
        Try
            ' The log entry is written before the message box. If either step throws, the
            ' exception is swallowed and the result stays at its default of 0, which matches no
            ' button.
            EnlaceDatos.Logger.InsertaLog(Excepcion)
            MsgBox = Microsoft.VisualBasic.MsgBox(Excepcion.Message, MsgBoxStyle.OkOnly, Titulo)
        Catch ex As Exception
            ' no hacemos nada
        End Try
    End Function

    ''' <summary>
    ''' Mensaje de texto al usuario, como el MsgBox de Visual Basic (que la importación de Comun oculta).
    ''' </summary>
    Public Shared Function MsgBox(ByVal Prompt As Object, Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal Title As Object = Nothing) As MsgBoxResult
        Return Microsoft.VisualBasic.MsgBox(Prompt, Buttons, Title)
    End Function

    ''' <summary>
    ''' Whether a document line has what its price or discount tooltip needs: the quantity, and the
    ''' value of the hovered column when that is the price or the discount.
    ''' </summary>
    Public Shared Function LineaCompletaParaToolTip(ByVal Fila As DataRow, ByVal Columna As DevExpress.XtraGrid.Columns.GridColumn) As Boolean
        Return Not IsDBNull(Fila("Cantidad")) AndAlso Not ((Columna.FieldName = "Precio" OrElse Columna.FieldName = "Dto") AndAlso IsDBNull(Fila(Columna.FieldName)))
    End Function

    ''' <summary>
    ''' Devuelve un tooltip detallado de como se ha calculado el precio de la tarifa
    ''' </summary>
    ''' <param name="InfoPrecio">Dataset con la informacion del calculo de precios</param>
    ''' <returns>tooltip</returns>
    ''' <remarks></remarks>
    Public Shared Function DameToolTipoPrecio(ByVal InfoPrecio As EnlaceDatos.TarifasDS.InfoPrecio, ByVal PrecioActual As Decimal) As DevExpress.Utils.SuperToolTip
        Dim ToolTip As DevExpress.Utils.SuperToolTip
        Dim TitulloTooltip As DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem
        Dim lineaToolTipSeparator As DevExpress.Utils.ToolTipSeparatorItem
        Dim TextoToolTip As System.Text.StringBuilder
        Dim Indice As Integer

        Try
            ToolTip = New DevExpress.Utils.SuperToolTip()

            TitulloTooltip = New DevExpress.Utils.ToolTipTitleItem()
            TitulloTooltip.Text = "Desglose del Precio"
            ToolTipItem1 = New DevExpress.Utils.ToolTipItem()
            lineaToolTipSeparator = New DevExpress.Utils.ToolTipSeparatorItem()
            ToolTipItem2 = New DevExpress.Utils.ToolTipItem()

            ' This is an exact Decimal comparison. 10.50 and 10.5 count as equal, but 10.49
            ' against a calculated 10.5 shows the "set by the user" text.
            If InfoPrecio.Precio <> PrecioActual Then 'Es porque se ha establecido un precio manualmente
                ToolTipItem1.Text = "Precio Establecido por el Usuario."
                ' Concatenating a Decimal uses the current culture, so a Spanish locale shows
                ' "Total: 12,5".
                ToolTipItem2.Text = "Total: " & PrecioActual
            Else
                TextoToolTip = New System.Text.StringBuilder

                ' With no price lines, the breakdown item is empty and only the total is shown.
                ' Each rule ends with a line break, including the last one.
                For Indice = 0 To InfoPrecio.LineasPrecio.Count - 1
                    TextoToolTip.AppendLine(DameLineaToolTipTarifa(InfoPrecio.LineasPrecio(Indice).Row))
                Next

                ToolTipItem1.Text = TextoToolTip.ToString
                ToolTipItem2.Text = "Total: " & InfoPrecio.Precio
            End If

            ToolTip.Items.Add(TitulloTooltip)
            ToolTip.Items.Add(ToolTipItem1)
            ToolTip.Items.Add(lineaToolTipSeparator)
            ToolTip.Items.Add(ToolTipItem2)

            DameToolTipoPrecio = ToolTip
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve un tooltip detallado de como se ha calculado el descuento de la tarifa
    ''' </summary>
    ''' <param name="InfoPrecio">Dataset con la informacion del calculo del precio</param>
    ''' <returns>Tooltip</returns>
    ''' <remarks></remarks>
    Public Shared Function DameToolTipDto(ByVal InfoPrecio As EnlaceDatos.TarifasDS.InfoPrecio, ByVal DtoActual As Decimal) As DevExpress.Utils.SuperToolTip
        Dim ToolTip As DevExpress.Utils.SuperToolTip
        Dim TitulloTooltip As DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem
        Dim lineaToolTipSeparator As DevExpress.Utils.ToolTipSeparatorItem
        Dim TextoToolTip As System.Text.StringBuilder
        Dim Indice As Integer

        Try
            ToolTip = New DevExpress.Utils.SuperToolTip()
            TitulloTooltip = New DevExpress.Utils.ToolTipTitleItem()
            TitulloTooltip.Text = "Desglose del Dto."
            ToolTipItem1 = New DevExpress.Utils.ToolTipItem()
            lineaToolTipSeparator = New DevExpress.Utils.ToolTipSeparatorItem()
            ToolTipItem2 = New DevExpress.Utils.ToolTipItem()


            ' This follows the same rule as the price tooltip: any difference from the calculated
            ' discount is shown as a manual value.
            If InfoPrecio.Dto <> DtoActual Then 'Es porque se ha establecido un dto manualmente
                ToolTipItem1.Text = "Dto. Establecido por el Usuario."
                ' Discounts are percentages, so the total carries a "%" suffix. The price tooltip
                ' has no suffix.
                ToolTipItem2.Text = "Total: " & DtoActual & "%"
            Else
                TextoToolTip = New System.Text.StringBuilder
                For Indice = 0 To InfoPrecio.LineasDto.Count - 1
                    TextoToolTip.AppendLine(DameLineaToolTipTarifa(InfoPrecio.LineasDto(Indice).Row))
                Next
                ToolTipItem1.Text = TextoToolTip.ToString
                ToolTipItem2.Text = "Total: " & InfoPrecio.Dto & "%"
            End If

            ToolTip.Items.Add(TitulloTooltip)
            ToolTip.Items.Add(ToolTipItem1)
            ToolTip.Items.Add(lineaToolTipSeparator)
            ToolTip.Items.Add(ToolTipItem2)

            DameToolTipDto = ToolTip
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Shared Function DameLineaToolTipTarifa(ByVal LineaActual As EnlaceDatos.TarifasDS.TarifasRow) As String
        Dim LineaToolTip As System.Text.StringBuilder

        Try
            LineaToolTip = New System.Text.StringBuilder
            With LineaActual
                ' Rejected rules are still listed, so the tooltip shows every rule that was
                ' considered and not only the one that applied.
                If .TempValida Then
                    LineaToolTip.Append("Aceptada: ")
                Else
                    LineaToolTip.Append("Rechazada: ")
                End If

                LineaToolTip.Append("Tarifa ")
                ' Only the first scope that is present is shown, in the order client, supplier,
                ' sector, sales zone. A row with none of them shows just "Tarifa ".
                If Not .IsClienteIDNull Then
                    LineaToolTip.Append("del Cliente " & Trim(.TempCliente) & " ")
                ElseIf Not .IsProveedorIDNull Then
                    LineaToolTip.Append("del Proveedor " & Trim(.TempProveedor) & " ")
                ElseIf Not .IsSectorIDNull Then
                    LineaToolTip.Append("del Sector " & Trim(.TempSector) & " ")
                ElseIf Not .IsZonaVentasIDNull Then
                    LineaToolTip.Append("de la Zona de Ventas " & Trim(.TempZonaVentas) & " ")
                End If

                ' Only one item level is shown, in the order family, subfamily, article.
                If Not .IsFamiliaIDNull Then
                    LineaToolTip.Append("para la Familia " & Trim(.TempFamilia) & " ")
                ElseIf Not .IsSubFamiliaIDNull Then
                    LineaToolTip.Append("para la Subfamilia " & Trim(.TempSubFamilia) & " ")
                ElseIf Not .IsArticuloIDNull Then
                    LineaToolTip.Append("para el Artículo " & Trim(.TempArticulo) & " ")
                End If


                ' Both dates give "(inicio - fin)". Only a start date gives "(inicio en
                ' adelante)". Only an end date gives "(hasta fin)". The dates use the current
                ' culture's short date format.
                If Not .IsFechaInicioNull() Or Not .IsFechaFinNull() Then
                    LineaToolTip.Append("Fechas (")

                    If Not .IsFechaInicioNull() Then
                        LineaToolTip.Append(.FechaInicio.ToShortDateString)
                    Else
                        LineaToolTip.Append("hasta ")
                    End If

                    If Not .IsFechaFinNull() Then
                        If Not .IsFechaInicioNull() Then LineaToolTip.Append(" - ")
                        LineaToolTip.Append(.FechaFin.ToShortDateString)
                    Else
                        LineaToolTip.Append(" en adelante")
                    End If

                    LineaToolTip.Append(")")
                End If

                ' A row with no discount is treated as a price rule. A row that has both values
                ' shows only the discount.
                If .IsDtoNull Then
                    LineaToolTip.Append(" Precio: " & .Precio)
                Else
                    LineaToolTip.Append(" Dto: " & .Dto & "%")
                End If
                ' Cumulative rules are marked so the reader knows this discount combines with
                ' others instead of replacing them.
                If .Acumulable Then LineaToolTip.Append(" Acumulativa")
                LineaToolTip.Append(".")
            End With
            DameLineaToolTipTarifa = LineaToolTip.ToString

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
