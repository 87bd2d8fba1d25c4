' A customer's effect through a remittance, as fRemesas and fEfectos move it: remitted, sent (with its accounting
' entries), then returned unpaid; effects selected in fRemesas taken back out of their remittance; a supplier's
' effect in a remittance's listing.
Imports EnlaceDatos
Imports Pruebas.FormulariosTests

Namespace EnlaceDatosTests

    <Collection("Documentos")>
    Public Class RemesasTests

        Private ReadOnly Datos As Datos

        Public Sub New(Datos As Datos)
            Me.Datos = Datos
            Datos.Usar()
        End Sub

        ''' <summary>
        ''' Saves an effect in cartera of Importe, puts it in a new remittance of a new bank (of account Cuenta), saves,
        ''' marks the remittance sent and saves again. Returns the remittance's DataSet, whose EfectosDS holds the effect.
        ''' </summary>
        Private Function RemesaEnviada(Importe As Decimal, ByRef IDEfecto As Integer, Optional Cuenta As String = "57200001") As RemesasDS
            Dim Efectos As New EfectosDS
            Efectos.Nuevo(EnumTipoEfecto.Cliente, FormasPagoDS.EnumFormasPagoEfectos.Giros, ClientesDS.IDTipoSujeto, Datos.IDCliente, Date.Today, Importe, Comun.SituacionEfectoCarteraID)
            Efectos.Guardar()

            Dim Remesas As RemesasDS = NuevaRemesa("Banco " & Importe, Cuenta)
            Dim IDRemesa As Integer = Remesas.Remesas(0).IDRemesa
            IDEfecto = CInt(Remesas.EfectosDS.Efectos.Select("Importe=" & Importe)(0)("IDEfecto"))
            Remesas.RemesarEfecto(IDEfecto, IDRemesa)
            Remesas.Guardar()
            Remesas.MarcarEnviada(Remesas.Remesas(0).IDRemesa)
            Remesas.Guardar()
            Return Remesas
        End Function

        ''' <summary>
        ''' A new remittance, not saved, of a new bank NombreBanco (of account Cuenta), in a RemesasDS whose EfectosDS holds
        ''' the effects saved so far and not remitted.
        ''' </summary>
        Private Shared Function NuevaRemesa(NombreBanco As String, Optional Cuenta As String = Nothing) As RemesasDS
            Dim Bancos As New BancosDS
            With Bancos.Bancos.FindByIDBanco(Bancos.Nuevo())
                .Nombre = NombreBanco
                If Cuenta IsNot Nothing Then .CuentaContable = Cuenta
            End With
            Bancos.Guardar()
            Dim Remesas As New RemesasDS
            Remesas.EfectosDS = New EfectosDS
            Remesas.Remesas.FindByIDRemesa(Remesas.Nuevo()).BancoID = CInt(Comun.ConsultaDevuelveValor("SELECT MAX(IDBanco) FROM Bancos", Comun.TipoValor.ID))
            Return Remesas
        End Function

        <Fact>
        Public Sub RemesaEnviada_ApuntaLaRemesaYSuEfecto_YYaNoAdmiteMasEfectos()
            Dim IDEfecto As Integer
            Dim Remesas As RemesasDS = RemesaEnviada(50D, IDEfecto)
            Dim IDRemesa As Integer = Remesas.Remesas(0).IDRemesa

            Dim Efectos As New EfectosDS
            Efectos.CargarRemesados()
            Assert.Equal(IDRemesa, Efectos.Efectos.FindByIDEfecto(IDEfecto).RemesaID)

            ' The bank's entry under the remittance, the customer's under the effect, both numbered once saved.
            Dim Asientos As New AsientosDS
            Asientos.CargarDocumento(TiposDocumento.Remesa, IDRemesa)
            Assert.Equal(1, Asientos.Asientos.Count)
            Assert.Equal("57200001", Asientos.Asientos(0).Cuenta)
            Assert.Equal(50D, Asientos.Asientos(0).Debe)
            Assert.Equal("R:" & IDRemesa, Asientos.Asientos(0).Concepto)
            Asientos.CargarDocumento(TiposDocumento.Efecto, IDEfecto)
            Assert.Equal(50D, Asientos.Asientos(0).Haber)
            Assert.StartsWith("R:" & IDRemesa & " E:" & IDEfecto & " S:Papel", Asientos.Asientos(0).Concepto)

            Dim Rechazada As Boolean
            AddHandler Remesas.onErrorModificadaEnviada, Sub() Rechazada = True
            Dim Otro As Integer = Remesas.EfectosDS.Nuevo(EnumTipoEfecto.Cliente, FormasPagoDS.EnumFormasPagoEfectos.Giros, ClientesDS.IDTipoSujeto, Datos.IDCliente, Date.Today, 7D, Comun.SituacionEfectoCarteraID)
            Remesas.RemesarEfecto(Otro, IDRemesa)
            Assert.True(Rechazada)
            Assert.True(Remesas.EfectosDS.Efectos.FindByIDEfecto(Otro).IsRemesaIDNull())
        End Sub

        <Fact>
        Public Sub EfectoImpagado_SaleDeLaRemesa_VuelveACartera_YApuntaSusGastos()
            Dim IDEfecto As Integer
            RemesaEnviada(30D, IDEfecto, "57200030")

            Dim Efectos As New EfectosDS
            Efectos.CargarRemesados()
            Efectos.DeclararImpagado(IDEfecto, 2D)
            Efectos.Guardar()

            Efectos.CargarRemesables()
            With Efectos.Efectos.FindByIDEfecto(IDEfecto)
                Assert.True(.Impagado)
                Assert.Equal(Comun.SituacionEfectoCarteraID, .SituacionID)
                Assert.Equal(32D, .TempImportePendiente)
            End With
            ' Customer, bank charges and bank: three lines of one entry, under the effect (with the remittance's);
            ' the bank's is the remittance's bank's account.
            Dim Asientos As New AsientosDS
            Asientos.CargarDocumento(AsientosDS.TiposPartidas.Efecto, IDEfecto)
            Assert.Equal(4, Asientos.Asientos.Count)
            Assert.Equal(1, Asientos.Asientos.Select("Concepto LIKE 'Imp. GB%' AND Debe=2").Length)
            Assert.Equal("57200030", Asientos.Asientos.Select("Concepto LIKE 'Imp. E%' AND Haber>0")(0)("Cuenta"))
        End Sub

        <Fact>
        Public Sub Formulario_BajarVariosEfectos_SacaDeLaRemesaLosSeleccionados()
            ' A remittance of three effects due on three days, opened in fRemesas.
            Dim Efectos As New EfectosDS
            For Dia As Integer = 1 To 3
                Efectos.Nuevo(EnumTipoEfecto.Cliente, FormasPagoDS.EnumFormasPagoEfectos.Giros, ClientesDS.IDTipoSujeto, Datos.IDCliente, Date.Today.AddDays(Dia), 80D + Dia, Comun.SituacionEfectoCarteraID)
            Next
            Efectos.Guardar()
            Dim Remesas As RemesasDS = NuevaRemesa("Banco de la remesa abierta")
            Dim IDRemesa As Integer = Remesas.Remesas(0).IDRemesa
            For Each Efecto As EfectosDS.EfectosRow In Remesas.EfectosDS.Efectos.Select("Importe IN (81, 82, 83)")
                Remesas.RemesarEfecto(Efecto.IDEfecto, IDRemesa)
            Next
            Remesas.Guardar()

            Using Ventanas As New Dialogos, Formulario As New Global.ElvaZa.fRemesas
                Formulario.Show()
                Formulario.Cargar(Remesas.Remesas(0).IDRemesa)
                Application.DoEvents()
                ' The first row clicked, the third Ctrl+clicked (and focused), then the down button.
                Dim Rejilla As DataGridView = Elemento(Of DataGridView)(Formulario, "dgEfectos")
                Rejilla.CurrentCell = Rejilla.Rows(2).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                Rejilla.ClearSelection()
                Rejilla.Rows(0).Selected = True
                Rejilla.Rows(2).Selected = True
                Pulsa(Formulario, "btnBajar")
                Assert.Equal({82D}, Rejilla.Rows.Cast(Of DataGridViewRow).Select(Function(f) CDec(CType(f.DataBoundItem, DataRowView)("Importe"))))
            End Using
        End Sub

        <Fact>
        Public Sub ListadoDeRemesa_EfectoDeProveedor_LlevaElTelefonoDelProveedor()
            ' A payment remittance of a supplier's effect, listed as AbrirInformeRemesa lists it.
            Dim IDProveedor As Integer = OrdenesCompraTests.NuevoProveedor("Proveedor del listado")
            Sql("UPDATE Proveedores SET Telefono1 = @p0 WHERE IDProveedor = @p1", "976100200", IDProveedor)
            Dim Remesas As RemesasDS = NuevaRemesa("Banco de pagos")
            Dim IDRemesa As Integer = Remesas.Remesas(0).IDRemesa
            Remesas.Remesas(0).TipoEfectoID = EnumTipoEfecto.Proveedor
            Remesas.RemesarEfecto(Remesas.EfectosDS.Nuevo(EnumTipoEfecto.Proveedor, FormasPagoDS.EnumFormasPagoEfectos.Giros, ProveedoresDS.IDTipoSujeto, IDProveedor, Date.Today, 64D, Comun.SituacionEfectoCarteraID), IDRemesa)
            Remesas.Guardar()

            Dim Listado As New RemesasDS
            Listado.CargarListado(New ArrayList From {Remesas.Remesas(0).IDRemesa})
            Assert.Equal("976100200", Listado.EfectosDS.Efectos.Select("Importe=64")(0)("TempTelefono"))
        End Sub

    End Class

End Namespace
