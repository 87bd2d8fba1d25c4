Partial Class fArticulos
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fArticulos))
        Me.colcboTarifas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.btnImprimirEtiqueta = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsArticulos = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticulosDS1 = New EnlaceDatos.ArticulosDS
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnBusquedaCompleta = New DevExpress.XtraEditors.SimpleButton
        Me.txtCodigoProveedor = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.linkTempSubFamilia = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtTempFamilia = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtTempSubFamilia = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.linkArticulo = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtDescripcion = New DevExpress.XtraEditors.MemoExEdit
        Me.cboIVA = New DevExpress.XtraEditors.LookUpEdit
        Me.bsIVA = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ivads1 = New EnlaceDatos.IVADS
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkObsoleto = New DevExpress.XtraEditors.CheckEdit
        Me.linkTempProveedor = New DevExpress.XtraEditors.HyperLinkEdit
        Me.chkTrazable = New DevExpress.XtraEditors.CheckEdit
        Me.linkProveedorID = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.xtpTarifas = New DevExpress.XtraTab.XtraTabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.dgTarifasCompra = New DevExpress.XtraGrid.GridControl
        Me.bsTarifasCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.TarifasDS1 = New EnlaceDatos.TarifasDS
        Me.gvTarifasCompra = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colComprasIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasFormaTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcboFormaTarifasID = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.bsFormasTarifasCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasTarifasDS1 = New EnlaceDatos.FormasTarifasDS
        Me.colComprasPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtComprasPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colComprasDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasFechaInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasFechaFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colComprasAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkAcumulableCompras = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dgTarifasVenta = New DevExpress.XtraGrid.GridControl
        Me.bsTarifasVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvTarifasVenta = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colVentasIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasFormaTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcboFormaTarifaIDVenta = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.bsFormasTarifasVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.colVentasPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltxtVentasPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colVentasDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasFechaInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasFechaFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentasAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkAcumulableVentas = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.xtpExistencias = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtUbicacion4 = New DevExpress.XtraEditors.TextEdit
        Me.lblUbicacion4 = New DevExpress.XtraEditors.LabelControl
        Me.txtUbicacion3 = New DevExpress.XtraEditors.TextEdit
        Me.lblUbicacion3 = New DevExpress.XtraEditors.LabelControl
        Me.txtUbicacion2 = New DevExpress.XtraEditors.TextEdit
        Me.lblUbicacion2 = New DevExpress.XtraEditors.LabelControl
        Me.txtUbicacion1 = New DevExpress.XtraEditors.TextEdit
        Me.lblUbicacion1 = New DevExpress.XtraEditors.LabelControl
        Me.btnAñadirLinea = New DevExpress.XtraEditors.SimpleButton
        Me.btnEliminarLinea = New DevExpress.XtraEditors.SimpleButton
        Me.lblEliminado = New DevExpress.XtraEditors.LabelControl
        Me.lblAñadido = New DevExpress.XtraEditors.LabelControl
        Me.lblModificado = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.dgAlmacen = New DevExpress.XtraGrid.GridControl
        Me.bsAlmacen = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstadoAlmacenDS1 = New EnlaceDatos.EstadoAlmacenDS
        Me.gvAlmacen = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCodigoArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempDescripcionArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colUbicacion2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colUbicacion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colUbicacion4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtcolUbicacion4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCaducidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempEliminada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.dgCodigosBarras = New DevExpress.XtraGrid.GridControl
        Me.bsCodigosBarras = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvCodigosBarras = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodBarrasIDCodigoBarras = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCodBarrasArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCodBarrasCodigoBarras = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.tpObservaciones = New DevExpress.XtraTab.XtraTabPage
        Me.tpCodigosBarras = New DevExpress.XtraTab.XtraTabPage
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
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.colcboTarifas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtCodigoProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkTempSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkArticulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ivads1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.chkObsoleto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkTempProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTrazable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkProveedorID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.xtpTarifas.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgTarifasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTarifasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTarifasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colcboFormaTarifasID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasTarifasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtComprasPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAcumulableCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTarifasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTarifasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTarifasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colcboFormaTarifaIDVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasTarifasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtVentasPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAcumulableVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpExistencias.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtUbicacion4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacion3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolUbicacion4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCodigosBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCodigosBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCodigosBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.tpObservaciones.SuspendLayout()
        Me.tpCodigosBarras.SuspendLayout()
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
        'colcboTarifas
        '
        Me.colcboTarifas.AutoHeight = False
        Me.colcboTarifas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colcboTarifas.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tarifa", 34, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.colcboTarifas.DisplayMember = "Descripcion"
        Me.colcboTarifas.Name = "colcboTarifas"
        Me.colcboTarifas.NullText = ""
        Me.colcboTarifas.ValueMember = "IDTarifa"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 3
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal, Me.btnImprimirEtiqueta})
        Me.ToolStrip1.Location = New System.Drawing.Point(290, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(578, 25)
        Me.ToolStrip1.TabIndex = 0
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
        'btnImprimirEtiqueta
        '
        Me.btnImprimirEtiqueta.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnImprimirEtiqueta.Image = My.Resources.Resources.imgImprimir
        Me.btnImprimirEtiqueta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnImprimirEtiqueta.Name = "btnImprimirEtiqueta"
        Me.btnImprimirEtiqueta.Size = New System.Drawing.Size(108, 22)
        Me.btnImprimirEtiqueta.Text = "Imprimir Etiqueta"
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
        Me.DataNavigator1.DataSource = Me.bsArticulos
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'bsArticulos
        '
        Me.bsArticulos.DataMember = "articulos"
        Me.bsArticulos.DataSource = Me.ArticulosDS1
        '
        'ArticulosDS1
        '
        Me.ArticulosDS1.CampoCabecera = "Codigo"
        Me.ArticulosDS1.ColumnaAgrupacion = ""
        Me.ArticulosDS1.ColumnaDevolver = "IDArticulo"
        Me.ArticulosDS1.ColumnaOrdenacion = "Codigo"
        Me.ArticulosDS1.ColumnasMantenimiento = CType(resources.GetObject("ArticulosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.ArticulosDS1.DataSetName = "ArticulosDS"
        Me.ArticulosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ArticulosDS1.TablaMantenimiento = Me.ArticulosDS1.Articulos
        Me.ArticulosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnBusquedaCompleta)
        Me.GroupBox1.Controls.Add(Me.txtCodigoProveedor)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.linkTempSubFamilia)
        Me.GroupBox1.Controls.Add(Me.txtTempFamilia)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txtTempSubFamilia)
        Me.GroupBox1.Controls.Add(Me.txtCodigo)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.linkArticulo)
        Me.GroupBox1.Controls.Add(Me.txtDescripcion)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'btnBusquedaCompleta
        '
        Me.btnBusquedaCompleta.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnBusquedaCompleta.Appearance.Options.UseImage = True
        Me.btnBusquedaCompleta.Image = My.Resources.Resources.Search_mini
        Me.btnBusquedaCompleta.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBusquedaCompleta.Location = New System.Drawing.Point(4, 19)
        Me.btnBusquedaCompleta.Name = "btnBusquedaCompleta"
        Me.btnBusquedaCompleta.Size = New System.Drawing.Size(23, 23)
        Me.btnBusquedaCompleta.TabIndex = 51
        Me.btnBusquedaCompleta.Tag = ""
        '
        'txtCodigoProveedor
        '
        Me.txtCodigoProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "CodigoProveedor", True))
        Me.txtCodigoProveedor.Location = New System.Drawing.Point(91, 48)
        Me.txtCodigoProveedor.Name = "txtCodigoProveedor"
        Me.txtCodigoProveedor.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigoProveedor.TabIndex = 2
        Me.txtCodigoProveedor.TabStop = False
        Me.txtCodigoProveedor.Tag = "EntradaDatos"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(9, 51)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Cod. Proveedor"
        '
        'linkTempSubFamilia
        '
        Me.linkTempSubFamilia.EditValue = "SubFamilia"
        Me.linkTempSubFamilia.Location = New System.Drawing.Point(221, 49)
        Me.linkTempSubFamilia.Name = "linkTempSubFamilia"
        Me.linkTempSubFamilia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkTempSubFamilia.Properties.Appearance.Options.UseBackColor = True
        Me.linkTempSubFamilia.Properties.Appearance.Options.UseTextOptions = True
        Me.linkTempSubFamilia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkTempSubFamilia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkTempSubFamilia.Size = New System.Drawing.Size(80, 18)
        Me.linkTempSubFamilia.TabIndex = 3
        '
        'txtTempFamilia
        '
        Me.txtTempFamilia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "TempFamilia", True))
        Me.txtTempFamilia.Location = New System.Drawing.Point(575, 48)
        Me.txtTempFamilia.Name = "txtTempFamilia"
        Me.txtTempFamilia.Properties.ReadOnly = True
        Me.txtTempFamilia.Size = New System.Drawing.Size(260, 20)
        Me.txtTempFamilia.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(537, 51)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Familia"
        '
        'txtTempSubFamilia
        '
        Me.txtTempSubFamilia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "TempSubFamilia", True))
        Me.txtTempSubFamilia.Location = New System.Drawing.Point(307, 48)
        Me.txtTempSubFamilia.Name = "txtTempSubFamilia"
        Me.txtTempSubFamilia.Properties.ReadOnly = True
        Me.txtTempSubFamilia.Size = New System.Drawing.Size(221, 20)
        Me.txtTempSubFamilia.TabIndex = 2
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Codigo", True))
        Me.txtCodigo.Location = New System.Drawing.Point(91, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TabStop = False
        Me.txtCodigo.Tag = "EntradaDatos"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(247, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Descripción"
        '
        'linkArticulo
        '
        Me.linkArticulo.EditValue = "Nº Articulo"
        Me.linkArticulo.Location = New System.Drawing.Point(20, 21)
        Me.linkArticulo.Name = "linkArticulo"
        Me.linkArticulo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkArticulo.Properties.Appearance.Options.UseBackColor = True
        Me.linkArticulo.Properties.Appearance.Options.UseTextOptions = True
        Me.linkArticulo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkArticulo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkArticulo.Size = New System.Drawing.Size(65, 18)
        Me.linkArticulo.TabIndex = 3
        '
        'txtDescripcion
        '
        Me.txtDescripcion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Descripcion", True))
        Me.txtDescripcion.Location = New System.Drawing.Point(307, 20)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.txtDescripcion.Properties.PopupFormSize = New System.Drawing.Size(528, 0)
        Me.txtDescripcion.Properties.ShowIcon = False
        Me.txtDescripcion.Size = New System.Drawing.Size(528, 20)
        Me.txtDescripcion.TabIndex = 1
        Me.txtDescripcion.Tag = "EntradaDatos"
        '
        'cboIVA
        '
        Me.cboIVA.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "IVAID", True))
        Me.cboIVA.Location = New System.Drawing.Point(91, 18)
        Me.cboIVA.Name = "cboIVA"
        Me.cboIVA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIVA.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IVA", "IVA", 23, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far)})
        Me.cboIVA.Properties.DataSource = Me.bsIVA
        Me.cboIVA.Properties.DisplayMember = "IVA"
        Me.cboIVA.Properties.NullText = ""
        Me.cboIVA.Properties.PopupWidth = 75
        Me.cboIVA.Properties.ValueMember = "IDIVA"
        Me.cboIVA.Size = New System.Drawing.Size(100, 20)
        Me.cboIVA.TabIndex = 0
        Me.cboIVA.Tag = "EntradaDatos"
        '
        'bsIVA
        '
        Me.bsIVA.DataMember = "iva"
        Me.bsIVA.DataSource = Me.Ivads1
        '
        'Ivads1
        '
        Me.Ivads1.DataSetName = "IVADS"
        Me.Ivads1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(68, 22)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl6.TabIndex = 17
        Me.LabelControl6.Text = "IVA"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkObsoleto)
        Me.GroupBox2.Controls.Add(Me.linkTempProveedor)
        Me.GroupBox2.Controls.Add(Me.chkTrazable)
        Me.GroupBox2.Controls.Add(Me.linkProveedorID)
        Me.GroupBox2.Controls.Add(Me.cboIVA)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 50)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Funcionamiento"
        '
        'chkObsoleto
        '
        Me.chkObsoleto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Obsoleto", True))
        Me.chkObsoleto.Location = New System.Drawing.Point(673, 19)
        Me.chkObsoleto.Name = "chkObsoleto"
        Me.chkObsoleto.Properties.Caption = "Obsoleto"
        Me.chkObsoleto.Size = New System.Drawing.Size(94, 19)
        Me.chkObsoleto.TabIndex = 3
        Me.chkObsoleto.Tag = "EntradaDatos"
        '
        'linkTempProveedor
        '
        Me.linkTempProveedor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "TempProveedor", True))
        Me.linkTempProveedor.Location = New System.Drawing.Point(307, 19)
        Me.linkTempProveedor.Name = "linkTempProveedor"
        Me.linkTempProveedor.Properties.ReadOnly = True
        Me.linkTempProveedor.Size = New System.Drawing.Size(221, 20)
        Me.linkTempProveedor.TabIndex = 20
        '
        'chkTrazable
        '
        Me.chkTrazable.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Trazable", True))
        Me.chkTrazable.Location = New System.Drawing.Point(573, 19)
        Me.chkTrazable.Name = "chkTrazable"
        Me.chkTrazable.Properties.Caption = "Trazabilidad"
        Me.chkTrazable.Size = New System.Drawing.Size(94, 19)
        Me.chkTrazable.TabIndex = 2
        Me.chkTrazable.Tag = "EntradaDatos"
        '
        'linkProveedorID
        '
        Me.linkProveedorID.EditValue = "Proveedor Habitual"
        Me.linkProveedorID.Location = New System.Drawing.Point(202, 19)
        Me.linkProveedorID.Name = "linkProveedorID"
        Me.linkProveedorID.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkProveedorID.Properties.Appearance.Options.UseBackColor = True
        Me.linkProveedorID.Properties.Appearance.Options.UseTextOptions = True
        Me.linkProveedorID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkProveedorID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkProveedorID.Size = New System.Drawing.Size(99, 18)
        Me.linkProveedorID.TabIndex = 1
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(7, 3)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(822, 91)
        Me.txtObservaciones.TabIndex = 0
        Me.txtObservaciones.Tag = "EntradaDatos"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(13, 288)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.xtpTarifas
        Me.XtraTabControl1.Size = New System.Drawing.Size(843, 335)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpTarifas, Me.xtpExistencias})
        '
        'xtpTarifas
        '
        Me.xtpTarifas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpTarifas.Controls.Add(Me.TableLayoutPanel1)
        Me.xtpTarifas.Name = "xtpTarifas"
        Me.xtpTarifas.Size = New System.Drawing.Size(834, 304)
        Me.xtpTarifas.Text = "Tarifas"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgTarifasCompra, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgTarifasVenta, 0, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(828, 299)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'dgTarifasCompra
        '
        Me.dgTarifasCompra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTarifasCompra.DataSource = Me.bsTarifasCompra
        Me.dgTarifasCompra.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgTarifasCompra.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgTarifasCompra.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgTarifasCompra.Location = New System.Drawing.Point(3, 185)
        Me.dgTarifasCompra.MainView = Me.gvTarifasCompra
        Me.dgTarifasCompra.Name = "dgTarifasCompra"
        Me.dgTarifasCompra.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.coltxtComprasPrecio, Me.chkAcumulableCompras, Me.colcboFormaTarifasID})
        Me.dgTarifasCompra.Size = New System.Drawing.Size(822, 111)
        Me.dgTarifasCompra.TabIndex = 1
        Me.dgTarifasCompra.Tag = "EntradaDatos"
        Me.dgTarifasCompra.UseEmbeddedNavigator = True
        Me.dgTarifasCompra.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTarifasCompra})
        '
        'bsTarifasCompra
        '
        Me.bsTarifasCompra.AllowNew = False
        Me.bsTarifasCompra.DataMember = "tarifas"
        Me.bsTarifasCompra.DataSource = Me.TarifasDS1
        '
        'TarifasDS1
        '
        Me.TarifasDS1.DataSetName = "TarifasDS"
        Me.TarifasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvTarifasCompra
        '
        Me.gvTarifasCompra.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colComprasIDTarifa, Me.colComprasTipoTarifaID, Me.colComprasArticuloID, Me.colComprasFamiliaID, Me.colComprasSubFamiliaID, Me.colComprasZonaVentasID, Me.colComprasSectorID, Me.colComprasSujetoID, Me.colComprasFormaTarifaID, Me.colComprasPrecio, Me.colComprasDto, Me.colComprasFechaInicio, Me.colComprasFechaFin, Me.colComprasCantidadMin, Me.colComprasAcumulable})
        Me.gvTarifasCompra.GridControl = Me.dgTarifasCompra
        Me.gvTarifasCompra.Name = "gvTarifasCompra"
        Me.gvTarifasCompra.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvTarifasCompra.OptionsMenu.EnableColumnMenu = False
        Me.gvTarifasCompra.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvTarifasCompra.OptionsView.ShowGroupPanel = False
        '
        'colComprasIDTarifa
        '
        Me.colComprasIDTarifa.Caption = "IDTarifa"
        Me.colComprasIDTarifa.FieldName = "IDTarifa"
        Me.colComprasIDTarifa.Name = "colComprasIDTarifa"
        Me.colComprasIDTarifa.Width = 62
        '
        'colComprasTipoTarifaID
        '
        Me.colComprasTipoTarifaID.Caption = "TipoTarifaID"
        Me.colComprasTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colComprasTipoTarifaID.Name = "colComprasTipoTarifaID"
        '
        'colComprasArticuloID
        '
        Me.colComprasArticuloID.Caption = "ArticuloID"
        Me.colComprasArticuloID.FieldName = "ArticuloID"
        Me.colComprasArticuloID.Name = "colComprasArticuloID"
        Me.colComprasArticuloID.Width = 60
        '
        'colComprasFamiliaID
        '
        Me.colComprasFamiliaID.Caption = "FamiliaID"
        Me.colComprasFamiliaID.FieldName = "FamiliaID"
        Me.colComprasFamiliaID.Name = "colComprasFamiliaID"
        Me.colComprasFamiliaID.Width = 60
        '
        'colComprasSubFamiliaID
        '
        Me.colComprasSubFamiliaID.Caption = "SubFamiliaID"
        Me.colComprasSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colComprasSubFamiliaID.Name = "colComprasSubFamiliaID"
        Me.colComprasSubFamiliaID.Width = 60
        '
        'colComprasZonaVentasID
        '
        Me.colComprasZonaVentasID.Caption = "ZonaVentasID"
        Me.colComprasZonaVentasID.FieldName = "ZonaVentasID"
        Me.colComprasZonaVentasID.Name = "colComprasZonaVentasID"
        Me.colComprasZonaVentasID.Width = 60
        '
        'colComprasSectorID
        '
        Me.colComprasSectorID.Caption = "SectorID"
        Me.colComprasSectorID.FieldName = "SectorID"
        Me.colComprasSectorID.Name = "colComprasSectorID"
        Me.colComprasSectorID.Width = 60
        '
        'colComprasSujetoID
        '
        Me.colComprasSujetoID.Caption = "SujetoID"
        Me.colComprasSujetoID.FieldName = "SujetoID"
        Me.colComprasSujetoID.Name = "colComprasSujetoID"
        Me.colComprasSujetoID.Width = 60
        '
        'colComprasFormaTarifaID
        '
        Me.colComprasFormaTarifaID.Caption = "Nombre"
        Me.colComprasFormaTarifaID.ColumnEdit = Me.colcboFormaTarifasID
        Me.colComprasFormaTarifaID.FieldName = "FormaTarifaID"
        Me.colComprasFormaTarifaID.Name = "colComprasFormaTarifaID"
        Me.colComprasFormaTarifaID.Visible = True
        Me.colComprasFormaTarifaID.VisibleIndex = 0
        Me.colComprasFormaTarifaID.Width = 342
        '
        'colcboFormaTarifasID
        '
        Me.colcboFormaTarifasID.AutoHeight = False
        Me.colcboFormaTarifasID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colcboFormaTarifasID.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Nombre", 99, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.colcboFormaTarifasID.DataSource = Me.bsFormasTarifasCompra
        Me.colcboFormaTarifasID.DisplayMember = "Descripcion"
        Me.colcboFormaTarifasID.Name = "colcboFormaTarifasID"
        Me.colcboFormaTarifasID.NullText = ""
        Me.colcboFormaTarifasID.ValueMember = "IDFormaTarifa"
        '
        'bsFormasTarifasCompra
        '
        Me.bsFormasTarifasCompra.DataMember = "Formas_Tarifas"
        Me.bsFormasTarifasCompra.DataSource = Me.FormasTarifasDS1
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
        Me.FormasTarifasDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'colComprasPrecio
        '
        Me.colComprasPrecio.Caption = "Precio"
        Me.colComprasPrecio.ColumnEdit = Me.coltxtComprasPrecio
        Me.colComprasPrecio.FieldName = "Precio"
        Me.colComprasPrecio.Name = "colComprasPrecio"
        Me.colComprasPrecio.OptionsColumn.FixedWidth = True
        Me.colComprasPrecio.Visible = True
        Me.colComprasPrecio.VisibleIndex = 1
        Me.colComprasPrecio.Width = 100
        '
        'coltxtComprasPrecio
        '
        Me.coltxtComprasPrecio.AutoHeight = False
        Me.coltxtComprasPrecio.Name = "coltxtComprasPrecio"
        '
        'colComprasDto
        '
        Me.colComprasDto.Caption = "Dto."
        Me.colComprasDto.FieldName = "Dto"
        Me.colComprasDto.Name = "colComprasDto"
        Me.colComprasDto.OptionsColumn.FixedWidth = True
        Me.colComprasDto.Visible = True
        Me.colComprasDto.VisibleIndex = 2
        Me.colComprasDto.Width = 100
        '
        'colComprasFechaInicio
        '
        Me.colComprasFechaInicio.Caption = "Inicio"
        Me.colComprasFechaInicio.FieldName = "FechaInicio"
        Me.colComprasFechaInicio.Name = "colComprasFechaInicio"
        Me.colComprasFechaInicio.OptionsColumn.FixedWidth = True
        Me.colComprasFechaInicio.Visible = True
        Me.colComprasFechaInicio.VisibleIndex = 3
        Me.colComprasFechaInicio.Width = 100
        '
        'colComprasFechaFin
        '
        Me.colComprasFechaFin.Caption = "Fin"
        Me.colComprasFechaFin.FieldName = "FechaFin"
        Me.colComprasFechaFin.Name = "colComprasFechaFin"
        Me.colComprasFechaFin.OptionsColumn.FixedWidth = True
        Me.colComprasFechaFin.Visible = True
        Me.colComprasFechaFin.VisibleIndex = 4
        Me.colComprasFechaFin.Width = 100
        '
        'colComprasCantidadMin
        '
        Me.colComprasCantidadMin.Caption = "Cantidad Min."
        Me.colComprasCantidadMin.FieldName = "CantidadMin"
        Me.colComprasCantidadMin.Name = "colComprasCantidadMin"
        Me.colComprasCantidadMin.OptionsColumn.FixedWidth = True
        Me.colComprasCantidadMin.Visible = True
        Me.colComprasCantidadMin.VisibleIndex = 5
        Me.colComprasCantidadMin.Width = 100
        '
        'colComprasAcumulable
        '
        Me.colComprasAcumulable.Caption = "Acumulable"
        Me.colComprasAcumulable.ColumnEdit = Me.chkAcumulableCompras
        Me.colComprasAcumulable.FieldName = "Acumulable"
        Me.colComprasAcumulable.Name = "colComprasAcumulable"
        Me.colComprasAcumulable.OptionsColumn.FixedWidth = True
        Me.colComprasAcumulable.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colComprasAcumulable.Visible = True
        Me.colComprasAcumulable.VisibleIndex = 6
        Me.colComprasAcumulable.Width = 100
        '
        'chkAcumulableCompras
        '
        Me.chkAcumulableCompras.AutoHeight = False
        Me.chkAcumulableCompras.Name = "chkAcumulableCompras"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Tarifas de Compra:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Tarifas de Venta:"
        '
        'dgTarifasVenta
        '
        Me.dgTarifasVenta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTarifasVenta.DataSource = Me.bsTarifasVenta
        Me.dgTarifasVenta.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgTarifasVenta.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgTarifasVenta.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgTarifasVenta.Location = New System.Drawing.Point(3, 36)
        Me.dgTarifasVenta.MainView = Me.gvTarifasVenta
        Me.dgTarifasVenta.Name = "dgTarifasVenta"
        Me.dgTarifasVenta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.coltxtVentasPrecio, Me.chkAcumulableVentas, Me.colcboFormaTarifaIDVenta})
        Me.dgTarifasVenta.Size = New System.Drawing.Size(822, 110)
        Me.dgTarifasVenta.TabIndex = 0
        Me.dgTarifasVenta.Tag = "EntradaDatos"
        Me.dgTarifasVenta.UseEmbeddedNavigator = True
        Me.dgTarifasVenta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTarifasVenta})
        '
        'bsTarifasVenta
        '
        Me.bsTarifasVenta.AllowNew = True
        Me.bsTarifasVenta.DataMember = "tarifas"
        Me.bsTarifasVenta.DataSource = Me.TarifasDS1
        '
        'gvTarifasVenta
        '
        Me.gvTarifasVenta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVentasIDTarifa, Me.colVentasTipoTarifaID, Me.colVentasArticuloID, Me.colVentasFamiliaID, Me.colVentasSubFamiliaID, Me.colVentasZonaVentasID, Me.colVentasSectorID, Me.colVentasSujetoID, Me.colVentasFormaTarifaID, Me.colVentasPrecio, Me.colVentasDto, Me.colVentasFechaInicio, Me.colVentasFechaFin, Me.colVentasCantidad, Me.colVentasAcumulable})
        Me.gvTarifasVenta.GridControl = Me.dgTarifasVenta
        Me.gvTarifasVenta.Name = "gvTarifasVenta"
        Me.gvTarifasVenta.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvTarifasVenta.OptionsMenu.EnableColumnMenu = False
        Me.gvTarifasVenta.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvTarifasVenta.OptionsView.ShowGroupPanel = False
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
        'colVentasFormaTarifaID
        '
        Me.colVentasFormaTarifaID.Caption = "Nombre"
        Me.colVentasFormaTarifaID.ColumnEdit = Me.colcboFormaTarifaIDVenta
        Me.colVentasFormaTarifaID.FieldName = "FormaTarifaID"
        Me.colVentasFormaTarifaID.Name = "colVentasFormaTarifaID"
        Me.colVentasFormaTarifaID.Visible = True
        Me.colVentasFormaTarifaID.VisibleIndex = 0
        Me.colVentasFormaTarifaID.Width = 342
        '
        'colcboFormaTarifaIDVenta
        '
        Me.colcboFormaTarifaIDVenta.AutoHeight = False
        Me.colcboFormaTarifaIDVenta.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colcboFormaTarifaIDVenta.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Nombre", 99, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.colcboFormaTarifaIDVenta.DataSource = Me.bsFormasTarifasVenta
        Me.colcboFormaTarifaIDVenta.DisplayMember = "Descripcion"
        Me.colcboFormaTarifaIDVenta.Name = "colcboFormaTarifaIDVenta"
        Me.colcboFormaTarifaIDVenta.NullText = ""
        Me.colcboFormaTarifaIDVenta.ValueMember = "IDFormaTarifa"
        '
        'bsFormasTarifasVenta
        '
        Me.bsFormasTarifasVenta.DataMember = "Formas_Tarifas"
        Me.bsFormasTarifasVenta.DataSource = Me.FormasTarifasDS1
        '
        'colVentasPrecio
        '
        Me.colVentasPrecio.Caption = "Precio"
        Me.colVentasPrecio.ColumnEdit = Me.coltxtVentasPrecio
        Me.colVentasPrecio.FieldName = "Precio"
        Me.colVentasPrecio.Name = "colVentasPrecio"
        Me.colVentasPrecio.OptionsColumn.FixedWidth = True
        Me.colVentasPrecio.Visible = True
        Me.colVentasPrecio.VisibleIndex = 1
        Me.colVentasPrecio.Width = 100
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
        Me.colVentasDto.VisibleIndex = 2
        Me.colVentasDto.Width = 100
        '
        'colVentasFechaInicio
        '
        Me.colVentasFechaInicio.Caption = "Inicio"
        Me.colVentasFechaInicio.FieldName = "FechaInicio"
        Me.colVentasFechaInicio.Name = "colVentasFechaInicio"
        Me.colVentasFechaInicio.OptionsColumn.FixedWidth = True
        Me.colVentasFechaInicio.Visible = True
        Me.colVentasFechaInicio.VisibleIndex = 3
        Me.colVentasFechaInicio.Width = 100
        '
        'colVentasFechaFin
        '
        Me.colVentasFechaFin.Caption = "Fin"
        Me.colVentasFechaFin.FieldName = "FechaFin"
        Me.colVentasFechaFin.Name = "colVentasFechaFin"
        Me.colVentasFechaFin.OptionsColumn.FixedWidth = True
        Me.colVentasFechaFin.Visible = True
        Me.colVentasFechaFin.VisibleIndex = 4
        Me.colVentasFechaFin.Width = 100
        '
        'colVentasCantidad
        '
        Me.colVentasCantidad.Caption = "Cantidad Min."
        Me.colVentasCantidad.FieldName = "CantidadMin"
        Me.colVentasCantidad.Name = "colVentasCantidad"
        Me.colVentasCantidad.OptionsColumn.FixedWidth = True
        Me.colVentasCantidad.Visible = True
        Me.colVentasCantidad.VisibleIndex = 5
        Me.colVentasCantidad.Width = 100
        '
        'colVentasAcumulable
        '
        Me.colVentasAcumulable.Caption = "Acumulable"
        Me.colVentasAcumulable.ColumnEdit = Me.chkAcumulableVentas
        Me.colVentasAcumulable.FieldName = "Acumulable"
        Me.colVentasAcumulable.Name = "colVentasAcumulable"
        Me.colVentasAcumulable.OptionsColumn.FixedWidth = True
        Me.colVentasAcumulable.Visible = True
        Me.colVentasAcumulable.VisibleIndex = 6
        Me.colVentasAcumulable.Width = 100
        '
        'chkAcumulableVentas
        '
        Me.chkAcumulableVentas.AutoHeight = False
        Me.chkAcumulableVentas.Name = "chkAcumulableVentas"
        '
        'xtpExistencias
        '
        Me.xtpExistencias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpExistencias.Controls.Add(Me.GroupBox3)
        Me.xtpExistencias.Controls.Add(Me.btnAñadirLinea)
        Me.xtpExistencias.Controls.Add(Me.btnEliminarLinea)
        Me.xtpExistencias.Controls.Add(Me.lblEliminado)
        Me.xtpExistencias.Controls.Add(Me.lblAñadido)
        Me.xtpExistencias.Controls.Add(Me.lblModificado)
        Me.xtpExistencias.Controls.Add(Me.LabelControl3)
        Me.xtpExistencias.Controls.Add(Me.LabelControl5)
        Me.xtpExistencias.Controls.Add(Me.LabelControl7)
        Me.xtpExistencias.Controls.Add(Me.dgAlmacen)
        Me.xtpExistencias.Name = "xtpExistencias"
        Me.xtpExistencias.Size = New System.Drawing.Size(834, 304)
        Me.xtpExistencias.Text = "Existencias"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtUbicacion4)
        Me.GroupBox3.Controls.Add(Me.lblUbicacion4)
        Me.GroupBox3.Controls.Add(Me.txtUbicacion3)
        Me.GroupBox3.Controls.Add(Me.lblUbicacion3)
        Me.GroupBox3.Controls.Add(Me.txtUbicacion2)
        Me.GroupBox3.Controls.Add(Me.lblUbicacion2)
        Me.GroupBox3.Controls.Add(Me.txtUbicacion1)
        Me.GroupBox3.Controls.Add(Me.lblUbicacion1)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(814, 52)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ubicación por Defecto"
        '
        'txtUbicacion4
        '
        Me.txtUbicacion4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Ubicacion4", True))
        Me.txtUbicacion4.Location = New System.Drawing.Point(585, 20)
        Me.txtUbicacion4.Name = "txtUbicacion4"
        Me.txtUbicacion4.Size = New System.Drawing.Size(52, 20)
        Me.txtUbicacion4.TabIndex = 3
        Me.txtUbicacion4.Tag = "EntradaDatos"
        '
        'lblUbicacion4
        '
        Me.lblUbicacion4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUbicacion4.Location = New System.Drawing.Point(496, 21)
        Me.lblUbicacion4.Name = "lblUbicacion4"
        Me.lblUbicacion4.Size = New System.Drawing.Size(83, 17)
        Me.lblUbicacion4.TabIndex = 7
        Me.lblUbicacion4.Text = "Ubicacion4"
        '
        'txtUbicacion3
        '
        Me.txtUbicacion3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Ubicacion3", True))
        Me.txtUbicacion3.Location = New System.Drawing.Point(425, 20)
        Me.txtUbicacion3.Name = "txtUbicacion3"
        Me.txtUbicacion3.Size = New System.Drawing.Size(52, 20)
        Me.txtUbicacion3.TabIndex = 2
        Me.txtUbicacion3.Tag = "EntradaDatos"
        '
        'lblUbicacion3
        '
        Me.lblUbicacion3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUbicacion3.Location = New System.Drawing.Point(336, 21)
        Me.lblUbicacion3.Name = "lblUbicacion3"
        Me.lblUbicacion3.Size = New System.Drawing.Size(83, 17)
        Me.lblUbicacion3.TabIndex = 5
        Me.lblUbicacion3.Text = "Ubicacion3"
        '
        'txtUbicacion2
        '
        Me.txtUbicacion2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Ubicacion2", True))
        Me.txtUbicacion2.Location = New System.Drawing.Point(265, 20)
        Me.txtUbicacion2.Name = "txtUbicacion2"
        Me.txtUbicacion2.Size = New System.Drawing.Size(52, 20)
        Me.txtUbicacion2.TabIndex = 1
        Me.txtUbicacion2.Tag = "EntradaDatos"
        '
        'lblUbicacion2
        '
        Me.lblUbicacion2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUbicacion2.Location = New System.Drawing.Point(176, 21)
        Me.lblUbicacion2.Name = "lblUbicacion2"
        Me.lblUbicacion2.Size = New System.Drawing.Size(83, 17)
        Me.lblUbicacion2.TabIndex = 3
        Me.lblUbicacion2.Text = "Ubicacion2"
        '
        'txtUbicacion1
        '
        Me.txtUbicacion1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Ubicacion1", True))
        Me.txtUbicacion1.Location = New System.Drawing.Point(105, 20)
        Me.txtUbicacion1.Name = "txtUbicacion1"
        Me.txtUbicacion1.Size = New System.Drawing.Size(52, 20)
        Me.txtUbicacion1.TabIndex = 0
        Me.txtUbicacion1.Tag = "EntradaDatos"
        '
        'lblUbicacion1
        '
        Me.lblUbicacion1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUbicacion1.Location = New System.Drawing.Point(16, 21)
        Me.lblUbicacion1.Name = "lblUbicacion1"
        Me.lblUbicacion1.Size = New System.Drawing.Size(83, 17)
        Me.lblUbicacion1.TabIndex = 1
        Me.lblUbicacion1.Text = "Ubicacion1"
        '
        'btnAñadirLinea
        '
        Me.btnAñadirLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAñadirLinea.Location = New System.Drawing.Point(648, 278)
        Me.btnAñadirLinea.Name = "btnAñadirLinea"
        Me.btnAñadirLinea.Size = New System.Drawing.Size(84, 23)
        Me.btnAñadirLinea.TabIndex = 1
        Me.btnAñadirLinea.Text = "Añadir Linea"
        '
        'btnEliminarLinea
        '
        Me.btnEliminarLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminarLinea.Location = New System.Drawing.Point(744, 278)
        Me.btnEliminarLinea.Name = "btnEliminarLinea"
        Me.btnEliminarLinea.Size = New System.Drawing.Size(84, 23)
        Me.btnEliminarLinea.TabIndex = 2
        Me.btnEliminarLinea.Text = "Eliminar Linea"
        '
        'lblEliminado
        '
        Me.lblEliminado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblEliminado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEliminado.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblEliminado.Location = New System.Drawing.Point(232, 278)
        Me.lblEliminado.Name = "lblEliminado"
        Me.lblEliminado.Size = New System.Drawing.Size(42, 20)
        Me.lblEliminado.TabIndex = 22
        '
        'lblAñadido
        '
        Me.lblAñadido.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAñadido.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAñadido.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblAñadido.Location = New System.Drawing.Point(123, 278)
        Me.lblAñadido.Name = "lblAñadido"
        Me.lblAñadido.Size = New System.Drawing.Size(42, 20)
        Me.lblAñadido.TabIndex = 21
        '
        'lblModificado
        '
        Me.lblModificado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblModificado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblModificado.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblModificado.Location = New System.Drawing.Point(14, 278)
        Me.lblModificado.Name = "lblModificado"
        Me.lblModificado.Size = New System.Drawing.Size(42, 20)
        Me.lblModificado.TabIndex = 20
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(281, 281)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl3.TabIndex = 18
        Me.LabelControl3.Text = "Eliminado"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Location = New System.Drawing.Point(171, 281)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl5.TabIndex = 19
        Me.LabelControl5.Text = "Añadido"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(62, 281)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "Modificado"
        '
        'dgAlmacen
        '
        Me.dgAlmacen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgAlmacen.DataSource = Me.bsAlmacen
        Me.dgAlmacen.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgAlmacen.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgAlmacen.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgAlmacen.Location = New System.Drawing.Point(14, 61)
        Me.dgAlmacen.MainView = Me.gvAlmacen
        Me.dgAlmacen.Name = "dgAlmacen"
        Me.dgAlmacen.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtcolUbicacion1, Me.txtcolUbicacion2, Me.txtcolUbicacion3, Me.txtcolUbicacion4})
        Me.dgAlmacen.Size = New System.Drawing.Size(814, 211)
        Me.dgAlmacen.TabIndex = 0
        Me.dgAlmacen.Tag = "EntradaDatos"
        Me.dgAlmacen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlmacen})
        '
        'bsAlmacen
        '
        Me.bsAlmacen.DataMember = "estado_almacen"
        Me.bsAlmacen.DataSource = Me.EstadoAlmacenDS1
        '
        'EstadoAlmacenDS1
        '
        Me.EstadoAlmacenDS1.CampoCabecera = ""
        Me.EstadoAlmacenDS1.DataSetName = "EstadoAlmacenDS"
        Me.EstadoAlmacenDS1.EntradaSalida = EnlaceDatos.EstadoAlmacenDS.TipoMovimiento.SalidaMaterial
        Me.EstadoAlmacenDS1.IDAlmacen = 0
        Me.EstadoAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvAlmacen
        '
        Me.gvAlmacen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colArticuloID, Me.colTempCodigoArticulo, Me.colTempDescripcionArticulo, Me.colUbicacion1, Me.colUbicacion2, Me.colUbicacion3, Me.colUbicacion4, Me.colLote, Me.colCaducidad, Me.colStock, Me.colTempSubFamiliaID, Me.colTempEliminada})
        Me.gvAlmacen.CustomizationFormBounds = New System.Drawing.Rectangle(668, 510, 208, 191)
        Me.gvAlmacen.GridControl = Me.dgAlmacen
        Me.gvAlmacen.GroupPanelText = "Arrastre una Cabecera de Columna para Agrupar por esa Columna"
        Me.gvAlmacen.Name = "gvAlmacen"
        Me.gvAlmacen.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvAlmacen.OptionsMenu.EnableColumnMenu = False
        Me.gvAlmacen.OptionsView.ShowGroupPanel = False
        '
        'colArticuloID
        '
        Me.colArticuloID.Caption = "Articulo"
        Me.colArticuloID.FieldName = "ArticuloID"
        Me.colArticuloID.Name = "colArticuloID"
        Me.colArticuloID.OptionsColumn.AllowMove = False
        Me.colArticuloID.OptionsColumn.ReadOnly = True
        '
        'colTempCodigoArticulo
        '
        Me.colTempCodigoArticulo.Caption = "Artículo"
        Me.colTempCodigoArticulo.FieldName = "TempCodigo"
        Me.colTempCodigoArticulo.Name = "colTempCodigoArticulo"
        Me.colTempCodigoArticulo.OptionsColumn.ReadOnly = True
        '
        'colTempDescripcionArticulo
        '
        Me.colTempDescripcionArticulo.Caption = "Descripción"
        Me.colTempDescripcionArticulo.FieldName = "TempDescipcion"
        Me.colTempDescripcionArticulo.Name = "colTempDescripcionArticulo"
        Me.colTempDescripcionArticulo.OptionsColumn.ReadOnly = True
        '
        'colUbicacion1
        '
        Me.colUbicacion1.Caption = "Ubicacion1"
        Me.colUbicacion1.ColumnEdit = Me.txtcolUbicacion1
        Me.colUbicacion1.FieldName = "Ubicacion1"
        Me.colUbicacion1.Name = "colUbicacion1"
        Me.colUbicacion1.Visible = True
        Me.colUbicacion1.VisibleIndex = 0
        Me.colUbicacion1.Width = 77
        '
        'txtcolUbicacion1
        '
        Me.txtcolUbicacion1.AutoHeight = False
        Me.txtcolUbicacion1.Name = "txtcolUbicacion1"
        '
        'colUbicacion2
        '
        Me.colUbicacion2.Caption = "Ubicacion2"
        Me.colUbicacion2.ColumnEdit = Me.txtcolUbicacion2
        Me.colUbicacion2.FieldName = "Ubicacion2"
        Me.colUbicacion2.Name = "colUbicacion2"
        Me.colUbicacion2.Visible = True
        Me.colUbicacion2.VisibleIndex = 1
        '
        'txtcolUbicacion2
        '
        Me.txtcolUbicacion2.AutoHeight = False
        Me.txtcolUbicacion2.Name = "txtcolUbicacion2"
        '
        'colUbicacion3
        '
        Me.colUbicacion3.Caption = "Ubicacion3"
        Me.colUbicacion3.ColumnEdit = Me.txtcolUbicacion3
        Me.colUbicacion3.FieldName = "Ubicacion3"
        Me.colUbicacion3.Name = "colUbicacion3"
        Me.colUbicacion3.Visible = True
        Me.colUbicacion3.VisibleIndex = 2
        '
        'txtcolUbicacion3
        '
        Me.txtcolUbicacion3.AutoHeight = False
        Me.txtcolUbicacion3.Name = "txtcolUbicacion3"
        '
        'colUbicacion4
        '
        Me.colUbicacion4.Caption = "Ubicacion4"
        Me.colUbicacion4.ColumnEdit = Me.txtcolUbicacion4
        Me.colUbicacion4.FieldName = "Ubicacion4"
        Me.colUbicacion4.Name = "colUbicacion4"
        Me.colUbicacion4.Visible = True
        Me.colUbicacion4.VisibleIndex = 3
        '
        'txtcolUbicacion4
        '
        Me.txtcolUbicacion4.AutoHeight = False
        Me.txtcolUbicacion4.Name = "txtcolUbicacion4"
        '
        'colLote
        '
        Me.colLote.Caption = "Lote"
        Me.colLote.FieldName = "Lote"
        Me.colLote.Name = "colLote"
        Me.colLote.Visible = True
        Me.colLote.VisibleIndex = 4
        '
        'colCaducidad
        '
        Me.colCaducidad.Caption = "Caducidad"
        Me.colCaducidad.FieldName = "Caducidad"
        Me.colCaducidad.Name = "colCaducidad"
        Me.colCaducidad.Visible = True
        Me.colCaducidad.VisibleIndex = 5
        '
        'colStock
        '
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Name = "colStock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 6
        Me.colStock.Width = 77
        '
        'colTempSubFamiliaID
        '
        Me.colTempSubFamiliaID.Caption = "TempSubFamiliaID"
        Me.colTempSubFamiliaID.FieldName = "TempSubFamiliaID"
        Me.colTempSubFamiliaID.Name = "colTempSubFamiliaID"
        Me.colTempSubFamiliaID.OptionsColumn.ReadOnly = True
        '
        'colTempEliminada
        '
        Me.colTempEliminada.Caption = "TempEliminada"
        Me.colTempEliminada.FieldName = "TempEliminada"
        Me.colTempEliminada.Name = "colTempEliminada"
        '
        'dgCodigosBarras
        '
        Me.dgCodigosBarras.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgCodigosBarras.DataSource = Me.bsCodigosBarras
        Me.dgCodigosBarras.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgCodigosBarras.Location = New System.Drawing.Point(7, 3)
        Me.dgCodigosBarras.MainView = Me.gvCodigosBarras
        Me.dgCodigosBarras.Name = "dgCodigosBarras"
        Me.dgCodigosBarras.Size = New System.Drawing.Size(822, 90)
        Me.dgCodigosBarras.TabIndex = 1
        Me.dgCodigosBarras.Tag = "EntradaDatos"
        Me.dgCodigosBarras.UseEmbeddedNavigator = True
        Me.dgCodigosBarras.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCodigosBarras})
        '
        'bsCodigosBarras
        '
        Me.bsCodigosBarras.DataSource = Me.bsArticulos
        Me.bsCodigosBarras.DataMember = "FK_Articulos_Codigos_Barras"
        '
        'gvCodigosBarras
        '
        Me.gvCodigosBarras.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodBarrasIDCodigoBarras, Me.colCodBarrasArticuloID, Me.colCodBarrasCodigoBarras})
        Me.gvCodigosBarras.GridControl = Me.dgCodigosBarras
        Me.gvCodigosBarras.Name = "gvCodigosBarras"
        Me.gvCodigosBarras.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvCodigosBarras.OptionsView.ShowGroupPanel = False
        '
        'colCodBarrasIDCodigoBarras
        '
        Me.colCodBarrasIDCodigoBarras.Caption = "IDCodigoBarras"
        Me.colCodBarrasIDCodigoBarras.FieldName = "IDCodigoBarras"
        Me.colCodBarrasIDCodigoBarras.Name = "colCodBarrasIDCodigoBarras"
        Me.colCodBarrasIDCodigoBarras.OptionsColumn.ReadOnly = True
        '
        'colCodBarrasArticuloID
        '
        Me.colCodBarrasArticuloID.Caption = "ArticuloID"
        Me.colCodBarrasArticuloID.FieldName = "ArticuloID"
        Me.colCodBarrasArticuloID.Name = "colCodBarrasArticuloID"
        '
        'colCodBarrasCodigoBarras
        '
        Me.colCodBarrasCodigoBarras.Caption = "CodigoBarras"
        Me.colCodBarrasCodigoBarras.FieldName = "CodigoBarras"
        Me.colCodBarrasCodigoBarras.Name = "colCodBarrasCodigoBarras"
        Me.colCodBarrasCodigoBarras.Visible = True
        Me.colCodBarrasCodigoBarras.VisibleIndex = 0
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(12, 154)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.tpObservaciones
        Me.XtraTabControl2.Size = New System.Drawing.Size(844, 127)
        Me.XtraTabControl2.TabIndex = 1
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpObservaciones, Me.tpCodigosBarras, Me.tpParametrizables})
        '
        'tpObservaciones
        '
        Me.tpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpObservaciones.Controls.Add(Me.txtObservaciones)
        Me.tpObservaciones.Name = "tpObservaciones"
        Me.tpObservaciones.Size = New System.Drawing.Size(835, 96)
        Me.tpObservaciones.Text = "Observaciones"
        '
        'tpCodigosBarras
        '
        Me.tpCodigosBarras.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpCodigosBarras.Controls.Add(Me.dgCodigosBarras)
        Me.tpCodigosBarras.Name = "tpCodigosBarras"
        Me.tpCodigosBarras.Size = New System.Drawing.Size(835, 96)
        Me.tpCodigosBarras.Text = "Códigos de Barras"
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
        Me.tpParametrizables.Size = New System.Drawing.Size(835, 96)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(572, 63)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 8
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam9.Location = New System.Drawing.Point(483, 64)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 16
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(572, 37)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 7
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam8.Location = New System.Drawing.Point(483, 38)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 14
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(572, 11)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 6
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam7.Location = New System.Drawing.Point(483, 12)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 12
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(335, 63)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 5
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam6.Location = New System.Drawing.Point(246, 64)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 10
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(335, 37)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 4
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam5.Location = New System.Drawing.Point(246, 38)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 8
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(335, 11)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 3
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam4.Location = New System.Drawing.Point(246, 12)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 6
        Me.lblParam4.Text = "Parametro 4"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(99, 63)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 2
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam3.Location = New System.Drawing.Point(10, 64)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 4
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(99, 37)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 1
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam2.Location = New System.Drawing.Point(10, 38)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 2
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsArticulos, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(99, 11)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 0
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParam1.Location = New System.Drawing.Point(10, 12)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 0
        Me.lblParam1.Text = "Parametro 1"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 100000
        '
        'fArticulos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fArticulos"
        Me.Text = "fArticulos"
        CType(Me.colcboTarifas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtCodigoProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkTempSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkArticulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ivads1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.chkObsoleto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkTempProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTrazable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkProveedorID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.xtpTarifas.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgTarifasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTarifasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTarifasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colcboFormaTarifasID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasTarifasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtComprasPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAcumulableCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTarifasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTarifasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTarifasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colcboFormaTarifaIDVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasTarifasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtVentasPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAcumulableVentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpExistencias.ResumeLayout(False)
        Me.xtpExistencias.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.txtUbicacion4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolUbicacion4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCodigosBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCodigosBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCodigosBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.tpObservaciones.ResumeLayout(False)
        Me.tpCodigosBarras.ResumeLayout(False)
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
