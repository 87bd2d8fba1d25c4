' Gets a user logged in before the main window opens. When Inicio is True, Load first prepares the
' environment: a default report logo, the configuration file and its version, culture, database
' creation, a valid connection string, schema setup and any pending data corrections flagged in
' the configuration. OK then runs ContinuaEjecucion, which in online mode checks the intranet
' credentials, saves changed values to Configuracion.agi and allows a grace period after the last
' good check, then looks up the local user and warehouse into EnlaceDatos.Comun. The form switches
' between a 250-pixel layout and a 364-pixel advanced layout that shows the intranet fields.
Imports System.Xml
Imports System.IO
Imports BRANOTRA
Imports BRANOTRA.GestionXML
Imports EnlaceDatos
Imports BRANOTRA.BaseDatos

Public Class fLogin

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ''' <summary>
    ''' When set to False before the form loads, Load skips AccionesInicio, and a successful login
    ''' only closes the form with DialogResult.OK instead of opening fPrincipal.
    ''' </summary>
    Private _Inicio As Boolean = True
    Public Property Inicio() As Boolean
        Get
            Return _Inicio
        End Get
        Set(ByVal Value As Boolean)
            _Inicio = Value
        End Set
    End Property

    ''' <summary>
    ''' ContinuaEjecucion rethrows its errors, so they end up here and the form stays open for
    ''' another attempt.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Try
            ContinuaEjecucion()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Works in two stages: the first decides blnContinuaEjecucion from the intranet check, and the
    ''' second validates the local user and password only when that flag is True.
    ''' </summary>
    Private Sub ContinuaEjecucion()
        Try

            Dim blnContinuaEjecucion As Boolean
            blnContinuaEjecucion = False
            Try
                If Comun.Autentificacion = Comun.AutentificacionMode.Authentication_Mode_OnLine Then
                    ' If any intranet field is blank after trimming, the flag stays False and the
                    ' click ends with no message at all.
                    If Trim(Me.txtIntranet.Text) <> String.Empty And _
                        Trim(Me.txtUsuarioIntranet.Text) <> String.Empty And _
                        Trim(Me.txtPasswordIntranet.Text) <> String.Empty Then

                        'Comprobamos si hay que grabar el nuevo Centro modificado.
                        If Trim(Comun.CentroIntranet) <> Trim(Me.txtIntranet.Text) Then
                            ' The centre is saved before the credentials are checked, so a changed
                            ' centre is kept even when the check then fails.
                            AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "CentroIntranet", Trim(Me.txtIntranet.Text))
                        End If

                        'Comprobamos si existe el usuario en la Intranet
                        If Comun.CompruebaUsuarioIntranet(Trim(Me.txtIntranet.Text), Trim(Me.txtUsuarioIntranet.Text), Trim(Me.txtPasswordIntranet.Text)) Then
                            'Comprobamos si hay que grabar el nuevo Usuario Intranet modificado.
                            If Trim(Comun.UsuarioIntranet) <> Trim(Me.txtUsuarioIntranet.Text) Then
                                ' The intranet user and password are saved only after the intranet
                                ' accepts them.
                                AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "UsuarioIntranet", Trim(Me.txtUsuarioIntranet.Text))
                            End If
                            'Comprobamos si hay que grabar el nuevo Password Intranet modificado.
                            If Trim(Comun.PasswordIntranet) <> Trim(Me.txtPasswordIntranet.Text) Then
                                ' Unlike the other settings, the password is written through
                                ' Comun.Encripta rather than as typed.
                                AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "PasswordIntranet", Comun.Encripta(Trim(Me.txtPasswordIntranet.Text)))
                            End If

                            ' Marks today as the last good validation, which starts the grace
                            ' period used in the Else branch below.
                            EnlaceDatos.Comun.ActualizaFechaUltimaValidacion(Date.Today)

                            blnContinuaEjecucion = True
                        Else
                            'No existe el usuario
                            Dim intTiempoLimte As Integer
                            ' Grace period example: with a limit of 7 days and a last validation
                            ' on day 1, Today must be earlier than day 8, so login goes on through
                            ' day 7 and from day 8 the error form is shown.
                            intTiempoLimte = EnlaceDatos.Comun.DameTiempoLimiteValidacionDias
                            If Date.Compare(CDate(Date.Today), EnlaceDatos.Comun.DameFechaUltimaValidacion.AddDays(intTiempoLimte)) < 0 Then
                                blnContinuaEjecucion = True
                            Else
                                ' The flag stays False; the advanced layout opens and focus goes
                                ' to the intranet user box so the credentials can be corrected.
                                Dim frm As New fErrorIntranet
                                frm.ShowDialog()
                                Call MuestraAvanzado()
                                txtUsuarioIntranet.Focus()
                            End If
                        End If
                    End If
                Else
                    ' Modes other than online skip the intranet entirely.
                    blnContinuaEjecucion = True
                End If
            Catch objException As System.Exception
                ' Every exception here leaves the flag False, and an exception thrown by the
                ' intranet check itself skips the grace-period test.
                MsgBox(objException.Message & vbCrLf & "No es posible conectar con la Intranet para comprobar el Usuario y el Password.", MsgBoxStyle.OkOnly, Me.Text)
            End Try

            If blnContinuaEjecucion Then
                Dim res As Integer
                ' A result of -1 is taken as no matching local user.
                res = UsuariosDS.DameIDUsuario(Trim(Me.txtUsuario.Text), Trim(Me.txtPassword.Text))
                If res <> -1 Then
                    EnlaceDatos.Comun.IDUsuario = res
                    ' The user and warehouse IDs are kept in the shared EnlaceDatos.Comun state
                    ' for the rest of the application.
                    EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(res)
                    ' DialogResult is set before Close so that a caller showing this form modally
                    ' gets OK; on the startup path fPrincipal is shown modeless before this form
                    ' closes.
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    If _Inicio Then
                        Dim frm As New fPrincipal
                        frm.Show()
                    End If

                    Me.Close()
                Else
                    MsgBox("Usuario o Password Incorrecto.", MsgBoxStyle.OkOnly, Me.Text)
                    Me.txtUsuario.Focus()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub fLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' 250 is the normal layout height; MuestraNormal uses the same value.
            Me.Height = 250

            ' On the startup path, Comun's intranet values below are read only after
            ' AccionesInicio has loaded the configuration. An exception from it skips the rest of
            ' Load.
            If _Inicio Then
                Call AccionesInicio()
            End If

            Me.txtIntranet.Text = Comun.CentroIntranet
            Me.txtUsuarioIntranet.Text = Comun.UsuarioIntranet
            Me.txtPasswordIntranet.Text = Comun.PasswordIntranet

            If Comun.Autentificacion = Comun.AutentificacionMode.Authentication_Mode_OnLine Then
                Me.btnAvanzado.Visible = True
            End If
            ' Any missing intranet setting opens the advanced layout, whatever the authentication
            ' mode.
            If Trim(Comun.CentroIntranet) = String.Empty Or _
                Trim(Comun.UsuarioIntranet) = String.Empty Or _
                Trim(Comun.PasswordIntranet) = String.Empty Then
                Call MuestraAvanzado()
            End If

            ' The local credentials are pre-filled only in demo mode and only when
            ' UsuariosDS.RellenarContraseñaAuto is True.
            If Comun.Demo Then
                If EnlaceDatos.UsuariosDS.RellenarContraseñaAuto Then
                    Me.txtUsuario.Text = "admin"
                    Me.txtPassword.Text = "admin"
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    Private Sub txtUsuario_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUsuario.GotFocus
        Try
            ' Selecting the whole text on focus lets the user type over the previous value; the
            ' three handlers below do the same.
            Me.txtUsuario.SelectAll()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtPassword_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.GotFocus
        Try
            Me.txtPassword.SelectAll()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtUsuarioIntranet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUsuarioIntranet.GotFocus
        Try
            Me.txtUsuarioIntranet.SelectAll()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtPasswordIntranet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPasswordIntranet.GotFocus
        Try
            Me.txtPasswordIntranet.SelectAll()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region " Acciones Inicio "

    ''' <summary>
    ''' The order matters: the configuration file is created and loaded before its values are used,
    ''' and a valid connection string must exist before the schema setup and every database read
    ''' that follows.
    ''' </summary>
    Private Sub AccionesInicio()
        Try
            Dim blnContinuaEjecucion As Boolean
            blnContinuaEjecucion = True

            'Logo para los listados
            If Not File.Exists(Comun.DameRutaLogoInformes) Then
                ' The default logo is written to disk so that the first company can take it from
                ' this file further down.
                ' Written through a FileStream, so the path goes through System.IO like every other file.
                Using fs As New FileStream(Comun.DameRutaLogoInformes, FileMode.Create)
                    My.Resources.Resources.logo_informe.Save(fs, Imaging.ImageFormat.Jpeg)
                End Using
            End If

            'Copiamos el fichero de configuración por defecto, si no existe. Debido a que crear un documento 
            ' XML con Agidoc es muy fácil basta con crear uno con todos los valores.
            GestionXML.Creacion(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", Comun.DameConfiguracionDefecto)

            'Cargamos el fichero de configuración.
            Comun.CargaConfiguracion()

            'Actualiza la versión si tiene una diferente a la de la aplicación.
            If Comun.VersionApp.CompareTo(New Version(Application.ProductVersion)) <> 0 Then
                ' The stored version is replaced whenever it differs from the running one, whether
                ' it is older or newer.
                GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", _
                    "VersionAplicacion", Application.ProductVersion.ToString)
            End If

            'Cambiamos la cultura de la aplicación.
            Comun.CambiaCultura()

            Try
                ' A failure here is shown, but startup goes on.
                Comun.ArrancarMSDTC()
            Catch ex As Exception
                Comun.MsgBox(ex, Me.Text)
            End Try

            'Creamos la base de datos en el servidor si no existe el mismo, a partir de la cadena 
            ' de conexión por defecto. 
            Comun.CreacionBD()

            'Comprobamos si la cadena de conexión del Config.agi es correcta. Si no lo es continuamos preguntando.
            While Comun.NecesitaConfiguracionCadenaConexion(Comun.DameCadenaConexion)
                ' Repeats until the connection string passes the check; each pass opens
                ' OpenBDDialog with a local SQL Express default.
                MsgBox("La cadena de conexión es incorrecta. Se procederá a configurarla de nuevo.", MsgBoxStyle.OkOnly, Me.Text)
                Const CadenaConexionDefecto As String = "Provider=SQLOLEDB.1;" & _
                                "Integrated Security=SSPI;" & _
                                "Persist Security Info=False;" & _
                                "Initial Catalog=ElvaZa;" & _
                                "Data Source=localhost\SQLEXPRESS"
                Dim objStringConnection As String = OpenBDDialog(CadenaConexionDefecto)
                If Trim(objStringConnection) <> String.Empty Then
                    AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "CadenaConexion", Trim(objStringConnection))
                    ' Saved both in Configuracion.agi and in EnlaceDatos.Comun.CadenaConexion
                    ' before the loop checks again.
                    EnlaceDatos.Comun.CadenaConexion = Trim(objStringConnection)
                Else
                    ' A blank result from the dialog cancels configuration; the later startup
                    ' steps are skipped and the close timer is started instead.
                    blnContinuaEjecucion = False
                    Exit While
                End If
            End While

            If blnContinuaEjecucion Then

                ' Schema errors are shown, but startup continues with the later steps.
                Try
                    'Creamos las tablas que no existan en la BD
                    MantenimientoBD.SetupBaseDatos(Application.ProductVersion.ToString)
                Catch ex As Exception
                    Comun.MsgBox(ex, Me.Text)
                End Try

                ' Only when no logo is stored, the first company gets the bytes of the logo file
                ' written above; with no companies nothing is saved.
                If Not EmpresaDS.TieneLogo Then
                    Dim dts As New EmpresaDS
                    dts.Cargar()
                    If dts.Empresas.Count > 0 Then
                        dts.Empresas(0).LogoInformes = Comun.BitmapToArrayBytes(Comun.DameRutaLogoInformes)
                        dts.Guardar()
                    End If
                End If

                ' Each one-off correction clears its own flag only after it has run, so it happens
                ' once; if it throws, the flag stays set and Load shows the error.
                If EnlaceDatos.Comun.DameActualizarPreciosCosto Then
                    Dim objAlbaranesVenta As New EnlaceDatos.AlbaranesVentaDS
                    objAlbaranesVenta.CorrigePreciosCosto()
                    EnlaceDatos.Comun.ActualizaActualizarPreciosCosto(False)
                End If

                If EnlaceDatos.Comun.DameActualizarImporteSOLO_LISTADO Then
                    Dim objFacturasVenta As New EnlaceDatos.FacturasVentaDS
                    objFacturasVenta.CorrigeImporteSOLO_LISTADO()
                    EnlaceDatos.Comun.ActualizaActualizarImporteSOLO_LISTADO(False)
                End If

                ' If the user cancels, the flag stays set, so the question comes back on the next
                ' start.
                If EnlaceDatos.Comun.DameActualizarImporteSOLO_LISTADO_General Then
                    If MsgBox("Se procederá a actualizar automaticamente la información de todos los documentos, para mejorar el rendimiento de la aplicación." _
                            & vbCrLf & "¿Desea continuar?", MsgBoxStyle.OkCancel, "Actualizando Información de Documentos") = MsgBoxResult.Ok Then

                        Dim objPedidos As New PedidosDS
                        objPedidos.CorrigeImporteSOLO_LISTADO()

                        Dim objAlbaranesVenta As New AlbaranesVentaDS
                        objAlbaranesVenta.CorrigeImporteSOLO_LISTADO()

                        Dim objOrdenesCompra As New OrdenesCompraDS
                        objOrdenesCompra.CorrigeImporteSOLO_LISTADO()

                        Dim objAlbaranesCompra As New AlbaranesCompraDS
                        objAlbaranesCompra.CorrigeImporteSOLO_LISTADO()

                        Dim objFacturasCompra As New FacturasCompraDS
                        objFacturasCompra.CorrigeImporteSOLO_LISTADO()

                        EnlaceDatos.Comun.ActualizaActualizarImporteSOLO_LISTADO_General(False)
                        MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, "Actualizando Información de Documentos")
                    End If
                End If
                ' As above, cancelling leaves the flag set; the clients are loaded before the
                ' mandate information is assigned to them.
                If EnlaceDatos.Comun.DameActualizarMandato = True Then
                    If MsgBox("Se procederá a actualizar automaticamente todos los clientes, asignándoles la información del Mandato." _
                            & vbCrLf & "¿Desea continuar?", MsgBoxStyle.OkCancel, "Actualizando Información del Mandato") = MsgBoxResult.Ok Then
                        Dim objClientes As New ClientesDS
                        objClientes.CargarMantenimiento()
                        objClientes.ActualizaInfoMandatoNuevos()
                        EnlaceDatos.Comun.ActualizaActualizarMandato(False)
                        MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, "Actualizando Información del Mandato")
                    End If
                End If
                'Cargamos variables generales a partir del fichero de configuración
                EnlaceDatos.Comun.IDIVAPortes = IVADS.DameID(Convert.ToInt32(EnlaceDatos.Comun.DameIVAPortes))
                ' The freight IVA ID is looked up from the configured percentage on the line
                ' above, and the rate and equivalence surcharge are then read by that ID, so these
                ' lines depend on it.
                EnlaceDatos.Comun.PorcentajeIVAPortes = IVADS.DameIVA(EnlaceDatos.Comun.IDIVAPortes)
                EnlaceDatos.Comun.PorcentajeRecargoPortes = IVADS.DameRecargoEquivalencia(EnlaceDatos.Comun.IDIVAPortes)

                EnlaceDatos.Comun.FacilitarNavegacion = EnlaceDatos.Comun.DameNavegacionLineas()
            Else
                ' The application exits on the timer's tick, after Load has returned, rather than
                ' from inside Load.
                tmrCerrarFormulario.Start()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCerrarFormulario.Tick
        Try
            ' Only started when connection-string configuration was cancelled.
            Application.Exit()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub pnlDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlDebug.Click
        Try
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAvanzado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanzado.Click
        Try
            ' Opens the advanced layout with the intranet fields; MuestraNormal undoes it.
            MuestraAvanzado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub btnNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNormal.Click
        Try
            MuestraNormal()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub MuestraAvanzado()
        Try
            ' 364 leaves room for the intranet fields; only one of the two toggle buttons is
            ' visible at a time.
            Me.Height = 364
            Me.btnAvanzado.Visible = False
            Me.btnNormal.Visible = True
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub MuestraNormal()
        Try
            ' Back to the 250-pixel layout, so the intranet fields are hidden again.
            Me.Height = 250
            Me.btnAvanzado.Visible = True
            Me.btnNormal.Visible = False
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
