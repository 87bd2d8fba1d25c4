Partial Class fOrdenesCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fOrdenesCompra))
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.tsbAlbaranar = New System.Windows.Forms.ToolStripButton
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.tsbTaxonomia = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsOrdenesCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdenesCompraDS1 = New EnlaceDatos.OrdenesCompraDS
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.dgLineas = New DevExpress.XtraGrid.GridControl
        Me.bsOrdenesCompraLineas = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.colTempCantidadServida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCumplimentada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFechaEntrega = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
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
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.lbAlbaranesRelacionados = New DevExpress.XtraEditors.ListBoxControl
        Me.linkProveedorID = New DevExpress.XtraEditors.HyperLinkEdit
        Me.linkProveedor = New DevExpress.XtraEditors.HyperLinkEdit
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtCIF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.linkOrdenCompra = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        Me.dtFechaEntrega = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.tcOC = New DevExpress.XtraTab.XtraTabControl
        Me.tpDatosOC = New DevExpress.XtraTab.XtraTabPage
        Me.cboFormasPago = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasPago = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDS1 = New EnlaceDatos.FormasPagoDS
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.rgPortesPagados = New DevExpress.XtraEditors.RadioGroup
        Me.txtTempImporteSinPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.txtPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.chkPedidoCompleto = New DevExpress.XtraEditors.CheckEdit
        Me.tpObservaciones = New DevExpress.XtraTab.XtraTabPage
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
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsOrdenesCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOrdenesCompraLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btncolTempCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lbAlbaranesRelacionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkProveedorID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkOrdenCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaEntrega.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcOC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcOC.SuspendLayout()
        Me.tpDatosOC.SuspendLayout()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgPortesPagados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPedidoCompleto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpObservaciones.SuspendLayout()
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
        Me.SuspendLayout()
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 46
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal, Me.tsbAlbaranar, Me.tsbImprimir, Me.tsbTaxonomia})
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
        'tsbAlbaranar
        '
        Me.tsbAlbaranar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAlbaranar.Image = My.Resources.Resources.imgAlbaran
        Me.tsbAlbaranar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlbaranar.Name = "tsbAlbaranar"
        Me.tsbAlbaranar.Size = New System.Drawing.Size(94, 22)
        Me.tsbAlbaranar.Text = "Crear Albaran"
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
        'tsbTaxonomia
        '
        Me.tsbTaxonomia.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbTaxonomia.Image = My.Resources.Resources.Node
        Me.tsbTaxonomia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTaxonomia.Name = "tsbTaxonomia"
        Me.tsbTaxonomia.Size = New System.Drawing.Size(79, 22)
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
        Me.DataNavigator1.DataSource = Me.bsOrdenesCompra
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsOrdenesCompra
        '
        Me.bsOrdenesCompra.DataMember = "ordenes_compra"
        Me.bsOrdenesCompra.DataSource = Me.OrdenesCompraDS1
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
        Me.OrdenesCompraDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.dgLineas)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 401)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(844, 222)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Lineas"
        '
        'dgLineas
        '
        Me.dgLineas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgLineas.DataSource = Me.bsOrdenesCompraLineas
        Me.dgLineas.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgLineas.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgLineas.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgLineas.Location = New System.Drawing.Point(6, 19)
        Me.dgLineas.MainView = Me.gvLineas
        Me.dgLineas.Name = "dgLineas"
        Me.dgLineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btncolTempCodigo, Me.coltxtPrecio, Me.txtcolDescripcion})
        Me.dgLineas.Size = New System.Drawing.Size(832, 197)
        Me.dgLineas.TabIndex = 0
        Me.dgLineas.Tag = "EntradaDatos"
        Me.dgLineas.ToolTipController = Me.ToolTipController1
        Me.dgLineas.UseEmbeddedNavigator = True
        Me.dgLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLineas})
        '
        'bsOrdenesCompraLineas
        '
        Me.bsOrdenesCompraLineas.DataSource = Me.bsOrdenesCompra
        Me.bsOrdenesCompraLineas.DataMember = "FK_ordenes_compra_ordenes_compra_lineas"
        '
        'gvLineas
        '
        Me.gvLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colArticuloID, Me.colTempCodigo, Me.colDescripcion, Me.colCantidad, Me.colPrecio, Me.colDto, Me.colTempNeto, Me.colTempCantidadServida, Me.colCumplimentada, Me.colFechaEntrega, Me.colRecargoEquivalencia})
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
        Me.colTempCodigo.Width = 109
        '
        'btncolTempCodigo
        '
        Me.btncolTempCodigo.AutoHeight = False
        Me.btncolTempCodigo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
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
        Me.colDescripcion.Width = 254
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
        'colTempCantidadServida
        '
        Me.colTempCantidadServida.Caption = "Servido"
        Me.colTempCantidadServida.FieldName = "TempCantidadServida"
        Me.colTempCantidadServida.Name = "colTempCantidadServida"
        Me.colTempCantidadServida.OptionsColumn.AllowEdit = False
        Me.colTempCantidadServida.OptionsColumn.FixedWidth = True
        Me.colTempCantidadServida.Visible = True
        Me.colTempCantidadServida.VisibleIndex = 6
        Me.colTempCantidadServida.Width = 70
        '
        'colCumplimentada
        '
        Me.colCumplimentada.Caption = "Cumplimentada"
        Me.colCumplimentada.FieldName = "Cumplimentada"
        Me.colCumplimentada.Name = "colCumplimentada"
        Me.colCumplimentada.OptionsColumn.FixedWidth = True
        Me.colCumplimentada.Visible = True
        Me.colCumplimentada.VisibleIndex = 7
        Me.colCumplimentada.Width = 95
        '
        'colFechaEntrega
        '
        Me.colFechaEntrega.Caption = "Fecha Entrega"
        Me.colFechaEntrega.FieldName = "FechaEntrega"
        Me.colFechaEntrega.Name = "colFechaEntrega"
        Me.colFechaEntrega.OptionsColumn.FixedWidth = True
        Me.colFechaEntrega.Visible = True
        Me.colFechaEntrega.VisibleIndex = 9
        Me.colFechaEntrega.Width = 90
        '
        'colRecargoEquivalencia
        '
        Me.colRecargoEquivalencia.Caption = "R. Equiv."
        Me.colRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colRecargoEquivalencia.Name = "colRecargoEquivalencia"
        Me.colRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colRecargoEquivalencia.Visible = True
        Me.colRecargoEquivalencia.VisibleIndex = 8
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
        Me.GroupBox2.Location = New System.Drawing.Point(12, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 132)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dirección"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(42, 22)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl8.TabIndex = 17
        Me.LabelControl8.Text = "Dirección"
        '
        'txtPais
        '
        Me.txtPais.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Pais", True))
        Me.txtPais.Location = New System.Drawing.Point(91, 95)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(231, 20)
        Me.txtPais.TabIndex = 4
        Me.txtPais.Tag = "EntradaDatos"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(66, 98)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "País"
        '
        'txtDireccion
        '
        Me.txtDireccion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Direccion", True))
        Me.txtDireccion.Location = New System.Drawing.Point(91, 18)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(502, 20)
        Me.txtDireccion.TabIndex = 0
        Me.txtDireccion.Tag = "EntradaDatos"
        '
        'txtProvincia
        '
        Me.txtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Provincia", True))
        Me.txtProvincia.Location = New System.Drawing.Point(91, 69)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(231, 20)
        Me.txtProvincia.TabIndex = 2
        Me.txtProvincia.Tag = "EntradaDatos"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(328, 72)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "Código Postal"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(42, 72)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl11.TabIndex = 23
        Me.LabelControl11.Text = "Provincia"
        '
        'txtCodPostal
        '
        Me.txtCodPostal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "CodPostal", True))
        Me.txtCodPostal.Location = New System.Drawing.Point(399, 69)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Size = New System.Drawing.Size(194, 20)
        Me.txtCodPostal.TabIndex = 3
        Me.txtCodPostal.Tag = "EntradaDatos"
        '
        'txtPoblacion
        '
        Me.txtPoblacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Poblacion", True))
        Me.txtPoblacion.Location = New System.Drawing.Point(91, 43)
        Me.txtPoblacion.Name = "txtPoblacion"
        Me.txtPoblacion.Size = New System.Drawing.Size(502, 20)
        Me.txtPoblacion.TabIndex = 1
        Me.txtPoblacion.Tag = "EntradaDatos"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(40, 46)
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
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.lbAlbaranesRelacionados)
        Me.GroupBox1.Controls.Add(Me.linkProveedorID)
        Me.GroupBox1.Controls.Add(Me.linkProveedor)
        Me.GroupBox1.Controls.Add(Me.dtFechaAlta)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txtCIF)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txtNombreComercial)
        Me.GroupBox1.Controls.Add(Me.txtRazonSocial)
        Me.GroupBox1.Controls.Add(Me.txtCodigo)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.linkOrdenCompra)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'btnBusquedaCompleta
        '
        Me.btnBusquedaCompleta.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnBusquedaCompleta.Appearance.Options.UseImage = True
        Me.btnBusquedaCompleta.Image = My.Resources.Resources.Search_mini
        Me.btnBusquedaCompleta.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBusquedaCompleta.Location = New System.Drawing.Point(4, 24)
        Me.btnBusquedaCompleta.Name = "btnBusquedaCompleta"
        Me.btnBusquedaCompleta.Size = New System.Drawing.Size(23, 23)
        Me.btnBusquedaCompleta.TabIndex = 52
        Me.btnBusquedaCompleta.Tag = ""
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(34, 78)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Alb. Relac."
        '
        'lbAlbaranesRelacionados
        '
        Me.lbAlbaranesRelacionados.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAlbaranesRelacionados.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lbAlbaranesRelacionados.Appearance.Options.UseFont = True
        Me.lbAlbaranesRelacionados.Appearance.Options.UseForeColor = True
        Me.lbAlbaranesRelacionados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbAlbaranesRelacionados.Location = New System.Drawing.Point(91, 76)
        Me.lbAlbaranesRelacionados.Name = "lbAlbaranesRelacionados"
        Me.lbAlbaranesRelacionados.Size = New System.Drawing.Size(100, 20)
        Me.lbAlbaranesRelacionados.TabIndex = 4
        Me.lbAlbaranesRelacionados.Tag = "EntradaDatos"
        '
        'linkProveedorID
        '
        Me.linkProveedorID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "ProveedorID", True))
        Me.linkProveedorID.Location = New System.Drawing.Point(307, 24)
        Me.linkProveedorID.Name = "linkProveedorID"
        Me.linkProveedorID.Properties.ReadOnly = True
        Me.linkProveedorID.Size = New System.Drawing.Size(94, 20)
        Me.linkProveedorID.TabIndex = 1
        '
        'linkProveedor
        '
        Me.linkProveedor.EditValue = "Proveedor"
        Me.linkProveedor.Location = New System.Drawing.Point(208, 25)
        Me.linkProveedor.Name = "linkProveedor"
        Me.linkProveedor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.linkProveedor.Properties.Appearance.Options.UseTextOptions = True
        Me.linkProveedor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkProveedor.Size = New System.Drawing.Size(96, 18)
        Me.linkProveedor.TabIndex = 3
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "FechaAlta", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(91, 50)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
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
        Me.txtCIF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "CIF", True))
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
        Me.txtNombreComercial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "NombreComercial", True))
        Me.txtNombreComercial.Location = New System.Drawing.Point(307, 50)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(531, 20)
        Me.txtNombreComercial.TabIndex = 3
        Me.txtNombreComercial.Tag = "EntradaDatos"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "RazonSocial", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(473, 24)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(365, 20)
        Me.txtRazonSocial.TabIndex = 4
        Me.txtRazonSocial.Tag = "EntradaDatos"
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Codigo", True))
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(91, 24)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 1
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
        'linkOrdenCompra
        '
        Me.linkOrdenCompra.EditValue = "Nº OC"
        Me.linkOrdenCompra.Location = New System.Drawing.Point(28, 26)
        Me.linkOrdenCompra.Name = "linkOrdenCompra"
        Me.linkOrdenCompra.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkOrdenCompra.Properties.Appearance.Options.UseBackColor = True
        Me.linkOrdenCompra.Properties.Appearance.Options.UseTextOptions = True
        Me.linkOrdenCompra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkOrdenCompra.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkOrdenCompra.Size = New System.Drawing.Size(57, 18)
        Me.linkOrdenCompra.TabIndex = 0
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(3, 3)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(829, 90)
        Me.txtObservaciones.TabIndex = 0
        Me.txtObservaciones.Tag = "EntradaDatos"
        '
        'dtFechaEntrega
        '
        Me.dtFechaEntrega.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "FechaEntrega", True))
        Me.dtFechaEntrega.EditValue = Nothing
        Me.dtFechaEntrega.Location = New System.Drawing.Point(620, 24)
        Me.dtFechaEntrega.Name = "dtFechaEntrega"
        Me.dtFechaEntrega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaEntrega.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFechaEntrega.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaEntrega.TabIndex = 2
        Me.dtFechaEntrega.Tag = "EntradaDatos"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(529, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Fecha de Entrega"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'tcOC
        '
        Me.tcOC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcOC.Location = New System.Drawing.Point(12, 268)
        Me.tcOC.Name = "tcOC"
        Me.tcOC.SelectedTabPage = Me.tpDatosOC
        Me.tcOC.Size = New System.Drawing.Size(844, 127)
        Me.tcOC.TabIndex = 2
        Me.tcOC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDatosOC, Me.tpObservaciones, Me.tpParametrizables})
        '
        'tpDatosOC
        '
        Me.tpDatosOC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDatosOC.Controls.Add(Me.cboFormasPago)
        Me.tpDatosOC.Controls.Add(Me.LabelControl13)
        Me.tpDatosOC.Controls.Add(Me.dtFechaEntrega)
        Me.tpDatosOC.Controls.Add(Me.LabelControl1)
        Me.tpDatosOC.Controls.Add(Me.rgPortesPagados)
        Me.tpDatosOC.Controls.Add(Me.txtTempImporteSinPortes)
        Me.tpDatosOC.Controls.Add(Me.LabelControl14)
        Me.tpDatosOC.Controls.Add(Me.txtPortes)
        Me.tpDatosOC.Controls.Add(Me.LabelControl12)
        Me.tpDatosOC.Controls.Add(Me.chkPedidoCompleto)
        Me.tpDatosOC.Name = "tpDatosOC"
        Me.tpDatosOC.Size = New System.Drawing.Size(835, 96)
        Me.tpDatosOC.Text = "Datos Orden de Compra"
        '
        'cboFormasPago
        '
        Me.cboFormasPago.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "FormaPagoID", True))
        Me.cboFormasPago.Location = New System.Drawing.Point(620, 50)
        Me.cboFormasPago.Name = "cboFormasPago"
        Me.cboFormasPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormasPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma de Pago", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormasPago.Properties.DataSource = Me.bsFormasPago
        Me.cboFormasPago.Properties.DisplayMember = "Descripcion"
        Me.cboFormasPago.Properties.NullText = ""
        Me.cboFormasPago.Properties.ValueMember = "IDFormaPago"
        Me.cboFormasPago.Size = New System.Drawing.Size(160, 20)
        Me.cboFormasPago.TabIndex = 5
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
        Me.LabelControl13.Location = New System.Drawing.Point(542, 53)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl13.TabIndex = 32
        Me.LabelControl13.Text = "Forma de Pago"
        '
        'rgPortesPagados
        '
        Me.rgPortesPagados.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "PortesPagados", True))
        Me.rgPortesPagados.Location = New System.Drawing.Point(273, 20)
        Me.rgPortesPagados.Name = "rgPortesPagados"
        Me.rgPortesPagados.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPortesPagados.Properties.Appearance.Options.UseBackColor = True
        Me.rgPortesPagados.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Portes Debidos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Portes Pagados")})
        Me.rgPortesPagados.Size = New System.Drawing.Size(203, 28)
        Me.rgPortesPagados.TabIndex = 1
        Me.rgPortesPagados.Tag = "EntradaDatos"
        '
        'txtTempImporteSinPortes
        '
        Me.txtTempImporteSinPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "TempImporteSinPortes", True))
        Me.txtTempImporteSinPortes.Enabled = False
        Me.txtTempImporteSinPortes.Location = New System.Drawing.Point(188, 50)
        Me.txtTempImporteSinPortes.Name = "txtTempImporteSinPortes"
        Me.txtTempImporteSinPortes.Size = New System.Drawing.Size(79, 20)
        Me.txtTempImporteSinPortes.TabIndex = 3
        Me.txtTempImporteSinPortes.Tag = ""
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(54, 53)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl14.TabIndex = 29
        Me.LabelControl14.Text = "Portes Pagados a partir de"
        '
        'txtPortes
        '
        Me.txtPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Portes", True))
        Me.txtPortes.Location = New System.Drawing.Point(188, 24)
        Me.txtPortes.Name = "txtPortes"
        Me.txtPortes.Size = New System.Drawing.Size(79, 20)
        Me.txtPortes.TabIndex = 0
        Me.txtPortes.Tag = "EntradaDatos"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(151, 27)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl12.TabIndex = 27
        Me.LabelControl12.Text = "Portes"
        '
        'chkPedidoCompleto
        '
        Me.chkPedidoCompleto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "PedidoCompleto", True))
        Me.chkPedidoCompleto.Location = New System.Drawing.Point(273, 51)
        Me.chkPedidoCompleto.Name = "chkPedidoCompleto"
        Me.chkPedidoCompleto.Properties.Caption = "Pedido Completo"
        Me.chkPedidoCompleto.Size = New System.Drawing.Size(102, 19)
        Me.chkPedidoCompleto.TabIndex = 4
        Me.chkPedidoCompleto.Tag = "EntradaDatos"
        '
        'tpObservaciones
        '
        Me.tpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpObservaciones.Controls.Add(Me.txtObservaciones)
        Me.tpObservaciones.Name = "tpObservaciones"
        Me.tpObservaciones.Size = New System.Drawing.Size(835, 96)
        Me.tpObservaciones.Text = "Observaciones"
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
        Me.tpParametrizables.Size = New System.Drawing.Size(835, 96)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(665, 64)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 126
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam9.Location = New System.Drawing.Point(576, 65)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 125
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(665, 38)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 124
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam8.Location = New System.Drawing.Point(576, 39)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 123
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(665, 12)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 122
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam7.Location = New System.Drawing.Point(576, 13)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 121
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(145, 64)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 120
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam3.Location = New System.Drawing.Point(56, 65)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 119
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(145, 38)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 118
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam2.Location = New System.Drawing.Point(56, 39)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 117
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(145, 12)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 116
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam1.Location = New System.Drawing.Point(56, 13)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 115
        Me.lblParam1.Text = "Parametro 1"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(405, 64)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 114
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam6.Location = New System.Drawing.Point(316, 65)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 113
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(405, 38)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 112
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam5.Location = New System.Drawing.Point(316, 39)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 111
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsOrdenesCompra, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(405, 12)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 110
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam4.Location = New System.Drawing.Point(316, 13)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 109
        Me.lblParam4.Text = "Parametro 4"
        '
        'fOrdenesCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.tcOC)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fOrdenesCompra"
        Me.Text = "fOrdenesCompra"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsOrdenesCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdenesCompraDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOrdenesCompraLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btncolTempCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lbAlbaranesRelacionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkProveedorID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkOrdenCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaEntrega.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcOC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcOC.ResumeLayout(False)
        Me.tpDatosOC.ResumeLayout(False)
        Me.tpDatosOC.PerformLayout()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgPortesPagados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPedidoCompleto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpObservaciones.ResumeLayout(False)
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
        Me.ResumeLayout(False)

    End Sub

End Class
