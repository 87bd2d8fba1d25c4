' The grid's detail levels and grouped columns, in the program's own forms under Xvfb, on the database of
' EnlaceDatos/Datos.vb: fFamilias' subfamilies typed in the detail level of the families grid, and fEfectos'
' "Nº Efecto" picker, whose fMantenimiento groups its rows by a column.
Imports System.Reflection
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports ElvaZa
Imports Pruebas.EnlaceDatosTests

Namespace FormulariosTests

    <Collection("WinForms")>
    Public Class NivelesTests
        Implements IClassFixture(Of Datos)

        Public Sub New(Base As Datos)
            Base.Usar()
            EnlaceDatos.Comun.IDUsuario = EnlaceDatos.UsuariosDS.DameIDUsuario("admin", "admin")
        End Sub

        ''' <summary>
        ''' What the user's key press or click does to a control.
        ''' </summary>
        Private Shared Sub Evento(Control As Control, Metodo As String, Argumento As EventArgs)
            GetType(Control).GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Control, {Argumento})
        End Sub

        <Fact>
        Public Sub Familias_UnaFamiliaNuevaYDosSubfamiliasEnSuDetalleSeGrabanTrasPulsarOtraFamilia()
            Using Ventanas As New Dialogos
                ' As fPrincipal.miFamilias_Click
                Dim Familias As New fFamilias
                Familias.Show()
                ' Arrow down below the last row of a grid adds one, then its cells are typed.
                Dim Rejilla As GridControl = Elemento(Of GridControl)(Familias, "dgFamilias")
                Rejilla.CurrentCell = Rejilla.Rows(Rejilla.Rows.Count - 1).Cells(0)
                Evento(Rejilla, "OnKeyDown", New KeyEventArgs(Keys.Down))
                Rejilla.CurrentRow.Cells("colFamiliaCodigo").Value = "FD"
                Rejilla.CurrentRow.Cells("colFamiliaDescripcion").Value = "Familia con detalle"
                Dim Detalle As GridControl = Elemento(Of GridControl)(Familias, "dgFamiliasDetalle")
                Detalle.Focus() ' The user clicks into the subfamilies.
                For Each Subfamilia As String() In {New String() {"FD-1", "Primera"}, New String() {"FD-2", "Segunda"}}
                    Evento(Detalle, "OnKeyDown", New KeyEventArgs(Keys.Down))
                    Detalle.CurrentRow.Cells("colSubFamiliaCodigo").Value = Subfamilia(0)
                    Detalle.CurrentRow.Cells("colSubFamiliaDescripcion").Value = Subfamilia(1)
                Next
                ' The user clicks on the other family: the subfamily still being typed stays.
                Rejilla.Focus()
                Rejilla.CurrentCell = Rejilla.Rows(0).Cells(0)
                TPVTests.Dialogos.Pulsar(Familias, "tsbGrabar")
                Assert.Equal({"Grabación Realizada Correctamente."}, Ventanas.Mensajes)
                Familias.Close()
            End Using
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SubFamilias s JOIN Familias f ON f.IDFamilia = s.FamiliaID WHERE f.Codigo = 'FD' AND s.Codigo IN ('FD-1', 'FD-2')")))
        End Sub

        <Fact>
        Public Sub Efectos_ElSelectorDelNumeroDeEfectoCargaElEfectoElegido()
            Dim IDEfecto As Integer = FormulariosTests.NuevoEfecto(NuevoCliente("Cliente del selector"), 30D)

            ' fMantenimiento could loop without end: after 30 s the test's thread is interrupted, and the test fails.
            Dim Hilo As Thread = Thread.CurrentThread, Hecho As New ManualResetEvent(False), Colgado As Boolean
            Dim Vigia As New Thread(Sub()
                                        If Hecho.WaitOne(30000) Then Return
                                        Colgado = True
                                        Hilo.Abort()
                                    End Sub) With {.IsBackground = True}
            Vigia.Start()
            Using Ventanas As New Dialogos
                Try
                    ' As fPrincipal.miEfectos_Click; the link "Nº Efecto" opens the picker.
                    Dim Efectos As New fEfectos
                    Efectos.Show()
                    Ventanas.Al(Of fMantenimiento)(Sub(f) TPVTests.Dialogos.Elegir(f, "IDEfecto", IDEfecto))
                    Evento(Elemento(Of HyperLinkEdit)(Efectos, "linkIDEfecto"), "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                    Hecho.Set()
                    Assert.Equal(IDEfecto, CInt(Elemento(Of TextEdit)(Efectos, "txtIDEfecto").EditValue))
                    Efectos.Close()
                Catch ex As ThreadAbortException
                    Thread.ResetAbort()
                End Try
            End Using
            Assert.False(Colgado, "fMantenimiento hung while opening.")
        End Sub

    End Class

End Namespace
