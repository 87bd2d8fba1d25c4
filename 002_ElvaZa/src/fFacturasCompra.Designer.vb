Partial Class fFacturasCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fFacturasCompra))
        Me.gvAlbaranesLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colAlbLinTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinTempNeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.dgAlbaranes = New DevExpress.XtraGrid.GridControl
        Me.bsAlbaranesCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbaranesCompraDS1 = New EnlaceDatos.AlbaranesCompraDS
        Me.gvAlbaranes = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colAlbCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbProveedorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbTempFormaPago = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbTempImporteTotal = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsFacturasCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturasCompraDS1 = New EnlaceDatos.FacturasCompraDS
        Me.xtcFC = New DevExpress.XtraTab.XtraTabControl
        Me.tpDatosFactura = New DevExpress.XtraTab.XtraTabPage
        Me.btnBusquedaCompleta = New DevExpress.XtraEditors.SimpleButton
        Me.txtCodigoProveedor = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.linkProveedorID = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkFactura = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkProveedor = New DevExpress.XtraEditors.HyperLinkEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit
        Me.txtCIF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.tpDireccion = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.txtPais = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtPoblacion = New DevExpress.XtraEditors.TextEdit
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit
        Me.txtCodPostal = New DevExpress.XtraEditors.TextEdit
        Me.txtProvincia = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.txtBaseRetencion = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtRetencion = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.txtTempCuota = New DevExpress.XtraEditors.TextEdit
        Me.lblCobrada = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtTempImporteTotal = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.rbPorcVariacionF = New DevExpress.XtraEditors.RadioGroup
        Me.txtImporteVariacionF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormasPago = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasPago = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDS1 = New EnlaceDatos.FormasPagoDS
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.cboVariacionFinanciera = New DevExpress.XtraEditors.LookUpEdit
        Me.bsVariacionesFinancieras = New System.Windows.Forms.BindingSource(Me.components)
        Me.VariacionesFinancierasDS1 = New EnlaceDatos.VariacionesFinancierasDS
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.dgBasesImponibles = New DevExpress.XtraGrid.GridControl
        Me.bsBasesImponibles = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvBasesImponibles = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colBaseImponible = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIVA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colImporteIVA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colImporteRecargo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.tpAlbaranes = New DevExpress.XtraTab.XtraTabPage
        Me.btnAñadirAlbaran = New DevExpress.XtraEditors.SimpleButton
        Me.btnEliminarAlbaran = New DevExpress.XtraEditors.SimpleButton
        Me.tpObservaciones = New DevExpress.XtraTab.XtraTabPage
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranesCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranesCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsFacturasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcFC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcFC.SuspendLayout()
        Me.tpDatosFactura.SuspendLayout()
        CType(Me.txtCodigoProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkProveedorID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpDireccion.SuspendLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox4.SuspendLayout()
        CType(Me.txtBaseRetencion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRetencion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempCuota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtTempImporteTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbPorcVariacionF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteVariacionF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVariacionFinanciera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVariacionesFinancieras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VariacionesFinancierasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgBasesImponibles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBasesImponibles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBasesImponibles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.tpAlbaranes.SuspendLayout()
        Me.tpObservaciones.SuspendLayout()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvAlbaranesLineas
        '
        Me.gvAlbaranesLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlbLinTempCodigo, Me.colAlbLinDescripcion, Me.colAlbLinCantidad, Me.colAlbLinPrecio, Me.colAlbLinDto, Me.colAlbLinTempNeto, Me.colAlbLinRecargoEquivalencia})
        Me.gvAlbaranesLineas.GridControl = Me.dgAlbaranes
        Me.gvAlbaranesLineas.Name = "gvAlbaranesLineas"
        Me.gvAlbaranesLineas.OptionsBehavior.Editable = False
        Me.gvAlbaranesLineas.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranesLineas.OptionsView.ShowGroupPanel = False
        '
        'colAlbLinTempCodigo
        '
        Me.colAlbLinTempCodigo.Caption = "Artículo"
        Me.colAlbLinTempCodigo.FieldName = "TempCodigo"
        Me.colAlbLinTempCodigo.Name = "colAlbLinTempCodigo"
        Me.colAlbLinTempCodigo.OptionsColumn.FixedWidth = True
        Me.colAlbLinTempCodigo.Visible = True
        Me.colAlbLinTempCodigo.VisibleIndex = 0
        Me.colAlbLinTempCodigo.Width = 142
        '
        'colAlbLinDescripcion
        '
        Me.colAlbLinDescripcion.Caption = "Descripción"
        Me.colAlbLinDescripcion.FieldName = "Descripcion"
        Me.colAlbLinDescripcion.Name = "colAlbLinDescripcion"
        Me.colAlbLinDescripcion.Visible = True
        Me.colAlbLinDescripcion.VisibleIndex = 1
        '
        'colAlbLinCantidad
        '
        Me.colAlbLinCantidad.Caption = "Cantidad"
        Me.colAlbLinCantidad.FieldName = "Cantidad"
        Me.colAlbLinCantidad.Name = "colAlbLinCantidad"
        Me.colAlbLinCantidad.OptionsColumn.FixedWidth = True
        Me.colAlbLinCantidad.Visible = True
        Me.colAlbLinCantidad.VisibleIndex = 2
        Me.colAlbLinCantidad.Width = 70
        '
        'colAlbLinPrecio
        '
        Me.colAlbLinPrecio.Caption = "Precio"
        Me.colAlbLinPrecio.FieldName = "Precio"
        Me.colAlbLinPrecio.Name = "colAlbLinPrecio"
        Me.colAlbLinPrecio.OptionsColumn.FixedWidth = True
        Me.colAlbLinPrecio.Visible = True
        Me.colAlbLinPrecio.VisibleIndex = 3
        Me.colAlbLinPrecio.Width = 70
        '
        'colAlbLinDto
        '
        Me.colAlbLinDto.Caption = "Dto"
        Me.colAlbLinDto.FieldName = "Dto"
        Me.colAlbLinDto.Name = "colAlbLinDto"
        Me.colAlbLinDto.OptionsColumn.FixedWidth = True
        Me.colAlbLinDto.Visible = True
        Me.colAlbLinDto.VisibleIndex = 4
        Me.colAlbLinDto.Width = 70
        '
        'colAlbLinTempNeto
        '
        Me.colAlbLinTempNeto.Caption = "Neto"
        Me.colAlbLinTempNeto.FieldName = "TempNeto"
        Me.colAlbLinTempNeto.Name = "colAlbLinTempNeto"
        Me.colAlbLinTempNeto.OptionsColumn.FixedWidth = True
        Me.colAlbLinTempNeto.Visible = True
        Me.colAlbLinTempNeto.VisibleIndex = 5
        Me.colAlbLinTempNeto.Width = 70
        '
        'colAlbLinRecargoEquivalencia
        '
        Me.colAlbLinRecargoEquivalencia.Caption = "R. Equiv."
        Me.colAlbLinRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colAlbLinRecargoEquivalencia.Name = "colAlbLinRecargoEquivalencia"
        Me.colAlbLinRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colAlbLinRecargoEquivalencia.Visible = True
        Me.colAlbLinRecargoEquivalencia.VisibleIndex = 6
        Me.colAlbLinRecargoEquivalencia.Width = 65
        '
        'dgAlbaranes
        '
        Me.dgAlbaranes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgAlbaranes.DataSource = Me.bsAlbaranesCompra
        GridLevelNode1.LevelTemplate = Me.gvAlbaranesLineas
        GridLevelNode1.RelationName = "FK_Albaranes_Compra_Lineas_Albaranes_Compra"
        Me.dgAlbaranes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.dgAlbaranes.Location = New System.Drawing.Point(3, 3)
        Me.dgAlbaranes.MainView = Me.gvAlbaranes
        Me.dgAlbaranes.Name = "dgAlbaranes"
        Me.dgAlbaranes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.coltxtPrecio})
        Me.dgAlbaranes.Size = New System.Drawing.Size(829, 192)
        Me.dgAlbaranes.TabIndex = 0
        Me.dgAlbaranes.Tag = ""
        Me.dgAlbaranes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlbaranes, Me.gvAlbaranesLineas})
        '
        'bsAlbaranesCompra
        '
        Me.bsAlbaranesCompra.DataMember = "Albaranes_Compra"
        Me.bsAlbaranesCompra.DataSource = Me.AlbaranesCompraDS1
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
        Me.AlbaranesCompraDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'gvAlbaranes
        '
        Me.gvAlbaranes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlbCodigo, Me.colAlbProveedorID, Me.colAlbNombreComercial, Me.colAlbFechaAlta, Me.colAlbTempFormaPago, Me.colAlbTempImporteTotal})
        Me.gvAlbaranes.GridControl = Me.dgAlbaranes
        Me.gvAlbaranes.Name = "gvAlbaranes"
        Me.gvAlbaranes.OptionsBehavior.Editable = False
        Me.gvAlbaranes.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvAlbaranes.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranes.OptionsMenu.EnableColumnMenu = False
        Me.gvAlbaranes.OptionsView.ShowGroupPanel = False
        '
        'colAlbCodigo
        '
        Me.colAlbCodigo.Caption = "Nº Albaran"
        Me.colAlbCodigo.FieldName = "Codigo"
        Me.colAlbCodigo.Name = "colAlbCodigo"
        Me.colAlbCodigo.OptionsColumn.FixedWidth = True
        Me.colAlbCodigo.Visible = True
        Me.colAlbCodigo.VisibleIndex = 0
        Me.colAlbCodigo.Width = 84
        '
        'colAlbProveedorID
        '
        Me.colAlbProveedorID.Caption = "Nº Proveedor"
        Me.colAlbProveedorID.FieldName = "ProveedorID"
        Me.colAlbProveedorID.Name = "colAlbProveedorID"
        Me.colAlbProveedorID.OptionsColumn.FixedWidth = True
        Me.colAlbProveedorID.Visible = True
        Me.colAlbProveedorID.VisibleIndex = 1
        Me.colAlbProveedorID.Width = 88
        '
        'colAlbNombreComercial
        '
        Me.colAlbNombreComercial.Caption = "Nombre Comercial"
        Me.colAlbNombreComercial.FieldName = "NombreComercial"
        Me.colAlbNombreComercial.Name = "colAlbNombreComercial"
        Me.colAlbNombreComercial.Visible = True
        Me.colAlbNombreComercial.VisibleIndex = 3
        Me.colAlbNombreComercial.Width = 495
        '
        'colAlbFechaAlta
        '
        Me.colAlbFechaAlta.Caption = "Fecha"
        Me.colAlbFechaAlta.FieldName = "FechaAlta"
        Me.colAlbFechaAlta.Name = "colAlbFechaAlta"
        Me.colAlbFechaAlta.OptionsColumn.FixedWidth = True
        Me.colAlbFechaAlta.Visible = True
        Me.colAlbFechaAlta.VisibleIndex = 2
        Me.colAlbFechaAlta.Width = 76
        '
        'colAlbTempFormaPago
        '
        Me.colAlbTempFormaPago.Caption = "Forma de Pago"
        Me.colAlbTempFormaPago.FieldName = "TempFormaPago"
        Me.colAlbTempFormaPago.Name = "colAlbTempFormaPago"
        Me.colAlbTempFormaPago.OptionsColumn.FixedWidth = True
        Me.colAlbTempFormaPago.Visible = True
        Me.colAlbTempFormaPago.VisibleIndex = 4
        Me.colAlbTempFormaPago.Width = 120
        '
        'colAlbTempImporteTotal
        '
        Me.colAlbTempImporteTotal.Caption = "Importe"
        Me.colAlbTempImporteTotal.FieldName = "TempNeto"
        Me.colAlbTempImporteTotal.Name = "colAlbTempImporteTotal"
        Me.colAlbTempImporteTotal.OptionsColumn.FixedWidth = True
        Me.colAlbTempImporteTotal.Visible = True
        Me.colAlbTempImporteTotal.VisibleIndex = 5
        Me.colAlbTempImporteTotal.Width = 100
        '
        'coltxtPrecio
        '
        Me.coltxtPrecio.AutoHeight = False
        Me.coltxtPrecio.Name = "coltxtPrecio"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 53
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
        Me.DataNavigator1.DataSource = Me.bsFacturasCompra
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsFacturasCompra
        '
        Me.bsFacturasCompra.DataMember = "Facturas_Compra"
        Me.bsFacturasCompra.DataSource = Me.FacturasCompraDS1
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
        Me.FacturasCompraDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'xtcFC
        '
        Me.xtcFC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xtcFC.Location = New System.Drawing.Point(12, 12)
        Me.xtcFC.Name = "xtcFC"
        Me.xtcFC.SelectedTabPage = Me.tpDatosFactura
        Me.xtcFC.Size = New System.Drawing.Size(844, 164)
        Me.xtcFC.TabIndex = 0
        Me.xtcFC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDatosFactura, Me.tpDireccion, Me.tpParametrizables})
        '
        'tpDatosFactura
        '
        Me.tpDatosFactura.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDatosFactura.Controls.Add(Me.btnBusquedaCompleta)
        Me.tpDatosFactura.Controls.Add(Me.txtCodigoProveedor)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl20)
        Me.tpDatosFactura.Controls.Add(Me.linkProveedorID)
        Me.tpDatosFactura.Controls.Add(Me.linkFactura)
        Me.tpDatosFactura.Controls.Add(Me.linkProveedor)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl2)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl3)
        Me.tpDatosFactura.Controls.Add(Me.txtCodigo)
        Me.tpDatosFactura.Controls.Add(Me.dtFechaAlta)
        Me.tpDatosFactura.Controls.Add(Me.txtRazonSocial)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl5)
        Me.tpDatosFactura.Controls.Add(Me.txtNombreComercial)
        Me.tpDatosFactura.Controls.Add(Me.txtCIF)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl4)
        Me.tpDatosFactura.Name = "tpDatosFactura"
        Me.tpDatosFactura.Size = New System.Drawing.Size(835, 133)
        Me.tpDatosFactura.Text = "Datos Factura"
        '
        'btnBusquedaCompleta
        '
        Me.btnBusquedaCompleta.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnBusquedaCompleta.Appearance.Options.UseImage = True
        Me.btnBusquedaCompleta.Image = My.Resources.Resources.Search_mini
        Me.btnBusquedaCompleta.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBusquedaCompleta.Location = New System.Drawing.Point(2, 21)
        Me.btnBusquedaCompleta.Name = "btnBusquedaCompleta"
        Me.btnBusquedaCompleta.Size = New System.Drawing.Size(23, 23)
        Me.btnBusquedaCompleta.TabIndex = 53
        Me.btnBusquedaCompleta.Tag = ""
        '
        'txtCodigoProveedor
        '
        Me.txtCodigoProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "CodigoProveedor", True))
        Me.txtCodigoProveedor.EditValue = ""
        Me.txtCodigoProveedor.Enabled = False
        Me.txtCodigoProveedor.Location = New System.Drawing.Point(89, 73)
        Me.txtCodigoProveedor.Name = "txtCodigoProveedor"
        Me.txtCodigoProveedor.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigoProveedor.TabIndex = 4
        Me.txtCodigoProveedor.Tag = "EntradaDatos"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(29, 76)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl20.TabIndex = 23
        Me.LabelControl20.Text = "Fact. Prov."
        '
        'linkProveedorID
        '
        Me.linkProveedorID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "ProveedorID", True))
        Me.linkProveedorID.Location = New System.Drawing.Point(296, 21)
        Me.linkProveedorID.Name = "linkProveedorID"
        Me.linkProveedorID.Properties.ReadOnly = True
        Me.linkProveedorID.Size = New System.Drawing.Size(94, 20)
        Me.linkProveedorID.TabIndex = 21
        '
        'linkFactura
        '
        Me.linkFactura.EditValue = "Nº Factura"
        Me.linkFactura.Location = New System.Drawing.Point(18, 23)
        Me.linkFactura.Name = "linkFactura"
        Me.linkFactura.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFactura.Properties.Appearance.Options.UseBackColor = True
        Me.linkFactura.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFactura.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkFactura.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFactura.Size = New System.Drawing.Size(65, 18)
        Me.linkFactura.TabIndex = 0
        '
        'linkProveedor
        '
        Me.linkProveedor.EditValue = "Proveedor"
        Me.linkProveedor.Location = New System.Drawing.Point(225, 22)
        Me.linkProveedor.Name = "linkProveedor"
        Me.linkProveedor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.linkProveedor.Properties.Appearance.Options.UseTextOptions = True
        Me.linkProveedor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkProveedor.Size = New System.Drawing.Size(65, 18)
        Me.linkProveedor.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(396, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Razón Social"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(204, 51)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Nombre Comercial"
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Codigo", True))
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(89, 21)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.Tag = ""
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Fecha", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(89, 47)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFechaAlta.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaAlta.TabIndex = 2
        Me.dtFechaAlta.Tag = "EntradaDatos"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "RazonSocial", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(462, 21)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(370, 20)
        Me.txtRazonSocial.TabIndex = 1
        Me.txtRazonSocial.Tag = "EntradaDatos"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(32, 51)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Fecha Alta"
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "NombreComercial", True))
        Me.txtNombreComercial.Location = New System.Drawing.Point(296, 47)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(536, 20)
        Me.txtNombreComercial.TabIndex = 3
        Me.txtNombreComercial.Tag = "EntradaDatos"
        '
        'txtCIF
        '
        Me.txtCIF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "CIF", True))
        Me.txtCIF.Location = New System.Drawing.Point(296, 73)
        Me.txtCIF.Name = "txtCIF"
        Me.txtCIF.Size = New System.Drawing.Size(160, 20)
        Me.txtCIF.TabIndex = 5
        Me.txtCIF.Tag = "EntradaDatos"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(273, 77)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "CIF"
        '
        'tpDireccion
        '
        Me.tpDireccion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDireccion.Controls.Add(Me.LabelControl8)
        Me.tpDireccion.Controls.Add(Me.txtPais)
        Me.tpDireccion.Controls.Add(Me.LabelControl16)
        Me.tpDireccion.Controls.Add(Me.LabelControl10)
        Me.tpDireccion.Controls.Add(Me.txtPoblacion)
        Me.tpDireccion.Controls.Add(Me.txtDireccion)
        Me.tpDireccion.Controls.Add(Me.txtCodPostal)
        Me.tpDireccion.Controls.Add(Me.txtProvincia)
        Me.tpDireccion.Controls.Add(Me.LabelControl11)
        Me.tpDireccion.Controls.Add(Me.LabelControl9)
        Me.tpDireccion.Name = "tpDireccion"
        Me.tpDireccion.Size = New System.Drawing.Size(835, 133)
        Me.tpDireccion.Text = "Dirección"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(31, 24)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl8.TabIndex = 17
        Me.LabelControl8.Text = "Dirección"
        '
        'txtPais
        '
        Me.txtPais.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Pais", True))
        Me.txtPais.Location = New System.Drawing.Point(80, 99)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(231, 20)
        Me.txtPais.TabIndex = 4
        Me.txtPais.Tag = "EntradaDatos"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(29, 48)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl16.TabIndex = 21
        Me.LabelControl16.Text = "Población"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(55, 100)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "País"
        '
        'txtPoblacion
        '
        Me.txtPoblacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Poblacion", True))
        Me.txtPoblacion.Location = New System.Drawing.Point(80, 47)
        Me.txtPoblacion.Name = "txtPoblacion"
        Me.txtPoblacion.Size = New System.Drawing.Size(502, 20)
        Me.txtPoblacion.TabIndex = 1
        Me.txtPoblacion.Tag = "EntradaDatos"
        '
        'txtDireccion
        '
        Me.txtDireccion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Direccion", True))
        Me.txtDireccion.Location = New System.Drawing.Point(80, 21)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(502, 20)
        Me.txtDireccion.TabIndex = 0
        Me.txtDireccion.Tag = "EntradaDatos"
        '
        'txtCodPostal
        '
        Me.txtCodPostal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "CodPostal", True))
        Me.txtCodPostal.Location = New System.Drawing.Point(388, 73)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Size = New System.Drawing.Size(194, 20)
        Me.txtCodPostal.TabIndex = 3
        Me.txtCodPostal.Tag = "EntradaDatos"
        '
        'txtProvincia
        '
        Me.txtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Provincia", True))
        Me.txtProvincia.Location = New System.Drawing.Point(80, 73)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(231, 20)
        Me.txtProvincia.TabIndex = 2
        Me.txtProvincia.Tag = "EntradaDatos"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(31, 74)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl11.TabIndex = 23
        Me.LabelControl11.Text = "Provincia"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(317, 76)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "Código Postal"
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
        Me.tpParametrizables.Size = New System.Drawing.Size(835, 133)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(664, 73)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 108
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam9.Location = New System.Drawing.Point(575, 74)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 107
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(664, 47)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 106
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam8.Location = New System.Drawing.Point(575, 48)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 105
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(664, 21)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 104
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam7.Location = New System.Drawing.Point(575, 22)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 103
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(144, 73)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 102
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam3.Location = New System.Drawing.Point(55, 74)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 101
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(144, 47)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 100
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam2.Location = New System.Drawing.Point(55, 48)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 99
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(144, 21)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 98
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam1.Location = New System.Drawing.Point(55, 22)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 97
        Me.lblParam1.Text = "Parametro 1"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(404, 73)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 96
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam6.Location = New System.Drawing.Point(315, 74)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 95
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(404, 47)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 94
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam5.Location = New System.Drawing.Point(315, 48)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 93
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(404, 21)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 92
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam4.Location = New System.Drawing.Point(315, 22)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 91
        Me.lblParam4.Text = "Parametro 4"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.LabelControl19)
        Me.GroupBox4.Controls.Add(Me.LabelControl18)
        Me.GroupBox4.Controls.Add(Me.txtBaseRetencion)
        Me.GroupBox4.Controls.Add(Me.LabelControl7)
        Me.GroupBox4.Controls.Add(Me.txtRetencion)
        Me.GroupBox4.Controls.Add(Me.LabelControl17)
        Me.GroupBox4.Controls.Add(Me.txtTempCuota)
        Me.GroupBox4.Controls.Add(Me.lblCobrada)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.rbPorcVariacionF)
        Me.GroupBox4.Controls.Add(Me.txtImporteVariacionF)
        Me.GroupBox4.Controls.Add(Me.LabelControl6)
        Me.GroupBox4.Controls.Add(Me.cboFormasPago)
        Me.GroupBox4.Controls.Add(Me.LabelControl13)
        Me.GroupBox4.Controls.Add(Me.cboVariacionFinanciera)
        Me.GroupBox4.Controls.Add(Me.LabelControl1)
        Me.GroupBox4.Controls.Add(Me.txtPortes)
        Me.GroupBox4.Controls.Add(Me.LabelControl12)
        Me.GroupBox4.Controls.Add(Me.dgBasesImponibles)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 445)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(844, 178)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Importes"
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Location = New System.Drawing.Point(675, 99)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl19.TabIndex = 57
        Me.LabelControl19.Text = "%"
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Location = New System.Drawing.Point(432, 99)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl18.TabIndex = 55
        Me.LabelControl18.Text = "Base Retención"
        '
        'txtBaseRetencion
        '
        Me.txtBaseRetencion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBaseRetencion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "BaseRetencion", True))
        Me.txtBaseRetencion.Location = New System.Drawing.Point(512, 96)
        Me.txtBaseRetencion.Name = "txtBaseRetencion"
        Me.txtBaseRetencion.Properties.Mask.EditMask = "n2"
        Me.txtBaseRetencion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBaseRetencion.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtBaseRetencion.Size = New System.Drawing.Size(60, 20)
        Me.txtBaseRetencion.TabIndex = 4
        Me.txtBaseRetencion.Tag = "EntradaDatos"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(578, 99)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl7.TabIndex = 53
        Me.LabelControl7.Text = "Retención"
        '
        'txtRetencion
        '
        Me.txtRetencion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRetencion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Retencion", True))
        Me.txtRetencion.Location = New System.Drawing.Point(632, 96)
        Me.txtRetencion.Name = "txtRetencion"
        Me.txtRetencion.Properties.Mask.EditMask = "n2"
        Me.txtRetencion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRetencion.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtRetencion.Size = New System.Drawing.Size(37, 20)
        Me.txtRetencion.TabIndex = 5
        Me.txtRetencion.Tag = "EntradaDatos"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Location = New System.Drawing.Point(698, 99)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl17.TabIndex = 51
        Me.LabelControl17.Text = "Cuota"
        '
        'txtTempCuota
        '
        Me.txtTempCuota.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTempCuota.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "TempCuota", True))
        Me.txtTempCuota.Location = New System.Drawing.Point(733, 96)
        Me.txtTempCuota.Name = "txtTempCuota"
        Me.txtTempCuota.Properties.ReadOnly = True
        Me.txtTempCuota.Size = New System.Drawing.Size(102, 20)
        Me.txtTempCuota.TabIndex = 8
        '
        'lblCobrada
        '
        Me.lblCobrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCobrada.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCobrada.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblCobrada.Appearance.Options.UseFont = True
        Me.lblCobrada.Appearance.Options.UseForeColor = True
        Me.lblCobrada.Location = New System.Drawing.Point(517, 145)
        Me.lblCobrada.Name = "lblCobrada"
        Me.lblCobrada.Size = New System.Drawing.Size(51, 14)
        Me.lblCobrada.TabIndex = 48
        Me.lblCobrada.Text = "Cobrada"
        Me.lblCobrada.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtTempImporteTotal)
        Me.Panel1.Controls.Add(Me.LabelControl15)
        Me.Panel1.Location = New System.Drawing.Point(574, 131)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(261, 41)
        Me.Panel1.TabIndex = 46
        '
        'txtTempImporteTotal
        '
        Me.txtTempImporteTotal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "TempImporteTotal", True))
        Me.txtTempImporteTotal.Location = New System.Drawing.Point(125, 6)
        Me.txtTempImporteTotal.Name = "txtTempImporteTotal"
        Me.txtTempImporteTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempImporteTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTempImporteTotal.Properties.ReadOnly = True
        Me.txtTempImporteTotal.Size = New System.Drawing.Size(131, 26)
        Me.txtTempImporteTotal.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(5, 9)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(114, 19)
        Me.LabelControl15.TabIndex = 45
        Me.LabelControl15.Text = "Importe Total"
        '
        'rbPorcVariacionF
        '
        Me.rbPorcVariacionF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rbPorcVariacionF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "PorcVariacionF", True))
        Me.rbPorcVariacionF.Location = New System.Drawing.Point(675, 62)
        Me.rbPorcVariacionF.Name = "rbPorcVariacionF"
        Me.rbPorcVariacionF.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rbPorcVariacionF.Properties.Appearance.Options.UseBackColor = True
        Me.rbPorcVariacionF.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Porcentaje"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Importe")})
        Me.rbPorcVariacionF.Size = New System.Drawing.Size(160, 28)
        Me.rbPorcVariacionF.TabIndex = 3
        Me.rbPorcVariacionF.Tag = "EntradaDatos"
        '
        'txtImporteVariacionF
        '
        Me.txtImporteVariacionF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtImporteVariacionF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "ImporteVariacionF", True))
        Me.txtImporteVariacionF.Location = New System.Drawing.Point(622, 66)
        Me.txtImporteVariacionF.Name = "txtImporteVariacionF"
        Me.txtImporteVariacionF.Size = New System.Drawing.Size(47, 20)
        Me.txtImporteVariacionF.TabIndex = 2
        Me.txtImporteVariacionF.Tag = "EntradaDatos"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(436, 70)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl6.TabIndex = 39
        Me.LabelControl6.Text = "Variación"
        '
        'cboFormasPago
        '
        Me.cboFormasPago.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboFormasPago.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "FormaPagoID", True))
        Me.cboFormasPago.Location = New System.Drawing.Point(622, 36)
        Me.cboFormasPago.Name = "cboFormasPago"
        Me.cboFormasPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormasPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma de Pago", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormasPago.Properties.DataSource = Me.bsFormasPago
        Me.cboFormasPago.Properties.DisplayMember = "Descripcion"
        Me.cboFormasPago.Properties.NullText = ""
        Me.cboFormasPago.Properties.ValueMember = "IDFormaPago"
        Me.cboFormasPago.Size = New System.Drawing.Size(213, 20)
        Me.cboFormasPago.TabIndex = 0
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
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Location = New System.Drawing.Point(544, 39)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl13.TabIndex = 31
        Me.LabelControl13.Text = "Forma de Pago"
        '
        'cboVariacionFinanciera
        '
        Me.cboVariacionFinanciera.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboVariacionFinanciera.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "VariacionFinancieraID", True))
        Me.cboVariacionFinanciera.Location = New System.Drawing.Point(485, 66)
        Me.cboVariacionFinanciera.Name = "cboVariacionFinanciera"
        Me.cboVariacionFinanciera.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVariacionFinanciera.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Variación", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboVariacionFinanciera.Properties.DataSource = Me.bsVariacionesFinancieras
        Me.cboVariacionFinanciera.Properties.DisplayMember = "Descripcion"
        Me.cboVariacionFinanciera.Properties.NullText = ""
        Me.cboVariacionFinanciera.Properties.ValueMember = "IDVariacionFinanciera"
        Me.cboVariacionFinanciera.Size = New System.Drawing.Size(131, 20)
        Me.cboVariacionFinanciera.TabIndex = 1
        Me.cboVariacionFinanciera.Tag = "EntradaDatos"
        '
        'bsVariacionesFinancieras
        '
        Me.bsVariacionesFinancieras.DataMember = "Variaciones_Financieras"
        Me.bsVariacionesFinancieras.DataSource = Me.VariacionesFinancierasDS1
        '
        'VariacionesFinancierasDS1
        '
        Me.VariacionesFinancierasDS1.DataSetName = "VariacionesFinancierasDS"
        Me.VariacionesFinancierasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(6, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl1.TabIndex = 37
        Me.LabelControl1.Text = "Bases Imponibles:"
        '
        'txtPortes
        '
        Me.txtPortes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "TempPortes", True))
        Me.txtPortes.Location = New System.Drawing.Point(485, 36)
        Me.txtPortes.Name = "txtPortes"
        Me.txtPortes.Properties.ReadOnly = True
        Me.txtPortes.Size = New System.Drawing.Size(53, 20)
        Me.txtPortes.TabIndex = 1
        Me.txtPortes.Tag = ""
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Location = New System.Drawing.Point(448, 40)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl12.TabIndex = 33
        Me.LabelControl12.Text = "Portes"
        '
        'dgBasesImponibles
        '
        Me.dgBasesImponibles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgBasesImponibles.DataSource = Me.bsBasesImponibles
        Me.dgBasesImponibles.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgBasesImponibles.Location = New System.Drawing.Point(6, 39)
        Me.dgBasesImponibles.MainView = Me.gvBasesImponibles
        Me.dgBasesImponibles.Name = "dgBasesImponibles"
        Me.dgBasesImponibles.Size = New System.Drawing.Size(420, 133)
        Me.dgBasesImponibles.TabIndex = 0
        Me.dgBasesImponibles.Tag = ""
        Me.dgBasesImponibles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBasesImponibles})
        '
        'bsBasesImponibles
        '
        Me.bsBasesImponibles.DataSource = Me.bsFacturasCompra
        Me.bsBasesImponibles.DataMember = "FK_Facturas_Compra_Bases_Imponibles"
        '
        'gvBasesImponibles
        '
        Me.gvBasesImponibles.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBaseImponible, Me.colIVA, Me.colRecargoEquivalencia, Me.colImporteIVA, Me.colImporteRecargo})
        Me.gvBasesImponibles.GridControl = Me.dgBasesImponibles
        Me.gvBasesImponibles.Name = "gvBasesImponibles"
        Me.gvBasesImponibles.OptionsBehavior.Editable = False
        Me.gvBasesImponibles.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvBasesImponibles.OptionsMenu.EnableColumnMenu = False
        Me.gvBasesImponibles.OptionsView.ColumnAutoWidth = False
        Me.gvBasesImponibles.OptionsView.ShowGroupPanel = False
        Me.gvBasesImponibles.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colIVA, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRecargoEquivalencia, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.gvBasesImponibles.SynchronizeClones = False
        '
        'colBaseImponible
        '
        Me.colBaseImponible.Caption = "Base Imponible"
        Me.colBaseImponible.FieldName = "BaseImponible"
        Me.colBaseImponible.Name = "colBaseImponible"
        Me.colBaseImponible.OptionsColumn.FixedWidth = True
        Me.colBaseImponible.Visible = True
        Me.colBaseImponible.VisibleIndex = 0
        Me.colBaseImponible.Width = 93
        '
        'colIVA
        '
        Me.colIVA.Caption = "IVA"
        Me.colIVA.FieldName = "IVA"
        Me.colIVA.Name = "colIVA"
        Me.colIVA.OptionsColumn.FixedWidth = True
        Me.colIVA.Visible = True
        Me.colIVA.VisibleIndex = 1
        Me.colIVA.Width = 70
        '
        'colRecargoEquivalencia
        '
        Me.colRecargoEquivalencia.Caption = "R. Equiv."
        Me.colRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colRecargoEquivalencia.Name = "colRecargoEquivalencia"
        Me.colRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colRecargoEquivalencia.Visible = True
        Me.colRecargoEquivalencia.VisibleIndex = 2
        Me.colRecargoEquivalencia.Width = 77
        '
        'colImporteIVA
        '
        Me.colImporteIVA.Caption = "Imp. IVA"
        Me.colImporteIVA.FieldName = "ImporteIVA"
        Me.colImporteIVA.Name = "colImporteIVA"
        Me.colImporteIVA.OptionsColumn.FixedWidth = True
        Me.colImporteIVA.Visible = True
        Me.colImporteIVA.VisibleIndex = 3
        Me.colImporteIVA.Width = 70
        '
        'colImporteRecargo
        '
        Me.colImporteRecargo.Caption = "Imp. R. Equiv."
        Me.colImporteRecargo.FieldName = "ImporteRecargo"
        Me.colImporteRecargo.Name = "colImporteRecargo"
        Me.colImporteRecargo.OptionsColumn.FixedWidth = True
        Me.colImporteRecargo.Visible = True
        Me.colImporteRecargo.VisibleIndex = 4
        Me.colImporteRecargo.Width = 89
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(12, 182)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.tpAlbaranes
        Me.XtraTabControl2.Size = New System.Drawing.Size(844, 257)
        Me.XtraTabControl2.TabIndex = 1
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpAlbaranes, Me.tpObservaciones})
        '
        'tpAlbaranes
        '
        Me.tpAlbaranes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpAlbaranes.Controls.Add(Me.btnAñadirAlbaran)
        Me.tpAlbaranes.Controls.Add(Me.btnEliminarAlbaran)
        Me.tpAlbaranes.Controls.Add(Me.dgAlbaranes)
        Me.tpAlbaranes.Name = "tpAlbaranes"
        Me.tpAlbaranes.Size = New System.Drawing.Size(835, 226)
        Me.tpAlbaranes.Text = "Albaranes"
        '
        'btnAñadirAlbaran
        '
        Me.btnAñadirAlbaran.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAñadirAlbaran.Location = New System.Drawing.Point(644, 201)
        Me.btnAñadirAlbaran.Name = "btnAñadirAlbaran"
        Me.btnAñadirAlbaran.Size = New System.Drawing.Size(91, 23)
        Me.btnAñadirAlbaran.TabIndex = 1
        Me.btnAñadirAlbaran.Tag = "EntradaDatos"
        Me.btnAñadirAlbaran.Text = "Añadir Albaran"
        '
        'btnEliminarAlbaran
        '
        Me.btnEliminarAlbaran.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminarAlbaran.Location = New System.Drawing.Point(741, 201)
        Me.btnEliminarAlbaran.Name = "btnEliminarAlbaran"
        Me.btnEliminarAlbaran.Size = New System.Drawing.Size(91, 23)
        Me.btnEliminarAlbaran.TabIndex = 2
        Me.btnEliminarAlbaran.Tag = "EntradaDatos"
        Me.btnEliminarAlbaran.Text = "Eliminar Albaran"
        '
        'tpObservaciones
        '
        Me.tpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpObservaciones.Controls.Add(Me.txtObservaciones)
        Me.tpObservaciones.Name = "tpObservaciones"
        Me.tpObservaciones.Size = New System.Drawing.Size(835, 226)
        Me.tpObservaciones.Text = "Observaciones"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasCompra, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(3, 3)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(829, 220)
        Me.txtObservaciones.TabIndex = 2
        Me.txtObservaciones.Tag = "EntradaDatos"
        '
        'fFacturasCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.xtcFC)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Name = "fFacturasCompra"
        Me.Text = "fFacturasCompra"
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranesCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranesCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsFacturasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcFC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcFC.ResumeLayout(False)
        Me.tpDatosFactura.ResumeLayout(False)
        Me.tpDatosFactura.PerformLayout()
        CType(Me.txtCodigoProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkProveedorID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpDireccion.ResumeLayout(False)
        Me.tpDireccion.PerformLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.txtBaseRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempCuota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtTempImporteTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbPorcVariacionF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteVariacionF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVariacionFinanciera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVariacionesFinancieras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VariacionesFinancierasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgBasesImponibles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBasesImponibles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBasesImponibles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.tpAlbaranes.ResumeLayout(False)
        Me.tpObservaciones.ResumeLayout(False)
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
