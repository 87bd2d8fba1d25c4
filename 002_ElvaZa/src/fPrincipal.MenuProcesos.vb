' Menu click handlers for the main window: each one either creates a form and hands it to OpenForm
' with this window, loads a data set for AbrirMantenimiento, or shows a selection dialog and, only
' on OK, passes its choices to one of the AbrirInforme routines. Every handler wraps its work in
' Try/Catch, so any exception ends in a message box titled with this window's caption instead of
' leaving the event. This includes a date string that fails to parse. The selection dialogs share
' one pattern: range defaults come from the current year, and the chosen end date is widened to
' 23:59:59 before the report call. The cash-movement screen is the only one this code shows
' directly, after its own permission check.
Imports System.Math

Imports EnlaceDatos.Pago.FormaPago
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar

Imports EnlaceWFP = EnlaceDatos.WinFormProcess

Partial Public Class fPrincipal
    Inherits System.Windows.Forms.Form


#Region " Menu Guardar, Borrar "

#Region " Productos "

    ''' <summary>
    ''' Pattern shared by the form-opening handlers: a fresh form instance is created on every click
    ''' and passed with this window and True to OpenForm. The catch hands the exception and the
    ''' window caption to MsgBox.
    ''' </summary>
    Private Sub miFamilias_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFamilias.Click
        Try
            Dim Familias As New fFamilias
            OpenForm(Familias, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miTaxonomia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miTaxonomia.Click
        Try
            Dim Taxonomia As New fTaxonomia
            OpenForm(Taxonomia, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Empresa "

    Private Sub miAlmacenes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAlmacenes.Click
        Try
            ' The data set is filled through Cargar before AbrirMantenimiento receives it, so the
            ' maintenance screen gets already-loaded data. If Cargar throws, AbrirMantenimiento is
            ' never reached.
            Dim Almacenes As New EnlaceDatos.AlmacenesDS

            Almacenes.Cargar()
            ' Receives the window caption rather than the window itself, plus True and False as
            ' its two flags.
            AbrirMantenimiento(Almacenes, Me.Text, True, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miAgentes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAgentes.Click
        Try
            Dim Agentes As New EnlaceDatos.AgentesDS

            ' Same load-then-open order as the warehouse handler; skipping Cargar would hand over
            ' an unfilled data set.
            Agentes.Cargar()
            AbrirMantenimiento(Agentes, Me.Text, True, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miEmpresa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miEmpresa.Click
        Try
            Dim Empresa As New fEmpresas
            OpenForm(Empresa, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Bancos "

    Private Sub miFormasPago_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFormasPago.Click
        Try
            Dim FormasPago As New fFormasPago
            OpenForm(FormasPago, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miBancos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miBancos.Click
        Try
            Dim Bancos As New fBancos
            OpenForm(Bancos, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#End Region

#Region " Menu Ventas "

    ''' <summary>
    ''' Sales document screens reuse the create-and-OpenForm pattern; no instance is kept between
    ''' clicks, so each click builds a new one.
    ''' </summary>
    Private Sub miPedidos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPedidos.Click
        Try
            Dim Pedidos As New fPedidos
            OpenForm(Pedidos, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miAlbaranesVenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAlbaranesVenta.Click
        Try
            Dim AlbaranesVenta As New fAlbaranesVenta
            OpenForm(AlbaranesVenta, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miFacturasVenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFacturasVenta.Click
        Try
            Dim FacturasVenta As New fFacturasVenta
            OpenForm(FacturasVenta, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miAbonosVenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAbonosVenta.Click
        Try
            Dim AbonosVenta As New fAbonosVenta
            OpenForm(AbonosVenta, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miAlbaranadoAutomatico_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAlbaranadoAutomatico.Click
        Try
            Dim AlbaranadoAutomatico As New fAlbaranadoAutomatico
            OpenForm(AlbaranadoAutomatico, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miFacturacionAutomatica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFacturacionAutomatica.Click
        Try
            Dim FacturacionAutomatica As New fFacturacionAutomatica
            OpenForm(FacturacionAutomatica, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Menu Compras "

    ''' <summary>
    ''' Purchase document screens follow the same create-and-OpenForm pattern as the sales ones.
    ''' </summary>
    Private Sub miOrdenesCompra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miOrdenesCompra.Click
        Try
            Dim OrdenesPago As New fOrdenesCompra
            OpenForm(OrdenesPago, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miAlbaranesCompra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAlbaranesCompra.Click
        Try
            Dim AlbaranesCompra As New fAlbaranesCompra
            OpenForm(AlbaranesCompra, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miFacturasCompra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFacturasCompra.Click
        Try
            Dim FacturasCompra As New fFacturasCompra
            OpenForm(FacturasCompra, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miAbonosCompra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAbonosCompra.Click
        Try
            Dim AbonosCompra As New fAbonosCompra
            OpenForm(AbonosCompra, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Menu Almacén "

    ''' <summary>
    ''' Warehouse screens use the same create-and-OpenForm pattern.
    ''' </summary>
    Private Sub miEstadoAlmacen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miEstadoAlmacen.Click
        Try
            Dim EstadoAlmacen As New fAlmacen
            OpenForm(EstadoAlmacen, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miHojasCarga_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miHojasCarga.Click
        Try
            Dim EstadoAlmacen As New fHojasCarga
            OpenForm(EstadoAlmacen, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Bound through Handles to the miNecesidadAlmacen item, so the method name does not match the
    ''' control it serves.
    ''' </summary>
    Private Sub miNecesidadArticulos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miNecesidadAlmacen.Click
        Try
            Dim Necesidad As New fNecesidadAlmacen
            OpenForm(Necesidad, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miTraspasoMaterial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miTraspasoMaterial.Click
        Try
            Dim TraspasoAlmacen As New fTraspasosAlmacen
            OpenForm(TraspasoAlmacen, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miDocumentosTraspaso_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDocumentosTraspaso.Click
        Try
            Dim DocumentosTraspaso As New fDocumentosTraspaso
            OpenForm(DocumentosTraspaso, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    'Opción de menú para montajes
    Private Sub miDocumentoMontaje_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDocumentoMontaje.Click
        Try
            Dim DocumentosMontaje As New fMontaje
            OpenForm(DocumentosMontaje, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Menu Contabilidad "

    ''' <summary>
    ''' Accounting screens open the same way, except the grouping and cash-movement handlers below.
    ''' </summary>
    Private Sub miEfectos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miEfectos.Click
        Try
            Dim Efectos As New fEfectos
            OpenForm(Efectos, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miRemesas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miRemesas.Click
        Try
            Dim Remesas As New fRemesas
            OpenForm(Remesas, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miCierreEfectos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miCierreEfectos.Click
        Try
            Dim CierreEfectos As New fCierreEfectos
            OpenForm(CierreEfectos, Me, True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miAgrupacionEfectos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAgrupacionEfectos.Click
        Try
            Dim AgrupacionEfectos As New fAgrupacionEfectos
            ' Unlike the other form handlers, this one passes False as the third OpenForm
            ' argument.
            OpenForm(AgrupacionEfectos, Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miMovimientosCaja_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMovimientosCaja.Click
        Try
            Dim MovimientosCaja As New fMovimientosCajaContable
            ' fPadre is assigned before the permission check, so it is already set whenever the
            ' form is shown.
            MovimientosCaja.fPadre = Me
            ' Permission is checked on the form instance cast to Form. With permission, ShowDialog
            ' shows it modally and this handler waits until it closes; without it, the form is
            ' never shown.
            If UsuarioTienePermiso(CType(MovimientosCaja, Form)) Then
                Call MovimientosCaja.ShowDialog()
            Else
                Microsoft.VisualBasic.MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            ' Only the exception's Message text is shown here, through the explicitly qualified
            ' Visual Basic MsgBox with an OK button. The other handlers pass the whole exception
            ' instead.
            Microsoft.VisualBasic.MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

#End Region

#Region " Menu Informes "

#Region " Clientes "

    Private Sub miListadoClientes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoClientes.Click
        Try
            ' Opens the customer listing directly with no selection dialog; only this window is
            ' passed.
            AbrirInformeListadoClientes(Me)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miListadoFacturacionAnualVentas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoFacturacionAnualVentas.Click
        Try
            ' Defaults span the whole current year; in 2024 the strings are "01/01/2024" and
            ' "31/12/2024". CDate parses them with the current culture, so a month-first culture
            ' cannot read "31/12/..." and the exception goes to the catch. The dialog starts in
            ' Años mode for Ventas.
            Dim SelFechaAño As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), _
                                                              fSeleccionDatosListados.SeleccionFechasAños.Años, _
                                                              fSeleccionDatosListados.SeleccionComprasVentas.Ventas, True, False, fSeleccionDatosFacturacion.Tipo.Ninguno, True)
            ' Nothing runs when the dialog closes with any result other than OK.
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                ' Hasta is turned to text and " 23:59:59" appended, so an end of 31/12/2024
                ' becomes 31/12/2024 23:59:59. Records timed later on that last day therefore stay
                ' in range. Both check boxes are read off the dialog after it closes.
                AbrirInformeFacturacionAnualVentas(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.FiltroFechasAños, Me, SelFechaAño.chkSinDesglose.Checked, SelFechaAño.chkMostrarBI.Checked)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miListadoGeneralVentas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoGeneralVentas.Click
        Try
            ' General listings use fSeleccionDatosListados in Fechas mode. The default runs from 1
            ' January of this year to today, not to 31 December.
            Dim SelFechaAño As New fSeleccionDatosListados(CDate("01/01/" & Date.Now.Year), Date.Today, _
                                                           fSeleccionDatosListados.SeleccionFechasAños.Fechas, _
                                                           fSeleccionDatosListados.SeleccionComprasVentas.Ventas, True)
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                ' Besides dates and subjects, this forwards the article, subfamily and grouping
                ' choices made in the dialog.
                AbrirInformeGeneralVentas(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.Articulos, SelFechaAño.SubFamilias, SelFechaAño.Agrupacion, SelFechaAño.FiltroFechasAños, Me)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Ventas "

    Private Sub miListadoPedidos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoPedidos.Click
        Try
            ' Fechas mode with Tipo.Pedido. The dialog's code range, CodigoDesde to CodigoHasta,
            ' is forwarded along with the dates.
            Dim SelFechaAño As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), _
                                                              fSeleccionDatosListados.SeleccionFechasAños.Fechas, _
                                                              fSeleccionDatosListados.SeleccionComprasVentas.Ventas, False, False, fSeleccionDatosFacturacion.Tipo.Pedido, False)
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                AbrirInformePedido(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.FiltroFechasAños, Me, SelFechaAño.CodigoDesde, SelFechaAño.CodigoHasta)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miListadoAlbaranesVenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoAlbaranesVenta.Click
        Try
            Dim bMatricial As Boolean = False
            ' bMatricial stays False unless MatricialAV is set. It becomes the Boolean just after
            ' the Ventas setting in the constructor.
            If MatricialAV Then bMatricial = True
            Dim SelFechaAño As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), _
                                                              fSeleccionDatosListados.SeleccionFechasAños.Fechas, _
                                                              fSeleccionDatosListados.SeleccionComprasVentas.Ventas, False, bMatricial, fSeleccionDatosFacturacion.Tipo.Albaran, False)
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                ' Unlike the order listing, this call also forwards the dialog's Previsualizar
                ' choice before the code range.
                AbrirInformeAlbaranVentas(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.FiltroFechasAños, Me, SelFechaAño.Previsualizar, SelFechaAño.CodigoDesde, SelFechaAño.CodigoHasta)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miListadoFacturasVenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoFacturasVenta.Click
        Try
            Dim bMatricial As Boolean = False
            ' Same flow as the albarán listing, but the flag comes from MatricialFV and the type
            ' is Tipo.Factura.
            If MatricialFV Then bMatricial = True
            Dim SelFechaAño As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), _
                                                              fSeleccionDatosListados.SeleccionFechasAños.Fechas, _
                                                              fSeleccionDatosListados.SeleccionComprasVentas.Ventas, False, bMatricial, fSeleccionDatosFacturacion.Tipo.Factura, False)
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                AbrirInformeFacturaVentas(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.FiltroFechasAños, Me, SelFechaAño.Previsualizar, SelFechaAño.CodigoDesde, SelFechaAño.CodigoHasta)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#End Region

