' BaseDatos.OpenBDDialog as fPrincipal and fLogin call it: it starts from their OLE DB default string and returns a
' SqlClient connection string (or "" on Cancel). A timer fills and closes the modal dialog as the user would.
Imports System.Data.SqlClient
Imports BRANOTRA

Namespace BRANOTRATests

    ''' <summary>
    ''' Tests in one xUnit collection run one after another, so these dialogs and timers never
    ''' overlap with the other WinForms tests in the "WinForms" collection.
    ''' </summary>
    <Collection("WinForms")>
    Public Class BaseDatosTests

        Private Shared Function ConDialogo(Cadena As String, Usuario As Action(Of Form)) As String
            ' OpenBDDialog blocks in a modal loop. This timer has a Tick event, so it is a
            ' WinForms timer, and its ticks arrive on the same thread inside that loop. That is
            ' the only way the test can act on the dialog before OpenBDDialog returns.
            Using Reloj As New Timer With {.Interval = 100}
                AddHandler Reloj.Tick, Sub()
                                           Dim Dialogo As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Conexión a la Base de Datos")
                                           If Dialogo IsNot Nothing Then
                                               ' Stopping first makes Usuario run once, even if
                                               ' another tick arrives while it clicks and closes
                                               ' the dialog.
                                               Reloj.Stop()
                                               Usuario(Dialogo)
                                           End If
                                       End Sub
                Reloj.Start()
                Return BaseDatos.OpenBDDialog(Cadena)
            End Using
        End Function

        ''' <summary>
        ''' Searches only the form's direct controls. First throws InvalidOperationException when
        ''' nothing matches.
        ''' </summary>
        Private Shared Function Control(Of T As Control)(Dialogo As Form, Predicado As Func(Of T, Boolean)) As T
            Return Dialogo.Controls.OfType(Of T).First(Predicado)
        End Function

        <Fact>
        Public Sub OpenBDDialog_ParteDeLaCadenaOLEDB_YDevuelveLaDeSqlClient()
            ' Integrated Security=SSPI is the case the test relies on: the dialog must open with
            ' the user and password boxes empty and disabled.
            Const OLEDB As String = "Provider=SQLOLEDB.1;Integrated Security=SSPI;Persist Security Info=False;Initial Catalog=ElnotraContabilidad;Data Source=localhost\SQLEXPRESS"
            Dim Vista As New List(Of String)

            Dim Cadena As String = ConDialogo(OLEDB, Sub(d)
                                                         ' Sorting by Top sets the order that Cajas(2) and
                                                         ' Cajas(3) rely on: server, catalog, user, password.
                                                         Dim Cajas As List(Of TextBox) = d.Controls.OfType(Of TextBox).OrderBy(Function(c) c.Top).ToList()
                                                         Vista.AddRange(Cajas.Select(Function(c) c.Text & If(c.Enabled, "", "(off)")))
                                                         ' Clearing the single checkbox is what makes the
                                                         ' result carry UserID and Password, and
                                                         ' IntegratedSecurity False.
                                                         Control(Of CheckBox)(d, Function(c) True).Checked = False
                                                         Cajas(2).Text = "elvaza"
                                                         ' The semicolon checks quoting. The password only
                                                         ' comes back intact from SqlConnectionStringBuilder
                                                         ' if the returned string quotes it.
                                                         Cajas(3).Text = "clave;1"
                                                         Control(Of Button)(d, Function(b) b.Text = "Aceptar").PerformClick()
                                                     End Sub)

            Assert.Equal({"localhost\SQLEXPRESS", "ElnotraContabilidad", "(off)", "(off)"}, Vista)
            Dim Resultado As New SqlConnectionStringBuilder(Cadena)
            Assert.Equal("localhost\SQLEXPRESS", Resultado.DataSource)
            Assert.Equal("ElnotraContabilidad", Resultado.InitialCatalog)
            Assert.False(Resultado.IntegratedSecurity)
            Assert.Equal("elvaza", Resultado.UserID)
            Assert.Equal("clave;1", Resultado.Password)

            ' Cancel yields an empty string, not the starting OLE DB string.
            Assert.Equal(String.Empty, ConDialogo(OLEDB, Sub(d) Control(Of Button)(d, Function(b) b.Text = "Cancelar").PerformClick()))
        End Sub
    End Class

End Namespace
