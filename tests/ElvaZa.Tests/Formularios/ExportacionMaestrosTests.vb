' fExportacionMaestros, as fPrincipal's menu opens it, on the database of EnlaceDatos/Datos.vb, whose customers are
' made as the program makes them: the customers' file it writes.
Imports DevExpress.XtraEditors
Imports EnlaceDatos
Imports ElvaZa
Imports Pruebas.EnlaceDatosTests

Namespace FormulariosTests

    <Collection("WinForms")>
    Public Class ExportacionMaestrosTests
        Implements IClassFixture(Of Datos)

        ''' <summary>
        ''' xUnit makes a new instance for every test and passes it the one shared Datos fixture, so
        ''' Base.Usar() runs before each test while the database itself stays shared.
        ''' </summary>
        Public Sub New(Base As Datos)
            Base.Usar()
        End Sub

        ' Each address of a customer carries its own telephones, fax, web and e-mail.
        <Fact>
        Public Sub Clientes_LosDatosDeContactoVanEnCadaDireccion()
            Dim Clientes As New ClientesDS
            Dim IDCliente As Integer = Clientes.Nuevo()
            Clientes.Clientes.FindByIDCliente(IDCliente).RazonSocial = "Cliente exportado"
            ' Clientes_Direcciones(0) is the address that Nuevo created with the customer, and
            ' NuevaDireccion adds a second one, so each telephone lands on its own address.
            Clientes.Clientes_Direcciones(0).Telefono1 = "976111111"
            Clientes.Clientes_Direcciones.FindByIDClienteDireccion(Clientes.NuevaDireccion(IDCliente)).Telefono1 = "976222222"
            Clientes.Guardar()

            Using Ventanas As New Dialogos
                ' As fPrincipal.miExportacionMaestros_Click, with only customers chosen
                Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                Dim Exportacion As New fExportacionMaestros
                Exportacion.Show()
                For Each Casilla As String In {"chkArticulos", "chkFamilias", "chkTaxonomia", "chkClientes", "chkProveedores"}
                    ' All five boxes are set one by one, so only chkClientes ends up checked
                    ' whatever the form's defaults were.
                    Elemento(Of CheckEdit)(Exportacion, Casilla).Checked = (Casilla = "chkClientes")
                Next
                Pulsa(Exportacion, "btnAceptar")
                Ventanas.Espera(Function() Ventanas.Mensajes.Count = 1)
                Assert.Equal({"Exportacion Realizada Correctamente"}, Ventanas.Mensajes)
            End Using
            ' Earlier runs may have left files matching "Clientes *.xml" in the folder, so the
            ' newest by last write time is taken.
            Dim Fichero As String = Directory.GetFiles(Global.ElvaZa.Comun.DameRutaInstalacion() & "Exportacion Maestros", "Clientes *.xml").OrderBy(Function(f) File.GetLastWriteTime(f)).Last()
            Dim Xml As New Xml.XmlDocument
            Xml.Load(Fichero)
            Dim Cliente As Xml.XmlNode = Xml.SelectSingleNode("/Exportacion/Cliente[RazonSocial='Cliente exportado']")
            ' A telephone placed directly under Cliente would break the rule: the numbers are
            ' expected only under Direcciones/Direccion, in address order, first 976111111 and
            ' then 976222222.
            Assert.Null(Cliente.SelectSingleNode("Telefono1"))
            Assert.Equal({"976111111", "976222222"}, Cliente.SelectNodes("Direcciones/Direccion/Telefono1").Cast(Of Xml.XmlNode).Select(Function(n) n.InnerText))
        End Sub

    End Class

End Namespace
