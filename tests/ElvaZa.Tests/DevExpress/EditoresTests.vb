' The DevExpress controls (stubs/DevExpress) in the program's own forms, shown under Xvfb: fBancos on BancosDS rows
' made in the test; fCajas and fFormasPago on a database of their own, ElvaZaDevExpress, on the SQL Server stand-in
' (stubs/SqlServer/start.sh), built by the program's scripts, with the session fLogin leaves after its check.
Imports DevExpress.XtraEditors
Imports ElvaZa
Imports EnlaceDatos

Namespace DevExpressTests

    ''' <summary>
    ''' xUnit builds one instance for the whole EditoresTests class and disposes it afterwards. The
    ''' constructor recreates the database, installs its schema and seeds a customer, a bank, a till
    ''' and a payment method. Dispose drops the database again.
    ''' </summary>
    Public Class BaseDevExpress
        Implements IDisposable

        ''' <summary>
        ''' Ends at "Initial Catalog=", so callers append the database name. The port comes from
        ''' ELVAZA_SQL_PORT, or 1433. ConnectRetryCount=0 makes a failed connect fail at once.
        ''' </summary>
        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="
        Public ReadOnly IDCaja As Integer

        Public Sub New()
            ' Runs against master because the target database may not exist. The drop clears
            ' leftovers so CREATE does not fail.
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaDevExpress]", Servidor & "master")
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaDevExpress]", Servidor & "master")
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaDevExpress"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
            ' Comes after SetupBaseDatos because Usar looks the user up in the new schema.
            Usar()
            ' A till with its customer and bank, and a payment method of the user's own (the program's are "Sistema").
            Dim IDCliente As Integer = CInt(Sql("INSERT INTO Clientes (RazonSocial, NombreComercial, EstadoID, FormaPagoID, ClienteSinIva) VALUES (@p0, @p0, 1, 1, 0); SELECT SCOPE_IDENTITY()", "Contado"))
            Dim IDBanco As Integer = CInt(Sql("INSERT INTO Bancos (Nombre) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Banco del Ebro"))
            IDCaja = CInt(Sql("INSERT INTO Cajas (Codigo, ClienteID, BancoID, ImprimirTicket) VALUES (@p0, @p1, @p2, 0); SELECT SCOPE_IDENTITY()", "C1", IDCliente, IDBanco))
            Sql("INSERT INTO Formas_Pago (Descripcion, TipoEfectoID, FormaEfectoID, NumeroEfectos, ACartera, Sistema, VariacionFinancieraID, ImporteVariacionF, PorcVariacionF) " &
                "SELECT @p0, MAX(t.IDTipoEfecto), MIN(f.IDFormaEfecto), 1, 0, 0, MIN(v.IDVariacionFinanciera), 0, 0 FROM Tipos_Efectos t, Formas_Efectos f, Variaciones_Financieras v", "Giro a 30 días")
        End Sub

        ''' <summary>
        ''' Runs SQL with its values as @p0, @p1... and returns the first value.
        ''' </summary>
        Public Shared Function Sql(Orden As String, ParamArray Valores() As Object) As Object
            ' Opens a new connection on the current CadenaConexion for each call and disposes it.
            ' Values bind by position as @p0, @p1 and so on, with types inferred by AddWithValue.
            Using Con As New SqlClient.SqlConnection(EnlaceDatos.Comun.CadenaConexion), Cmd As New SqlClient.SqlCommand(Orden, Con)
                For i As Integer = 0 To Valores.Length - 1
                    Cmd.Parameters.AddWithValue("@p" & i, Valores(i))
                Next
                Con.Open()
                ' The first column of the first row, or Nothing when no row comes back.
                Return Cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' The session as fLogin leaves it after its check.
        ''' </summary>
        Public Sub Usar()
            ' Called again before each test because BaseDocumentos sets the same shared
            ' EnlaceDatos.Comun values to its own database.
            Global.ElvaZa.Comun.CambiaCultura()
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaDevExpress"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
            ' The warehouse derives from the user, so this has to follow the user lookup.
            EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(EnlaceDatos.Comun.IDUsuario)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Pooled connections keep the database in use, and DROP would fail while they stay
            ' open.
            SqlClient.SqlConnection.ClearAllPools()
            BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [ElvaZaDevExpress]", Servidor & "master")
        End Sub
    End Class

    ''' <summary>
    ''' Classes in the same collection run one after another, never in parallel.
    ''' </summary>
    <Collection("WinForms")>
    Public Class EditoresTests
        Implements IClassFixture(Of BaseDevExpress)

        Private ReadOnly Base As BaseDevExpress

        Public Sub New(Base As BaseDevExpress)
            Me.Base = Base
            Base.Usar()
        End Sub

        ''' <summary>
        ''' Searches nested controls as well. Index 0 throws when no control has that name, and
        ''' CType throws when the type differs.
        ''' </summary>
        Private Shared Function Control(Of T As Control)(f As Form, Nombre As String) As T
            Return CType(f.Controls.Find(Nombre, True)(0), T)
        End Function

        Private Shared Sub Pulsar(Navegador As DataNavigator, Tipo As NavigatorButtonType)
            ' Buttons are matched by an AccessibleName equal to the enum name, such as "Next".
            ' DoEvents lets the binding refresh the editors.
            Navegador.Controls.OfType(Of Button).First(Function(b) b.AccessibleName = Tipo.ToString).PerformClick()
            Application.DoEvents()
        End Sub

        <Fact>
        Public Sub Bancos_ElNavegadorMueveLosEditoresYLoEscritoLlegaALaFila()
            Using Dialogos As New TPVTests.Dialogos, f As New fBancos
                f.Show()
                Dim Nombre As TextEdit = Control(Of TextEdit)(f, "txtNombre")
                Dim Navegador As DataNavigator = Control(Of DataNavigator)(f, "DataNavigator1")
                ' The form's own BindingSource and dataset are taken from the editor's binding, so
                ' the rows added here are the ones the form shows.
                Dim bs As BindingSource = CType(Nombre.DataBindings("EditValue").DataSource, BindingSource)
                Dim Bancos As BancosDS = CType(bs.DataSource, BancosDS)
                ' Two banks as a load leaves them.
                For Each Texto As String In {"Banco Norte", "Banco Sur"}
                    Bancos.Bancos.FindByIDBanco(Bancos.Nuevo()).Nombre = Texto
                Next
                Bancos.AcceptChanges()
                bs.MoveFirst()
                Application.DoEvents()
                Assert.Equal("Banco Norte", Nombre.EditValue)

                Pulsar(Navegador, NavigatorButtonType.Next)
                Assert.Equal("Banco Sur", Nombre.EditValue)
                Assert.Null(Bancos.GetChanges())

                Nombre.Text = "Banco Sur Oeste"
                ' Setting Text pushes the value straight into the bound row at position 1.
                Assert.Equal("Banco Sur Oeste", Bancos.Bancos(1).Nombre)

                ' The form's own Append (BancosDS.Nuevo and MoveLast) and Remove.
                Pulsar(Navegador, NavigatorButtonType.Append)
                Assert.Equal(3, bs.Count)
                ' Position is zero-based, so 2 is the appended third row.
                Assert.Equal(2, bs.Position)
                Assert.Equal("", CStr(Nombre.EditValue))
                Pulsar(Navegador, NavigatorButtonType.Remove)
                Assert.Equal(2, bs.Count)
                Bancos.Clear()
                ' Dialogos recorded no message during the whole test.
                Assert.Empty(Dialogos.Mensajes)
            End Using
        End Sub

        <Fact>
        Public Sub Cajas_LaListaDeBancosMuestraElNombreDelBancoDeLaCaja()
            Using Dialogos As New TPVTests.Dialogos, f As New fCajas
                f.Show()
                f.Cargar(Base.IDCaja)
                Application.DoEvents()
                Assert.Equal("C1", CStr(Control(Of TextEdit)(f, "txtCodigo").EditValue))
                ' The lookup's Text must show the bank's name, not the BancoID stored on the till.
                Assert.Equal("Banco del Ebro", Control(Of LookUpEdit)(f, "cboBancos").Text)
                Assert.Empty(Dialogos.Mensajes)
            End Using
        End Sub

        <Fact>
        Public Sub FormasPago_LaRejillaMuestraLasFormasDePagoConSuTipoDeEfecto()
            Using Dialogos As New TPVTests.Dialogos, f As New fFormasPago
                f.Show()
                Application.DoEvents()
                Dim Rejilla As DataGridView = Control(Of DataGridView)(f, "dgFormasPago")
                ' The program's own methods (Sistema) are not listed.
                Assert.Equal(1, Rejilla.Rows.Count)
                Assert.Equal("Giro a 30 días", CStr(Rejilla("colDescripcion", 0).FormattedValue))
                ' Reads the expected description through the row's own IDFormaPago, so the check
                ' holds whichever effect type MAX picked in the fixture.
                Dim Tipo As String = CStr(BaseDevExpress.Sql("SELECT t.Descripcion FROM Formas_Pago f JOIN Tipos_Efectos t ON t.IDTipoEfecto = f.TipoEfectoID WHERE f.IDFormaPago = @p0", CType(Rejilla.Rows(0).DataBoundItem, DataRowView)("IDFormaPago")))
                Assert.Equal(Tipo, CStr(Rejilla("colTipoEfectoID", 0).FormattedValue))
                Assert.Empty(Dialogos.Mensajes)
            End Using
        End Sub
    End Class

End Namespace
