' Document numbers from the company counters (EmpresaDS), as the documents take them when they are saved.
Imports EnlaceDatos

Namespace EnlaceDatosTests

    <Collection("Documentos")>
    Public Class EmpresaTests

        Private ReadOnly Datos As Datos

        Public Sub New(Datos As Datos)
            Me.Datos = Datos
            Datos.Usar()
        End Sub

        Private Function AlbaranesGuardados(Cuantos As Integer) As AlbaranesVentaDS
            Dim Albaranes As New AlbaranesVentaDS
            For i As Integer = 1 To Cuantos
                Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(Albaranes.Nuevo(False)).ClienteID = Datos.IDCliente
            Next
            Albaranes.Guardar()
            Return Albaranes
        End Function

        <Fact>
        Public Sub AlbaranesGuardadosJuntos_TomanNumerosSeguidos_YElContadorQuedaEnElSiguiente()
            ' The counter restarts at 1 while no code of this year is stored, so the year's first one goes alone.
            AlbaranesGuardados(1)
            Dim Codigos As List(Of String) = AlbaranesGuardados(2).Albaranes_Venta.Rows.Cast(Of AlbaranesVentaDS.Albaranes_VentaRow).Select(Function(a) a.Codigo).OrderBy(Function(c) c).ToList()

            Dim Año As String = Date.Today.ToString("yy")
            Assert.Matches("^AV" & Año & "\d{5}$", Codigos(0))
            Dim Primero As Integer = CInt(Codigos(0).Substring(4))
            Assert.Equal("AV" & Año & (Primero + 1).ToString("00000"), Codigos(1))
            Dim Empresa As New EmpresaDS
            Empresa.Cargar()
            Assert.Equal(Primero + 2, Empresa.Empresas(0).SigNumeroAlbaranVentas)
        End Sub

        <Fact>
        Public Sub ElContadorSigueConDocumentosDelAño_YVuelveA1EnElPrimeroDelAño()
            AlbaranesGuardados(1)
            Dim Empresa As New EmpresaDS
            Empresa.Cargar()
            Empresa.Empresas(0).SigNumeroAlbaranVentas = 7
            Empresa.Empresas(0).SigNumeroPedido = 7

            Assert.Equal(7, Empresa.GeneraNumAlbaranVenta())
            ' No order of this year yet.
            Assert.Equal(1, Empresa.GeneraNumPedido())
            Assert.Equal(2, Empresa.Empresas(0).SigNumeroPedido)
        End Sub

    End Class

End Namespace
