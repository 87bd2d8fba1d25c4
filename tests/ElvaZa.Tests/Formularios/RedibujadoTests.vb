' Values the forms set behind their controls, shown as the user sees them: the customer
' picked in fPedidos and the new logo of fEmpresas, the lines and total of the point of sale as they are keyed, and the
' log the web import writes from its background job. On the point of sale's database (BaseTPV).
Imports System.Reflection
Imports Pruebas.FormulariosTests.Apoyo
Imports Pruebas.TPVTests

Namespace RedibujadoTests

    <Collection("WinForms")>
    Public Class RedibujadoTests
        Implements IClassFixture(Of BaseTPV)

        Private ReadOnly Base As BaseTPV

        Public Sub New(Base As BaseTPV)
            Me.Base = Base
            Base.Usar()
        End Sub

        Private Shared Function Texto(f As Form, Nombre As String) As String
            Return f.Controls.Find(Nombre, True)(0).Text
        End Function

        ' As fPrincipal's menu opens a form.
        Private Shared Function Abrir(f As Form) As Form
            ElvaZa.Comun.OpenForm(f, CType(BaseTPV.Principal(), ElvaZa.fPrincipal), True)
            Return f
        End Function

        <Fact>
        Public Sub Pedidos_ElClienteElegidoSeVe_YEmpresas_ElLogoNuevoSeVe()
            Using d As New Dialogos
                ' A new order (the navigator's "+"), its Cliente link clicked and the customer chosen in fMantenimiento.
                Dim Pedidos As Form = Abrir(New ElvaZa.fPedidos)
                Dialogos.Todos(Pedidos.Controls.Find("DataNavigator1", True)(0)).OfType(Of Button).First(Function(b) b.Text = "+").PerformClick()
                d.Responder("fMantenimiento", Sub(f) Dialogos.Elegir(f, "IDCliente", Base.IDCliente))
                GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Pedidos.Controls.Find("linkCliente", True)(0), {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                Assert.Equal({"Pruebas SL", "Pruebas", "B12345678", "Calle Mayor 1", "Zaragoza"},
                             {Texto(Pedidos, "txtRazonSocial"), Texto(Pedidos, "txtNombreComercial"), Texto(Pedidos, "txtCIF"), Texto(Pedidos, "txtDireccion"), Texto(Pedidos, "txtPoblacion")})
                Pedidos.Dispose()

                ' The logo's description typed, then Cambiar Logo and the image chosen in the open-file dialog.
                Dim Empresas As Form = Abrir(New ElvaZa.fEmpresas)
                Empresas.Controls.Find("TextEdit2", True)(0).Text = "Logo de los informes"
                Dim Logo As String = Path.Combine(Path.GetTempPath(), "logo-" & Guid.NewGuid().ToString("N") & ".png")
                Using Imagen As New Bitmap(40, 20), Fichero As New FileStream(Logo, FileMode.Create)
                    Imagen.Save(Fichero, Imaging.ImageFormat.Png)
                End Using
                d.Responder("DialogForm", Sub(f)
                                              Dialogos.Todos(f).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Logo
                                              Dialogos.Todos(f).OfType(Of Button).First(Function(b) b.Text.Contains("Open")).PerformClick()
                                          End Sub)
                Dialogos.Pulsar(Empresas, "btnCambiarLogo")
                Assert.Equal(New Size(40, 20), CType(Empresas.Controls.Find("ptLogoInformes", True)(0), PictureBox).Image.Size)
                Empresas.Dispose()
                Assert.Empty(d.Mensajes)
            End Using
        End Sub

        <Fact>
        Public Sub TPV_LasLineasYElTotalSeVenSegunSeTeclean()
            Using d As New Dialogos
                d.Responder("fMantenimiento", Sub(f) Dialogos.Elegir(f, "IDCaja", Base.IDCaja))
                d.Responder("fMantenimiento", Sub(f) Dialogos.Elegir(f, "IDVendedor", Base.IDVendedor))
                Dim TPV As Form = Abrir(New ElvaZa.fTPV)
                ' Article 77 keyed with its price (VAT in): its line's cells and the ticket's total.
                TPVTests.TPVTests.Articulo(TPV, "12.10")
                Dim Fila As DataGridViewRow = CType(TPV.Controls.Find("dgLineas", True)(0), DataGridView).Rows(0)
                Assert.Equal({"77", "Tornillo", "1"}, {"colTempCodigo", "colDescripcion", "colCantidad"}.Select(Function(c) CStr(Fila.Cells(c).FormattedValue)))
                Assert.Equal(12.1D, CDec(Texto(TPV, "LabelControl13")))
                Dialogos.Pulsar(TPV, "btnCierreCaja")
                Assert.Empty(d.Mensajes)
            End Using
        End Sub

        <Fact>
        Public Sub ImportacionQuabeRa_ElRegistroSeDibuja()
            Dim Clientes As String = Path.Combine(Path.GetTempPath(), "clientes-" & Guid.NewGuid().ToString("N") & ".xml")
            File.WriteAllText(Clientes, "<Clientes>" & String.Concat(Enumerable.Range(1, 40).Select(Function(i) "<Cliente><IdCliente>W" & i & "</IdCliente><NIF>B" & i & "</NIF><Nombre>Web</Nombre><Apellidos>" & i & "</Apellidos>" &
                "<Direccion>Calle</Direccion><CP>50001</CP><Poblacion>Zaragoza</Poblacion><Provincia>Zaragoza</Provincia><Pais>España</Pais><email>web@ejemplo.es</email><Telefono>976</Telefono><Fax></Fax></Cliente>")) & "</Clientes>")

            Using d As New Dialogos
                ' As fPrincipal.miImportacionDatos_Click opens it (the background job reports its end through the form's thread).
                Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                Dim Importacion As New ElvaZa.fImportacionQuabeRa
                Importacion.Show()
                Dim Registro As Control = Importacion.Controls.Find("txtLog", True)(0)
                Importacion.Controls.Find("txtClientes", True)(0).Text = Clientes
                Dialogos.Pulsar(Importacion, "btnImportar")
                Dim Limite As Date = Date.Now.AddSeconds(60)
                Do Until d.Mensajes.Count > 0 OrElse Date.Now > Limite
                    Application.DoEvents()
                    Threading.Thread.Sleep(5)
                Loop
                Assert.Equal({"Importación desde Web: Importación Completada"}, d.Mensajes)
                ' A control whose painting fails is hidden by Mono behind a red cross.
                Assert.True(Registro.Visible)
                Assert.Contains("Añadido Cliente Web 40", Registro.Text)
                Importacion.Dispose()
            End Using
        End Sub
    End Class

End Namespace
