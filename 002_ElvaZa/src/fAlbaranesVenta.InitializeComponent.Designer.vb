Partial Class fAlbaranesVenta
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAlbaranesVenta))
        Me.tcAlbaranes = New DevExpress.XtraTab.XtraTabControl
        Me.tpDatosAlbaran = New DevExpress.XtraTab.XtraTabPage
        Me.rgPortesPagados = New DevExpress.XtraEditors.RadioGroup
        Me.bsAlbaranes = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbaranesVentaDS1 = New EnlaceDatos.AlbaranesVentaDS
        Me.txtTempImporteSinPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.txtPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormasPago = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasPago = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDS1 = New EnlaceDatos.FormasPagoDS
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.tpObservaciones = New DevExpress.XtraTab.XtraTabPage
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        Me.tpParametrizables = New DevExpress.XtraTab.XtraTabPage
        Me.txtParam9 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam9 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam8 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam8 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam7 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam7 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam3 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam3 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam2 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam2 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam1 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam1 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam6 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam6 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam5 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam5 = New DevExpress.XtraEditors.LabelControl
        Me.txtParam4 = New DevExpress.XtraEditors.TextEdit
        Me.lblParam4 = New DevExpress.XtraEditors.LabelControl
        Me.dgLineas = New DevExpress.XtraGrid.GridControl
        Me.bsAlbaranesLineas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btncolTempCodigo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolDescripcion = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempNeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempStock = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempPendiente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecioCosto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtPrecioCosto = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnDireccion = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.txtPais = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit
        Me.txtProvincia = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.txtCodPostal = New DevExpress.XtraEditors.TextEdit
        Me.txtPoblacion = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnBusquedaCompleta = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.lbFacturasRelacionadas = New DevExpress.XtraEditors.ListBoxControl
        Me.lblPedidosRelacionados = New DevExpress.XtraEditors.LabelControl
        Me.lbPedidosRelacionados = New DevExpress.XtraEditors.ListBoxControl
        Me.linkClienteID = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkCliente = New DevExpress.XtraEditors.HyperLinkEdit
        Me.cboAgente = New DevExpress.XtraEditors.LookUpEdit
        Me.bsAgentes = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgentesDS1 = New EnlaceDatos.AgentesDS
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtCIF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.linkAlbaran = New DevExpress.XtraEditors.HyperLinkEdit
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.tsbFacturar = New System.Windows.Forms.ToolStripButton
        Me.tsbDuplicarAlbaran = New System.Windows.Forms.ToolStripButton
        Me.tsbAñadirLinea = New System.Windows.Forms.ToolStripButton
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.tsbPrevisualizar = New System.Windows.Forms.ToolStripButton
        Me.tsbTaxonomia = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.MovimientosAlmacenDS1 = New EnlaceDatos.MovimientosAlmacenDS
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.tpLineas = New DevExpress.XtraTab.XtraTabPage
        Me.tpMovimientos = New DevExpress.XtraTab.XtraTabPage
        Me.dgMovimientos = New DevExpress.XtraGrid.GridControl
        Me.bsMovimientos = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvMovimientos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMovIDMovimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTipoSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTipoDocumentoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempTipoSujeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempSujeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovDocumentoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovLineaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTipoMovimientoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempTipoDocumento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempCodigoDocumento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempCodigoArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempDescripcionArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovLote = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovCaducidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovFechaMovimiento = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.tcAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcAlbaranes.SuspendLayout()
        Me.tpDatosAlbaran.SuspendLayout()
        CType(Me.rgPortesPagados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpObservaciones.SuspendLayout()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpParametrizables.SuspendLayout()
        CType(Me.txtParam9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParam4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranesLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btncolTempCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtPrecioCosto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lbFacturasRelacionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbPedidosRelacionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkClienteID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAgente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAgentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkAlbaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovimientosAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tpLineas.SuspendLayout()
        Me.tpMovimientos.SuspendLayout()
        CType(Me.dgMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcAlbaranes
        '
        Me.tcAlbaranes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcAlbaranes.Location = New System.Drawing.Point(12, 282)
        Me.tcAlbaranes.Name = "tcAlbaranes"
        Me.tcAlbaranes.SelectedTabPage = Me.tpDatosAlbaran
        Me.tcAlbaranes.Size = New System.Drawing.Size(843, 121)
        Me.tcAlbaranes.TabIndex = 2
        Me.tcAlbaranes.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDatosAlbaran, Me.tpObservaciones, Me.tpParametrizables})
        '
        'tpDatosAlbaran
        '
        Me.tpDatosAlbaran.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDatosAlbaran.Controls.Add(Me.rgPortesPagados)
        Me.tpDatosAlbaran.Controls.Add(Me.txtTempImporteSinPortes)
        Me.tpDatosAlbaran.Controls.Add(Me.LabelControl14)
        Me.tpDatosAlbaran.Controls.Add(Me.txtPortes)
        Me.tpDatosAlbaran.Controls.Add(Me.LabelControl12)
        Me.tpDatosAlbaran.Controls.Add(Me.cboFormasPago)
        Me.tpDatosAlbaran.Controls.Add(Me.LabelControl13)
        Me.tpDatosAlbaran.Name = "tpDatosAlbaran"
        Me.tpDatosAlbaran.Size = New System.Drawing.Size(834, 90)
        Me.tpDatosAlbaran.Text = "Datos Albaran"
        '
        'rgPortesPagados
        '
        Me.rgPortesPagados.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "PortesPagados", True))
        Me.rgPortesPagados.Location = New System.Drawing.Point(289, 18)
        Me.rgPortesPagados.Name = "rgPortesPagados"
        Me.rgPortesPagados.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPortesPagados.Properties.Appearance.Options.UseBackColor = True
        Me.rgPortesPagados.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Portes Debidos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Portes Pagados")})
        Me.rgPortesPagados.Size = New System.Drawing.Size(203, 28)
        Me.rgPortesPagados.TabIndex = 1
        Me.rgPortesPagados.Tag = "EntradaDatos"
        '
        'bsAlbaranes
        '
        Me.bsAlbaranes.DataMember = "Albaranes_Venta"
        Me.bsAlbaranes.DataSource = Me.AlbaranesVentaDS1
        '
        'AlbaranesVentaDS1
        '
        Me.AlbaranesVentaDS1.CampoCabecera = "Codigo"
        Me.AlbaranesVentaDS1.ColumnaAgrupacion = ""
        Me.AlbaranesVentaDS1.ColumnaDevolver = "IDAlbaranVenta"
        Me.AlbaranesVentaDS1.ColumnaOrdenacion = "Codigo"
        Me.AlbaranesVentaDS1.ColumnasMantenimiento = CType(resources.GetObject("AlbaranesVentaDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.AlbaranesVentaDS1.DataSetName = "AlbaranesVentaDS"
        Me.AlbaranesVentaDS1.EsTPV = False
        Me.AlbaranesVentaDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AlbaranesVentaDS1.TablaMantenimiento = Me.AlbaranesVentaDS1.Albaranes_Venta
        Me.AlbaranesVentaDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'txtTempImporteSinPortes
        '
        Me.txtTempImporteSinPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "TempImporteSinPortes", True))
        Me.txtTempImporteSinPortes.Enabled = False
        Me.txtTempImporteSinPortes.Location = New System.Drawing.Point(201, 48)
        Me.txtTempImporteSinPortes.Name = "txtTempImporteSinPortes"
        Me.txtTempImporteSinPortes.Size = New System.Drawing.Size(79, 20)
        Me.txtTempImporteSinPortes.TabIndex = 3
        Me.txtTempImporteSinPortes.Tag = ""
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(67, 51)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl14.TabIndex = 28
        Me.LabelControl14.Text = "Portes Pagados a partir de"
        '
        'txtPortes
        '
        Me.txtPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Portes", True))
        Me.txtPortes.Location = New System.Drawing.Point(201, 22)
        Me.txtPortes.Name = "txtPortes"
        Me.txtPortes.Size = New System.Drawing.Size(79, 20)
        Me.txtPortes.TabIndex = 0
        Me.txtPortes.Tag = "EntradaDatos"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(164, 25)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "Portes"
        '
        'cboFormasPago
        '
        Me.cboFormasPago.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "FormaPagoID", True))
        Me.cboFormasPago.Location = New System.Drawing.Point(607, 22)
        Me.cboFormasPago.Name = "cboFormasPago"
        Me.cboFormasPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormasPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma de Pago", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormasPago.Properties.DataSource = Me.bsFormasPago
        Me.cboFormasPago.Properties.DisplayMember = "Descripcion"
        Me.cboFormasPago.Properties.NullText = ""
        Me.cboFormasPago.Properties.ValueMember = "IDFormaPago"
        Me.cboFormasPago.Size = New System.Drawing.Size(160, 20)
        Me.cboFormasPago.TabIndex = 2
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
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(529, 25)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl13.TabIndex = 20
        Me.LabelControl13.Text = "Forma de Pago"
        '
        'tpObservaciones
        '
        Me.tpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpObservaciones.Controls.Add(Me.txtObservaciones)
        Me.tpObservaciones.Name = "tpObservaciones"
        Me.tpObservaciones.Size = New System.Drawing.Size(834, 90)
        Me.tpObservaciones.Text = "Observaciones"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(3, 3)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(828, 84)
        Me.txtObservaciones.TabIndex = 0
        Me.txtObservaciones.Tag = "EntradaDatos"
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
        Me.tpParametrizables.Controls.Add(Me.txtParam3)
        Me.tpParametrizables.Controls.Add(Me.lblParam3)
        Me.tpParametrizables.Controls.Add(Me.txtParam2)
        Me.tpParametrizables.Controls.Add(Me.lblParam2)
        Me.tpParametrizables.Controls.Add(Me.txtParam1)
        Me.tpParametrizables.Controls.Add(Me.lblParam1)
        Me.tpParametrizables.Controls.Add(Me.txtParam6)
        Me.tpParametrizables.Controls.Add(Me.lblParam6)
        Me.tpParametrizables.Controls.Add(Me.txtParam5)
        Me.tpParametrizables.Controls.Add(Me.lblParam5)
        Me.tpParametrizables.Controls.Add(Me.txtParam4)
        Me.tpParametrizables.Controls.Add(Me.lblParam4)
        Me.tpParametrizables.Name = "tpParametrizables"
        Me.tpParametrizables.Size = New System.Drawing.Size(834, 90)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(665, 61)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 108
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam9.Location = New System.Drawing.Point(576, 62)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 107
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(665, 35)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 106
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam8.Location = New System.Drawing.Point(576, 36)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 105
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(665, 9)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 104
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam7.Location = New System.Drawing.Point(576, 10)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 103
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(145, 61)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 102
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam3.Location = New System.Drawing.Point(56, 62)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 101
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(145, 35)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 100
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam2.Location = New System.Drawing.Point(56, 36)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 99
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(145, 9)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 98
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam1.Location = New System.Drawing.Point(56, 10)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 97
        Me.lblParam1.Text = "Parametro 1"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(405, 61)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 96
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam6.Location = New System.Drawing.Point(316, 62)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 95
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(405, 35)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 94
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam5.Location = New System.Drawing.Point(316, 36)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 93
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(405, 9)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 92
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam4.Location = New System.Drawing.Point(316, 10)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 91
        Me.lblParam4.Text = "Parametro 4"
        '
        'dgLineas
        '
        Me.dgLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgLineas.DataSource = Me.bsAlbaranesLineas
        Me.dgLineas.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgLineas.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgLineas.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgLineas.Location = New System.Drawing.Point(3, 3)
        Me.dgLineas.MainView = Me.gvLineas
        Me.dgLineas.Name = "dgLineas"
        Me.dgLineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btncolTempCodigo, Me.coltxtPrecio, Me.txtcolDescripcion, Me.coltxtPrecioCosto})
        Me.dgLineas.Size = New System.Drawing.Size(829, 186)
        Me.dgLineas.TabIndex = 0
        Me.dgLineas.Tag = "EntradaDatos"
        Me.dgLineas.ToolTipController = Me.ToolTipController1
        Me.dgLineas.UseEmbeddedNavigator = True
        Me.dgLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLineas})
        '
        'bsAlbaranesLineas
        '
        Me.bsAlbaranesLineas.DataSource = Me.bsAlbaranes
        Me.bsAlbaranesLineas.DataMember = "FK_Albaranes_Venta_Lineas_Albaranes_Venta"
        '
        'gvLineas
        '
        Me.gvLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colArticuloID, Me.colTempCodigo, Me.colDescripcion, Me.colCantidad, Me.colPrecio, Me.colDto, Me.colTempNeto, Me.colTempStock, Me.colTempPendiente, Me.colPrecioCosto, Me.colRecargoEquivalencia})
        Me.gvLineas.GridControl = Me.dgLineas
        Me.gvLineas.Name = "gvLineas"
        Me.gvLineas.NewItemRowText = "Pulse aquí para añadir una linea nueva"
        Me.gvLineas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvLineas.OptionsMenu.EnableColumnMenu = False
        Me.gvLineas.OptionsNavigation.AutoFocusNewRow = True
        Me.gvLineas.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvLineas.OptionsView.ShowFooter = True
        Me.gvLineas.OptionsView.ShowGroupPanel = False
        '
        'colArticuloID
        '
        Me.colArticuloID.Caption = "ArticuloID"
        Me.colArticuloID.FieldName = "ArticuloID"
        Me.colArticuloID.Name = "colArticuloID"
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Artículo"
        Me.colTempCodigo.ColumnEdit = Me.btncolTempCodigo
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 0
        Me.colTempCodigo.Width = 83
        '
        'btncolTempCodigo
        '
        Me.btncolTempCodigo.AutoHeight = False
        Me.btncolTempCodigo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btncolTempCodigo.Name = "btncolTempCodigo"
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripción"
        Me.colDescripcion.ColumnEdit = Me.txtcolDescripcion
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 195
        '
        'txtcolDescripcion
        '
        Me.txtcolDescripcion.AutoHeight = False
        Me.txtcolDescripcion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtcolDescripcion.Name = "txtcolDescripcion"
        Me.txtcolDescripcion.PopupFormSize = New System.Drawing.Size(300, 150)
        Me.txtcolDescripcion.ShowIcon = False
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
        Me.colPrecio.ColumnEdit = Me.coltxtPrecio
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Name = "colPrecio"
        Me.colPrecio.OptionsColumn.FixedWidth = True
        Me.colPrecio.Visible = True
        Me.colPrecio.VisibleIndex = 3
        Me.colPrecio.Width = 70
        '
        'coltxtPrecio
        '
        Me.coltxtPrecio.AutoHeight = False
        Me.coltxtPrecio.Name = "coltxtPrecio"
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
        Me.colTempNeto.OptionsColumn.AllowEdit = False
        Me.colTempNeto.OptionsColumn.FixedWidth = True
        Me.colTempNeto.SummaryItem.DisplayFormat = "Total: {0}"
        Me.colTempNeto.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTempNeto.Visible = True
        Me.colTempNeto.VisibleIndex = 5
        Me.colTempNeto.Width = 70
        '
        'colTempStock
        '
        Me.colTempStock.Caption = "Stock"
        Me.colTempStock.FieldName = "TempStock"
        Me.colTempStock.Name = "colTempStock"
        Me.colTempStock.OptionsColumn.AllowEdit = False
        Me.colTempStock.OptionsColumn.FixedWidth = True
        Me.colTempStock.Visible = True
        Me.colTempStock.VisibleIndex = 6
        Me.colTempStock.Width = 70
        '
        'colTempPendiente
        '
        Me.colTempPendiente.Caption = "Pendiente"
        Me.colTempPendiente.FieldName = "TempPendiente"
        Me.colTempPendiente.Name = "colTempPendiente"
        Me.colTempPendiente.OptionsColumn.AllowEdit = False
        Me.colTempPendiente.OptionsColumn.FixedWidth = True
        Me.colTempPendiente.Visible = True
        Me.colTempPendiente.VisibleIndex = 7
        Me.colTempPendiente.Width = 70
        '
        'colPrecioCosto
        '
        Me.colPrecioCosto.Caption = "Costo"
        Me.colPrecioCosto.ColumnEdit = Me.coltxtPrecioCosto
        Me.colPrecioCosto.FieldName = "PrecioCosto"
        Me.colPrecioCosto.Name = "colPrecioCosto"
        Me.colPrecioCosto.OptionsColumn.FixedWidth = True
        Me.colPrecioCosto.Visible = True
        Me.colPrecioCosto.VisibleIndex = 8
        Me.colPrecioCosto.Width = 70
        '
        'coltxtPrecioCosto
        '
        Me.coltxtPrecioCosto.AutoHeight = False
        Me.coltxtPrecioCosto.Name = "coltxtPrecioCosto"
        '
        'colRecargoEquivalencia
        '
        Me.colRecargoEquivalencia.Caption = "R. Equiv."
        Me.colRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colRecargoEquivalencia.Name = "colRecargoEquivalencia"
        Me.colRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colRecargoEquivalencia.Visible = True
        Me.colRecargoEquivalencia.VisibleIndex = 9
        Me.colRecargoEquivalencia.Width = 65
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 100000
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnDireccion)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.txtPais)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.txtDireccion)
        Me.GroupBox2.Controls.Add(Me.txtProvincia)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.txtCodPostal)
        Me.GroupBox2.Controls.Add(Me.txtPoblacion)
        Me.GroupBox2.Controls.Add(Me.LabelControl16)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 149)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 127)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dirección"
        '
        'btnDireccion
        '
        Me.btnDireccion.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnDireccion.Appearance.Options.UseImage = True
        Me.btnDireccion.Image = CType(resources.GetObject("btnDireccion.Image"), System.Drawing.Image)
        Me.btnDireccion.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnDireccion.Location = New System.Drawing.Point(13, 18)
        Me.btnDireccion.Name = "btnDireccion"
        Me.btnDireccion.Size = New System.Drawing.Size(23, 23)
        Me.btnDireccion.TabIndex = 49
        Me.btnDireccion.Tag = "EntradaDatos"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(42, 23)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl8.TabIndex = 17
        Me.LabelControl8.Text = "Dirección"
        '
        'txtPais
        '
        Me.txtPais.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Pais", True))
        Me.txtPais.Location = New System.Drawing.Point(91, 96)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(231, 20)
        Me.txtPais.TabIndex = 4
        Me.txtPais.Tag = "EntradaDatos"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(66, 99)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "País"
        '
        'txtDireccion
        '
        Me.txtDireccion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Direccion", True))
        Me.txtDireccion.Location = New System.Drawing.Point(91, 19)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(502, 20)
        Me.txtDireccion.TabIndex = 0
        Me.txtDireccion.Tag = "EntradaDatos"
        '
        'txtProvincia
        '
        Me.txtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Provincia", True))
        Me.txtProvincia.Location = New System.Drawing.Point(91, 70)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(231, 20)
        Me.txtProvincia.TabIndex = 2
        Me.txtProvincia.Tag = "EntradaDatos"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(328, 73)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "Código Postal"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(42, 73)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl11.TabIndex = 23
        Me.LabelControl11.Text = "Provincia"
        '
        'txtCodPostal
        '
        Me.txtCodPostal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "CodPostal", True))
        Me.txtCodPostal.Location = New System.Drawing.Point(399, 70)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Size = New System.Drawing.Size(194, 20)
        Me.txtCodPostal.TabIndex = 3
        Me.txtCodPostal.Tag = "EntradaDatos"
        '
        'txtPoblacion
        '
        Me.txtPoblacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Poblacion", True))
        Me.txtPoblacion.Location = New System.Drawing.Point(91, 44)
        Me.txtPoblacion.Name = "txtPoblacion"
        Me.txtPoblacion.Size = New System.Drawing.Size(502, 20)
        Me.txtPoblacion.TabIndex = 1
        Me.txtPoblacion.Tag = "EntradaDatos"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(40, 47)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl16.TabIndex = 21
        Me.LabelControl16.Text = "Población"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnBusquedaCompleta)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.lbFacturasRelacionadas)
        Me.GroupBox1.Controls.Add(Me.lblPedidosRelacionados)
        Me.GroupBox1.Controls.Add(Me.lbPedidosRelacionados)
        Me.GroupBox1.Controls.Add(Me.linkClienteID)
        Me.GroupBox1.Controls.Add(Me.linkCliente)
        Me.GroupBox1.Controls.Add(Me.cboAgente)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.dtFechaAlta)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txtCIF)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txtNombreComercial)
        Me.GroupBox1.Controls.Add(Me.txtRazonSocial)
        Me.GroupBox1.Controls.Add(Me.txtCodigo)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.linkAlbaran)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 131)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'btnBusquedaCompleta
        '
        Me.btnBusquedaCompleta.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnBusquedaCompleta.Appearance.Options.UseImage = True
        Me.btnBusquedaCompleta.Image = My.Resources.Resources.Search_mini
        Me.btnBusquedaCompleta.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnBusquedaCompleta.Location = New System.Drawing.Point(4, 24)
        Me.btnBusquedaCompleta.Name = "btnBusquedaCompleta"
        Me.btnBusquedaCompleta.Size = New System.Drawing.Size(23, 23)
        Me.btnBusquedaCompleta.TabIndex = 50
        Me.btnBusquedaCompleta.Tag = ""
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 106)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl1.TabIndex = 25
        Me.LabelControl1.Text = "Fact. Relac."
        '
        'lbFacturasRelacionadas
        '
        Me.lbFacturasRelacionadas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFacturasRelacionadas.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lbFacturasRelacionadas.Appearance.Options.UseFont = True
        Me.lbFacturasRelacionadas.Appearance.Options.UseForeColor = True
        Me.lbFacturasRelacionadas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbFacturasRelacionadas.Location = New System.Drawing.Point(91, 102)
        Me.lbFacturasRelacionadas.Name = "lbFacturasRelacionadas"
        Me.lbFacturasRelacionadas.Size = New System.Drawing.Size(100, 20)
        Me.lbFacturasRelacionadas.TabIndex = 7
        Me.lbFacturasRelacionadas.Tag = ""
        '
        'lblPedidosRelacionados
        '
        Me.lblPedidosRelacionados.Location = New System.Drawing.Point(30, 79)
        Me.lblPedidosRelacionados.Name = "lblPedidosRelacionados"
        Me.lblPedidosRelacionados.Size = New System.Drawing.Size(55, 13)
        Me.lblPedidosRelacionados.TabIndex = 23
        Me.lblPedidosRelacionados.Text = "Ped. Relac."
        '
        'lbPedidosRelacionados
        '
        Me.lbPedidosRelacionados.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPedidosRelacionados.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lbPedidosRelacionados.Appearance.Options.UseFont = True
        Me.lbPedidosRelacionados.Appearance.Options.UseForeColor = True
        Me.lbPedidosRelacionados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbPedidosRelacionados.Location = New System.Drawing.Point(91, 76)
        Me.lbPedidosRelacionados.Name = "lbPedidosRelacionados"
        Me.lbPedidosRelacionados.Size = New System.Drawing.Size(100, 20)
        Me.lbPedidosRelacionados.TabIndex = 4
        Me.lbPedidosRelacionados.Tag = ""
        '
        'linkClienteID
        '
        Me.linkClienteID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "ClienteID", True))
        Me.linkClienteID.Location = New System.Drawing.Point(307, 24)
        Me.linkClienteID.Name = "linkClienteID"
        Me.linkClienteID.Properties.ReadOnly = True
        Me.linkClienteID.Size = New System.Drawing.Size(94, 20)
        Me.linkClienteID.TabIndex = 21
        '
        'linkCliente
        '
        Me.linkCliente.EditValue = "Cliente"
        Me.linkCliente.Location = New System.Drawing.Point(236, 25)
        Me.linkCliente.Name = "linkCliente"
        Me.linkCliente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkCliente.Properties.Appearance.Options.UseBackColor = True
        Me.linkCliente.Properties.Appearance.Options.UseTextOptions = True
        Me.linkCliente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkCliente.Size = New System.Drawing.Size(65, 18)
        Me.linkCliente.TabIndex = 4
        '
        'cboAgente
        '
        Me.cboAgente.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "AgenteID", True))
        Me.cboAgente.Location = New System.Drawing.Point(514, 76)
        Me.cboAgente.Name = "cboAgente"
        Me.cboAgente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAgente.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Agente", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboAgente.Properties.DataSource = Me.bsAgentes
        Me.cboAgente.Properties.DisplayMember = "Descripcion"
        Me.cboAgente.Properties.NullText = ""
        Me.cboAgente.Properties.ValueMember = "IDAgente"
        Me.cboAgente.Size = New System.Drawing.Size(321, 20)
        Me.cboAgente.TabIndex = 6
        Me.cboAgente.Tag = "EntradaDatos"
        '
        'bsAgentes
        '
        Me.bsAgentes.DataMember = "Agentes"
        Me.bsAgentes.DataSource = Me.AgentesDS1
        Comun.OrdenaAlIniciar(Me.bsAgentes, "Descripcion")
        '
        'AgentesDS1
        '
        Me.AgentesDS1.ColumnaAgrupacion = ""
        Me.AgentesDS1.ColumnaDevolver = "IDAgente"
        Me.AgentesDS1.ColumnaOrdenacion = "Descripcion"
        Me.AgentesDS1.ColumnasMantenimiento = CType(resources.GetObject("AgentesDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.AgentesDS1.DataSetName = "AgentesDS"
        Me.AgentesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AgentesDS1.TablaMantenimiento = Me.AgentesDS1.Agentes
        Me.AgentesDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(473, 80)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "Agente"
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "FechaAlta", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(91, 50)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaAlta.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaAlta.TabIndex = 2
        Me.dtFechaAlta.Tag = "EntradaDatos"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(34, 54)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Fecha Alta"
        '
        'txtCIF
        '
        Me.txtCIF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "CIF", True))
        Me.txtCIF.Location = New System.Drawing.Point(307, 76)
        Me.txtCIF.Name = "txtCIF"
        Me.txtCIF.Size = New System.Drawing.Size(160, 20)
        Me.txtCIF.TabIndex = 5
        Me.txtCIF.Tag = "EntradaDatos"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(284, 80)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "CIF"
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "NombreComercial", True))
        Me.txtNombreComercial.Location = New System.Drawing.Point(307, 50)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(528, 20)
        Me.txtNombreComercial.TabIndex = 3
        Me.txtNombreComercial.Tag = "EntradaDatos"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "RazonSocial", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(473, 24)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(362, 20)
        Me.txtRazonSocial.TabIndex = 1
        Me.txtRazonSocial.Tag = "EntradaDatos"
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAlbaranes, "Codigo", True))
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(91, 24)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(215, 54)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Nombre Comercial"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(407, 27)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Razón Social"
        '
        'linkAlbaran
        '
        Me.linkAlbaran.EditValue = "Nº Albaran"
        Me.linkAlbaran.Location = New System.Drawing.Point(20, 26)
        Me.linkAlbaran.Name = "linkAlbaran"
        Me.linkAlbaran.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkAlbaran.Properties.Appearance.Options.UseBackColor = True
        Me.linkAlbaran.Properties.Appearance.Options.UseTextOptions = True
        Me.linkAlbaran.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkAlbaran.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkAlbaran.Size = New System.Drawing.Size(65, 18)
        Me.linkAlbaran.TabIndex = 0
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 51
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal, Me.tsbFacturar, Me.tsbDuplicarAlbaran, Me.tsbAñadirLinea, Me.tsbImprimir, Me.tsbPrevisualizar, Me.tsbTaxonomia})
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
        'tsbFacturar
        '
        Me.tsbFacturar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbFacturar.Image = My.Resources.Resources.imgFactura
        Me.tsbFacturar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFacturar.Name = "tsbFacturar"
        Me.tsbFacturar.Size = New System.Drawing.Size(94, 22)
        Me.tsbFacturar.Text = "Crear Factura"
        '
        'tsbDuplicarAlbaran
        '
        Me.tsbDuplicarAlbaran.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDuplicarAlbaran.Image = My.Resources.Resources.ImgDuplicar
        Me.tsbDuplicarAlbaran.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDuplicarAlbaran.Name = "tsbDuplicarAlbaran"
        Me.tsbDuplicarAlbaran.Size = New System.Drawing.Size(105, 22)
        Me.tsbDuplicarAlbaran.Text = "Duplicar Albarán"
        '
        'tsbAñadirLinea
        '
        Me.tsbAñadirLinea.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAñadirLinea.Image = My.Resources.Resources.imgAñadir
        Me.tsbAñadirLinea.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAñadirLinea.Name = "tsbAñadirLinea"
        Me.tsbAñadirLinea.Size = New System.Drawing.Size(86, 22)
        Me.tsbAñadirLinea.Text = "Añadir Linea"
        '
        'tsbImprimir
        '
        Me.tsbImprimir.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbImprimir.Image = My.Resources.Resources.imgImprimir
        Me.tsbImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImprimir.Name = "tsbImprimir"
        Me.tsbImprimir.Size = New System.Drawing.Size(65, 22)
        Me.tsbImprimir.Text = "Imprimir"
        '
        'tsbPrevisualizar
        '
        Me.tsbPrevisualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPrevisualizar.Image = My.Resources.Resources.Search_mini
        Me.tsbPrevisualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrevisualizar.Name = "tsbPrevisualizar"
        Me.tsbPrevisualizar.Size = New System.Drawing.Size(87, 20)
        Me.tsbPrevisualizar.Text = "Previsualizar"
        '
        'tsbTaxonomia
        '
        Me.tsbTaxonomia.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbTaxonomia.Image = My.Resources.Resources.Node
        Me.tsbTaxonomia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTaxonomia.Name = "tsbTaxonomia"
        Me.tsbTaxonomia.Size = New System.Drawing.Size(79, 20)
        Me.tsbTaxonomia.Text = "Taxonomía"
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
        Me.DataNavigator1.DataSource = Me.bsAlbaranes
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'MovimientosAlmacenDS1
        '
        Me.MovimientosAlmacenDS1.DataSetName = "MovimientosAlmacenDS"
        Me.MovimientosAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 409)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tpLineas
        Me.XtraTabControl1.Size = New System.Drawing.Size(844, 217)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpLineas, Me.tpMovimientos})
        '
        'tpLineas
        '
        Me.tpLineas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpLineas.Controls.Add(Me.dgLineas)
        Me.tpLineas.Name = "tpLineas"
        Me.tpLineas.Size = New System.Drawing.Size(835, 186)
        Me.tpLineas.Text = "Lineas"
        '
        'tpMovimientos
        '
        Me.tpMovimientos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpMovimientos.Controls.Add(Me.dgMovimientos)
        Me.tpMovimientos.Name = "tpMovimientos"
        Me.tpMovimientos.Size = New System.Drawing.Size(835, 186)
        Me.tpMovimientos.Text = "Movimientos Generados"
        '
        'dgMovimientos
        '
        Me.dgMovimientos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgMovimientos.DataSource = Me.bsMovimientos
        Me.dgMovimientos.Location = New System.Drawing.Point(3, 3)
        Me.dgMovimientos.MainView = Me.gvMovimientos
        Me.dgMovimientos.Name = "dgMovimientos"
        Me.dgMovimientos.Size = New System.Drawing.Size(829, 195)
        Me.dgMovimientos.TabIndex = 0
        Me.dgMovimientos.Tag = "EntradaDatos"
        Me.dgMovimientos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMovimientos})
        '
        'bsMovimientos
        '
        Me.bsMovimientos.DataMember = "Movimientos_Almacen"
        Me.bsMovimientos.DataSource = Me.MovimientosAlmacenDS1
        '
        'gvMovimientos
        '
        Me.gvMovimientos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMovIDMovimiento, Me.colMovTipoSujetoID, Me.colMovTipoDocumentoID, Me.colMovArticuloID, Me.colMovTempTipoSujeto, Me.colMovTempSujeto, Me.colMovDocumentoID, Me.colMovSujetoID, Me.colMovLineaID, Me.colMovTipoMovimientoID, Me.colMovTempTipoDocumento, Me.colMovTempCodigoDocumento, Me.colMovTempTipoMovimiento, Me.colMovTempCodigoArticulo, Me.colMovTempDescripcionArticulo, Me.colMovCantidad, Me.colMovUbicacion1, Me.colMovUbicacion2, Me.colMovUbicacion3, Me.colMovUbicacion4, Me.colMovLote, Me.colMovCaducidad, Me.colMovFechaMovimiento})
        Me.gvMovimientos.GridControl = Me.dgMovimientos
        Me.gvMovimientos.Name = "gvMovimientos"
        Me.gvMovimientos.OptionsBehavior.Editable = False
        Me.gvMovimientos.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvMovimientos.OptionsMenu.EnableColumnMenu = False
        Me.gvMovimientos.OptionsView.ShowGroupPanel = False
        '
        'colMovIDMovimiento
        '
        Me.colMovIDMovimiento.Caption = "IDMovimiento"
        Me.colMovIDMovimiento.FieldName = "IDMovimiento"
        Me.colMovIDMovimiento.Name = "colMovIDMovimiento"
        Me.colMovIDMovimiento.OptionsColumn.ReadOnly = True
        '
        'colMovTipoSujetoID
        '
        Me.colMovTipoSujetoID.Caption = "TipoSujetoID"
        Me.colMovTipoSujetoID.FieldName = "TipoSujetoID"
        Me.colMovTipoSujetoID.Name = "colMovTipoSujetoID"
        '
        'colMovTipoDocumentoID
        '
        Me.colMovTipoDocumentoID.Caption = "TipoDocumentoID"
        Me.colMovTipoDocumentoID.FieldName = "TipoDocumentoID"
        Me.colMovTipoDocumentoID.Name = "colMovTipoDocumentoID"
        '
        'colMovArticuloID
        '
        Me.colMovArticuloID.Caption = "ArticuloID"
        Me.colMovArticuloID.FieldName = "ArticuloID"
        Me.colMovArticuloID.Name = "colMovArticuloID"
        '
        'colMovTempTipoSujeto
        '
        Me.colMovTempTipoSujeto.Caption = "TempTipoSujeto"
        Me.colMovTempTipoSujeto.FieldName = "TempTipoSujeto"
        Me.colMovTempTipoSujeto.Name = "colMovTempTipoSujeto"
        '
        'colMovTempSujeto
        '
        Me.colMovTempSujeto.Caption = "TempSujeto"
        Me.colMovTempSujeto.FieldName = "TempSujeto"
        Me.colMovTempSujeto.Name = "colMovTempSujeto"
        '
        'colMovDocumentoID
        '
        Me.colMovDocumentoID.Caption = "DocumentoID"
        Me.colMovDocumentoID.FieldName = "DocumentoID"
        Me.colMovDocumentoID.Name = "colMovDocumentoID"
        '
        'colMovSujetoID
        '
        Me.colMovSujetoID.Caption = "SujetoID"
        Me.colMovSujetoID.FieldName = "SujetoID"
        Me.colMovSujetoID.Name = "colMovSujetoID"
        '
        'colMovLineaID
        '
        Me.colMovLineaID.Caption = "LineaID"
        Me.colMovLineaID.FieldName = "LineaID"
        Me.colMovLineaID.Name = "colMovLineaID"
        '
        'colMovTipoMovimientoID
        '
        Me.colMovTipoMovimientoID.Caption = "TipoMovimientoID"
        Me.colMovTipoMovimientoID.FieldName = "TipoMovimientoID"
        Me.colMovTipoMovimientoID.Name = "colMovTipoMovimientoID"
        '
        'colMovTempTipoDocumento
        '
        Me.colMovTempTipoDocumento.Caption = "TempTipoDocumento"
        Me.colMovTempTipoDocumento.FieldName = "TempTipoDocumento"
        Me.colMovTempTipoDocumento.Name = "colMovTempTipoDocumento"
        '
        'colMovTempCodigoDocumento
        '
        Me.colMovTempCodigoDocumento.Caption = "TempCodigoDocumento"
        Me.colMovTempCodigoDocumento.FieldName = "TempCodigoDocumento"
        Me.colMovTempCodigoDocumento.Name = "colMovTempCodigoDocumento"
        '
        'colMovTempTipoMovimiento
        '
        Me.colMovTempTipoMovimiento.Caption = "Tipo"
        Me.colMovTempTipoMovimiento.FieldName = "TempTipoMovimiento"
        Me.colMovTempTipoMovimiento.Name = "colMovTempTipoMovimiento"
        Me.colMovTempTipoMovimiento.OptionsColumn.FixedWidth = True
        Me.colMovTempTipoMovimiento.Visible = True
        Me.colMovTempTipoMovimiento.VisibleIndex = 0
        Me.colMovTempTipoMovimiento.Width = 111
        '
        'colMovTempCodigoArticulo
        '
        Me.colMovTempCodigoArticulo.Caption = "Código"
        Me.colMovTempCodigoArticulo.FieldName = "TempCodigoArticulo"
        Me.colMovTempCodigoArticulo.Name = "colMovTempCodigoArticulo"
        Me.colMovTempCodigoArticulo.Visible = True
        Me.colMovTempCodigoArticulo.VisibleIndex = 1
        Me.colMovTempCodigoArticulo.Width = 94
        '
        'colMovTempDescripcionArticulo
        '
        Me.colMovTempDescripcionArticulo.Caption = "Descripción"
        Me.colMovTempDescripcionArticulo.FieldName = "TempDescripcionArticulo"
        Me.colMovTempDescripcionArticulo.Name = "colMovTempDescripcionArticulo"
        Me.colMovTempDescripcionArticulo.Visible = True
        Me.colMovTempDescripcionArticulo.VisibleIndex = 2
        Me.colMovTempDescripcionArticulo.Width = 193
        '
        'colMovCantidad
        '
        Me.colMovCantidad.Caption = "Cantidad"
        Me.colMovCantidad.FieldName = "Cantidad"
        Me.colMovCantidad.Name = "colMovCantidad"
        Me.colMovCantidad.OptionsColumn.FixedWidth = True
        Me.colMovCantidad.Visible = True
        Me.colMovCantidad.VisibleIndex = 3
        Me.colMovCantidad.Width = 71
        '
        'colMovUbicacion1
        '
        Me.colMovUbicacion1.Caption = "Ubicacion1"
        Me.colMovUbicacion1.FieldName = "Ubicacion1"
        Me.colMovUbicacion1.Name = "colMovUbicacion1"
        Me.colMovUbicacion1.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion1.Visible = True
        Me.colMovUbicacion1.VisibleIndex = 4
        Me.colMovUbicacion1.Width = 71
        '
        'colMovUbicacion2
        '
        Me.colMovUbicacion2.Caption = "Ubicacion2"
        Me.colMovUbicacion2.FieldName = "Ubicacion2"
        Me.colMovUbicacion2.Name = "colMovUbicacion2"
        Me.colMovUbicacion2.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion2.Visible = True
        Me.colMovUbicacion2.VisibleIndex = 5
        Me.colMovUbicacion2.Width = 71
        '
        'colMovUbicacion3
        '
        Me.colMovUbicacion3.Caption = "Ubicacion3"
        Me.colMovUbicacion3.FieldName = "Ubicacion3"
        Me.colMovUbicacion3.Name = "colMovUbicacion3"
        Me.colMovUbicacion3.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion3.Visible = True
        Me.colMovUbicacion3.VisibleIndex = 6
        Me.colMovUbicacion3.Width = 71
        '
        'colMovUbicacion4
        '
        Me.colMovUbicacion4.Caption = "Ubicacion4"
        Me.colMovUbicacion4.FieldName = "Ubicacion4"
        Me.colMovUbicacion4.Name = "colMovUbicacion4"
        Me.colMovUbicacion4.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion4.Visible = True
        Me.colMovUbicacion4.VisibleIndex = 7
        Me.colMovUbicacion4.Width = 71
        '
        'colMovLote
        '
        Me.colMovLote.Caption = "Lote"
        Me.colMovLote.FieldName = "Lote"
        Me.colMovLote.Name = "colMovLote"
        Me.colMovLote.OptionsColumn.FixedWidth = True
        Me.colMovLote.Visible = True
        Me.colMovLote.VisibleIndex = 8
        Me.colMovLote.Width = 70
        '
        'colMovCaducidad
        '
        Me.colMovCaducidad.Caption = "Caducidad"
        Me.colMovCaducidad.FieldName = "Caducidad"
        Me.colMovCaducidad.Name = "colMovCaducidad"
        Me.colMovCaducidad.OptionsColumn.FixedWidth = True
        Me.colMovCaducidad.Visible = True
        Me.colMovCaducidad.VisibleIndex = 9
        Me.colMovCaducidad.Width = 70
        '
        'colMovFechaMovimiento
        '
        Me.colMovFechaMovimiento.Caption = "Fecha"
        Me.colMovFechaMovimiento.FieldName = "FechaMovimiento"
        Me.colMovFechaMovimiento.Name = "colMovFechaMovimiento"
        Me.colMovFechaMovimiento.OptionsColumn.FixedWidth = True
        Me.colMovFechaMovimiento.Visible = True
        Me.colMovFechaMovimiento.VisibleIndex = 10
        Me.colMovFechaMovimiento.Width = 70
        '
        'fAlbaranesVenta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.tcAlbaranes)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fAlbaranesVenta"
        Me.ShowIcon = False
        Me.Text = "fAlbaranesVenta"
        CType(Me.tcAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcAlbaranes.ResumeLayout(False)
        Me.tpDatosAlbaran.ResumeLayout(False)
        Me.tpDatosAlbaran.PerformLayout()
        CType(Me.rgPortesPagados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpObservaciones.ResumeLayout(False)
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpParametrizables.ResumeLayout(False)
        CType(Me.txtParam9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParam4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranesLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btncolTempCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtPrecioCosto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lbFacturasRelacionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbPedidosRelacionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkClienteID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAgente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAgentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkAlbaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovimientosAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tpLineas.ResumeLayout(False)
        Me.tpMovimientos.ResumeLayout(False)
        CType(Me.dgMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
