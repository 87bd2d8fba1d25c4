#Region " Imports "

Imports System.Drawing.Printing

#End Region

Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Load "

    ''' <summary>
    ''' Fills every list and all ten custom field slots of each type first, then calls
    ''' CargaConfiguracion and returns to the first page. Steps run in order inside one Try, so a
    ''' failure at any step leaves every later control unfilled.
    ''' </summary>
    Private Sub fConfiguracion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Every step below shares this single Try. The first exception skips all remaining steps
        ' and goes to the Catch at the end.
        Try

            ' With the tab headers hidden, the user cannot click between pages. The selected page
            ' changes only when code sets it.
            xtcConfiguracion.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
            ' The radio-group menu starts on its "General" item.
            rgMenu.EditValue = "General"


            ' The two suggestion datasets are filled here, before CargaConfiguracion later assigns
            ' cboSugerenciaCodigo and cboSugerenciaMovimientos their stored values.
            SugerenciaCodigosDS1.Cargar()
            SugerenciaMovimientosDS1.Cargar()

            ' The users, permissions and warehouses datasets are loaded here. UsuariosDS1 is the
            ' same instance that tsbGrabar_Click later saves with Guardar.
            UsuariosDS1.Cargar()
            PermisosDS1.Cargar()
            AlmacenesDS1.Cargar()

            ' ActualizaCambiosPantalla runs once the users, permissions and warehouses above are
            ' loaded, and before any lookup list or custom field is filled.
            ActualizaCambiosPantalla()

            ' The combo holds the enum values themselves, not their text. Load adds them once for
            ' each form instance.
            Me.cboDecimales.Properties.Items.Add(Comun.eDecimales.Dos)
            ' Items are appended, Dos first and then Cuatro, so Dos is at index 0.
            ' CargaConfiguracion selects between these items only when DameNumDecimales returns a
            ' non-zero value.
            Me.cboDecimales.Properties.Items.Add(Comun.eDecimales.Cuatro)

            ' The banks dataset is filled with CargarMantenimiento rather than Cargar.
            BancosDS1.CargarMantenimiento()

            ' The client and TPV lists both pass 1, while the supplier list passes 2.
            FormasPagoDSClientes.CargarTipoEfecto(1)
            ' The suppliers' list passes 2. The customers' list above and the TPV list below both
            ' pass 1.
            FormasPagoDSProveed.CargarTipoEfecto(2)
            ' The TPV lookup has its own dataset even though it is loaded with the same argument
            ' as the customers' one. Each of the three payment-method combos therefore works on
            ' its own list.
            FormasPagoTPVDS.CargarTipoEfecto(1)

            Dim dialogo As New PrintDialog

            ' Adds each installed printer's name as a string. With no printers installed, Count is
            ' 0, the loop does not run and the combo stays empty.
            For i As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1
                ' InstalledPrinters returns each printer name as a string. These names are what
                ' CargaConfiguracion later matches when it writes Comun.ImpMatricial into
                ' cboImpresoras.Text.
                Me.cboImpresoras.Properties.Items.Add(PrinterSettings.InstalledPrinters(i))
            Next


            ' This must run before any DameTexto or DameActivo call, because all eighty text and
            ' check box pairs below are read from it.
            ParametrizablesDS1.Cargar()

            ' Slot numbers run from 1 to 10 for each type, not from 0. Each control's number must
            ' match the number passed here, or a field would show another slot's name or flag.
            Me.txtArticulo1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 1)
            ' Each text assignment that changes a box's text fires txtParametrizable_TextChanged,
            ' which enables or disables the matching check box and unticks it when the caption is
            ' empty.
            Me.txtArticulo2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 2)
            Me.txtArticulo3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 3)
            Me.txtArticulo4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 4)
            Me.txtArticulo5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 5)
            Me.txtArticulo6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 6)
            Me.txtArticulo7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 7)
            Me.txtArticulo8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 8)
            Me.txtArticulo9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 9)
            Me.txtArticulo10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Articulo, 10)
            ' The check boxes are assigned after all ten texts of their type. The stored Activo
            ' flag is therefore the last value written, after TextChanged has run.
            Me.chkArticulo1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 1)
            Me.chkArticulo2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 2)
            Me.chkArticulo3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 3)
            Me.chkArticulo4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 4)
            Me.chkArticulo5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 5)
            Me.chkArticulo6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 6)
            Me.chkArticulo7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 7)
            Me.chkArticulo8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 8)
            Me.chkArticulo9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 9)
            Me.chkArticulo10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Articulo, 10)

            ' Customer slots use Tipo.Cliente. Their check boxes below follow the chkClientes
            ' naming that txtParametrizable_TextChanged maps to.
            Me.txtCliente1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 1)
            Me.txtCliente2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 2)
            Me.txtCliente3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 3)
            Me.txtCliente4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 4)
            Me.txtCliente5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 5)
            Me.txtCliente6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 6)
            Me.txtCliente7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 7)
            Me.txtCliente8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 8)
            Me.txtCliente9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 9)
            Me.txtCliente10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Cliente, 10)

            ' The check boxes here are named chkClientes while the text boxes are named
            ' txtCliente, so a search for one name will not find the other.
            Me.chkClientes1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 1)
            Me.chkClientes2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 2)
            Me.chkClientes3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 3)
            Me.chkClientes4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 4)
            Me.chkClientes5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 5)
            Me.chkClientes6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 6)
            Me.chkClientes7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 7)
            Me.chkClientes8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 8)
            Me.chkClientes9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 9)
            Me.chkClientes10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Cliente, 10)


            ' Supplier slots use Tipo.Proveedor. Here txtProveedor and chkProveedor share the same
            ' stem, so the plain txt to chk replacement finds the box.
            Me.txtProveedor1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 1)
            Me.txtProveedor2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 2)
            Me.txtProveedor3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 3)
            Me.txtProveedor4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 4)
            Me.txtProveedor5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 5)
            Me.txtProveedor6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 6)
            Me.txtProveedor7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 7)
            Me.txtProveedor8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 8)
            Me.txtProveedor9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 9)
            Me.txtProveedor10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Proveedor, 10)

            ' As with every type, slot n of the check boxes reads the same slot number as
            ' txtProveedor n above.
            Me.chkProveedor1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 1)
            Me.chkProveedor2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 2)
            Me.chkProveedor3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 3)
            Me.chkProveedor4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 4)
            Me.chkProveedor5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 5)
            Me.chkProveedor6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 6)
            Me.chkProveedor7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 7)
            Me.chkProveedor8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 8)
            Me.chkProveedor9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 9)
            Me.chkProveedor10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Proveedor, 10)

            ' Order slots use Tipo.Pedido.
            Me.txtPedido1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 1)
            Me.txtPedido2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 2)
            Me.txtPedido3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 3)
            Me.txtPedido4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 4)
            Me.txtPedido5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 5)
            Me.txtPedido6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 6)
            Me.txtPedido7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 7)
            Me.txtPedido8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 8)
            Me.txtPedido9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 9)
            Me.txtPedido10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Pedido, 10)

            ' Each chkPedido box reads DameActivo for the slot with its own number.
            Me.chkPedido1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 1)
            Me.chkPedido2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 2)
            Me.chkPedido3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 3)
            Me.chkPedido4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 4)
            Me.chkPedido5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 5)
            Me.chkPedido6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 6)
            Me.chkPedido7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 7)
            Me.chkPedido8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 8)
            Me.chkPedido9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 9)
            Me.chkPedido10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Pedido, 10)

            ' The AV controls use Tipo.AlbaranVenta. The txtAV to chkAV mapping in
            ' txtParametrizable_TextChanged depends on both sets sharing the AV stem.
            Me.txtAV1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 1)
            Me.txtAV2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 2)
            Me.txtAV3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 3)
            Me.txtAV4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 4)
            Me.txtAV5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 5)
            Me.txtAV6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 6)
            Me.txtAV7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 7)
            Me.txtAV8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 8)
            Me.txtAV9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 9)
            Me.txtAV10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranVenta, 10)

            ' Slot n of chkAV reads the same slot number as txtAV n.
            Me.chkAV1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 1)
            Me.chkAV2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 2)
            Me.chkAV3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 3)
            Me.chkAV4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 4)
            Me.chkAV5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 5)
            Me.chkAV6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 6)
            Me.chkAV7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 7)
            Me.chkAV8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 8)
            Me.chkAV9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 9)
            Me.chkAV10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranVenta, 10)

            ' The FV controls use Tipo.FacturaVenta.
            Me.txtFV1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 1)
            Me.txtFV2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 2)
            Me.txtFV3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 3)
            Me.txtFV4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 4)
            Me.txtFV5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 5)
            Me.txtFV6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 6)
            Me.txtFV7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 7)
            Me.txtFV8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 8)
            Me.txtFV9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 9)
            Me.txtFV10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaVenta, 10)

            ' Slot n of chkFV reads the same slot number as txtFV n.
            Me.chkFV1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 1)
            Me.chkFV2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 2)
            Me.chkFV3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 3)
            Me.chkFV4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 4)
            Me.chkFV5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 5)
            Me.chkFV6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 6)
            Me.chkFV7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 7)
            Me.chkFV8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 8)
            Me.chkFV9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 9)
            Me.chkFV10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaVenta, 10)

            ' The OC controls use Tipo.Compra. The control prefix does not match the enum member's
            ' name.
            Me.txtOC1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 1)
            Me.txtOC2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 2)
            Me.txtOC3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 3)
            Me.txtOC4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 4)
            Me.txtOC5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 5)
            Me.txtOC6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 6)
            Me.txtOC7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 7)
            Me.txtOC8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 8)
            Me.txtOC9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 9)
            Me.txtOC10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Compra, 10)

            ' Slot n of chkOC reads the same slot number as txtOC n.
            Me.chkOC1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 1)
            Me.chkOC2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 2)
            Me.chkOC3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 3)
            Me.chkOC4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 4)
            Me.chkOC5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 5)
            Me.chkOC6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 6)
            Me.chkOC7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 7)
            Me.chkOC8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 8)
            Me.chkOC9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 9)
            Me.chkOC10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Compra, 10)

            ' The AC controls use Tipo.AlbaranCompra.
            Me.txtAC1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 1)
            Me.txtAC2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 2)
            Me.txtAC3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 3)
            Me.txtAC4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 4)
            Me.txtAC5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 5)
            Me.txtAC6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 6)
            Me.txtAC7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 7)
            Me.txtAC8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 8)
            Me.txtAC9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 9)
            Me.txtAC10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.AlbaranCompra, 10)

            ' Slot n of chkAC reads the same slot number as txtAC n.
            Me.chkAC1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 1)
            Me.chkAC2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 2)
            Me.chkAC3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 3)
            Me.chkAC4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 4)
            Me.chkAC5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 5)
            Me.chkAC6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 6)
            Me.chkAC7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 7)
            Me.chkAC8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 8)
            Me.chkAC9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 9)
            Me.chkAC10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.AlbaranCompra, 10)

            ' The FC controls use Tipo.FacturaCompra.
            Me.txtFC1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 1)
            Me.txtFC2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 2)
            Me.txtFC3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 3)
            Me.txtFC4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 4)
            Me.txtFC5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 5)
            Me.txtFC6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 6)
            Me.txtFC7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 7)
            Me.txtFC8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 8)
            Me.txtFC9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 9)
            Me.txtFC10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.FacturaCompra, 10)

            ' Slot n of chkFC reads the same slot number as txtFC n.
            Me.chkFC1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 1)
            Me.chkFC2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 2)
            Me.chkFC3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 3)
            Me.chkFC4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 4)
            Me.chkFC5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 5)
            Me.chkFC6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 6)
            Me.chkFC7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 7)
            Me.chkFC8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 8)
            Me.chkFC9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 9)
            Me.chkFC10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.FacturaCompra, 10)

            ' Assembly slots follow the same 1 to 10 pairing. chkMontaje1 and txtMontaje1 fill
            ' slot 1.
            Me.txtMontaje1.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 1)
            ' Montaje is the tenth type. Ten types of ten slots give one hundred text and check
            ' box pairs read from ParametrizablesDS1 in this method.
            Me.txtMontaje2.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 2)
            Me.txtMontaje3.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 3)
            Me.txtMontaje4.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 4)
            Me.txtMontaje5.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 5)
            Me.txtMontaje6.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 6)
            Me.txtMontaje7.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 7)
            Me.txtMontaje8.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 8)
            Me.txtMontaje9.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 9)
            Me.txtMontaje10.Text = ParametrizablesDS1.DameTexto(ParametrizablesDS.Tipo.Montaje, 10)

            ' These check boxes close the custom-field block. Any type added later needs both a
            ' block here and its text boxes in the Handles list of txtParametrizable_TextChanged.
            Me.chkMontaje1.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 1)
            Me.chkMontaje2.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 2)
            Me.chkMontaje3.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 3)
            Me.chkMontaje4.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 4)
            Me.chkMontaje5.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 5)
            Me.chkMontaje6.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 6)
            Me.chkMontaje7.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 7)
            Me.chkMontaje8.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 8)
            Me.chkMontaje9.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 9)
            Me.chkMontaje10.Checked = ParametrizablesDS1.DameActivo(ParametrizablesDS.Tipo.Montaje, 10)

            ' CargaNombresCaption runs after Cargar and before CargaConfiguracion.
            ColumnasMantenimientoDS1.Cargar()
            ' ColumnasMantenimientoDS1 is the dataset that the search-column buttons later change
            ' and that tsbGrabar_Click saves through Actualizar.
            ColumnasMantenimientoDS1.CargaNombresCaption()

            ' Called only after users, permissions, warehouses, banks, payment methods, printers,
            ' custom fields and columns are loaded, and after cboDecimales and cboImpresoras have
            ' their items.
            CargaConfiguracion()

            ' ToolTips rethrows its errors. A failure there lands in the Catch below and skips the
            ' page loop, so the form is not reset to page 0.
            ToolTips()

            ' Selects each page in turn so that every page is shown once during load. Controls on
            ' a WinForms page that has never been shown may not have their handles created or
            ' their bindings applied yet.
            For i As Integer = 0 To Me.xtcConfiguracion.TabPages.Count - 1
                ' Each index from 0 to Count - 1 is selected once. With no pages the loop does not
                ' run, and the line after it still selects index 0.
                Me.xtcConfiguracion.SelectedTabPageIndex = i
            Next

            ' Leaves the form on the first page. Without this line, it would stay on whichever
            ' page the loop visited last.
            Me.xtcConfiguracion.SelectedTabPageIndex = 0

        Catch ex As Exception
            ' Any exception is shown to the user and the form still opens. Controls that come
            ' after the failing step keep their designer defaults.
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

#End Region

End Class
