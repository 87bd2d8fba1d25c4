' The detail level of a grid with a LevelTree in the program's own forms under Xvfb, on the database of
' EnlaceDatos/Datos.vb: a delivery note added to a new invoice in fFacturasVenta, whose detail shows the note's lines.
Imports DevExpress.XtraGrid
Imports EnlaceDatos
Imports ElvaZa
Imports Pruebas.EnlaceDatosTests

Namespace FormulariosTests

    <Collection("WinForms")>
    Public Class DetalleTests
        Implements IClassFixture(Of Datos)

        Private ReadOnly Base As Datos

        Public Sub New(Base As Datos)
            Me.Base = Base
            Base.Usar()
            EnlaceDatos.Comun.IDUsuario = UsuariosDS.DameIDUsuario("admin", "admin")
        End Sub

        <Fact>
        Public Sub FacturasVenta_ElDetalleDelAlbaranMuestraSusLineas()
            ' A delivery note of the customer with two lines of the article, typed as its grid types them.
            Dim Albaranes As New AlbaranesVentaDS
            Dim IDAlbaran As Integer = Albaranes.Nuevo(False)
            Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).ClienteID = Base.IDCliente
            Dim Vista As New DataView(Albaranes.Albaranes_Venta_Lineas, "AlbaranVentaID=" & IDAlbaran, "", DataViewRowState.CurrentRows)
            For Each Cantidad As Decimal In {2D, 3D}
                Dim Linea As DataRowView = Albaranes.NuevaLinea(Vista, IDAlbaran)
                Linea("TempCodigo") = "00001"
                Linea("Cantidad") = Cantidad
                Linea.EndEdit()
            Next
            Albaranes.Guardar()
            IDAlbaran = CInt(Albaranes.DameIDsCargados()(0))

            Dim Principal As New fPrincipal
            Dim Formulario As New fFacturasVenta
            Using Ventanas As New Dialogos
                ' As fPrincipal's menu opens it: "+" makes the invoice, the customer's code is typed, and on the notes' tab
                ' "Añadir Albaran" adds the note chosen in the picker.
                Principal.Show()
                Global.ElvaZa.Comun.OpenForm(Formulario, Principal, True)
                Elemento(Of DevExpress.XtraEditors.DataNavigator)(Formulario, "DataNavigator1").Controls.OfType(Of Button).First(Function(b) b.AccessibleName = "Append").PerformClick()
                Elemento(Of DevExpress.XtraEditors.TextEdit)(Formulario, "linkClienteID").Text = CStr(Base.IDCliente)
                Elemento(Of DevExpress.XtraTab.XtraTabControl)(Formulario, "xtcFV").SelectedTabPage = Elemento(Of DevExpress.XtraTab.XtraTabPage)(Formulario, "tpAlbaranes")
                Application.DoEvents()
                Ventanas.Al(Of fMantenimiento)(Sub(f) TPVTests.Dialogos.Elegir(f, "IDAlbaranVenta", IDAlbaran))
                Pulsa(Formulario, "btnAñadirAlbaran")
                Application.DoEvents()
                Dim Detalle As GridControl = Elemento(Of GridControl)(Formulario, "dgAlbaranesDetalle")
                Dim Textos As String()() = Detalle.Rows.Cast(Of DataGridViewRow).Where(Function(f) Not f.IsNewRow).Select(Function(f) {CStr(f.Cells("colAlbLinTempCodigo").FormattedValue), CStr(f.Cells("colAlbLinCantidad").FormattedValue)}).ToArray()
                Formulario.Close()
                Principal.Hide()
                Assert.Equal({New String() {"00001", "2.00"}, New String() {"00001", "3.00"}}, Textos)
            End Using
        End Sub

    End Class

End Namespace
