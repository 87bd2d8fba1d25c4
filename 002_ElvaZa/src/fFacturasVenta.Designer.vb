Partial Class fFacturasVenta
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fFacturasVenta))
        Me.gvAlbaranesLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colAlbLinTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinTempNeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbLinRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.dgAlbaranes = New DevExpress.XtraGrid.GridControl
        Me.bsAlbaranesVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbaranesVentaDS1 = New EnlaceDatos.AlbaranesVentaDS
        Me.gvAlbaranes = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colAlbCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbClienteID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbTempAgente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbTempFormaPago = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAlbTempImporteTotal = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.tsbPrevisualizar = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsFacturasVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturasVentaDS1 = New EnlaceDatos.FacturasVentaDS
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
        Me.linkFactura = New DevExpress.XtraEditors.HyperLinkEdit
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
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
        Me.xtcFV = New DevExpress.XtraTab.XtraTabControl
        Me.tpDatosFactura = New DevExpress.XtraTab.XtraTabPage
        Me.btnBusquedaCompleta = New DevExpress.XtraEditors.SimpleButton
        Me.tpDireccion = New DevExpress.XtraTab.XtraTabPage
        Me.btnDireccion = New DevExpress.XtraEditors.SimpleButton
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
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.tpAlbaranes = New DevExpress.XtraTab.XtraTabPage
        Me.btnAñadirAlbaran = New DevExpress.XtraEditors.SimpleButton
        Me.btnEliminarAlbaran = New DevExpress.XtraEditors.SimpleButton
        Me.tpObservaciones = New DevExpress.XtraTab.XtraTabPage
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranesVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsFacturasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.linkFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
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
        CType(Me.xtcFV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcFV.SuspendLayout()
        Me.tpDatosFactura.SuspendLayout()
        Me.tpDireccion.SuspendLayout()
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
        Me.dgAlbaranes.DataSource = Me.bsAlbaranesVenta
        GridLevelNode1.LevelTemplate = Me.gvAlbaranesLineas
        GridLevelNode1.RelationName = "FK_Albaranes_Venta_Lineas_Albaranes_Venta"
        Me.dgAlbaranes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.dgAlbaranes.Location = New System.Drawing.Point(3, 3)
        Me.dgAlbaranes.MainView = Me.gvAlbaranes
        Me.dgAlbaranes.Name = "dgAlbaranes"
        Me.dgAlbaranes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.coltxtPrecio})
        Me.dgAlbaranes.Size = New System.Drawing.Size(829, 193)
        Me.dgAlbaranes.TabIndex = 0
        Me.dgAlbaranes.Tag = ""
        Me.dgAlbaranes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlbaranes, Me.gvAlbaranesLineas})
        '
        'bsAlbaranesVenta
        '
        Me.bsAlbaranesVenta.DataMember = "Albaranes_Venta"
        Me.bsAlbaranesVenta.DataSource = Me.AlbaranesVentaDS1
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
        'gvAlbaranes
        '
        Me.gvAlbaranes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlbCodigo, Me.colAlbClienteID, Me.colAlbNombreComercial, Me.colAlbFechaAlta, Me.colAlbTempAgente, Me.colAlbTempFormaPago, Me.colAlbTempImporteTotal})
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
        'colAlbClienteID
        '
        Me.colAlbClienteID.Caption = "Nº Cliente"
        Me.colAlbClienteID.FieldName = "ClienteID"
        Me.colAlbClienteID.Name = "colAlbClienteID"
        Me.colAlbClienteID.OptionsColumn.FixedWidth = True
        Me.colAlbClienteID.Visible = True
        Me.colAlbClienteID.VisibleIndex = 1
        Me.colAlbClienteID.Width = 73
        '
        'colAlbNombreComercial
        '
        Me.colAlbNombreComercial.Caption = "Nombre Comercial"
        Me.colAlbNombreComercial.FieldName = "NombreComercial"
        Me.colAlbNombreComercial.Name = "colAlbNombreComercial"
        Me.colAlbNombreComercial.Visible = True
        Me.colAlbNombreComercial.VisibleIndex = 3
        Me.colAlbNombreComercial.Width = 307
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
        'colAlbTempAgente
        '
        Me.colAlbTempAgente.Caption = "Agente"
        Me.colAlbTempAgente.FieldName = "TempAgente"
        Me.colAlbTempAgente.Name = "colAlbTempAgente"
        Me.colAlbTempAgente.OptionsColumn.FixedWidth = True
        Me.colAlbTempAgente.Visible = True
        Me.colAlbTempAgente.VisibleIndex = 4
        Me.colAlbTempAgente.Width = 179
        '
        'colAlbTempFormaPago
        '
        Me.colAlbTempFormaPago.Caption = "Forma de Pago"
        Me.colAlbTempFormaPago.FieldName = "TempFormaPago"
        Me.colAlbTempFormaPago.Name = "colAlbTempFormaPago"
        Me.colAlbTempFormaPago.OptionsColumn.FixedWidth = True
        Me.colAlbTempFormaPago.Visible = True
        Me.colAlbTempFormaPago.VisibleIndex = 5
        Me.colAlbTempFormaPago.Width = 120
        '
        'colAlbTempImporteTotal
        '
        Me.colAlbTempImporteTotal.Caption = "Importe Neto"
        Me.colAlbTempImporteTotal.FieldName = "TempNeto"
        Me.colAlbTempImporteTotal.Name = "colAlbTempImporteTotal"
        Me.colAlbTempImporteTotal.OptionsColumn.FixedWidth = True
        Me.colAlbTempImporteTotal.Visible = True
        Me.colAlbTempImporteTotal.VisibleIndex = 6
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
        Me.pnlNavegacion.TabIndex = 52
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal, Me.tsbImprimir, Me.tsbPrevisualizar})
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
        Me.tsbPrevisualizar.Size = New System.Drawing.Size(87, 22)
        Me.tsbPrevisualizar.Text = "Previsualizar"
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
        Me.DataNavigator1.DataSource = Me.bsFacturasVenta
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsFacturasVenta
        '
        Me.bsFacturasVenta.DataMember = "Facturas_Venta"
        Me.bsFacturasVenta.DataSource = Me.FacturasVentaDS1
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
        'linkClienteID
        '
        Me.linkClienteID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "ClienteID", True))
        Me.linkClienteID.Location = New System.Drawing.Point(296, 21)
        Me.linkClienteID.Name = "linkClienteID"
        Me.linkClienteID.Properties.ReadOnly = True
        Me.linkClienteID.Size = New System.Drawing.Size(94, 20)
        Me.linkClienteID.TabIndex = 21
        '
        'linkCliente
        '
        Me.linkCliente.EditValue = "Cliente"
        Me.linkCliente.Location = New System.Drawing.Point(225, 22)
        Me.linkCliente.Name = "linkCliente"
        Me.linkCliente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkCliente.Properties.Appearance.Options.UseBackColor = True
        Me.linkCliente.Properties.Appearance.Options.UseTextOptions = True
        Me.linkCliente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkCliente.Size = New System.Drawing.Size(65, 18)
        Me.linkCliente.TabIndex = 3
        '
        'cboAgente
        '
        Me.cboAgente.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "AgenteID", True))
        Me.cboAgente.Location = New System.Drawing.Point(503, 73)
        Me.cboAgente.Name = "cboAgente"
        Me.cboAgente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAgente.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Agente", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboAgente.Properties.DataSource = Me.bsAgentes
        Me.cboAgente.Properties.DisplayMember = "Descripcion"
        Me.cboAgente.Properties.NullText = ""
        Me.cboAgente.Properties.ValueMember = "IDAgente"
        Me.cboAgente.Size = New System.Drawing.Size(329, 20)
        Me.cboAgente.TabIndex = 5
        Me.cboAgente.Tag = "EntradaDatos"
        '
        'bsAgentes
        '
        Me.bsAgentes.DataMember = "Agentes"
        Me.bsAgentes.DataSource = Me.AgentesDS1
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
        Me.LabelControl7.Location = New System.Drawing.Point(462, 77)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "Agente"
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Fecha", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(89, 47)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaAlta.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaAlta.TabIndex = 2
        Me.dtFechaAlta.Tag = "EntradaDatos"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(32, 51)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Fecha Alta"
        '
        'txtCIF
        '
        Me.txtCIF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "CIF", True))
        Me.txtCIF.Location = New System.Drawing.Point(296, 73)
        Me.txtCIF.Name = "txtCIF"
        Me.txtCIF.Size = New System.Drawing.Size(160, 20)
        Me.txtCIF.TabIndex = 4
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
        'txtNombreComercial
        '
        Me.txtNombreComercial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "NombreComercial", True))
        Me.txtNombreComercial.Location = New System.Drawing.Point(296, 47)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(536, 20)
        Me.txtNombreComercial.TabIndex = 3
        Me.txtNombreComercial.Tag = "EntradaDatos"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "RazonSocial", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(462, 21)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(370, 20)
        Me.txtRazonSocial.TabIndex = 1
        Me.txtRazonSocial.Tag = "EntradaDatos"
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Codigo", True))
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Location = New System.Drawing.Point(89, 21)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.Tag = "EntradaDatos"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(204, 51)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Nombre Comercial"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(396, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Razón Social"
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
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(47, 24)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl8.TabIndex = 17
        Me.LabelControl8.Text = "Dirección"
        '
        'txtPais
        '
        Me.txtPais.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Pais", True))
        Me.txtPais.Location = New System.Drawing.Point(96, 99)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(231, 20)
        Me.txtPais.TabIndex = 4
        Me.txtPais.Tag = "EntradaDatos"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(71, 100)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "País"
        '
        'txtDireccion
        '
        Me.txtDireccion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Direccion", True))
        Me.txtDireccion.Location = New System.Drawing.Point(96, 21)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(502, 20)
        Me.txtDireccion.TabIndex = 0
        Me.txtDireccion.Tag = "EntradaDatos"
        '
        'txtProvincia
        '
        Me.txtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Provincia", True))
        Me.txtProvincia.Location = New System.Drawing.Point(96, 73)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(231, 20)
        Me.txtProvincia.TabIndex = 2
        Me.txtProvincia.Tag = "EntradaDatos"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(333, 76)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "Código Postal"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(47, 74)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl11.TabIndex = 23
        Me.LabelControl11.Text = "Provincia"
        '
        'txtCodPostal
        '
        Me.txtCodPostal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "CodPostal", True))
        Me.txtCodPostal.Location = New System.Drawing.Point(404, 73)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Size = New System.Drawing.Size(194, 20)
        Me.txtCodPostal.TabIndex = 3
        Me.txtCodPostal.Tag = "EntradaDatos"
        '
        'txtPoblacion
        '
        Me.txtPoblacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Poblacion", True))
        Me.txtPoblacion.Location = New System.Drawing.Point(96, 47)
        Me.txtPoblacion.Name = "txtPoblacion"
        Me.txtPoblacion.Size = New System.Drawing.Size(502, 20)
        Me.txtPoblacion.TabIndex = 1
        Me.txtPoblacion.Tag = "EntradaDatos"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(45, 48)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl16.TabIndex = 21
        Me.LabelControl16.Text = "Población"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.lblCobrada.TabIndex = 47
        Me.lblCobrada.Text = "Cobrada"
        Me.lblCobrada.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtTempImporteTotal)
        Me.Panel1.Controls.Add(Me.LabelControl15)
        Me.Panel1.Location = New System.Drawing.Point(574, 130)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(261, 41)
        Me.Panel1.TabIndex = 46
        '
        'txtTempImporteTotal
        '
        Me.txtTempImporteTotal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "TempImporteTotal", True))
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
        Me.rbPorcVariacionF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "PorcVariacionF", True))
        Me.rbPorcVariacionF.Location = New System.Drawing.Point(675, 79)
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
        Me.txtImporteVariacionF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "ImporteVariacionF", True))
        Me.txtImporteVariacionF.Location = New System.Drawing.Point(622, 83)
        Me.txtImporteVariacionF.Name = "txtImporteVariacionF"
        Me.txtImporteVariacionF.Size = New System.Drawing.Size(47, 20)
        Me.txtImporteVariacionF.TabIndex = 2
        Me.txtImporteVariacionF.Tag = "EntradaDatos"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(436, 87)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl6.TabIndex = 39
        Me.LabelControl6.Text = "Variación"
        '
        'cboFormasPago
        '
        Me.cboFormasPago.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboFormasPago.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "FormaPagoID", True))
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
        Me.cboVariacionFinanciera.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "VariacionFinancieraID", True))
        Me.cboVariacionFinanciera.Location = New System.Drawing.Point(485, 83)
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
        Me.txtPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "TempPortes", True))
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
        Me.bsBasesImponibles.DataSource = Me.bsFacturasVenta
        Me.bsBasesImponibles.DataMember = "FK_Facturas_Venta_Bases_Imponibles"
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
        'xtcFV
        '
        Me.xtcFV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xtcFV.Location = New System.Drawing.Point(12, 12)
        Me.xtcFV.Name = "xtcFV"
        Me.xtcFV.SelectedTabPage = Me.tpDatosFactura
        Me.xtcFV.Size = New System.Drawing.Size(844, 164)
        Me.xtcFV.TabIndex = 0
        Me.xtcFV.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDatosFactura, Me.tpDireccion, Me.tpParametrizables})
        '
        'tpDatosFactura
        '
        Me.tpDatosFactura.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDatosFactura.Controls.Add(Me.btnBusquedaCompleta)
        Me.tpDatosFactura.Controls.Add(Me.linkClienteID)
        Me.tpDatosFactura.Controls.Add(Me.linkFactura)
        Me.tpDatosFactura.Controls.Add(Me.linkCliente)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl2)
        Me.tpDatosFactura.Controls.Add(Me.cboAgente)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl3)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl7)
        Me.tpDatosFactura.Controls.Add(Me.txtCodigo)
        Me.tpDatosFactura.Controls.Add(Me.dtFechaAlta)
        Me.tpDatosFactura.Controls.Add(Me.txtRazonSocial)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl5)
        Me.tpDatosFactura.Controls.Add(Me.txtNombreComercial)
        Me.tpDatosFactura.Controls.Add(Me.txtCIF)
        Me.tpDatosFactura.Controls.Add(Me.LabelControl4)
        Me.tpDatosFactura.Name = "tpDatosFactura"
        Me.tpDatosFactura.Size = New System.Drawing.Size(835, 134)
        Me.tpDatosFactura.Text = "Datos Factura"
        '
        'btnBusquedaCompleta
        '
        Me.btnBusquedaCompleta.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnBusquedaCompleta.Appearance.Options.UseImage = True
        Me.btnBusquedaCompleta.Image = My.Resources.Resources.Search_mini
        Me.btnBusquedaCompleta.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.btnBusquedaCompleta.Location = New System.Drawing.Point(2, 21)
        Me.btnBusquedaCompleta.Name = "btnBusquedaCompleta"
        Me.btnBusquedaCompleta.Size = New System.Drawing.Size(23, 23)
        Me.btnBusquedaCompleta.TabIndex = 52
        Me.btnBusquedaCompleta.Tag = ""
        '
        'tpDireccion
        '
        Me.tpDireccion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDireccion.Controls.Add(Me.btnDireccion)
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
        Me.tpDireccion.Size = New System.Drawing.Size(835, 134)
        Me.tpDireccion.Text = "Dirección"
        '
        'btnDireccion
        '
        Me.btnDireccion.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnDireccion.Appearance.Options.UseImage = True
        Me.btnDireccion.Image = CType(resources.GetObject("btnDireccion.Image"), System.Drawing.Image)
        Me.btnDireccion.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.btnDireccion.Location = New System.Drawing.Point(18, 19)
        Me.btnDireccion.Name = "btnDireccion"
        Me.btnDireccion.Size = New System.Drawing.Size(23, 23)
        Me.btnDireccion.TabIndex = 50
        Me.btnDireccion.Tag = "EntradaDatos"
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
        Me.tpParametrizables.Size = New System.Drawing.Size(835, 134)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(644, 73)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 108
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam9.Location = New System.Drawing.Point(555, 74)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 107
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(644, 47)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 106
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam8.Location = New System.Drawing.Point(555, 48)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 105
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(644, 21)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 104
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam7.Location = New System.Drawing.Point(555, 22)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 103
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(124, 73)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 102
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam3.Location = New System.Drawing.Point(35, 74)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 101
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(124, 47)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 100
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam2.Location = New System.Drawing.Point(35, 48)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 99
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(124, 21)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 98
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam1.Location = New System.Drawing.Point(35, 22)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 97
        Me.lblParam1.Text = "Parametro 1"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(384, 73)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 96
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam6.Location = New System.Drawing.Point(295, 74)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 95
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(384, 47)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 94
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam5.Location = New System.Drawing.Point(295, 48)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 93
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(384, 21)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 92
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam4.Location = New System.Drawing.Point(295, 22)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 91
        Me.lblParam4.Text = "Parametro 4"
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
        Me.tpAlbaranes.Size = New System.Drawing.Size(835, 227)
        Me.tpAlbaranes.Text = "Albaranes"
        '
        'btnAñadirAlbaran
        '
        Me.btnAñadirAlbaran.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAñadirAlbaran.Location = New System.Drawing.Point(644, 203)
        Me.btnAñadirAlbaran.Name = "btnAñadirAlbaran"
        Me.btnAñadirAlbaran.Size = New System.Drawing.Size(91, 23)
        Me.btnAñadirAlbaran.TabIndex = 1
        Me.btnAñadirAlbaran.Tag = "EntradaDatos"
        Me.btnAñadirAlbaran.Text = "Añadir Albaran"
        '
        'btnEliminarAlbaran
        '
        Me.btnEliminarAlbaran.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminarAlbaran.Location = New System.Drawing.Point(741, 203)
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
        Me.tpObservaciones.Size = New System.Drawing.Size(835, 227)
        Me.tpObservaciones.Text = "Observaciones"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFacturasVenta, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(3, 3)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(829, 220)
        Me.txtObservaciones.TabIndex = 1
        Me.txtObservaciones.Tag = "EntradaDatos"
        '
        'fFacturasVenta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.xtcFV)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Name = "fFacturasVenta"
        Me.Text = "fFacturasVenta"
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranesVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsFacturasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.linkFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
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
        CType(Me.xtcFV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcFV.ResumeLayout(False)
        Me.tpDatosFactura.ResumeLayout(False)
        Me.tpDatosFactura.PerformLayout()
        Me.tpDireccion.ResumeLayout(False)
        Me.tpDireccion.PerformLayout()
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
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.tpAlbaranes.ResumeLayout(False)
        Me.tpObservaciones.ResumeLayout(False)
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
