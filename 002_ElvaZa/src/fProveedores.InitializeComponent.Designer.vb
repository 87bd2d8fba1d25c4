Partial Class fProveedores
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fProveedores))
        Me.gvOCLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempNeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCantidadServida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCumplimentada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFechaEntrega1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.dgOC = New DevExpress.XtraGrid.GridControl
        Me.bsOC = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdenesCompraDS1 = New EnlaceDatos.OrdenesCompraDS
        Me.gvOC = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFechaEntrega = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempImporteTotal = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempFormaPago = New DevExpress.XtraGrid.Columns.GridColumn
        Me.gvAlbaranesLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCodigo1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecio1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDto1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempNeto2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRecargoEquivalencia1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempPendiente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.dgAlbaranes = New DevExpress.XtraGrid.GridControl
        Me.bsAlbaranes = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbaranesCompraDS1 = New EnlaceDatos.AlbaranesCompraDS
        Me.gvAlbaranes = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodigo1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFechaAlta1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempImporteTotal1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAbono = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempFormaPago2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.nbiOrdenesCompra = New DevExpress.XtraNavBar.NavBarItem
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsProveedores = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProveedoresDS1 = New EnlaceDatos.ProveedoresDS
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.tpContacto = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.txtContacto = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        Me.tpObservaciones = New DevExpress.XtraTab.XtraTabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.txtObservacionesPreparacion = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.txtObservacionesPedidos = New DevExpress.XtraEditors.MemoEdit
        Me.tpAvisos = New DevExpress.XtraTab.XtraTabPage
        Me.txtAvisosPedidos = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.tpTarifas = New DevExpress.XtraTab.XtraTabPage
        Me.dgTarifas = New DevExpress.XtraGrid.GridControl
        Me.bsTarifas = New System.Windows.Forms.BindingSource(Me.components)
        Me.TarifasDS1 = New EnlaceDatos.TarifasDS
        Me.gvTarifas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colVentasIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colVentasTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colVentasTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colVentasPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtVentasPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colVentasDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasFechaInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasFechaFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkAcumulable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.tpDocumentos = New DevExpress.XtraTab.XtraTabPage
        Me.rbDocumentos = New DevExpress.XtraEditors.RadioGroup
        Me.dgFacturas = New DevExpress.XtraGrid.GridControl
        Me.bsFacturas = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturasCompraDS1 = New EnlaceDatos.FacturasCompraDS
        Me.gvFacturas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodigo2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempFormaPago1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempImporteTotal2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtFax = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.txtWeb = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit
        Me.txtEMail = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.linkEmail = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtCodPostal = New DevExpress.XtraEditors.TextEdit
        Me.txtMovil = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.txtPoblacion = New DevExpress.XtraEditors.TextEdit
        Me.txtTelefono2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.txtProvincia = New DevExpress.XtraEditors.TextEdit
        Me.txtTelefono1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtPais = New DevExpress.XtraEditors.TextEdit
        Me.linkTarifa = New DevExpress.XtraEditors.HyperLinkEdit
        Me.cboTarifaGeneral = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasTarifas = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasTarifasDS1 = New EnlaceDatos.FormasTarifasDS
        Me.btnDigitoControl = New DevExpress.XtraEditors.SimpleButton
        Me.txtCtaContable = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormasPago = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasPago = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDS1 = New EnlaceDatos.FormasPagoDS
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtDiaPago3 = New DevExpress.XtraEditors.TextEdit
        Me.txtDiaPago2 = New DevExpress.XtraEditors.TextEdit
        Me.txtDiaPago1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.txtImporteSinPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.linkSector = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtPedidoMinimo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.txtCantidadMinima = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.txtPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.cboSectores = New DevExpress.XtraEditors.LookUpEdit
        Me.bsSectores = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectoresDS1 = New EnlaceDatos.SectoresDS
        Me.txtCtaBancaria = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.nbAlertas = New DevExpress.XtraNavBar.NavBarControl
        Me.nbgAlertas = New DevExpress.XtraNavBar.NavBarGroup
        Me.nbiEfectos = New DevExpress.XtraNavBar.NavBarItem
        Me.dtFechaBaja = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.cboEstados = New DevExpress.XtraEditors.LookUpEdit
        Me.bsEstados = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstadoDS1 = New EnlaceDatos.EstadoDS
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtCIF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.txtIDProveedor = New DevExpress.XtraEditors.TextEdit
        Me.linkProveedor = New DevExpress.XtraEditors.HyperLinkEdit
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.tpEconomicos = New DevExpress.XtraTab.XtraTabPage
        Me.btnBIC = New DevExpress.XtraEditors.SimpleButton
        Me.txtBIC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.btnIBAN = New DevExpress.XtraEditors.SimpleButton
        Me.txtIBAN = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.tpGrupos = New DevExpress.XtraTab.XtraTabPage
        Me.tpParametrizables = New DevExpress.XtraTab.XtraTabPage
        Me.txtParam9 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam9 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam8 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam8 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam7 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam7 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam6 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam6 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam5 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam5 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam4 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam4 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam3 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam3 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam2 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam2 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam1 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam1 = New DevExpress.XtraEditors.LabelControl
        CType(Me.gvOCLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranesCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProveedoresDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.tpContacto.SuspendLayout()
        CType(Me.txtContacto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpObservaciones.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtObservacionesPreparacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacionesPedidos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAvisos.SuspendLayout()
        CType(Me.txtAvisosPedidos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpTarifas.SuspendLayout()
        CType(Me.dgTarifas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTarifas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTarifas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtVentasPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAcumulable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpDocumentos.SuspendLayout()
        CType(Me.rbDocumentos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMovil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTarifaGeneral.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasTarifas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCtaContable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiaPago3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiaPago2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiaPago1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSector.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedidoMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadMinima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSectores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSectores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectoresDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCtaBancaria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nbAlertas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaBaja.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaBaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEstados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEstados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tpEconomicos.SuspendLayout()
        CType(Me.txtBIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIBAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGrupos.SuspendLayout()
        Me.tpParametrizables.SuspendLayout()
        CType(Me.txtParam9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvOCLineas
        '
        Me.gvOCLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigo, Me.colDescripcion, Me.colCantidad, Me.colPrecio, Me.colDto, Me.colTempNeto, Me.colTempCantidadServida, Me.colCumplimentada, Me.colRecargoEquivalencia, Me.colFechaEntrega1})
        Me.gvOCLineas.GridControl = Me.dgOC
        Me.gvOCLineas.Name = "gvOCLineas"
        Me.gvOCLineas.OptionsBehavior.Editable = False
        Me.gvOCLineas.OptionsDetail.ShowDetailTabs = False
        Me.gvOCLineas.OptionsView.ShowGroupPanel = False
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Artículo"
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.FixedWidth = True
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 0
        Me.colTempCodigo.Width = 108
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripción"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 165
        '
        'colCantidad
        '
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.FixedWidth = True
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.colCantidad.Width = 70
        '
        'colPrecio
        '
        Me.colPrecio.Caption = "Precio"
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Name = "colPrecio"
        Me.colPrecio.OptionsColumn.FixedWidth = True
        Me.colPrecio.Visible = True
        Me.colPrecio.VisibleIndex = 3
        Me.colPrecio.Width = 70
        '
        'colDto
        '
        Me.colDto.Caption = "Dto"
        Me.colDto.FieldName = "Dto"
        Me.colDto.Name = "colDto"
        Me.colDto.OptionsColumn.FixedWidth = True
        Me.colDto.Visible = True
        Me.colDto.VisibleIndex = 4
        Me.colDto.Width = 70
        '
        'colTempNeto
        '
        Me.colTempNeto.Caption = "Neto"
        Me.colTempNeto.FieldName = "TempNeto"
        Me.colTempNeto.Name = "colTempNeto"
        Me.colTempNeto.OptionsColumn.FixedWidth = True
        Me.colTempNeto.Visible = True
        Me.colTempNeto.VisibleIndex = 5
        Me.colTempNeto.Width = 70
        '
        'colTempCantidadServida
        '
        Me.colTempCantidadServida.Caption = "Servido"
        Me.colTempCantidadServida.FieldName = "TempCantidadServida"
        Me.colTempCantidadServida.Name = "colTempCantidadServida"
        Me.colTempCantidadServida.OptionsColumn.FixedWidth = True
        Me.colTempCantidadServida.Width = 70
        '
        'colCumplimentada
        '
        Me.colCumplimentada.Caption = "Cumplimentada"
        Me.colCumplimentada.FieldName = "Cumplimentada"
        Me.colCumplimentada.Name = "colCumplimentada"
        Me.colCumplimentada.OptionsColumn.FixedWidth = True
        Me.colCumplimentada.Visible = True
        Me.colCumplimentada.VisibleIndex = 6
        Me.colCumplimentada.Width = 95
        '
        'colRecargoEquivalencia
        '
        Me.colRecargoEquivalencia.Caption = "R. Equiv."
        Me.colRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colRecargoEquivalencia.Name = "colRecargoEquivalencia"
        Me.colRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colRecargoEquivalencia.Visible = True
        Me.colRecargoEquivalencia.VisibleIndex = 7
        Me.colRecargoEquivalencia.Width = 60
        '
        'colFechaEntrega1
        '
        Me.colFechaEntrega1.Caption = "Fecha Entrega"
        Me.colFechaEntrega1.FieldName = "FechaEntrega"
        Me.colFechaEntrega1.Name = "colFechaEntrega1"
        Me.colFechaEntrega1.OptionsColumn.FixedWidth = True
        Me.colFechaEntrega1.Visible = True
        Me.colFechaEntrega1.VisibleIndex = 8
        Me.colFechaEntrega1.Width = 90
        '
        'dgOC
        '
        Me.dgOC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgOC.DataSource = Me.bsOC
        GridLevelNode1.LevelTemplate = Me.gvOCLineas
        GridLevelNode1.RelationName = "FK_ordenes_compra_ordenes_compra_lineas"
        Me.dgOC.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.dgOC.Location = New System.Drawing.Point(3, 39)
        Me.dgOC.MainView = Me.gvOC
        Me.dgOC.Name = "dgOC"
        Me.dgOC.Size = New System.Drawing.Size(829, 116)
        Me.dgOC.TabIndex = 2
        Me.dgOC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOC, Me.gvOCLineas})
        '
        'bsOC
        '
        Me.bsOC.DataMember = "Ordenes_Compra"
        Me.bsOC.DataSource = Me.OrdenesCompraDS1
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
        'gvOC
        '
        Me.gvOC.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colFechaAlta, Me.colFechaEntrega, Me.colTempImporteTotal, Me.colTempFormaPago})
        Me.gvOC.GridControl = Me.dgOC
        Me.gvOC.Name = "gvOC"
        Me.gvOC.OptionsBehavior.Editable = False
        Me.gvOC.OptionsDetail.ShowDetailTabs = False
        Me.gvOC.OptionsView.ShowGroupPanel = False
        Me.gvOC.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFechaAlta, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Nº OC"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.FixedWidth = True
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 120
        '
        'colFechaAlta
        '
        Me.colFechaAlta.Caption = "Fecha Alta"
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Name = "colFechaAlta"
        Me.colFechaAlta.OptionsColumn.FixedWidth = True
        Me.colFechaAlta.Visible = True
        Me.colFechaAlta.VisibleIndex = 1
        Me.colFechaAlta.Width = 120
        '
        'colFechaEntrega
        '
        Me.colFechaEntrega.Caption = "Fecha Entrega"
        Me.colFechaEntrega.FieldName = "FechaEntrega"
        Me.colFechaEntrega.Name = "colFechaEntrega"
        Me.colFechaEntrega.OptionsColumn.FixedWidth = True
        Me.colFechaEntrega.Visible = True
        Me.colFechaEntrega.VisibleIndex = 3
        Me.colFechaEntrega.Width = 120
        '
        'colTempImporteTotal
        '
        Me.colTempImporteTotal.Caption = "Importe"
        Me.colTempImporteTotal.FieldName = "TempImporteTotal"
        Me.colTempImporteTotal.Name = "colTempImporteTotal"
        Me.colTempImporteTotal.OptionsColumn.FixedWidth = True
        Me.colTempImporteTotal.Visible = True
        Me.colTempImporteTotal.VisibleIndex = 4
        Me.colTempImporteTotal.Width = 120
        '
        'colTempFormaPago
        '
        Me.colTempFormaPago.Caption = "Forma Pago"
        Me.colTempFormaPago.FieldName = "TempFormaPago"
        Me.colTempFormaPago.Name = "colTempFormaPago"
        Me.colTempFormaPago.Visible = True
        Me.colTempFormaPago.VisibleIndex = 2
        Me.colTempFormaPago.Width = 470
        '
        'gvAlbaranesLineas
        '
        Me.gvAlbaranesLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigo1, Me.colDescripcion1, Me.colCantidad1, Me.colPrecio1, Me.colDto1, Me.colTempNeto2, Me.colRecargoEquivalencia1, Me.colTempPendiente})
        Me.gvAlbaranesLineas.GridControl = Me.dgAlbaranes
        Me.gvAlbaranesLineas.Name = "gvAlbaranesLineas"
        Me.gvAlbaranesLineas.OptionsBehavior.Editable = False
        Me.gvAlbaranesLineas.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranesLineas.OptionsView.ShowGroupPanel = False
        '
        'colTempCodigo1
        '
        Me.colTempCodigo1.Caption = "Artículo"
        Me.colTempCodigo1.FieldName = "TempCodigo"
        Me.colTempCodigo1.Name = "colTempCodigo1"
        Me.colTempCodigo1.OptionsColumn.FixedWidth = True
        Me.colTempCodigo1.Visible = True
        Me.colTempCodigo1.VisibleIndex = 0
        Me.colTempCodigo1.Width = 108
        '
        'colDescripcion1
        '
        Me.colDescripcion1.Caption = "Descripcion"
        Me.colDescripcion1.FieldName = "Descripcion"
        Me.colDescripcion1.Name = "colDescripcion1"
        Me.colDescripcion1.Visible = True
        Me.colDescripcion1.VisibleIndex = 1
        Me.colDescripcion1.Width = 284
        '
        'colCantidad1
        '
        Me.colCantidad1.Caption = "Cantidad"
        Me.colCantidad1.FieldName = "Cantidad"
        Me.colCantidad1.Name = "colCantidad1"
        Me.colCantidad1.OptionsColumn.FixedWidth = True
        Me.colCantidad1.Visible = True
        Me.colCantidad1.VisibleIndex = 2
        Me.colCantidad1.Width = 85
        '
        'colPrecio1
        '
        Me.colPrecio1.Caption = "Precio"
        Me.colPrecio1.FieldName = "Precio"
        Me.colPrecio1.Name = "colPrecio1"
        Me.colPrecio1.OptionsColumn.FixedWidth = True
        Me.colPrecio1.Visible = True
        Me.colPrecio1.VisibleIndex = 3
        Me.colPrecio1.Width = 85
        '
        'colDto1
        '
        Me.colDto1.Caption = "Dto"
        Me.colDto1.FieldName = "Dto"
        Me.colDto1.Name = "colDto1"
        Me.colDto1.OptionsColumn.FixedWidth = True
        Me.colDto1.Visible = True
        Me.colDto1.VisibleIndex = 4
        Me.colDto1.Width = 85
        '
        'colTempNeto2
        '
        Me.colTempNeto2.Caption = "Neto"
        Me.colTempNeto2.FieldName = "TempNeto"
        Me.colTempNeto2.Name = "colTempNeto2"
        Me.colTempNeto2.OptionsColumn.FixedWidth = True
        Me.colTempNeto2.Visible = True
        Me.colTempNeto2.VisibleIndex = 5
        Me.colTempNeto2.Width = 85
        '
        'colRecargoEquivalencia1
        '
        Me.colRecargoEquivalencia1.Caption = "R. Equiv."
        Me.colRecargoEquivalencia1.FieldName = "RecargoEquivalencia"
        Me.colRecargoEquivalencia1.Name = "colRecargoEquivalencia1"
        Me.colRecargoEquivalencia1.OptionsColumn.FixedWidth = True
        Me.colRecargoEquivalencia1.Visible = True
        Me.colRecargoEquivalencia1.VisibleIndex = 6
        '
        'colTempPendiente
        '
        Me.colTempPendiente.Caption = "Pendiente"
        Me.colTempPendiente.FieldName = "TempPendiente"
        Me.colTempPendiente.Name = "colTempPendiente"
        Me.colTempPendiente.OptionsColumn.FixedWidth = True
        Me.colTempPendiente.Visible = True
        Me.colTempPendiente.VisibleIndex = 7
        Me.colTempPendiente.Width = 85
        '
        'dgAlbaranes
        '
        Me.dgAlbaranes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgAlbaranes.DataSource = Me.bsAlbaranes
        GridLevelNode2.LevelTemplate = Me.gvAlbaranesLineas
        GridLevelNode2.RelationName = "FK_Albaranes_Compra_Lineas_Albaranes_Compra"
        Me.dgAlbaranes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2})
        Me.dgAlbaranes.Location = New System.Drawing.Point(3, 39)
        Me.dgAlbaranes.MainView = Me.gvAlbaranes
        Me.dgAlbaranes.Name = "dgAlbaranes"
        Me.dgAlbaranes.Size = New System.Drawing.Size(829, 116)
        Me.dgAlbaranes.TabIndex = 3
        Me.dgAlbaranes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlbaranes, Me.gvAlbaranesLineas})
        '
        'bsAlbaranes
        '
        Me.bsAlbaranes.DataMember = "Albaranes_Compra"
        Me.bsAlbaranes.DataSource = Me.AlbaranesCompraDS1
        '
        'AlbaranesCompraDS1
        '
        Me.AlbaranesCompraDS1.CampoCabecera = "Codigo"
        Me.AlbaranesCompraDS1.ColumnaAgrupacion = ""
        Me.AlbaranesCompraDS1.ColumnaDevolver = "IDAlbaranCompra"
        Me.AlbaranesCompraDS1.ColumnaOrdenacion = "FechaAlta"
        Me.AlbaranesCompraDS1.ColumnasMantenimiento = CType(resources.GetObject("AlbaranesCompraDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.AlbaranesCompraDS1.DataSetName = "AlbaranesCompraDS"
        Me.AlbaranesCompraDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AlbaranesCompraDS1.TablaMantenimiento = Me.AlbaranesCompraDS1.Albaranes_Compra
        Me.AlbaranesCompraDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'gvAlbaranes
        '
        Me.gvAlbaranes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo1, Me.colFechaAlta1, Me.colTempImporteTotal1, Me.colAbono, Me.colTempFormaPago2})
        Me.gvAlbaranes.GridControl = Me.dgAlbaranes
        Me.gvAlbaranes.Name = "gvAlbaranes"
        Me.gvAlbaranes.OptionsBehavior.Editable = False
        Me.gvAlbaranes.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranes.OptionsView.ShowGroupPanel = False
        Me.gvAlbaranes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFechaAlta1, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colCodigo1
        '
        Me.colCodigo1.Caption = "Nº Albaran"
        Me.colCodigo1.FieldName = "Codigo"
        Me.colCodigo1.Name = "colCodigo1"
        Me.colCodigo1.OptionsColumn.FixedWidth = True
        Me.colCodigo1.Visible = True
        Me.colCodigo1.VisibleIndex = 0
        Me.colCodigo1.Width = 140
        '
        'colFechaAlta1
        '
        Me.colFechaAlta1.Caption = "Fecha Alta"
        Me.colFechaAlta1.FieldName = "FechaAlta"
        Me.colFechaAlta1.Name = "colFechaAlta1"
        Me.colFechaAlta1.OptionsColumn.FixedWidth = True
        Me.colFechaAlta1.Visible = True
        Me.colFechaAlta1.VisibleIndex = 1
        Me.colFechaAlta1.Width = 140
        '
        'colTempImporteTotal1
        '
        Me.colTempImporteTotal1.Caption = "Importe"
        Me.colTempImporteTotal1.FieldName = "TempImporteTotal"
        Me.colTempImporteTotal1.Name = "colTempImporteTotal1"
        Me.colTempImporteTotal1.OptionsColumn.FixedWidth = True
        Me.colTempImporteTotal1.Visible = True
        Me.colTempImporteTotal1.VisibleIndex = 4
        Me.colTempImporteTotal1.Width = 140
        '
        'colAbono
        '
        Me.colAbono.Caption = "Abono"
        Me.colAbono.FieldName = "Abono"
        Me.colAbono.Name = "colAbono"
        Me.colAbono.OptionsColumn.FixedWidth = True
        Me.colAbono.Visible = True
        Me.colAbono.VisibleIndex = 3
        Me.colAbono.Width = 140
        '
        'colTempFormaPago2
        '
        Me.colTempFormaPago2.Caption = "Forma de Pago"
        Me.colTempFormaPago2.FieldName = "TempFormaPago"
        Me.colTempFormaPago2.Name = "colTempFormaPago2"
        Me.colTempFormaPago2.Visible = True
        Me.colTempFormaPago2.VisibleIndex = 2
        Me.colTempFormaPago2.Width = 415
        '
        'nbiOrdenesCompra
        '
        Me.nbiOrdenesCompra.Caption = "Sin Órdenes Pendientes"
        Me.nbiOrdenesCompra.Name = "nbiOrdenesCompra"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 561)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 3
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(290, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(578, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancelar
        '
        Me.tsbCancelar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancelar.Image = My.Resources.Resources.imgCancelar
        Me.tsbCancelar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancelar.Name = "tsbCancelar"
        Me.tsbCancelar.Size = New System.Drawing.Size(69, 22)
        Me.tsbCancelar.Text = "Cancelar"
        '
        'tsbGrabar
        '
        Me.tsbGrabar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGrabar.Image = My.Resources.Resources.imgGuardar
        Me.tsbGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGrabar.Name = "tsbGrabar"
        Me.tsbGrabar.Size = New System.Drawing.Size(60, 22)
        Me.tsbGrabar.Text = "Grabar"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'pnlNavBar
        '
        Me.pnlNavBar.Controls.Add(Me.DataNavigator1)
        Me.pnlNavBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlNavBar.Location = New System.Drawing.Point(0, 0)
        Me.pnlNavBar.Name = "pnlNavBar"
        Me.pnlNavBar.Size = New System.Drawing.Size(290, 25)
        Me.pnlNavBar.TabIndex = 0
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.NextPage.Visible = False
        Me.DataNavigator1.Buttons.PrevPage.Visible = False
        Me.DataNavigator1.DataSource = Me.bsProveedores
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsProveedores
        '
        Me.bsProveedores.DataMember = "proveedores"
        Me.bsProveedores.DataSource = Me.ProveedoresDS1
        '
        'ProveedoresDS1
        '
        Me.ProveedoresDS1.CampoCabecera = "IDProveedor"
        Me.ProveedoresDS1.ColumnaAgrupacion = ""
        Me.ProveedoresDS1.ColumnaDevolver = "IDProveedor"
        Me.ProveedoresDS1.ColumnaOrdenacion = "NombreComercial"
        Me.ProveedoresDS1.ColumnasMantenimiento = CType(resources.GetObject("ProveedoresDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.ProveedoresDS1.DataSetName = "ProveedoresDS"
        Me.ProveedoresDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ProveedoresDS1.TablaMantenimiento = Me.ProveedoresDS1.Proveedores
        Me.ProveedoresDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(12, 366)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.tpContacto
        Me.XtraTabControl2.Size = New System.Drawing.Size(844, 189)
        Me.XtraTabControl2.TabIndex = 3
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpContacto, Me.tpObservaciones, Me.tpAvisos, Me.tpTarifas, Me.tpDocumentos})
        '
        'tpContacto
        '
        Me.tpContacto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpContacto.Controls.Add(Me.LabelControl26)
        Me.tpContacto.Controls.Add(Me.txtContacto)
        Me.tpContacto.Controls.Add(Me.LabelControl25)
        Me.tpContacto.Controls.Add(Me.txtObservaciones)
        Me.tpContacto.Name = "tpContacto"
        Me.tpContacto.Size = New System.Drawing.Size(835, 158)
        Me.tpContacto.Text = "Contacto"
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(11, 52)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl26.TabIndex = 25
        Me.LabelControl26.Text = "Observaciones"
        '
        'txtContacto
        '
        Me.txtContacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContacto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Contacto", True))
        Me.txtContacto.Location = New System.Drawing.Point(88, 21)
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Size = New System.Drawing.Size(512, 20)
        Me.txtContacto.TabIndex = 0
        Me.txtContacto.Tag = "EntradaDatos"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(38, 24)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl25.TabIndex = 23
        Me.LabelControl25.Text = "Contacto"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(88, 47)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(512, 83)
        Me.txtObservaciones.TabIndex = 1
        Me.txtObservaciones.Tag = "EntradaDatos"
        '
        'tpObservaciones
        '
        Me.tpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpObservaciones.Controls.Add(Me.TableLayoutPanel1)
        Me.tpObservaciones.Name = "tpObservaciones"
        Me.tpObservaciones.Size = New System.Drawing.Size(835, 158)
        Me.tpObservaciones.Text = "Observaciones"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl27, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtObservacionesPreparacion, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl28, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtObservacionesPedidos, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(835, 158)
        Me.TableLayoutPanel1.TabIndex = 39
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl27.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(104, 26)
        Me.LabelControl27.TabIndex = 38
        Me.LabelControl27.Text = "Observaciones a Pedidos"
        '
        'txtObservacionesPreparacion
        '
        Me.txtObservacionesPreparacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtObservacionesPreparacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "ObservacionesPreparacion", True))
        Me.txtObservacionesPreparacion.Location = New System.Drawing.Point(128, 82)
        Me.txtObservacionesPreparacion.Name = "txtObservacionesPreparacion"
        Me.txtObservacionesPreparacion.Size = New System.Drawing.Size(705, 73)
        Me.txtObservacionesPreparacion.TabIndex = 1
        Me.txtObservacionesPreparacion.Tag = "EntradaDatos"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl28.Location = New System.Drawing.Point(3, 82)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(104, 26)
        Me.LabelControl28.TabIndex = 37
        Me.LabelControl28.Text = "Observaciones a Preparación"
        '
        'txtObservacionesPedidos
        '
        Me.txtObservacionesPedidos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtObservacionesPedidos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "ObservacionesPedido", True))
        Me.txtObservacionesPedidos.Location = New System.Drawing.Point(128, 3)
        Me.txtObservacionesPedidos.Name = "txtObservacionesPedidos"
        Me.txtObservacionesPedidos.Size = New System.Drawing.Size(705, 73)
        Me.txtObservacionesPedidos.TabIndex = 0
        Me.txtObservacionesPedidos.Tag = "EntradaDatos"
        '
        'tpAvisos
        '
        Me.tpAvisos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpAvisos.Controls.Add(Me.txtAvisosPedidos)
        Me.tpAvisos.Controls.Add(Me.LabelControl32)
        Me.tpAvisos.Name = "tpAvisos"
        Me.tpAvisos.Size = New System.Drawing.Size(835, 158)
        Me.tpAvisos.Text = "Avisos"
        '
        'txtAvisosPedidos
        '
        Me.txtAvisosPedidos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtAvisosPedidos.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "AvisosPedido", True))
        Me.txtAvisosPedidos.Location = New System.Drawing.Point(88, 21)
        Me.txtAvisosPedidos.Name = "txtAvisosPedidos"
        Me.txtAvisosPedidos.Size = New System.Drawing.Size(553, 71)
        Me.txtAvisosPedidos.TabIndex = 0
        Me.txtAvisosPedidos.Tag = "EntradaDatos"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl32.Location = New System.Drawing.Point(11, 24)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(71, 26)
        Me.LabelControl32.TabIndex = 35
        Me.LabelControl32.Text = "Avisos a Pedidos"
        '
        'tpTarifas
        '
        Me.tpTarifas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpTarifas.Controls.Add(Me.dgTarifas)
        Me.tpTarifas.Name = "tpTarifas"
        Me.tpTarifas.Size = New System.Drawing.Size(835, 158)
        Me.tpTarifas.Text = "Tarifas Compra"
        '
        'dgTarifas
        '
        Me.dgTarifas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgTarifas.DataSource = Me.bsTarifas
        Me.dgTarifas.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgTarifas.Location = New System.Drawing.Point(17, 3)
        Me.dgTarifas.MainView = Me.gvTarifas
        Me.dgTarifas.Name = "dgTarifas"
        Me.dgTarifas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.coltxtVentasPrecio, Me.chkAcumulable, Me.btnTempFamilia, Me.btnTempSubFamilia, Me.btnTempArticulo})
        Me.dgTarifas.Size = New System.Drawing.Size(815, 152)
        Me.dgTarifas.TabIndex = 20
        Me.dgTarifas.Tag = "EntradaDatos"
        Me.dgTarifas.UseEmbeddedNavigator = True
        Me.dgTarifas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTarifas})
        '
        'bsTarifas
        '
        Me.bsTarifas.AllowNew = False
        Me.bsTarifas.DataMember = "tarifas"
        Me.bsTarifas.DataSource = Me.TarifasDS1
        '
        'TarifasDS1
        '
        Me.TarifasDS1.DataSetName = "TarifasDS"
        Me.TarifasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvTarifas
        '
        Me.gvTarifas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVentasIDTarifa, Me.colVentasTipoTarifaID, Me.colVentasArticuloID, Me.colVentasFamiliaID, Me.colVentasSubFamiliaID, Me.colVentasZonaVentasID, Me.colVentasSectorID, Me.colVentasSujetoID, Me.colVentasTempFamilia, Me.colVentasTempSubFamilia, Me.colVentasTempArticulo, Me.colVentasPrecio, Me.colVentasDto, Me.colVentasFechaInicio, Me.colVentasFechaFin, Me.colVentasCantidad, Me.colVentasAcumulable})
        Me.gvTarifas.GridControl = Me.dgTarifas
        Me.gvTarifas.Name = "gvTarifas"
        Me.gvTarifas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvTarifas.OptionsMenu.EnableColumnMenu = False
        Me.gvTarifas.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvTarifas.OptionsView.ShowGroupPanel = False
        '
        'colVentasIDTarifa
        '
        Me.colVentasIDTarifa.Caption = "IDTarifa"
        Me.colVentasIDTarifa.FieldName = "IDTarifa"
        Me.colVentasIDTarifa.Name = "colVentasIDTarifa"
        Me.colVentasIDTarifa.Width = 62
        '
        'colVentasTipoTarifaID
        '
        Me.colVentasTipoTarifaID.Caption = "TipoTarifaID"
        Me.colVentasTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colVentasTipoTarifaID.Name = "colVentasTipoTarifaID"
        '
        'colVentasArticuloID
        '
        Me.colVentasArticuloID.Caption = "ArticuloID"
        Me.colVentasArticuloID.FieldName = "ArticuloID"
        Me.colVentasArticuloID.Name = "colVentasArticuloID"
        Me.colVentasArticuloID.Width = 60
        '
        'colVentasFamiliaID
        '
        Me.colVentasFamiliaID.Caption = "FamiliaID"
        Me.colVentasFamiliaID.FieldName = "FamiliaID"
        Me.colVentasFamiliaID.Name = "colVentasFamiliaID"
        Me.colVentasFamiliaID.Width = 60
        '
        'colVentasSubFamiliaID
        '
        Me.colVentasSubFamiliaID.Caption = "SubFamiliaID"
        Me.colVentasSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colVentasSubFamiliaID.Name = "colVentasSubFamiliaID"
        Me.colVentasSubFamiliaID.Width = 60
        '
        'colVentasZonaVentasID
        '
        Me.colVentasZonaVentasID.Caption = "ZonaVentasID"
        Me.colVentasZonaVentasID.FieldName = "ZonaVentasID"
        Me.colVentasZonaVentasID.Name = "colVentasZonaVentasID"
        Me.colVentasZonaVentasID.Width = 60
        '
        'colVentasSectorID
        '
        Me.colVentasSectorID.Caption = "SectorID"
        Me.colVentasSectorID.FieldName = "SectorID"
        Me.colVentasSectorID.Name = "colVentasSectorID"
        Me.colVentasSectorID.Width = 60
        '
        'colVentasSujetoID
        '
        Me.colVentasSujetoID.Caption = "SujetoID"
        Me.colVentasSujetoID.FieldName = "SujetoID"
        Me.colVentasSujetoID.Name = "colVentasSujetoID"
        Me.colVentasSujetoID.Width = 60
        '
        'colVentasTempFamilia
        '
        Me.colVentasTempFamilia.Caption = "Familia"
        Me.colVentasTempFamilia.ColumnEdit = Me.btnTempFamilia
        Me.colVentasTempFamilia.FieldName = "TempFamilia"
        Me.colVentasTempFamilia.Name = "colVentasTempFamilia"
        Me.colVentasTempFamilia.OptionsColumn.ReadOnly = True
        Me.colVentasTempFamilia.Visible = True
        Me.colVentasTempFamilia.VisibleIndex = 0
        Me.colVentasTempFamilia.Width = 129
        '
        'btnTempFamilia
        '
        Me.btnTempFamilia.AutoHeight = False
        Me.btnTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnTempFamilia.Name = "btnTempFamilia"
        '
        'colVentasTempSubFamilia
        '
        Me.colVentasTempSubFamilia.Caption = "SubFamilia"
        Me.colVentasTempSubFamilia.ColumnEdit = Me.btnTempSubFamilia
        Me.colVentasTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colVentasTempSubFamilia.Name = "colVentasTempSubFamilia"
        Me.colVentasTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colVentasTempSubFamilia.Visible = True
        Me.colVentasTempSubFamilia.VisibleIndex = 1
        Me.colVentasTempSubFamilia.Width = 129
        '
        'btnTempSubFamilia
        '
        Me.btnTempSubFamilia.AutoHeight = False
        Me.btnTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnTempSubFamilia.Name = "btnTempSubFamilia"
        '
        'colVentasTempArticulo
        '
        Me.colVentasTempArticulo.Caption = "Artículo"
        Me.colVentasTempArticulo.ColumnEdit = Me.btnTempArticulo
        Me.colVentasTempArticulo.FieldName = "TempArticulo"
        Me.colVentasTempArticulo.Name = "colVentasTempArticulo"
        Me.colVentasTempArticulo.OptionsColumn.ReadOnly = True
        Me.colVentasTempArticulo.Visible = True
        Me.colVentasTempArticulo.VisibleIndex = 2
        Me.colVentasTempArticulo.Width = 129
        '
        'btnTempArticulo
        '
        Me.btnTempArticulo.AutoHeight = False
        Me.btnTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnTempArticulo.Name = "btnTempArticulo"
        '
        'colVentasPrecio
        '
        Me.colVentasPrecio.Caption = "Precio"
        Me.colVentasPrecio.ColumnEdit = Me.coltxtVentasPrecio
        Me.colVentasPrecio.FieldName = "Precio"
        Me.colVentasPrecio.Name = "colVentasPrecio"
        Me.colVentasPrecio.OptionsColumn.FixedWidth = True
        Me.colVentasPrecio.Visible = True
        Me.colVentasPrecio.VisibleIndex = 3
        '
        'coltxtVentasPrecio
        '
        Me.coltxtVentasPrecio.AutoHeight = False
        Me.coltxtVentasPrecio.Name = "coltxtVentasPrecio"
        '
        'colVentasDto
        '
        Me.colVentasDto.Caption = "Dto."
        Me.colVentasDto.FieldName = "Dto"
        Me.colVentasDto.Name = "colVentasDto"
        Me.colVentasDto.OptionsColumn.FixedWidth = True
        Me.colVentasDto.Visible = True
        Me.colVentasDto.VisibleIndex = 4
        '
        'colVentasFechaInicio
        '
        Me.colVentasFechaInicio.Caption = "Inicio"
        Me.colVentasFechaInicio.FieldName = "FechaInicio"
        Me.colVentasFechaInicio.Name = "colVentasFechaInicio"
        Me.colVentasFechaInicio.OptionsColumn.FixedWidth = True
        Me.colVentasFechaInicio.Visible = True
        Me.colVentasFechaInicio.VisibleIndex = 5
        Me.colVentasFechaInicio.Width = 90
        '
        'colVentasFechaFin
        '
        Me.colVentasFechaFin.Caption = "Fin"
        Me.colVentasFechaFin.FieldName = "FechaFin"
        Me.colVentasFechaFin.Name = "colVentasFechaFin"
        Me.colVentasFechaFin.OptionsColumn.FixedWidth = True
        Me.colVentasFechaFin.Visible = True
        Me.colVentasFechaFin.VisibleIndex = 6
        Me.colVentasFechaFin.Width = 90
        '
        'colVentasCantidad
        '
        Me.colVentasCantidad.Caption = "Cantidad Min."
        Me.colVentasCantidad.FieldName = "CantidadMin"
        Me.colVentasCantidad.Name = "colVentasCantidad"
        Me.colVentasCantidad.OptionsColumn.FixedWidth = True
        Me.colVentasCantidad.Visible = True
        Me.colVentasCantidad.VisibleIndex = 7
        Me.colVentasCantidad.Width = 86
        '
        'colVentasAcumulable
        '
        Me.colVentasAcumulable.Caption = "Acumulable"
        Me.colVentasAcumulable.ColumnEdit = Me.chkAcumulable
        Me.colVentasAcumulable.FieldName = "Acumulable"
        Me.colVentasAcumulable.Name = "colVentasAcumulable"
        Me.colVentasAcumulable.OptionsColumn.FixedWidth = True
        Me.colVentasAcumulable.Visible = True
        Me.colVentasAcumulable.VisibleIndex = 8
        Me.colVentasAcumulable.Width = 78
        '
        'chkAcumulable
        '
        Me.chkAcumulable.AutoHeight = False
        Me.chkAcumulable.Name = "chkAcumulable"
        '
        'tpDocumentos
        '
        Me.tpDocumentos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDocumentos.Controls.Add(Me.rbDocumentos)
        Me.tpDocumentos.Controls.Add(Me.dgOC)
        Me.tpDocumentos.Controls.Add(Me.dgFacturas)
        Me.tpDocumentos.Controls.Add(Me.dgAlbaranes)
        Me.tpDocumentos.Name = "tpDocumentos"
        Me.tpDocumentos.Size = New System.Drawing.Size(835, 158)
        Me.tpDocumentos.Text = "Documentos"
        '
        'rbDocumentos
        '
        Me.rbDocumentos.EditValue = 1
        Me.rbDocumentos.Location = New System.Drawing.Point(88, 3)
        Me.rbDocumentos.Name = "rbDocumentos"
        Me.rbDocumentos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rbDocumentos.Properties.Appearance.Options.UseBackColor = True
        Me.rbDocumentos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rbDocumentos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Órdenes Compra"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Albaranes"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Facturas")})
        Me.rbDocumentos.Size = New System.Drawing.Size(322, 30)
        Me.rbDocumentos.TabIndex = 1
        '
        'dgFacturas
        '
        Me.dgFacturas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgFacturas.DataSource = Me.bsFacturas
        Me.dgFacturas.Location = New System.Drawing.Point(3, 39)
        Me.dgFacturas.MainView = Me.gvFacturas
        Me.dgFacturas.Name = "dgFacturas"
        Me.dgFacturas.Size = New System.Drawing.Size(829, 116)
        Me.dgFacturas.TabIndex = 4
        Me.dgFacturas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFacturas})
        '
        'bsFacturas
        '
        Me.bsFacturas.DataMember = "Facturas_Compra"
        Me.bsFacturas.DataSource = Me.FacturasCompraDS1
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
        'gvFacturas
        '
        Me.gvFacturas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo2, Me.colFecha, Me.colTempFormaPago1, Me.colTempImporteTotal2})
        Me.gvFacturas.GridControl = Me.dgFacturas
        Me.gvFacturas.Name = "gvFacturas"
        Me.gvFacturas.OptionsBehavior.Editable = False
        Me.gvFacturas.OptionsDetail.ShowDetailTabs = False
        Me.gvFacturas.OptionsView.ShowDetailButtons = False
        Me.gvFacturas.OptionsView.ShowGroupPanel = False
        Me.gvFacturas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFecha, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colCodigo2
        '
        Me.colCodigo2.Caption = "Código"
        Me.colCodigo2.FieldName = "Codigo"
        Me.colCodigo2.Name = "colCodigo2"
        Me.colCodigo2.OptionsColumn.FixedWidth = True
        Me.colCodigo2.Visible = True
        Me.colCodigo2.VisibleIndex = 0
        Me.colCodigo2.Width = 120
        '
        'colFecha
        '
        Me.colFecha.Caption = "Fecha"
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.OptionsColumn.FixedWidth = True
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 1
        Me.colFecha.Width = 120
        '
        'colTempFormaPago1
        '
        Me.colTempFormaPago1.Caption = "Forma de Pago"
        Me.colTempFormaPago1.FieldName = "TempFormaPago"
        Me.colTempFormaPago1.Name = "colTempFormaPago1"
        Me.colTempFormaPago1.Visible = True
        Me.colTempFormaPago1.VisibleIndex = 3
        Me.colTempFormaPago1.Width = 490
        '
        'colTempImporteTotal2
        '
        Me.colTempImporteTotal2.Caption = "Importe"
        Me.colTempImporteTotal2.FieldName = "TempImporteTotal"
        Me.colTempImporteTotal2.Name = "colTempImporteTotal2"
        Me.colTempImporteTotal2.OptionsColumn.FixedWidth = True
        Me.colTempImporteTotal2.Visible = True
        Me.colTempImporteTotal2.VisibleIndex = 2
        Me.colTempImporteTotal2.Width = 120
        '
        'txtFax
        '
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Fax", True))
        Me.txtFax.Location = New System.Drawing.Point(738, 40)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(100, 20)
        Me.txtFax.TabIndex = 8
        Me.txtFax.Tag = "EntradaDatos"
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(714, 43)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl33.TabIndex = 35
        Me.LabelControl33.Text = "Fax"
        '
        'txtWeb
        '
        Me.txtWeb.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Web", True))
        Me.txtWeb.Location = New System.Drawing.Point(569, 65)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Size = New System.Drawing.Size(269, 20)
        Me.txtWeb.TabIndex = 9
        Me.txtWeb.Tag = "EntradaDatos"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(42, 19)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "Dirección"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(541, 69)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl14.TabIndex = 33
        Me.LabelControl14.Text = "Web"
        '
        'txtDireccion
        '
        Me.txtDireccion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Direccion", True))
        Me.txtDireccion.Location = New System.Drawing.Point(91, 15)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(415, 20)
        Me.txtDireccion.TabIndex = 0
        Me.txtDireccion.Tag = "EntradaDatos"
        '
        'txtEMail
        '
        Me.txtEMail.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Email", True))
        Me.txtEMail.Location = New System.Drawing.Point(569, 91)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(269, 20)
        Me.txtEMail.TabIndex = 10
        Me.txtEMail.Tag = "EntradaDatos"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(314, 69)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl8.TabIndex = 19
        Me.LabelControl8.Text = "Código Postal"
        '
        'linkEmail
        '
        Me.linkEmail.EditValue = "E-mail"
        Me.linkEmail.Location = New System.Drawing.Point(519, 92)
        Me.linkEmail.Name = "linkEmail"
        Me.linkEmail.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkEmail.Properties.Appearance.Options.UseBackColor = True
        Me.linkEmail.Properties.Appearance.Options.UseTextOptions = True
        Me.linkEmail.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkEmail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkEmail.Size = New System.Drawing.Size(44, 18)
        Me.linkEmail.TabIndex = 17
        '
        'txtCodPostal
        '
        Me.txtCodPostal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "CodPostal", True))
        Me.txtCodPostal.Location = New System.Drawing.Point(385, 66)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Size = New System.Drawing.Size(121, 20)
        Me.txtCodPostal.TabIndex = 3
        Me.txtCodPostal.Tag = "EntradaDatos"
        '
        'txtMovil
        '
        Me.txtMovil.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Movil", True))
        Me.txtMovil.Location = New System.Drawing.Point(569, 39)
        Me.txtMovil.Name = "txtMovil"
        Me.txtMovil.Size = New System.Drawing.Size(100, 20)
        Me.txtMovil.TabIndex = 7
        Me.txtMovil.Tag = "EntradaDatos"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(40, 43)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl9.TabIndex = 21
        Me.LabelControl9.Text = "Población"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(539, 43)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl15.TabIndex = 31
        Me.LabelControl15.Text = "Movil"
        '
        'txtPoblacion
        '
        Me.txtPoblacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Poblacion", True))
        Me.txtPoblacion.Location = New System.Drawing.Point(91, 40)
        Me.txtPoblacion.Name = "txtPoblacion"
        Me.txtPoblacion.Size = New System.Drawing.Size(415, 20)
        Me.txtPoblacion.TabIndex = 1
        Me.txtPoblacion.Tag = "EntradaDatos"
        '
        'txtTelefono2
        '
        Me.txtTelefono2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Telefono2", True))
        Me.txtTelefono2.Location = New System.Drawing.Point(738, 14)
        Me.txtTelefono2.Name = "txtTelefono2"
        Me.txtTelefono2.Size = New System.Drawing.Size(100, 20)
        Me.txtTelefono2.TabIndex = 6
        Me.txtTelefono2.Tag = "EntradaDatos"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(42, 69)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl11.TabIndex = 23
        Me.LabelControl11.Text = "Provincia"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(681, 18)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl13.TabIndex = 29
        Me.LabelControl13.Text = "Teléfono 2"
        '
        'txtProvincia
        '
        Me.txtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Provincia", True))
        Me.txtProvincia.Location = New System.Drawing.Point(91, 66)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(217, 20)
        Me.txtProvincia.TabIndex = 2
        Me.txtProvincia.Tag = "EntradaDatos"
        '
        'txtTelefono1
        '
        Me.txtTelefono1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Telefono1", True))
        Me.txtTelefono1.Location = New System.Drawing.Point(569, 14)
        Me.txtTelefono1.Name = "txtTelefono1"
        Me.txtTelefono1.Size = New System.Drawing.Size(100, 20)
        Me.txtTelefono1.TabIndex = 5
        Me.txtTelefono1.Tag = "EntradaDatos"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(66, 95)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "País"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(512, 18)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl12.TabIndex = 27
        Me.LabelControl12.Text = "Teléfono 1"
        '
        'txtPais
        '
        Me.txtPais.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Pais", True))
        Me.txtPais.Location = New System.Drawing.Point(91, 92)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(217, 20)
        Me.txtPais.TabIndex = 4
        Me.txtPais.Tag = "EntradaDatos"
        '
        'linkTarifa
        '
        Me.linkTarifa.EditValue = "Tarifa"
        Me.linkTarifa.Location = New System.Drawing.Point(254, 59)
        Me.linkTarifa.Name = "linkTarifa"
        Me.linkTarifa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkTarifa.Properties.Appearance.Options.UseBackColor = True
        Me.linkTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.linkTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkTarifa.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkTarifa.Size = New System.Drawing.Size(44, 18)
        Me.linkTarifa.TabIndex = 65
        '
        'cboTarifaGeneral
        '
        Me.cboTarifaGeneral.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "FormaTarifaID", True))
        Me.cboTarifaGeneral.Location = New System.Drawing.Point(304, 58)
        Me.cboTarifaGeneral.Name = "cboTarifaGeneral"
        Me.cboTarifaGeneral.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTarifaGeneral.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tarifa General", 99, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTarifaGeneral.Properties.DataSource = Me.bsFormasTarifas
        Me.cboTarifaGeneral.Properties.DisplayMember = "Descripcion"
        Me.cboTarifaGeneral.Properties.NullText = ""
        Me.cboTarifaGeneral.Properties.ValueMember = "IDFormaTarifa"
        Me.cboTarifaGeneral.Size = New System.Drawing.Size(138, 20)
        Me.cboTarifaGeneral.TabIndex = 13
        Me.cboTarifaGeneral.Tag = "EntradaDatos"
        '
        'bsFormasTarifas
        '
        Me.bsFormasTarifas.DataMember = "Formas_Tarifas"
        Me.bsFormasTarifas.DataSource = Me.FormasTarifasDS1
        '
        'FormasTarifasDS1
        '
        Me.FormasTarifasDS1.ColumnaAgrupacion = ""
        Me.FormasTarifasDS1.ColumnaDevolver = "IDFormaTarifa"
        Me.FormasTarifasDS1.ColumnaOrdenacion = "Descripcion"
        Me.FormasTarifasDS1.ColumnasMantenimiento = CType(resources.GetObject("FormasTarifasDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.FormasTarifasDS1.DataSetName = "FormasTarifasDS"
        Me.FormasTarifasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FormasTarifasDS1.TablaMantenimiento = Me.FormasTarifasDS1.Formas_Tarifas
        Me.FormasTarifasDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'btnDigitoControl
        '
        Me.btnDigitoControl.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDigitoControl.Appearance.Options.UseFont = True
        Me.btnDigitoControl.Appearance.Options.UseTextOptions = True
        Me.btnDigitoControl.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnDigitoControl.Location = New System.Drawing.Point(311, 4)
        Me.btnDigitoControl.Name = "btnDigitoControl"
        Me.btnDigitoControl.Size = New System.Drawing.Size(25, 25)
        Me.btnDigitoControl.TabIndex = 1
        Me.btnDigitoControl.Text = "V"
        '
        'txtCtaContable
        '
        Me.txtCtaContable.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "CuentaContable", True))
        Me.txtCtaContable.Location = New System.Drawing.Point(735, 57)
        Me.txtCtaContable.Name = "txtCtaContable"
        Me.txtCtaContable.Size = New System.Drawing.Size(77, 20)
        Me.txtCtaContable.TabIndex = 15
        Me.txtCtaContable.Tag = "EntradaDatos"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(648, 60)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl19.TabIndex = 61
        Me.LabelControl19.Text = "Cuenta Contable"
        '
        'cboFormasPago
        '
        Me.cboFormasPago.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "FormaPagoID", True))
        Me.cboFormasPago.Location = New System.Drawing.Point(88, 58)
        Me.cboFormasPago.Name = "cboFormasPago"
        Me.cboFormasPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormasPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 37, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormasPago.Properties.DataSource = Me.bsFormasPago
        Me.cboFormasPago.Properties.DisplayMember = "Descripcion"
        Me.cboFormasPago.Properties.NullText = ""
        Me.cboFormasPago.Properties.ValueMember = "IDFormaPago"
        Me.cboFormasPago.Size = New System.Drawing.Size(155, 20)
        Me.cboFormasPago.TabIndex = 12
        Me.cboFormasPago.Tag = "EntradaDatos"
        '
        'bsFormasPago
        '
        Me.bsFormasPago.DataMember = "Formas_Pago"
        Me.bsFormasPago.DataSource = Me.FormasPagoDS1
        Comun.OrdenaAlIniciar(Me.bsFormasPago, "Descripcion")
        '
        'FormasPagoDS1
        '
        Me.FormasPagoDS1.CampoCabecera = Nothing
        Me.FormasPagoDS1.DataSetName = "FormasPagoDS"
        Me.FormasPagoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 61)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl1.TabIndex = 58
        Me.LabelControl1.Text = "Forma de Pago"
        '
        'txtDiaPago3
        '
        Me.txtDiaPago3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "DiaPago3", True))
        Me.txtDiaPago3.EnterMoveNextControl = True
        Me.txtDiaPago3.Location = New System.Drawing.Point(587, 6)
        Me.txtDiaPago3.Name = "txtDiaPago3"
        Me.txtDiaPago3.Properties.Mask.EditMask = "n0"
        Me.txtDiaPago3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiaPago3.Properties.Mask.ShowPlaceHolders = False
        Me.txtDiaPago3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDiaPago3.Size = New System.Drawing.Size(45, 20)
        Me.txtDiaPago3.TabIndex = 4
        Me.txtDiaPago3.Tag = "EntradaDatos"
        '
        'txtDiaPago2
        '
        Me.txtDiaPago2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "DiaPago2", True))
        Me.txtDiaPago2.EnterMoveNextControl = True
        Me.txtDiaPago2.Location = New System.Drawing.Point(536, 6)
        Me.txtDiaPago2.Name = "txtDiaPago2"
        Me.txtDiaPago2.Properties.Mask.EditMask = "n0"
        Me.txtDiaPago2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiaPago2.Properties.Mask.ShowPlaceHolders = False
        Me.txtDiaPago2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDiaPago2.Size = New System.Drawing.Size(45, 20)
        Me.txtDiaPago2.TabIndex = 3
        Me.txtDiaPago2.Tag = "EntradaDatos"
        '
        'txtDiaPago1
        '
        Me.txtDiaPago1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "DiaPago1", True))
        Me.txtDiaPago1.EnterMoveNextControl = True
        Me.txtDiaPago1.Location = New System.Drawing.Point(485, 6)
        Me.txtDiaPago1.Name = "txtDiaPago1"
        Me.txtDiaPago1.Properties.Mask.EditMask = "n0"
        Me.txtDiaPago1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiaPago1.Properties.Mask.ShowPlaceHolders = False
        Me.txtDiaPago1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDiaPago1.Size = New System.Drawing.Size(45, 20)
        Me.txtDiaPago1.TabIndex = 2
        Me.txtDiaPago1.Tag = "EntradaDatos"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(417, 8)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl23.TabIndex = 54
        Me.LabelControl23.Text = "Días de Pago"
        '
        'txtImporteSinPortes
        '
        Me.txtImporteSinPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "ImporteSinPortes", True))
        Me.txtImporteSinPortes.Location = New System.Drawing.Point(485, 33)
        Me.txtImporteSinPortes.Name = "txtImporteSinPortes"
        Me.txtImporteSinPortes.Properties.Mask.EditMask = "n2"
        Me.txtImporteSinPortes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteSinPortes.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImporteSinPortes.Size = New System.Drawing.Size(77, 20)
        Me.txtImporteSinPortes.TabIndex = 10
        Me.txtImporteSinPortes.Tag = "EntradaDatos"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(351, 35)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl22.TabIndex = 47
        Me.LabelControl22.Text = "Portes Pagados a partir de"
        '
        'linkSector
        '
        Me.linkSector.EditValue = "Sector"
        Me.linkSector.Location = New System.Drawing.Point(38, 33)
        Me.linkSector.Name = "linkSector"
        Me.linkSector.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkSector.Properties.Appearance.Options.UseBackColor = True
        Me.linkSector.Properties.Appearance.Options.UseTextOptions = True
        Me.linkSector.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkSector.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkSector.Size = New System.Drawing.Size(44, 18)
        Me.linkSector.TabIndex = 27
        '
        'txtPedidoMinimo
        '
        Me.txtPedidoMinimo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "PedidoMinimo", True))
        Me.txtPedidoMinimo.Location = New System.Drawing.Point(735, 31)
        Me.txtPedidoMinimo.Name = "txtPedidoMinimo"
        Me.txtPedidoMinimo.Properties.Mask.EditMask = "n2"
        Me.txtPedidoMinimo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPedidoMinimo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPedidoMinimo.Size = New System.Drawing.Size(77, 20)
        Me.txtPedidoMinimo.TabIndex = 11
        Me.txtPedidoMinimo.Tag = "EntradaDatos"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(662, 34)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl18.TabIndex = 25
        Me.LabelControl18.Text = "Pedido Mínimo"
        '
        'txtCantidadMinima
        '
        Me.txtCantidadMinima.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "CantidadMinima", True))
        Me.txtCantidadMinima.Location = New System.Drawing.Point(735, 5)
        Me.txtCantidadMinima.Name = "txtCantidadMinima"
        Me.txtCantidadMinima.Properties.Mask.EditMask = "n2"
        Me.txtCantidadMinima.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantidadMinima.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantidadMinima.Size = New System.Drawing.Size(77, 20)
        Me.txtCantidadMinima.TabIndex = 5
        Me.txtCantidadMinima.Tag = "EntradaDatos"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(651, 8)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl17.TabIndex = 23
        Me.LabelControl17.Text = "Cantidad Mínima"
        '
        'txtPortes
        '
        Me.txtPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Portes", True))
        Me.txtPortes.Location = New System.Drawing.Point(485, 58)
        Me.txtPortes.Name = "txtPortes"
        Me.txtPortes.Properties.Mask.EditMask = "n2"
        Me.txtPortes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPortes.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPortes.Size = New System.Drawing.Size(77, 20)
        Me.txtPortes.TabIndex = 14
        Me.txtPortes.Tag = "EntradaDatos"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(448, 61)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl16.TabIndex = 21
        Me.LabelControl16.Text = "Portes"
        '
        'cboSectores
        '
        Me.cboSectores.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "SectorID", True))
        Me.cboSectores.Location = New System.Drawing.Point(88, 32)
        Me.cboSectores.Name = "cboSectores"
        Me.cboSectores.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSectores.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Sector", 37, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboSectores.Properties.DataSource = Me.bsSectores
        Me.cboSectores.Properties.DisplayMember = "Descripcion"
        Me.cboSectores.Properties.NullText = ""
        Me.cboSectores.Properties.ValueMember = "IDSector"
        Me.cboSectores.Size = New System.Drawing.Size(217, 20)
        Me.cboSectores.TabIndex = 3
        Me.cboSectores.Tag = "EntradaDatos"
        '
        'bsSectores
        '
        Me.bsSectores.DataMember = "sectores"
        Me.bsSectores.DataSource = Me.SectoresDS1
        Comun.OrdenaAlIniciar(Me.bsSectores, "Descripcion")
        '
        'SectoresDS1
        '
        Me.SectoresDS1.ColumnaAgrupacion = ""
        Me.SectoresDS1.ColumnaDevolver = "IDSector"
        Me.SectoresDS1.ColumnaOrdenacion = "Descripcion"
        Me.SectoresDS1.ColumnasMantenimiento = CType(resources.GetObject("SectoresDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.SectoresDS1.DataSetName = "SectoresDS"
        Me.SectoresDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.SectoresDS1.TablaMantenimiento = Me.SectoresDS1.Sectores
        Me.SectoresDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'txtCtaBancaria
        '
        Me.txtCtaBancaria.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "CuentaBancaria", True))
        Me.txtCtaBancaria.Location = New System.Drawing.Point(88, 6)
        Me.txtCtaBancaria.Name = "txtCtaBancaria"
        Me.txtCtaBancaria.Size = New System.Drawing.Size(217, 20)
        Me.txtCtaBancaria.TabIndex = 0
        Me.txtCtaBancaria.Tag = "EntradaDatos"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(17, 9)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl24.TabIndex = 17
        Me.LabelControl24.Text = "Cta. Bancaria"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.nbAlertas)
        Me.GroupBox1.Controls.Add(Me.dtFechaBaja)
        Me.GroupBox1.Controls.Add(Me.LabelControl21)
        Me.GroupBox1.Controls.Add(Me.cboEstados)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.dtFechaAlta)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txtCIF)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txtNombreComercial)
        Me.GroupBox1.Controls.Add(Me.txtRazonSocial)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.txtIDProveedor)
        Me.GroupBox1.Controls.Add(Me.linkProveedor)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 102)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'nbAlertas
        '
        Me.nbAlertas.ActiveGroup = Me.nbgAlertas
        Me.nbAlertas.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nbAlertas.ContentButtonHint = Nothing
        Me.nbAlertas.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.nbgAlertas})
        Me.nbAlertas.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbiOrdenesCompra, Me.nbiEfectos})
        Me.nbAlertas.Location = New System.Drawing.Point(815, 9)
        Me.nbAlertas.Name = "nbAlertas"
        Me.nbAlertas.OptionsNavPane.ExpandButtonMode = DevExpress.Utils.Controls.ExpandButtonMode.Inverted
        Me.nbAlertas.OptionsNavPane.ExpandedWidth = 191
        Me.nbAlertas.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Collapsed
        Me.nbAlertas.OptionsNavPane.ShowOverflowPanel = False
        Me.nbAlertas.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbAlertas.Size = New System.Drawing.Size(27, 90)
        Me.nbAlertas.TabIndex = 20
        Me.nbAlertas.Text = "NavBarControl1"
        '
        'nbgAlertas
        '
        Me.nbgAlertas.Caption = "Alertas"
        Me.nbgAlertas.Expanded = True
        Me.nbgAlertas.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbiOrdenesCompra), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbiEfectos)})
        Me.nbgAlertas.Name = "nbgAlertas"
        '
        'nbiEfectos
        '
        Me.nbiEfectos.Caption = "Sin Efectos Impagados"
        Me.nbiEfectos.Name = "nbiEfectos"
        '
        'dtFechaBaja
        '
        Me.dtFechaBaja.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "FechaBaja", True))
        Me.dtFechaBaja.EditValue = Nothing
        Me.dtFechaBaja.Location = New System.Drawing.Point(696, 73)
        Me.dtFechaBaja.Name = "dtFechaBaja"
        Me.dtFechaBaja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaBaja.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFechaBaja.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaBaja.TabIndex = 6
        Me.dtFechaBaja.Tag = "EntradaDatos"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(639, 76)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl21.TabIndex = 17
        Me.LabelControl21.Text = "Fecha Baja"
        '
        'cboEstados
        '
        Me.cboEstados.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "EstadoID", True))
        Me.cboEstados.Location = New System.Drawing.Point(512, 72)
        Me.cboEstados.Name = "cboEstados"
        Me.cboEstados.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEstados.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Estado", 39, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboEstados.Properties.DataSource = Me.bsEstados
        Me.cboEstados.Properties.DisplayMember = "Descripcion"
        Me.cboEstados.Properties.NullText = ""
        Me.cboEstados.Properties.ValueMember = "IDEstado"
        Me.cboEstados.Size = New System.Drawing.Size(121, 20)
        Me.cboEstados.TabIndex = 5
        Me.cboEstados.Tag = "EntradaDatos"
        '
        'bsEstados
        '
        Me.bsEstados.DataMember = "estados"
        Me.bsEstados.DataSource = Me.EstadoDS1
        '
        'EstadoDS1
        '
        Me.EstadoDS1.DataSetName = "EstadoDS"
        Me.EstadoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(473, 74)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Estado"
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "FechaAlta", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(91, 46)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFechaAlta.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaAlta.TabIndex = 1
        Me.dtFechaAlta.Tag = "EntradaDatos"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(34, 49)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Fecha Alta"
        '
        'txtCIF
        '
        Me.txtCIF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "CIF", True))
        Me.txtCIF.Location = New System.Drawing.Point(307, 71)
        Me.txtCIF.Name = "txtCIF"
        Me.txtCIF.Size = New System.Drawing.Size(160, 20)
        Me.txtCIF.TabIndex = 4
        Me.txtCIF.Tag = "EntradaDatos"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(284, 76)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "CIF"
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "NombreComercial", True))
        Me.txtNombreComercial.Location = New System.Drawing.Point(307, 45)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(489, 20)
        Me.txtNombreComercial.TabIndex = 3
        Me.txtNombreComercial.Tag = "EntradaDatos"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "RazonSocial", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(307, 19)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(489, 20)
        Me.txtRazonSocial.TabIndex = 2
        Me.txtRazonSocial.Tag = "EntradaDatos"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(215, 49)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Nombre Comercial"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(241, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Razón Social"
        '
        'txtIDProveedor
        '
        Me.txtIDProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "IDProveedor", True))
        Me.txtIDProveedor.Location = New System.Drawing.Point(91, 20)
        Me.txtIDProveedor.Name = "txtIDProveedor"
        Me.txtIDProveedor.Properties.ReadOnly = True
        Me.txtIDProveedor.Size = New System.Drawing.Size(100, 20)
        Me.txtIDProveedor.TabIndex = 0
        '
        'linkProveedor
        '
        Me.linkProveedor.EditValue = "Nº Proveedor"
        Me.linkProveedor.Location = New System.Drawing.Point(6, 21)
        Me.linkProveedor.Name = "linkProveedor"
        Me.linkProveedor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.linkProveedor.Properties.Appearance.Options.UseTextOptions = True
        Me.linkProveedor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkProveedor.Size = New System.Drawing.Size(79, 18)
        Me.linkProveedor.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtFax)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.LabelControl33)
        Me.GroupBox2.Controls.Add(Me.txtPais)
        Me.GroupBox2.Controls.Add(Me.txtWeb)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.LabelControl14)
        Me.GroupBox2.Controls.Add(Me.txtTelefono1)
        Me.GroupBox2.Controls.Add(Me.txtDireccion)
        Me.GroupBox2.Controls.Add(Me.txtProvincia)
        Me.GroupBox2.Controls.Add(Me.txtEMail)
        Me.GroupBox2.Controls.Add(Me.LabelControl13)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.linkEmail)
        Me.GroupBox2.Controls.Add(Me.txtTelefono2)
        Me.GroupBox2.Controls.Add(Me.txtCodPostal)
        Me.GroupBox2.Controls.Add(Me.txtPoblacion)
        Me.GroupBox2.Controls.Add(Me.txtMovil)
        Me.GroupBox2.Controls.Add(Me.LabelControl15)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 119)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dirección"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 245)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tpEconomicos
        Me.XtraTabControl1.Size = New System.Drawing.Size(844, 115)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpEconomicos, Me.tpGrupos, Me.tpParametrizables})
        '
        'tpEconomicos
        '
        Me.tpEconomicos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpEconomicos.Controls.Add(Me.btnBIC)
        Me.tpEconomicos.Controls.Add(Me.txtBIC)
        Me.tpEconomicos.Controls.Add(Me.LabelControl20)
        Me.tpEconomicos.Controls.Add(Me.btnIBAN)
        Me.tpEconomicos.Controls.Add(Me.txtIBAN)
        Me.tpEconomicos.Controls.Add(Me.LabelControl29)
        Me.tpEconomicos.Controls.Add(Me.linkTarifa)
        Me.tpEconomicos.Controls.Add(Me.LabelControl24)
        Me.tpEconomicos.Controls.Add(Me.cboTarifaGeneral)
        Me.tpEconomicos.Controls.Add(Me.txtCtaBancaria)
        Me.tpEconomicos.Controls.Add(Me.txtCtaContable)
        Me.tpEconomicos.Controls.Add(Me.LabelControl22)
        Me.tpEconomicos.Controls.Add(Me.btnDigitoControl)
        Me.tpEconomicos.Controls.Add(Me.txtImporteSinPortes)
        Me.tpEconomicos.Controls.Add(Me.cboFormasPago)
        Me.tpEconomicos.Controls.Add(Me.LabelControl23)
        Me.tpEconomicos.Controls.Add(Me.LabelControl19)
        Me.tpEconomicos.Controls.Add(Me.txtDiaPago1)
        Me.tpEconomicos.Controls.Add(Me.LabelControl1)
        Me.tpEconomicos.Controls.Add(Me.txtDiaPago2)
        Me.tpEconomicos.Controls.Add(Me.txtCantidadMinima)
        Me.tpEconomicos.Controls.Add(Me.txtDiaPago3)
        Me.tpEconomicos.Controls.Add(Me.LabelControl17)
        Me.tpEconomicos.Controls.Add(Me.txtPedidoMinimo)
        Me.tpEconomicos.Controls.Add(Me.txtPortes)
        Me.tpEconomicos.Controls.Add(Me.LabelControl16)
        Me.tpEconomicos.Controls.Add(Me.LabelControl18)
        Me.tpEconomicos.Name = "tpEconomicos"
        Me.tpEconomicos.Size = New System.Drawing.Size(835, 84)
        Me.tpEconomicos.Text = "Datos Económicos"
        '
        'btnBIC
        '
        Me.btnBIC.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBIC.Appearance.Options.UseFont = True
        Me.btnBIC.Appearance.Options.UseTextOptions = True
        Me.btnBIC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnBIC.Location = New System.Drawing.Point(311, 29)
        Me.btnBIC.Name = "btnBIC"
        Me.btnBIC.Size = New System.Drawing.Size(25, 25)
        Me.btnBIC.TabIndex = 9
        Me.btnBIC.Text = "V"
        '
        'txtBIC
        '
        Me.txtBIC.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "SWIFT", True))
        Me.txtBIC.EditValue = ""
        Me.txtBIC.Location = New System.Drawing.Point(212, 32)
        Me.txtBIC.Name = "txtBIC"
        Me.txtBIC.Size = New System.Drawing.Size(93, 20)
        Me.txtBIC.TabIndex = 8
        Me.txtBIC.Tag = "EntradaDatos"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(174, 36)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl20.TabIndex = 72
        Me.LabelControl20.Text = "SWIFT"
        '
        'btnIBAN
        '
        Me.btnIBAN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIBAN.Appearance.Options.UseFont = True
        Me.btnIBAN.Appearance.Options.UseTextOptions = True
        Me.btnIBAN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIBAN.Location = New System.Drawing.Point(141, 29)
        Me.btnIBAN.Name = "btnIBAN"
        Me.btnIBAN.Size = New System.Drawing.Size(25, 25)
        Me.btnIBAN.TabIndex = 7
        Me.btnIBAN.Text = "V"
        '
        'txtIBAN
        '
        Me.txtIBAN.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "IBAN", True))
        Me.txtIBAN.EditValue = ""
        Me.txtIBAN.Location = New System.Drawing.Point(88, 32)
        Me.txtIBAN.Name = "txtIBAN"
        Me.txtIBAN.Size = New System.Drawing.Size(47, 20)
        Me.txtIBAN.TabIndex = 6
        Me.txtIBAN.Tag = "EntradaDatos"
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(58, 35)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl29.TabIndex = 69
        Me.LabelControl29.Text = "IBAN"
        '
        'tpGrupos
        '
        Me.tpGrupos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpGrupos.Controls.Add(Me.cboSectores)
        Me.tpGrupos.Controls.Add(Me.linkSector)
        Me.tpGrupos.Name = "tpGrupos"
        Me.tpGrupos.Size = New System.Drawing.Size(835, 84)
        Me.tpGrupos.Text = "Grupos"
        '
        'tpParametrizables
        '
        Me.tpParametrizables.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpParametrizables.Controls.Add(Me.txtParam9)
        Me.tpParametrizables.Controls.Add(Me.lblParam9)
        Me.tpParametrizables.Controls.Add(Me.txtParam8)
        Me.tpParametrizables.Controls.Add(Me.lblParam8)
        Me.tpParametrizables.Controls.Add(Me.txtParam7)
        Me.tpParametrizables.Controls.Add(Me.lblParam7)
        Me.tpParametrizables.Controls.Add(Me.txtParam6)
        Me.tpParametrizables.Controls.Add(Me.lblParam6)
        Me.tpParametrizables.Controls.Add(Me.txtParam5)
        Me.tpParametrizables.Controls.Add(Me.lblParam5)
        Me.tpParametrizables.Controls.Add(Me.txtParam4)
        Me.tpParametrizables.Controls.Add(Me.lblParam4)
        Me.tpParametrizables.Controls.Add(Me.txtParam3)
        Me.tpParametrizables.Controls.Add(Me.lblParam3)
        Me.tpParametrizables.Controls.Add(Me.txtParam2)
        Me.tpParametrizables.Controls.Add(Me.lblParam2)
        Me.tpParametrizables.Controls.Add(Me.txtParam1)
        Me.tpParametrizables.Controls.Add(Me.lblParam1)
        Me.tpParametrizables.Name = "tpParametrizables"
        Me.tpParametrizables.Size = New System.Drawing.Size(835, 84)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(572, 58)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 17
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam9.Location = New System.Drawing.Point(483, 59)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 16
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(572, 32)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 15
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam8.Location = New System.Drawing.Point(483, 33)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 14
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(572, 6)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 13
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam7.Location = New System.Drawing.Point(483, 7)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 12
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(335, 58)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 11
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam6.Location = New System.Drawing.Point(246, 59)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 10
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(335, 32)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 9
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam5.Location = New System.Drawing.Point(246, 33)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 8
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(335, 6)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 7
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam4.Location = New System.Drawing.Point(246, 7)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 6
        Me.lblParam4.Text = "Parametro 4"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(99, 58)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 5
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam3.Location = New System.Drawing.Point(10, 59)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 4
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(99, 32)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 3
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam2.Location = New System.Drawing.Point(10, 33)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 2
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsProveedores, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(99, 6)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 1
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam1.Location = New System.Drawing.Point(10, 7)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 0
        Me.lblParam1.Text = "Parametro 1"
        '
        'fProveedores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 586)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fProveedores"
        Me.Text = "fProveedores"
        CType(Me.gvOCLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranesCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProveedoresDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.tpContacto.ResumeLayout(False)
        Me.tpContacto.PerformLayout()
        CType(Me.txtContacto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpObservaciones.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.txtObservacionesPreparacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacionesPedidos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAvisos.ResumeLayout(False)
        CType(Me.txtAvisosPedidos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpTarifas.ResumeLayout(False)
        CType(Me.dgTarifas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTarifas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTarifas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtVentasPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAcumulable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpDocumentos.ResumeLayout(False)
        CType(Me.rbDocumentos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMovil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTarifaGeneral.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasTarifas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCtaContable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiaPago3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiaPago2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiaPago1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSector.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedidoMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadMinima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSectores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSectores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectoresDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCtaBancaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nbAlertas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaBaja.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaBaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEstados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEstados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tpEconomicos.ResumeLayout(False)
        Me.tpEconomicos.PerformLayout()
        CType(Me.txtBIC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIBAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGrupos.ResumeLayout(False)
        Me.tpParametrizables.ResumeLayout(False)
        CType(Me.txtParam9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
