' fConfiguracion opened from fPrincipal's menu (Herramientas › Configuración) on the ElvaZaTPV database of BaseTPV:
' the columns of the article, customer and supplier searches, and the captions of the custom fields.
Imports EnlaceDatos

Namespace TPVTests

    ''' <summary>
    ''' Tests in the "WinForms" collection run one at a time, which keeps the shared main window and
    ''' the queued answers of one test from mixing with another's.
    ''' </summary>
    <Collection("WinForms")>
    Public Class ConfiguracionTests
        Implements IClassFixture(Of BaseTPV)

        Public Sub New(Base As BaseTPV)
            ' Resets the connection, user and warehouse on each test, because other tests of the
            ' collection may have changed that shared state.
            Base.Usar()
        End Sub

        Private Shared Function Abrir() As Form
            Dim Principal As Form = BaseTPV.Principal()
            Dialogos.Pulsar(Principal, "miConfiguracion")
            ' Single throws unless exactly one fConfiguracion is open, so every test closes the
            ' form it opened before opening it again.
            Return Principal.MdiChildren.OfType(Of ElvaZa.fConfiguracion).Single
        End Function

        Private Shared Function Control(f As Form, Nombre As String) As Control
            ' Searches nested containers too and takes the first match; a wrong name throws an
            ' index error.
            Return f.Controls.Find(Nombre, True)(0)
        End Function

        Private Shared Sub Añadir(d As Dialogos, f As Form, Boton As String, Columna As String)
            ' The answer is queued before the click because the list window is modal: Pulsar does
            ' not return until it closes, and Dialogos' timer answers it from inside that loop.
            d.Responder("XtraForm", Sub(Lista)
                                        ' Picks the list entry whose value is the column name,
                                        ' then accepts it.
                                        CType(Control(Lista, "lstColumnas"), ListBox).SelectedValue = Columna
                                        Dialogos.Pulsar(Lista, "btnAceptar")
                                    End Sub)
            Dialogos.Pulsar(f, Boton)
        End Sub

        Private Shared Function Columnas(IDTipo As Integer) As String
            ' The stored column names of one search, comma-joined in saved order. The assertions
            ' tie 1 to articles, 2 to customers and 3 to suppliers.
            Return String.Join(",", ColumnasMantenimientoDS.DameColumnasMantenimiento(IDTipo).ToArray)
        End Function

        ' The customers' search emptied, so that each test starts from none whichever ran first.
        Private Shared Sub Vaciar(f As Form)
            ' Counts the stored columns, not the list on screen, and presses Eliminar once per
            ' column. With none stored, Split still gives one empty entry, so Eliminar is pressed
            ' once on an empty list.
            For Each c As String In Columnas(2).Split(","c)
                Dialogos.Pulsar(f, "btnClientesEliminar")
            Next
        End Sub

        <Fact>
        Public Sub Busquedas_YCamposParametrizables_SeGrabanYSeLeen()
            Using d As New Dialogos
                Dim f As Form = Abrir()
                ' Shows the searches page so its buttons are visible; Button.PerformClick does
                ' nothing on a control that cannot be selected.
                CType(Control(f, "rgMenu"), DevExpress.XtraEditors.RadioGroup).EditValue = "Busquedas"
                Vaciar(f)
                Añadir(d, f, "btnArticulosAñadir", "Codigo")
                Añadir(d, f, "btnArticulosAñadir", "Descripcion")
                Añadir(d, f, "btnArticulosAñadir", "Observaciones")
                Dialogos.Pulsar(f, "btnArticulosUp")          ' Observaciones before Descripcion
                Añadir(d, f, "btnClientesAñadir", "CIF")
                Añadir(d, f, "btnClientesAñadir", "RazonSocial")
                ' Eliminar removes the selected entry, the one just added, which leaves CIF alone.
                Dialogos.Pulsar(f, "btnClientesEliminar")     ' RazonSocial out again
                Añadir(d, f, "btnProveedoresAñadir", "RazonSocial")

                CType(Control(f, "txtAV1"), TextBox).Text = "Matrícula"
                CType(Control(f, "chkAV1"), CheckBox).Checked = True
                CType(Control(f, "txtFC2"), TextBox).Text = "Lote"
                CType(Control(f, "chkFC2"), CheckBox).Checked = True
                CType(Control(f, "txtFC2"), TextBox).Text = ""   ' without a caption it can't stay active
                Assert.False(Control(f, "chkFC2").Enabled)
                ' tsbGrabar is not a Button, so Pulsar finds it among the tool strip items.
                Dialogos.Pulsar(f, "tsbGrabar")
                f.Close()

                ' Read straight from the database after the form is closed, which shows the save
                ' wrote all three searches.
                Assert.Equal("Codigo,Observaciones,Descripcion", Columnas(1))
                Assert.Equal("CIF", Columnas(2))
                Assert.Equal("RazonSocial", Columnas(3))
                ' A fresh form reads the captions back from storage, not from the controls just
                ' edited.
                f = Abrir()
                Assert.Equal("Matrícula", Control(f, "txtAV1").Text)
                Assert.True(CType(Control(f, "chkAV1"), CheckBox).Checked)
                Assert.False(CType(Control(f, "chkFC2"), CheckBox).Checked)
                f.Close()
                ' Any modal window the test did not ask for would be recorded here, so the save
                ' confirmation must be the only message.
                Assert.Equal({"Configuración: Grabación Realizada Correctamente."}, d.Mensajes)
                Assert.Equal(0, d.SinResponder)
            End Using
        End Sub

        ' Mantenimiento Complejo shows its own stored setting, not the one of showing the start screen.
        <Fact>
        Public Sub MantenimientoComplejo_MuestraSuValorGrabado()
            Using d As New Dialogos
                ' The stored value is kept so the Finally block can restore it for later tests.
                Dim Antes As Boolean = Comun.DameMantenimientoComplejo()
                ' The opposite of MostrarInicio is stored, so the two settings differ. A checkbox
                ' showing the wrong one would then fail the assertion.
                Comun.ActualizaMantenimientoComplejo(Not ElvaZa.Comun.MostrarInicio)
                Try
                    Dim f As Form = Abrir()
                    Assert.Equal(Not ElvaZa.Comun.MostrarInicio, CType(Control(f, "chkMantenimientoComplejo"), CheckBox).Checked)
                    f.Close()
                Finally
                    Comun.ActualizaMantenimientoComplejo(Antes)
                End Try
            End Using
        End Sub

        ' The customers' search saved with CIF first, then Nombre Comercial; the picker that
        ' fClientes' "Nº Cliente" link opens shows them so, left to right.
        <Fact>
        Public Sub BusquedaDeClientes_ElSelectorMuestraLasColumnasEnElOrdenGrabado()
            Using d As New Dialogos
                Dim f As Form = Abrir()
                CType(Control(f, "rgMenu"), DevExpress.XtraEditors.RadioGroup).EditValue = "Busquedas"
                Vaciar(f)
                Añadir(d, f, "btnClientesAñadir", "NombreComercial")
                Añadir(d, f, "btnClientesAñadir", "CIF")
                ' Moves CIF, added last, ahead of NombreComercial.
                Dialogos.Pulsar(f, "btnClientesUp")
                Dialogos.Pulsar(f, "tsbGrabar")
                f.Close()

                ' The form handler below fills this, so it can be checked after the picker has
                ' closed.
                Dim Vistas As String = Nothing
                d.Responder("fMantenimiento", Sub(m)
                                                 ' Visible grid columns in on-screen order
                                                 ' (DisplayIndex), each named by its bound field.
                                                 Vistas = String.Join(",", CType(Control(m, "dgSeleccion"), DataGridView).Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.DataPropertyName))
                                                 m.Close()
                                             End Sub)
                Dialogos.Pulsar(BaseTPV.Principal(), "miClientes")
                Dim Clientes As Form = BaseTPV.Principal().MdiChildren.OfType(Of ElvaZa.fClientes).Single
                ' The link's OnMouseUp is protected, so reflection calls it with a left click. The
                ' picker opens modally within this call and is answered before Invoke returns.
                GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Control(Clientes, "linkCliente"), {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                Clientes.Close()
                ' Also shows that the saved order, not the order of adding, reaches the picker.
                Assert.Equal("CIF,NombreComercial", Vistas)
            End Using
        End Sub
    End Class

End Namespace
