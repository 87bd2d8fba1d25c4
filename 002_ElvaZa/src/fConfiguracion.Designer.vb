Partial Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.bsSugerenciaCodigo = New System.Windows.Forms.BindingSource(Me.components)
        Me.SugerenciaCodigosDS1 = New EnlaceDatos.SugerenciaCodigosDS
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.gcMenu = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.rgMenu = New DevExpress.XtraEditors.RadioGroup
        Me.bsSugerenciaMovimientos = New System.Windows.Forms.BindingSource(Me.components)
        Me.SugerenciaMovimientosDS1 = New EnlaceDatos.SugerenciaMovimientosDS
        Me.bsUsuarios = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosDS1 = New EnlaceDatos.UsuariosDS
        Me.bsPermisosSinAsignar = New System.Windows.Forms.BindingSource(Me.components)
        Me.PermisosDS1 = New EnlaceDatos.PermisosDS
        Me.bsPermisosAsignados = New System.Windows.Forms.BindingSource(Me.components)
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.tpContabilidad = New DevExpress.XtraTab.XtraTabPage
        Me.txtDigitosContabilidad = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboPortesAbonoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPortesAbonoCompras = New DevExpress.XtraEditors.TextEdit
        Me.cboPortesCargoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPortesCargoCompras = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.cboREquivalenciaAbonoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtREquivalenciaAbonoCompras = New DevExpress.XtraEditors.TextEdit
        Me.cboREquivalenciaCargoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtREquivalenciaCargoCompras = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.cboIVASoportadoAbonoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtIVASoportadoAbonoCompras = New DevExpress.XtraEditors.TextEdit
        Me.cboIVASoportadoCargoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtIVASoportadoCargoCompras = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.cboRetencionCargoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtRetencionCargoCompras = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.cboRFinancieroAbonoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtRFinancieroAbonoCompras = New DevExpress.XtraEditors.TextEdit
        Me.cboRFinancieroCargoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtRFinancieroCargoCompras = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.cboDtoPPagoAbonoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtDtoPPagoAbonoCompras = New DevExpress.XtraEditors.TextEdit
        Me.cboDtoPPagoCargoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtDtoPPagoCargoCompras = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.cboTotalFacturaAbonoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtTotalFacturaAbonoCompras = New DevExpress.XtraEditors.TextEdit
        Me.cboTotalFacturaCargoCompras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.txtTotalFacturaCargoCompras = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboPortesAbonoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPortesAbonoVentas = New DevExpress.XtraEditors.TextEdit
        Me.cboPortesCargoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPortesCargoVentas = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.cboREquivalenciaAbonoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtREquivalenciaAbonoVentas = New DevExpress.XtraEditors.TextEdit
        Me.cboREquivalenciaCargoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtREquivalenciaCargoVentas = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.cboIVARepercutidoAbonoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtIVARepercutidoAbonoVentas = New DevExpress.XtraEditors.TextEdit
        Me.cboIVARepercutidoCargoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtIVARepercutidoCargoVentas = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.cboGastoBancarioCargoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtGastoBancarioCargoVentas = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.cboRFinancieroAbonoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtRFinancieroAbonoVentas = New DevExpress.XtraEditors.TextEdit
        Me.cboRFinancieroCargoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtRFinancieroCargoVentas = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.cboDtoPPagoAbonoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtDtoPPagoAbonoVentas = New DevExpress.XtraEditors.TextEdit
        Me.cboDtoPPagoCargoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtDtoPPagoCargoVentas = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.cboTotalFacturaAbonoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtTotalFacturaAbonoVentas = New DevExpress.XtraEditors.TextEdit
        Me.cboTotalFacturaCargoVentas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtTotalFacturaCargoVentas = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.tpUsuarios = New DevExpress.XtraTab.XtraTabPage
        Me.linkAlmacen = New DevExpress.XtraEditors.HyperLinkEdit
        Me.cboAlmacen = New DevExpress.XtraEditors.LookUpEdit
        Me.bsAlmacenes = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlmacenesDS1 = New EnlaceDatos.AlmacenesDS
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.btnQuitarTodosPermisos = New DevExpress.XtraEditors.SimpleButton
        Me.btnQuitarPermiso = New DevExpress.XtraEditors.SimpleButton
        Me.btnAsignarPermiso = New DevExpress.XtraEditors.SimpleButton
        Me.btnAsignarTodosPermisos = New DevExpress.XtraEditors.SimpleButton
        Me.lbSinAsignar = New DevExpress.XtraEditors.ListBoxControl
        Me.lbAsignados = New DevExpress.XtraEditors.ListBoxControl
        Me.txtConfirmacion = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtLogin = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.tpGeneral = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtMaxTaxonomias = New DevExpress.XtraEditors.TextEdit
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl
        Me.chkTaxonomia = New DevExpress.XtraEditors.CheckEdit
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl
        Me.chkMatricialAV = New DevExpress.XtraEditors.CheckEdit
        Me.cboImpresoras = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkMatricialFV = New DevExpress.XtraEditors.CheckEdit
        Me.txtUbicacion4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.txtUbicacion3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.txtUbicacion2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.txtUbicacion1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.xtcGeneral = New DevExpress.XtraTab.XtraTabControl
        Me.tpEmail = New DevExpress.XtraTab.XtraTabPage
        Me.chkSSL = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.txtPuerto = New DevExpress.XtraEditors.TextEdit
        Me.txtCuerpo = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl
        Me.txtServidorEmail = New DevExpress.XtraEditors.TextEdit
        Me.txtAsunto = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl
        Me.txtUsuarioEmail = New DevExpress.XtraEditors.TextEdit
        Me.txtPasswordEmail = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl
        Me.tpBD = New DevExpress.XtraTab.XtraTabPage
        Me.chkLoteObligatorioMontaje = New DevExpress.XtraEditors.CheckEdit
        Me.chkFacilitarNavegacion = New DevExpress.XtraEditors.CheckEdit
        Me.chkPrecioUltimaCompra = New DevExpress.XtraEditors.CheckEdit
        Me.cboFPTPV = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFPTPV = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoTPVDS = New EnlaceDatos.FormasPagoDS
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl
        Me.txtNumDigitosDocumento = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl
        Me.txtNumMesesLimite = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl
        Me.chkAgruparEfectos = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormaPagoPredeterProveed = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFPProveed = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDSProveed = New EnlaceDatos.FormasPagoDS
        Me.cboFormaPagoPredeterClientes = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFPClientes = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDSClientes = New EnlaceDatos.FormasPagoDS
        Me.chkPermitirStockNegativo = New DevExpress.XtraEditors.CheckEdit
        Me.txtIVAPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl
        Me.cboSugerenciaMovimientos = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.cboSugerenciaCodigo = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cboDecimales = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.chkMostrarInicio = New DevExpress.XtraEditors.CheckEdit
        Me.txtMargenInformes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.cboApariencia = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.chkMantenimientoComplejo = New DevExpress.XtraEditors.CheckEdit
        Me.bsBancos = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancosDS1 = New EnlaceDatos.BancosDS
        Me.xtcConfiguracion = New DevExpress.XtraTab.XtraTabControl
        Me.tpParametrizables = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.xtpMaestros = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkArticulo10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl
        Me.chkArticulo1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtArticulo1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.chkProveedor10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.chkProveedor1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtProveedor1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.chkClientes10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl
        Me.chkClientes1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtCliente1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl
        Me.xtpVentas = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.chkPedido10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedido1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtPedido1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.chkFV10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl95 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl96 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl98 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl99 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl100 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl101 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl102 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl103 = New DevExpress.XtraEditors.LabelControl
        Me.chkFV1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFV1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl104 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.chkAV10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl105 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl106 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl107 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl108 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl109 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl110 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl111 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl112 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl113 = New DevExpress.XtraEditors.LabelControl
        Me.chkAV1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAV1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl114 = New DevExpress.XtraEditors.LabelControl
        Me.xtpCompras = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.chkOC10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl115 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl116 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl117 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl118 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl119 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl120 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl121 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl122 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl123 = New DevExpress.XtraEditors.LabelControl
        Me.chkOC1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtOC1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl124 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.chkFC10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl125 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl126 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl127 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl128 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl129 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl130 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl131 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl132 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl133 = New DevExpress.XtraEditors.LabelControl
        Me.chkFC1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtFC1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl134 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.chkAC10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl135 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl136 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl137 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl138 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl139 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl140 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl141 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl142 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl143 = New DevExpress.XtraEditors.LabelControl
        Me.chkAC1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtAC1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl144 = New DevExpress.XtraEditors.LabelControl
        Me.xtpOtros = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.chkMontaje10 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl145 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje9 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl146 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje8 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl147 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje7 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl148 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje6 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl149 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje5 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl150 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje4 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl151 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje3 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl152 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje2 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl153 = New DevExpress.XtraEditors.LabelControl
        Me.chkMontaje1 = New DevExpress.XtraEditors.CheckEdit
        Me.txtMontaje1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl154 = New DevExpress.XtraEditors.LabelControl
        Me.tpBusquedas = New DevExpress.XtraTab.XtraTabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl
        Me.dgArticulos = New DevExpress.XtraGrid.GridControl
        Me.bsColumnasArticulos = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColumnasMantenimientoDS1 = New EnlaceDatos.ColumnasMantenimientoDS
        Me.gvArticulos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCaption = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnArticulosAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnArticulosEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.btnArticulosUp = New DevExpress.XtraEditors.SimpleButton
        Me.btnArticulosDown = New DevExpress.XtraEditors.SimpleButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl
        Me.btnClientesAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.dgClientes = New DevExpress.XtraGrid.GridControl
        Me.bsColumnasClientes = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvClientes = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnClientesEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.btnClientesUp = New DevExpress.XtraEditors.SimpleButton
        Me.btnClientesDown = New DevExpress.XtraEditors.SimpleButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl
        Me.dgProveedores = New DevExpress.XtraGrid.GridControl
        Me.bsColumnasProveedores = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvProveedores = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnProveedoresAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnProveedoresDown = New DevExpress.XtraEditors.SimpleButton
        Me.btnProveedoresEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.btnProveedoresUp = New DevExpress.XtraEditors.SimpleButton
        Me.ParametrizablesDS1 = New EnlaceDatos.ParametrizablesDS
        CType(Me.bsSugerenciaCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SugerenciaCodigosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.gcMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMenu.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.rgMenu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSugerenciaMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SugerenciaMovimientosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPermisosSinAsignar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PermisosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPermisosAsignados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpContabilidad.SuspendLayout()
        CType(Me.txtDigitosContabilidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.cboPortesAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortesAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPortesCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortesCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboREquivalenciaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtREquivalenciaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboREquivalenciaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtREquivalenciaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIVASoportadoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIVASoportadoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIVASoportadoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIVASoportadoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRetencionCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRetencionCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRFinancieroAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFinancieroAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRFinancieroCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFinancieroCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDtoPPagoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDtoPPagoAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDtoPPagoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDtoPPagoCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTotalFacturaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFacturaAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTotalFacturaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFacturaCargoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboPortesAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortesAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPortesCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortesCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboREquivalenciaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtREquivalenciaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboREquivalenciaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtREquivalenciaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIVARepercutidoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIVARepercutidoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIVARepercutidoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIVARepercutidoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGastoBancarioCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGastoBancarioCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRFinancieroAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFinancieroAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRFinancieroCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFinancieroCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDtoPPagoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDtoPPagoAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDtoPPagoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDtoPPagoCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTotalFacturaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFacturaAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTotalFacturaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFacturaCargoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpUsuarios.SuspendLayout()
        CType(Me.linkAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlmacenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlmacenesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.lbSinAsignar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbAsignados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConfirmacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGeneral.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.txtMaxTaxonomias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTaxonomia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.chkMatricialAV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboImpresoras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMatricialFV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacion4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacion3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcGeneral.SuspendLayout()
        Me.tpEmail.SuspendLayout()
        CType(Me.chkSSL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuerto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuerpo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServidorEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsunto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuarioEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPasswordEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpBD.SuspendLayout()
        CType(Me.chkLoteObligatorioMontaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFacilitarNavegacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrecioUltimaCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFPTPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFPTPV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoTPVDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumDigitosDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumMesesLimite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAgruparEfectos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaPagoPredeterProveed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFPProveed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDSProveed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaPagoPredeterClientes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFPClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDSClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPermitirStockNegativo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIVAPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSugerenciaMovimientos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSugerenciaCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDecimales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMostrarInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMargenInformes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboApariencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMantenimientoComplejo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcConfiguracion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcConfiguracion.SuspendLayout()
        Me.tpParametrizables.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.xtpMaestros.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.chkArticulo10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.chkProveedor10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedor1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.chkClientes10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpVentas.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.chkPedido10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedido1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.chkFV10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.chkAV10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentContabilidad()
        Me.InitializeComponentCuentasYUsuarios()
        Me.InitializeComponentUbicacionesYEmail()
        Me.InitializeComponentParametrizablesMaestros()
        Me.InitializeComponentParametrizablesVentas()
        Me.InitializeComponentParametrizablesCompras()
        Me.InitializeComponentBusquedas()
    End Sub
End Class
