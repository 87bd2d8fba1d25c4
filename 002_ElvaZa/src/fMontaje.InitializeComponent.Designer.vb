Partial Class fMontaje
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMontaje))
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsMontaje = New System.Windows.Forms.BindingSource(Me.components)
        Me.MontajesDS1 = New EnlaceDatos.MontajesDS
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnTaxonomiaSalida = New DevExpress.XtraEditors.SimpleButton
        Me.dgSalida = New DevExpress.XtraGrid.GridControl
        Me.bsSalida = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvSalida = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCodigoSalida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnTempCodigoSalida = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colDescripcionSalida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtColDescripcionSalida = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCantidadSalida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecioSalida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtColPrecioSalida = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colDtoSalida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempNetoSalida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIDMontajeLinea1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMontajeID1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colArticuloID1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEntrada1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempIDMontajeLinea1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnTaxonomiaEntrada = New DevExpress.XtraEditors.SimpleButton
        Me.dgEntrada = New DevExpress.XtraGrid.GridControl
        Me.bsEntradas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvEntrada = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCodigoEntrada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnTempCodigoEntrada = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colDescripcionEntrada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtColDescripcionEntrada = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCantidadEntrada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecioEntrada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtColPrecioEntrada = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colDtoEntrada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempNetoEntrada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIDMontajeLinea = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMontajeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEntrada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempIDMontajeLinea = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.linkMontaje = New DevExpress.XtraEditors.HyperLinkEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtLote = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit
        Me.xtcLineas = New DevExpress.XtraTab.XtraTabControl
        Me.xtpMaterial = New DevExpress.XtraTab.XtraTabPage
        Me.xtpObservaciones = New DevExpress.XtraTab.XtraTabPage
        Me.xtpMovimientos = New DevExpress.XtraTab.XtraTabPage
        Me.dgMovimientos = New DevExpress.XtraGrid.GridControl
        Me.bsMovimientos = New System.Windows.Forms.BindingSource(Me.components)
        Me.MovimientosAlmacenDS1 = New EnlaceDatos.MovimientosAlmacenDS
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
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.xtcCabecera = New DevExpress.XtraTab.XtraTabControl
        Me.xtpDatosGenerales = New DevExpress.XtraTab.XtraTabPage
        Me.xtpParametrizables = New DevExpress.XtraTab.XtraTabPage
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
        CType(Me.bsMontaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MontajesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTempCodigoSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColDescripcionSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColPrecioSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEntradas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTempCodigoEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColDescripcionEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColPrecioEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkMontaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcLineas.SuspendLayout()
        Me.xtpMaterial.SuspendLayout()
        Me.xtpObservaciones.SuspendLayout()
        Me.xtpMovimientos.SuspendLayout()
        CType(Me.dgMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovimientosAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcCabecera.SuspendLayout()
        Me.xtpDatosGenerales.SuspendLayout()
        Me.xtpParametrizables.SuspendLayout()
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
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 552)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(1053, 25)
        Me.pnlNavegacion.TabIndex = 53
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal, Me.tsbImprimir})
        Me.ToolStrip1.Location = New System.Drawing.Point(290, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(763, 25)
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
        Me.DataNavigator1.DataSource = Me.bsMontaje
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsMontaje
        '
        Me.bsMontaje.DataMember = "Montaje"
        Me.bsMontaje.DataSource = Me.MontajesDS1
        '
        'MontajesDS1
        '
        Me.MontajesDS1.CampoCabecera = "Codigo"
        Me.MontajesDS1.ColumnaAgrupacion = ""
        Me.MontajesDS1.ColumnaDevolver = "IDMontaje"
        Me.MontajesDS1.ColumnaOrdenacion = "Codigo"
        Me.MontajesDS1.ColumnasMantenimiento = CType(resources.GetObject("MontajesDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.MontajesDS1.DataSetName = "MontajesDS"
        Me.MontajesDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.MontajesDS1.TablaMantenimiento = Me.MontajesDS1.Montaje
        Me.MontajesDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1017, 375)
        Me.TableLayoutPanel1.TabIndex = 54
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnTaxonomiaSalida)
        Me.Panel2.Controls.Add(Me.dgSalida)
        Me.Panel2.Controls.Add(Me.LabelControl8)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 190)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1011, 182)
        Me.Panel2.TabIndex = 1
        '
        'btnTaxonomiaSalida
        '
        Me.btnTaxonomiaSalida.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaxonomiaSalida.Image = My.Resources.Resources.Node_mini
        Me.btnTaxonomiaSalida.Location = New System.Drawing.Point(912, 156)
        Me.btnTaxonomiaSalida.Name = "btnTaxonomiaSalida"
        Me.btnTaxonomiaSalida.Size = New System.Drawing.Size(96, 23)
        Me.btnTaxonomiaSalida.TabIndex = 62
        Me.btnTaxonomiaSalida.Text = "Taxonomía"
        '
        'dgSalida
        '
        Me.dgSalida.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgSalida.DataSource = Me.bsSalida
        Me.dgSalida.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgSalida.Location = New System.Drawing.Point(3, 22)
        Me.dgSalida.MainView = Me.gvSalida
        Me.dgSalida.Name = "dgSalida"
        Me.dgSalida.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnTempCodigoSalida, Me.txtColDescripcionSalida, Me.txtColPrecioSalida})
        Me.dgSalida.Size = New System.Drawing.Size(1005, 128)
        Me.dgSalida.TabIndex = 0
        Me.dgSalida.Tag = "EntradaDatos"
        Me.dgSalida.UseEmbeddedNavigator = True
        Me.dgSalida.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSalida})
        '
        'bsSalida
        '
        Me.bsSalida.DataSource = Me.bsMontaje
        Me.bsSalida.DataMember = "FK_Montaje_Lineas_Montaje"
        Me.bsSalida.Filter = "Entrada=0"
        '
        'gvSalida
        '
        Me.gvSalida.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigoSalida, Me.colDescripcionSalida, Me.colCantidadSalida, Me.colPrecioSalida, Me.colDtoSalida, Me.colTempNetoSalida, Me.colIDMontajeLinea1, Me.colMontajeID1, Me.colArticuloID1, Me.colEntrada1, Me.colTempIDMontajeLinea1})
        Me.gvSalida.GridControl = Me.dgSalida
        Me.gvSalida.Name = "gvSalida"
        Me.gvSalida.OptionsNavigation.AutoFocusNewRow = True
        Me.gvSalida.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvSalida.OptionsView.ShowGroupPanel = False
        '
        'colTempCodigoSalida
        '
        Me.colTempCodigoSalida.Caption = "Código"
        Me.colTempCodigoSalida.ColumnEdit = Me.btnTempCodigoSalida
        Me.colTempCodigoSalida.FieldName = "TempCodigo"
        Me.colTempCodigoSalida.Name = "colTempCodigoSalida"
        Me.colTempCodigoSalida.OptionsColumn.FixedWidth = True
        Me.colTempCodigoSalida.Visible = True
        Me.colTempCodigoSalida.VisibleIndex = 0
        Me.colTempCodigoSalida.Width = 100
        '
        'btnTempCodigoSalida
        '
        Me.btnTempCodigoSalida.AutoHeight = False
        Me.btnTempCodigoSalida.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.btnTempCodigoSalida.Name = "btnTempCodigoSalida"
        '
        'colDescripcionSalida
        '
        Me.colDescripcionSalida.Caption = "Descripción"
        Me.colDescripcionSalida.ColumnEdit = Me.txtColDescripcionSalida
        Me.colDescripcionSalida.FieldName = "Descripcion"
        Me.colDescripcionSalida.Name = "colDescripcionSalida"
        Me.colDescripcionSalida.Visible = True
        Me.colDescripcionSalida.VisibleIndex = 1
        Me.colDescripcionSalida.Width = 509
        '
        'txtColDescripcionSalida
        '
        Me.txtColDescripcionSalida.AutoHeight = False
        Me.txtColDescripcionSalida.Name = "txtColDescripcionSalida"
        '
        'colCantidadSalida
        '
        Me.colCantidadSalida.FieldName = "Cantidad"
        Me.colCantidadSalida.Name = "colCantidadSalida"
        Me.colCantidadSalida.OptionsColumn.FixedWidth = True
        Me.colCantidadSalida.Visible = True
        Me.colCantidadSalida.VisibleIndex = 2
        Me.colCantidadSalida.Width = 100
        '
        'colPrecioSalida
        '
        Me.colPrecioSalida.ColumnEdit = Me.txtColPrecioSalida
        Me.colPrecioSalida.FieldName = "Precio"
        Me.colPrecioSalida.Name = "colPrecioSalida"
        Me.colPrecioSalida.OptionsColumn.FixedWidth = True
        Me.colPrecioSalida.Visible = True
        Me.colPrecioSalida.VisibleIndex = 3
        Me.colPrecioSalida.Width = 100
        '
        'txtColPrecioSalida
        '
        Me.txtColPrecioSalida.AutoHeight = False
        Me.txtColPrecioSalida.Name = "txtColPrecioSalida"
        '
        'colDtoSalida
        '
        Me.colDtoSalida.FieldName = "Dto"
        Me.colDtoSalida.Name = "colDtoSalida"
        Me.colDtoSalida.OptionsColumn.FixedWidth = True
        Me.colDtoSalida.Visible = True
        Me.colDtoSalida.VisibleIndex = 4
        Me.colDtoSalida.Width = 100
        '
        'colTempNetoSalida
        '
        Me.colTempNetoSalida.Caption = "Neto"
        Me.colTempNetoSalida.FieldName = "TempNeto"
        Me.colTempNetoSalida.Name = "colTempNetoSalida"
        Me.colTempNetoSalida.OptionsColumn.FixedWidth = True
        Me.colTempNetoSalida.Visible = True
        Me.colTempNetoSalida.VisibleIndex = 5
        Me.colTempNetoSalida.Width = 100
        '
        'colIDMontajeLinea1
        '
        Me.colIDMontajeLinea1.FieldName = "IDMontajeLinea"
        Me.colIDMontajeLinea1.Name = "colIDMontajeLinea1"
        Me.colIDMontajeLinea1.OptionsColumn.ReadOnly = True
        '
        'colMontajeID1
        '
        Me.colMontajeID1.FieldName = "MontajeID"
        Me.colMontajeID1.Name = "colMontajeID1"
        '
        'colArticuloID1
        '
        Me.colArticuloID1.FieldName = "ArticuloID"
        Me.colArticuloID1.Name = "colArticuloID1"
        '
        'colEntrada1
        '
        Me.colEntrada1.FieldName = "Entrada"
        Me.colEntrada1.Name = "colEntrada1"
        '
        'colTempIDMontajeLinea1
        '
        Me.colTempIDMontajeLinea1.FieldName = "TempIDMontajeLinea"
        Me.colTempIDMontajeLinea1.Name = "colTempIDMontajeLinea1"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(6, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl8.TabIndex = 60
        Me.LabelControl8.Text = "Artículos Creados"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnTaxonomiaEntrada)
        Me.Panel1.Controls.Add(Me.dgEntrada)
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1011, 181)
        Me.Panel1.TabIndex = 0
        '
        'btnTaxonomiaEntrada
        '
        Me.btnTaxonomiaEntrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaxonomiaEntrada.Image = My.Resources.Resources.Node_mini
        Me.btnTaxonomiaEntrada.Location = New System.Drawing.Point(912, 155)
        Me.btnTaxonomiaEntrada.Name = "btnTaxonomiaEntrada"
        Me.btnTaxonomiaEntrada.Size = New System.Drawing.Size(96, 23)
        Me.btnTaxonomiaEntrada.TabIndex = 61
        Me.btnTaxonomiaEntrada.Text = "Taxonomía"
        '
        'dgEntrada
        '
        Me.dgEntrada.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgEntrada.DataSource = Me.bsEntradas
        Me.dgEntrada.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgEntrada.Location = New System.Drawing.Point(3, 22)
        Me.dgEntrada.MainView = Me.gvEntrada
        Me.dgEntrada.Name = "dgEntrada"
        Me.dgEntrada.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnTempCodigoEntrada, Me.txtColDescripcionEntrada, Me.txtColPrecioEntrada})
        Me.dgEntrada.Size = New System.Drawing.Size(1005, 127)
        Me.dgEntrada.TabIndex = 0
        Me.dgEntrada.Tag = "EntradaDatos"
        Me.dgEntrada.UseEmbeddedNavigator = True
        Me.dgEntrada.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEntrada})
        '
        'bsEntradas
        '
        Me.bsEntradas.DataSource = Me.bsMontaje
        Me.bsEntradas.DataMember = "FK_Montaje_Lineas_Montaje"
        Me.bsEntradas.Filter = "Entrada=1"
        '
        'gvEntrada
        '
        Me.gvEntrada.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigoEntrada, Me.colDescripcionEntrada, Me.colCantidadEntrada, Me.colPrecioEntrada, Me.colDtoEntrada, Me.colTempNetoEntrada, Me.colIDMontajeLinea, Me.colMontajeID, Me.colArticuloID, Me.colEntrada, Me.colTempIDMontajeLinea})
        Me.gvEntrada.GridControl = Me.dgEntrada
        Me.gvEntrada.Name = "gvEntrada"
        Me.gvEntrada.OptionsNavigation.AutoFocusNewRow = True
        Me.gvEntrada.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvEntrada.OptionsView.ShowGroupPanel = False
        '
        'colTempCodigoEntrada
        '
        Me.colTempCodigoEntrada.Caption = "Código"
        Me.colTempCodigoEntrada.ColumnEdit = Me.btnTempCodigoEntrada
        Me.colTempCodigoEntrada.FieldName = "TempCodigo"
        Me.colTempCodigoEntrada.Name = "colTempCodigoEntrada"
        Me.colTempCodigoEntrada.OptionsColumn.FixedWidth = True
        Me.colTempCodigoEntrada.Visible = True
        Me.colTempCodigoEntrada.VisibleIndex = 0
        Me.colTempCodigoEntrada.Width = 100
        '
        'btnTempCodigoEntrada
        '
        Me.btnTempCodigoEntrada.AutoHeight = False
        Me.btnTempCodigoEntrada.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.btnTempCodigoEntrada.Name = "btnTempCodigoEntrada"
        '
        'colDescripcionEntrada
        '
        Me.colDescripcionEntrada.Caption = "Descripción"
        Me.colDescripcionEntrada.ColumnEdit = Me.txtColDescripcionEntrada
        Me.colDescripcionEntrada.FieldName = "Descripcion"
        Me.colDescripcionEntrada.Name = "colDescripcionEntrada"
        Me.colDescripcionEntrada.Visible = True
        Me.colDescripcionEntrada.VisibleIndex = 1
        Me.colDescripcionEntrada.Width = 509
        '
        'txtColDescripcionEntrada
        '
        Me.txtColDescripcionEntrada.AutoHeight = False
        Me.txtColDescripcionEntrada.Name = "txtColDescripcionEntrada"
        '
        'colCantidadEntrada
        '
        Me.colCantidadEntrada.FieldName = "Cantidad"
        Me.colCantidadEntrada.Name = "colCantidadEntrada"
        Me.colCantidadEntrada.OptionsColumn.FixedWidth = True
        Me.colCantidadEntrada.Visible = True
        Me.colCantidadEntrada.VisibleIndex = 2
        Me.colCantidadEntrada.Width = 100
        '
        'colPrecioEntrada
        '
        Me.colPrecioEntrada.ColumnEdit = Me.txtColPrecioEntrada
        Me.colPrecioEntrada.FieldName = "Precio"
        Me.colPrecioEntrada.Name = "colPrecioEntrada"
        Me.colPrecioEntrada.OptionsColumn.FixedWidth = True
        Me.colPrecioEntrada.Visible = True
        Me.colPrecioEntrada.VisibleIndex = 3
        Me.colPrecioEntrada.Width = 100
        '
        'txtColPrecioEntrada
        '
        Me.txtColPrecioEntrada.AutoHeight = False
        Me.txtColPrecioEntrada.Name = "txtColPrecioEntrada"
        '
        'colDtoEntrada
        '
        Me.colDtoEntrada.FieldName = "Dto"
        Me.colDtoEntrada.Name = "colDtoEntrada"
        Me.colDtoEntrada.OptionsColumn.FixedWidth = True
        Me.colDtoEntrada.Visible = True
        Me.colDtoEntrada.VisibleIndex = 4
        Me.colDtoEntrada.Width = 100
        '
        'colTempNetoEntrada
        '
        Me.colTempNetoEntrada.Caption = "Neto"
        Me.colTempNetoEntrada.FieldName = "TempNeto"
        Me.colTempNetoEntrada.Name = "colTempNetoEntrada"
        Me.colTempNetoEntrada.OptionsColumn.FixedWidth = True
        Me.colTempNetoEntrada.Visible = True
        Me.colTempNetoEntrada.VisibleIndex = 5
        Me.colTempNetoEntrada.Width = 100
        '
        'colIDMontajeLinea
        '
        Me.colIDMontajeLinea.FieldName = "IDMontajeLinea"
        Me.colIDMontajeLinea.Name = "colIDMontajeLinea"
        Me.colIDMontajeLinea.OptionsColumn.ReadOnly = True
        '
        'colMontajeID
        '
        Me.colMontajeID.FieldName = "MontajeID"
        Me.colMontajeID.Name = "colMontajeID"
        '
        'colArticuloID
        '
        Me.colArticuloID.FieldName = "ArticuloID"
        Me.colArticuloID.Name = "colArticuloID"
        '
        'colEntrada
        '
        Me.colEntrada.FieldName = "Entrada"
        Me.colEntrada.Name = "colEntrada"
        '
        'colTempIDMontajeLinea
        '
        Me.colTempIDMontajeLinea.FieldName = "TempIDMontajeLinea"
        Me.colTempIDMontajeLinea.Name = "colTempIDMontajeLinea"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(6, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl7.TabIndex = 59
        Me.LabelControl7.Text = "Material Usado"
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Codigo", True))
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(93, 12)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 55
        '
        'linkMontaje
        '
        Me.linkMontaje.EditValue = "Nº Documento"
        Me.linkMontaje.Location = New System.Drawing.Point(10, 13)
        Me.linkMontaje.Name = "linkMontaje"
        Me.linkMontaje.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkMontaje.Properties.Appearance.Options.UseBackColor = True
        Me.linkMontaje.Properties.Appearance.Options.UseTextOptions = True
        Me.linkMontaje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkMontaje.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkMontaje.Size = New System.Drawing.Size(77, 18)
        Me.linkMontaje.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(36, 42)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 58
        Me.LabelControl5.Text = "Fecha Alta"
        '
        'txtLote
        '
        Me.txtLote.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Lote", True))
        Me.txtLote.Location = New System.Drawing.Point(308, 12)
        Me.txtLote.Name = "txtLote"
        Me.txtLote.Size = New System.Drawing.Size(106, 20)
        Me.txtLote.TabIndex = 2
        Me.txtLote.Tag = "EntradaDatos"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(233, 15)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl4.TabIndex = 60
        Me.LabelControl4.Text = "Asignar a Lote"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Observaciones", True))
        Me.MemoEdit1.Location = New System.Drawing.Point(3, 3)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(1011, 407)
        Me.MemoEdit1.TabIndex = 67
        Me.MemoEdit1.Tag = "EntradaDatos"
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "FechaAlta", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(93, 39)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFechaAlta.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaAlta.TabIndex = 1
        Me.dtFechaAlta.Tag = "EntradaDatos"
        '
        'xtcLineas
        '
        Me.xtcLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xtcLineas.Location = New System.Drawing.Point(12, 140)
        Me.xtcLineas.Name = "xtcLineas"
        Me.xtcLineas.SelectedTabPage = Me.xtpMaterial
        Me.xtcLineas.Size = New System.Drawing.Size(1026, 406)
        Me.xtcLineas.TabIndex = 70
        Me.xtcLineas.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMaterial, Me.xtpObservaciones, Me.xtpMovimientos})
        '
        'xtpMaterial
        '
        Me.xtpMaterial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpMaterial.Controls.Add(Me.TableLayoutPanel1)
        Me.xtpMaterial.Name = "xtpMaterial"
        Me.xtpMaterial.Size = New System.Drawing.Size(1017, 375)
        Me.xtpMaterial.Text = "Material"
        '
        'xtpObservaciones
        '
        Me.xtpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpObservaciones.Controls.Add(Me.MemoEdit1)
        Me.xtpObservaciones.Name = "xtpObservaciones"
        Me.xtpObservaciones.Size = New System.Drawing.Size(1017, 375)
        Me.xtpObservaciones.Text = "Observaciones"
        '
        'xtpMovimientos
        '
        Me.xtpMovimientos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpMovimientos.Controls.Add(Me.dgMovimientos)
        Me.xtpMovimientos.Name = "xtpMovimientos"
        Me.xtpMovimientos.Size = New System.Drawing.Size(1017, 375)
        Me.xtpMovimientos.Text = "Movimientos Generados"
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
        Me.dgMovimientos.Size = New System.Drawing.Size(1011, 407)
        Me.dgMovimientos.TabIndex = 1
        Me.dgMovimientos.Tag = ""
        Me.dgMovimientos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMovimientos})
        '
        'bsMovimientos
        '
        Me.bsMovimientos.DataMember = "Movimientos_Almacen"
        Me.bsMovimientos.DataSource = Me.MovimientosAlmacenDS1
        '
        'MovimientosAlmacenDS1
        '
        Me.MovimientosAlmacenDS1.DataSetName = "MovimientosAlmacenDS"
        Me.MovimientosAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'xtcCabecera
        '
        Me.xtcCabecera.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xtcCabecera.Location = New System.Drawing.Point(12, 12)
        Me.xtcCabecera.Name = "xtcCabecera"
        Me.xtcCabecera.SelectedTabPage = Me.xtpDatosGenerales
        Me.xtcCabecera.Size = New System.Drawing.Size(1026, 122)
        Me.xtcCabecera.TabIndex = 71
        Me.xtcCabecera.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpDatosGenerales, Me.xtpParametrizables})
        '
        'xtpDatosGenerales
        '
        Me.xtpDatosGenerales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpDatosGenerales.Controls.Add(Me.dtFechaAlta)
        Me.xtpDatosGenerales.Controls.Add(Me.txtCodigo)
        Me.xtpDatosGenerales.Controls.Add(Me.linkMontaje)
        Me.xtpDatosGenerales.Controls.Add(Me.LabelControl5)
        Me.xtpDatosGenerales.Controls.Add(Me.txtLote)
        Me.xtpDatosGenerales.Controls.Add(Me.LabelControl4)
        Me.xtpDatosGenerales.Name = "xtpDatosGenerales"
        Me.xtpDatosGenerales.Size = New System.Drawing.Size(1017, 91)
        Me.xtpDatosGenerales.Text = "Datos Generales"
        '
        'xtpParametrizables
        '
        Me.xtpParametrizables.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpParametrizables.Controls.Add(Me.txtParam9)
        Me.xtpParametrizables.Controls.Add(Me.lblParam9)
        Me.xtpParametrizables.Controls.Add(Me.txtParam8)
        Me.xtpParametrizables.Controls.Add(Me.lblParam8)
        Me.xtpParametrizables.Controls.Add(Me.txtParam7)
        Me.xtpParametrizables.Controls.Add(Me.lblParam7)
        Me.xtpParametrizables.Controls.Add(Me.txtParam3)
        Me.xtpParametrizables.Controls.Add(Me.lblParam3)
        Me.xtpParametrizables.Controls.Add(Me.txtParam2)
        Me.xtpParametrizables.Controls.Add(Me.lblParam2)
        Me.xtpParametrizables.Controls.Add(Me.txtParam1)
        Me.xtpParametrizables.Controls.Add(Me.lblParam1)
        Me.xtpParametrizables.Controls.Add(Me.txtParam6)
        Me.xtpParametrizables.Controls.Add(Me.lblParam6)
        Me.xtpParametrizables.Controls.Add(Me.txtParam5)
        Me.xtpParametrizables.Controls.Add(Me.lblParam5)
        Me.xtpParametrizables.Controls.Add(Me.txtParam4)
        Me.xtpParametrizables.Controls.Add(Me.lblParam4)
        Me.xtpParametrizables.Name = "xtpParametrizables"
        Me.xtpParametrizables.Size = New System.Drawing.Size(1017, 91)
        Me.xtpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(646, 62)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 90
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam9.Location = New System.Drawing.Point(557, 63)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 89
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(646, 36)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 88
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam8.Location = New System.Drawing.Point(557, 37)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 87
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(646, 10)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 86
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam7.Location = New System.Drawing.Point(557, 11)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 85
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(126, 62)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 84
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam3.Location = New System.Drawing.Point(37, 63)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 83
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(126, 36)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 82
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam2.Location = New System.Drawing.Point(37, 37)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 81
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(126, 10)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 80
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam1.Location = New System.Drawing.Point(37, 11)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 79
        Me.lblParam1.Text = "Parametro 1"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(386, 62)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 78
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam6.Location = New System.Drawing.Point(297, 63)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 77
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(386, 36)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 76
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam5.Location = New System.Drawing.Point(297, 37)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 75
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMontaje, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(386, 10)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 74
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblParam4.Location = New System.Drawing.Point(297, 11)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 73
        Me.lblParam4.Text = "Parametro 4"
        '
        'fMontaje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1053, 577)
        Me.Controls.Add(Me.xtcCabecera)
        Me.Controls.Add(Me.xtcLineas)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fMontaje"
        Me.Text = "fMontaje"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsMontaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MontajesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTempCodigoSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColDescripcionSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColPrecioSalida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEntradas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTempCodigoEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColDescripcionEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColPrecioEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkMontaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcLineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcLineas.ResumeLayout(False)
        Me.xtpMaterial.ResumeLayout(False)
        Me.xtpObservaciones.ResumeLayout(False)
        Me.xtpMovimientos.ResumeLayout(False)
        CType(Me.dgMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovimientosAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcCabecera.ResumeLayout(False)
        Me.xtpDatosGenerales.ResumeLayout(False)
        Me.xtpDatosGenerales.PerformLayout()
        Me.xtpParametrizables.ResumeLayout(False)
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
