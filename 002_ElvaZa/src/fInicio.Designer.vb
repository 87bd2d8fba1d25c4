<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInicio
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fInicio))
        Me.bsPedidos = New System.Windows.Forms.BindingSource(Me.components)
        Me.PedidosDS1 = New EnlaceDatos.PedidosDS
        Me.OrdenesCompraDS1 = New EnlaceDatos.OrdenesCompraDS
        Me.bsOrdenesCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblFacturas = New DevExpress.XtraEditors.LabelControl
        Me.lblCabeceraPedidos = New DevExpress.XtraEditors.LabelControl
        Me.lblEfectos = New DevExpress.XtraEditors.LabelControl
        Me.lblCabeceraOCs = New DevExpress.XtraEditors.LabelControl
        Me.lblArticulos = New DevExpress.XtraEditors.LabelControl
        Me.linkPedido1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido4 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido5 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido6 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido7 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido8 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedido9 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkPedidosTodos = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC4 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC5 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC6 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC7 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC8 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOC9 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkOCTodos = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkArticulo = New DevExpress.XtraEditors.HyperLinkEdit
        Me.chkMostrarInicio = New DevExpress.XtraEditors.CheckEdit
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.linkFacturaCompras4 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaComprasTodos = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaCompras3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaCompras2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaCompras1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaVentas4 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkEfectoTodos = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkEfecto3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkEfecto2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkEfecto1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaVentasTodos = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaVentas3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaVentas2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFacturaVentas1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.EfectosDS1 = New EnlaceDatos.EfectosDS
        Me.FacturasCompraDS1 = New EnlaceDatos.FacturasCompraDS
        Me.FacturasVentaDS1 = New EnlaceDatos.FacturasVentaDS
        Me.bsEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsFacturasCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsFacturasVenta = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOrdenesCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedidosTodos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOCTodos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkArticulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMostrarInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.linkFacturaCompras4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaComprasTodos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaCompras3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaCompras2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaCompras1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaVentas4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkEfectoTodos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkEfecto3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkEfecto2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkEfecto1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaVentasTodos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaVentas3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaVentas2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFacturaVentas1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFacturasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFacturasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsPedidos
        '
        Me.bsPedidos.DataMember = "Pedidos"
        Me.bsPedidos.DataSource = Me.PedidosDS1
        '
        'PedidosDS1
        '
        Me.PedidosDS1.CampoCabecera = "Codigo"
        Me.PedidosDS1.ColumnaAgrupacion = ""
        Me.PedidosDS1.ColumnaDevolver = "IDPedido"
        Me.PedidosDS1.ColumnaOrdenacion = "FechaAlta"
        Me.PedidosDS1.ColumnasMantenimiento = CType(resources.GetObject("PedidosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.PedidosDS1.DataSetName = "PedidosDS"
        Me.PedidosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.PedidosDS1.TablaMantenimiento = Me.PedidosDS1.Pedidos
        Me.PedidosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'OrdenesCompraDS1
        '
        Me.OrdenesCompraDS1.CampoCabecera = "Codigo"
        Me.OrdenesCompraDS1.ColumnaAgrupacion = ""
        Me.OrdenesCompraDS1.ColumnaDevolver = "IDOrdenCompra"
        Me.OrdenesCompraDS1.ColumnaOrdenacion = "FechaAlta"
        Me.OrdenesCompraDS1.ColumnasMantenimiento = CType(resources.GetObject("OrdenesCompraDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.OrdenesCompraDS1.DataSetName = "OrdenesCompraDS"
        Me.OrdenesCompraDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.OrdenesCompraDS1.TablaMantenimiento = Me.OrdenesCompraDS1.Ordenes_Compra
        Me.OrdenesCompraDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'bsOrdenesCompra
        '
        Me.bsOrdenesCompra.DataMember = "Ordenes_Compra"
        Me.bsOrdenesCompra.DataSource = Me.OrdenesCompraDS1
        '
        'lblFacturas
        '
        Me.lblFacturas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFacturas.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblFacturas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFacturas.Appearance.Options.UseBackColor = True
        Me.lblFacturas.Appearance.Options.UseFont = True
        Me.lblFacturas.Location = New System.Drawing.Point(500, 176)
        Me.lblFacturas.Name = "lblFacturas"
        Me.lblFacturas.Size = New System.Drawing.Size(115, 13)
        Me.lblFacturas.TabIndex = 3
        Me.lblFacturas.Text = "Facturas Pendientes"
        '
        'lblCabeceraPedidos
        '
        Me.lblCabeceraPedidos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCabeceraPedidos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCabeceraPedidos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabeceraPedidos.Appearance.Options.UseBackColor = True
        Me.lblCabeceraPedidos.Appearance.Options.UseFont = True
        Me.lblCabeceraPedidos.Location = New System.Drawing.Point(57, 176)
        Me.lblCabeceraPedidos.Name = "lblCabeceraPedidos"
        Me.lblCabeceraPedidos.Size = New System.Drawing.Size(110, 13)
        Me.lblCabeceraPedidos.TabIndex = 0
        Me.lblCabeceraPedidos.Text = "Pedidos Pendientes"
        '
        'lblEfectos
        '
        Me.lblEfectos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblEfectos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblEfectos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblEfectos.Appearance.Options.UseBackColor = True
        Me.lblEfectos.Appearance.Options.UseFont = True
        Me.lblEfectos.Location = New System.Drawing.Point(391, 465)
        Me.lblEfectos.Name = "lblEfectos"
        Me.lblEfectos.Size = New System.Drawing.Size(108, 13)
        Me.lblEfectos.TabIndex = 4
        Me.lblEfectos.Text = "Efectos Impagados"
        '
        'lblCabeceraOCs
        '
        Me.lblCabeceraOCs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCabeceraOCs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCabeceraOCs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabeceraOCs.Appearance.Options.UseBackColor = True
        Me.lblCabeceraOCs.Appearance.Options.UseFont = True
        Me.lblCabeceraOCs.Location = New System.Drawing.Point(275, 176)
        Me.lblCabeceraOCs.Name = "lblCabeceraOCs"
        Me.lblCabeceraOCs.Size = New System.Drawing.Size(177, 13)
        Me.lblCabeceraOCs.TabIndex = 5
        Me.lblCabeceraOCs.Text = "Órdenes de Compra Pendientes"
        '
        'lblArticulos
        '
        Me.lblArticulos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblArticulos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblArticulos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArticulos.Appearance.Options.UseBackColor = True
        Me.lblArticulos.Appearance.Options.UseFont = True
        Me.lblArticulos.Location = New System.Drawing.Point(57, 466)
        Me.lblArticulos.Name = "lblArticulos"
        Me.lblArticulos.Size = New System.Drawing.Size(133, 13)
        Me.lblArticulos.TabIndex = 6
        Me.lblArticulos.Text = "Artículos con Necesidad"
        '
        'linkPedido1
        '
        Me.linkPedido1.EditValue = "Link Pedido 1"
        Me.linkPedido1.Location = New System.Drawing.Point(57, 198)
        Me.linkPedido1.Name = "linkPedido1"
        Me.linkPedido1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido1.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido1.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido1.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido1.TabIndex = 8
        Me.linkPedido1.Visible = False
        '
        'linkPedido2
        '
        Me.linkPedido2.EditValue = "Link Pedido 2"
        Me.linkPedido2.Location = New System.Drawing.Point(57, 222)
        Me.linkPedido2.Name = "linkPedido2"
        Me.linkPedido2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido2.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido2.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido2.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido2.TabIndex = 9
        Me.linkPedido2.Visible = False
        '
        'linkPedido3
        '
        Me.linkPedido3.EditValue = "Link Pedido 3"
        Me.linkPedido3.Location = New System.Drawing.Point(57, 246)
        Me.linkPedido3.Name = "linkPedido3"
        Me.linkPedido3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido3.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido3.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido3.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido3.TabIndex = 10
        Me.linkPedido3.Visible = False
        '
        'linkPedido4
        '
        Me.linkPedido4.EditValue = "Link Pedido 4"
        Me.linkPedido4.Location = New System.Drawing.Point(57, 270)
        Me.linkPedido4.Name = "linkPedido4"
        Me.linkPedido4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido4.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido4.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido4.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido4.TabIndex = 11
        Me.linkPedido4.Visible = False
        '
        'linkPedido5
        '
        Me.linkPedido5.EditValue = "Link Pedido 5"
        Me.linkPedido5.Location = New System.Drawing.Point(57, 294)
        Me.linkPedido5.Name = "linkPedido5"
        Me.linkPedido5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido5.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido5.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido5.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido5.TabIndex = 12
        Me.linkPedido5.Visible = False
        '
        'linkPedido6
        '
        Me.linkPedido6.EditValue = "Link Pedido 6"
        Me.linkPedido6.Location = New System.Drawing.Point(57, 318)
        Me.linkPedido6.Name = "linkPedido6"
        Me.linkPedido6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido6.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido6.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido6.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido6.TabIndex = 13
        Me.linkPedido6.Visible = False
        '
        'linkPedido7
        '
        Me.linkPedido7.EditValue = "Link Pedido 7"
        Me.linkPedido7.Location = New System.Drawing.Point(57, 342)
        Me.linkPedido7.Name = "linkPedido7"
        Me.linkPedido7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido7.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido7.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido7.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido7.TabIndex = 14
        Me.linkPedido7.Visible = False
        '
        'linkPedido8
        '
        Me.linkPedido8.EditValue = "Link Pedido 8"
        Me.linkPedido8.Location = New System.Drawing.Point(57, 366)
        Me.linkPedido8.Name = "linkPedido8"
        Me.linkPedido8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido8.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido8.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido8.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido8.TabIndex = 15
        Me.linkPedido8.Visible = False
        '
        'linkPedido9
        '
        Me.linkPedido9.EditValue = "Link Pedido 9"
        Me.linkPedido9.Location = New System.Drawing.Point(57, 390)
        Me.linkPedido9.Name = "linkPedido9"
        Me.linkPedido9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido9.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido9.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedido9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido9.Size = New System.Drawing.Size(190, 18)
        Me.linkPedido9.TabIndex = 16
        Me.linkPedido9.Visible = False
        '
        'linkPedidosTodos
        '
        Me.linkPedidosTodos.EditValue = ">> mas... Cargar Todos"
        Me.linkPedidosTodos.Location = New System.Drawing.Point(57, 414)
        Me.linkPedidosTodos.Name = "linkPedidosTodos"
        Me.linkPedidosTodos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedidosTodos.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedidosTodos.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedidosTodos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkPedidosTodos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedidosTodos.Size = New System.Drawing.Size(190, 18)
        Me.linkPedidosTodos.TabIndex = 17
        Me.linkPedidosTodos.Visible = False
        '
        'linkOC1
        '
        Me.linkOC1.EditValue = "Link Orden de Compra 1"
        Me.linkOC1.Location = New System.Drawing.Point(275, 198)
        Me.linkOC1.Name = "linkOC1"
        Me.linkOC1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC1.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC1.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC1.Size = New System.Drawing.Size(190, 18)
        Me.linkOC1.TabIndex = 18
        Me.linkOC1.Visible = False
        '
        'linkOC2
        '
        Me.linkOC2.EditValue = "Link Orden de Compra 2"
        Me.linkOC2.Location = New System.Drawing.Point(275, 222)
        Me.linkOC2.Name = "linkOC2"
        Me.linkOC2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC2.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC2.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC2.Size = New System.Drawing.Size(190, 18)
        Me.linkOC2.TabIndex = 19
        Me.linkOC2.Visible = False
        '
        'linkOC3
        '
        Me.linkOC3.EditValue = "Link Orden de Compra 3"
        Me.linkOC3.Location = New System.Drawing.Point(275, 246)
        Me.linkOC3.Name = "linkOC3"
        Me.linkOC3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC3.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC3.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC3.Size = New System.Drawing.Size(190, 18)
        Me.linkOC3.TabIndex = 20
        Me.linkOC3.Visible = False
        '
        'linkOC4
        '
        Me.linkOC4.EditValue = "Link Orden de Compra 4"
        Me.linkOC4.Location = New System.Drawing.Point(275, 270)
        Me.linkOC4.Name = "linkOC4"
        Me.linkOC4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC4.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC4.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC4.Size = New System.Drawing.Size(190, 18)
        Me.linkOC4.TabIndex = 21
        Me.linkOC4.Visible = False
        '
        'linkOC5
        '
        Me.linkOC5.EditValue = "Link Orden de Compra 5"
        Me.linkOC5.Location = New System.Drawing.Point(275, 294)
        Me.linkOC5.Name = "linkOC5"
        Me.linkOC5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC5.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC5.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC5.Size = New System.Drawing.Size(190, 18)
        Me.linkOC5.TabIndex = 22
        Me.linkOC5.Visible = False
        '
        'linkOC6
        '
        Me.linkOC6.EditValue = "Link Orden de Compra 6"
        Me.linkOC6.Location = New System.Drawing.Point(275, 318)
        Me.linkOC6.Name = "linkOC6"
        Me.linkOC6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC6.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC6.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC6.Size = New System.Drawing.Size(190, 18)
        Me.linkOC6.TabIndex = 23
        Me.linkOC6.Visible = False
        '
        'linkOC7
        '
        Me.linkOC7.EditValue = "Link Orden de Compra 7"
        Me.linkOC7.Location = New System.Drawing.Point(275, 342)
        Me.linkOC7.Name = "linkOC7"
        Me.linkOC7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC7.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC7.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC7.Size = New System.Drawing.Size(190, 18)
        Me.linkOC7.TabIndex = 24
        Me.linkOC7.Visible = False
        '
        'linkOC8
        '
        Me.linkOC8.EditValue = "Link Orden de Compra 8"
        Me.linkOC8.Location = New System.Drawing.Point(275, 366)
        Me.linkOC8.Name = "linkOC8"
        Me.linkOC8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC8.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC8.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC8.Size = New System.Drawing.Size(190, 18)
        Me.linkOC8.TabIndex = 25
        Me.linkOC8.Visible = False
        '
        'linkOC9
        '
        Me.linkOC9.EditValue = "Link Orden de Compra 9"
        Me.linkOC9.Location = New System.Drawing.Point(275, 390)
        Me.linkOC9.Name = "linkOC9"
        Me.linkOC9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOC9.Properties.Appearance.Options.UseBackColor = True
        Me.linkOC9.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOC9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOC9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOC9.Size = New System.Drawing.Size(190, 18)
        Me.linkOC9.TabIndex = 26
        Me.linkOC9.Visible = False
        '
        'linkOCTodos
        '
        Me.linkOCTodos.EditValue = ">> mas... Cargar Todos"
        Me.linkOCTodos.Location = New System.Drawing.Point(275, 414)
        Me.linkOCTodos.Name = "linkOCTodos"
        Me.linkOCTodos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOCTodos.Properties.Appearance.Options.UseBackColor = True
        Me.linkOCTodos.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOCTodos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkOCTodos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOCTodos.Size = New System.Drawing.Size(190, 18)
        Me.linkOCTodos.TabIndex = 27
        Me.linkOCTodos.Visible = False
        '
        'linkArticulo
        '
        Me.linkArticulo.EditValue = "Abrir pantalla de Necesidad"
        Me.linkArticulo.Location = New System.Drawing.Point(57, 487)
        Me.linkArticulo.Name = "linkArticulo"
        Me.linkArticulo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkArticulo.Properties.Appearance.Options.UseBackColor = True
        Me.linkArticulo.Properties.Appearance.Options.UseTextOptions = True
        Me.linkArticulo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkArticulo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkArticulo.Size = New System.Drawing.Size(190, 18)
        Me.linkArticulo.TabIndex = 28
        '
        'chkMostrarInicio
        '
        Me.chkMostrarInicio.EditValue = True
        Me.chkMostrarInicio.Location = New System.Drawing.Point(55, 580)
        Me.chkMostrarInicio.Name = "chkMostrarInicio"
        Me.chkMostrarInicio.Properties.Caption = "Mostrar esta pantalla al inicio de la aplicación"
        Me.chkMostrarInicio.Size = New System.Drawing.Size(240, 18)
        Me.chkMostrarInicio.TabIndex = 38
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = My.Resources.Resources.inicio_rapido
        Me.Panel1.Controls.Add(Me.linkFacturaCompras4)
        Me.Panel1.Controls.Add(Me.linkFacturaComprasTodos)
        Me.Panel1.Controls.Add(Me.linkFacturaCompras3)
        Me.Panel1.Controls.Add(Me.linkFacturaCompras2)
        Me.Panel1.Controls.Add(Me.linkFacturaCompras1)
        Me.Panel1.Controls.Add(Me.linkFacturaVentas4)
        Me.Panel1.Controls.Add(Me.linkEfectoTodos)
        Me.Panel1.Controls.Add(Me.linkEfecto3)
        Me.Panel1.Controls.Add(Me.linkEfecto2)
        Me.Panel1.Controls.Add(Me.linkEfecto1)
        Me.Panel1.Controls.Add(Me.linkFacturaVentasTodos)
        Me.Panel1.Controls.Add(Me.linkFacturaVentas3)
        Me.Panel1.Controls.Add(Me.linkFacturaVentas2)
        Me.Panel1.Controls.Add(Me.linkFacturaVentas1)
        Me.Panel1.Controls.Add(Me.chkMostrarInicio)
        Me.Panel1.Controls.Add(Me.linkArticulo)
        Me.Panel1.Controls.Add(Me.linkOCTodos)
        Me.Panel1.Controls.Add(Me.linkOC9)
        Me.Panel1.Controls.Add(Me.linkOC8)
        Me.Panel1.Controls.Add(Me.linkOC7)
        Me.Panel1.Controls.Add(Me.linkOC6)
        Me.Panel1.Controls.Add(Me.linkOC5)
        Me.Panel1.Controls.Add(Me.linkOC4)
        Me.Panel1.Controls.Add(Me.linkOC3)
        Me.Panel1.Controls.Add(Me.linkOC2)
        Me.Panel1.Controls.Add(Me.linkOC1)
        Me.Panel1.Controls.Add(Me.linkPedidosTodos)
        Me.Panel1.Controls.Add(Me.linkPedido9)
        Me.Panel1.Controls.Add(Me.linkPedido8)
        Me.Panel1.Controls.Add(Me.linkPedido7)
        Me.Panel1.Controls.Add(Me.linkPedido6)
        Me.Panel1.Controls.Add(Me.linkPedido5)
        Me.Panel1.Controls.Add(Me.linkPedido4)
        Me.Panel1.Controls.Add(Me.linkPedido3)
        Me.Panel1.Controls.Add(Me.linkPedido2)
        Me.Panel1.Controls.Add(Me.linkPedido1)
        Me.Panel1.Controls.Add(Me.lblArticulos)
        Me.Panel1.Controls.Add(Me.lblCabeceraOCs)
        Me.Panel1.Controls.Add(Me.lblEfectos)
        Me.Panel1.Controls.Add(Me.lblCabeceraPedidos)
        Me.Panel1.Controls.Add(Me.lblFacturas)
        Me.Panel1.Location = New System.Drawing.Point(0, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 645)
        Me.Panel1.TabIndex = 5
        '
        'linkFacturaCompras4
        '
        Me.linkFacturaCompras4.EditValue = "Link Factura Compras 4"
        Me.linkFacturaCompras4.Location = New System.Drawing.Point(500, 390)
        Me.linkFacturaCompras4.Name = "linkFacturaCompras4"
        Me.linkFacturaCompras4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaCompras4.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaCompras4.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaCompras4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaCompras4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaCompras4.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaCompras4.TabIndex = 52
        Me.linkFacturaCompras4.Visible = False
        '
        'linkFacturaComprasTodos
        '
        Me.linkFacturaComprasTodos.EditValue = ">> mas... Cargar Todos"
        Me.linkFacturaComprasTodos.Location = New System.Drawing.Point(500, 414)
        Me.linkFacturaComprasTodos.Name = "linkFacturaComprasTodos"
        Me.linkFacturaComprasTodos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaComprasTodos.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaComprasTodos.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaComprasTodos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaComprasTodos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaComprasTodos.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaComprasTodos.TabIndex = 51
        Me.linkFacturaComprasTodos.Visible = False
        '
        'linkFacturaCompras3
        '
        Me.linkFacturaCompras3.EditValue = "Link Factura Compras 3"
        Me.linkFacturaCompras3.Location = New System.Drawing.Point(500, 366)
        Me.linkFacturaCompras3.Name = "linkFacturaCompras3"
        Me.linkFacturaCompras3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaCompras3.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaCompras3.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaCompras3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaCompras3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaCompras3.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaCompras3.TabIndex = 50
        Me.linkFacturaCompras3.Visible = False
        '
        'linkFacturaCompras2
        '
        Me.linkFacturaCompras2.EditValue = "Link Factura Compras 2"
        Me.linkFacturaCompras2.Location = New System.Drawing.Point(500, 342)
        Me.linkFacturaCompras2.Name = "linkFacturaCompras2"
        Me.linkFacturaCompras2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaCompras2.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaCompras2.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaCompras2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaCompras2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaCompras2.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaCompras2.TabIndex = 49
        Me.linkFacturaCompras2.Visible = False
        '
        'linkFacturaCompras1
        '
        Me.linkFacturaCompras1.EditValue = "Link Factura Compras 1"
        Me.linkFacturaCompras1.Location = New System.Drawing.Point(500, 318)
        Me.linkFacturaCompras1.Name = "linkFacturaCompras1"
        Me.linkFacturaCompras1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaCompras1.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaCompras1.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaCompras1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaCompras1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaCompras1.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaCompras1.TabIndex = 48
        Me.linkFacturaCompras1.Visible = False
        '
        'linkFacturaVentas4
        '
        Me.linkFacturaVentas4.EditValue = "Link Factura Ventas 4"
        Me.linkFacturaVentas4.Location = New System.Drawing.Point(500, 270)
        Me.linkFacturaVentas4.Name = "linkFacturaVentas4"
        Me.linkFacturaVentas4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaVentas4.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaVentas4.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaVentas4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaVentas4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaVentas4.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaVentas4.TabIndex = 47
        Me.linkFacturaVentas4.Visible = False
        '
        'linkEfectoTodos
        '
        Me.linkEfectoTodos.EditValue = ">> mas... Cargar Todos"
        Me.linkEfectoTodos.Location = New System.Drawing.Point(391, 550)
        Me.linkEfectoTodos.Name = "linkEfectoTodos"
        Me.linkEfectoTodos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkEfectoTodos.Properties.Appearance.Options.UseBackColor = True
        Me.linkEfectoTodos.Properties.Appearance.Options.UseTextOptions = True
        Me.linkEfectoTodos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkEfectoTodos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkEfectoTodos.Size = New System.Drawing.Size(302, 18)
        Me.linkEfectoTodos.TabIndex = 46
        Me.linkEfectoTodos.Visible = False
        '
        'linkEfecto3
        '
        Me.linkEfecto3.EditValue = "Link Efecto 3"
        Me.linkEfecto3.Location = New System.Drawing.Point(391, 529)
        Me.linkEfecto3.Name = "linkEfecto3"
        Me.linkEfecto3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkEfecto3.Properties.Appearance.Options.UseBackColor = True
        Me.linkEfecto3.Properties.Appearance.Options.UseTextOptions = True
        Me.linkEfecto3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkEfecto3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkEfecto3.Size = New System.Drawing.Size(302, 18)
        Me.linkEfecto3.TabIndex = 45
        Me.linkEfecto3.Visible = False
        '
        'linkEfecto2
        '
        Me.linkEfecto2.EditValue = "Link Efecto 2"
        Me.linkEfecto2.Location = New System.Drawing.Point(391, 507)
        Me.linkEfecto2.Name = "linkEfecto2"
        Me.linkEfecto2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkEfecto2.Properties.Appearance.Options.UseBackColor = True
        Me.linkEfecto2.Properties.Appearance.Options.UseTextOptions = True
        Me.linkEfecto2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkEfecto2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkEfecto2.Size = New System.Drawing.Size(302, 18)
        Me.linkEfecto2.TabIndex = 44
        Me.linkEfecto2.Visible = False
        '
        'linkEfecto1
        '
        Me.linkEfecto1.EditValue = "Link Efecto 1"
        Me.linkEfecto1.Location = New System.Drawing.Point(391, 485)
        Me.linkEfecto1.Name = "linkEfecto1"
        Me.linkEfecto1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkEfecto1.Properties.Appearance.Options.UseBackColor = True
        Me.linkEfecto1.Properties.Appearance.Options.UseTextOptions = True
        Me.linkEfecto1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkEfecto1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkEfecto1.Size = New System.Drawing.Size(302, 18)
        Me.linkEfecto1.TabIndex = 43
        Me.linkEfecto1.Visible = False
        '
        'linkFacturaVentasTodos
        '
        Me.linkFacturaVentasTodos.EditValue = ">> mas... Cargar Todos"
        Me.linkFacturaVentasTodos.Location = New System.Drawing.Point(500, 294)
        Me.linkFacturaVentasTodos.Name = "linkFacturaVentasTodos"
        Me.linkFacturaVentasTodos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaVentasTodos.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaVentasTodos.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaVentasTodos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaVentasTodos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaVentasTodos.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaVentasTodos.TabIndex = 42
        Me.linkFacturaVentasTodos.Visible = False
        '
        'linkFacturaVentas3
        '
        Me.linkFacturaVentas3.EditValue = "Link Factura Ventas 3"
        Me.linkFacturaVentas3.Location = New System.Drawing.Point(500, 246)
        Me.linkFacturaVentas3.Name = "linkFacturaVentas3"
        Me.linkFacturaVentas3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaVentas3.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaVentas3.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaVentas3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaVentas3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaVentas3.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaVentas3.TabIndex = 41
        Me.linkFacturaVentas3.Visible = False
        '
        'linkFacturaVentas2
        '
        Me.linkFacturaVentas2.EditValue = "Link Factura Ventas 2"
        Me.linkFacturaVentas2.Location = New System.Drawing.Point(500, 222)
        Me.linkFacturaVentas2.Name = "linkFacturaVentas2"
        Me.linkFacturaVentas2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaVentas2.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaVentas2.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaVentas2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaVentas2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaVentas2.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaVentas2.TabIndex = 40
        Me.linkFacturaVentas2.Visible = False
        '
        'linkFacturaVentas1
        '
        Me.linkFacturaVentas1.EditValue = "Link Factura Ventas 1"
        Me.linkFacturaVentas1.Location = New System.Drawing.Point(500, 198)
        Me.linkFacturaVentas1.Name = "linkFacturaVentas1"
        Me.linkFacturaVentas1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFacturaVentas1.Properties.Appearance.Options.UseBackColor = True
        Me.linkFacturaVentas1.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFacturaVentas1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.linkFacturaVentas1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFacturaVentas1.Size = New System.Drawing.Size(190, 18)
        Me.linkFacturaVentas1.TabIndex = 39
        Me.linkFacturaVentas1.Visible = False
        '
        'EfectosDS1
        '
        Me.EfectosDS1.CampoCabecera = "IDEfecto"
        Me.EfectosDS1.ColumnaAgrupacion = "TempTipoEfecto"
        Me.EfectosDS1.ColumnaDevolver = "IDEfecto"
        Me.EfectosDS1.ColumnaOrdenacion = "IDEfecto"
        Me.EfectosDS1.ColumnasMantenimiento = CType(resources.GetObject("EfectosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.EfectosDS1.DataSetName = "EfectosDS"
        Me.EfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.EfectosDS1.TablaMantenimiento = Me.EfectosDS1.Efectos
        Me.EfectosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'FacturasCompraDS1
        '
        Me.FacturasCompraDS1.AlbaranesDS = Nothing
        Me.FacturasCompraDS1.CampoCabecera = "Codigo"
        Me.FacturasCompraDS1.ColumnaAgrupacion = ""
        Me.FacturasCompraDS1.ColumnaDevolver = "IDFacturaCompra"
        Me.FacturasCompraDS1.ColumnaOrdenacion = "Fecha"
        Me.FacturasCompraDS1.ColumnasMantenimiento = CType(resources.GetObject("FacturasCompraDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.FacturasCompraDS1.DataSetName = "FacturasCompraDS"
        Me.FacturasCompraDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FacturasCompraDS1.TablaMantenimiento = Me.FacturasCompraDS1.Facturas_Compra
        Me.FacturasCompraDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'FacturasVentaDS1
        '
        Me.FacturasVentaDS1.AlbaranesDS = Nothing
        Me.FacturasVentaDS1.CampoCabecera = "Codigo"
        Me.FacturasVentaDS1.ColumnaAgrupacion = ""
        Me.FacturasVentaDS1.ColumnaDevolver = "IDFacturaVenta"
        Me.FacturasVentaDS1.ColumnaOrdenacion = "Fecha"
        Me.FacturasVentaDS1.ColumnasMantenimiento = CType(resources.GetObject("FacturasVentaDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.FacturasVentaDS1.DataSetName = "FacturasVentaDS"
        Me.FacturasVentaDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FacturasVentaDS1.TablaMantenimiento = Me.FacturasVentaDS1.Facturas_Venta
        Me.FacturasVentaDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'bsEfectos
        '
        Me.bsEfectos.DataMember = "Efectos"
        Me.bsEfectos.DataSource = Me.EfectosDS1
        '
        'bsFacturasCompra
        '
        Me.bsFacturasCompra.DataMember = "Facturas_Compra"
        Me.bsFacturasCompra.DataSource = Me.FacturasCompraDS1
        '
        'bsFacturasVenta
        '
        Me.bsFacturasVenta.DataMember = "Facturas_Venta"
        Me.bsFacturasVenta.DataSource = Me.FacturasVentaDS1
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        '
        'fInicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 644)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fInicio"
        Me.Text = "fInicio"
        CType(Me.bsPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOrdenesCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedidosTodos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOCTodos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkArticulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMostrarInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.linkFacturaCompras4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaComprasTodos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaCompras3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaCompras2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaCompras1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaVentas4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkEfectoTodos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkEfecto3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkEfecto2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkEfecto1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaVentasTodos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaVentas3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaVentas2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFacturaVentas1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFacturasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFacturasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PedidosDS1 As EnlaceDatos.PedidosDS
    Friend WithEvents bsPedidos As System.Windows.Forms.BindingSource
    Friend WithEvents OrdenesCompraDS1 As EnlaceDatos.OrdenesCompraDS
    Friend WithEvents bsOrdenesCompra As System.Windows.Forms.BindingSource
    Friend WithEvents lblFacturas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCabeceraPedidos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEfectos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCabeceraOCs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblArticulos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkPedido1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido2 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido4 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido5 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido6 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido7 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido8 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedido9 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkPedidosTodos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC2 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC4 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC5 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC6 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC7 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC8 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOC9 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkOCTodos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkArticulo As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents chkMostrarInicio As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents linkFacturaVentasTodos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaVentas3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaVentas2 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaVentas1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkEfectoTodos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkEfecto3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkEfecto2 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkEfecto1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaCompras4 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaComprasTodos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaCompras3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaCompras2 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaCompras1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkFacturaVentas4 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents EfectosDS1 As EnlaceDatos.EfectosDS
    Friend WithEvents FacturasCompraDS1 As EnlaceDatos.FacturasCompraDS
    Friend WithEvents FacturasVentaDS1 As EnlaceDatos.FacturasVentaDS
    Friend WithEvents bsEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents bsFacturasCompra As System.Windows.Forms.BindingSource
    Friend WithEvents bsFacturasVenta As System.Windows.Forms.BindingSource
End Class
