' The main window: fPrincipal opened as fLogin opens it after sign-in, on a database of its own,
' ElvaZaPrincipal, built by the program's scripts on the SQL Server stand-in; each entry of its Maestros, Procesos and
' Herramientas menus that opens a form is clicked, and must open that form without an error message.
Imports EnlaceDatos
Imports Pruebas.TPVTests

Namespace PrincipalTests

    ''' <summary>
    ''' Running in the "WinForms" collection keeps this test from running in parallel with the other
    ''' form tests.
    ''' </summary>
    <Collection("WinForms")>
    Public Class PrincipalTests

        ''' <summary>
        ''' The string ends at "Initial Catalog=" so that a database name is appended to it:
        ''' "master" for creating and dropping, or one of the test databases. The port falls back to
        ''' 1433 when ELVAZA_SQL_PORT is unset, and ConnectRetryCount=0 turns off the client's
        ''' reconnection retries.
        ''' </summary>
        Private Shared ReadOnly Servidor As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("ELVAZA_SQL_PORT"), "1433") & ";User ID=elvaza;Password=elvaza;ConnectRetryCount=0;Initial Catalog="

        ' Entry of the menu → the form it opens (MDI child, or modal window closed as it appears).
        Private Shared ReadOnly Entradas As String(,) = {
            {"miClientes", "fClientes"}, {"miProveedores", "fProveedores"}, {"miSectores", "fMantenimiento"},
            {"miZonasVenta", "fMantenimiento"}, {"miFormasTarifas", "fFormasTarifas"}, {"miTarifas", "fTarifas"},
            {"miArticulos", "fArticulos"}, {"miFamilias", "fFamilias"}, {"miTaxonomia", "fTaxonomia"},
            {"miAlmacenes", "fMantenimiento"}, {"miAgentes", "fMantenimiento"}, {"miEmpresa", "fEmpresas"},
            {"miFormasPago", "fFormasPago"}, {"miBancos", "fBancos"},
            {"miPedidos", "fPedidos"}, {"miAlbaranesVenta", "fAlbaranesVenta"}, {"miFacturasVenta", "fFacturasVenta"},
            {"miAbonosVenta", "fAbonosVenta"}, {"miAlbaranadoAutomatico", "fAlbaranadoAutomatico"},
            {"miFacturacionAutomatica", "fFacturacionAutomatica"}, {"miOrdenesCompra", "fOrdenesCompra"},
            {"miAlbaranesCompra", "fAlbaranesCompra"}, {"miFacturasCompra", "fFacturasCompra"}, {"miAbonosCompra", "fAbonosCompra"},
            {"miEstadoAlmacen", "fAlmacen"}, {"miHojasCarga", "fHojasCarga"}, {"miNecesidadAlmacen", "fNecesidadAlmacen"},
            {"miTraspasoMaterial", "fTraspasosAlmacen"}, {"miDocumentosTraspaso", "fDocumentosTraspaso"},
            {"miDocumentoMontaje", "fMontaje"}, {"miEfectos", "fEfectos"}, {"miRemesas", "fRemesas"},
            {"miCierreEfectos", "fCierreEfectos"}, {"miAgrupacionEfectos", "fAgrupacionEfectos"},
            {"miMovimientosCaja", "fMovimientosCajaContable"},
            {"miConfiguracion", "fConfiguracion"}, {"ExportarPendientesAElnotraContabilidadToolStripMenuItem", "fExportacionElnotraContabilidad"},
            {"miExportacionArticulosTarifas", "fExportacionArticulos"}, {"miImportacionArticulosTarifas", "fImportacionArticulos"},
            {"miExportacionMaestros", "fExportacionMaestros"}, {"miExportacionFacturasVenta", "fSeleccionDatosFacturacion"},
            {"miExportacionFacturasCompra", "fSeleccionDatosFacturacion"}}
        ' Left out: miCorreccionCuentas (fCorreccionCuentas asks on closing while its correction runs, which this
        ' closing of the window as it appears can't answer).

        <Fact>
        Public Sub Principal_CadaEntradaDeLosMenusAbreSuFormulario()
            For Each Base As String In {"ElvaZaPrincipal", "ElvaZaPrincipalConta"}
                ' Removes whatever an earlier run left behind, so the create steps below start
                ' with no databases; the drops run against master.
                BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base & "]", Servidor & "master")
            Next
            ' The accounting database as the user makes it (BaseDatos.CreacionBD), for the export to it.
            Dim Creacion As New BRANOTRA.BaseDatos(Servidor & "master", BRANOTRA.BaseDatos.ClienteBD.Ninguno, New Resources.ResourceManager("EnlaceDatos.ScriptsBD", GetType(MantenimientoBD).Assembly), "CreacionBDContabilidad")
            Creacion.CreacionBD("ElvaZaPrincipalConta", "")
            ' The main database is created empty here, after the accounting one already exists.
            BRANOTRA.BaseDatos.ConsultaNonQuery("CREATE DATABASE [ElvaZaPrincipal]", Servidor & "master")
            ' Both connection strings are set before the setup and the main window, which run
            ' after this point.
            EnlaceDatos.Comun.CadenaConexion = Servidor & "ElvaZaPrincipal"
            EnlaceDatos.Comun.CadenaConexionContabilidad = Servidor & "ElvaZaPrincipalConta"
            EnlaceDatos.Comun.UtilizaTransacciones = False
            MantenimientoBD.SetupBaseDatos("0.15.11.0")
            ElvaZa.Comun.CambiaCultura()
            ' As fLogin after its check.
            EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
            ' The warehouse is looked up from the user ID, so this has to come after the user is
            ' set.
            EnlaceDatos.Comun.IDAlmacen = UsuariosDS.DameAlmacenID(EnlaceDatos.Comun.IDUsuario)

            ' Failures are collected rather than asserted one at a time, so a single run reports
            ' every entry that failed.
            Dim Fallos As New List(Of String)
            Dim Principal As New ElvaZa.fPrincipal
            Try
                Using Ventanas As New Dialogos
                    Principal.Show()
                    Application.DoEvents()
                    ' Messages shown while the window loads are recorded with the prefix "Load: ".
                    Fallos.AddRange(Ventanas.Mensajes.Select(Function(m) "Load: " & m))
                End Using
                Dim Menus As MenuStrip = Principal.Controls.OfType(Of MenuStrip).Single()
                Dim Items As List(Of ToolStripItem) = Menus.Items.Cast(Of ToolStripItem).Where(Function(i) {"MaestrosToolStripMenuItem", "ProcesosToolStripMenuItem", "HerramientasToolStripMenuItem"}.Contains(i.Name)).SelectMany(Function(i) Todos(i)).ToList()
                Assert.Equal(9, Menus.Items.Count)
                Dim Barra As DevExpress.XtraNavBar.NavBarControl = CType(Principal.Controls.Find("nc", True).Single(), DevExpress.XtraNavBar.NavBarControl)
                Assert.NotEmpty(Barra.Groups)
                ' The menu bar must have 9 items and the navigation bar 24, which fixes both
                ' counts.
                Assert.Equal(24, Barra.Items.Count)

                For i As Integer = 0 To Entradas.GetLength(0) - 1
                    Dim Entrada As String = Entradas(i, 0), Tipo As String = Entradas(i, 1)
                    Dim Modal As Boolean = False
                    Using Ventanas As New Dialogos
                        ' When the form opens as a modal window, the handler marks it as opened
                        ' and closes it, so that PerformClick can return.
                        Ventanas.Responder(Tipo, Sub(f)
                                                     Modal = True
                                                     f.Close()
                                                 End Sub)
                        Items.Single(Function(m) m.Name = Entrada).PerformClick()
                        ' DoEvents lets the child form's load and show events run before the check
                        ' below.
                        Application.DoEvents()
                        ' An MDI child is matched by its type name only; for example, miSectores
                        ' passes if any fMantenimiento is open.
                        Dim Abierto As Boolean = Modal OrElse Principal.MdiChildren.Any(Function(f) f.GetType.Name = Tipo)
                        For Each Hijo As Form In Principal.MdiChildren
                            ' Closing every child means the next entry starts with no form open,
                            ' so an earlier form can't make a later check pass.
                            Hijo.Close()
                        Next
                        Application.DoEvents()
                        ' For example, an entry that opened nothing and showed no message is
                        ' recorded as "miBancos (fBancos, no abierto): ", and any messages are
                        ' joined with " | ".
                        If Not Abierto OrElse Ventanas.Mensajes.Count > 0 Then Fallos.Add(Entrada & " (" & Tipo & If(Abierto, "", ", no abierto") & "): " & String.Join(" | ", Ventanas.Mensajes))
                    End Using
                Next
            Finally
                ' Hidden, not closed: closing the main window ends the application (fPrincipal_FormClosed).
                Principal.Hide()
                ' Pooled connections keep sessions open on the test databases, and clearing the
                ' pools first stops those sessions from blocking the DROP DATABASE below.
                SqlClient.SqlConnection.ClearAllPools()
                For Each Base As String In {"ElvaZaPrincipal", "ElvaZaPrincipalConta"}
                    BRANOTRA.BaseDatos.ConsultaNonQuery("DROP DATABASE IF EXISTS [" & Base & "]", Servidor & "master")
                Next
            End Try
            ' The assertion runs after the Finally block, so the databases are dropped even when
            ' entries fail, and the message lists all failures.
            Assert.Empty(Fallos)
        End Sub

        Private Shared Function Todos(Item As ToolStripItem) As IEnumerable(Of ToolStripItem)
            ' Returns the item first, then every descendant in depth-first order; an item that is
            ' not a drop-down yields only itself. For example, a menu with one submenu of two
            ' entries yields four items.
            Return {Item}.Concat(If(TypeOf Item Is ToolStripDropDownItem, CType(Item, ToolStripDropDownItem).DropDownItems.Cast(Of ToolStripItem).SelectMany(Function(i) Todos(i)), New ToolStripItem() {}))
        End Function

    End Class

End Namespace