#Region " Menu TPV "

    Private Sub miMovimientosCajaTPV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMovimientosCajaTPV.Click
        Try
            ' The TPV cash-movement report opens without a selection dialog; only this window is
            ' passed.
            AbrirInformeListadoMovimientosCajaTPV(Me)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Menu Compras "

#Region " Proveedores "

    Private Sub miListadoProveedores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoProveedores.Click
        Try
            ' Like the customer listing, the supplier listing opens with no selection dialog.
            AbrirInformeListadoProveedores(Me)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miListadoFacturacionAnualCompras_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoFacturacionAnualCompras.Click
        Try
            ' Compras counterpart of the annual sales listing, also in Años mode over the whole
            ' year. Its first Boolean is False where the sales version passes True.
            Dim SelFechaAño As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), _
                                                              fSeleccionDatosListados.SeleccionFechasAños.Años, _
                                                              fSeleccionDatosListados.SeleccionComprasVentas.Compras, False, False, fSeleccionDatosFacturacion.Tipo.Ninguno, True)
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                ' Only chkMostrarBI is forwarded; this report call takes no chkSinDesglose value,
                ' unlike the sales version.
                AbrirInformeFacturacionAnualCompras(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.FiltroFechasAños, Me, SelFechaAño.chkMostrarBI.Checked)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miListadoGeneralCompras_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoGeneralCompras.Click
        Try
            ' Same defaults as the general sales listing, from 1 January to today, but with the
            ' Compras setting.
            Dim SelFechaAño As New fSeleccionDatosListados(CDate("01/01/" & Date.Now.Year), Date.Today, _
                                                           fSeleccionDatosListados.SeleccionFechasAños.Fechas, _
                                                           fSeleccionDatosListados.SeleccionComprasVentas.Compras, True)
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                ' Forwards the same article, subfamily and grouping choices as the sales version,
                ' with the end date widened to 23:59:59.
                AbrirInformeGeneralCompras(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.Articulos, SelFechaAño.SubFamilias, SelFechaAño.Agrupacion, SelFechaAño.FiltroFechasAños, Me)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Compras "

    Private Sub miListadoOrdenesCompra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoOrdenesCompra.Click
        Try
            ' Purchase orders reuse Tipo.Pedido with the Compras setting over the whole current
            ' year, in Fechas mode.
            Dim SelFechaAño As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), _
                                                              fSeleccionDatosListados.SeleccionFechasAños.Fechas, _
                                                              fSeleccionDatosListados.SeleccionComprasVentas.Compras, False, False, fSeleccionDatosFacturacion.Tipo.Pedido, False)
            If SelFechaAño.ShowDialog = DialogResult.OK Then
                ' Like the sales order listing, this forwards the code range but no Previsualizar
                ' value.
                AbrirInformeOrdenCompra(SelFechaAño.Desde, CDate(SelFechaAño.Hasta & " 23:59:59"), SelFechaAño.Años, SelFechaAño.Sujetos, SelFechaAño.FiltroFechasAños, Me, SelFechaAño.CodigoDesde, SelFechaAño.CodigoHasta)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#End Region

End Class
