Public Class fInicio

#Region "Load"

    ''' <summary>
    ''' Any exception from a load or fill step, including those rethrown by the RellenaListadoLink
    ''' methods, lands in this single Catch. It shows a message and skips every later step, so a
    ''' failing FacturasCompraDS1 load leaves all link lists unfilled.
    ''' </summary>
    Private Sub fInicio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The starting value comes from MostrarInicio; fInicio_FormClosed persists whatever
            ' the user leaves checked.
            chkMostrarInicio.Checked = MostrarInicio

            PedidosDS1.CargarPendiente()
            OrdenesCompraDS1.CargarPendiente()
            EfectosDS1.CargarImpagados()
            FacturasCompraDS1.CargarPendientes()
            FacturasVentaDS1.CargarPendientes()

            ' The fills must follow all five loads. RellenaListadoLinkFacturasVenta adds
            ' FacturasCompraDS1's row count into its header, so the purchase invoices have to be
            ' loaded already.
            RellenaListadoLinkPedidos()
            RellenaListadoLinkOCs()
            RellenaListadoLinkFacturasVenta()
            RellenaListadoLinkFacturasCompra()
            RellenaListadoLinkEfectos()

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fInicio_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Writes the checkbox value into the MostrarInicio node of Configuracion.agi under the
            ' installation path. If this fails, a message is shown and the form still closes.
            BRANOTRA.GestionXML.AsignaValorNodo(DameRutaInstalacion(), "Configuracion.agi", "Configuracion", "MostrarInicio", chkMostrarInicio.Checked)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Rellena Links"

    ''' <summary>
    ''' Shows the loaded Pedidos rows as links and appends the total to the header label. With zero
    ''' rows nothing changes, so the header has no count and the links keep their designer
    ''' visibility. The label text is appended rather than replaced, so a second call would add a
    ''' second count.
    ''' </summary>
    Private Sub RellenaListadoLinkPedidos()
        Try
            If PedidosDS1.Pedidos.Count > 0 Then
                lblCabeceraPedidos.Text += " (" & PedidosDS1.Pedidos.Count & ")"

                Dim I As Integer
                Dim LinkPedido As Object
                I = 0
                ' The loop stops at whichever limit is reached first. With 12 rows, links 1–9 get
                ' rows 0–8 and linkPedidosTodos is shown; with 5 rows, links 1–5 are filled and
                ' links 6–9 are untouched.
                While I < 9 And I < PedidosDS1.Pedidos.Count
                    ' Maps the row index to its fixed link control. LinkPedido is typed Object, so
                    ' the With block has to cast it to HyperLinkEdit.
                    Select Case I
                        Case 0 : LinkPedido = linkPedido1
                        Case 1 : LinkPedido = linkPedido2
                        Case 2 : LinkPedido = linkPedido3
                        Case 3 : LinkPedido = linkPedido4
                        Case 4 : LinkPedido = linkPedido5
                        Case 5 : LinkPedido = linkPedido6
                        Case 6 : LinkPedido = linkPedido7
                        Case 7 : LinkPedido = linkPedido8
                        Case 8 : LinkPedido = linkPedido9
                    End Select

                    With CType(LinkPedido, DevExpress.XtraEditors.HyperLinkEdit)
                        .Text = PedidosDS1.Pedidos(I).Codigo & " - " & PedidosDS1.Pedidos(I).NombreComercial
                        ' linkPedido_OpenLink reads this IDPedido back from the sender's Tag to
                        ' load the order.
                        .Tag = PedidosDS1.Pedidos(I).IDPedido
                        .Visible = True
                    End With

                    I += 1
                End While

                If PedidosDS1.Pedidos.Count > 9 Then
                    linkPedidosTodos.Visible = True
                End If
            End If

        Catch ex As Exception
            ' Passes the error on to fInicio_Load, which shows it.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the Pedidos list, with nine OC links and IDOrdenCompra kept in Tag.
    ''' </summary>
    Private Sub RellenaListadoLinkOCs()
        Try
            If OrdenesCompraDS1.Ordenes_Compra.Count > 0 Then
                lblCabeceraOCs.Text += " (" & OrdenesCompraDS1.Ordenes_Compra.Count & ")"

                Dim I As Integer
                Dim LinkOC As Object
                I = 0
                While I < 9 And I < OrdenesCompraDS1.Ordenes_Compra.Count
                    Select Case I
                        Case 0 : LinkOC = linkOC1
                        Case 1 : LinkOC = linkOC2
                        Case 2 : LinkOC = linkOC3
                        Case 3 : LinkOC = linkOC4
                        Case 4 : LinkOC = linkOC5
                        Case 5 : LinkOC = linkOC6
                        Case 6 : LinkOC = linkOC7
                        Case 7 : LinkOC = linkOC8
                        Case 8 : LinkOC = linkOC9
                    End Select

                    With CType(LinkOC, DevExpress.XtraEditors.HyperLinkEdit)
                        .Text = OrdenesCompraDS1.Ordenes_Compra(I).Codigo & " - " & OrdenesCompraDS1.Ordenes_Compra(I).NombreComercial
                        .Tag = OrdenesCompraDS1.Ordenes_Compra(I).IDOrdenCompra
                        .Visible = True
                    End With

                    I += 1
                End While

                If OrdenesCompraDS1.Ordenes_Compra.Count > 9 Then
                    linkOCTodos.Visible = True
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub RellenaListadoLinkFacturasVenta()
        Try
            If FacturasVentaDS1.Facturas_Venta.Count > 0 Then
                ' The header shows sales and purchase invoices together, so 3 sales and 6 purchase
                ' invoices show "(9)". The label is only updated inside this check, so with zero
                ' sales invoices no count appears even when purchase invoices exist.
                lblFacturas.Text += " (" & (FacturasVentaDS1.Facturas_Venta.Count + FacturasCompraDS1.Facturas_Compra.Count) & ")"

                Dim I As Integer
                Dim LinkFacturaVentas As Object
                I = 0
                ' Only four sales invoice links exist. For example, 6 rows fill links 1–4 and
                ' reveal linkFacturaVentasTodos.
                While I < 4 And I < FacturasVentaDS1.Facturas_Venta.Count
                    Select Case I
                        Case 0 : LinkFacturaVentas = linkFacturaVentas1
                        Case 1 : LinkFacturaVentas = linkFacturaVentas2
                        Case 2 : LinkFacturaVentas = linkFacturaVentas3
                        Case 3 : LinkFacturaVentas = linkFacturaVentas4
                    End Select

                    With CType(LinkFacturaVentas, DevExpress.XtraEditors.HyperLinkEdit)
                        .Text = FacturasVentaDS1.Facturas_Venta(I).Codigo & " - " & FacturasVentaDS1.Facturas_Venta(I).NombreComercial
                        .Tag = FacturasVentaDS1.Facturas_Venta(I).IDFacturaVenta
                        .Visible = True
                    End With

                    I += 1
                End While

                If FacturasVentaDS1.Facturas_Venta.Count > 4 Then
                    linkFacturaVentasTodos.Visible = True
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This method does not touch the header label; its count is already included in lblFacturas by
    ''' RellenaListadoLinkFacturasVenta.
    ''' </summary>
    Private Sub RellenaListadoLinkFacturasCompra()
        Try
            If FacturasCompraDS1.Facturas_Compra.Count > 0 Then

                Dim I As Integer
                Dim LinkFacturaCompras As Object
                I = 0
                ' The limit is four links, as for sales invoices, and IDFacturaCompra goes into
                ' Tag.
                While I < 4 And I < FacturasCompraDS1.Facturas_Compra.Count
                    Select Case I
                        Case 0 : LinkFacturaCompras = linkFacturaCompras1
                        Case 1 : LinkFacturaCompras = linkFacturaCompras2
                        Case 2 : LinkFacturaCompras = linkFacturaCompras3
                        Case 3 : LinkFacturaCompras = linkFacturaCompras4
                    End Select

                    With CType(LinkFacturaCompras, DevExpress.XtraEditors.HyperLinkEdit)
                        .Text = FacturasCompraDS1.Facturas_Compra(I).Codigo & " - " & FacturasCompraDS1.Facturas_Compra(I).NombreComercial
                        .Tag = FacturasCompraDS1.Facturas_Compra(I).IDFacturaCompra
                        .Visible = True
                    End With

                    I += 1
                End While

                If FacturasCompraDS1.Facturas_Compra.Count > 4 Then
                    linkFacturaComprasTodos.Visible = True
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Fills up to three links from the rows loaded by CargarImpagados. linkEfectoTodos appears
    ''' from the fourth row on.
    ''' </summary>
    Private Sub RellenaListadoLinkEfectos()
        Try
            If EfectosDS1.Efectos.Count > 0 Then
                lblEfectos.Text += " (" & EfectosDS1.Efectos.Count & ")"

                Dim I As Integer
                Dim LinkEfecto As Object
                I = 0
                While I < 3 And I < EfectosDS1.Efectos.Count
                    Select Case I
                        Case 0 : LinkEfecto = linkEfecto1
                        Case 1 : LinkEfecto = linkEfecto2
                        Case 2 : LinkEfecto = linkEfecto3
                    End Select

                    With CType(LinkEfecto, DevExpress.XtraEditors.HyperLinkEdit)
                        ' Unlike the other lists, the link text starts with IDEfecto instead of
                        ' Codigo and is followed by TempSujeto.
                        .Text = EfectosDS1.Efectos(I).IDEfecto & " - " & EfectosDS1.Efectos(I).TempSujeto
                        .Tag = EfectosDS1.Efectos(I).IDEfecto
                        .Visible = True
                    End With

                    I += 1
                End While

                If EfectosDS1.Efectos.Count > 3 Then
                    linkEfectoTodos.Visible = True
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Pedidos"

    ''' <summary>
    ''' One handler serves all nine order links and takes the ID from whichever link raised the
    ''' event. Cargar is called only when OpenForm returns True.
    ''' </summary>
    Private Sub linkPedido_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkPedido9.OpenLink, linkPedido8.OpenLink, linkPedido7.OpenLink, linkPedido6.OpenLink, linkPedido5.OpenLink, linkPedido4.OpenLink, linkPedido3.OpenLink, linkPedido2.OpenLink, linkPedido1.OpenLink
        Try
            Dim f As New fPedidos
            If OpenForm(f, CType(ParentForm, fPrincipal), True) Then
                f.Cargar(CType(sender, DevExpress.XtraEditors.HyperLinkEdit).Tag)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkPedidosTodos_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkPedidosTodos.OpenLink
        Try
            Dim f As New fPedidos
            If OpenForm(f, CType(ParentForm, fPrincipal), True) Then
                ' Passes every loaded ID, not only the nine shown as links, so the form receives
                ' the full list.
                f.Cargar(PedidosDS1.DameIDsCargados)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Ordenes de Compra"

    ''' <summary>
    ''' Opens fOrdenesCompra for the clicked link's IDOrdenCompra, loading it only when OpenForm
    ''' returns True.
    ''' </summary>
    Private Sub linkOC_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkOC9.OpenLink, linkOC8.OpenLink, linkOC7.OpenLink, linkOC6.OpenLink, linkOC5.OpenLink, linkOC4.OpenLink, linkOC3.OpenLink, linkOC2.OpenLink, linkOC1.OpenLink
        Try
            Dim f As New fOrdenesCompra
            If OpenForm(f, CType(ParentForm, fPrincipal), True) Then
                f.Cargar(CType(sender, DevExpress.XtraEditors.HyperLinkEdit).Tag)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkOCTodos_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkOCTodos.OpenLink
        Try
            Dim f As New fOrdenesCompra
            If OpenForm(f, CType(ParentForm, fPrincipal), True) Then
                ' Hands over all IDs loaded by CargarPendiente in fInicio_Load.
                f.Cargar(OrdenesCompraDS1.DameIDsCargados)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Facturas"

    ''' <summary>
    ''' Shared by the four sales invoice links; the Tag holds the IDFacturaVenta set in
    ''' RellenaListadoLinkFacturasVenta.
    ''' </summary>
    Private Sub linkFacturaVentas_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFacturaVentas4.OpenLink, linkFacturaVentas3.OpenLink, linkFacturaVentas2.OpenLink, linkFacturaVentas1.OpenLink
        Try
            Dim fc As New fFacturasVenta
            If OpenForm(fc, CType(ParentForm, fPrincipal), True) Then
                fc.Cargar(CType(sender, DevExpress.XtraEditors.HyperLinkEdit).Tag)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkFacturaVentasTodos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFacturaVentasTodos.OpenLink
        Try
            Dim fc As New fFacturasVenta
            If OpenForm(fc, CType(ParentForm, fPrincipal), True) Then
                ' Passes every loaded sales invoice ID, including rows beyond the four shown.
                fc.Cargar(FacturasVentaDS1.DameIDsCargados)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the four purchase invoice links; the Tag holds the IDFacturaCompra set in
    ''' RellenaListadoLinkFacturasCompra.
    ''' </summary>
    Private Sub linkFacturaCompras_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFacturaCompras4.OpenLink, linkFacturaCompras3.OpenLink, linkFacturaCompras2.OpenLink, linkFacturaCompras1.OpenLink
        Try
            Dim fc As New fFacturasCompra
            If OpenForm(fc, CType(ParentForm, fPrincipal), True) Then
                fc.Cargar(CType(sender, DevExpress.XtraEditors.HyperLinkEdit).Tag)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkFacturaComprasTodos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFacturaComprasTodos.OpenLink
        Try
            Dim fc As New fFacturasCompra
            If OpenForm(fc, CType(ParentForm, fPrincipal), True) Then
                ' Passes every loaded purchase invoice ID, including rows beyond the four shown.
                fc.Cargar(FacturasCompraDS1.DameIDsCargados)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Necesidad Aparatos"

    ''' <summary>
    ''' Opens fNecesidadAlmacen without passing any IDs. Nothing follows the open call, so its
    ''' return value is not used.
    ''' </summary>
    Private Sub linkArticulo_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkArticulo.OpenLink
        Try
            Dim s As New fNecesidadAlmacen
            OpenForm(s, CType(ParentForm, fPrincipal), True)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Efectos"

    ''' <summary>
    ''' Shared by the three Efectos links; the Tag holds the IDEfecto set in
    ''' RellenaListadoLinkEfectos.
    ''' </summary>
    Private Sub linkEfecto_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkEfecto1.OpenLink, linkEfecto2.OpenLink, linkEfecto3.OpenLink
        Try
            Dim f As New fEfectos
            If OpenForm(f, CType(ParentForm, fPrincipal), True) Then
                f.Cargar(CType(sender, DevExpress.XtraEditors.HyperLinkEdit).Tag)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkEfectoTodos_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkEfectoTodos.OpenLink
        Try
            Dim f As New fEfectos
            If OpenForm(f, CType(ParentForm, fPrincipal), True) Then
                ' Passes all IDs loaded by CargarImpagados, not only the three shown.
                f.Cargar(EfectosDS1.DameIDsCargados)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
