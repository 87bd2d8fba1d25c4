Partial Class fPrincipal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPrincipal))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.miLogin = New System.Windows.Forms.ToolStripMenuItem
        Me.miInicio = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaestrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miClientes = New System.Windows.Forms.ToolStripMenuItem
        Me.miProveedores = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.miSectores = New System.Windows.Forms.ToolStripMenuItem
        Me.miZonasVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.miFormasTarifas = New System.Windows.Forms.ToolStripMenuItem
        Me.miTarifas = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.miArticulos = New System.Windows.Forms.ToolStripMenuItem
        Me.miFamilias = New System.Windows.Forms.ToolStripMenuItem
        Me.miTaxonomia = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.miAlmacenes = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.miAgentes = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.miEmpresa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.miFormasPago = New System.Windows.Forms.ToolStripMenuItem
        Me.miBancos = New System.Windows.Forms.ToolStripMenuItem
        Me.ProcesosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miVentas = New System.Windows.Forms.ToolStripMenuItem
        Me.miPedidos = New System.Windows.Forms.ToolStripMenuItem
        Me.miAlbaranesVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.miFacturasVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.miAbonosVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.miAlbaranadoAutomatico = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.miFacturacionAutomatica = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.miCompras = New System.Windows.Forms.ToolStripMenuItem
        Me.miOrdenesCompra = New System.Windows.Forms.ToolStripMenuItem
        Me.miAlbaranesCompra = New System.Windows.Forms.ToolStripMenuItem
        Me.miFacturasCompra = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.miAbonosCompra = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.miAlmacen = New System.Windows.Forms.ToolStripMenuItem
        Me.miEstadoAlmacen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.miHojasCarga = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.miNecesidadAlmacen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.miTraspasoMaterial = New System.Windows.Forms.ToolStripMenuItem
        Me.miDocumentosTraspaso = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator
        Me.miDocumentoMontaje = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.CarteraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miEfectos = New System.Windows.Forms.ToolStripMenuItem
        Me.miRemesas = New System.Windows.Forms.ToolStripMenuItem
        Me.miCierreEfectos = New System.Windows.Forms.ToolStripMenuItem
        Me.miAgrupacionEfectos = New System.Windows.Forms.ToolStripMenuItem
        Me.miMovimientosCaja = New System.Windows.Forms.ToolStripMenuItem
        Me.miCartera = New System.Windows.Forms.ToolStripMenuItem
        Me.VentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoClientes = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoFacturacionAnualVentas = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoGeneralVentas = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.miListadoPedidos = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoAlbaranesVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoFacturasVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.miMovimientosCajaTPV = New System.Windows.Forms.ToolStripMenuItem
        Me.ComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoProveedores = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoFacturacionAnualCompras = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoGeneralCompras = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.miListadoOrdenesCompra = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoAlbaranesCompra = New System.Windows.Forms.ToolStripMenuItem
        Me.AlmacénToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoEstadoAlmacen = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoHistoricoMovimientos = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator
        Me.miRentabilidadDocMontaje = New System.Windows.Forms.ToolStripMenuItem
        Me.CarteraToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoEfectosPendientes = New System.Windows.Forms.ToolStripMenuItem
        Me.miListadoLiquidados = New System.Windows.Forms.ToolStripMenuItem
        Me.ListadoDeEfectosImpagadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TPVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaestrosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.miCajas = New System.Windows.Forms.ToolStripMenuItem
        Me.miVendedores = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ProcesosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.miTPV = New System.Windows.Forms.ToolStripMenuItem
        Me.HerramientasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miConfiguracion = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.miRealizarCopia = New System.Windows.Forms.ToolStripMenuItem
        Me.miRestaurarCopia = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.ExportaciónAContabilidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportarPendientesAElnotraContabilidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportarPendientesAContaPlusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.miExportacionArticulosTarifas = New System.Windows.Forms.ToolStripMenuItem
        Me.miImportacionArticulosTarifas = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.miExportacionMaestros = New System.Windows.Forms.ToolStripMenuItem
        Me.miExportacionDocumentos = New System.Windows.Forms.ToolStripMenuItem
        Me.miExportacionFacturasVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.miExportacionFacturasCompra = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.miCorreccionCuentas = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.miImportacionDatos = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miCerrarTodoMenosActiva = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.LogVersionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miDebug = New System.Windows.Forms.ToolStripMenuItem
        Me.miAñadeTodosPermisos = New System.Windows.Forms.ToolStripMenuItem
        Me.miTraspasoElnotraSolriRen = New System.Windows.Forms.ToolStripMenuItem
        Me.miCreacionBDEjemplo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.TraspasoDatosEmpresaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Pruebas1914XMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PruebasExportacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PruebasTaxonomiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CorregirImporteFacturaVentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CorregirImporteFacturaComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CorregirImporteAlbaranVentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CorregirImporteAlbaranComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.nc = New DevExpress.XtraNavBar.NavBarControl
        Me.ngAlmacen = New DevExpress.XtraNavBar.NavBarGroup
        Me.nbEstadoAlmacen = New DevExpress.XtraNavBar.NavBarItem
        Me.nbHojasCarga = New DevExpress.XtraNavBar.NavBarItem
        Me.nbNecesidadAlmacen = New DevExpress.XtraNavBar.NavBarItem
        Me.nbTraspasoMaterial = New DevExpress.XtraNavBar.NavBarItem
        Me.nbDocumentosTraspaso = New DevExpress.XtraNavBar.NavBarItem
        Me.ngMaestros = New DevExpress.XtraNavBar.NavBarGroup
        Me.nbArticulos = New DevExpress.XtraNavBar.NavBarItem
        Me.nbClientes = New DevExpress.XtraNavBar.NavBarItem
        Me.nbProveedores = New DevExpress.XtraNavBar.NavBarItem
        Me.ngVentas = New DevExpress.XtraNavBar.NavBarGroup
        Me.nbPedidos = New DevExpress.XtraNavBar.NavBarItem
        Me.nbAlbaranesVentas = New DevExpress.XtraNavBar.NavBarItem
        Me.nbFacturasVenta = New DevExpress.XtraNavBar.NavBarItem
        Me.nbAbonosVentas = New DevExpress.XtraNavBar.NavBarItem
        Me.nbAlbaranadoAutomatico = New DevExpress.XtraNavBar.NavBarItem
        Me.nbFacturacionAutomatica = New DevExpress.XtraNavBar.NavBarItem
        Me.ngCompras = New DevExpress.XtraNavBar.NavBarGroup
        Me.nbOrdenesCompra = New DevExpress.XtraNavBar.NavBarItem
        Me.nbAlbaranesCompra = New DevExpress.XtraNavBar.NavBarItem
        Me.nbFacturasCompra = New DevExpress.XtraNavBar.NavBarItem
        Me.nbAbonosCompras = New DevExpress.XtraNavBar.NavBarItem
        Me.ngCartera = New DevExpress.XtraNavBar.NavBarGroup
        Me.nbEfectos = New DevExpress.XtraNavBar.NavBarItem
        Me.nbRemesas = New DevExpress.XtraNavBar.NavBarItem
        Me.nbCierreEfectos = New DevExpress.XtraNavBar.NavBarItem
        Me.nbAgrupacionEfectos = New DevExpress.XtraNavBar.NavBarItem
        Me.ngContabilidad = New DevExpress.XtraNavBar.NavBarGroup
        Me.nbExportarElnotra = New DevExpress.XtraNavBar.NavBarItem
        Me.nbExportarPendiente = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.tmrActualizacionTarifas = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.nc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.MaestrosToolStripMenuItem, Me.ProcesosToolStripMenuItem, Me.miCartera, Me.TPVToolStripMenuItem, Me.HerramientasToolStripMenuItem, Me.WindowsMenu, Me.HelpMenu, Me.miDebug})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miLogin, Me.miInicio, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(55, 20)
        Me.FileMenu.Text = "&Archivo"
        '
        'miLogin
        '
        Me.miLogin.Name = "miLogin"
        Me.miLogin.Size = New System.Drawing.Size(110, 22)
        Me.miLogin.Text = "Login"
        '
        'miInicio
        '
        Me.miInicio.Name = "miInicio"
        Me.miInicio.Size = New System.Drawing.Size(110, 22)
        Me.miInicio.Text = "Inicio"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(107, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ExitToolStripMenuItem.Text = "&Salir"
        '
        'MaestrosToolStripMenuItem
        '
        Me.MaestrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miClientes, Me.miProveedores, Me.ToolStripSeparator1, Me.miSectores, Me.miZonasVenta, Me.ToolStripSeparator2, Me.miFormasTarifas, Me.miTarifas, Me.ToolStripSeparator6, Me.miArticulos, Me.miFamilias, Me.miTaxonomia, Me.ToolStripSeparator7, Me.miAlmacenes, Me.ToolStripSeparator22, Me.miAgentes, Me.ToolStripSeparator9, Me.miEmpresa, Me.ToolStripSeparator10, Me.miFormasPago, Me.miBancos})
        Me.MaestrosToolStripMenuItem.Name = "MaestrosToolStripMenuItem"
        Me.MaestrosToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.MaestrosToolStripMenuItem.Text = "Maestros"
        '
        'miClientes
        '
        Me.miClientes.Name = "miClientes"
        Me.miClientes.Size = New System.Drawing.Size(179, 22)
        Me.miClientes.Text = "Clientes"
        '
        'miProveedores
        '
        Me.miProveedores.Name = "miProveedores"
        Me.miProveedores.Size = New System.Drawing.Size(179, 22)
        Me.miProveedores.Text = "Proveedores"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        '
        'miSectores
        '
        Me.miSectores.Name = "miSectores"
        Me.miSectores.Size = New System.Drawing.Size(179, 22)
        Me.miSectores.Text = "Sectores"
        '
        'miZonasVenta
        '
        Me.miZonasVenta.Name = "miZonasVenta"
        Me.miZonasVenta.Size = New System.Drawing.Size(179, 22)
        Me.miZonasVenta.Text = "Zonas de Venta"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        '
        'miFormasTarifas
        '
        Me.miFormasTarifas.Name = "miFormasTarifas"
        Me.miFormasTarifas.Size = New System.Drawing.Size(179, 22)
        Me.miFormasTarifas.Text = "Nombres de Tarifas"
        '
        'miTarifas
        '
        Me.miTarifas.Name = "miTarifas"
        Me.miTarifas.Size = New System.Drawing.Size(179, 22)
        Me.miTarifas.Text = "Tarifas a Conjuntos"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(176, 6)
        '
        'miArticulos
        '
        Me.miArticulos.Name = "miArticulos"
        Me.miArticulos.Size = New System.Drawing.Size(179, 22)
        Me.miArticulos.Text = "Artículos"
        '
        'miFamilias
        '
        Me.miFamilias.Name = "miFamilias"
        Me.miFamilias.Size = New System.Drawing.Size(179, 22)
        Me.miFamilias.Text = "Familias"
        '
        'miTaxonomia
        '
        Me.miTaxonomia.Name = "miTaxonomia"
        Me.miTaxonomia.Size = New System.Drawing.Size(179, 22)
        Me.miTaxonomia.Text = "Taxonomía"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(176, 6)
        '
        'miAlmacenes
        '
        Me.miAlmacenes.Name = "miAlmacenes"
        Me.miAlmacenes.Size = New System.Drawing.Size(179, 22)
        Me.miAlmacenes.Text = "Almacenes"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(176, 6)
        '
        'miAgentes
        '
        Me.miAgentes.Name = "miAgentes"
        Me.miAgentes.Size = New System.Drawing.Size(179, 22)
        Me.miAgentes.Text = "Agentes"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(176, 6)
        '
        'miEmpresa
        '
        Me.miEmpresa.Name = "miEmpresa"
        Me.miEmpresa.Size = New System.Drawing.Size(179, 22)
        Me.miEmpresa.Text = "Empresa"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(176, 6)
        '
        'miFormasPago
        '
        Me.miFormasPago.Name = "miFormasPago"
        Me.miFormasPago.Size = New System.Drawing.Size(179, 22)
        Me.miFormasPago.Text = "Formas de Pago"
        '
        'miBancos
        '
        Me.miBancos.Name = "miBancos"
        Me.miBancos.Size = New System.Drawing.Size(179, 22)
        Me.miBancos.Text = "Bancos"
        '
        'ProcesosToolStripMenuItem
        '
        Me.ProcesosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miVentas, Me.ToolStripSeparator3, Me.miCompras, Me.ToolStripSeparator4, Me.miAlmacen, Me.ToolStripSeparator17, Me.CarteraToolStripMenuItem})
        Me.ProcesosToolStripMenuItem.Name = "ProcesosToolStripMenuItem"
        Me.ProcesosToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ProcesosToolStripMenuItem.Text = "Procesos"
        '
        'miVentas
        '
        Me.miVentas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPedidos, Me.miAlbaranesVenta, Me.miFacturasVenta, Me.ToolStripSeparator11, Me.miAbonosVenta, Me.ToolStripSeparator18, Me.miAlbaranadoAutomatico, Me.ToolStripSeparator12, Me.miFacturacionAutomatica})
        Me.miVentas.Name = "miVentas"
        Me.miVentas.Size = New System.Drawing.Size(127, 22)
        Me.miVentas.Text = "Ventas"
        '
        'miPedidos
        '
        Me.miPedidos.Name = "miPedidos"
        Me.miPedidos.Size = New System.Drawing.Size(198, 22)
        Me.miPedidos.Text = "Pedidos"
        '
        'miAlbaranesVenta
        '
        Me.miAlbaranesVenta.Name = "miAlbaranesVenta"
        Me.miAlbaranesVenta.Size = New System.Drawing.Size(198, 22)
        Me.miAlbaranesVenta.Text = "Albaranes de Venta"
        '
        'miFacturasVenta
        '
        Me.miFacturasVenta.Name = "miFacturasVenta"
        Me.miFacturasVenta.Size = New System.Drawing.Size(198, 22)
        Me.miFacturasVenta.Text = "Facturas de Venta"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(195, 6)
        '
        'miAbonosVenta
        '
        Me.miAbonosVenta.Name = "miAbonosVenta"
        Me.miAbonosVenta.Size = New System.Drawing.Size(198, 22)
        Me.miAbonosVenta.Text = "Abonos de Venta"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(195, 6)
        '
        'miAlbaranadoAutomatico
        '
        Me.miAlbaranadoAutomatico.Name = "miAlbaranadoAutomatico"
        Me.miAlbaranadoAutomatico.Size = New System.Drawing.Size(198, 22)
        Me.miAlbaranadoAutomatico.Text = "Albaranado Automático"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(195, 6)
        '
        'miFacturacionAutomatica
        '
        Me.miFacturacionAutomatica.Name = "miFacturacionAutomatica"
        Me.miFacturacionAutomatica.Size = New System.Drawing.Size(198, 22)
        Me.miFacturacionAutomatica.Text = "Facturación Automática"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(124, 6)
        '
        'miCompras
        '
        Me.miCompras.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miOrdenesCompra, Me.miAlbaranesCompra, Me.miFacturasCompra, Me.ToolStripSeparator19, Me.miAbonosCompra})
        Me.miCompras.Name = "miCompras"
        Me.miCompras.Size = New System.Drawing.Size(127, 22)
        Me.miCompras.Text = "Compras"
        '
        'miOrdenesCompra
        '
        Me.miOrdenesCompra.Name = "miOrdenesCompra"
        Me.miOrdenesCompra.Size = New System.Drawing.Size(188, 22)
        Me.miOrdenesCompra.Text = "Órdenes de Compra"
        '
        'miAlbaranesCompra
        '
        Me.miAlbaranesCompra.Name = "miAlbaranesCompra"
        Me.miAlbaranesCompra.Size = New System.Drawing.Size(188, 22)
        Me.miAlbaranesCompra.Text = "Albaranes de Compra"
        '
        'miFacturasCompra
        '
        Me.miFacturasCompra.Name = "miFacturasCompra"
        Me.miFacturasCompra.Size = New System.Drawing.Size(188, 22)
        Me.miFacturasCompra.Text = "Facturas de Compra"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(185, 6)
        '
        'miAbonosCompra
        '
        Me.miAbonosCompra.Name = "miAbonosCompra"
        Me.miAbonosCompra.Size = New System.Drawing.Size(188, 22)
        Me.miAbonosCompra.Text = "Abonos de compra"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(124, 6)
        '
        'miAlmacen
        '
        Me.miAlmacen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miEstadoAlmacen, Me.ToolStripSeparator13, Me.miHojasCarga, Me.ToolStripSeparator14, Me.miNecesidadAlmacen, Me.ToolStripSeparator23, Me.miTraspasoMaterial, Me.miDocumentosTraspaso, Me.ToolStripSeparator32, Me.miDocumentoMontaje})
        Me.miAlmacen.Name = "miAlmacen"
        Me.miAlmacen.Size = New System.Drawing.Size(127, 22)
        Me.miAlmacen.Text = "Almacén"
        '
        'miEstadoAlmacen
        '
        Me.miEstadoAlmacen.Name = "miEstadoAlmacen"
        Me.miEstadoAlmacen.Size = New System.Drawing.Size(206, 22)
        Me.miEstadoAlmacen.Text = "Estado del Almacén"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(203, 6)
        '
        'miHojasCarga
        '
        Me.miHojasCarga.Name = "miHojasCarga"
        Me.miHojasCarga.Size = New System.Drawing.Size(206, 22)
        Me.miHojasCarga.Text = "Hojas de Carga"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(203, 6)
        '
        'miNecesidadAlmacen
        '
        Me.miNecesidadAlmacen.Name = "miNecesidadAlmacen"
        Me.miNecesidadAlmacen.Size = New System.Drawing.Size(206, 22)
        Me.miNecesidadAlmacen.Text = "Necesidad Almacén"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(203, 6)
        '
        'miTraspasoMaterial
        '
        Me.miTraspasoMaterial.Name = "miTraspasoMaterial"
        Me.miTraspasoMaterial.Size = New System.Drawing.Size(206, 22)
        Me.miTraspasoMaterial.Text = "Traspaso de Material"
        '
        'miDocumentosTraspaso
        '
        Me.miDocumentosTraspaso.Name = "miDocumentosTraspaso"
        Me.miDocumentosTraspaso.Size = New System.Drawing.Size(206, 22)
        Me.miDocumentosTraspaso.Text = "Documentos de Traspaso"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(203, 6)
        '
        'miDocumentoMontaje
        '
        Me.miDocumentoMontaje.Name = "miDocumentoMontaje"
        Me.miDocumentoMontaje.Size = New System.Drawing.Size(206, 22)
        Me.miDocumentoMontaje.Text = "Documento de Montaje"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(124, 6)
        '
        'CarteraToolStripMenuItem
        '
        Me.CarteraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miEfectos, Me.miRemesas, Me.miCierreEfectos, Me.miAgrupacionEfectos, Me.miMovimientosCaja})
        Me.CarteraToolStripMenuItem.Name = "CarteraToolStripMenuItem"
        Me.CarteraToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.CarteraToolStripMenuItem.Text = "Cartera"
        '
        'miEfectos
        '
        Me.miEfectos.Name = "miEfectos"
        Me.miEfectos.Size = New System.Drawing.Size(226, 22)
        Me.miEfectos.Text = "Efectos"
        '
        'miRemesas
        '
        Me.miRemesas.Name = "miRemesas"
        Me.miRemesas.Size = New System.Drawing.Size(226, 22)
        Me.miRemesas.Text = "Remesas"
        '
        'miCierreEfectos
        '
        Me.miCierreEfectos.Name = "miCierreEfectos"
        Me.miCierreEfectos.Size = New System.Drawing.Size(226, 22)
        Me.miCierreEfectos.Text = "Cierre de Efectos Remesados"
        '
        'miAgrupacionEfectos
        '
        Me.miAgrupacionEfectos.Name = "miAgrupacionEfectos"
        Me.miAgrupacionEfectos.Size = New System.Drawing.Size(226, 22)
        Me.miAgrupacionEfectos.Text = "Agrupación de Efectos"
        '
        'miMovimientosCaja
        '
        Me.miMovimientosCaja.Name = "miMovimientosCaja"
        Me.miMovimientosCaja.Size = New System.Drawing.Size(226, 22)
        Me.miMovimientosCaja.Text = "Movimientos de Caja"
        '
        'miCartera
        '
        Me.miCartera.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VentasToolStripMenuItem, Me.ComprasToolStripMenuItem, Me.AlmacénToolStripMenuItem, Me.CarteraToolStripMenuItem1})
        Me.miCartera.Name = "miCartera"
        Me.miCartera.Size = New System.Drawing.Size(58, 20)
        Me.miCartera.Text = "Listados"
        '
        'VentasToolStripMenuItem
        '
        Me.VentasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miListadoClientes, Me.miListadoFacturacionAnualVentas, Me.miListadoGeneralVentas, Me.ToolStripSeparator15, Me.miListadoPedidos, Me.miListadoAlbaranesVenta, Me.miListadoFacturasVenta, Me.ToolStripSeparator26, Me.miMovimientosCajaTPV})
        Me.VentasToolStripMenuItem.Name = "VentasToolStripMenuItem"
        Me.VentasToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.VentasToolStripMenuItem.Text = "Ventas"
        '
        'miListadoClientes
        '
        Me.miListadoClientes.Name = "miListadoClientes"
        Me.miListadoClientes.Size = New System.Drawing.Size(210, 22)
        Me.miListadoClientes.Text = "Listado de Clientes"
        '
        'miListadoFacturacionAnualVentas
        '
        Me.miListadoFacturacionAnualVentas.Name = "miListadoFacturacionAnualVentas"
        Me.miListadoFacturacionAnualVentas.Size = New System.Drawing.Size(210, 22)
        Me.miListadoFacturacionAnualVentas.Text = "Facturación Anual"
        '
        'miListadoGeneralVentas
        '
        Me.miListadoGeneralVentas.Name = "miListadoGeneralVentas"
        Me.miListadoGeneralVentas.Size = New System.Drawing.Size(210, 22)
        Me.miListadoGeneralVentas.Text = "Listado General de Ventas"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(207, 6)
        '
        'miListadoPedidos
        '
        Me.miListadoPedidos.Name = "miListadoPedidos"
        Me.miListadoPedidos.Size = New System.Drawing.Size(210, 22)
        Me.miListadoPedidos.Text = "Pedidos entre Fechas"
        '
        'miListadoAlbaranesVenta
        '
        Me.miListadoAlbaranesVenta.Name = "miListadoAlbaranesVenta"
        Me.miListadoAlbaranesVenta.Size = New System.Drawing.Size(210, 22)
        Me.miListadoAlbaranesVenta.Text = "Albaranes entre Fechas"
        '
        'miListadoFacturasVenta
        '
        Me.miListadoFacturasVenta.Name = "miListadoFacturasVenta"
        Me.miListadoFacturasVenta.Size = New System.Drawing.Size(210, 22)
        Me.miListadoFacturasVenta.Text = "Facturas entre Fechas"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(207, 6)
        '
        'miMovimientosCajaTPV
        '
        Me.miMovimientosCajaTPV.Name = "miMovimientosCajaTPV"
        Me.miMovimientosCajaTPV.Size = New System.Drawing.Size(210, 22)
        Me.miMovimientosCajaTPV.Text = "Movimientos de Caja TPV"
        '
        'ComprasToolStripMenuItem
        '
        Me.ComprasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miListadoProveedores, Me.miListadoFacturacionAnualCompras, Me.miListadoGeneralCompras, Me.ToolStripSeparator16, Me.miListadoOrdenesCompra, Me.miListadoAlbaranesCompra})
        Me.ComprasToolStripMenuItem.Name = "ComprasToolStripMenuItem"
        Me.ComprasToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.ComprasToolStripMenuItem.Text = "Compras"
        '
        'miListadoProveedores
        '
        Me.miListadoProveedores.Name = "miListadoProveedores"
        Me.miListadoProveedores.Size = New System.Drawing.Size(247, 22)
        Me.miListadoProveedores.Text = "Listado de Proveedores"
        '
        'miListadoFacturacionAnualCompras
        '
        Me.miListadoFacturacionAnualCompras.Name = "miListadoFacturacionAnualCompras"
        Me.miListadoFacturacionAnualCompras.Size = New System.Drawing.Size(247, 22)
        Me.miListadoFacturacionAnualCompras.Text = "Facturación Anual"
        '
        'miListadoGeneralCompras
        '
        Me.miListadoGeneralCompras.Name = "miListadoGeneralCompras"
        Me.miListadoGeneralCompras.Size = New System.Drawing.Size(247, 22)
        Me.miListadoGeneralCompras.Text = "Listado General de Compras"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(244, 6)
        '
        'miListadoOrdenesCompra
        '
        Me.miListadoOrdenesCompra.Name = "miListadoOrdenesCompra"
        Me.miListadoOrdenesCompra.Size = New System.Drawing.Size(247, 22)
        Me.miListadoOrdenesCompra.Text = "Órdenes de Compra entre Fechas"
        '
        'miListadoAlbaranesCompra
        '
        Me.miListadoAlbaranesCompra.Name = "miListadoAlbaranesCompra"
        Me.miListadoAlbaranesCompra.Size = New System.Drawing.Size(247, 22)
        Me.miListadoAlbaranesCompra.Text = "Albaranes entre Fechas"
        '
        'AlmacénToolStripMenuItem
        '
        Me.AlmacénToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miListadoEstadoAlmacen, Me.miListadoHistoricoMovimientos, Me.ToolStripSeparator33, Me.miRentabilidadDocMontaje})
        Me.AlmacénToolStripMenuItem.Name = "AlmacénToolStripMenuItem"
        Me.AlmacénToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.AlmacénToolStripMenuItem.Text = "Almacén"
        '
        'miListadoEstadoAlmacen
        '
        Me.miListadoEstadoAlmacen.Name = "miListadoEstadoAlmacen"
        Me.miListadoEstadoAlmacen.Size = New System.Drawing.Size(230, 22)
        Me.miListadoEstadoAlmacen.Text = "Estado del Almacén"
        '
        'miListadoHistoricoMovimientos
        '
        Me.miListadoHistoricoMovimientos.Name = "miListadoHistoricoMovimientos"
        Me.miListadoHistoricoMovimientos.Size = New System.Drawing.Size(230, 22)
        Me.miListadoHistoricoMovimientos.Text = "Histórico de Movimientos"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(227, 6)
        '
        'miRentabilidadDocMontaje
        '
        Me.miRentabilidadDocMontaje.Name = "miRentabilidadDocMontaje"
        Me.miRentabilidadDocMontaje.Size = New System.Drawing.Size(230, 22)
        Me.miRentabilidadDocMontaje.Text = "Rentabilidad por Doc. Montaje"
        '
        'CarteraToolStripMenuItem1
        '
        Me.CarteraToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miListadoEfectosPendientes, Me.miListadoLiquidados, Me.ListadoDeEfectosImpagadosToolStripMenuItem})
        Me.CarteraToolStripMenuItem1.Name = "CarteraToolStripMenuItem1"
        Me.CarteraToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.CarteraToolStripMenuItem1.Text = "Cartera"
        '
        'miListadoEfectosPendientes
        '
        Me.miListadoEfectosPendientes.Name = "miListadoEfectosPendientes"
        Me.miListadoEfectosPendientes.Size = New System.Drawing.Size(229, 22)
        Me.miListadoEfectosPendientes.Text = "Listado de Efectos Pendientes"
        '
        'miListadoLiquidados
        '
        Me.miListadoLiquidados.Name = "miListadoLiquidados"
        Me.miListadoLiquidados.Size = New System.Drawing.Size(229, 22)
        Me.miListadoLiquidados.Text = "Listado de Efectos Liquidados"
        '
        'ListadoDeEfectosImpagadosToolStripMenuItem
        '
        Me.ListadoDeEfectosImpagadosToolStripMenuItem.Name = "ListadoDeEfectosImpagadosToolStripMenuItem"
        Me.ListadoDeEfectosImpagadosToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ListadoDeEfectosImpagadosToolStripMenuItem.Text = "Listado de Efectos Impagados"
        '
        'TPVToolStripMenuItem
        '
        Me.TPVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaestrosToolStripMenuItem1, Me.ToolStripSeparator20, Me.ProcesosToolStripMenuItem1})
        Me.TPVToolStripMenuItem.Name = "TPVToolStripMenuItem"
        Me.TPVToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.TPVToolStripMenuItem.Text = "TPV"
        '
        'MaestrosToolStripMenuItem1
        '
        Me.MaestrosToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miCajas, Me.miVendedores})
        Me.MaestrosToolStripMenuItem1.Name = "MaestrosToolStripMenuItem1"
        Me.MaestrosToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.MaestrosToolStripMenuItem1.Text = "Maestros"
        '
        'miCajas
        '
        Me.miCajas.Name = "miCajas"
        Me.miCajas.Size = New System.Drawing.Size(142, 22)
        Me.miCajas.Text = "Cajas"
        '
        'miVendedores
        '
        Me.miVendedores.Name = "miVendedores"
        Me.miVendedores.Size = New System.Drawing.Size(142, 22)
        Me.miVendedores.Text = "Vendedores"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(126, 6)
        '
        'ProcesosToolStripMenuItem1
        '
        Me.ProcesosToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miTPV})
        Me.ProcesosToolStripMenuItem1.Name = "ProcesosToolStripMenuItem1"
        Me.ProcesosToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.ProcesosToolStripMenuItem1.Text = "Procesos"
        '
        'miTPV
        '
        Me.miTPV.Name = "miTPV"
        Me.miTPV.Size = New System.Drawing.Size(103, 22)
        Me.miTPV.Text = "TPV"
        '
        'HerramientasToolStripMenuItem
        '
        Me.HerramientasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miConfiguracion, Me.ToolStripSeparator30, Me.miRealizarCopia, Me.miRestaurarCopia, Me.ToolStripSeparator29, Me.ExportaciónAContabilidadToolStripMenuItem, Me.ToolStripSeparator28, Me.miExportacionArticulosTarifas, Me.miImportacionArticulosTarifas, Me.ToolStripSeparator27, Me.miExportacionMaestros, Me.miExportacionDocumentos, Me.ToolStripSeparator24, Me.miCorreccionCuentas, Me.ToolStripSeparator31, Me.miImportacionDatos})
        Me.HerramientasToolStripMenuItem.Name = "HerramientasToolStripMenuItem"
        Me.HerramientasToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.HerramientasToolStripMenuItem.Text = "Herramientas"
        '
        'miConfiguracion
        '
        Me.miConfiguracion.Name = "miConfiguracion"
        Me.miConfiguracion.Size = New System.Drawing.Size(320, 22)
        Me.miConfiguracion.Text = "Configuración"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(317, 6)
        '
        'miRealizarCopia
        '
        Me.miRealizarCopia.Name = "miRealizarCopia"
        Me.miRealizarCopia.Size = New System.Drawing.Size(320, 22)
        Me.miRealizarCopia.Text = "Realizar Copia Seguridad"
        '
        'miRestaurarCopia
        '
        Me.miRestaurarCopia.Name = "miRestaurarCopia"
        Me.miRestaurarCopia.Size = New System.Drawing.Size(320, 22)
        Me.miRestaurarCopia.Text = "Restaurar Copia Seguridad"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(317, 6)
        '
        'ExportaciónAContabilidadToolStripMenuItem
        '
        Me.ExportaciónAContabilidadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportarPendientesAElnotraContabilidadToolStripMenuItem, Me.ExportarPendientesAContaPlusToolStripMenuItem})
        Me.ExportaciónAContabilidadToolStripMenuItem.Name = "ExportaciónAContabilidadToolStripMenuItem"
        Me.ExportaciónAContabilidadToolStripMenuItem.Size = New System.Drawing.Size(320, 22)
        Me.ExportaciónAContabilidadToolStripMenuItem.Text = "Exportación a Contabilidad"
        '
        'ExportarPendientesAElnotraContabilidadToolStripMenuItem
        '
        Me.ExportarPendientesAElnotraContabilidadToolStripMenuItem.Name = "ExportarPendientesAElnotraContabilidadToolStripMenuItem"
        Me.ExportarPendientesAElnotraContabilidadToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ExportarPendientesAElnotraContabilidadToolStripMenuItem.Text = "Exportar pendientes a Elnotra Contabilidad"
        '
        'ExportarPendientesAContaPlusToolStripMenuItem
        '
        Me.ExportarPendientesAContaPlusToolStripMenuItem.Name = "ExportarPendientesAContaPlusToolStripMenuItem"
        Me.ExportarPendientesAContaPlusToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ExportarPendientesAContaPlusToolStripMenuItem.Text = "Exportar pendientes a ContaPlus"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(317, 6)
        '
        'miExportacionArticulosTarifas
        '
        Me.miExportacionArticulosTarifas.Name = "miExportacionArticulosTarifas"
        Me.miExportacionArticulosTarifas.Size = New System.Drawing.Size(320, 22)
        Me.miExportacionArticulosTarifas.Text = "Exportacion Artículos - Tarifas"
        '
        'miImportacionArticulosTarifas
        '
        Me.miImportacionArticulosTarifas.Name = "miImportacionArticulosTarifas"
        Me.miImportacionArticulosTarifas.Size = New System.Drawing.Size(320, 22)
        Me.miImportacionArticulosTarifas.Text = "Importación Artículos - Tarifas"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(317, 6)
        '
        'miExportacionMaestros
        '
        Me.miExportacionMaestros.Name = "miExportacionMaestros"
        Me.miExportacionMaestros.Size = New System.Drawing.Size(320, 22)
        Me.miExportacionMaestros.Text = "Exportación de Maestros"
        '
        'miExportacionDocumentos
        '
        Me.miExportacionDocumentos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miExportacionFacturasVenta, Me.miExportacionFacturasCompra})
        Me.miExportacionDocumentos.Name = "miExportacionDocumentos"
        Me.miExportacionDocumentos.Size = New System.Drawing.Size(320, 22)
        Me.miExportacionDocumentos.Text = "Exportación de Documentos"
        '
        'miExportacionFacturasVenta
        '
        Me.miExportacionFacturasVenta.Name = "miExportacionFacturasVenta"
        Me.miExportacionFacturasVenta.Size = New System.Drawing.Size(182, 22)
        Me.miExportacionFacturasVenta.Text = "Facturas de Venta"
        '
        'miExportacionFacturasCompra
        '
        Me.miExportacionFacturasCompra.Name = "miExportacionFacturasCompra"
        Me.miExportacionFacturasCompra.Size = New System.Drawing.Size(182, 22)
        Me.miExportacionFacturasCompra.Text = "Facturas de Compra"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(317, 6)
        '
        'miCorreccionCuentas
        '
        Me.miCorreccionCuentas.Name = "miCorreccionCuentas"
        Me.miCorreccionCuentas.Size = New System.Drawing.Size(320, 22)
        Me.miCorreccionCuentas.Text = "Herramienta de Correccion de Cuentas Bancarias"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(317, 6)
        '
        'miImportacionDatos
        '
        Me.miImportacionDatos.Name = "miImportacionDatos"
        Me.miImportacionDatos.Size = New System.Drawing.Size(320, 22)
        Me.miImportacionDatos.Text = "Importación de Datos"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllToolStripMenuItem, Me.miCerrarTodoMenosActiva})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(64, 20)
        Me.WindowsMenu.Text = "&Ventanas"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&errar todo"
        '
        'miCerrarTodoMenosActiva
        '
        Me.miCerrarTodoMenosActiva.Name = "miCerrarTodoMenosActiva"
        Me.miCerrarTodoMenosActiva.Size = New System.Drawing.Size(223, 22)
        Me.miCerrarTodoMenosActiva.Text = "Cerrar todas menos la activa"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndexToolStripMenuItem, Me.ToolStripSeparator8, Me.LogVersionesToolStripMenuItem, Me.ToolStripSeparator21, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(50, 20)
        Me.HelpMenu.Text = "&Ayuda"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.IndexToolStripMenuItem.Text = "&Índice"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(148, 6)
        '
        'LogVersionesToolStripMenuItem
        '
        Me.LogVersionesToolStripMenuItem.Name = "LogVersionesToolStripMenuItem"
        Me.LogVersionesToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.LogVersionesToolStripMenuItem.Text = "Log Versiones"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(148, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AboutToolStripMenuItem.Text = "&Acerca de..."
        '
        'miDebug
        '
        Me.miDebug.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.miDebug.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miAñadeTodosPermisos, Me.miTraspasoElnotraSolriRen, Me.miCreacionBDEjemplo, Me.ToolStripSeparator25, Me.TraspasoDatosEmpresaToolStripMenuItem, Me.Pruebas1914XMLToolStripMenuItem, Me.PruebasExportacionToolStripMenuItem, Me.PruebasTaxonomiaToolStripMenuItem, Me.CorregirImporteFacturaVentasToolStripMenuItem, Me.CorregirImporteFacturaComprasToolStripMenuItem, Me.CorregirImporteAlbaranVentasToolStripMenuItem, Me.CorregirImporteAlbaranComprasToolStripMenuItem})
        Me.miDebug.Name = "miDebug"
        Me.miDebug.Size = New System.Drawing.Size(50, 20)
        Me.miDebug.Text = "Debug"
        Me.miDebug.Visible = False
        '
        'miAñadeTodosPermisos
        '
        Me.miAñadeTodosPermisos.Name = "miAñadeTodosPermisos"
        Me.miAñadeTodosPermisos.Size = New System.Drawing.Size(250, 22)
        Me.miAñadeTodosPermisos.Text = "Añade Todos Permisos"
        '
        'miTraspasoElnotraSolriRen
        '
        Me.miTraspasoElnotraSolriRen.Name = "miTraspasoElnotraSolriRen"
        Me.miTraspasoElnotraSolriRen.Size = New System.Drawing.Size(250, 22)
        Me.miTraspasoElnotraSolriRen.Text = "Traspaso Elnotra e-pyme"
        '
        'miCreacionBDEjemplo
        '
        Me.miCreacionBDEjemplo.Name = "miCreacionBDEjemplo"
        Me.miCreacionBDEjemplo.Size = New System.Drawing.Size(250, 22)
        Me.miCreacionBDEjemplo.Text = "Creación BD Ejemplo"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(247, 6)
        '
        'TraspasoDatosEmpresaToolStripMenuItem
        '
        Me.TraspasoDatosEmpresaToolStripMenuItem.Name = "TraspasoDatosEmpresaToolStripMenuItem"
        Me.TraspasoDatosEmpresaToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TraspasoDatosEmpresaToolStripMenuItem.Text = "Traspaso Datos - Empresa"
        '
        'Pruebas1914XMLToolStripMenuItem
        '
        Me.Pruebas1914XMLToolStripMenuItem.Name = "Pruebas1914XMLToolStripMenuItem"
        Me.Pruebas1914XMLToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.Pruebas1914XMLToolStripMenuItem.Text = "Pruebas 34 XML"
        '
        'PruebasExportacionToolStripMenuItem
        '
        Me.PruebasExportacionToolStripMenuItem.Name = "PruebasExportacionToolStripMenuItem"
        Me.PruebasExportacionToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PruebasExportacionToolStripMenuItem.Text = "Pruebas Exportacion"
        '
        'PruebasTaxonomiaToolStripMenuItem
        '
        Me.PruebasTaxonomiaToolStripMenuItem.Name = "PruebasTaxonomiaToolStripMenuItem"
        Me.PruebasTaxonomiaToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PruebasTaxonomiaToolStripMenuItem.Text = "Pruebas Taxonomia"
        '
        'CorregirImporteFacturaVentasToolStripMenuItem
        '
        Me.CorregirImporteFacturaVentasToolStripMenuItem.Name = "CorregirImporteFacturaVentasToolStripMenuItem"
        Me.CorregirImporteFacturaVentasToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CorregirImporteFacturaVentasToolStripMenuItem.Text = "Corregir Importe Factura Ventas"
        '
        'CorregirImporteFacturaComprasToolStripMenuItem
        '
        Me.CorregirImporteFacturaComprasToolStripMenuItem.Name = "CorregirImporteFacturaComprasToolStripMenuItem"
        Me.CorregirImporteFacturaComprasToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CorregirImporteFacturaComprasToolStripMenuItem.Text = "Corregir Importe Factura Compras"
        '
        'CorregirImporteAlbaranVentasToolStripMenuItem
        '
        Me.CorregirImporteAlbaranVentasToolStripMenuItem.Name = "CorregirImporteAlbaranVentasToolStripMenuItem"
        Me.CorregirImporteAlbaranVentasToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CorregirImporteAlbaranVentasToolStripMenuItem.Text = "Corregir Importe Albaran Ventas"
        '
        'CorregirImporteAlbaranComprasToolStripMenuItem
        '
        Me.CorregirImporteAlbaranComprasToolStripMenuItem.Name = "CorregirImporteAlbaranComprasToolStripMenuItem"
        Me.CorregirImporteAlbaranComprasToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CorregirImporteAlbaranComprasToolStripMenuItem.Text = "Corregir Importe Albaran Compras"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripStatusLabel.Text = "Estado"
        '
        'nc
        '
        Me.nc.ActiveGroup = Me.ngMaestros
        Me.nc.ContentButtonHint = Nothing
        Me.nc.Dock = System.Windows.Forms.DockStyle.Left
        Me.nc.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.ngMaestros, Me.ngVentas, Me.ngCompras, Me.ngAlmacen, Me.ngCartera, Me.ngContabilidad})
        Me.nc.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbArticulos, Me.nbClientes, Me.nbProveedores, Me.nbPedidos, Me.nbOrdenesCompra, Me.nbAlbaranesVentas, Me.nbAlbaranesCompra, Me.nbFacturasVenta, Me.nbFacturasCompra, Me.nbFacturacionAutomatica, Me.nbAlbaranadoAutomatico, Me.nbEstadoAlmacen, Me.nbHojasCarga, Me.nbNecesidadAlmacen, Me.nbEfectos, Me.nbRemesas, Me.nbCierreEfectos, Me.nbExportarPendiente, Me.nbAgrupacionEfectos, Me.nbExportarElnotra, Me.nbAbonosVentas, Me.nbAbonosCompras, Me.nbTraspasoMaterial, Me.nbDocumentosTraspaso})
        Me.nc.Location = New System.Drawing.Point(0, 24)
        Me.nc.Name = "nc"
        Me.nc.OptionsNavPane.ExpandedWidth = 140
        Me.nc.OptionsNavPane.ShowOverflowPanel = False
        Me.nc.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nc.Size = New System.Drawing.Size(140, 688)
        Me.nc.TabIndex = 9
        Me.nc.Text = "NavBarControl1"
        Me.nc.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator
        '
        'ngAlmacen
        '
        Me.ngAlmacen.Caption = "Almacén"
        Me.ngAlmacen.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbEstadoAlmacen), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbHojasCarga), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbNecesidadAlmacen), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbTraspasoMaterial), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbDocumentosTraspaso)})
        Me.ngAlmacen.Name = "ngAlmacen"
        '
        'nbEstadoAlmacen
        '
        Me.nbEstadoAlmacen.Caption = "Estado del Almacén"
        Me.nbEstadoAlmacen.Name = "nbEstadoAlmacen"
        '
        'nbHojasCarga
        '
        Me.nbHojasCarga.Caption = "Hojas de Carga"
        Me.nbHojasCarga.Name = "nbHojasCarga"
        '
        'nbNecesidadAlmacen
        '
        Me.nbNecesidadAlmacen.Caption = "Necesidad del Almacén"
        Me.nbNecesidadAlmacen.Name = "nbNecesidadAlmacen"
        '
        'nbTraspasoMaterial
        '
        Me.nbTraspasoMaterial.Caption = "Traspaso de Material"
        Me.nbTraspasoMaterial.Name = "nbTraspasoMaterial"
        '
        'nbDocumentosTraspaso
        '
        Me.nbDocumentosTraspaso.Caption = "Documentos Traspaso"
        Me.nbDocumentosTraspaso.Name = "nbDocumentosTraspaso"
        '
        'ngMaestros
        '
        Me.ngMaestros.Caption = "Maestros"
        Me.ngMaestros.Expanded = True
        Me.ngMaestros.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.SmallIconsText
        Me.ngMaestros.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbArticulos), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbClientes), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbProveedores)})
        Me.ngMaestros.Name = "ngMaestros"
        '
        'nbArticulos
        '
        Me.nbArticulos.Caption = "Artículos"
        Me.nbArticulos.Name = "nbArticulos"
        '
        'nbClientes
        '
        Me.nbClientes.Caption = "Clientes"
        Me.nbClientes.Name = "nbClientes"
        '
        'nbProveedores
        '
        Me.nbProveedores.Caption = "Proveedores"
        Me.nbProveedores.Name = "nbProveedores"
        '
        'ngVentas
        '
        Me.ngVentas.Caption = "Ventas"
        Me.ngVentas.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPedidos), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbAlbaranesVentas), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbFacturasVenta), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbAbonosVentas), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbAlbaranadoAutomatico), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbFacturacionAutomatica)})
        Me.ngVentas.Name = "ngVentas"
        '
        'nbPedidos
        '
        Me.nbPedidos.Caption = "Pedidos"
        Me.nbPedidos.Name = "nbPedidos"
        '
        'nbAlbaranesVentas
        '
        Me.nbAlbaranesVentas.Caption = "Albaranes Ventas"
        Me.nbAlbaranesVentas.Name = "nbAlbaranesVentas"
        '
        'nbFacturasVenta
        '
        Me.nbFacturasVenta.Caption = "Facturas Venta"
        Me.nbFacturasVenta.Name = "nbFacturasVenta"
        '
        'nbAbonosVentas
        '
        Me.nbAbonosVentas.Caption = "Abonos Ventas"
        Me.nbAbonosVentas.Name = "nbAbonosVentas"
        '
        'nbAlbaranadoAutomatico
        '
        Me.nbAlbaranadoAutomatico.Caption = "Albaranado Automático"
        Me.nbAlbaranadoAutomatico.Name = "nbAlbaranadoAutomatico"
        '
        'nbFacturacionAutomatica
        '
        Me.nbFacturacionAutomatica.Caption = "Facturación Automática"
        Me.nbFacturacionAutomatica.Name = "nbFacturacionAutomatica"
        '
        'ngCompras
        '
        Me.ngCompras.Caption = "Compras"
        Me.ngCompras.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbOrdenesCompra), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbAlbaranesCompra), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbFacturasCompra), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbAbonosCompras)})
        Me.ngCompras.Name = "ngCompras"
        '
        'nbOrdenesCompra
        '
        Me.nbOrdenesCompra.Caption = "Órdenes de Compra"
        Me.nbOrdenesCompra.Name = "nbOrdenesCompra"
        '
        'nbAlbaranesCompra
        '
        Me.nbAlbaranesCompra.Caption = "Albaranes Compra"
        Me.nbAlbaranesCompra.Name = "nbAlbaranesCompra"
        '
        'nbFacturasCompra
        '
        Me.nbFacturasCompra.Caption = "Facturas Compra"
        Me.nbFacturasCompra.Name = "nbFacturasCompra"
        '
        'nbAbonosCompras
        '
        Me.nbAbonosCompras.Caption = "Abonos Compras"
        Me.nbAbonosCompras.Name = "nbAbonosCompras"
        '
        'ngCartera
        '
        Me.ngCartera.Caption = "Cartera"
        Me.ngCartera.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbEfectos), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbRemesas), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbCierreEfectos), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbAgrupacionEfectos)})
        Me.ngCartera.Name = "ngCartera"
        '
        'nbEfectos
        '
        Me.nbEfectos.Caption = "Efectos"
        Me.nbEfectos.Name = "nbEfectos"
        '
        'nbRemesas
        '
        Me.nbRemesas.Caption = "Remesas"
        Me.nbRemesas.Name = "nbRemesas"
        '
        'nbCierreEfectos
        '
        Me.nbCierreEfectos.Caption = "Cierre de Efectos"
        Me.nbCierreEfectos.Name = "nbCierreEfectos"
        '
        'nbAgrupacionEfectos
        '
        Me.nbAgrupacionEfectos.Caption = "Agrupación de Efectos"
        Me.nbAgrupacionEfectos.Name = "nbAgrupacionEfectos"
        '
        'ngContabilidad
        '
        Me.ngContabilidad.Caption = "Contabilidad"
        Me.ngContabilidad.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbExportarElnotra), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbExportarPendiente)})
        Me.ngContabilidad.Name = "ngContabilidad"
        '
        'nbExportarElnotra
        '
        Me.nbExportarElnotra.Appearance.Options.UseTextOptions = True
        Me.nbExportarElnotra.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.nbExportarElnotra.Caption = "Exportar Elnotra Contabilidad"
        Me.nbExportarElnotra.Name = "nbExportarElnotra"
        '
        'nbExportarPendiente
        '
        Me.nbExportarPendiente.Caption = "Exportar ContaPlus"
        Me.nbExportarPendiente.Name = "nbExportarPendiente"
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageAndTabControlHeader
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Black"
        '
        'tmrActualizacionTarifas
        '
        Me.tmrActualizacionTarifas.Interval = 600000
        '
        'fPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.nc)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "fPrincipal"
        Me.Text = "fPrincipal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.nc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
