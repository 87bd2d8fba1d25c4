Partial Class fPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPedidos))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnBusquedaCompleta = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.lbAlbaranesRelacionados = New DevExpress.XtraEditors.ListBoxControl
        Me.linkClienteID = New DevExpress.XtraEditors.HyperLinkEdit
        Me.bsPedidos = New System.Windows.Forms.BindingSource(Me.components)
        Me.PedidosDS1 = New EnlaceDatos.PedidosDS
        Me.linkCliente = New DevExpress.XtraEditors.HyperLinkEdit
        Me.cboAgente = New DevExpress.XtraEditors.LookUpEdit
        Me.bsAgentes = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgentesDS1 = New EnlaceDatos.AgentesDS
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.cboEstados = New DevExpress.XtraEditors.LookUpEdit
        Me.bsEstadosPedidos = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstadoPedidoDS1 = New EnlaceDatos.EstadoPedidoDS
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtCIF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.linkPedido = New DevExpress.XtraEditors.HyperLinkEdit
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
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.tsbAlbaranar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.tsbTaxonomia = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.dgLineas = New DevExpress.XtraGrid.GridControl
        Me.bsPedidosLineas = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.tcPedidos = New DevExpress.XtraTab.XtraTabControl
        Me.tpDatosPedido = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.txtReferencia = New DevExpress.XtraEditors.TextEdit
        Me.rgPortesPagados = New DevExpress.XtraEditors.RadioGroup
        Me.txtTempImporteSinPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormasPago = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasPago = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDS1 = New EnlaceDatos.FormasPagoDS
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.txtPortes = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.dtFechaEntrega = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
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
        Me.GroupBox1.SuspendLayout()
        CType(Me.lbAlbaranesRelacionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkClienteID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAgente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAgentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentesDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEstados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEstadosPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoPedidoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkPedido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPedidosLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btncolTempCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcolDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcPedidos.SuspendLayout()
        Me.tpDatosPedido.SuspendLayout()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgPortesPagados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaEntrega.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnBusquedaCompleta)
        Me.GroupBox1.Controls.Add(Me.LabelControl15)
        Me.GroupBox1.Controls.Add(Me.lbAlbaranesRelacionados)
        Me.GroupBox1.Controls.Add(Me.linkClienteID)
        Me.GroupBox1.Controls.Add(Me.linkCliente)
        Me.GroupBox1.Controls.Add(Me.cboAgente)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.cboEstados)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.dtFechaAlta)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txtCIF)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txtNombreComercial)
        Me.GroupBox1.Controls.Add(Me.txtRazonSocial)
        Me.GroupBox1.Controls.Add(Me.txtCodigo)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.linkPedido)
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
        Me.btnBusquedaCompleta.TabIndex = 51
        Me.btnBusquedaCompleta.Tag = ""
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(34, 79)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl15.TabIndex = 23
        Me.LabelControl15.Text = "Alb. Relac."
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
        'linkClienteID
        '
        Me.linkClienteID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "ClienteID", True))
        Me.linkClienteID.Location = New System.Drawing.Point(307, 24)
        Me.linkClienteID.Name = "linkClienteID"
        Me.linkClienteID.Properties.ReadOnly = True
        Me.linkClienteID.Size = New System.Drawing.Size(94, 20)
        Me.linkClienteID.TabIndex = 21
        '
        'bsPedidos
        '
        Me.bsPedidos.DataMember = "pedidos"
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
        'linkCliente
        '
        Me.linkCliente.EditValue = "Cliente"
        Me.linkCliente.Location = New System.Drawing.Point(236, 25)
        Me.linkCliente.Name = "linkCliente"
        Me.linkCliente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkCliente.Properties.Appearance.Options.UseBackColor = True
        Me.linkCliente.Properties.Appearance.Options.UseTextOptions = True
        Me.linkCliente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.linkCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkCliente.Size = New System.Drawing.Size(65, 18)
        Me.linkCliente.TabIndex = 3
        '
        'cboAgente
        '
        Me.cboAgente.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "AgenteID", True))
        Me.cboAgente.Location = New System.Drawing.Point(680, 76)
        Me.cboAgente.Name = "cboAgente"
        Me.cboAgente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAgente.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Agente", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cboAgente.Properties.DataSource = Me.bsAgentes
        Me.cboAgente.Properties.DisplayMember = "Descripcion"
        Me.cboAgente.Properties.NullText = ""
        Me.cboAgente.Properties.ValueMember = "IDAgente"
        Me.cboAgente.Size = New System.Drawing.Size(158, 20)
        Me.cboAgente.TabIndex = 7
        Me.cboAgente.Tag = "EntradaDatos"
        '
        'bsAgentes
        '
        Me.bsAgentes.DataMember = "agentes"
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
        Me.LabelControl7.Location = New System.Drawing.Point(639, 80)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "Agente"
        '
        'cboEstados
        '
        Me.cboEstados.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "EstadoPedidoID", True))
        Me.cboEstados.Location = New System.Drawing.Point(512, 76)
        Me.cboEstados.Name = "cboEstados"
        Me.cboEstados.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEstados.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Estado Pedido", 74, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cboEstados.Properties.DataSource = Me.bsEstadosPedidos
        Me.cboEstados.Properties.DisplayMember = "Descripcion"
        Me.cboEstados.Properties.NullText = ""
        Me.cboEstados.Properties.ValueMember = "IDEstadoPedido"
        Me.cboEstados.Size = New System.Drawing.Size(121, 20)
        Me.cboEstados.TabIndex = 6
        Me.cboEstados.Tag = "EntradaDatos"
        '
        'bsEstadosPedidos
        '
        Me.bsEstadosPedidos.DataMember = "estados_pedido"
        Me.bsEstadosPedidos.DataSource = Me.EstadoPedidoDS1
        '
        'EstadoPedidoDS1
        '
        Me.EstadoPedidoDS1.DataSetName = "EstadoPedidoDS"
        Me.EstadoPedidoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(473, 80)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Estado"
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "FechaAlta", True))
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
        Me.txtCIF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "CIF", True))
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
        Me.txtNombreComercial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "NombreComercial", True))
        Me.txtNombreComercial.Location = New System.Drawing.Point(307, 50)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(531, 20)
        Me.txtNombreComercial.TabIndex = 3
        Me.txtNombreComercial.Tag = "EntradaDatos"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "RazonSocial", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(473, 24)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(365, 20)
        Me.txtRazonSocial.TabIndex = 1
        Me.txtRazonSocial.Tag = "EntradaDatos"
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Codigo", True))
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
        'linkPedido
        '
        Me.linkPedido.EditValue = "Nº Pedido"
        Me.linkPedido.Location = New System.Drawing.Point(20, 26)
        Me.linkPedido.Name = "linkPedido"
        Me.linkPedido.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkPedido.Properties.Appearance.Options.UseBackColor = True
        Me.linkPedido.Properties.Appearance.Options.UseTextOptions = True
        Me.linkPedido.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.linkPedido.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkPedido.Size = New System.Drawing.Size(65, 18)
        Me.linkPedido.TabIndex = 0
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
        Me.GroupBox2.Location = New System.Drawing.Point(12, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 132)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dirección"
        '
        'btnDireccion
        '
        Me.btnDireccion.Appearance.Image = My.Resources.Resources.imgAñadir
        Me.btnDireccion.Appearance.Options.UseImage = True
        Me.btnDireccion.Image = CType(resources.GetObject("btnDireccion.Image"), System.Drawing.Image)
        Me.btnDireccion.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDireccion.Location = New System.Drawing.Point(13, 17)
        Me.btnDireccion.Name = "btnDireccion"
        Me.btnDireccion.Size = New System.Drawing.Size(23, 23)
        Me.btnDireccion.TabIndex = 50
        Me.btnDireccion.Tag = "EntradaDatos"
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
        Me.txtPais.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Pais", True))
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
        Me.txtDireccion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Direccion", True))
        Me.txtDireccion.Location = New System.Drawing.Point(91, 18)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(502, 20)
        Me.txtDireccion.TabIndex = 0
        Me.txtDireccion.Tag = "EntradaDatos"
        '
        'txtProvincia
        '
        Me.txtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Provincia", True))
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
        Me.txtCodPostal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "CodPostal", True))
        Me.txtCodPostal.Location = New System.Drawing.Point(399, 69)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Size = New System.Drawing.Size(194, 20)
        Me.txtCodPostal.TabIndex = 3
        Me.txtCodPostal.Tag = "EntradaDatos"
        '
        'txtPoblacion
        '
        Me.txtPoblacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Poblacion", True))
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
        'txtObservaciones
        '
        Me.txtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Observaciones", True))
        Me.txtObservaciones.Location = New System.Drawing.Point(3, 3)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(828, 83)
        Me.txtObservaciones.TabIndex = 0
        Me.txtObservaciones.Tag = "EntradaDatos"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 45
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.tsbAlbaranar, Me.lblNumTotal, Me.tsbImprimir, Me.tsbTaxonomia})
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
        'tsbAlbaranar
        '
        Me.tsbAlbaranar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAlbaranar.Image = My.Resources.Resources.imgAlbaran
        Me.tsbAlbaranar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlbaranar.Name = "tsbAlbaranar"
        Me.tsbAlbaranar.Size = New System.Drawing.Size(94, 22)
        Me.tsbAlbaranar.Text = "Crear Albaran"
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
        Me.DataNavigator1.DataSource = Me.bsPedidos
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.dgLineas)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 394)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(844, 229)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Lineas"
        '
        'dgLineas
        '
        Me.dgLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgLineas.DataSource = Me.bsPedidosLineas
        Me.dgLineas.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgLineas.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgLineas.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgLineas.Location = New System.Drawing.Point(6, 19)
        Me.dgLineas.MainView = Me.gvLineas
        Me.dgLineas.Name = "dgLineas"
        Me.dgLineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btncolTempCodigo, Me.coltxtPrecio, Me.txtcolDescripcion})
        Me.dgLineas.Size = New System.Drawing.Size(832, 204)
        Me.dgLineas.TabIndex = 0
        Me.dgLineas.Tag = "EntradaDatos"
        Me.dgLineas.ToolTipController = Me.ToolTipController1
        Me.dgLineas.UseEmbeddedNavigator = True
        Me.dgLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLineas})
        '
        'bsPedidosLineas
        '
        Me.bsPedidosLineas.DataSource = Me.bsPedidos
        Me.bsPedidosLineas.DataMember = "FK_pedidos_lineas_pedidos"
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
        Me.colTempCodigo.Width = 108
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
        Me.colDescripcion.Width = 258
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
        Me.ToolTipController1.Rounded = True
        Me.ToolTipController1.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'tcPedidos
        '
        Me.tcPedidos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcPedidos.Location = New System.Drawing.Point(13, 268)
        Me.tcPedidos.Name = "tcPedidos"
        Me.tcPedidos.SelectedTabPage = Me.tpDatosPedido
        Me.tcPedidos.Size = New System.Drawing.Size(843, 120)
        Me.tcPedidos.TabIndex = 2
        Me.tcPedidos.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDatosPedido, Me.tpObservaciones, Me.tpParametrizables})
        '
        'tpDatosPedido
        '
        Me.tpDatosPedido.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpDatosPedido.Controls.Add(Me.LabelControl17)
        Me.tpDatosPedido.Controls.Add(Me.txtReferencia)
        Me.tpDatosPedido.Controls.Add(Me.rgPortesPagados)
        Me.tpDatosPedido.Controls.Add(Me.txtTempImporteSinPortes)
        Me.tpDatosPedido.Controls.Add(Me.LabelControl14)
        Me.tpDatosPedido.Controls.Add(Me.cboFormasPago)
        Me.tpDatosPedido.Controls.Add(Me.LabelControl13)
        Me.tpDatosPedido.Controls.Add(Me.txtPortes)
        Me.tpDatosPedido.Controls.Add(Me.LabelControl12)
        Me.tpDatosPedido.Controls.Add(Me.dtFechaEntrega)
        Me.tpDatosPedido.Controls.Add(Me.LabelControl1)
        Me.tpDatosPedido.Name = "tpDatosPedido"
        Me.tpDatosPedido.Size = New System.Drawing.Size(834, 89)
        Me.tpDatosPedido.Text = "Datos Pedido"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(297, 57)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl17.TabIndex = 25
        Me.LabelControl17.Text = "Referencia"
        '
        'txtReferencia
        '
        Me.txtReferencia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Referencia", True))
        Me.txtReferencia.Location = New System.Drawing.Point(355, 54)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(134, 20)
        Me.txtReferencia.TabIndex = 24
        Me.txtReferencia.Tag = "EntradaDatos"
        '
        'rgPortesPagados
        '
        Me.rgPortesPagados.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "PortesPagados", True))
        Me.rgPortesPagados.Location = New System.Drawing.Point(286, 20)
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
        Me.txtTempImporteSinPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "TempImporteSinPortes", True))
        Me.txtTempImporteSinPortes.Enabled = False
        Me.txtTempImporteSinPortes.Location = New System.Drawing.Point(201, 54)
        Me.txtTempImporteSinPortes.Name = "txtTempImporteSinPortes"
        Me.txtTempImporteSinPortes.Size = New System.Drawing.Size(79, 20)
        Me.txtTempImporteSinPortes.TabIndex = 3
        Me.txtTempImporteSinPortes.Tag = ""
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(67, 57)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl14.TabIndex = 23
        Me.LabelControl14.Text = "Portes Pagados a partir de"
        '
        'cboFormasPago
        '
        Me.cboFormasPago.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "FormaPagoID", True))
        Me.cboFormasPago.Location = New System.Drawing.Point(607, 54)
        Me.cboFormasPago.Name = "cboFormasPago"
        Me.cboFormasPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormasPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma de Pago", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cboFormasPago.Properties.DataSource = Me.bsFormasPago
        Me.cboFormasPago.Properties.DisplayMember = "Descripcion"
        Me.cboFormasPago.Properties.NullText = ""
        Me.cboFormasPago.Properties.ValueMember = "IDFormaPago"
        Me.cboFormasPago.Size = New System.Drawing.Size(160, 20)
        Me.cboFormasPago.TabIndex = 4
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
        Me.LabelControl13.Location = New System.Drawing.Point(529, 57)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl13.TabIndex = 20
        Me.LabelControl13.Text = "Forma de Pago"
        '
        'txtPortes
        '
        Me.txtPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Portes", True))
        Me.txtPortes.Location = New System.Drawing.Point(201, 24)
        Me.txtPortes.Name = "txtPortes"
        Me.txtPortes.Size = New System.Drawing.Size(79, 20)
        Me.txtPortes.TabIndex = 0
        Me.txtPortes.Tag = "EntradaDatos"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(164, 27)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl12.TabIndex = 18
        Me.LabelControl12.Text = "Portes"
        '
        'dtFechaEntrega
        '
        Me.dtFechaEntrega.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "FechaEntrega", True))
        Me.dtFechaEntrega.EditValue = Nothing
        Me.dtFechaEntrega.Location = New System.Drawing.Point(607, 24)
        Me.dtFechaEntrega.Name = "dtFechaEntrega"
        Me.dtFechaEntrega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaEntrega.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaEntrega.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaEntrega.TabIndex = 2
        Me.dtFechaEntrega.Tag = "EntradaDatos"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(516, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Fecha de Entrega"
        '
        'tpObservaciones
        '
        Me.tpObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpObservaciones.Controls.Add(Me.txtObservaciones)
        Me.tpObservaciones.Name = "tpObservaciones"
        Me.tpObservaciones.Size = New System.Drawing.Size(834, 89)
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
        Me.tpParametrizables.Size = New System.Drawing.Size(834, 89)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'txtParam9
        '
        Me.txtParam9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param9", True))
        Me.txtParam9.Location = New System.Drawing.Point(640, 61)
        Me.txtParam9.Name = "txtParam9"
        Me.txtParam9.Size = New System.Drawing.Size(113, 20)
        Me.txtParam9.TabIndex = 108
        Me.txtParam9.Tag = "EntradaDatos"
        '
        'lblParam9
        '
        Me.lblParam9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam9.Location = New System.Drawing.Point(551, 62)
        Me.lblParam9.Name = "lblParam9"
        Me.lblParam9.Size = New System.Drawing.Size(83, 17)
        Me.lblParam9.TabIndex = 107
        Me.lblParam9.Text = "Parametro 9"
        '
        'txtParam8
        '
        Me.txtParam8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param8", True))
        Me.txtParam8.Location = New System.Drawing.Point(640, 35)
        Me.txtParam8.Name = "txtParam8"
        Me.txtParam8.Size = New System.Drawing.Size(113, 20)
        Me.txtParam8.TabIndex = 106
        Me.txtParam8.Tag = "EntradaDatos"
        '
        'lblParam8
        '
        Me.lblParam8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam8.Location = New System.Drawing.Point(551, 36)
        Me.lblParam8.Name = "lblParam8"
        Me.lblParam8.Size = New System.Drawing.Size(83, 17)
        Me.lblParam8.TabIndex = 105
        Me.lblParam8.Text = "Parametro 8"
        '
        'txtParam7
        '
        Me.txtParam7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param7", True))
        Me.txtParam7.Location = New System.Drawing.Point(640, 9)
        Me.txtParam7.Name = "txtParam7"
        Me.txtParam7.Size = New System.Drawing.Size(113, 20)
        Me.txtParam7.TabIndex = 104
        Me.txtParam7.Tag = "EntradaDatos"
        '
        'lblParam7
        '
        Me.lblParam7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam7.Location = New System.Drawing.Point(551, 10)
        Me.lblParam7.Name = "lblParam7"
        Me.lblParam7.Size = New System.Drawing.Size(83, 17)
        Me.lblParam7.TabIndex = 103
        Me.lblParam7.Text = "Parametro 7"
        '
        'txtParam3
        '
        Me.txtParam3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param3", True))
        Me.txtParam3.Location = New System.Drawing.Point(120, 61)
        Me.txtParam3.Name = "txtParam3"
        Me.txtParam3.Size = New System.Drawing.Size(113, 20)
        Me.txtParam3.TabIndex = 102
        Me.txtParam3.Tag = "EntradaDatos"
        '
        'lblParam3
        '
        Me.lblParam3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam3.Location = New System.Drawing.Point(31, 62)
        Me.lblParam3.Name = "lblParam3"
        Me.lblParam3.Size = New System.Drawing.Size(83, 17)
        Me.lblParam3.TabIndex = 101
        Me.lblParam3.Text = "Parametro 3"
        '
        'txtParam2
        '
        Me.txtParam2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param2", True))
        Me.txtParam2.Location = New System.Drawing.Point(120, 35)
        Me.txtParam2.Name = "txtParam2"
        Me.txtParam2.Size = New System.Drawing.Size(113, 20)
        Me.txtParam2.TabIndex = 100
        Me.txtParam2.Tag = "EntradaDatos"
        '
        'lblParam2
        '
        Me.lblParam2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam2.Location = New System.Drawing.Point(31, 36)
        Me.lblParam2.Name = "lblParam2"
        Me.lblParam2.Size = New System.Drawing.Size(83, 17)
        Me.lblParam2.TabIndex = 99
        Me.lblParam2.Text = "Parametro 2"
        '
        'txtParam1
        '
        Me.txtParam1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param1", True))
        Me.txtParam1.Location = New System.Drawing.Point(120, 9)
        Me.txtParam1.Name = "txtParam1"
        Me.txtParam1.Size = New System.Drawing.Size(113, 20)
        Me.txtParam1.TabIndex = 98
        Me.txtParam1.Tag = "EntradaDatos"
        '
        'lblParam1
        '
        Me.lblParam1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam1.Location = New System.Drawing.Point(31, 10)
        Me.lblParam1.Name = "lblParam1"
        Me.lblParam1.Size = New System.Drawing.Size(83, 17)
        Me.lblParam1.TabIndex = 97
        Me.lblParam1.Text = "Parametro 1"
        '
        'txtParam6
        '
        Me.txtParam6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param6", True))
        Me.txtParam6.Location = New System.Drawing.Point(380, 61)
        Me.txtParam6.Name = "txtParam6"
        Me.txtParam6.Size = New System.Drawing.Size(113, 20)
        Me.txtParam6.TabIndex = 96
        Me.txtParam6.Tag = "EntradaDatos"
        '
        'lblParam6
        '
        Me.lblParam6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam6.Location = New System.Drawing.Point(291, 62)
        Me.lblParam6.Name = "lblParam6"
        Me.lblParam6.Size = New System.Drawing.Size(83, 17)
        Me.lblParam6.TabIndex = 95
        Me.lblParam6.Text = "Parametro 6"
        '
        'txtParam5
        '
        Me.txtParam5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param5", True))
        Me.txtParam5.Location = New System.Drawing.Point(380, 35)
        Me.txtParam5.Name = "txtParam5"
        Me.txtParam5.Size = New System.Drawing.Size(113, 20)
        Me.txtParam5.TabIndex = 94
        Me.txtParam5.Tag = "EntradaDatos"
        '
        'lblParam5
        '
        Me.lblParam5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam5.Location = New System.Drawing.Point(291, 36)
        Me.lblParam5.Name = "lblParam5"
        Me.lblParam5.Size = New System.Drawing.Size(83, 17)
        Me.lblParam5.TabIndex = 93
        Me.lblParam5.Text = "Parametro 5"
        '
        'txtParam4
        '
        Me.txtParam4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPedidos, "Param4", True))
        Me.txtParam4.Location = New System.Drawing.Point(380, 9)
        Me.txtParam4.Name = "txtParam4"
        Me.txtParam4.Size = New System.Drawing.Size(113, 20)
        Me.txtParam4.TabIndex = 92
        Me.txtParam4.Tag = "EntradaDatos"
        '
        'lblParam4
        '
        Me.lblParam4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParam4.Location = New System.Drawing.Point(291, 10)
        Me.lblParam4.Name = "lblParam4"
        Me.lblParam4.Size = New System.Drawing.Size(83, 17)
        Me.lblParam4.TabIndex = 91
        Me.lblParam4.Text = "Parametro 4"
        '
        'fPedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.tcPedidos)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fPedidos"
        Me.Text = "fPedidos"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lbAlbaranesRelacionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkClienteID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAgente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAgentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentesDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEstados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEstadosPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoPedidoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkPedido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPedidosLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btncolTempCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcolDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcPedidos.ResumeLayout(False)
        Me.tpDatosPedido.ResumeLayout(False)
        Me.tpDatosPedido.PerformLayout()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgPortesPagados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaEntrega.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
